Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        Me.BtnBuscarCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.TabIndex = 10178
        Me.BtnBuscarCliente.Tag = "climat"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        Me.BtnBuscarCliente.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarMaterial
        '
        Me.BtnBuscarMaterial.Location = New System.Drawing.Point(20, 43)
        Me.BtnBuscarMaterial.Name = "BtnBuscarMaterial"
        Me.BtnBuscarMaterial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarMaterial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarMaterial.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarMaterial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarMaterial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarMaterial.TabIndex = 121215
        Me.BtnBuscarMaterial.Tag = "matalternativo"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarMaterial, "Buscar Material")
        Me.BtnBuscarMaterial.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(398, 164)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 10321
        Me.BtnBuscarProveedor.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor, "Buscar Proveedor")
        Me.BtnBuscarProveedor.Values.Text = My.Resources.Resources.cadena
        Me.BtnBuscarProveedor.Visible = False
        '
        'BtnKitVenta
        '
        Me.BtnKitVenta.Location = New System.Drawing.Point(5, 56)
        Me.BtnKitVenta.Name = "BtnKitVenta"
        Me.BtnKitVenta.Size = New System.Drawing.Size(26, 21)
        Me.BtnKitVenta.StateDisabled.Back.Image = CType(resources.GetObject("BtnKitVenta.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnKitVenta.StateNormal.Back.Image = CType(resources.GetObject("BtnKitVenta.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnKitVenta.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnKitVenta.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnKitVenta.StateNormal.Border.Image = CType(resources.GetObject("BtnKitVenta.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnKitVenta.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnKitVenta.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StatePressed.Back.Image = CType(resources.GetObject("BtnKitVenta.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnKitVenta.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnKitVenta.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnKitVenta.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StateTracking.Back.Image = CType(resources.GetObject("BtnKitVenta.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnKitVenta.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnKitVenta.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnKitVenta.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnKitVenta.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnKitVenta.TabIndex = 423426
        Me.BtnKitVenta.Tag = "matkitventa"
        Me.ToolTip1.SetToolTip(Me.BtnKitVenta, "Buscar Material")
        Me.BtnKitVenta.Values.Text = My.Resources.Resources.cadena
        '
        'Btnproveedortaller
        '
        Me.Btnproveedortaller.Location = New System.Drawing.Point(35, 108)
        Me.Btnproveedortaller.Name = "Btnproveedortaller"
        Me.Btnproveedortaller.Size = New System.Drawing.Size(26, 21)
        Me.Btnproveedortaller.StateDisabled.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateNormal.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btnproveedortaller.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btnproveedortaller.StateNormal.Border.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Border.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateNormal.Content.LongText.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateNormal.Content.ShortText.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StatePressed.Back.Image = CType(resources.GetObject("Btnproveedortaller.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StatePressed.Content.LongText.Image = CType(resources.GetObject("Btnproveedortaller.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StatePressed.Content.ShortText.Image = CType(resources.GetObject("Btnproveedortaller.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateTracking.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateTracking.Content.LongText.Image = CType(resources.GetObject("Btnproveedortaller.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateTracking.Content.ShortText.Image = CType(resources.GetObject("Btnproveedortaller.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.TabIndex = 423427
        Me.Btnproveedortaller.Tag = "proveedortaller"
        Me.ToolTip1.SetToolTip(Me.Btnproveedortaller, "Buscar Material")
        Me.Btnproveedortaller.Values.Text = My.Resources.Resources.cadena
        '
        'BtnTalla
        '
        Me.BtnTalla.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnTalla.Location = New System.Drawing.Point(253, 27)
        Me.BtnTalla.Name = "BtnTalla"
        Me.BtnTalla.Size = New System.Drawing.Size(26, 21)
        Me.BtnTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtnTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTalla.StateNormal.Back.Image = CType(resources.GetObject("BtnTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTalla.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnTalla.StateNormal.Border.Image = CType(resources.GetObject("BtnTalla.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnTalla.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnTalla.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTalla.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnTalla.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTalla.StatePressed.Back.Image = CType(resources.GetObject("BtnTalla.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTalla.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnTalla.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTalla.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnTalla.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTalla.StateTracking.Back.Image = CType(resources.GetObject("BtnTalla.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTalla.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnTalla.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTalla.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnTalla.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTalla.TabIndex = 423428
        Me.BtnTalla.Tag = "mtrtalla"
        Me.ToolTip1.SetToolTip(Me.BtnTalla, "Buscar Talla")
        Me.BtnTalla.Values.Text = My.Resources.Resources.cadena
        '
        'CMTHerramientaBuscar
        '
        Me.CMTHerramientaBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTHerramientaBuscar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMTNuevo})
        Me.CMTHerramientaBuscar.Name = "CMTHerramientaBuscar"
        Me.CMTHerramientaBuscar.Size = New System.Drawing.Size(164, 26)
        '
        'CMTNuevo
        '
        Me.CMTNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMTNuevo.Image = CType(resources.GetObject("CMTNuevo.Image"), System.Drawing.Image)
        Me.CMTNuevo.Name = "CMTNuevo"
        Me.CMTNuevo.Size = New System.Drawing.Size(163, 22)
        Me.CMTNuevo.Text = "Configurar Lista"
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Libre
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(8, 76)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(35, 20)
        Me.text_0.TabIndex = 10165
        Me.text_0.Tag = "0"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Libre
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(3, 76)
        Me.text_1.Multiline = True
        Me.text_1.Name = "text_1"
        Me.text_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_1.Size = New System.Drawing.Size(563, 41)
        Me.text_1.TabIndex = 3
        Me.text_1.Tag = "1"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.White
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.text_2.CbBuscarPosicion = 1
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Rut
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Libre
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(258, 0)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(203, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(172, 3)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx5.TabIndex = 10051
        Me.LabelEx5.Text = "Código Barras"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(3, 61)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx7.TabIndex = 10052
        Me.LabelEx7.Text = "Descripción"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(3, 24)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(95, 13)
        Me.LabelEx8.TabIndex = 10053
        Me.LabelEx8.Text = "Estado Material"
        '
        'text_3
        '
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_3.Location = New System.Drawing.Point(70, 0)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(95, 20)
        Me.text_3.TabIndex = 0
        Me.text_3.Tag = "3"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(2, 3)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx1.TabIndex = 10058
        Me.LabelEx1.Text = "Fecha Alta"
        '
        'text_4
        '
        Me.text_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_4.BackColor = System.Drawing.Color.White
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.CbBuscarEntidad = "tipestadomaterial"
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.GeneraInfo
        Me.text_4.ContextMenuStrip = Me.CMCombo
        Me.text_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.FormattingEnabled = True
        Me.text_4.Location = New System.Drawing.Point(3, 39)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(177, 21)
        Me.text_4.TabIndex = 2
        Me.text_4.Tag = "4"
        '
        'UiTabPage9
        '
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_13)
        Me.UiTabPage9.Controls.Add(Me.lbldescsigno)
        Me.UiTabPage9.Controls.Add(Me.lbldesc)
        Me.UiTabPage9.Controls.Add(Me.LabelEx44)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_8)
        Me.UiTabPage9.Controls.Add(Me.proveedor_2)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_10)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_12)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_11)
        Me.UiTabPage9.Controls.Add(Me.LabelEx43)
        Me.UiTabPage9.Controls.Add(Me.GroupBox1)
        Me.UiTabPage9.Controls.Add(Me.BtnBuscarProveedor)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_9)
        Me.UiTabPage9.Controls.Add(Me.lblProveedor)
        Me.UiTabPage9.Controls.Add(Me.LabelEx29)
        Me.UiTabPage9.Controls.Add(Me.LabelEx26)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_5)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_7)
        Me.UiTabPage9.Controls.Add(Me.LabelEx21)
        Me.UiTabPage9.Controls.Add(Me.LabelEx96)
        Me.UiTabPage9.Controls.Add(Me.Cliente_1)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_2)
        Me.UiTabPage9.Controls.Add(Me.BtnBuscarCliente)
        Me.UiTabPage9.Controls.Add(Me.LabelEx93)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_4)
        Me.UiTabPage9.Controls.Add(Me.LabelEx94)
        Me.UiTabPage9.Controls.Add(Me.LabelEx95)
        Me.UiTabPage9.Controls.Add(Me.LabelEx91)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_6)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_3)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_1)
        Me.UiTabPage9.Controls.Add(Me.LabelEx92)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_0)
        Me.UiTabPage9.Controls.Add(Me.ShapeContainer3)
        Me.UiTabPage9.Key = "rlmatcli"
        Me.UiTabPage9.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage9.Name = "UiTabPage9"
        Me.UiTabPage9.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage9.TabIndex = 14
        Me.UiTabPage9.Tag = "250"
        Me.UiTabPage9.Text = "Cliente"
        '
        'txtrlmatcli_13
        '
        Me.txtrlmatcli_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_13.CbBuscarEntidad = "RLMatPro"
        Me.txtrlmatcli_13.CbBuscarPosicion = 4
        Me.txtrlmatcli_13.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_13.CbEsRequerido = False
        Me.txtrlmatcli_13.CbFormat = CLPTextBox.tbFormats.Letras_numeros
        Me.txtrlmatcli_13.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtrlmatcli_13.CbUserValues = Nothing
        Me.txtrlmatcli_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_13.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_13.Location = New System.Drawing.Point(758, 165)
        Me.txtrlmatcli_13.Name = "txtrlmatcli_13"
        Me.txtrlmatcli_13.ReadOnly = True
        Me.txtrlmatcli_13.Size = New System.Drawing.Size(59, 20)
        Me.txtrlmatcli_13.TabIndex = 10332
        Me.txtrlmatcli_13.Tag = "13"
        Me.txtrlmatcli_13.Text = "0"
        Me.txtrlmatcli_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtrlmatcli_13.Visible = False
        '
        'lbldescsigno
        '
        Me.lbldescsigno.AutoSize = True
        Me.lbldescsigno.BackColor = System.Drawing.Color.Transparent
        Me.lbldescsigno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldescsigno.Location = New System.Drawing.Point(783, 168)
        Me.lbldescsigno.Name = "lbldescsigno"
        Me.lbldescsigno.Size = New System.Drawing.Size(53, 13)
        Me.lbldescsigno.TabIndex = 10334
        Me.lbldescsigno.Text = "Desc. %"
        Me.lbldescsigno.Visible = False
        '
        'lbldesc
        '
        Me.lbldesc.AutoSize = True
        Me.lbldesc.BackColor = System.Drawing.Color.Transparent
        Me.lbldesc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldesc.Location = New System.Drawing.Point(753, 149)
        Me.lbldesc.Name = "lbldesc"
        Me.lbldesc.Size = New System.Drawing.Size(117, 13)
        Me.lbldesc.TabIndex = 10333
        Me.lbldesc.Text = "Descuento Material"
        Me.lbldesc.Visible = False
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(10, 9)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(158, 13)
        Me.LabelEx44.TabIndex = 10331
        Me.LabelEx44.Text = "Fecha Última Actualización"
        '
        'txtrlmatcli_8
        '
        Me.txtrlmatcli_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtrlmatcli_8.Location = New System.Drawing.Point(39, 25)
        Me.txtrlmatcli_8.Name = "txtrlmatcli_8"
        Me.txtrlmatcli_8.Size = New System.Drawing.Size(96, 20)
        Me.txtrlmatcli_8.TabIndex = 10330
        Me.txtrlmatcli_8.Tag = "8"
        '
        'proveedor_2
        '
        Me.proveedor_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_2.CbBuscarEntidad = "RLMatPro"
        Me.proveedor_2.CbBuscarPosicion = 2
        Me.proveedor_2.CbDecimals = CType(2, Byte)
        Me.proveedor_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_2.CbEsRequerido = False
        Me.proveedor_2.CbFormat = CLPTextBox.tbFormats.Libre
        Me.proveedor_2.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.proveedor_2.CbUserValues = Nothing
        Me.proveedor_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_2.ForeColor = System.Drawing.Color.Red
        Me.proveedor_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_2.Location = New System.Drawing.Point(429, 165)
        Me.proveedor_2.Name = "proveedor_2"
        Me.proveedor_2.ReadOnly = True
        Me.proveedor_2.Size = New System.Drawing.Size(323, 20)
        Me.proveedor_2.TabIndex = 10324
        Me.proveedor_2.Tag = "15"
        Me.proveedor_2.Visible = False
        '
        'txtrlmatcli_10
        '
        Me.txtrlmatcli_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_10.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtrlmatcli_10.CbBuscarPosicion = 0
        Me.txtrlmatcli_10.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_10.CbEsRequerido = False
        Me.txtrlmatcli_10.CbFormat = CLPTextBox.tbFormats.Libre
        Me.txtrlmatcli_10.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtrlmatcli_10.CbUserValues = Nothing
        Me.txtrlmatcli_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_10.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_10.Location = New System.Drawing.Point(446, 165)
        Me.txtrlmatcli_10.Name = "txtrlmatcli_10"
        Me.txtrlmatcli_10.ReadOnly = True
        Me.txtrlmatcli_10.Size = New System.Drawing.Size(125, 20)
        Me.txtrlmatcli_10.TabIndex = 10327
        Me.txtrlmatcli_10.Tag = "10"
        Me.txtrlmatcli_10.Text = "RBTNGENERICO"
        Me.txtrlmatcli_10.Visible = False
        '
        'txtrlmatcli_12
        '
        Me.txtrlmatcli_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_12.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtrlmatcli_12.CbBuscarPosicion = 0
        Me.txtrlmatcli_12.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_12.CbEsRequerido = False
        Me.txtrlmatcli_12.CbFormat = CLPTextBox.tbFormats.Libre
        Me.txtrlmatcli_12.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtrlmatcli_12.CbUserValues = Nothing
        Me.txtrlmatcli_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_12.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_12.Location = New System.Drawing.Point(494, 165)
        Me.txtrlmatcli_12.Name = "txtrlmatcli_12"
        Me.txtrlmatcli_12.ReadOnly = True
        Me.txtrlmatcli_12.Size = New System.Drawing.Size(125, 20)
        Me.txtrlmatcli_12.TabIndex = 10329
        Me.txtrlmatcli_12.Tag = "12"
        Me.txtrlmatcli_12.Visible = False
        '
        'txtrlmatcli_11
        '
        Me.txtrlmatcli_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_11.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtrlmatcli_11.CbBuscarPosicion = 0
        Me.txtrlmatcli_11.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_11.CbEsRequerido = False
        Me.txtrlmatcli_11.CbFormat = CLPTextBox.tbFormats.Libre
        Me.txtrlmatcli_11.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtrlmatcli_11.CbUserValues = Nothing
        Me.txtrlmatcli_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_11.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_11.Location = New System.Drawing.Point(429, 165)
        Me.txtrlmatcli_11.Name = "txtrlmatcli_11"
        Me.txtrlmatcli_11.ReadOnly = True
        Me.txtrlmatcli_11.Size = New System.Drawing.Size(125, 20)
        Me.txtrlmatcli_11.TabIndex = 10328
        Me.txtrlmatcli_11.Tag = "11"
        Me.txtrlmatcli_11.Visible = False
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(225, 127)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx43.TabIndex = 10326
        Me.LabelEx43.Text = "Incremento %"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.LabelEx55)
        Me.GroupBox1.Controls.Add(Me.txtTotalVenta)
        Me.GroupBox1.Controls.Add(Me.txtTotalGenerico)
        Me.GroupBox1.Controls.Add(Me.txtTotalProveedor)
        Me.GroupBox1.Controls.Add(Me.txtPrecioVenta)
        Me.GroupBox1.Controls.Add(Me.txtPrecioGenerico)
        Me.GroupBox1.Controls.Add(Me.txtPrecioProveedor)
        Me.GroupBox1.Controls.Add(Me.RbtnVenta)
        Me.GroupBox1.Controls.Add(Me.RbtnProveedor)
        Me.GroupBox1.Controls.Add(Me.tIncProveedor)
        Me.GroupBox1.Controls.Add(Me.tIncVenta)
        Me.GroupBox1.Controls.Add(Me.RbtnGenerico)
        Me.GroupBox1.Controls.Add(Me.tIncGenerico)
        Me.GroupBox1.Location = New System.Drawing.Point(38, 127)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 87)
        Me.GroupBox1.TabIndex = 10325
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo                          Precio"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(291, -1)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx55.TabIndex = 10321
        Me.LabelEx55.Text = "Total"
        '
        'txtTotalVenta
        '
        Me.txtTotalVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalVenta.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtTotalVenta.CbBuscarPosicion = 0
        Me.txtTotalVenta.CbDecimals = CType(2, Byte)
        Me.txtTotalVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalVenta.CbEsRequerido = False
        Me.txtTotalVenta.CbFormat = CLPTextBox.tbFormats.Letras_numeros
        Me.txtTotalVenta.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtTotalVenta.CbUserValues = Nothing
        Me.txtTotalVenta.Enabled = False
        Me.txtTotalVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalVenta.ForeColor = System.Drawing.Color.Red
        Me.txtTotalVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalVenta.Location = New System.Drawing.Point(284, 61)
        Me.txtTotalVenta.Name = "txtTotalVenta"
        Me.txtTotalVenta.ReadOnly = True
        Me.txtTotalVenta.Size = New System.Drawing.Size(64, 20)
        Me.txtTotalVenta.TabIndex = 10320
        Me.txtTotalVenta.Tag = "3"
        Me.txtTotalVenta.Text = "0"
        Me.txtTotalVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalVenta.Visible = False
        '
        'txtTotalGenerico
        '
        Me.txtTotalGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalGenerico.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtTotalGenerico.CbBuscarPosicion = 0
        Me.txtTotalGenerico.CbDecimals = CType(2, Byte)
        Me.txtTotalGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalGenerico.CbEsRequerido = False
        Me.txtTotalGenerico.CbFormat = CLPTextBox.tbFormats.Letras_numeros
        Me.txtTotalGenerico.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtTotalGenerico.CbUserValues = Nothing
        Me.txtTotalGenerico.Enabled = False
        Me.txtTotalGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtTotalGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalGenerico.Location = New System.Drawing.Point(284, 15)
        Me.txtTotalGenerico.Name = "txtTotalGenerico"
        Me.txtTotalGenerico.ReadOnly = True
        Me.txtTotalGenerico.Size = New System.Drawing.Size(64, 20)
        Me.txtTotalGenerico.TabIndex = 10318
        Me.txtTotalGenerico.Tag = "1"
        Me.txtTotalGenerico.Text = "0"
        Me.txtTotalGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalGenerico.Visible = False
        '
        'txtTotalProveedor
        '
        Me.txtTotalProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalProveedor.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtTotalProveedor.CbBuscarPosicion = 0
        Me.txtTotalProveedor.CbDecimals = CType(2, Byte)
        Me.txtTotalProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalProveedor.CbEsRequerido = False
        Me.txtTotalProveedor.CbFormat = CLPTextBox.tbFormats.Letras_numeros
        Me.txtTotalProveedor.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtTotalProveedor.CbUserValues = Nothing
        Me.txtTotalProveedor.Enabled = False
        Me.txtTotalProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtTotalProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalProveedor.Location = New System.Drawing.Point(284, 38)
        Me.txtTotalProveedor.Name = "txtTotalProveedor"
        Me.txtTotalProveedor.ReadOnly = True
        Me.txtTotalProveedor.Size = New System.Drawing.Size(64, 20)
        Me.txtTotalProveedor.TabIndex = 10319
        Me.txtTotalProveedor.Tag = "2"
        Me.txtTotalProveedor.Text = "0"
        Me.txtTotalProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalProveedor.Visible = False
        '
        'txtPrecioVenta
        '
        Me.txtPrecioVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioVenta.CbBuscarEntidad = "Proveedor"
        Me.txtPrecioVenta.CbBuscarPosicion = 2
        Me.txtPrecioVenta.CbDecimals = CType(2, Byte)
        Me.txtPrecioVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioVenta.CbEsRequerido = False
        Me.txtPrecioVenta.CbFormat = CLPTextBox.tbFormats.Letras_numeros
        Me.txtPrecioVenta.CbTipoTexto = CLPTextBox.TipTexto.GeneraInfo
        Me.txtPrecioVenta.CbUserValues = Nothing
        Me.txtPrecioVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioVenta.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioVenta.Location = New System.Drawing.Point(107, 61)
        Me.txtPrecioVenta.Name = "txtPrecioVenta"
        Me.txtPrecioVenta.ReadOnly = True
    End Sub
End Class

Partial Class Prestamo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Prestamo_F_General))
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324309
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar CfgContador")
        Me.BtnBuscarCfgContador.Values.Text = My.Resources.Resources.cadena
        Me.BtnCnPago.Location = New System.Drawing.Point(319, 84)
        Me.BtnCnPago.Name = "BtnCnPago"
        Me.BtnCnPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnCnPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnCnPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StateNormal.Back.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnCnPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCnPago.StateNormal.Border.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCnPago.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnCnPago.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnCnPago.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnCnPago.TabIndex = 4324315
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición Pago")
        Me.BtnCnPago.Values.Text = My.Resources.Resources.cadena
        Me.BtnBuscarCliDomicilio.Location = New System.Drawing.Point(292, 46)
        Me.BtnBuscarCliDomicilio.Name = "BtnBuscarCliDomicilio"
        Me.BtnBuscarCliDomicilio.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliDomicilio.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliDomicilio.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliDomicilio.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliDomicilio.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliDomicilio.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliDomicilio.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliDomicilio.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliDomicilio.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliDomicilio.TabIndex = 4324318
        Me.BtnBuscarCliDomicilio.Tag = "clidomicilioespecial"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliDomicilio, "Buscar Domicilio Cliente")
        Me.BtnBuscarCliDomicilio.Values.Text = My.Resources.Resources.cadena
        Me.BtnPersonal.Location = New System.Drawing.Point(296, 68)
        Me.BtnPersonal.Name = "BtnPersonal"
        Me.BtnPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnPersonal.TabIndex = 4324330
        Me.BtnPersonal.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.BtnPersonal, "Busqueda Personal")
        Me.BtnPersonal.Values.Text = My.Resources.Resources.cadena
        Me.BtnProveedor.Location = New System.Drawing.Point(38, 68)
        Me.BtnProveedor.Name = "BtnProveedor"
        Me.BtnProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnProveedor.TabIndex = 4324331
        Me.BtnProveedor.Tag = "proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnProveedor, "Busqueda Proveedor")
        Me.BtnProveedor.Values.Text = My.Resources.Resources.cadena
        Me.BtnAlmacen.Location = New System.Drawing.Point(82, 64)
        Me.BtnAlmacen.Name = "BtnAlmacen"
        Me.BtnAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BtnAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("BtnAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAlmacen.StateNormal.Back.Image = CType(resources.GetObject("BtnAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnAlmacen.StateNormal.Border.Image = CType(resources.GetObject("BtnAlmacen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnAlmacen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnAlmacen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StatePressed.Back.Image = CType(resources.GetObject("BtnAlmacen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnAlmacen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnAlmacen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StateTracking.Back.Image = CType(resources.GetObject("BtnAlmacen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnAlmacen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnAlmacen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnAlmacen.TabIndex = 4324321
        Me.BtnAlmacen.Tag = "almacen"
        Me.ToolTip1.SetToolTip(Me.BtnAlmacen, "Busqueda Almacén")
        Me.BtnAlmacen.Values.Text = My.Resources.Resources.cadena
        Me.BtnMaterial.Location = New System.Drawing.Point(3, 104)
        Me.BtnMaterial.Name = "BtnMaterial"
        Me.BtnMaterial.Size = New System.Drawing.Size(26, 21)
        Me.BtnMaterial.StateDisabled.Back.Image = CType(resources.GetObject("BtnMaterial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMaterial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnMaterial.StateNormal.Border.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMaterial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMaterial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMaterial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMaterial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateTracking.Back.Image = CType(resources.GetObject("BtnMaterial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMaterial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMaterial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMaterial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMaterial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMaterial.TabIndex = 4324324
        Me.BtnMaterial.Tag = "mattar"
        Me.ToolTip1.SetToolTip(Me.BtnMaterial, "Busqueda Material")
        Me.BtnMaterial.Values.Text = My.Resources.Resources.cadena
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        Me.NuevoMenuItem.Image = My.Resources.Resources.add2
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        Me.UiTabPage1.Controls.Add(Me.personal1_1)
        Me.UiTabPage1.Controls.Add(Me.Proveedor_1)
        Me.UiTabPage1.Controls.Add(Me.txtprsanexo_5)
        Me.UiTabPage1.Controls.Add(Me.cmbprsanexo_4)
        Me.UiTabPage1.Controls.Add(Me.BtnPersonal)
        Me.UiTabPage1.Controls.Add(Me.BtnProveedor)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.txtprsanexo_3)
        Me.UiTabPage1.Controls.Add(Me.txtprsanexo_2)
        Me.UiTabPage1.Controls.Add(Me.txtprsanexo_1)
        Me.UiTabPage1.Controls.Add(Me.txtprsanexo_0)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer3)
        Me.UiTabPage1.Key = "prsanexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "150"
        Me.UiTabPage1.Text = "Anexo"
        Me.personal1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal1_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal1_1.CbBuscarEntidad = "personal"
        Me.personal1_1.CbBuscarPosicion = 1
        Me.personal1_1.CbDecimals = CType(2, Byte)
        Me.personal1_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal1_1.CbEsRequerido = False
        Me.personal1_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.personal1_1.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.personal1_1.CbUserValues = Nothing
        Me.personal1_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal1_1.ForeColor = System.Drawing.Color.Red
        Me.personal1_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal1_1.Location = New System.Drawing.Point(328, 69)
        Me.personal1_1.Name = "personal1_1"
        Me.personal1_1.ReadOnly = True
        Me.personal1_1.Size = New System.Drawing.Size(218, 20)
        Me.personal1_1.TabIndex = 4324335
        Me.personal1_1.Tag = "7"
        Me.Proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Proveedor_1.CbBuscarEntidad = "proveedor"
        Me.Proveedor_1.CbBuscarPosicion = 1
        Me.Proveedor_1.CbDecimals = CType(2, Byte)
        Me.Proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Proveedor_1.CbEsRequerido = False
        Me.Proveedor_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Proveedor_1.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.Proveedor_1.CbUserValues = Nothing
        Me.Proveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Proveedor_1.ForeColor = System.Drawing.Color.Red
        Me.Proveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Proveedor_1.Location = New System.Drawing.Point(68, 69)
        Me.Proveedor_1.Name = "Proveedor_1"
        Me.Proveedor_1.ReadOnly = True
        Me.Proveedor_1.Size = New System.Drawing.Size(218, 20)
        Me.Proveedor_1.TabIndex = 4324334
        Me.Proveedor_1.Tag = "6"
        Me.txtprsanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_5.Checked = False
        Me.txtprsanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprsanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprsanexo_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtprsanexo_5.Location = New System.Drawing.Point(176, 17)
        Me.txtprsanexo_5.Name = "txtprsanexo_5"
        Me.txtprsanexo_5.ShowCheckBox = True
        Me.txtprsanexo_5.Size = New System.Drawing.Size(107, 20)
        Me.txtprsanexo_5.TabIndex = 4324333
        Me.txtprsanexo_5.Tag = "5"
        Me.cmbprsanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprsanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprsanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbprsanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprsanexo_4.CbBuscarEntidad = "tipfirmaut"
        Me.cmbprsanexo_4.CbBuscarPosicion = 0
        Me.cmbprsanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.String
        Me.cmbprsanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbprsanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprsanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprsanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbprsanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprsanexo_4.FormattingEnabled = True
        Me.cmbprsanexo_4.Location = New System.Drawing.Point(425, 18)
        Me.cmbprsanexo_4.Name = "cmbprsanexo_4"
        Me.cmbprsanexo_4.Size = New System.Drawing.Size(187, 21)
        Me.cmbprsanexo_4.TabIndex = 4324332
        Me.cmbprsanexo_4.Tag = "4"
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(328, 53)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx8.TabIndex = 4324329
        Me.LabelEx8.Text = "Personal"
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(69, 53)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx4.TabIndex = 4324326
        Me.LabelEx4.Text = "Proveedor"
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(311, 21)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx9.TabIndex = 4324327
        Me.LabelEx9.Text = "Firma Autorización"
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(19, 20)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(155, 13)
        Me.LabelEx10.TabIndex = 4324328
        Me.LabelEx10.Text = "Fecha Prevista Devolución"
        Me.txtprsanexo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprsanexo_3.CbBuscarEntidad = "personal"
        Me.txtprsanexo_3.CbBuscarPosicion = 0
        Me.txtprsanexo_3.CbDecimals = CType(2, Byte)
        Me.txtprsanexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprsanexo_3.CbEsRequerido = False
        Me.txtprsanexo_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprsanexo_3.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtprsanexo_3.CbUserValues = Nothing
        Me.txtprsanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprsanexo_3.ForeColor = System.Drawing.Color.Red
        Me.txtprsanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprsanexo_3.Location = New System.Drawing.Point(328, 69)
        Me.txtprsanexo_3.Name = "txtprsanexo_3"
        Me.txtprsanexo_3.ReadOnly = True
        Me.txtprsanexo_3.Size = New System.Drawing.Size(80, 20)
        Me.txtprsanexo_3.TabIndex = 4324324
        Me.txtprsanexo_3.Tag = "3"
        Me.txtprsanexo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprsanexo_2.CbBuscarEntidad = "proveedor"
        Me.txtprsanexo_2.CbBuscarPosicion = 0
        Me.txtprsanexo_2.CbDecimals = CType(2, Byte)
        Me.txtprsanexo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprsanexo_2.CbEsRequerido = False
        Me.txtprsanexo_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprsanexo_2.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtprsanexo_2.CbUserValues = Nothing
        Me.txtprsanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprsanexo_2.ForeColor = System.Drawing.Color.Red
        Me.txtprsanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprsanexo_2.Location = New System.Drawing.Point(70, 69)
        Me.txtprsanexo_2.Name = "txtprsanexo_2"
        Me.txtprsanexo_2.ReadOnly = True
        Me.txtprsanexo_2.Size = New System.Drawing.Size(80, 20)
        Me.txtprsanexo_2.TabIndex = 4324325
        Me.txtprsanexo_2.Tag = "2"
        Me.txtprsanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprsanexo_1.CbBuscarEntidad = Nothing
        Me.txtprsanexo_1.CbBuscarPosicion = 0
        Me.txtprsanexo_1.CbDecimals = CType(2, Byte)
        Me.txtprsanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprsanexo_1.CbEsRequerido = False
        Me.txtprsanexo_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprsanexo_1.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtprsanexo_1.CbUserValues = Nothing
        Me.txtprsanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprsanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtprsanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprsanexo_1.Location = New System.Drawing.Point(113, 69)
        Me.txtprsanexo_1.Name = "txtprsanexo_1"
        Me.txtprsanexo_1.ReadOnly = True
        Me.txtprsanexo_1.Size = New System.Drawing.Size(36, 20)
        Me.txtprsanexo_1.TabIndex = 4324322
        Me.txtprsanexo_1.Tag = "1"
        Me.txtprsanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprsanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprsanexo_0.CbBuscarEntidad = Nothing
        Me.txtprsanexo_0.CbBuscarPosicion = 0
        Me.txtprsanexo_0.CbDecimals = CType(2, Byte)
        Me.txtprsanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprsanexo_0.CbEsRequerido = False
        Me.txtprsanexo_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprsanexo_0.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtprsanexo_0.CbUserValues = Nothing
        Me.txtprsanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprsanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtprsanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprsanexo_0.Location = New System.Drawing.Point(70, 69)
        Me.txtprsanexo_0.Name = "txtprsanexo_0"
        Me.txtprsanexo_0.ReadOnly = True
        Me.txtprsanexo_0.Size = New System.Drawing.Size(36, 20)
        Me.txtprsanexo_0.TabIndex = 4324323
        Me.txtprsanexo_0.Tag = "0"
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5})
        Me.ShapeContainer3.Size = New System.Drawing.Size(797, 326)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        Me.RectangleShape5.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape5.Location = New System.Drawing.Point(11, 12)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(278, 30)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_5)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_21)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_20)
        Me.UiTabPage2.Controls.Add(Me.LabelEx29)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_3)
        Me.UiTabPage2.Controls.Add(Me.BtnMaterial)
        Me.UiTabPage2.Controls.Add(Me.LabelEx21)
        Me.UiTabPage2.Controls.Add(Me.LabelEx27)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_7)
        Me.UiTabPage2.Controls.Add(Me.Almacen_1)
        Me.UiTabPage2.Controls.Add(Me.BtnAlmacen)
        Me.UiTabPage2.Controls.Add(Me.LabelEx28)
        Me.UiTabPage2.Controls.Add(Me.LabelEx3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx12)
        Me.UiTabPage2.Controls.Add(Me.LabelEx72)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_19)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_18)
        Me.UiTabPage2.Controls.Add(Me.LabelEx55)
        Me.UiTabPage2.Controls.Add(Me.LabelEx56)
        Me.UiTabPage2.Controls.Add(Me.LabelEx57)
        Me.UiTabPage2.Controls.Add(Me.LabelEx58)
        Me.UiTabPage2.Controls.Add(Me.LabelEx59)
        Me.UiTabPage2.Controls.Add(Me.LabelEx49)
        Me.UiTabPage2.Controls.Add(Me.LabelEx52)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_16)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_17)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_6)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_8)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_13)
        Me.UiTabPage2.Controls.Add(Me.LabelEx31)
        Me.UiTabPage2.Controls.Add(Me.LabelEx25)
        Me.UiTabPage2.Controls.Add(Me.cmbprslinea_15)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_4)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_12)
        Me.UiTabPage2.Controls.Add(Me.cmbprslinea_11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx30)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_10)
        Me.UiTabPage2.Controls.Add(Me.LabelEx24)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_9)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx5)
        Me.UiTabPage2.Controls.Add(Me.lblBusqEsp)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_14)
        Me.UiTabPage2.Controls.Add(Me.LabelEx35)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx36)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_1)
        Me.UiTabPage2.Controls.Add(Me.txtprslinea_0)
        Me.UiTabPage2.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage2.Key = "prslinea"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "160"
        Me.UiTabPage2.Text = "Líneas"
        Me.txtprslinea_5.BackColor = System.Drawing.Color.White
        Me.txtprslinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_5.CbBuscarEntidad = "mattar"
        Me.txtprslinea_5.CbBuscarPosicion = 1
        Me.txtprslinea_5.CbDecimals = CType(2, Byte)
        Me.txtprslinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_5.CbEsRequerido = False
        Me.txtprslinea_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprslinea_5.CbTipoTexto = CLPTextBox.TipTexto.PalabrasCapital
        Me.txtprslinea_5.CbUserValues = Nothing
        Me.txtprslinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtprslinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_5.Location = New System.Drawing.Point(34, 108)
        Me.txtprslinea_5.Multiline = True
        Me.txtprslinea_5.Name = "txtprslinea_5"
        Me.txtprslinea_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprslinea_5.Size = New System.Drawing.Size(435, 77)
        Me.txtprslinea_5.TabIndex = 10234
        Me.txtprslinea_5.Tag = "5"
        Me.txtprslinea_21.BackColor = System.Drawing.Color.White
        Me.txtprslinea_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_21.CbBuscarEntidad = Nothing
        Me.txtprslinea_21.CbBuscarPosicion = 0
        Me.txtprslinea_21.CbDecimals = CType(2, Byte)
        Me.txtprslinea_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_21.CbEsRequerido = False
        Me.txtprslinea_21.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprslinea_21.CbTipoTexto = CLPTextBox.TipTexto.PalabrasCapital
        Me.txtprslinea_21.CbUserValues = Nothing
        Me.txtprslinea_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_21.ForeColor = System.Drawing.Color.Black
        Me.txtprslinea_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_21.Location = New System.Drawing.Point(259, 66)
        Me.txtprslinea_21.Name = "txtprslinea_21"
        Me.txtprslinea_21.Size = New System.Drawing.Size(210, 20)
        Me.txtprslinea_21.TabIndex = 4324327
        Me.txtprslinea_21.Tag = "21"
        Me.txtprslinea_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_20.Checked = False
        Me.txtprslinea_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_20.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtprslinea_20.Location = New System.Drawing.Point(130, 9)
        Me.txtprslinea_20.Name = "txtprslinea_20"
        Me.txtprslinea_20.ShowCheckBox = True
        Me.txtprslinea_20.Size = New System.Drawing.Size(107, 20)
        Me.txtprslinea_20.TabIndex = 4324326
        Me.txtprslinea_20.Tag = "20"
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(10, 13)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx29.TabIndex = 4324325
        Me.LabelEx29.Text = "Devolución Prevista"
        Me.txtprslinea_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_3.CbBuscarEntidad = "mattar"
        Me.txtprslinea_3.CbBuscarPosicion = 0
        Me.txtprslinea_3.CbDecimals = CType(2, Byte)
        Me.txtprslinea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_3.CbEsRequerido = False
        Me.txtprslinea_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtprslinea_3.CbTipoTexto = CLPTextBox.TipTexto.String
        Me.txtprslinea_3.CbUserValues = Nothing
        Me.txtprslinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_3.ForeColor = System.Drawing.Color.Red
        Me.txtprslinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_3.Location = New System.Drawing.Point(95, 141)
        Me.txtprslinea_3.Name = "txtprslinea_3"
        Me.txtprslinea_3.ReadOnly = True
        Me.txtprslinea_3.Size = New System.Drawing.Size(28, 20)
        Me.txtprslinea_3.TabIndex = 10240
        Me.txtprslinea_3.Tag = "3"
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(80, 36)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx21.TabIndex = 4324319
        Me.LabelEx21.Text = "Almacén"
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(256, 48)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx27.TabIndex = 4324318
        Me.LabelEx27.Text = "Entrega"
        Me.txtprslinea_7.BackColor = System.Drawing.Color.White
        Me.txtprslinea_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprslinea_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprslinea_7.CbBuscarEntidad = Nothing
        Me.txtprslinea_7.CbBuscarPosicion = 0
        Me.txtprslinea_7.CbDecimals = CType(2, Byte)
        Me.txtprslinea_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprslinea_7.CbEsRequerido = False
        Me.txtprslinea_7.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtprslinea_7.CbTipoTexto = CLPTextBox.TipTexto.PalabrasCapital
        Me.txtprslinea_7.CbUserValues = Nothing
        Me.txtprslinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprslinea_7.ForeColor = System.Drawing.Color.Black
        Me.txtprslinea_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprslinea_7.Location = New System.Drawing.Point(580, 96)
        Me.txtprslinea_7.MaxLength = 50
    End Sub
End Class

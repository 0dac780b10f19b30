Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        '
        'BtnKitVenta
        '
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
        Me.BtnKitVenta.Values.Text = ""
        '
        'Btnproveedortaller
        '
        Me.Btnproveedortaller.Location = New System.Drawing.Point(4, 81)
        Me.Btnproveedortaller.Name = "Btnproveedortaller"
        Me.Btnproveedortaller.Size = New System.Drawing.Size(26, 21)
        Me.Btnproveedortaller.StateDisabled.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateNormal.Back.Image = CType(resources.GetObject("Btnproveedortaller.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btnproveedortaller.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btnproveedortaller.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btnproveedortaller.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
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
        Me.ToolTip1.SetToolTip(Me.Btnproveedortaller, "Buscar Proveedor")
        Me.Btnproveedortaller.Values.Text = ""
        '
        'BtnTalla
        '
        Me.BtnTalla.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnTalla.Location = New System.Drawing.Point(239, 17)
        Me.BtnTalla.Name = "BtnTalla"
        Me.BtnTalla.Size = New System.Drawing.Size(26, 21)
        Me.BtnTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtnTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTalla.StateNormal.Back.Image = CType(resources.GetObject("BtnTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTalla.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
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
        Me.BtnTalla.Values.Text = ""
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
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(250, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(46, 41)
        Me.PictureBox5.TabIndex = 423435
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "PLANCHAR A TEMPERATURA SUAVE")
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(185, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox4.TabIndex = 423434
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "NO PLANCHAR")
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(121, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(54, 41)
        Me.PictureBox3.TabIndex = 423433
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "NO LAVAR EN SECO")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(64, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 41)
        Me.PictureBox2.TabIndex = 423432
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "NO LAVAR CON LEJÍA")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(11, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(46, 41)
        Me.PictureBox1.TabIndex = 423431
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "LAVADO A 30º")
        '
        'BtnMtrGrupoTalla
        '
        Me.BtnMtrGrupoTalla.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnMtrGrupoTalla.Location = New System.Drawing.Point(82, 17)
        Me.BtnMtrGrupoTalla.Name = "BtnMtrGrupoTalla"
        Me.BtnMtrGrupoTalla.Size = New System.Drawing.Size(26, 21)
        Me.BtnMtrGrupoTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrGrupoTalla.StateNormal.Back.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnMtrGrupoTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrGrupoTalla.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnMtrGrupoTalla.StateNormal.Border.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StatePressed.Back.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrGrupoTalla.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StateTracking.Back.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnMtrGrupoTalla.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnMtrGrupoTalla.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnMtrGrupoTalla.TabIndex = 423444
        Me.BtnMtrGrupoTalla.Tag = "mtrgrupotalla"
        Me.ToolTip1.SetToolTip(Me.BtnMtrGrupoTalla, "Buscar Grupo de Tallaje")
        Me.BtnMtrGrupoTalla.Values.Text = ""
        '
        'BtnmtrtipoPartidas
        '
        Me.BtnmtrtipoPartidas.Location = New System.Drawing.Point(309, 81)
        Me.BtnmtrtipoPartidas.Name = "BtnmtrtipoPartidas"
        Me.BtnmtrtipoPartidas.Size = New System.Drawing.Size(26, 21)
        Me.BtnmtrtipoPartidas.StateDisabled.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateNormal.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnmtrtipoPartidas.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnmtrtipoPartidas.StateNormal.Border.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Back.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnmtrtipoPartidas.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnmtrtipoPartidas.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnmtrtipoPartidas.TabIndex = 423427
        Me.BtnmtrtipoPartidas.Tag = "mtrtipo"
        Me.ToolTip1.SetToolTip(Me.BtnmtrtipoPartidas, "Buscar Tipo de Material")
        Me.BtnmtrtipoPartidas.Values.Text = ""
        '
        'BtnBuscarUnidadA
        '
        Me.BtnBuscarUnidadA.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnBuscarUnidadA.Location = New System.Drawing.Point(22, 20)
        Me.BtnBuscarUnidadA.Name = "BtnBuscarUnidadA"
        Me.BtnBuscarUnidadA.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarUnidadA.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadA.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarUnidadA.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadA.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarUnidadA.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarUnidadA.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadA.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUnidadA.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUnidadA.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadA.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUnidadA.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadA.TabIndex = 0
        Me.BtnBuscarUnidadA.Tag = ""
        Me.ToolTip1.SetToolTip(Me.BtnBuscarUnidadA, "Buscar Unidad de Medida")
        Me.BtnBuscarUnidadA.Values.Text = ""
        '
        'BtnBuscarUnidadB
        '
        Me.BtnBuscarUnidadB.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnBuscarUnidadB.Location = New System.Drawing.Point(160, 21)
        Me.BtnBuscarUnidadB.Name = "BtnBuscarUnidadB"
        Me.BtnBuscarUnidadB.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarUnidadB.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadB.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarUnidadB.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadB.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarUnidadB.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarUnidadB.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadB.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUnidadB.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUnidadB.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUnidadB.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUnidadB.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUnidadB.TabIndex = 1
        Me.BtnBuscarUnidadB.Tag = ""
        Me.ToolTip1.SetToolTip(Me.BtnBuscarUnidadB, "Buscar Unidad de Medida")
        Me.BtnBuscarUnidadB.Values.Text = ""
        '
        'BtnBuscarUdMedida
        '
        Me.BtnBuscarUdMedida.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnBuscarUdMedida.Location = New System.Drawing.Point(121, 47)
        Me.BtnBuscarUdMedida.Name = "BtnBuscarUdMedida"
        Me.BtnBuscarUdMedida.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarUdMedida.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUdMedida.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarUdMedida.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUdMedida.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarUdMedida.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarUdMedida.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUdMedida.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUdMedida.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUdMedida.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarUdMedida.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarUdMedida.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarUdMedida.TabIndex = 3
        Me.BtnBuscarUdMedida.Tag = "tipunidadmedida"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarUdMedida, "Buscar Unidad de Medida")
        Me.BtnBuscarUdMedida.Values.Text = ""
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.cbNinguno
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.cbTextoNormal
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
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.cbNinguno
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.cbTextoMayusculas
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(3, 74)
        Me.text_1.Multiline = True
        Me.text_1.Name = "text_1"
        Me.text_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_1.Size = New System.Drawing.Size(569, 39)
        Me.text_1.TabIndex = 4
        Me.text_1.Tag = "1"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.White
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = Nothing
        Me.text_2.CbBuscarPosicion = 1
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.cbNinguno
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.cbTextoMayusculas
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(422, 38)
        Me.text_2.MaxLength = 30
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(149, 20)
        Me.text_2.TabIndex = 3
        Me.text_2.Tag = "2"
        Me.text_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(420, 23)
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
        Me.LabelEx7.Location = New System.Drawing.Point(0, 60)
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
        Me.LabelEx8.Location = New System.Drawing.Point(2, 23)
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
        Me.text_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.cbTextoMayusculas
        Me.text_4.ContextMenuStrip = Me.CMCombo
        Me.text_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.FormattingEnabled = True
        Me.text_4.Location = New System.Drawing.Point(3, 37)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(258, 21)
        Me.text_4.TabIndex = 1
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
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_4)
        Me.UiTabPage9.Controls.Add(Me.LabelEx94)
        Me.UiTabPage9.Controls.Add(Me.LabelEx91)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_6)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_3)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_1)
        Me.UiTabPage9.Controls.Add(Me.LabelEx92)
        Me.UiTabPage9.Controls.Add(Me.txtrlmatcli_0)
        Me.UiTabPage9.Key = "rlmatcli"
        Me.UiTabPage9.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage9.Name = "UiTabPage9"
        Me.UiTabPage9.Size = New System.Drawing.Size(970, 143)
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
        Me.txtrlmatcli_13.CbFormat = CLPTextBox.tbFormats.cbPorcentaje
        Me.txtrlmatcli_13.CbTipoTexto = CLPTextBox.TipTexto.cbTextoNormal
        Me.txtrlmatcli_13.CbUserValues = Nothing
        Me.txtrlmatcli_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_13.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_13.Location = New System.Drawing.Point(746, 113)
        Me.txtrlmatcli_13.MaxLength = 5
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
        Me.lbldescsigno.Location = New System.Drawing.Point(771, 116)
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
        Me.lbldesc.Location = New System.Drawing.Point(741, 97)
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
        Me.LabelEx44.Location = New System.Drawing.Point(4, 6)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(122, 13)
        Me.LabelEx44.TabIndex = 10331
        Me.LabelEx44.Text = "Última Actualización"
        '
        'txtrlmatcli_8
        '
        Me.txtrlmatcli_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtrlmatcli_8.Location = New System.Drawing.Point(129, 2)
        Me.txtrlmatcli_8.Name = "txtrlmatcli_8"
        Me.txtrlmatcli_8.Size = New System.Drawing.Size(96, 20)
        Me.txtrlmatcli_8.TabIndex = 0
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
        Me.proveedor_2.CbFormat = CLPTextBox.tbFormats.cbNinguno
        Me.proveedor_2.CbTipoTexto = CLPTextBox.TipTexto.cbTextoNormal
        Me.proveedor_2.CbUserValues = Nothing
        Me.proveedor_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_2.ForeColor = System.Drawing.Color.Red
        Me.proveedor_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_2.Location = New System.Drawing.Point(417, 113)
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
        Me.txtrlmatcli_10.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_10.CbBuscarPosicion = 0
        Me.txtrlmatcli_10.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_10.CbEsRequerido = False
        Me.txtrlmatcli_10.CbFormat = CLPTextBox.tbFormats.cbNinguno
        Me.txtrlmatcli_10.CbTipoTexto = CLPTextBox.TipTexto.cbTextoNormal
        Me.txtrlmatcli_10.CbUserValues = Nothing
        Me.txtrlmatcli_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_10.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_10.Location = New System.Drawing.Point(434, 113)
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
        Me.txtrlmatcli_12.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_12.CbBuscarPosicion = 0
        Me.txtrlmatcli_12.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_12.CbEsRequerido = False
        Me.txtrlmatcli_12.CbFormat = CLPTextBox.tbFormats.cbNinguno
        Me.txtrlmatcli_12.CbTipoTexto = CLPTextBox.TipTexto.cbTextoNormal
        Me.txtrlmatcli_12.CbUserValues = Nothing
        Me.txtrlmatcli_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_12.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_12.Location = New System.Drawing.Point(482, 113)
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
        Me.txtrlmatcli_11.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_11.CbBuscarPosicion = 0
        Me.txtrlmatcli_11.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_11.CbEsRequerido = False
        Me.txtrlmatcli_11.CbFormat = CLPTextBox.tbFormats.cbNinguno
        Me.txtrlmatcli_11.CbTipoTexto = CLPTextBox.TipTexto.cbTextoNormal
        Me.txtrlmatcli_11.CbUserValues = Nothing
        Me.txtrlmatcli_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_11.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_11.Location = New System.Drawing.Point(417, 113)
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
        Me.LabelEx43.Location = New System.Drawing.Point(198, 75)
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
    End Sub

End Class

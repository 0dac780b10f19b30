Partial Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaVenta_F_General))
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnTrazabilidad
        '
        Me.TBtnTrazabilidad.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnTrazabilidad.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTrazabilidad.StateCommon.Back.Image = CType(resources.GetObject("TBtnTrazabilidad.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnTrazabilidad.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTrazabilidad.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnTrazabilidad.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnTrazabilidad.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnTrazabilidad.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnTrazabilidad.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTrazabilidad.StateNormal.Back.Image = CType(resources.GetObject("TBtnTrazabilidad.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnTrazabilidad.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTrazabilidad.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnTrazabilidad.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnTrazabilidad.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnTrazabilidad.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnTrazabilidad.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnTrazabilidad.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTrazabilidad.StatePressed.Back.Image = CType(resources.GetObject("TBtnTrazabilidad.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnTrazabilidad.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTrazabilidad.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnTrazabilidad.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnTrazabilidad.StateTracking.Back.Image = CType(resources.GetObject("TBtnTrazabilidad.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnTrazabilidad.Values.Text = "Trazabilidad"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(154, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(11, 54)
        Me.BtnBuscarCliente.Name = "BtnBuscarCliente"
        Me.BtnBuscarCliente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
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
        Me.BtnBuscarCliente.TabIndex = 4324247
        Me.BtnBuscarCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        Me.BtnBuscarCliente.Values.Text = ""
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(11, 15)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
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
        Me.BtnBuscarCfgContador.TabIndex = 4324252
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar Contador")
        Me.BtnBuscarCfgContador.Values.Text = ""
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(196, 128)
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
        Me.BtnCnPago.TabIndex = 4324256
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición Pago")
        Me.BtnCnPago.Values.Text = ""
        '
        'BtnDiaPago
        '
        Me.BtnDiaPago.ContextMenuStrip = Me.CMTHerramientaBuscar
        Me.BtnDiaPago.Location = New System.Drawing.Point(345, 128)
        Me.BtnDiaPago.Name = "BtnDiaPago"
        Me.BtnDiaPago.Size = New System.Drawing.Size(26, 21)
        Me.BtnDiaPago.StateDisabled.Back.Image = CType(resources.GetObject("BtnDiaPago.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StateNormal.Back.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnDiaPago.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnDiaPago.StateNormal.Border.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Back.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Back.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDiaPago.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnDiaPago.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnDiaPago.TabIndex = 4324259
        Me.BtnDiaPago.Tag = "tipdiapago"
        Me.ToolTip1.SetToolTip(Me.BtnDiaPago, "Bucar Día Pago")
        Me.BtnDiaPago.Values.Text = ""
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
        'BtnBuscarCliBanco
        '
        Me.BtnBuscarCliBanco.Location = New System.Drawing.Point(482, 128)
        Me.BtnBuscarCliBanco.Name = "BtnBuscarCliBanco"
        Me.BtnBuscarCliBanco.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliBanco.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliBanco.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliBanco.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliBanco.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliBanco.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliBanco.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliBanco.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliBanco.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliBanco.TabIndex = 4324314
        Me.BtnBuscarCliBanco.Tag = "clibanco"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliBanco, "Buscar Banco del Cliente")
        Me.BtnBuscarCliBanco.Values.Text = ""
        '
        'BtnBuscarclidomiciliofact
        '
        Me.BtnBuscarclidomiciliofact.Location = New System.Drawing.Point(11, 91)
        Me.BtnBuscarclidomiciliofact.Name = "BtnBuscarclidomiciliofact"
        Me.BtnBuscarclidomiciliofact.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarclidomiciliofact.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarclidomiciliofact.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarclidomiciliofact.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarclidomiciliofact.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarclidomiciliofact.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarclidomiciliofact.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarclidomiciliofact.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarclidomiciliofact.TabIndex = 4324321
        Me.BtnBuscarclidomiciliofact.Tag = "clidomiciliofact"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarclidomiciliofact, "Buscar Dirección del Cliente")
        Me.BtnBuscarclidomiciliofact.Values.Text = ""
        '
        'btnbuscarpersonal
        '
        Me.btnbuscarpersonal.Location = New System.Drawing.Point(14, 61)
        Me.btnbuscarpersonal.Name = "btnbuscarpersonal"
        Me.btnbuscarpersonal.Size = New System.Drawing.Size(26, 21)
        Me.btnbuscarpersonal.StateDisabled.Back.Image = CType(resources.GetObject("btnbuscarpersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal.StateNormal.Back.Image = CType(resources.GetObject("btnbuscarpersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnbuscarpersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnbuscarpersonal.StateNormal.Border.Image = CType(resources.GetObject("btnbuscarpersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnbuscarpersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnbuscarpersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StatePressed.Back.Image = CType(resources.GetObject("btnbuscarpersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnbuscarpersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnbuscarpersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StateTracking.Back.Image = CType(resources.GetObject("btnbuscarpersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnbuscarpersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnbuscarpersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal.TabIndex = 74803
        Me.btnbuscarpersonal.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.btnbuscarpersonal, "Busca Material o Conceptos Facturables dependienco de la opción escogida")
        Me.btnbuscarpersonal.Values.Text = ""
        '
        'BtnBuscarPry
        '
        Me.BtnBuscarPry.Location = New System.Drawing.Point(372, 54)
        Me.BtnBuscarPry.Name = "BtnBuscarPry"
        Me.BtnBuscarPry.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPry.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPry.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPry.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPry.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPry.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPry.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPry.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPry.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPry.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPry.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPry.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPry.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPry.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPry.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPry.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPry.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPry.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPry.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.TabIndex = 4324346
        Me.BtnBuscarPry.Tag = "prygestion"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPry, "Buscar Obra / Proyecto")
        Me.BtnBuscarPry.Values.Text = ""
        '
        'BtnUnidades
        '
        Me.BtnUnidades.Location = New System.Drawing.Point(468, 63)
        Me.BtnUnidades.Name = "BtnUnidades"
        Me.BtnUnidades.Size = New System.Drawing.Size(43, 24)
        Me.BtnUnidades.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnUnidades.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnUnidades.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnidades.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.BtnUnidades.TabIndex = 4324325
        Me.ToolTip1.SetToolTip(Me.BtnUnidades, "Calculo en otras unidades.")
        Me.BtnUnidades.Values.Text = "Uds."
        '
        'BtnComercial
        '
        Me.BtnComercial.Location = New System.Drawing.Point(457, 167)
        Me.BtnComercial.Name = "BtnComercial"
        Me.BtnComercial.Size = New System.Drawing.Size(26, 24)
        Me.BtnComercial.StateCommon.Back.Image = CType(resources.GetObject("BtnComercial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnComercial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnComercial.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnComercial.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnComercial.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComercial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.BtnComercial.TabIndex = 4324326
        Me.ToolTip1.SetToolTip(Me.BtnComercial, "Comisión Comercial")
        Me.BtnComercial.Values.Text = ""
        '
        'PBAlarmComercial
        '
        Me.PBAlarmComercial.BackColor = System.Drawing.Color.Transparent
        Me.PBAlarmComercial.Image = CType(resources.GetObject("PBAlarmComercial.Image"), System.Drawing.Image)
        Me.PBAlarmComercial.Location = New System.Drawing.Point(438, 173)
        Me.PBAlarmComercial.Name = "PBAlarmComercial"
        Me.PBAlarmComercial.Size = New System.Drawing.Size(17, 16)
        Me.PBAlarmComercial.TabIndex = 4324327
        Me.PBAlarmComercial.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PBAlarmComercial, "El cliente seleccionado y tipo de material tienen asignados varios comerciales. S" & _
                "eleccione uno haciendo click en Comercial.")
        Me.PBAlarmComercial.Visible = False
        '
        'BtnVerContador
        '
        Me.BtnVerContador.Location = New System.Drawing.Point(100, 4)
        Me.BtnVerContador.Name = "BtnVerContador"
        Me.BtnVerContador.OverrideDefault.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideDefault.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.OverrideFocus.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideFocus.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.Size = New System.Drawing.Size(12, 12)
        Me.BtnVerContador.StateCommon.Back.Color1 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.StateCommon.Back.Color2 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.TabIndex = 4324356
        Me.BtnVerContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnVerContador, "Buscar Un Nuevo Contador")
        Me.BtnVerContador.Values.Text = ""
        '
        'BtnFactor
        '
        Me.BtnFactor.Location = New System.Drawing.Point(523, 63)
        Me.BtnFactor.Name = "BtnFactor"
        Me.BtnFactor.Size = New System.Drawing.Size(46, 24)
        Me.BtnFactor.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnFactor.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnFactor.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFactor.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.BtnFactor.TabIndex = 4324334
        Me.ToolTip1.SetToolTip(Me.BtnFactor, "Visualizamos el factor entre las unidades interna y de venta")
        Me.BtnFactor.Values.Text = "Factor"
        '
        'BtnNIFCliVarios
        '
        Me.BtnNIFCliVarios.Location = New System.Drawing.Point(343, 56)
        Me.BtnNIFCliVarios.Name = "BtnNIFCliVarios"
        Me.BtnNIFCliVarios.OverrideDefault.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnNIFCliVarios.OverrideDefault.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnNIFCliVarios.OverrideFocus.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnNIFCliVarios.OverrideFocus.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnNIFCliVarios.Size = New System.Drawing.Size(26, 21)
        Me.BtnNIFCliVarios.StateCommon.Back.Color1 = System.Drawing.Color.AliceBlue
        Me.BtnNIFCliVarios.StateCommon.Back.Color2 = System.Drawing.Color.AliceBlue
        Me.BtnNIFCliVarios.StateCommon.Back.Image = CType(resources.GetObject("BtnNIFCliVarios.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnNIFCliVarios.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNIFCliVarios.TabIndex = 4324362
        Me.BtnNIFCliVarios.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnNIFCliVarios, "Buscar Un Nuevo Contador")
        Me.BtnNIFCliVarios.Values.Text = ""
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "faventaseguimiento"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "-1"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.LabelEx91)
        Me.UiTabPage2.Controls.Add(Me.BtnFactor)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_21)
        Me.UiTabPage2.Controls.Add(Me.LabelEx88)
        Me.UiTabPage2.Controls.Add(Me.cmbfaventalin_19)
        Me.UiTabPage2.Controls.Add(Me.LabelEx82)
        Me.UiTabPage2.Controls.Add(Me.Talla_3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx83)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_20)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarTalla)
        Me.UiTabPage2.Controls.Add(Me.PBAlarmComercial)
        Me.UiTabPage2.Controls.Add(Me.BtnComercial)
        Me.UiTabPage2.Controls.Add(Me.BtnUnidades)
        Me.UiTabPage2.Controls.Add(Me.Btn_Pry)
        Me.UiTabPage2.Controls.Add(Me.LabelEx53)
        Me.UiTabPage2.Controls.Add(Me.LabelEx54)
        Me.UiTabPage2.Controls.Add(Me.LabelEx55)
        Me.UiTabPage2.Controls.Add(Me.LabelEx56)
        Me.UiTabPage2.Controls.Add(Me.LabelEx57)
        Me.UiTabPage2.Controls.Add(Me.LabelEx48)
        Me.UiTabPage2.Controls.Add(Me.LabelEx52)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_17)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_18)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_7)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_6)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_9)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_5)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarAlVenta)
        Me.UiTabPage2.Controls.Add(Me.LabelEx14)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_15)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_4)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_13)
        Me.UiTabPage2.Controls.Add(Me.cmbfaventalin_11)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_8)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_10)
        Me.UiTabPage2.Controls.Add(Me.LabelEx24)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx22)
        Me.UiTabPage2.Controls.Add(Me.LabelEx23)
        Me.UiTabPage2.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage2.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage2.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage2.Controls.Add(Me.LabelEx33)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_3)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_14)
        Me.UiTabPage2.Controls.Add(Me.LabelEx25)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx36)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_1)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_0)
        Me.UiTabPage2.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage2.Controls.Add(Me.LabelEx35)
        Me.UiTabPage2.Controls.Add(Me.cmbfaventalin_16)
        Me.UiTabPage2.Controls.Add(Me.txtfaventalin_12)
        Me.UiTabPage2.Controls.Add(Me.LabelEx30)
        Me.UiTabPage2.Controls.Add(Me.GBFactor)
        Me.UiTabPage2.Key = "faventalin"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "175"
        Me.UiTabPage2.Text = "Líneas"
        '
        'LabelEx91
        '
        Me.LabelEx91.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(687, 57)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(26, 14)
        Me.LabelEx91.TabIndex = 4324337
        Me.LabelEx91.Text = "U"
        Me.LabelEx91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx91.Visible = False
        '
        'txtfaventalin_21
        '
        Me.txtfaventalin_21.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_21.CbBuscarEntidad = Nothing
        Me.txtfaventalin_21.CbBuscarPosicion = 0
        Me.txtfaventalin_21.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_21.CbEsRequerido = False
        Me.txtfaventalin_21.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtfaventalin_21.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfaventalin_21.CbUserValues = Nothing
        Me.txtfaventalin_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_21.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_21.Location = New System.Drawing.Point(607, 53)
        Me.txtfaventalin_21.MaxLength = 50
        Me.txtfaventalin_21.Name = "txtfaventalin_21"
        Me.txtfaventalin_21.Size = New System.Drawing.Size(79, 20)
        Me.txtfaventalin_21.TabIndex = 2
        Me.txtfaventalin_21.Tag = "21"
        Me.txtfaventalin_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx88
        '
        Me.LabelEx88.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx88.Location = New System.Drawing.Point(533, 57)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx88.TabIndex = 4324336
        Me.LabelEx88.Text = "C. I.:"
        Me.LabelEx88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbfaventalin_19
        '
        Me.cmbfaventalin_19.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfaventalin_19.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfaventalin_19.BackColor = System.Drawing.Color.White
        Me.cmbfaventalin_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfaventalin_19.CbBuscarEntidad = "tipcolor"
        Me.cmbfaventalin_19.CbBuscarPosicion = 0
        Me.cmbfaventalin_19.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumérico
        Me.cmbfaventalin_19.ContextMenuStrip = Me.CMCombo
        Me.cmbfaventalin_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfaventalin_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfaventalin_19.ForeColor = System.Drawing.Color.Black
        Me.cmbfaventalin_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfaventalin_19.FormattingEnabled = True
        Me.cmbfaventalin_19.Location = New System.Drawing.Point(376, 92)
        Me.cmbfaventalin_19.Name = "cmbfaventalin_19"
        Me.cmbfaventalin_19.Size = New System.Drawing.Size(135, 21)
        Me.cmbfaventalin_19.TabIndex = 432
        Me.cmbfaventalin_19.Tag = "19"
        '
        'LabelEx82
        '
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx82.Location = New System.Drawing.Point(331, 98)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx82.TabIndex = 4324329
        Me.LabelEx82.Text = "Tono"
        '
        'Talla_3
        '
        Me.Talla_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Talla_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Talla_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Talla_3.CbBuscarEntidad = "mtrtalla"
        Me.Talla_3.CbBuscarPosicion = 3
        Me.Talla_3.CbDecimals = CType(2, Byte)
        Me.Talla_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Talla_3.CbEsRequerido = False
        Me.Talla_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Talla_3.CbTipoTexto = CLPTextBox.TipTexto.Alfanumérico
        Me.Talla_3.CbUserValues = Nothing
        Me.Talla_3.ContextMenuStrip = Me.CMTalla
        Me.Talla_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Talla_3.ForeColor = System.Drawing.Color.Red
        Me.Talla_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.Talla_3.Location = New System.Drawing.Point(403, 118)
        Me.Talla_3.Name = "Talla_3"
        Me.Talla_3.ReadOnly = True
        Me.Talla_3.Size = New System.Drawing.Size(108, 20)
        Me.Talla_3.TabIndex = 11
        Me.Talla_3.Tag = "27"
        '
        'CMTalla
        '
        Me.CMTalla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTalla.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddCalibreItem})
        Me.CMTalla.Name = "CMTalla"
        Me.CMTalla.Size = New System.Drawing.Size(187, 26)
        '
        'AddCalibreItem
        '
        Me.AddCalibreItem.Image = CType(resources.GetObject("AddCalibreItem.Image"), System.Drawing.Image)
        Me.AddCalibreItem.Name = "AddCalibreItem"
        Me.AddCalibreItem.Size = New System.Drawing.Size(186, 22)
        Me.AddCalibreItem.Text = "Añadir Calibres / Tallas"
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx83.Location = New System.Drawing.Point(332, 119)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx83.TabIndex = 4324331
        Me.LabelEx83.Text = "Calibre"
        '
        'txtfaventalin_20
        '
        Me.txtfaventalin_20.BackColor = System.Drawing.Color.White
        Me.txtfaventalin_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_20.CbBuscarEntidad = "mtrtalla"
        Me.txtfaventalin_20.CbBuscarPosicion = 0
        Me.txtfaventalin_20.CbDecimals = CType(2, Byte)
        Me.txtfaventalin_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_20.CbEsRequerido = False
        Me.txtfaventalin_20.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtfaventalin_20.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfaventalin_20.CbUserValues = Nothing
        Me.txtfaventalin_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_20.ForeColor = System.Drawing.Color.Black
        Me.txtfaventalin_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_20.Location = New System.Drawing.Point(403, 118)
        Me.txtfaventalin_20.Name = "txtfaventalin_20"
        Me.txtfaventalin_20.Size = New System.Drawing.Size(25, 20)
        Me.txtfaventalin_20.TabIndex = 4324333
        Me.txtfaventalin_20.Tag = "20"
        Me.txtfaventalin_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnBuscarTalla
        '
        Me.BtnBuscarTalla.Location = New System.Drawing.Point(377, 117)
        Me.BtnBuscarTalla.Name = "BtnBuscarTalla"
        Me.BtnBuscarTalla.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarTalla.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarTalla.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarTalla.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarTalla.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTalla.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTalla.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
    End Sub
End Class

Partial Public Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
        'TBtnTrazabilidad
        '
        Me.TBtnTrazabilidad.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTrazabilidad.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnTrazabilidad.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnTrazabilidad.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnTrazabilidad.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnTrazabilidad.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTrazabilidad.StateNormal.Back.Image = CType(resources.GetObject("TBtnTrazabilidad.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnTrazabilidad.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnTrazabilidad.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnTrazabilidad.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnTrazabilidad.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnTrazabilidad.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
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
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(5, 56)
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
        Me.BtnBuscarCliente.TabIndex = 10270
        Me.BtnBuscarCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        Me.BtnBuscarCliente.Values.Text = ""
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(5, 16)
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
        Me.BtnBuscarCfgContador.TabIndex = 4324305
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar Contador")
        Me.BtnBuscarCfgContador.Values.Text = ""
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(217, 132)
        Me.BtnCnPago.Name = "BtnCnPago"
        Me.BtnCnPago.Size = New System.Drawing.Size(25, 21)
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
        Me.BtnCnPago.TabIndex = 4324308
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición de Pago")
        Me.BtnCnPago.Values.Text = ""
        'BtnBuscarCliBanco
        '
        Me.BtnBuscarCliBanco.Location = New System.Drawing.Point(434, 131)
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
        Me.BtnBuscarCliBanco.TabIndex = 4324310
        Me.BtnBuscarCliBanco.Tag = "clibanco"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliBanco, "Buscar Banco del Cliente")
        Me.BtnBuscarCliBanco.Values.Text = ""
        'BtnBuscarclidomiciliofact
        '
        Me.BtnBuscarclidomiciliofact.Location = New System.Drawing.Point(5, 94)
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
        Me.BtnBuscarclidomiciliofact.TabIndex = 4324341
        Me.BtnBuscarclidomiciliofact.Tag = "clidomiciliofact"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarclidomiciliofact, "Buscar Dirección del Cliente")
        Me.BtnBuscarclidomiciliofact.Values.Text = ""
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(8, 71)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 4
        Me.BtnBusquedaEspecial.Tag = "Material"
        Me.ToolTip1.SetToolTip(Me.BtnBusquedaEspecial, "Busca Material o Conceptos Facturables dependienco de la opción escogida")
        Me.BtnBusquedaEspecial.Values.Text = ""
        'btnbuscarpersonal
        '
        Me.btnbuscarpersonal.Location = New System.Drawing.Point(5, 138)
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
        Me.btnbuscarpersonal.TabIndex = 5
        Me.btnbuscarpersonal.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.btnbuscarpersonal, "Busca Material o Conceptos Facturables dependienco de la opción escogida")
        Me.btnbuscarpersonal.Values.Text = ""
        'BtnBuscarPry
        '
        Me.BtnBuscarPry.Location = New System.Drawing.Point(328, 56)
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
        Me.BtnBuscarPry.TabIndex = 4324350
        Me.BtnBuscarPry.Tag = "prygestion"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPry, "Buscar Obra / Proyecto")
        Me.BtnBuscarPry.Values.Text = ""
        'BtnUnidades
        '
        Me.BtnUnidades.Location = New System.Drawing.Point(522, 43)
        Me.BtnUnidades.Name = "BtnUnidades"
        Me.BtnUnidades.Size = New System.Drawing.Size(43, 16)
        Me.BtnUnidades.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnUnidades.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnUnidades.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnidades.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnUnidades.TabIndex = 4324327
        Me.ToolTip1.SetToolTip(Me.BtnUnidades, "Calculo en otras unidades.")
        Me.BtnUnidades.Values.Text = "Uds."
        'BtnVerContador
        '
        Me.BtnVerContador.Location = New System.Drawing.Point(95, 2)
        Me.BtnVerContador.Name = "BtnVerContador"
        Me.BtnVerContador.OverrideDefault.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideDefault.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.OverrideFocus.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideFocus.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.Size = New System.Drawing.Size(12, 12)
        Me.BtnVerContador.StateCommon.Back.Color1 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.StateCommon.Back.Color2 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.TabIndex = 4324355
        Me.BtnVerContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnVerContador, "Buscar Un Nuevo Contador")
        Me.BtnVerContador.Values.Text = ""
        'btnbuscarpersonal_1
        '
        Me.btnbuscarpersonal_1.Location = New System.Drawing.Point(5, 174)
        Me.btnbuscarpersonal_1.Name = "btnbuscarpersonal_1"
        Me.btnbuscarpersonal_1.Size = New System.Drawing.Size(26, 21)
        Me.btnbuscarpersonal_1.StateDisabled.Back.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal_1.StateNormal.Back.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.btnbuscarpersonal_1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal_1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnbuscarpersonal_1.StateNormal.Border.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StatePressed.Back.Image = CType(resources.GetObject("btnbuscarpersonal_1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal_1.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnbuscarpersonal_1.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnbuscarpersonal_1.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StateTracking.Back.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.btnbuscarpersonal_1.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnbuscarpersonal_1.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnbuscarpersonal_1.TabIndex = 10300
        Me.btnbuscarpersonal_1.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.btnbuscarpersonal_1, "Busca Material o Conceptos Facturables dependienco de la opción escogida")
        Me.btnbuscarpersonal_1.Values.Text = ""
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(379, 11)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(33, 13)
        Me.LabelEx71.TabIndex = 4324348
        Me.LabelEx71.Text = "P. C.:"
        Me.ToolTip1.SetToolTip(Me.LabelEx71, "Pedido Compra")
        'BtnFactor
        '
        Me.BtnFactor.Location = New System.Drawing.Point(522, 19)
        Me.BtnFactor.Name = "BtnFactor"
        Me.BtnFactor.Size = New System.Drawing.Size(46, 24)
        Me.BtnFactor.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnFactor.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnFactor.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFactor.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnFactor.TabIndex = 4324350
        Me.ToolTip1.SetToolTip(Me.BtnFactor, "Visualizamos el factor entre las unidades interna y de venta")
        Me.BtnFactor.Values.Text = "Factor"
        'Btn_Pry
        '
        Me.Btn_Pry.Location = New System.Drawing.Point(457, 183)
        Me.Btn_Pry.Name = "Btn_Pry"
        Me.Btn_Pry.Size = New System.Drawing.Size(26, 24)
        Me.Btn_Pry.StateCommon.Back.Image = CType(resources.GetObject("Btn_Pry.StateCommon.Back.Image"), System.Drawing.Image)
        Me.Btn_Pry.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.Btn_Pry.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Pry.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Pry.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Pry.TabIndex = 4324324
        Me.Btn_Pry.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.Btn_Pry, "Asignar Proyecto")
        Me.Btn_Pry.Values.Text = ""
        'Btn_VerNSeries
        '
        Me.Btn_VerNSeries.Location = New System.Drawing.Point(484, 183)
        Me.Btn_VerNSeries.Name = "Btn_VerNSeries"
        Me.Btn_VerNSeries.Size = New System.Drawing.Size(26, 24)
        Me.Btn_VerNSeries.StateCommon.Back.Image = CType(resources.GetObject("Btn_VerNSeries.StateCommon.Back.Image"), System.Drawing.Image)
        Me.Btn_VerNSeries.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.Btn_VerNSeries.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_VerNSeries.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_VerNSeries.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_VerNSeries.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_VerNSeries.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_VerNSeries.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_VerNSeries.TabIndex = 4324354
        Me.Btn_VerNSeries.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.Btn_VerNSeries, "Ver N. Series")
        Me.Btn_VerNSeries.Values.Text = ""
        'BtnNIFCliVarios
        '
        Me.BtnNIFCliVarios.Enabled = False
        Me.BtnNIFCliVarios.Location = New System.Drawing.Point(301, 56)
        Me.BtnNIFCliVarios.Name = "BtnNIFCliVarios"
        Me.BtnNIFCliVarios.Size = New System.Drawing.Size(25, 21)
        Me.BtnNIFCliVarios.StateCommon.Back.Image = CType(resources.GetObject("BtnNIFCliVarios.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnNIFCliVarios.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNIFCliVarios.TabIndex = 4324360
        Me.BtnNIFCliVarios.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnNIFCliVarios, "NIF Clientes Varios")
        Me.BtnNIFCliVarios.Values.Text = ""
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
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "pedventaseguimiento"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 233)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "-1"
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.LabelEx66)
        Me.UiTabPage2.Controls.Add(Me.personal_3)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_9)
        Me.UiTabPage2.Controls.Add(Me.btnbuscarpersonal_1)
        Me.UiTabPage2.Controls.Add(Me.chkpedventaanexo_10)
        Me.UiTabPage2.Controls.Add(Me.chkpedventaanexo_8)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_7)
        Me.UiTabPage2.Controls.Add(Me.LabelEx65)
        Me.UiTabPage2.Controls.Add(Me.LabelEx63)
        Me.UiTabPage2.Controls.Add(Me.personal_1)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_6)
        Me.UiTabPage2.Controls.Add(Me.btnbuscarpersonal)
        Me.UiTabPage2.Controls.Add(Me.cmbpedventaanexo_4)
        Me.UiTabPage2.Controls.Add(Me.cmbpedventaanexo_3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx27)
        Me.UiTabPage2.Controls.Add(Me.LabelEx28)
        Me.UiTabPage2.Controls.Add(Me.cmbpedventaanexo_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx29)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_0)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_1)
        Me.UiTabPage2.Controls.Add(Me.txtpedventaanexo_5)
        Me.UiTabPage2.Controls.Add(Me.LabelEx18)
        Me.UiTabPage2.Controls.Add(Me.F_3)
        Me.UiTabPage2.Controls.Add(Me.F_2)
        Me.UiTabPage2.Controls.Add(Me.F_1)
        Me.UiTabPage2.Key = "pedventaanexo"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(797, 327)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "180"
        Me.UiTabPage2.Text = "Anexo"
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(38, 161)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(286, 13)
        Me.LabelEx66.TabIndex = 10303
        Me.LabelEx66.Text = "Personal realizador del pedido (Trabajo Almacén)"
        'personal_3
        '
        Me.personal_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_3.CbBuscarEntidad = "personal"
        Me.personal_3.CbBuscarPosicion = 1
        Me.personal_3.CbDecimals = CType(2, Byte)
        Me.personal_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_3.CbEsRequerido = False
        Me.personal_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.personal_3.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.personal_3.CbUserValues = Nothing
        Me.personal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_3.ForeColor = System.Drawing.Color.Red
        Me.personal_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_3.Location = New System.Drawing.Point(37, 175)
        Me.personal_3.Name = "personal_3"
        Me.personal_3.ReadOnly = True
        Me.personal_3.Size = New System.Drawing.Size(286, 20)
        Me.personal_3.TabIndex = 10302
        Me.personal_3.Tag = "15"
        'txtpedventaanexo_9
        '
        Me.txtpedventaanexo_9.BackColor = System.Drawing.Color.White
        Me.txtpedventaanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_9.CbBuscarEntidad = "personal"
        Me.txtpedventaanexo_9.CbBuscarPosicion = 0
        Me.txtpedventaanexo_9.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_9.CbEsRequerido = False
        Me.txtpedventaanexo_9.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtpedventaanexo_9.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventaanexo_9.CbUserValues = Nothing
        Me.txtpedventaanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_9.ForeColor = System.Drawing.Color.Black
        Me.txtpedventaanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_9.Location = New System.Drawing.Point(37, 175)
        Me.txtpedventaanexo_9.Name = "txtpedventaanexo_9"
        Me.txtpedventaanexo_9.Size = New System.Drawing.Size(32, 20)
        Me.txtpedventaanexo_9.TabIndex = 10301
        Me.txtpedventaanexo_9.Tag = "9"
        'chkpedventaanexo_10
        '
        Me.chkpedventaanexo_10.BackColor = System.Drawing.Color.Transparent
        Me.chkpedventaanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpedventaanexo_10.Location = New System.Drawing.Point(461, 175)
        Me.chkpedventaanexo_10.Name = "chkpedventaanexo_10"
        Me.chkpedventaanexo_10.Size = New System.Drawing.Size(125, 23)
        Me.chkpedventaanexo_10.TabIndex = 10296
        Me.chkpedventaanexo_10.Tag = "10"
        Me.chkpedventaanexo_10.Text = "Enviado Cliente"
        Me.chkpedventaanexo_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        'chkpedventaanexo_8
        '
        Me.chkpedventaanexo_8.BackColor = System.Drawing.Color.Transparent
        Me.chkpedventaanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpedventaanexo_8.Location = New System.Drawing.Point(330, 175)
        Me.chkpedventaanexo_8.Name = "chkpedventaanexo_8"
        Me.chkpedventaanexo_8.Size = New System.Drawing.Size(125, 23)
        Me.chkpedventaanexo_8.TabIndex = 7
        Me.chkpedventaanexo_8.Tag = "8"
        Me.chkpedventaanexo_8.Text = "Enviado Comercial"
        Me.chkpedventaanexo_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        'txtpedventaanexo_7
        '
        Me.txtpedventaanexo_7.BackColor = System.Drawing.Color.White
        Me.txtpedventaanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_7.CbBuscarEntidad = Nothing
        Me.txtpedventaanexo_7.CbBuscarPosicion = 0
        Me.txtpedventaanexo_7.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_7.CbEsRequerido = False
        Me.txtpedventaanexo_7.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtpedventaanexo_7.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtpedventaanexo_7.CbUserValues = Nothing
        Me.txtpedventaanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_7.ForeColor = System.Drawing.Color.Black
        Me.txtpedventaanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_7.Location = New System.Drawing.Point(329, 56)
        Me.txtpedventaanexo_7.MaxLength = 500
        Me.txtpedventaanexo_7.Multiline = True
        Me.txtpedventaanexo_7.Name = "txtpedventaanexo_7"
        Me.txtpedventaanexo_7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedventaanexo_7.Size = New System.Drawing.Size(303, 113)
        Me.txtpedventaanexo_7.TabIndex = 4
        Me.txtpedventaanexo_7.Tag = "7"
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(332, 40)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(184, 13)
        Me.LabelEx65.TabIndex = 10291
        Me.LabelEx65.Text = "Ubicacion del Pedido Preparado"
        'LabelEx63
        '
        Me.LabelEx63.AutoSize = True
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(38, 125)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(275, 13)
        Me.LabelEx63.TabIndex = 10289
        Me.LabelEx63.Text = "Personal realizador del pedido (Trabajo Oficina)"
        'personal_1
        '
        Me.personal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_1.CbBuscarEntidad = "personal"
        Me.personal_1.CbBuscarPosicion = 1
        Me.personal_1.CbDecimals = CType(2, Byte)
        Me.personal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_1.CbEsRequerido = False
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(37, 139)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(286, 20)
        Me.personal_1.TabIndex = 10288
        Me.personal_1.Tag = "14"
        'txtpedventaanexo_6
        '
        Me.txtpedventaanexo_6.BackColor = System.Drawing.Color.White
        Me.txtpedventaanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventaanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventaanexo_6.CbBuscarEntidad = "personal"
        Me.txtpedventaanexo_6.CbBuscarPosicion = 0
        Me.txtpedventaanexo_6.CbDecimals = CType(2, Byte)
        Me.txtpedventaanexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventaanexo_6.CbEsRequerido = False
        Me.txtpedventaanexo_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtpedventaanexo_6.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventaanexo_6.CbUserValues = Nothing
        Me.txtpedventaanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventaanexo_6.ForeColor = System.Drawing.Color.Black
        Me.txtpedventaanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventaanexo_6.Location = New System.Drawing.Point(37, 139)
        Me.txtpedventaanexo_6.Name = "txtpedventaanexo_6"
        Me.txtpedventaanexo_6.Size = New System.Drawing.Size(32, 20)
        Me.txtpedventaanexo_6.TabIndex = 10287

    End Sub
End Class

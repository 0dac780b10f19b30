Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Presupuesto_F_General))
        '
        'TBtnTrazabilidad
        '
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
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(6, 30)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 10216
        Me.BtnBuscarPersonal.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal, "Buscar Personal")
        Me.BtnBuscarPersonal.Values.Text = ""
        '
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(5, 47)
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
        Me.BtnBuscarCliente.TabIndex = 1
        Me.BtnBuscarCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        Me.BtnBuscarCliente.Values.Text = ""
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(5, 11)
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
        Me.BtnBuscarCfgContador.TabIndex = 0
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar Un Nuevo Contador")
        Me.BtnBuscarCfgContador.Values.Text = ""
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(385, 84)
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
        Me.BtnCnPago.TabIndex = 10
        Me.BtnCnPago.Tag = "cnpago"
        Me.ToolTip1.SetToolTip(Me.BtnCnPago, "Buscar Condición Pago")
        Me.BtnCnPago.Values.Text = ""
        '
        'BtnBuscarCliDomicilio
        '
        Me.BtnBuscarCliDomicilio.Location = New System.Drawing.Point(285, 47)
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
        Me.BtnBuscarCliDomicilio.TabIndex = 2
        Me.BtnBuscarCliDomicilio.Tag = "clidomicilioespecial"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliDomicilio, "Buscar un Domicilio del Cliente Seleccionado")
        Me.BtnBuscarCliDomicilio.Values.Text = ""
        '
        'BtnBuscarDomicilioEnvio
        '
        Me.BtnBuscarDomicilioEnvio.Location = New System.Drawing.Point(121, 118)
        Me.BtnBuscarDomicilioEnvio.Name = "BtnBuscarDomicilioEnvio"
        Me.BtnBuscarDomicilioEnvio.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarDomicilioEnvio.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarDomicilioEnvio.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarDomicilioEnvio.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarDomicilioEnvio.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarDomicilioEnvio.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarDomicilioEnvio.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarDomicilioEnvio.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarDomicilioEnvio.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarDomicilioEnvio.TabIndex = 10244
        Me.BtnBuscarDomicilioEnvio.Tag = "direccionenvio"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarDomicilioEnvio, "Buscar dirección de envio")
        Me.BtnBuscarDomicilioEnvio.Values.Text = ""
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(110, 38)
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
        Me.BtnBusquedaEspecial.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.BtnBusquedaEspecial, "Busca Materiales o Conceptos Facturables,dependiendo de la opción escogida")
        Me.BtnBusquedaEspecial.Values.Text = ""
        '
        'BtnMasUtilidades
        '
        Me.BtnMasUtilidades.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnMasUtilidades.ContextMenuStrip = Me.CMSMasUtilidades
        Me.BtnMasUtilidades.Location = New System.Drawing.Point(674, 0)
        Me.BtnMasUtilidades.Name = "BtnMasUtilidades"
        Me.BtnMasUtilidades.Size = New System.Drawing.Size(84, 24)
        Me.BtnMasUtilidades.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnMasUtilidades.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnMasUtilidades.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnMasUtilidades.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnMasUtilidades.StateCommon.Back.Image = CType(resources.GetObject("BtnPresupuesto.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnMasUtilidades.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnMasUtilidades.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnMasUtilidades.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnMasUtilidades.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMasUtilidades.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnMasUtilidades.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.BtnMasUtilidades, "+ Utilidades: Gestión Presupuesto")
        Me.BtnMasUtilidades.Values.Text = "+ Utilidades"
        '
        'CMSMasUtilidades
        '
        Me.CMSMasUtilidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSMasUtilidades.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ICopiarPresupuesto, Me.INuevaVersion, Me.IEnviarEmail, Me.IAsignarAllPry})
        Me.CMSMasUtilidades.Name = "CMPresupuesto"
        Me.CMSMasUtilidades.Size = New System.Drawing.Size(269, 114)
        '
        'ICopiarPresupuesto
        '
        Me.ICopiarPresupuesto.Image = CType(resources.GetObject("ICopiarPresupuesto.Image"), System.Drawing.Image)
        Me.ICopiarPresupuesto.Name = "ICopiarPresupuesto"
        Me.ICopiarPresupuesto.Size = New System.Drawing.Size(268, 22)
        Me.ICopiarPresupuesto.Text = "Copiar Presupuesto"
        '
        'INuevaVersion
        '
        Me.INuevaVersion.Image = CType(resources.GetObject("INuevaVersion.Image"), System.Drawing.Image)
        Me.INuevaVersion.Name = "INuevaVersion"
        Me.INuevaVersion.Size = New System.Drawing.Size(268, 22)
        Me.INuevaVersion.Text = "Nueva Versión"
        '
        'IEnviarEmail
        '
        Me.IEnviarEmail.Image = CType(resources.GetObject("IEnviarEmail.Image"), System.Drawing.Image)
        Me.IEnviarEmail.Name = "IEnviarEmail"
        Me.IEnviarEmail.Size = New System.Drawing.Size(268, 22)
        Me.IEnviarEmail.Text = "Enviar Email"
        '
        'BtnBuscarPersonalRealizador
        '
        Me.BtnBuscarPersonalRealizador.Location = New System.Drawing.Point(14, 220)
        Me.BtnBuscarPersonalRealizador.Name = "BtnBuscarPersonalRealizador"
        Me.BtnBuscarPersonalRealizador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonalRealizador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonalRealizador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonalRealizador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonalRealizador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonalRealizador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonalRealizador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonalRealizador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonalRealizador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonalRealizador.TabIndex = 74758
        Me.BtnBuscarPersonalRealizador.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonalRealizador, "Busca Material o Conceptos Facturables dependienco de la opción escogida")
        Me.BtnBuscarPersonalRealizador.Values.Text = ""
        '
        'LabelEx3
        '
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(572, 39)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx3.TabIndex = 10272
        Me.LabelEx3.Text = "C.P.V.:"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.LabelEx3, "Presupuestada")
        '
        'BtnUnidades
        '
        Me.BtnUnidades.Location = New System.Drawing.Point(528, 45)
        Me.BtnUnidades.Name = "BtnUnidades"
        Me.BtnUnidades.Size = New System.Drawing.Size(28, 18)
        Me.BtnUnidades.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnUnidades.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnUnidades.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnidades.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.BtnUnidades.TabIndex = 4324328
        Me.ToolTip1.SetToolTip(Me.BtnUnidades, "Calculo en otras unidades.")
        Me.BtnUnidades.Values.Text = "Uds."
        '
        'BtnVerContador
        '
        Me.BtnVerContador.Location = New System.Drawing.Point(93, -1)
        Me.BtnVerContador.Name = "BtnVerContador"
        Me.BtnVerContador.OverrideDefault.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideDefault.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.OverrideFocus.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.OverrideFocus.Back.Color2 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.Size = New System.Drawing.Size(12, 12)
        Me.BtnVerContador.StateCommon.Back.Color1 = System.Drawing.Color.DarkOrange
        Me.BtnVerContador.StateCommon.Back.Color2 = System.Drawing.Color.LemonChiffon
        Me.BtnVerContador.TabIndex = 4324346
        Me.BtnVerContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnVerContador, "Buscar Un Nuevo Contador")
        Me.BtnVerContador.Values.Text = ""
        '
        'BtnFactor
        '
        Me.BtnFactor.Location = New System.Drawing.Point(528, 21)
        Me.BtnFactor.Name = "BtnFactor"
        Me.BtnFactor.Size = New System.Drawing.Size(46, 24)
        Me.BtnFactor.StateCommon.Content.ShortText.Color1 = System.Drawing.SystemColors.Desktop
        Me.BtnFactor.StateCommon.Content.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnFactor.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFactor.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.BtnFactor.TabIndex = 4324339
        Me.ToolTip1.SetToolTip(Me.BtnFactor, "Visualizamos el factor entre las unidades interna y de venta")
        Me.BtnFactor.Values.Text = "Factor"
        '
        'BtnAsignarProyecto
        '
        Me.BtnAsignarProyecto.Location = New System.Drawing.Point(481, 195)
        Me.BtnAsignarProyecto.Name = "BtnAsignarProyecto"
        Me.BtnAsignarProyecto.Size = New System.Drawing.Size(28, 24)
        Me.BtnAsignarProyecto.StateCommon.Back.Image = CType(resources.GetObject("BtnAsignarProyecto.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnAsignarProyecto.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnAsignarProyecto.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAsignarProyecto.TabIndex = 9
        Me.BtnAsignarProyecto.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnAsignarProyecto, "Asignar a Obra/Proyecto")
        Me.BtnAsignarProyecto.Values.Text = ""
        '
        'BtnNIFCliVarios
        '
        Me.BtnNIFCliVarios.Enabled = False
        Me.BtnNIFCliVarios.Location = New System.Drawing.Point(258, 47)
        Me.BtnNIFCliVarios.Name = "BtnNIFCliVarios"
        Me.BtnNIFCliVarios.Size = New System.Drawing.Size(25, 21)
        Me.BtnNIFCliVarios.StateCommon.Back.Image = CType(resources.GetObject("BtnNIFCliVarios.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnNIFCliVarios.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnNIFCliVarios.TabIndex = 4324364
        Me.BtnNIFCliVarios.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnNIFCliVarios, "NIF Clientes Varios")
        Me.BtnNIFCliVarios.Values.Text = ""
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx82)
        Me.UiTabPage1.Controls.Add(Me.PersonalRea_1)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_12)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPersonalRealizador)
        Me.UiTabPage1.Controls.Add(Me.LabelEx33)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_11)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_10)
        Me.UiTabPage1.Controls.Add(Me.cmbpreanexo_9)
        Me.UiTabPage1.Controls.Add(Me.cmbpreanexo_8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx27)
        Me.UiTabPage1.Controls.Add(Me.LabelEx28)
        Me.UiTabPage1.Controls.Add(Me.cmbpreanexo_7)
        Me.UiTabPage1.Controls.Add(Me.LabelEx29)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_2)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_0)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_5)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_4)
        Me.UiTabPage1.Controls.Add(Me.txtpreanexo_3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Key = "preanexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "150"
        Me.UiTabPage1.Text = "Anexo"
        '
        'LabelEx82
        '
        Me.LabelEx82.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx82.Location = New System.Drawing.Point(48, 206)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(232, 13)
        Me.LabelEx82.TabIndex = 74761
        Me.LabelEx82.Text = "Personal realizador del presupuesto"
        Me.LabelEx82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PersonalRea_1
        '
        Me.PersonalRea_1.BackColor = System.Drawing.Color.White
        Me.PersonalRea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PersonalRea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PersonalRea_1.CbBuscarEntidad = "personal"
        Me.PersonalRea_1.CbBuscarPosicion = 1
        Me.PersonalRea_1.CbDecimals = CType(2, Byte)
        Me.PersonalRea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.PersonalRea_1.CbEsRequerido = False
        Me.PersonalRea_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.PersonalRea_1.CbTipoTexto = CLPTextBox.TipTexto.ConMayusculas
        Me.PersonalRea_1.CbUserValues = Nothing
        Me.PersonalRea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PersonalRea_1.ForeColor = System.Drawing.Color.Black
        Me.PersonalRea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.PersonalRea_1.Location = New System.Drawing.Point(46, 221)
        Me.PersonalRea_1.Name = "PersonalRea_1"
        Me.PersonalRea_1.Size = New System.Drawing.Size(329, 20)
        Me.PersonalRea_1.TabIndex = 74760
        Me.PersonalRea_1.Tag = "16"
        '
        'txtpreanexo_12
        '
        Me.txtpreanexo_12.BackColor = System.Drawing.Color.White
        Me.txtpreanexo_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreanexo_12.CbBuscarEntidad = "personal"
        Me.txtpreanexo_12.CbBuscarPosicion = 0
        Me.txtpreanexo_12.CbDecimals = CType(2, Byte)
        Me.txtpreanexo_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreanexo_12.CbEsRequerido = False
        Me.txtpreanexo_12.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpreanexo_12.CbTipoTexto = CLPTextBox.TipTexto.ConMayusculas
        Me.txtpreanexo_12.CbUserValues = Nothing
        Me.txtpreanexo_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_12.ForeColor = System.Drawing.Color.Black
        Me.txtpreanexo_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_12.Location = New System.Drawing.Point(46, 221)
        Me.txtpreanexo_12.Name = "txtpreanexo_12"
        Me.txtpreanexo_12.Size = New System.Drawing.Size(32, 20)
        Me.txtpreanexo_12.TabIndex = 74759
        Me.txtpreanexo_12.Tag = "12"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(9, 75)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx33.TabIndex = 74757
        Me.LabelEx33.Text = "Dirigido a :"
        '
        'txtpreanexo_11
        '
        Me.txtpreanexo_11.BackColor = System.Drawing.Color.White
        Me.txtpreanexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreanexo_11.CbBuscarEntidad = Nothing
        Me.txtpreanexo_11.CbBuscarPosicion = 0
        Me.txtpreanexo_11.CbDecimals = CType(2, Byte)
        Me.txtpreanexo_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreanexo_11.CbEsRequerido = False
        Me.txtpreanexo_11.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpreanexo_11.CbTipoTexto = CLPTextBox.TipTexto.ConMayusculas
        Me.txtpreanexo_11.CbUserValues = Nothing
        Me.txtpreanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_11.ForeColor = System.Drawing.Color.Black
        Me.txtpreanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_11.Location = New System.Drawing.Point(9, 91)
        Me.txtpreanexo_11.MaxLength = 200
        Me.txtpreanexo_11.Name = "txtpreanexo_11"
        Me.txtpreanexo_11.Size = New System.Drawing.Size(696, 20)
        Me.txtpreanexo_11.TabIndex = 8
        Me.txtpreanexo_11.Tag = "11"
        '
        'txtpreanexo_10
        '
        Me.txtpreanexo_10.BackColor = System.Drawing.Color.White
        Me.txtpreanexo_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreanexo_10.CbBuscarEntidad = Nothing
        Me.txtpreanexo_10.CbBuscarPosicion = 0
        Me.txtpreanexo_10.CbDecimals = CType(2, Byte)
        Me.txtpreanexo_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreanexo_10.CbEsRequerido = False
        Me.txtpreanexo_10.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpreanexo_10.CbTipoTexto = CLPTextBox.TipTexto.ConMayusculas
        Me.txtpreanexo_10.CbUserValues = Nothing
        Me.txtpreanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_10.ForeColor = System.Drawing.Color.Black
        Me.txtpreanexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_10.Location = New System.Drawing.Point(9, 125)
        Me.txtpreanexo_10.Multiline = True
        Me.txtpreanexo_10.Name = "txtpreanexo_10"
        Me.txtpreanexo_10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpreanexo_10.Size = New System.Drawing.Size(696, 81)
        Me.txtpreanexo_10.TabIndex = 9
        Me.txtpreanexo_10.Tag = "10"
        '
        'cmbpreanexo_9
        '
        Me.cmbpreanexo_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpreanexo_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpreanexo_9.BackColor = System.Drawing.Color.White
        Me.cmbpreanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpreanexo_9.CbBuscarEntidad = "tipfirmaprob"
        Me.cmbpreanexo_9.CbBuscarPosicion = 0
        Me.cmbpreanexo_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.ConMayusculas
        Me.cmbpreanexo_9.ContextMenuStrip = Me.CMCombo
        Me.cmbpreanexo_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpreanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpreanexo_9.ForeColor = System.Drawing.Color.Black
        Me.cmbpreanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpreanexo_9.FormattingEnabled = True
        Me.cmbpreanexo_9.Location = New System.Drawing.Point(242, 55)
        Me.cmbpreanexo_9.Name = "cmbpreanexo_9"
        Me.cmbpreanexo_9.Size = New System.Drawing.Size(228, 21)
        Me.cmbpreanexo_9.TabIndex = 6
        Me.cmbpreanexo_9.Tag = "9"
        '
        'cmbpreanexo_8
        '
        Me.cmbpreanexo_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpreanexo_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpreanexo_8.BackColor = System.Drawing.Color.White
        Me.cmbpreanexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpreanexo_8.CbBuscarEntidad = "tipfirmrev"
        Me.cmbpreanexo_8.CbBuscarPosicion = 0
        Me.cmbpreanexo_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.ConMayusculas
        Me.cmbpreanexo_8.ContextMenuStrip = Me.CMCombo
        Me.cmbpreanexo_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpreanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpreanexo_8.ForeColor = System.Drawing.Color.Black
        Me.cmbpreanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpreanexo_8.FormattingEnabled = True
        Me.cmbpreanexo_8.Location = New System.Drawing.Point(474, 55)
        Me.cmbpreanexo_8.Name = "cmbpreanexo_8"
        Me.cmbpreanexo_8.Size = New System.Drawing.Size(228, 21)
        Me.cmbpreanexo_8.TabIndex = 7
        Me.cmbpreanexo_8.Tag = "8"
        '
        'LabelEx27
        '
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(455, 38)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx27.TabIndex = 10240
        Me.LabelEx27.Text = "Firma Revisión"
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx28
        '
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(239, 38)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx28.TabIndex = 10239
        Me.LabelEx28.Text = "Firma Aprobación"
        Me.LabelEx28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbpreanexo_7
        '
        Me.cmbpreanexo_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpreanexo_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpreanexo_7.BackColor = System.Drawing.Color.White
        Me.cmbpreanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpreanexo_7.CbBuscarEntidad = "tipfirmreal"
        Me.cmbpreanexo_7.CbBuscarPosicion = 0
        Me.cmbpreanexo_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.ConMayusculas
        Me.cmbpreanexo_7.ContextMenuStrip = Me.CMCombo
        Me.cmbpreanexo_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
End Namespace

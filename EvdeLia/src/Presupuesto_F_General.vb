Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Presupuesto_F_General))
        '
        'BtnBuscarCliente
        '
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
        Me.BtnBuscarCliente.TabIndex = 10249
        Me.BtnBuscarCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        Me.BtnBuscarCliente.Values.Text = My.Resources.cadena
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(7, 46)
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
        Me.BtnBuscarCfgContador.TabIndex = 4324309
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar CfgContador")
        Me.BtnBuscarCfgContador.Values.Text = My.Resources.cadena
        '
        'BtnCnPago
        '
        Me.BtnCnPago.Location = New System.Drawing.Point(372, 85)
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
        Me.BtnCnPago.Values.Text = My.Resources.cadena
        '
        'BtnBuscarCliDomicilio
        '
        Me.BtnBuscarCliDomicilio.Location = New System.Drawing.Point(211, 45)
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
        Me.BtnBuscarCliDomicilio.Values.Text = My.Resources.cadena
        '
        'Btn_NewVer
        '
        Me.Btn_NewVer.Location = New System.Drawing.Point(204, 11)
        Me.Btn_NewVer.Name = "Btn_NewVer"
        Me.Btn_NewVer.Size = New System.Drawing.Size(61, 21)
        Me.Btn_NewVer.StateNormal.Content.LongText.Image = CType(resources.GetObject("Btn_NewVer.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.Btn_NewVer.StatePressed.Content.LongText.Image = CType(resources.GetObject("Btn_NewVer.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.Btn_NewVer.StatePressed.Content.ShortText.Image = CType(resources.GetObject("Btn_NewVer.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btn_NewVer.TabIndex = 4324327
        Me.Btn_NewVer.Tag = My.Resources.cadena
        Me.ToolTip1.SetToolTip(Me.Btn_NewVer, "Nueva Version")
        Me.Btn_NewVer.Values.Text = "+ Versión"
        Me.Btn_NewVer.Visible = False
        '
        'GBCopia
        '
        Me.GBCopia.Controls.Add(Me.Btn_Aceptar_copia)
        Me.GBCopia.Controls.Add(Me.txt_NOPC)
        Me.GBCopia.Location = New System.Drawing.Point(317, 44)
        Me.GBCopia.Name = "GBCopia"
        Me.GBCopia.Size = New System.Drawing.Size(135, 72)
        Me.GBCopia.TabIndex = 4324334
        Me.GBCopia.TabStop = False
        Me.GBCopia.Text = "Nº Oficial de la Copia"
        Me.ToolTip1.SetToolTip(Me.GBCopia, "Para Crear una copia de este presupuesto, debe de asignarle un numero oficial")
        Me.GBCopia.Visible = False
        '
        'Btn_Aceptar_copia
        '
        Me.Btn_Aceptar_copia.Location = New System.Drawing.Point(37, 42)
        Me.Btn_Aceptar_copia.Name = "Btn_Aceptar_copia"
        Me.Btn_Aceptar_copia.Size = New System.Drawing.Size(62, 23)
        Me.Btn_Aceptar_copia.TabIndex = 1
        Me.Btn_Aceptar_copia.Values.Text = "Aceptar"
        '
        'txt_NOPC
        '
        Me.txt_NOPC.BackColor = System.Drawing.Color.White
        Me.txt_NOPC.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txt_NOPC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_NOPC.CbBuscarEntidad = Nothing
        Me.txt_NOPC.CbBuscarPosicion = 0
        Me.txt_NOPC.CbDecimals = CType(2, Byte)
        Me.txt_NOPC.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txt_NOPC.CbEsRequerido = False
        Me.txt_NOPC.CbFormat = CLPTextBox.tbFormats.[Integer]
        Me.txt_NOPC.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txt_NOPC.CbUserValues = Nothing
        Me.txt_NOPC.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txt_NOPC.ForeColor = System.Drawing.Color.Black
        Me.txt_NOPC.ForeColorDisabled = System.Drawing.Color.Red
        Me.txt_NOPC.Location = New System.Drawing.Point(7, 20)
        Me.txt_NOPC.Name = "txt_NOPC"
        Me.txt_NOPC.Size = New System.Drawing.Size(120, 20)
        Me.txt_NOPC.TabIndex = 0
        '
        'Btn_Buscar_direccionenvio
        '
        Me.Btn_Buscar_direccionenvio.Location = New System.Drawing.Point(135, 138)
        Me.Btn_Buscar_direccionenvio.Name = "Btn_Buscar_direccionenvio"
        Me.Btn_Buscar_direccionenvio.Size = New System.Drawing.Size(26, 21)
        Me.Btn_Buscar_direccionenvio.StateDisabled.Back.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Buscar_direccionenvio.StateNormal.Back.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_Buscar_direccionenvio.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Buscar_direccionenvio.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Btn_Buscar_direccionenvio.StateNormal.Border.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateNormal.Border.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StateNormal.Content.LongText.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StateNormal.Content.ShortText.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StatePressed.Back.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Buscar_direccionenvio.StatePressed.Content.LongText.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StatePressed.Content.ShortText.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StateTracking.Back.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.Btn_Buscar_direccionenvio.StateTracking.Content.LongText.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.StateTracking.Content.ShortText.Image = CType(resources.GetObject("Btn_Buscar_direccionenvio.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.Btn_Buscar_direccionenvio.TabIndex = 10244
        Me.Btn_Buscar_direccionenvio.Tag = "direccionenvio"
        Me.ToolTip1.SetToolTip(Me.Btn_Buscar_direccionenvio, "Buscar dirección de envio")
        Me.Btn_Buscar_direccionenvio.Values.Text = My.Resources.cadena
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(104, 51)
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
        Me.BtnBusquedaEspecial.TabIndex = 10243
        Me.BtnBusquedaEspecial.Tag = My.Resources.cadena
        Me.BtnBusquedaEspecial.Values.Text = My.Resources.cadena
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
        Me.NuevoMenuItem.Image = My.Resources.add2
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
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
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(9, 92)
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
        Me.txtpreanexo_11.CbFormat = CLPTextBox.tbFormats.[Integer]
        Me.txtpreanexo_11.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpreanexo_11.CbUserValues = Nothing
        Me.txtpreanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_11.ForeColor = System.Drawing.Color.Black
        Me.txtpreanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_11.Location = New System.Drawing.Point(12, 110)
        Me.txtpreanexo_11.MaxLength = 200
        Me.txtpreanexo_11.Name = "txtpreanexo_11"
        Me.txtpreanexo_11.Size = New System.Drawing.Size(696, 20)
        Me.txtpreanexo_11.TabIndex = 74756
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
        Me.txtpreanexo_10.CbFormat = CLPTextBox.tbFormats.[Integer]
        Me.txtpreanexo_10.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpreanexo_10.CbUserValues = Nothing
        Me.txtpreanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_10.ForeColor = System.Drawing.Color.Black
        Me.txtpreanexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_10.Location = New System.Drawing.Point(12, 152)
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
        Me.cmbpreanexo_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.texto_largo
        Me.cmbpreanexo_9.ContextMenuStrip = Me.CMCombo
        Me.cmbpreanexo_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpreanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpreanexo_9.ForeColor = System.Drawing.Color.Black
        Me.cmbpreanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpreanexo_9.FormattingEnabled = True
        Me.cmbpreanexo_9.Location = New System.Drawing.Point(245, 67)
        Me.cmbpreanexo_9.Name = "cmbpreanexo_9"
        Me.cmbpreanexo_9.Size = New System.Drawing.Size(228, 21)
        Me.cmbpreanexo_9.TabIndex = 7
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
        Me.cmbpreanexo_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.texto_largo
        Me.cmbpreanexo_8.ContextMenuStrip = Me.CMCombo
        Me.cmbpreanexo_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpreanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpreanexo_8.ForeColor = System.Drawing.Color.Black
        Me.cmbpreanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpreanexo_8.FormattingEnabled = True
        Me.cmbpreanexo_8.Location = New System.Drawing.Point(477, 67)
        Me.cmbpreanexo_8.Name = "cmbpreanexo_8"
        Me.cmbpreanexo_8.Size = New System.Drawing.Size(228, 21)
        Me.cmbpreanexo_8.TabIndex = 8
        Me.cmbpreanexo_8.Tag = "8"
        '
        'LabelEx27
        '
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(458, 50)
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
        Me.LabelEx28.Location = New System.Drawing.Point(242, 50)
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
        Me.cmbpreanexo_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.texto_largo
        Me.cmbpreanexo_7.ContextMenuStrip = Me.CMCombo
        Me.cmbpreanexo_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpreanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpreanexo_7.ForeColor = System.Drawing.Color.Black
        Me.cmbpreanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpreanexo_7.FormattingEnabled = True
        Me.cmbpreanexo_7.Location = New System.Drawing.Point(12, 66)
        Me.cmbpreanexo_7.Name = "cmbpreanexo_7"
        Me.cmbpreanexo_7.Size = New System.Drawing.Size(228, 21)
        Me.cmbpreanexo_7.TabIndex = 6
        Me.cmbpreanexo_7.Tag = "7"
        '
        'LabelEx29
        '
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(9, 50)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx29.TabIndex = 10238
        Me.LabelEx29.Text = "Firma Realización"
        Me.LabelEx29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpreanexo_2
        '
        Me.txtpreanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_2.Checked = False
        Me.txtpreanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_2.Location = New System.Drawing.Point(12, 27)
        Me.txtpreanexo_2.Name = "txtpreanexo_2"
        Me.txtpreanexo_2.ShowCheckBox = True
        Me.txtpreanexo_2.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_2.TabIndex = 0
        Me.txtpreanexo_2.Tag = "2"
        '
        'txtpreanexo_0
        '
        Me.txtpreanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreanexo_0.CbBuscarEntidad = My.Resources.cadena
        Me.txtpreanexo_0.CbBuscarPosicion = 0
        Me.txtpreanexo_0.CbDecimals = CType(2, Byte)
        Me.txtpreanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreanexo_0.CbEsRequerido = False
        Me.txtpreanexo_0.CbFormat = CLPTextBox.tbFormats.[Integer]
        Me.txtpreanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.txtpreanexo_0.CbUserValues = Nothing
        Me.txtpreanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtpreanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_0.Location = New System.Drawing.Point(149, 174)
        Me.txtpreanexo_0.Name = "txtpreanexo_0"
        Me.txtpreanexo_0.ReadOnly = True
        Me.txtpreanexo_0.Size = New System.Drawing.Size(43, 20)
        Me.txtpreanexo_0.TabIndex = 10233
        Me.txtpreanexo_0.Tag = "0"
        '
        'txtpreanexo_1
        '
        Me.txtpreanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpreanexo_1.CbBuscarEntidad = My.Resources.cadena
        Me.txtpreanexo_1.CbBuscarPosicion = 0
        Me.txtpreanexo_1.CbDecimals = CType(2, Byte)
        Me.txtpreanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpreanexo_1.CbEsRequerido = False
        Me.txtpreanexo_1.CbFormat = CLPTextBox.tbFormats.[Integer]
        Me.txtpreanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Letras
        Me.txtpreanexo_1.CbUserValues = Nothing
        Me.txtpreanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtpreanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_1.Location = New System.Drawing.Point(185, 174)
        Me.txtpreanexo_1.Name = "txtpreanexo_1"
        Me.txtpreanexo_1.ReadOnly = True
        Me.txtpreanexo_1.Size = New System.Drawing.Size(18, 20)
        Me.txtpreanexo_1.TabIndex = 10232
        Me.txtpreanexo_1.Tag = "1"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(9, 138)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx4.TabIndex = 10230
        Me.LabelEx4.Text = "Observaciones"
        '
        'LabelEx8
        '
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(-7, 10)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(145, 13)
        Me.LabelEx8.TabIndex = 10222
        Me.LabelEx8.Text = "Fecha Prevista Entrega"
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpreanexo_6
        '
        Me.txtpreanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_6.Checked = False
        Me.txtpreanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_6.Location = New System.Drawing.Point(603, 27)
        Me.txtpreanexo_6.Name = "txtpreanexo_6"
        Me.txtpreanexo_6.ShowCheckBox = True
        Me.txtpreanexo_6.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_6.TabIndex = 4
        Me.txtpreanexo_6.Tag = "6"
        '
        'LabelEx12
        '
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(584, 10)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(134, 13)
        Me.LabelEx12.TabIndex = 10227
        Me.LabelEx12.Text = "Fecha Fin Validación"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpreanexo_5
        '
        Me.txtpreanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_5.Checked = False
        Me.txtpreanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_5.Location = New System.Drawing.Point(155, 27)
        Me.txtpreanexo_5.Name = "txtpreanexo_5"
        Me.txtpreanexo_5.ShowCheckBox = True
        Me.txtpreanexo_5.Size = New System.Drawing.Size(104, 20)
        Me.txtpreanexo_5.TabIndex = 3
        Me.txtpreanexo_5.Tag = "5"
        '
        'txtpreanexo_4
        '
        Me.txtpreanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_4.Checked = False
        Me.txtpreanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_4.Location = New System.Drawing.Point(464, 27)
        Me.txtpreanexo_4.Name = "txtpreanexo_4"
        Me.txtpreanexo_4.ShowCheckBox = True
        Me.txtpreanexo_4.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_4.TabIndex = 2
        Me.txtpreanexo_4.Tag = "4"
        '
        'txtpreanexo_3
        '
        Me.txtpreanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpreanexo_3.Checked = False
        Me.txtpreanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpreanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpreanexo_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpreanexo_3.Location = New System.Drawing.Point(305, 27)
        Me.txtpreanexo_3.Name = "txtpreanexo_3"
        Me.txtpreanexo_3.ShowCheckBox = True
        Me.txtpreanexo_3.Size = New System.Drawing.Size(105, 20)
        Me.txtpreanexo_3.TabIndex = 1
        Me.txtpreanexo_3.Tag = "3"
        '
        'LabelEx9
        '
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(284, 10)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(145, 13)
        Me.LabelEx9.TabIndex = 10221
        Me.LabelEx9.Text = "Fecha Real Presentación"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx10
        '
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(144, 10)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(134, 13)
        Me.LabelEx10.TabIndex = 10220
        Me.LabelEx10.Text = "Fecha Inicio Validación"
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx11
        '
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(435, 10)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(145, 13)
        Me.LabelEx11.TabIndex = 10219
        Me.LabelEx11.Text = "Fecha Entrega Cliente"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.Btn_Pry)
        Me.UiTabPage2.Controls.Add(Me.LabelEx72)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_19)
        Me.UiTabPage2.Controls.Add(Me.LabelEx21)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_18)
        Me.UiTabPage2.Controls.Add(Me.LabelEx71)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_5)
        Me.UiTabPage2.Controls.Add(Me.LabelEx55)
        Me.UiTabPage2.Controls.Add(Me.LabelEx56)
        Me.UiTabPage2.Controls.Add(Me.LabelEx57)
        Me.UiTabPage2.Controls.Add(Me.LabelEx58)
        Me.UiTabPage2.Controls.Add(Me.LabelEx59)
        Me.UiTabPage2.Controls.Add(Me.LabelEx49)
        Me.UiTabPage2.Controls.Add(Me.LabelEx52)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_16)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_17)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_6)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_7)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_8)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_13)
        Me.UiTabPage2.Controls.Add(Me.LabelEx31)
        Me.UiTabPage2.Controls.Add(Me.LabelEx25)
        Me.UiTabPage2.Controls.Add(Me.cmbprelinea_15)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_4)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_12)
        Me.UiTabPage2.Controls.Add(Me.cmbprelinea_11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx30)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_10)
        Me.UiTabPage2.Controls.Add(Me.LabelEx24)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_9)
        Me.UiTabPage2.Controls.Add(Me.LabelEx17)
        Me.UiTabPage2.Controls.Add(Me.LabelEx15)
        Me.UiTabPage2.Controls.Add(Me.LabelEx5)
        Me.UiTabPage2.Controls.Add(Me.LabelEx3)
        Me.UiTabPage2.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage2.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage2.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage2.Controls.Add(Me.lblBusqEsp)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_3)
        Me.UiTabPage2.Controls.Add(Me.txtprelinea_14)
        Me.UiTabPage2.Controls.Add(Me.LabelEx35)
    End Sub

End Class

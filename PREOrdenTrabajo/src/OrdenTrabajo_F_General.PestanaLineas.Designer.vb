Partial Class OrdenTrabajo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdenTrabajo_F_General))
        '
        'txtOrdenTrabajoLin_7
        '
        Me.txtOrdenTrabajoLin_7.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoLin_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_7.Location = New System.Drawing.Point(123, 100)
        Me.txtOrdenTrabajoLin_7.Multiline = True
        Me.txtOrdenTrabajoLin_7.Name = "txtOrdenTrabajoLin_7"
        Me.txtOrdenTrabajoLin_7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOrdenTrabajoLin_7.Size = New System.Drawing.Size(435, 92)
        Me.txtOrdenTrabajoLin_7.TabIndex = 6
        Me.txtOrdenTrabajoLin_7.Tag = "7"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(126, 85)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx24.TabIndex = 4324417
        Me.LabelEx24.Text = "Descripción Línea"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(570, 184)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx23.TabIndex = 4324416
        Me.LabelEx23.Text = "Seguimiento Precio"
        '
        'txtOrdenTrabajoLin_19
        '
        Me.txtOrdenTrabajoLin_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_19.CbBuscarEntidad = "Cliente"
        Me.txtOrdenTrabajoLin_19.CbBuscarPosicion = 2
        Me.txtOrdenTrabajoLin_19.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_19.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_19.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_19.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_19.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_19.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_19.Location = New System.Drawing.Point(567, 199)
        Me.txtOrdenTrabajoLin_19.Name = "txtOrdenTrabajoLin_19"
        Me.txtOrdenTrabajoLin_19.ReadOnly = True
        Me.txtOrdenTrabajoLin_19.Size = New System.Drawing.Size(201, 20)
        Me.txtOrdenTrabajoLin_19.TabIndex = 4324410
        Me.txtOrdenTrabajoLin_19.Tag = "19"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(570, 143)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx22.TabIndex = 4324416
        Me.LabelEx22.Text = "Tarifa"
        '
        'txtOrdenTrabajoLin_18
        '
        Me.txtOrdenTrabajoLin_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_18.CbBuscarEntidad = "Cliente"
        Me.txtOrdenTrabajoLin_18.CbBuscarPosicion = 2
        Me.txtOrdenTrabajoLin_18.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_18.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_18.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_18.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_18.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_18.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_18.Location = New System.Drawing.Point(567, 158)
        Me.txtOrdenTrabajoLin_18.Name = "txtOrdenTrabajoLin_18"
        Me.txtOrdenTrabajoLin_18.ReadOnly = True
        Me.txtOrdenTrabajoLin_18.Size = New System.Drawing.Size(200, 20)
        Me.txtOrdenTrabajoLin_18.TabIndex = 4324410
        Me.txtOrdenTrabajoLin_18.Tag = "18"
        '
        'lblProveedor
        '
        Me.lblProveedor.AutoSize = True
        Me.lblProveedor.BackColor = System.Drawing.Color.Transparent
        Me.lblProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblProveedor.Location = New System.Drawing.Point(345, 44)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(66, 13)
        Me.lblProveedor.TabIndex = 4324416
        Me.lblProveedor.Text = "Proveedor"
        Me.lblProveedor.Visible = False
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(36, 44)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx17.TabIndex = 4324415
        Me.LabelEx17.Text = "Técnico"
        '
        'Tecnico_1
        '
        Me.Tecnico_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Tecnico_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Tecnico_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tecnico_1.CbBuscarEntidad = "Cliente"
        Me.Tecnico_1.CbBuscarPosicion = 2
        Me.Tecnico_1.CbDecimals = CType(2, Byte)
        Me.Tecnico_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Tecnico_1.CbEsRequerido = False
        Me.Tecnico_1.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.Tecnico_1.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.Tecnico_1.CbUserValues = Nothing
        Me.Tecnico_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Tecnico_1.ForeColor = System.Drawing.Color.Red
        Me.Tecnico_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Tecnico_1.Location = New System.Drawing.Point(32, 59)
        Me.Tecnico_1.Name = "Tecnico_1"
        Me.Tecnico_1.ReadOnly = True
        Me.Tecnico_1.Size = New System.Drawing.Size(204, 20)
        Me.Tecnico_1.TabIndex = 4324414
        Me.Tecnico_1.Tag = "23"
        '
        'txtOrdenTrabajoLin_15
        '
        Me.txtOrdenTrabajoLin_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_15.CbBuscarEntidad = "MaterialVenta"
        Me.txtOrdenTrabajoLin_15.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_15.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_15.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_15.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_15.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_15.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_15.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_15.Location = New System.Drawing.Point(291, 132)
        Me.txtOrdenTrabajoLin_15.Name = "txtOrdenTrabajoLin_15"
        Me.txtOrdenTrabajoLin_15.ReadOnly = True
        Me.txtOrdenTrabajoLin_15.Size = New System.Drawing.Size(28, 20)
        Me.txtOrdenTrabajoLin_15.TabIndex = 4324413
        Me.txtOrdenTrabajoLin_15.Tag = "15"
        '
        'BtnBuscarTecnico
        '
        Me.BtnBuscarTecnico.Location = New System.Drawing.Point(3, 57)
        Me.BtnBuscarTecnico.Name = "BtnBuscarTecnico"
        Me.BtnBuscarTecnico.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarTecnico.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarTecnico.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTecnico.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarTecnico.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarTecnico.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTecnico.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarTecnico.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarTecnico.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTecnico.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTecnico.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarTecnico.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTecnico.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTecnico.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTecnico.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarTecnico.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarTecnico.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarTecnico.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarTecnico.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarTecnico.TabIndex = 4
        Me.BtnBuscarTecnico.Tag = "material"
        Me.BtnBuscarTecnico.Values.Text = ""
        '
        'txtOrdenTrabajoLin_8
        '
        Me.txtOrdenTrabajoLin_8.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoLin_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_8.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_8.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_8.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_8.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_8.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtOrdenTrabajoLin_8.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtOrdenTrabajoLin_8.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_8.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoLin_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_8.Location = New System.Drawing.Point(658, 17)
        Me.txtOrdenTrabajoLin_8.MaxLength = 50
        Me.txtOrdenTrabajoLin_8.Name = "txtOrdenTrabajoLin_8"
        Me.txtOrdenTrabajoLin_8.Size = New System.Drawing.Size(81, 20)
        Me.txtOrdenTrabajoLin_8.TabIndex = 7
        Me.txtOrdenTrabajoLin_8.Tag = "8"
        Me.txtOrdenTrabajoLin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(572, 22)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx15.TabIndex = 4324399
        Me.LabelEx15.Text = "Cantidad:"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(292, 4)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx13.TabIndex = 4324411
        Me.LabelEx13.Text = "Tiempo"
        '
        'Proveedor_1
        '
        Me.Proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Proveedor_1.CbBuscarEntidad = "Cliente"
        Me.Proveedor_1.CbBuscarPosicion = 2
        Me.Proveedor_1.CbDecimals = CType(2, Byte)
        Me.Proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Proveedor_1.CbEsRequerido = False
        Me.Proveedor_1.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.Proveedor_1.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.Proveedor_1.CbUserValues = Nothing
        Me.Proveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Proveedor_1.ForeColor = System.Drawing.Color.Red
        Me.Proveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Proveedor_1.Location = New System.Drawing.Point(342, 59)
        Me.Proveedor_1.Name = "Proveedor_1"
        Me.Proveedor_1.ReadOnly = True
        Me.Proveedor_1.Size = New System.Drawing.Size(216, 20)
        Me.Proveedor_1.TabIndex = 4324410
        Me.Proveedor_1.Tag = "24"
        Me.Proveedor_1.Visible = False
        '
        'txtOrdenTrabajoLin_17
        '
        Me.txtOrdenTrabajoLin_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_17.CbBuscarEntidad = "MaterialVenta"
        Me.txtOrdenTrabajoLin_17.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_17.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_17.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_17.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_17.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_17.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_17.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_17.Location = New System.Drawing.Point(370, 143)
        Me.txtOrdenTrabajoLin_17.Name = "txtOrdenTrabajoLin_17"
        Me.txtOrdenTrabajoLin_17.ReadOnly = True
        Me.txtOrdenTrabajoLin_17.Size = New System.Drawing.Size(28, 20)
        Me.txtOrdenTrabajoLin_17.TabIndex = 10259
        Me.txtOrdenTrabajoLin_17.Tag = "17"
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(313, 57)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 10257
        Me.BtnBuscarProveedor.Tag = "material"
        Me.BtnBuscarProveedor.Values.Text = ""
        Me.BtnBuscarProveedor.Visible = False
        '
        'txtOrdenTrabajoLin_12
        '
        Me.txtOrdenTrabajoLin_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_12.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_12.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_12.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_12.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_12.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtOrdenTrabajoLin_12.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_12.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_12.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_12.Location = New System.Drawing.Point(658, 89)
        Me.txtOrdenTrabajoLin_12.MaxLength = 50
        Me.txtOrdenTrabajoLin_12.Name = "txtOrdenTrabajoLin_12"
        Me.txtOrdenTrabajoLin_12.ReadOnly = True
        Me.txtOrdenTrabajoLin_12.Size = New System.Drawing.Size(81, 20)
        Me.txtOrdenTrabajoLin_12.TabIndex = 4324402
        Me.txtOrdenTrabajoLin_12.Tag = "12"
        Me.txtOrdenTrabajoLin_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOrdenTrabajoLin_10
        '
        Me.txtOrdenTrabajoLin_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_10.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_10.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_10.CbDecimals = CType(4, Byte)
        Me.txtOrdenTrabajoLin_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_10.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_10.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtOrdenTrabajoLin_10.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_10.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_10.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_10.Location = New System.Drawing.Point(658, 66)
        Me.txtOrdenTrabajoLin_10.MaxLength = 50
        Me.txtOrdenTrabajoLin_10.Name = "txtOrdenTrabajoLin_10"
        Me.txtOrdenTrabajoLin_10.ReadOnly = True
        Me.txtOrdenTrabajoLin_10.Size = New System.Drawing.Size(81, 20)
        Me.txtOrdenTrabajoLin_10.TabIndex = 4324401
        Me.txtOrdenTrabajoLin_10.Tag = "10"
        Me.txtOrdenTrabajoLin_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOrdenTrabajoLin_13
        '
        Me.txtOrdenTrabajoLin_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_13.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_13.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_13.CbDecimals = CType(4, Byte)
        Me.txtOrdenTrabajoLin_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_13.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_13.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtOrdenTrabajoLin_13.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_13.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_13.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_13.Location = New System.Drawing.Point(646, 113)
        Me.txtOrdenTrabajoLin_13.MaxLength = 50
        Me.txtOrdenTrabajoLin_13.Name = "txtOrdenTrabajoLin_13"
        Me.txtOrdenTrabajoLin_13.ReadOnly = True
        Me.txtOrdenTrabajoLin_13.Size = New System.Drawing.Size(93, 20)
        Me.txtOrdenTrabajoLin_13.TabIndex = 4324400
        Me.txtOrdenTrabajoLin_13.Tag = "13"
        Me.txtOrdenTrabajoLin_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOrdenTrabajoLin_9
        '
        Me.txtOrdenTrabajoLin_9.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoLin_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_9.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_9.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_9.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_9.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_9.CbFormat = CLPTextBox.tbFormats.Euros
        Me.txtOrdenTrabajoLin_9.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtOrdenTrabajoLin_9.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_9.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoLin_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_9.Location = New System.Drawing.Point(658, 43)
        Me.txtOrdenTrabajoLin_9.MaxLength = 50
        Me.txtOrdenTrabajoLin_9.Name = "txtOrdenTrabajoLin_9"
        Me.txtOrdenTrabajoLin_9.Size = New System.Drawing.Size(81, 20)
        Me.txtOrdenTrabajoLin_9.TabIndex = 8
        Me.txtOrdenTrabajoLin_9.Tag = "9"
        Me.txtOrdenTrabajoLin_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx49
        '
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(738, 47)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx49.TabIndex = 4324406
        Me.LabelEx49.Text = "€"
        Me.LabelEx49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx49.Visible = False
        '
        'LabelEx50
        '
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(738, 91)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx50.TabIndex = 4324405
        Me.LabelEx50.Text = "€"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx51
        '
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(738, 116)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx51.TabIndex = 4324404
        Me.LabelEx51.Text = "€"
        Me.LabelEx51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx54
        '
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(738, 69)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx54.TabIndex = 4324403
        Me.LabelEx54.Text = "€"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(572, 48)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx19.TabIndex = 4324399
        Me.LabelEx19.Text = "Precio Unit.:"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx20
        '
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(572, 71)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx20.TabIndex = 4324397
        Me.LabelEx20.Text = "SubTotal:"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx30
        '
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(572, 116)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx30.TabIndex = 4324398
        Me.LabelEx30.Text = "Total Línea"
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(230, 4)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx12.TabIndex = 4324394
        Me.LabelEx12.Text = "Hora fin"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(156, 4)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx11.TabIndex = 4324394
        Me.LabelEx11.Text = "Hora inicio"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(60, 4)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx10.TabIndex = 4324394
        Me.LabelEx10.Text = "Fecha"
        '
        'txtOrdenTrabajoLin_4
        '
        Me.txtOrdenTrabajoLin_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_4.CustomFormat = "HH:mm"
        Me.txtOrdenTrabajoLin_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtOrdenTrabajoLin_4.Location = New System.Drawing.Point(227, 18)
        Me.txtOrdenTrabajoLin_4.Name = "txtOrdenTrabajoLin_4"
        Me.txtOrdenTrabajoLin_4.ShowUpDown = True
        Me.txtOrdenTrabajoLin_4.Size = New System.Drawing.Size(58, 20)
        Me.txtOrdenTrabajoLin_4.TabIndex = 2
        Me.txtOrdenTrabajoLin_4.Tag = "4"
        '
        'txtOrdenTrabajoLin_3
        '
        Me.txtOrdenTrabajoLin_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_3.CustomFormat = "HH:mm"
        Me.txtOrdenTrabajoLin_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtOrdenTrabajoLin_3.Location = New System.Drawing.Point(157, 18)
        Me.txtOrdenTrabajoLin_3.Name = "txtOrdenTrabajoLin_3"
        Me.txtOrdenTrabajoLin_3.ShowUpDown = True
        Me.txtOrdenTrabajoLin_3.Size = New System.Drawing.Size(61, 20)
        Me.txtOrdenTrabajoLin_3.TabIndex = 1
        Me.txtOrdenTrabajoLin_3.Tag = "3"
        '
        'txtOrdenTrabajoLin_2
        '
        Me.txtOrdenTrabajoLin_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtOrdenTrabajoLin_2.Location = New System.Drawing.Point(57, 18)
        Me.txtOrdenTrabajoLin_2.Name = "txtOrdenTrabajoLin_2"
        Me.txtOrdenTrabajoLin_2.Size = New System.Drawing.Size(94, 20)
        Me.txtOrdenTrabajoLin_2.TabIndex = 0
        Me.txtOrdenTrabajoLin_2.Tag = "2"
        '
        'txtOrdenTrabajoLin_1
        '
        Me.txtOrdenTrabajoLin_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_1.CbBuscarEntidad = "CfgContador"
        Me.txtOrdenTrabajoLin_1.CbBuscarPosicion = 1
        Me.txtOrdenTrabajoLin_1.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_1.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_1.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_1.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_1.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_1.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_1.Location = New System.Drawing.Point(410, 124)
        Me.txtOrdenTrabajoLin_1.Name = "txtOrdenTrabajoLin_1"
        Me.txtOrdenTrabajoLin_1.ReadOnly = True
        Me.txtOrdenTrabajoLin_1.Size = New System.Drawing.Size(30, 20)
        Me.txtOrdenTrabajoLin_1.TabIndex = 4324392
        Me.txtOrdenTrabajoLin_1.Tag = "1"
        '
        'txtOrdenTrabajoLin_0
        '
        Me.txtOrdenTrabajoLin_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_0.CbBuscarEntidad = "CfgContador"
        Me.txtOrdenTrabajoLin_0.CbBuscarPosicion = 1
        Me.txtOrdenTrabajoLin_0.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_0.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_0.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_0.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_0.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_0.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_0.Location = New System.Drawing.Point(410, 129)
        Me.txtOrdenTrabajoLin_0.Name = "txtOrdenTrabajoLin_0"
        Me.txtOrdenTrabajoLin_0.ReadOnly = True
        Me.txtOrdenTrabajoLin_0.Size = New System.Drawing.Size(30, 20)
        Me.txtOrdenTrabajoLin_0.TabIndex = 4324392
        Me.txtOrdenTrabajoLin_0.Tag = "0"
        '
        'txtOrdenTrabajoLin_11
        '
        Me.txtOrdenTrabajoLin_11.BackColor = System.Drawing.Color.White
        Me.txtOrdenTrabajoLin_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_11.CbBuscarEntidad = Nothing
        Me.txtOrdenTrabajoLin_11.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_11.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_11.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_11.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtOrdenTrabajoLin_11.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtOrdenTrabajoLin_11.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_11.ForeColor = System.Drawing.Color.Black
        Me.txtOrdenTrabajoLin_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_11.Location = New System.Drawing.Point(605, 90)
        Me.txtOrdenTrabajoLin_11.MaxLength = 50
        Me.txtOrdenTrabajoLin_11.Name = "txtOrdenTrabajoLin_11"
        Me.txtOrdenTrabajoLin_11.Size = New System.Drawing.Size(31, 20)
        Me.txtOrdenTrabajoLin_11.TabIndex = 9
        Me.txtOrdenTrabajoLin_11.Tag = "11"
        Me.txtOrdenTrabajoLin_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx21
        '
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(570, 94)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx21.TabIndex = 10267
        Me.LabelEx21.Text = "Desc.            %:"
        '
        'txtOrdenTrabajoLin_6
        '
        Me.txtOrdenTrabajoLin_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_6.CbBuscarEntidad = "MaterialVenta"
        Me.txtOrdenTrabajoLin_6.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_6.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_6.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_6.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_6.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_6.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_6.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_6.Location = New System.Drawing.Point(157, 118)
        Me.txtOrdenTrabajoLin_6.Name = "txtOrdenTrabajoLin_6"
        Me.txtOrdenTrabajoLin_6.ReadOnly = True
        Me.txtOrdenTrabajoLin_6.Size = New System.Drawing.Size(28, 20)
        Me.txtOrdenTrabajoLin_6.TabIndex = 10259
        Me.txtOrdenTrabajoLin_6.Tag = "6"
        '
        'txtOrdenTrabajoLin_5
        '
        Me.txtOrdenTrabajoLin_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtOrdenTrabajoLin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrdenTrabajoLin_5.CbBuscarEntidad = "MaterialVenta"
        Me.txtOrdenTrabajoLin_5.CbBuscarPosicion = 0
        Me.txtOrdenTrabajoLin_5.CbDecimals = CType(2, Byte)
        Me.txtOrdenTrabajoLin_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtOrdenTrabajoLin_5.CbEsRequerido = False
        Me.txtOrdenTrabajoLin_5.CbFormat = CLPTextBox.tbFormats.NoAplicable
        Me.txtOrdenTrabajoLin_5.CbTipoTexto = CLPTextBox.TipTexto.All
        Me.txtOrdenTrabajoLin_5.CbUserValues = Nothing
        Me.txtOrdenTrabajoLin_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOrdenTrabajoLin_5.ForeColor = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtOrdenTrabajoLin_5.Location = New System.Drawing.Point(123, 118)
        Me.txtOrdenTrabajoLin_5.Name = "txtOrdenTrabajoLin_5"
        Me.txtOrdenTrabajoLin_5.ReadOnly = True
        Me.txtOrdenTrabajoLin_5.Size = New System.Drawing.Size(28, 20)
        Me.txtOrdenTrabajoLin_5.TabIndex = 10259
        Me.txtOrdenTrabajoLin_5.Tag = "5"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
    End Sub
End Class

Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "-1"
        Me.UiTabPage3.Text = "Seguimiento"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.LabelEx76)
        Me.UiTabPage4.Controls.Add(Me.LabelEx73)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_12)
        Me.UiTabPage4.Controls.Add(Me.Btn_Buscar_direccionenvio)
        Me.UiTabPage4.Controls.Add(Me.direccionenvio_0)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_11)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_10)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_9)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_8)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_7)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_6)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_5)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_4)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_3)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_2)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_1)
        Me.UiTabPage4.Controls.Add(Me.LabelEx32)
        Me.UiTabPage4.Controls.Add(Me.txtpretransporte_0)
        Me.UiTabPage4.Controls.Add(Me.LabelEx34)
        Me.UiTabPage4.Controls.Add(Me.LabelEx43)
        Me.UiTabPage4.Controls.Add(Me.LabelEx44)
        Me.UiTabPage4.Controls.Add(Me.LabelEx45)
        Me.UiTabPage4.Controls.Add(Me.LabelEx46)
        Me.UiTabPage4.Controls.Add(Me.LabelEx47)
        Me.UiTabPage4.Controls.Add(Me.LabelEx50)
        Me.UiTabPage4.Controls.Add(Me.LabelEx51)
        Me.UiTabPage4.Key = "pretransporte"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "150"
        Me.UiTabPage4.Text = "Transporte"
        '
        'LabelEx76
        '
        Me.LabelEx76.AutoSize = True
        Me.LabelEx76.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx76.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx76.Location = New System.Drawing.Point(24, 147)
        Me.LabelEx76.Name = "LabelEx76"
        Me.LabelEx76.Size = New System.Drawing.Size(109, 13)
        Me.LabelEx76.TabIndex = 10247
        Me.LabelEx76.Text = "Dirección de Envio"
        '
        'LabelEx73
        '
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx73.Location = New System.Drawing.Point(29, 48)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(104, 13)
        Me.LabelEx73.TabIndex = 10246
        Me.LabelEx73.Text = "Fecha de Entrega"
        '
        'txtpretransporte_12
        '
        Me.txtpretransporte_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_12.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpretransporte_12.Location = New System.Drawing.Point(134, 45)
        Me.txtpretransporte_12.Name = "txtpretransporte_12"
        Me.txtpretransporte_12.Size = New System.Drawing.Size(102, 20)
        Me.txtpretransporte_12.TabIndex = 10245
        Me.txtpretransporte_12.Tag = "12"
        '
        'direccionenvio_0
        '
        Me.direccionenvio_0.BackColor = System.Drawing.Color.White
        Me.direccionenvio_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.direccionenvio_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.direccionenvio_0.CbBuscarEntidad = "direccionenvio"
        Me.direccionenvio_0.CbBuscarPosicion = 1
        Me.direccionenvio_0.CbDecimals = CType(2, Byte)
        Me.direccionenvio_0.CbDecSeparator = ","c
        Me.direccionenvio_0.CbEsRequerido = False
        Me.direccionenvio_0.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.direccionenvio_0.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.direccionenvio_0.CbUserValues = Nothing
        Me.direccionenvio_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.direccionenvio_0.ForeColor = System.Drawing.Color.Black
        Me.direccionenvio_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.direccionenvio_0.Location = New System.Drawing.Point(163, 139)
        Me.direccionenvio_0.Name = "direccionenvio_0"
        Me.direccionenvio_0.Size = New System.Drawing.Size(325, 20)
        Me.direccionenvio_0.TabIndex = 186
        Me.direccionenvio_0.Tag = "13"
        '
        'txtpretransporte_11
        '
        Me.txtpretransporte_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_11.CbBuscarEntidad = "direccionenvio"
        Me.txtpretransporte_11.CbBuscarPosicion = 0
        Me.txtpretransporte_11.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_11.CbDecSeparator = ","c
        Me.txtpretransporte_11.CbEsRequerido = False
        Me.txtpretransporte_11.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtpretransporte_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpretransporte_11.CbUserValues = Nothing
        Me.txtpretransporte_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_11.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_11.Location = New System.Drawing.Point(135, 139)
        Me.txtpretransporte_11.Name = "txtpretransporte_11"
        Me.txtpretransporte_11.ReadOnly = True
        Me.txtpretransporte_11.Size = New System.Drawing.Size(22, 20)
        Me.txtpretransporte_11.TabIndex = 185
        Me.txtpretransporte_11.Tag = "11"
        '
        'txtpretransporte_10
        '
        Me.txtpretransporte_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_10.CbBuscarEntidad = Nothing
        Me.txtpretransporte_10.CbBuscarPosicion = 0
        Me.txtpretransporte_10.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_10.CbDecSeparator = ","c
        Me.txtpretransporte_10.CbEsRequerido = False
        Me.txtpretransporte_10.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtpretransporte_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpretransporte_10.CbUserValues = Nothing
        Me.txtpretransporte_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_10.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_10.Location = New System.Drawing.Point(599, 120)
        Me.txtpretransporte_10.MaxLength = 50
        Me.txtpretransporte_10.Name = "txtpretransporte_10"
        Me.txtpretransporte_10.ReadOnly = True
        Me.txtpretransporte_10.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_10.TabIndex = 173
        Me.txtpretransporte_10.Tag = "10"
        Me.txtpretransporte_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_9
        '
        Me.txtpretransporte_9.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_9.CbBuscarEntidad = Nothing
        Me.txtpretransporte_9.CbBuscarPosicion = 0
        Me.txtpretransporte_9.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_9.CbDecSeparator = ","c
        Me.txtpretransporte_9.CbEsRequerido = False
        Me.txtpretransporte_9.CbFormat = CLPTextBox.tbFormats.DecimalNumber
        Me.txtpretransporte_9.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_9.CbUserValues = Nothing
        Me.txtpretransporte_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_9.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_9.Location = New System.Drawing.Point(599, 97)
        Me.txtpretransporte_9.MaxLength = 50
        Me.txtpretransporte_9.Name = "txtpretransporte_9"
        Me.txtpretransporte_9.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_9.TabIndex = 7
        Me.txtpretransporte_9.Tag = "9"
        Me.txtpretransporte_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_8
        '
        Me.txtpretransporte_8.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_8.CbBuscarEntidad = Nothing
        Me.txtpretransporte_8.CbBuscarPosicion = 0
        Me.txtpretransporte_8.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_8.CbDecSeparator = ","c
        Me.txtpretransporte_8.CbEsRequerido = False
        Me.txtpretransporte_8.CbFormat = CLPTextBox.tbFormats.DecimalNumber
        Me.txtpretransporte_8.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_8.CbUserValues = Nothing
        Me.txtpretransporte_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_8.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_8.Location = New System.Drawing.Point(599, 75)
        Me.txtpretransporte_8.MaxLength = 50
        Me.txtpretransporte_8.Name = "txtpretransporte_8"
        Me.txtpretransporte_8.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_8.TabIndex = 6
        Me.txtpretransporte_8.Tag = "8"
        Me.txtpretransporte_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_7
        '
        Me.txtpretransporte_7.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_7.CbBuscarEntidad = Nothing
        Me.txtpretransporte_7.CbBuscarPosicion = 0
        Me.txtpretransporte_7.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_7.CbDecSeparator = ","c
        Me.txtpretransporte_7.CbEsRequerido = False
        Me.txtpretransporte_7.CbFormat = CLPTextBox.tbFormats.DecimalNumber
        Me.txtpretransporte_7.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_7.CbUserValues = Nothing
        Me.txtpretransporte_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_7.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_7.Location = New System.Drawing.Point(599, 53)
        Me.txtpretransporte_7.MaxLength = 50
        Me.txtpretransporte_7.Name = "txtpretransporte_7"
        Me.txtpretransporte_7.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_7.TabIndex = 5
        Me.txtpretransporte_7.Tag = "7"
        Me.txtpretransporte_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_6
        '
        Me.txtpretransporte_6.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_6.CbBuscarEntidad = Nothing
        Me.txtpretransporte_6.CbBuscarPosicion = 0
        Me.txtpretransporte_6.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_6.CbDecSeparator = ","c
        Me.txtpretransporte_6.CbEsRequerido = False
        Me.txtpretransporte_6.CbFormat = CLPTextBox.tbFormats.DecimalNumber
        Me.txtpretransporte_6.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_6.CbUserValues = Nothing
        Me.txtpretransporte_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_6.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_6.Location = New System.Drawing.Point(599, 31)
        Me.txtpretransporte_6.MaxLength = 50
        Me.txtpretransporte_6.Name = "txtpretransporte_6"
        Me.txtpretransporte_6.Size = New System.Drawing.Size(71, 20)
        Me.txtpretransporte_6.TabIndex = 4
        Me.txtpretransporte_6.Tag = "6"
        Me.txtpretransporte_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_5
        '
        Me.txtpretransporte_5.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_5.CbBuscarEntidad = Nothing
        Me.txtpretransporte_5.CbBuscarPosicion = 0
        Me.txtpretransporte_5.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_5.CbDecSeparator = ","c
        Me.txtpretransporte_5.CbEsRequerido = False
        Me.txtpretransporte_5.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtpretransporte_5.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_5.CbUserValues = Nothing
        Me.txtpretransporte_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_5.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_5.Location = New System.Drawing.Point(383, 45)
        Me.txtpretransporte_5.Name = "txtpretransporte_5"
        Me.txtpretransporte_5.Size = New System.Drawing.Size(105, 20)
        Me.txtpretransporte_5.TabIndex = 0
        Me.txtpretransporte_5.Tag = "5"
        Me.txtpretransporte_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_4
        '
        Me.txtpretransporte_4.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_4.CbBuscarEntidad = Nothing
        Me.txtpretransporte_4.CbBuscarPosicion = 0
        Me.txtpretransporte_4.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_4.CbDecSeparator = ","c
        Me.txtpretransporte_4.CbEsRequerido = False
        Me.txtpretransporte_4.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtpretransporte_4.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_4.CbUserValues = Nothing
        Me.txtpretransporte_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_4.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_4.Location = New System.Drawing.Point(135, 70)
        Me.txtpretransporte_4.Name = "txtpretransporte_4"
        Me.txtpretransporte_4.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_4.TabIndex = 1
        Me.txtpretransporte_4.Tag = "4"
        '
        'txtpretransporte_3
        '
        Me.txtpretransporte_3.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_3.CbBuscarEntidad = Nothing
        Me.txtpretransporte_3.CbBuscarPosicion = 0
        Me.txtpretransporte_3.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_3.CbDecSeparator = ","c
        Me.txtpretransporte_3.CbEsRequerido = False
        Me.txtpretransporte_3.CbFormat = CLPTextBox.tbFormats.AlphaNumeric
        Me.txtpretransporte_3.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_3.CbUserValues = Nothing
        Me.txtpretransporte_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_3.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_3.Location = New System.Drawing.Point(135, 116)
        Me.txtpretransporte_3.Name = "txtpretransporte_3"
        Me.txtpretransporte_3.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_3.TabIndex = 3
        Me.txtpretransporte_3.Tag = "3"
        Me.txtpretransporte_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpretransporte_2
        '
        Me.txtpretransporte_2.BackColor = System.Drawing.Color.White
        Me.txtpretransporte_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_2.CbBuscarEntidad = Nothing
        Me.txtpretransporte_2.CbBuscarPosicion = 0
        Me.txtpretransporte_2.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_2.CbDecSeparator = ","c
        Me.txtpretransporte_2.CbEsRequerido = False
        Me.txtpretransporte_2.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtpretransporte_2.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtpretransporte_2.CbUserValues = Nothing
        Me.txtpretransporte_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_2.ForeColor = System.Drawing.Color.Black
        Me.txtpretransporte_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_2.Location = New System.Drawing.Point(135, 93)
        Me.txtpretransporte_2.Name = "txtpretransporte_2"
        Me.txtpretransporte_2.Size = New System.Drawing.Size(353, 20)
        Me.txtpretransporte_2.TabIndex = 2
        Me.txtpretransporte_2.Tag = "2"
        '
        'txtpretransporte_1
        '
        Me.txtpretransporte_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_1.CbBuscarEntidad = Nothing
        Me.txtpretransporte_1.CbBuscarPosicion = 0
        Me.txtpretransporte_1.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_1.CbDecSeparator = ","c
        Me.txtpretransporte_1.CbEsRequerido = False
        Me.txtpretransporte_1.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtpretransporte_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpretransporte_1.CbUserValues = Nothing
        Me.txtpretransporte_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_1.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_1.Location = New System.Drawing.Point(160, 93)
        Me.txtpretransporte_1.Name = "txtpretransporte_1"
        Me.txtpretransporte_1.ReadOnly = True
        Me.txtpretransporte_1.Size = New System.Drawing.Size(24, 20)
        Me.txtpretransporte_1.TabIndex = 184
        Me.txtpretransporte_1.Tag = "1"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(15, 97)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(118, 13)
        Me.LabelEx32.TabIndex = 183
        Me.LabelEx32.Text = "Agencia Transporte"
        '
        'txtpretransporte_0
        '
        Me.txtpretransporte_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpretransporte_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpretransporte_0.CbBuscarEntidad = Nothing
        Me.txtpretransporte_0.CbBuscarPosicion = 0
        Me.txtpretransporte_0.CbDecimals = CType(2, Byte)
        Me.txtpretransporte_0.CbDecSeparator = ","c
        Me.txtpretransporte_0.CbEsRequerido = False
        Me.txtpretransporte_0.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtpretransporte_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpretransporte_0.CbUserValues = Nothing
        Me.txtpretransporte_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpretransporte_0.ForeColor = System.Drawing.Color.Red
        Me.txtpretransporte_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpretransporte_0.Location = New System.Drawing.Point(190, 93)
        Me.txtpretransporte_0.Name = "txtpretransporte_0"
        Me.txtpretransporte_0.ReadOnly = True
        Me.txtpretransporte_0.Size = New System.Drawing.Size(24, 20)
        Me.txtpretransporte_0.TabIndex = 182
        Me.txtpretransporte_0.Tag = "0"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(28, 124)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx34.TabIndex = 181
        Me.LabelEx34.Text = "CIF Transportista"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(82, 73)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx43.TabIndex = 180
        Me.LabelEx43.Text = "Nombre"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(525, 35)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx44.TabIndex = 179
        Me.LabelEx44.Text = "Peso Bruto"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(530, 59)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx45.TabIndex = 178
        Me.LabelEx45.Text = "Peso Neto"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(322, 48)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx46.TabIndex = 177
        Me.LabelEx46.Text = "Matrícula"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(535, 82)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx47.TabIndex = 176
        Me.LabelEx47.Text = "Nº Bultos"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(557, 122)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx50.TabIndex = 175
        Me.LabelEx50.Text = "Total"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(491, 104)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx51.TabIndex = 174
        Me.LabelEx51.Text = "Nº Contenedores"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.chkprepersonal_3)
        Me.UiTabPage5.Controls.Add(Me.personal_1)
        Me.UiTabPage5.Controls.Add(Me.txtprepersonal_0)
        Me.UiTabPage5.Controls.Add(Me.txtprepersonal_1)
        Me.UiTabPage5.Controls.Add(Me.personal_2)
        Me.UiTabPage5.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage5.Controls.Add(Me.personal_3)
        Me.UiTabPage5.Controls.Add(Me.txtprepersonal_2)
        Me.UiTabPage5.Controls.Add(Me.LabelEx14)
        Me.UiTabPage5.Key = "prepersonal"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "150"
        Me.UiTabPage5.Text = "Personal Relacionado"
        '
        'chkprepersonal_3
        '
        Me.chkprepersonal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprepersonal_3.Location = New System.Drawing.Point(440, 28)
        Me.chkprepersonal_3.Name = "chkprepersonal_3"
        Me.chkprepersonal_3.Size = New System.Drawing.Size(98, 23)
        Me.chkprepersonal_3.TabIndex = 10221
        Me.chkprepersonal_3.Tag = "3"
        Me.chkprepersonal_3.Text = "Responsable"
        Me.chkprepersonal_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'personal_1
        '
        Me.personal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_1.CbBuscarEntidad = "Personal"
        Me.personal_1.CbBuscarPosicion = 1
        Me.personal_1.CbDecimals = CType(2, Byte)
        Me.personal_1.CbDecSeparator = ","c
        Me.personal_1.CbEsRequerido = False
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(48, 31)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(374, 20)
        Me.personal_1.TabIndex = 10214
        Me.personal_1.Tag = "4"
        '
        'txtprepersonal_0
        '
        Me.txtprepersonal_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprepersonal_0.CbBuscarEntidad = My.Resources.cadena
        Me.txtprepersonal_0.CbBuscarPosicion = 0
        Me.txtprepersonal_0.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_0.CbDecSeparator = ","c
        Me.txtprepersonal_0.CbEsRequerido = False
        Me.txtprepersonal_0.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtprepersonal_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprepersonal_0.CbUserValues = Nothing
        Me.txtprepersonal_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprepersonal_0.ForeColor = System.Drawing.Color.Red
        Me.txtprepersonal_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprepersonal_0.Location = New System.Drawing.Point(94, 31)
        Me.txtprepersonal_0.Name = "txtprepersonal_0"
        Me.txtprepersonal_0.ReadOnly = True
        Me.txtprepersonal_0.Size = New System.Drawing.Size(18, 20)
        Me.txtprepersonal_0.TabIndex = 10220
        Me.txtprepersonal_0.Tag = "0"
        '
        'txtprepersonal_1
        '
        Me.txtprepersonal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprepersonal_1.CbBuscarEntidad = My.Resources.cadena
        Me.txtprepersonal_1.CbBuscarPosicion = 0
        Me.txtprepersonal_1.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_1.CbDecSeparator = ","c
        Me.txtprepersonal_1.CbEsRequerido = False
        Me.txtprepersonal_1.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtprepersonal_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprepersonal_1.CbUserValues = Nothing
        Me.txtprepersonal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprepersonal_1.ForeColor = System.Drawing.Color.Red
        Me.txtprepersonal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprepersonal_1.Location = New System.Drawing.Point(118, 31)
        Me.txtprepersonal_1.Name = "txtprepersonal_1"
        Me.txtprepersonal_1.ReadOnly = True
        Me.txtprepersonal_1.Size = New System.Drawing.Size(18, 20)
        Me.txtprepersonal_1.TabIndex = 10219
        Me.txtprepersonal_1.Tag = "1"
        '
        'personal_2
        '
        Me.personal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_2.CbBuscarEntidad = "Personal"
        Me.personal_2.CbBuscarPosicion = 2
        Me.personal_2.CbDecimals = CType(2, Byte)
        Me.personal_2.CbDecSeparator = ","c
        Me.personal_2.CbEsRequerido = False
        Me.personal_2.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.personal_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_2.CbUserValues = Nothing
        Me.personal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_2.ForeColor = System.Drawing.Color.Red
        Me.personal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_2.Location = New System.Drawing.Point(234, 31)
        Me.personal_2.Name = "personal_2"
        Me.personal_2.ReadOnly = True
        Me.personal_2.Size = New System.Drawing.Size(91, 20)
        Me.personal_2.TabIndex = 10218
        Me.personal_2.Tag = "4"
        '
        'personal_3
        '
        Me.personal_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_3.CbBuscarEntidad = "Personal"
        Me.personal_3.CbBuscarPosicion = 3
        Me.personal_3.CbDecimals = CType(2, Byte)
        Me.personal_3.CbDecSeparator = ","c
        Me.personal_3.CbEsRequerido = False
        Me.personal_3.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.personal_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_3.CbUserValues = Nothing
        Me.personal_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_3.ForeColor = System.Drawing.Color.Red
        Me.personal_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_3.Location = New System.Drawing.Point(328, 31)
        Me.personal_3.Name = "personal_3"
        Me.personal_3.ReadOnly = True
        Me.personal_3.Size = New System.Drawing.Size(92, 20)
        Me.personal_3.TabIndex = 10215
        Me.personal_3.Tag = "5"
        '
        'txtprepersonal_2
        '
        Me.txtprepersonal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprepersonal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprepersonal_2.CbBuscarEntidad = "Personal"
        Me.txtprepersonal_2.CbBuscarPosicion = 0
        Me.txtprepersonal_2.CbDecimals = CType(2, Byte)
        Me.txtprepersonal_2.CbDecSeparator = ","c
        Me.txtprepersonal_2.CbEsRequerido = False
        Me.txtprepersonal_2.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.txtprepersonal_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtprepersonal_2.CbUserValues = Nothing
        Me.txtprepersonal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprepersonal_2.ForeColor = System.Drawing.Color.Red
        Me.txtprepersonal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprepersonal_2.Location = New System.Drawing.Point(70, 31)
        Me.txtprepersonal_2.Name = "txtprepersonal_2"
        Me.txtprepersonal_2.ReadOnly = True
        Me.txtprepersonal_2.Size = New System.Drawing.Size(18, 20)
        Me.txtprepersonal_2.TabIndex = 10213
        Me.txtprepersonal_2.Tag = "2"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(45, 15)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx14.TabIndex = 10211
        Me.LabelEx14.Text = "Nombre Personal"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = ","c
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(5, 11)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(167, 20)
        Me.text_1.TabIndex = 10242
        Me.text_1.Tag = "1"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Cliente"
        Me.text_3.CbBuscarPosicion = 1
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = ","c
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(299, 12)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(189, 20)
        Me.text_3.TabIndex = 10251
        Me.text_3.Tag = "3"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = "Cliente"
        Me.text_2.CbBuscarPosicion = 0
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = ","c
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Red
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(323, 12)
        Me.text_2.Name = "text_2"
        Me.text_2.ReadOnly = True
        Me.text_2.Size = New System.Drawing.Size(13, 20)
        Me.text_2.TabIndex = 10250
        Me.text_2.Tag = "2"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = Nothing
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = ","c
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.SpacedAlphaNumeric
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(7, 123)
        Me.text_8.Multiline = True
        Me.text_8.Name = "text_8"
        Me.text_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_8.Size = New System.Drawing.Size(698, 34)
        Me.text_8.TabIndex = 10244
        Me.text_8.Tag = "8"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
    End Sub

    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx76 As CLPLabel.LabelEx
    Friend WithEvents LabelEx73 As CLPLabel.LabelEx
    Friend WithEvents txtpretransporte_12 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents direccionenvio_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_11 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_10 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_9 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx32 As CLPLabel.LabelEx
    Friend WithEvents txtpretransporte_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx34 As CLPLabel.LabelEx
    Friend WithEvents LabelEx43 As CLPLabel.LabelEx
    Friend WithEvents LabelEx44 As CLPLabel.LabelEx
    Friend WithEvents LabelEx45 As CLPLabel.LabelEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents chkprepersonal_3 As CLPCheckBox.CheckBoxEx
    Friend WithEvents personal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprepersonal_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprepersonal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_2 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprepersonal_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
End Class

Partial Class PetOferta_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtpetofertaseguimiento_1
        '
        Me.txtpetofertaseguimiento_1.Location = New System.Drawing.Point(89, 48)
        Me.txtpetofertaseguimiento_1.Name = "txtpetofertaseguimiento_1"
        Me.txtpetofertaseguimiento_1.ReadOnly = True
        Me.txtpetofertaseguimiento_1.Size = New System.Drawing.Size(21, 20)
        Me.txtpetofertaseguimiento_1.TabIndex = 10188
        Me.txtpetofertaseguimiento_1.Tag = "1"
        '
        'txtpetofertaseguimiento_3
        '
        Me.txtpetofertaseguimiento_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaseguimiento_3.CbBuscarEntidad = "faventa"
        Me.txtpetofertaseguimiento_3.CbBuscarPosicion = 0
        Me.txtpetofertaseguimiento_3.CbDecimals = CType(2, Byte)
        Me.txtpetofertaseguimiento_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaseguimiento_3.CbEsRequerido = False
        Me.txtpetofertaseguimiento_3.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtpetofertaseguimiento_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpetofertaseguimiento_3.CbUserValues = Nothing
        Me.txtpetofertaseguimiento_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaseguimiento_3.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_3.Location = New System.Drawing.Point(198, 48)
        Me.txtpetofertaseguimiento_3.Name = "txtpetofertaseguimiento_3"
        Me.txtpetofertaseguimiento_3.ReadOnly = True
        Me.txtpetofertaseguimiento_3.Size = New System.Drawing.Size(21, 20)
        Me.txtpetofertaseguimiento_3.TabIndex = 10187
        Me.txtpetofertaseguimiento_3.Tag = "3"
        '
        'txtpetofertaseguimiento_4
        '
        Me.txtpetofertaseguimiento_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaseguimiento_4.CbBuscarEntidad = "alventa"
        Me.txtpetofertaseguimiento_4.CbBuscarPosicion = 0
        Me.txtpetofertaseguimiento_4.CbDecimals = CType(2, Byte)
        Me.txtpetofertaseguimiento_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaseguimiento_4.CbEsRequerido = False
        Me.txtpetofertaseguimiento_4.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtpetofertaseguimiento_4.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpetofertaseguimiento_4.CbUserValues = Nothing
        Me.txtpetofertaseguimiento_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaseguimiento_4.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_4.Location = New System.Drawing.Point(289, 48)
        Me.txtpetofertaseguimiento_4.Name = "txtpetofertaseguimiento_4"
        Me.txtpetofertaseguimiento_4.ReadOnly = True
        Me.txtpetofertaseguimiento_4.Size = New System.Drawing.Size(21, 20)
        Me.txtpetofertaseguimiento_4.TabIndex = 10186
        Me.txtpetofertaseguimiento_4.Tag = "4"
        '
        'txtpetofertaseguimiento_0
        '
        Me.txtpetofertaseguimiento_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaseguimiento_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaseguimiento_0.CbBuscarEntidad = Nothing
        Me.txtpetofertaseguimiento_0.CbBuscarPosicion = 0
        Me.txtpetofertaseguimiento_0.CbDecimals = CType(2, Byte)
        Me.txtpetofertaseguimiento_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaseguimiento_0.CbEsRequerido = False
        Me.txtpetofertaseguimiento_0.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtpetofertaseguimiento_0.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpetofertaseguimiento_0.CbUserValues = Nothing
        Me.txtpetofertaseguimiento_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaseguimiento_0.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaseguimiento_0.Location = New System.Drawing.Point(64, 48)
        Me.txtpetofertaseguimiento_0.Name = "txtpetofertaseguimiento_0"
        Me.txtpetofertaseguimiento_0.ReadOnly = True
        Me.txtpetofertaseguimiento_0.Size = New System.Drawing.Size(21, 20)
        Me.txtpetofertaseguimiento_0.TabIndex = 10185
        Me.txtpetofertaseguimiento_0.Tag = "0"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(160, 32)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx18.TabIndex = 10181
        Me.LabelEx18.Text = "Nº Factura Venta"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(266, 32)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx24.TabIndex = 10180
        Me.LabelEx24.Text = "Nº Albarán Venta"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(59, 32)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(97, 13)
        Me.LabelEx25.TabIndex = 10179
        Me.LabelEx25.Text = "Nº Pedido Venta"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.LabelEx40)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_15)
        Me.UiTabPage3.Controls.Add(Me.LabelEx39)
        Me.UiTabPage3.Controls.Add(Me.LabelEx11)
        Me.UiTabPage3.Controls.Add(Me.LabelEx10)
        Me.UiTabPage3.Controls.Add(Me.LabelEx4)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_14)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_13)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_12)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_11)
        Me.UiTabPage3.Controls.Add(Me.LabelEx20)
        Me.UiTabPage3.Controls.Add(Me.LabelEx16)
        Me.UiTabPage3.Controls.Add(Me.LabelEx15)
        Me.UiTabPage3.Controls.Add(Me.LabelEx8)
        Me.UiTabPage3.Controls.Add(Me.LabelEx34)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_2)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_4)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_8)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_6)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_10)
        Me.UiTabPage3.Controls.Add(Me.LabelEx33)
        Me.UiTabPage3.Controls.Add(Me.LabelEx31)
        Me.UiTabPage3.Controls.Add(Me.LabelEx29)
        Me.UiTabPage3.Controls.Add(Me.LabelEx27)
        Me.UiTabPage3.Controls.Add(Me.proveedor_4)
        Me.UiTabPage3.Controls.Add(Me.LabelEx32)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarProv2)
        Me.UiTabPage3.Controls.Add(Me.proveedor_6)
        Me.UiTabPage3.Controls.Add(Me.LabelEx30)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarProv4)
        Me.UiTabPage3.Controls.Add(Me.proveedor_5)
        Me.UiTabPage3.Controls.Add(Me.LabelEx28)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarProv3)
        Me.UiTabPage3.Controls.Add(Me.proveedor_3)
        Me.UiTabPage3.Controls.Add(Me.LabelEx26)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarProv1)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_3)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_5)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_1)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_7)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_9)
        Me.UiTabPage3.Controls.Add(Me.txtpetofertaanexo_0)
        Me.UiTabPage3.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage3.Key = "petofertaanexo"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 352)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "150"
        Me.UiTabPage3.Text = "Anexo "
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(658, 38)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx40.TabIndex = 10227
        Me.LabelEx40.Text = "Observaciones"
        '
        'txtpetofertaanexo_15
        '
        Me.txtpetofertaanexo_15.BackColor = System.Drawing.Color.White
        Me.txtpetofertaanexo_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_15.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_15.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_15.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_15.CbEsRequerido = False
        Me.txtpetofertaanexo_15.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtpetofertaanexo_15.CbTipoTexto = CLPTextBox.TipTexto.Open
        Me.txtpetofertaanexo_15.CbUserValues = Nothing
        Me.txtpetofertaanexo_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_15.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertaanexo_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_15.Location = New System.Drawing.Point(661, 58)
        Me.txtpetofertaanexo_15.MaxLength = 500
        Me.txtpetofertaanexo_15.Multiline = True
        Me.txtpetofertaanexo_15.Name = "txtpetofertaanexo_15"
        Me.txtpetofertaanexo_15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpetofertaanexo_15.Size = New System.Drawing.Size(205, 116)
        Me.txtpetofertaanexo_15.TabIndex = 10226
        Me.txtpetofertaanexo_15.Tag = "15"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(531, 265)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx39.TabIndex = 10225
        Me.LabelEx39.Text = "Fecha Entrega"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(531, 197)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx11.TabIndex = 10224
        Me.LabelEx11.Text = "Fecha Entrega"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(531, 123)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx10.TabIndex = 10223
        Me.LabelEx10.Text = "Fecha Entrega"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(531, 59)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx4.TabIndex = 10222
        Me.LabelEx4.Text = "Fecha Entrega"
        '
        'txtpetofertaanexo_14
        '
        Me.txtpetofertaanexo_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_14.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpetofertaanexo_14.Location = New System.Drawing.Point(534, 281)
        Me.txtpetofertaanexo_14.Name = "txtpetofertaanexo_14"
        Me.txtpetofertaanexo_14.Size = New System.Drawing.Size(96, 20)
        Me.txtpetofertaanexo_14.TabIndex = 10221
        Me.txtpetofertaanexo_14.Tag = "14"
        '
        'txtpetofertaanexo_13
        '
        Me.txtpetofertaanexo_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_13.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpetofertaanexo_13.Location = New System.Drawing.Point(534, 211)
        Me.txtpetofertaanexo_13.Name = "txtpetofertaanexo_13"
        Me.txtpetofertaanexo_13.Size = New System.Drawing.Size(96, 20)
        Me.txtpetofertaanexo_13.TabIndex = 10220
        Me.txtpetofertaanexo_13.Tag = "13"
        '
        'txtpetofertaanexo_12
        '
        Me.txtpetofertaanexo_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_12.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpetofertaanexo_12.Location = New System.Drawing.Point(534, 137)
        Me.txtpetofertaanexo_12.Name = "txtpetofertaanexo_12"
        Me.txtpetofertaanexo_12.Size = New System.Drawing.Size(96, 20)
        Me.txtpetofertaanexo_12.TabIndex = 10219
        Me.txtpetofertaanexo_12.Tag = "12"
        '
        'txtpetofertaanexo_11
        '
        Me.txtpetofertaanexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_11.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpetofertaanexo_11.Location = New System.Drawing.Point(534, 72)
        Me.txtpetofertaanexo_11.Name = "txtpetofertaanexo_11"
        Me.txtpetofertaanexo_11.Size = New System.Drawing.Size(96, 20)
        Me.txtpetofertaanexo_11.TabIndex = 10218
        Me.txtpetofertaanexo_11.Tag = "11"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(34, 246)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx20.TabIndex = 10217
        Me.LabelEx20.Text = "Proveedor 4"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(34, 179)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx16.TabIndex = 10216
        Me.LabelEx16.Text = "Proveedor 3 "
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(31, 107)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx15.TabIndex = 10184
        Me.LabelEx15.Text = "Proveedor 2 "
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(31, 38)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx8.TabIndex = 10184
        Me.LabelEx8.Text = "Proveedor 1"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(9, 11)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx34.TabIndex = 10214
        Me.LabelEx34.Text = "Nº Oficial"
        '
        'txtpetofertaanexo_2
        '
        Me.txtpetofertaanexo_2.BackColor = System.Drawing.Color.White
        Me.txtpetofertaanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_2.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_2.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_2.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_2.CbEsRequerido = False
        Me.txtpetofertaanexo_2.CbFormat = CLPTextBox.tbFormats.Mask_Int
        Me.txtpetofertaanexo_2.CbTipoTexto = CLPTextBox.TipTexto.Open
        Me.txtpetofertaanexo_2.CbUserValues = Nothing
        Me.txtpetofertaanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_2.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertaanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_2.Location = New System.Drawing.Point(70, 5)
        Me.txtpetofertaanexo_2.MaxLength = 4
        Me.txtpetofertaanexo_2.Name = "txtpetofertaanexo_2"
        Me.txtpetofertaanexo_2.Size = New System.Drawing.Size(55, 20)
        Me.txtpetofertaanexo_2.TabIndex = 0
        Me.txtpetofertaanexo_2.Tag = "2"
        '
        'txtpetofertaanexo_4
        '
        Me.txtpetofertaanexo_4.BackColor = System.Drawing.Color.White
        Me.txtpetofertaanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_4.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_4.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_4.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_4.CbEsRequerido = False
        Me.txtpetofertaanexo_4.CbFormat = CLPTextBox.tbFormats.Mask_Int
        Me.txtpetofertaanexo_4.CbTipoTexto = CLPTextBox.TipTexto.Open
        Me.txtpetofertaanexo_4.CbUserValues = Nothing
        Me.txtpetofertaanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_4.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertaanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_4.Location = New System.Drawing.Point(390, 73)
        Me.txtpetofertaanexo_4.MaxLength = 4
        Me.txtpetofertaanexo_4.Name = "txtpetofertaanexo_4"
        Me.txtpetofertaanexo_4.Size = New System.Drawing.Size(138, 20)
        Me.txtpetofertaanexo_4.TabIndex = 1
        Me.txtpetofertaanexo_4.Tag = "4"
        Me.txtpetofertaanexo_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertaanexo_8
        '
        Me.txtpetofertaanexo_8.BackColor = System.Drawing.Color.White
        Me.txtpetofertaanexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_8.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_8.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_8.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_8.CbEsRequerido = False
        Me.txtpetofertaanexo_8.CbFormat = CLPTextBox.tbFormats.Mask_Int
        Me.txtpetofertaanexo_8.CbTipoTexto = CLPTextBox.TipTexto.Open
        Me.txtpetofertaanexo_8.CbUserValues = Nothing
        Me.txtpetofertaanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_8.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertaanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_8.Location = New System.Drawing.Point(388, 212)
        Me.txtpetofertaanexo_8.MaxLength = 4
        Me.txtpetofertaanexo_8.Name = "txtpetofertaanexo_8"
        Me.txtpetofertaanexo_8.Size = New System.Drawing.Size(138, 20)
        Me.txtpetofertaanexo_8.TabIndex = 3
        Me.txtpetofertaanexo_8.Tag = "8"
        Me.txtpetofertaanexo_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertaanexo_6
        '
        Me.txtpetofertaanexo_6.BackColor = System.Drawing.Color.White
        Me.txtpetofertaanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_6.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_6.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_6.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_6.CbEsRequerido = False
        Me.txtpetofertaanexo_6.CbFormat = CLPTextBox.tbFormats.Mask_Int
        Me.txtpetofertaanexo_6.CbTipoTexto = CLPTextBox.TipTexto.Open
        Me.txtpetofertaanexo_6.CbUserValues = Nothing
        Me.txtpetofertaanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_6.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertaanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_6.Location = New System.Drawing.Point(388, 137)
        Me.txtpetofertaanexo_6.MaxLength = 4
        Me.txtpetofertaanexo_6.Name = "txtpetofertaanexo_6"
        Me.txtpetofertaanexo_6.Size = New System.Drawing.Size(138, 20)
        Me.txtpetofertaanexo_6.TabIndex = 2
        Me.txtpetofertaanexo_6.Tag = "6"
        Me.txtpetofertaanexo_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpetofertaanexo_10
        '
        Me.txtpetofertaanexo_10.BackColor = System.Drawing.Color.White
        Me.txtpetofertaanexo_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_10.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_10.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_10.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_10.CbEsRequerido = False
        Me.txtpetofertaanexo_10.CbFormat = CLPTextBox.tbFormats.Mask_Int
        Me.txtpetofertaanexo_10.CbTipoTexto = CLPTextBox.TipTexto.Open
        Me.txtpetofertaanexo_10.CbUserValues = Nothing
        Me.txtpetofertaanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_10.ForeColor = System.Drawing.Color.Black
        Me.txtpetofertaanexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_10.Location = New System.Drawing.Point(388, 282)
        Me.txtpetofertaanexo_10.MaxLength = 4
        Me.txtpetofertaanexo_10.Name = "txtpetofertaanexo_10"
        Me.txtpetofertaanexo_10.Size = New System.Drawing.Size(138, 20)
        Me.txtpetofertaanexo_10.TabIndex = 4
        Me.txtpetofertaanexo_10.Tag = "10"
        Me.txtpetofertaanexo_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(391, 59)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx33.TabIndex = 10210
        Me.LabelEx33.Text = "Nº Oferta"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(387, 123)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx31.TabIndex = 10209
        Me.LabelEx31.Text = "Nº Oferta "
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(385, 197)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx29.TabIndex = 10208
        Me.LabelEx29.Text = "Nº Oferta "
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(391, 266)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx27.TabIndex = 10207
        Me.LabelEx27.Text = "Nº Oferta "
        '
        'proveedor_4
        '
        Me.proveedor_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_4.CbBuscarEntidad = "proveedor2"
        Me.proveedor_4.CbBuscarPosicion = 1
        Me.proveedor_4.CbDecimals = CType(2, Byte)
        Me.proveedor_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_4.CbEsRequerido = False
        Me.proveedor_4.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.proveedor_4.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.proveedor_4.CbUserValues = Nothing
        Me.proveedor_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_4.ForeColor = System.Drawing.Color.Red
        Me.proveedor_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_4.Location = New System.Drawing.Point(57, 137)
        Me.proveedor_4.Name = "proveedor_4"
        Me.proveedor_4.ReadOnly = True
        Me.proveedor_4.Size = New System.Drawing.Size(325, 20)
        Me.proveedor_4.TabIndex = 10206
        Me.proveedor_4.Tag = "17"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(58, 123)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx32.TabIndex = 10205
        Me.LabelEx32.Text = "Nombre"
        '
        'proveedor_6
        '
        Me.proveedor_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_6.CbBuscarEntidad = "proveedor4"
        Me.proveedor_6.CbBuscarPosicion = 1
        Me.proveedor_6.CbDecimals = CType(2, Byte)
        Me.proveedor_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_6.CbEsRequerido = False
        Me.proveedor_6.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.proveedor_6.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.proveedor_6.CbUserValues = Nothing
        Me.proveedor_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_6.ForeColor = System.Drawing.Color.Red
        Me.proveedor_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_6.Location = New System.Drawing.Point(59, 282)
        Me.proveedor_6.Name = "proveedor_6"
        Me.proveedor_6.ReadOnly = True
        Me.proveedor_6.Size = New System.Drawing.Size(325, 20)
        Me.proveedor_6.TabIndex = 10201
        Me.proveedor_6.Tag = "19"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(59, 266)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(123, 13)
        Me.LabelEx30.TabIndex = 10200
        Me.LabelEx30.Text = "Nombre Proveedor 4"
        '
        'proveedor_5
        '
        Me.proveedor_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_5.CbBuscarEntidad = "proveedor3"
        Me.proveedor_5.CbBuscarPosicion = 1
        Me.proveedor_5.CbDecimals = CType(2, Byte)
        Me.proveedor_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_5.CbEsRequerido = False
        Me.proveedor_5.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.proveedor_5.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.proveedor_5.CbUserValues = Nothing
        Me.proveedor_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_5.ForeColor = System.Drawing.Color.Red
        Me.proveedor_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_5.Location = New System.Drawing.Point(59, 212)
        Me.proveedor_5.Name = "proveedor_5"
        Me.proveedor_5.ReadOnly = True
        Me.proveedor_5.Size = New System.Drawing.Size(325, 20)
        Me.proveedor_5.TabIndex = 10196
        Me.proveedor_5.Tag = "18"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(60, 197)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx28.TabIndex = 10195
        Me.LabelEx28.Text = "Nombre"
        '
        'proveedor_3
        '
        Me.proveedor_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_3.CbBuscarEntidad = "proveedor"
        Me.proveedor_3.CbBuscarPosicion = 1
        Me.proveedor_3.CbDecimals = CType(2, Byte)
        Me.proveedor_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_3.CbEsRequerido = False
        Me.proveedor_3.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.proveedor_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.proveedor_3.CbUserValues = Nothing
        Me.proveedor_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_3.ForeColor = System.Drawing.Color.Red
        Me.proveedor_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_3.Location = New System.Drawing.Point(59, 73)
        Me.proveedor_3.Name = "proveedor_3"
        Me.proveedor_3.ReadOnly = True
        Me.proveedor_3.Size = New System.Drawing.Size(325, 20)
        Me.proveedor_3.TabIndex = 10185
        Me.proveedor_3.Tag = "16"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(59, 57)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx26.TabIndex = 10184
        Me.LabelEx26.Text = "Nombre "
        '
        'txtpetofertaanexo_3
        '
        Me.txtpetofertaanexo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_3.CbBuscarEntidad = "proveedor"
        Me.txtpetofertaanexo_3.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_3.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_3.CbEsRequerido = False
        Me.txtpetofertaanexo_3.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtpetofertaanexo_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpetofertaanexo_3.CbUserValues = Nothing
        Me.txtpetofertaanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_3.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_3.Location = New System.Drawing.Point(88, 73)
        Me.txtpetofertaanexo_3.Name = "txtpetofertaanexo_3"
        Me.txtpetofertaanexo_3.ReadOnly = True
        Me.txtpetofertaanexo_3.Size = New System.Drawing.Size(23, 20)
        Me.txtpetofertaanexo_3.TabIndex = 10192
        Me.txtpetofertaanexo_3.Tag = "3"
        '
        'txtpetofertaanexo_5
        '
        Me.txtpetofertaanexo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_5.CbBuscarEntidad = "proveedor2"
        Me.txtpetofertaanexo_5.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_5.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_5.CbEsRequerido = False
        Me.txtpetofertaanexo_5.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtpetofertaanexo_5.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpetofertaanexo_5.CbUserValues = Nothing
        Me.txtpetofertaanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_5.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_5.Location = New System.Drawing.Point(60, 137)
        Me.txtpetofertaanexo_5.Name = "txtpetofertaanexo_5"
        Me.txtpetofertaanexo_5.ReadOnly = True
        Me.txtpetofertaanexo_5.Size = New System.Drawing.Size(23, 20)
        Me.txtpetofertaanexo_5.TabIndex = 10191
        Me.txtpetofertaanexo_5.Tag = "5"
        '
        'txtpetofertaanexo_1
        '
        Me.txtpetofertaanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpetofertaanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpetofertaanexo_1.CbBuscarEntidad = Nothing
        Me.txtpetofertaanexo_1.CbBuscarPosicion = 0
        Me.txtpetofertaanexo_1.CbDecimals = CType(2, Byte)
        Me.txtpetofertaanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpetofertaanexo_1.CbEsRequerido = False
        Me.txtpetofertaanexo_1.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtpetofertaanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Numero
        Me.txtpetofertaanexo_1.CbUserValues = Nothing
        Me.txtpetofertaanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpetofertaanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtpetofertaanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpetofertaanexo_1.Location = New System.Drawing.Point(117, 73)
        Me.txtpetofertaanexo_1.Name = "txtpetofertaanexo_1"
        Me.txtpetofertaanexo_1.ReadOnly = True
        Me.txtpetofertaanexo_1.Size = New System.Drawing.Size(23, 20)
        Me.txtpetofertaanexo_1.TabIndex = 10190
        Me.txtpetofertaanexo_1.Tag = "1"
        '
        'txtpetofertaanexo_7
        '
        Me.txtpetofertaanexo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    End Sub

End Class

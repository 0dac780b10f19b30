Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        
        'RbtnVenta
        '
        Me.RbtnVenta.Enabled = False
        Me.RbtnVenta.Location = New System.Drawing.Point(21, 64)
        Me.RbtnVenta.Name = "RbtnVenta"
        Me.RbtnVenta.Size = New System.Drawing.Size(53, 17)
        Me.RbtnVenta.TabIndex = 10305
        Me.RbtnVenta.TabStop = True
        Me.RbtnVenta.Tag = "3"
        Me.RbtnVenta.Text = "Venta"
        Me.RbtnVenta.UseVisualStyleBackColor = True
        '
        'RbtnProveedor
        '
        Me.RbtnProveedor.AutoSize = True
        Me.RbtnProveedor.Enabled = False
        Me.RbtnProveedor.Location = New System.Drawing.Point(21, 41)
        Me.RbtnProveedor.Name = "RbtnProveedor"
        Me.RbtnProveedor.Size = New System.Drawing.Size(75, 17)
        Me.RbtnProveedor.TabIndex = 10304
        Me.RbtnProveedor.TabStop = True
        Me.RbtnProveedor.Tag = "2"
        Me.RbtnProveedor.Text = "Proveedor"
        Me.RbtnProveedor.UseVisualStyleBackColor = True
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(187, -2)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx43.TabIndex = 10317
        Me.LabelEx43.Text = "Incremento %"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(283, -1)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx55.TabIndex = 10317
        Me.LabelEx55.Text = "Total"
        '
        'tIncProveedor
        '
        Me.tIncProveedor.BackColor = System.Drawing.Color.White
        Me.tIncProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncProveedor.CbBuscarEntidad = Nothing
        Me.tIncProveedor.CbBuscarPosicion = 0
        Me.tIncProveedor.CbDecimals = CType(2, Byte)
        Me.tIncProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncProveedor.CbEsRequerido = False
        Me.tIncProveedor.CbFormat = CLPTextBox.tbFormats.Euro
        Me.tIncProveedor.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.tIncProveedor.CbUserValues = Nothing
        Me.tIncProveedor.Enabled = False
        Me.tIncProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncProveedor.ForeColor = System.Drawing.Color.Black
        Me.tIncProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncProveedor.Location = New System.Drawing.Point(190, 38)
        Me.tIncProveedor.MaxLength = 5
        Me.tIncProveedor.Name = "tIncProveedor"
        Me.tIncProveedor.Size = New System.Drawing.Size(64, 20)
        Me.tIncProveedor.TabIndex = 6
        Me.tIncProveedor.Tag = "2"
        Me.tIncProveedor.Text = "0"
        Me.tIncProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tIncProveedor.Visible = False
        '
        'tIncVenta
        '
        Me.tIncVenta.BackColor = System.Drawing.Color.White
        Me.tIncVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncVenta.CbBuscarEntidad = Nothing
        Me.tIncVenta.CbBuscarPosicion = 0
        Me.tIncVenta.CbDecimals = CType(2, Byte)
        Me.tIncVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncVenta.CbEsRequerido = False
        Me.tIncVenta.CbFormat = CLPTextBox.tbFormats.Euro
        Me.tIncVenta.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.tIncVenta.CbUserValues = Nothing
        Me.tIncVenta.Enabled = False
        Me.tIncVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncVenta.ForeColor = System.Drawing.Color.Black
        Me.tIncVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncVenta.Location = New System.Drawing.Point(190, 61)
        Me.tIncVenta.MaxLength = 5
        Me.tIncVenta.Name = "tIncVenta"
        Me.tIncVenta.Size = New System.Drawing.Size(64, 20)
        Me.tIncVenta.TabIndex = 7
        Me.tIncVenta.Tag = "3"
        Me.tIncVenta.Text = "0"
        Me.tIncVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tIncVenta.Visible = False
        '
        'RbtnGenerico
        '
        Me.RbtnGenerico.AutoSize = True
        Me.RbtnGenerico.Checked = True
        Me.RbtnGenerico.Enabled = False
        Me.RbtnGenerico.Location = New System.Drawing.Point(21, 18)
        Me.RbtnGenerico.Name = "RbtnGenerico"
        Me.RbtnGenerico.Size = New System.Drawing.Size(62, 17)
        Me.RbtnGenerico.TabIndex = 10303
        Me.RbtnGenerico.TabStop = True
        Me.RbtnGenerico.Tag = "1"
        Me.RbtnGenerico.Text = "Compra"
        Me.RbtnGenerico.UseVisualStyleBackColor = True
        '
        'tIncGenerico
        '
        Me.tIncGenerico.BackColor = System.Drawing.Color.White
        Me.tIncGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncGenerico.CbBuscarEntidad = Nothing
        Me.tIncGenerico.CbBuscarPosicion = 0
        Me.tIncGenerico.CbDecimals = CType(2, Byte)
        Me.tIncGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncGenerico.CbEsRequerido = False
        Me.tIncGenerico.CbFormat = CLPTextBox.tbFormats.Euro
        Me.tIncGenerico.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.tIncGenerico.CbUserValues = Nothing
        Me.tIncGenerico.Enabled = False
        Me.tIncGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncGenerico.ForeColor = System.Drawing.Color.Black
        Me.tIncGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncGenerico.Location = New System.Drawing.Point(190, 15)
        Me.tIncGenerico.MaxLength = 5
        Me.tIncGenerico.Name = "tIncGenerico"
        Me.tIncGenerico.Size = New System.Drawing.Size(64, 20)
        Me.tIncGenerico.TabIndex = 5
        Me.tIncGenerico.Tag = "1"
        Me.tIncGenerico.Text = "0"
        Me.tIncGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbldescsigno
        '
        Me.lbldescsigno.AutoSize = True
        Me.lbldescsigno.BackColor = System.Drawing.Color.Transparent
        Me.lbldescsigno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldescsigno.Location = New System.Drawing.Point(743, 135)
        Me.lbldescsigno.Name = "lbldescsigno"
        Me.lbldescsigno.Size = New System.Drawing.Size(53, 13)
        Me.lbldescsigno.TabIndex = 10317
        Me.lbldescsigno.Text = "Desc. %"
        Me.lbldescsigno.Visible = False
        '
        'lbldesc
        '
        Me.lbldesc.AutoSize = True
        Me.lbldesc.BackColor = System.Drawing.Color.Transparent
        Me.lbldesc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldesc.Location = New System.Drawing.Point(688, 116)
        Me.lbldesc.Name = "lbldesc"
        Me.lbldesc.Size = New System.Drawing.Size(117, 13)
        Me.lbldesc.TabIndex = 10317
        Me.lbldesc.Text = "Descuento Material"
        Me.lbldesc.Visible = False
        '
        'txtrlmatcli_9
        '
        Me.txtrlmatcli_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_9.CbBuscarEntidad = "RLMatPro"
        Me.txtrlmatcli_9.CbBuscarPosicion = 1
        Me.txtrlmatcli_9.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_9.CbEsRequerido = False
        Me.txtrlmatcli_9.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlmatcli_9.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlmatcli_9.CbUserValues = Nothing
        Me.txtrlmatcli_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_9.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_9.Location = New System.Drawing.Point(401, 132)
        Me.txtrlmatcli_9.Name = "txtrlmatcli_9"
        Me.txtrlmatcli_9.ReadOnly = True
        Me.txtrlmatcli_9.Size = New System.Drawing.Size(25, 20)
        Me.txtrlmatcli_9.TabIndex = 10314
        Me.txtrlmatcli_9.Tag = "9"
        '
        'lblProveedor
        '
        Me.lblProveedor.AutoSize = True
        Me.lblProveedor.BackColor = System.Drawing.Color.Transparent
        Me.lblProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblProveedor.Location = New System.Drawing.Point(401, 116)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(66, 13)
        Me.lblProveedor.TabIndex = 10313
        Me.lblProveedor.Text = "Proveedor"
        Me.lblProveedor.Visible = False
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(630, 58)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx17.TabIndex = 10202
        Me.LabelEx17.Text = "%"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(558, 41)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx26.TabIndex = 10192
        Me.LabelEx26.Text = "Descuento"
        '
        'txtrlmatcli_5
        '
        Me.txtrlmatcli_5.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_5.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_5.CbBuscarPosicion = 0
        Me.txtrlmatcli_5.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_5.CbEsRequerido = False
        Me.txtrlmatcli_5.CbFormat = CLPTextBox.tbFormats.Euro
        Me.txtrlmatcli_5.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlmatcli_5.CbUserValues = Nothing
        Me.txtrlmatcli_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_5.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_5.Location = New System.Drawing.Point(558, 56)
        Me.txtrlmatcli_5.MaxLength = 5
        Me.txtrlmatcli_5.Name = "txtrlmatcli_5"
        Me.txtrlmatcli_5.Size = New System.Drawing.Size(69, 20)
        Me.txtrlmatcli_5.TabIndex = 4
        Me.txtrlmatcli_5.Tag = "5"
        Me.txtrlmatcli_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatcli_7
        '
        Me.txtrlmatcli_7.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_7.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_7.CbBuscarPosicion = 0
        Me.txtrlmatcli_7.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_7.CbEsRequerido = False
        Me.txtrlmatcli_7.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlmatcli_7.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlmatcli_7.CbUserValues = Nothing
        Me.txtrlmatcli_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_7.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_7.Location = New System.Drawing.Point(319, 10)
        Me.txtrlmatcli_7.MaxLength = 1212
        Me.txtrlmatcli_7.Name = "txtrlmatcli_7"
        Me.txtrlmatcli_7.Size = New System.Drawing.Size(104, 20)
        Me.txtrlmatcli_7.TabIndex = 1
        Me.txtrlmatcli_7.Tag = "7"
        Me.txtrlmatcli_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(240, 14)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx22.TabIndex = 10188
        Me.LabelEx22.Text = "Nº Contrato : "
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx96.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx96.Location = New System.Drawing.Point(542, 57)
        Me.LabelEx96.Name = "LabelEx96"
        Me.LabelEx96.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx96.TabIndex = 10200
        Me.LabelEx96.Text = "€"
        '
        'txtrlmatcli_2
        '
        Me.txtrlmatcli_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_2.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_2.CbBuscarPosicion = 0
        Me.txtrlmatcli_2.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_2.CbEsRequerido = False
        Me.txtrlmatcli_2.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlmatcli_2.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlmatcli_2.CbUserValues = Nothing
        Me.txtrlmatcli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_2.Location = New System.Drawing.Point(115, 56)
        Me.txtrlmatcli_2.Name = "txtrlmatcli_2"
        Me.txtrlmatcli_2.ReadOnly = True
        Me.txtrlmatcli_2.Size = New System.Drawing.Size(32, 20)
        Me.txtrlmatcli_2.TabIndex = 10199
        Me.txtrlmatcli_2.Tag = "2"
        '
        'LabelEx93
        '
        Me.LabelEx93.AutoSize = True
        Me.LabelEx93.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx93.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx93.Location = New System.Drawing.Point(49, 41)
        Me.LabelEx93.Name = "LabelEx93"
        Me.LabelEx93.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx93.TabIndex = 10194
        Me.LabelEx93.Text = "Material"
        '
        'txtrlmatcli_4
        '
        Me.txtrlmatcli_4.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_4.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_4.CbBuscarPosicion = 0
        Me.txtrlmatcli_4.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_4.CbEsRequerido = False
        Me.txtrlmatcli_4.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlmatcli_4.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlmatcli_4.CbUserValues = Nothing
        Me.txtrlmatcli_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_4.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_4.Location = New System.Drawing.Point(506, 10)
        Me.txtrlmatcli_4.Name = "txtrlmatcli_4"
        Me.txtrlmatcli_4.Size = New System.Drawing.Size(133, 20)
        Me.txtrlmatcli_4.TabIndex = 2
        Me.txtrlmatcli_4.Tag = "4"
        '
        'LabelEx95
        '
        Me.LabelEx95.AutoSize = True
        Me.LabelEx95.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx95.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx95.Location = New System.Drawing.Point(429, 14)
        Me.LabelEx95.Name = "LabelEx95"
        Me.LabelEx95.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx95.TabIndex = 10195
        Me.LabelEx95.Text = "Referencia : "
        '
        'LabelEx91
        '
        Me.LabelEx91.AutoSize = True
        Me.LabelEx91.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(469, 41)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx91.TabIndex = 10191
        Me.LabelEx91.Text = "Precio"
        '
        'txtrlmatcli_6
        '
        Me.txtrlmatcli_6.BackColor = System.Drawing.Color.White
        Me.txtrlmatcli_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_6.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_6.CbBuscarPosicion = 0
        Me.txtrlmatcli_6.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_6.CbEsRequerido = False
        Me.txtrlmatcli_6.CbFormat = CLPTextBox.tbFormats.Euro
        Me.txtrlmatcli_6.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlmatcli_6.CbUserValues = Nothing
        Me.txtrlmatcli_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_6.Location = New System.Drawing.Point(469, 56)
        Me.txtrlmatcli_6.MaxLength = 8
        Me.txtrlmatcli_6.Name = "txtrlmatcli_6"
        Me.txtrlmatcli_6.Size = New System.Drawing.Size(72, 20)
        Me.txtrlmatcli_6.TabIndex = 3
        Me.txtrlmatcli_6.Tag = "6"
        Me.txtrlmatcli_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatcli_3
        '
        Me.txtrlmatcli_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_3.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_3.CbBuscarPosicion = 0
        Me.txtrlmatcli_3.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_3.CbEsRequerido = False
        Me.txtrlmatcli_3.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlmatcli_3.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlmatcli_3.CbUserValues = Nothing
        Me.txtrlmatcli_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_3.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_3.Location = New System.Drawing.Point(186, 56)
        Me.txtrlmatcli_3.MaxLength = 1212
        Me.txtrlmatcli_3.Name = "txtrlmatcli_3"
        Me.txtrlmatcli_3.ReadOnly = True
        Me.txtrlmatcli_3.Size = New System.Drawing.Size(86, 20)
        Me.txtrlmatcli_3.TabIndex = 10184
        Me.txtrlmatcli_3.Tag = "3"
        Me.txtrlmatcli_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlmatcli_1
        '
        Me.txtrlmatcli_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_1.CbBuscarEntidad = "MatCli"
        Me.txtrlmatcli_1.CbBuscarPosicion = 0
        Me.txtrlmatcli_1.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_1.CbEsRequerido = False
        Me.txtrlmatcli_1.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlmatcli_1.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlmatcli_1.CbUserValues = Nothing
        Me.txtrlmatcli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_1.Location = New System.Drawing.Point(82, 56)
        Me.txtrlmatcli_1.Name = "txtrlmatcli_1"
        Me.txtrlmatcli_1.ReadOnly = True
        Me.txtrlmatcli_1.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatcli_1.TabIndex = 10190
        Me.txtrlmatcli_1.Tag = "1"
        '
        'txtrlmatcli_0
        '
        Me.txtrlmatcli_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_0.CbBuscarEntidad = Nothing
        Me.txtrlmatcli_0.CbBuscarPosicion = 0
        Me.txtrlmatcli_0.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_0.CbEsRequerido = False
        Me.txtrlmatcli_0.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlmatcli_0.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlmatcli_0.CbUserValues = Nothing
        Me.txtrlmatcli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_0.Location = New System.Drawing.Point(52, 56)
        Me.txtrlmatcli_0.Name = "txtrlmatcli_0"
        Me.txtrlmatcli_0.ReadOnly = True
        Me.txtrlmatcli_0.Size = New System.Drawing.Size(24, 20)
        Me.txtrlmatcli_0.TabIndex = 10187
        Me.txtrlmatcli_0.Tag = "0"
        '
        'UiTabPage18
        '
        Me.UiTabPage18.Controls.Add(Me.cntfacturables_1)
        Me.UiTabPage18.Controls.Add(Me.LabelEx23)
        Me.UiTabPage18.Controls.Add(Me.LabelEx24)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_7)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_6)
        Me.UiTabPage18.Controls.Add(Me.LabelEx25)
        Me.UiTabPage18.Controls.Add(Me.LabelEx31)
        Me.UiTabPage18.Controls.Add(Me.LabelEx32)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_5)
        Me.UiTabPage18.Controls.Add(Me.LabelEx39)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_4)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_3)
        Me.UiTabPage18.Controls.Add(Me.BtnBuscarCntFacturable)
        Me.UiTabPage18.Controls.Add(Me.LabelEx42)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_2)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_0)
        Me.UiTabPage18.Controls.Add(Me.txtrlcntcli_1)
        Me.UiTabPage18.Key = "rlcntcli"
        Me.UiTabPage18.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage18.Name = "UiTabPage18"
        Me.UiTabPage18.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage18.TabIndex = 23
        Me.UiTabPage18.Tag = "350"
        Me.UiTabPage18.Text = "Conceptos Facturables"
        '
        'cntfacturables_1
        '
        Me.cntfacturables_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cntfacturables_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cntfacturables_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cntfacturables_1.CbBuscarEntidad = "CntCli"
        Me.cntfacturables_1.CbBuscarPosicion = 1
        Me.cntfacturables_1.CbDecimals = CType(2, Byte)
        Me.cntfacturables_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cntfacturables_1.CbEsRequerido = False
        Me.cntfacturables_1.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.cntfacturables_1.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.cntfacturables_1.CbUserValues = Nothing
        Me.cntfacturables_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cntfacturables_1.ForeColor = System.Drawing.Color.Red
        Me.cntfacturables_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.cntfacturables_1.Location = New System.Drawing.Point(144, 30)
        Me.cntfacturables_1.Name = "cntfacturables_1"
        Me.cntfacturables_1.ReadOnly = True
        Me.cntfacturables_1.Size = New System.Drawing.Size(337, 20)
        Me.cntfacturables_1.TabIndex = 423452
        Me.cntfacturables_1.Tag = "8"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(754, 32)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx23.TabIndex = 423447
        Me.LabelEx23.Text = "%"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(686, 14)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx24.TabIndex = 423446
        Me.LabelEx24.Text = "Descuento"
        '
        'txtrlcntcli_7
        '
        Me.txtrlcntcli_7.BackColor = System.Drawing.Color.White
        Me.txtrlcntcli_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_7.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_7.CbBuscarPosicion = 0
        Me.txtrlcntcli_7.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_7.CbEsRequerido = False
        Me.txtrlcntcli_7.CbFormat = CLPTextBox.tbFormats.Euro
        Me.txtrlcntcli_7.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlcntcli_7.CbUserValues = Nothing
        Me.txtrlcntcli_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_7.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_7.Location = New System.Drawing.Point(689, 30)
        Me.txtrlcntcli_7.MaxLength = 5
        Me.txtrlcntcli_7.Name = "txtrlcntcli_7"
        Me.txtrlcntcli_7.Size = New System.Drawing.Size(64, 20)
        Me.txtrlcntcli_7.TabIndex = 3
        Me.txtrlcntcli_7.Tag = "7"
        Me.txtrlcntcli_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrlcntcli_6
        '
        Me.txtrlcntcli_6.BackColor = System.Drawing.Color.White
        Me.txtrlcntcli_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_6.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_6.CbBuscarPosicion = 0
        Me.txtrlcntcli_6.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_6.CbEsRequerido = False
        Me.txtrlcntcli_6.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlcntcli_6.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlcntcli_6.CbUserValues = Nothing
        Me.txtrlcntcli_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_6.Location = New System.Drawing.Point(485, 30)
        Me.txtrlcntcli_6.Name = "txtrlcntcli_6"
        Me.txtrlcntcli_6.Size = New System.Drawing.Size(100, 20)
        Me.txtrlcntcli_6.TabIndex = 1
        Me.txtrlcntcli_6.Tag = "6"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(675, 33)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx25.TabIndex = 423445
        Me.LabelEx25.Text = "€"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(485, 15)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx31.TabIndex = 423448
        Me.LabelEx31.Text = "Nº Contrato"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(588, 14)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx32.TabIndex = 423449
        Me.LabelEx32.Text = "Precio"
        '
        'txtrlcntcli_5
        '
        Me.txtrlcntcli_5.BackColor = System.Drawing.Color.White
        Me.txtrlcntcli_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_5.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_5.CbBuscarPosicion = 0
        Me.txtrlcntcli_5.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_5.CbEsRequerido = False
        Me.txtrlcntcli_5.CbFormat = CLPTextBox.tbFormats.Euro
        Me.txtrlcntcli_5.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlcntcli_5.CbUserValues = Nothing
        Me.txtrlcntcli_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_5.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_5.Location = New System.Drawing.Point(591, 30)
        Me.txtrlcntcli_5.MaxLength = 10
        Me.txtrlcntcli_5.Name = "txtrlcntcli_5"
        Me.txtrlcntcli_5.Size = New System.Drawing.Size(82, 20)
        Me.txtrlcntcli_5.TabIndex = 2
        Me.txtrlcntcli_5.Tag = "5"
        Me.txtrlcntcli_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(14, 15)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx39.TabIndex = 423450
        Me.LabelEx39.Text = "Nº Referencia"
        '
        'txtrlcntcli_4
        '
        Me.txtrlcntcli_4.BackColor = System.Drawing.Color.White
        Me.txtrlcntcli_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_4.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_4.CbBuscarPosicion = 0
        Me.txtrlcntcli_4.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_4.CbEsRequerido = False
        Me.txtrlcntcli_4.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlcntcli_4.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtrlcntcli_4.CbUserValues = Nothing
        Me.txtrlcntcli_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_4.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_4.Location = New System.Drawing.Point(17, 30)
        Me.txtrlcntcli_4.Name = "txtrlcntcli_4"
        Me.txtrlcntcli_4.Size = New System.Drawing.Size(92, 20)
        Me.txtrlcntcli_4.TabIndex = 0
        Me.txtrlcntcli_4.Tag = "4"
        '
        'txtrlcntcli_3
        '
        Me.txtrlcntcli_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_3.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_3.CbBuscarPosicion = 0
        Me.txtrlcntcli_3.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_3.CbEsRequerido = False
        Me.txtrlcntcli_3.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlcntcli_3.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlcntcli_3.CbUserValues = Nothing
        Me.txtrlcntcli_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_3.ForeColor = System.Drawing.Color.Red
        Me.txtrlcntcli_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_3.Location = New System.Drawing.Point(221, 30)
        Me.txtrlcntcli_3.Name = "txtrlcntcli_3"
        Me.txtrlcntcli_3.ReadOnly = True
        Me.txtrlcntcli_3.Size = New System.Drawing.Size(19, 20)
        Me.txtrlcntcli_3.TabIndex = 423434
        Me.txtrlcntcli_3.Tag = "3"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(141, 13)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(135, 13)
        Me.LabelEx42.TabIndex = 423444
        Me.LabelEx42.Text = "Conceptos Facturables"
        '
        'txtrlcntcli_2
        '
        Me.txtrlcntcli_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_2.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_2.CbBuscarPosicion = 0
        Me.txtrlcntcli_2.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_2.CbEsRequerido = False
        Me.txtrlcntcli_2.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlcntcli_2.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlcntcli_2.CbUserValues = Nothing
        Me.txtrlcntcli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlcntcli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_2.Location = New System.Drawing.Point(200, 30)
        Me.txtrlcntcli_2.Name = "txtrlcntcli_2"
        Me.txtrlcntcli_2.ReadOnly = True
        Me.txtrlcntcli_2.Size = New System.Drawing.Size(20, 20)
        Me.txtrlcntcli_2.TabIndex = 423441
        Me.txtrlcntcli_2.Tag = "2"
        '
        'txtrlcntcli_0
        '
        Me.txtrlcntcli_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_0.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_0.CbBuscarPosicion = 0
        Me.txtrlcntcli_0.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_0.CbEsRequerido = False
        Me.txtrlcntcli_0.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlcntcli_0.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlcntcli_0.CbUserValues = Nothing
        Me.txtrlcntcli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlcntcli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_0.Location = New System.Drawing.Point(158, 30)
        Me.txtrlcntcli_0.Name = "txtrlcntcli_0"
        Me.txtrlcntcli_0.ReadOnly = True
        Me.txtrlcntcli_0.Size = New System.Drawing.Size(20, 20)
        Me.txtrlcntcli_0.TabIndex = 423440
        Me.txtrlcntcli_0.Tag = "0"
        '
        'txtrlcntcli_1
        '
        Me.txtrlcntcli_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_1.CbBuscarEntidad = "CntCli"
        Me.txtrlcntcli_1.CbBuscarPosicion = 0
        Me.txtrlcntcli_1.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_1.CbEsRequerido = False
        Me.txtrlcntcli_1.CbFormat = CLPTextBox.tbFormats.Defecto
        Me.txtrlcntcli_1.CbTipoTexto = CLPTextBox.TipTexto.Defecto
        Me.txtrlcntcli_1.CbUserValues = Nothing
        Me.txtrlcntcli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlcntcli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_1.Location = New System.Drawing.Point(179, 30)
        Me.txtrlcntcli_1.Name = "txtrlcntcli_1"
        Me.txtrlcntcli_1.ReadOnly = True
        Me.txtrlcntcli_1.Size = New System.Drawing.Size(20, 20)
        Me.txtrlcntcli_1.TabIndex = 423439
        Me.txtrlcntcli_1.Tag = "1"
        '
    End Sub

End Class

Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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
        Me.tIncGenerico.CbBuscarEntidad = Global.EvdeLia.My.Resources.Resources.cadena
        Me.tIncGenerico.CbBuscarPosicion = 0
        Me.tIncGenerico.CbDecimals = CType(2, Byte)
        Me.tIncGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncGenerico.CbEsRequerido = False
        Me.tIncGenerico.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.tIncGenerico.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.tIncGenerico.CbUserValues = Nothing
        Me.tIncGenerico.Enabled = False
        Me.tIncGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncGenerico.ForeColor = System.Drawing.Color.Black
        Me.tIncGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncGenerico.Location = New System.Drawing.Point(190, 15)
        Me.tIncGenerico.Name = "tIncGenerico"
        Me.tIncGenerico.Size = New System.Drawing.Size(64, 20)
        Me.tIncGenerico.TabIndex = 10306
        Me.tIncGenerico.Tag = "1"
        Me.tIncGenerico.Text = "0"
        Me.tIncGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbldescsigno
        '
        Me.lbldescsigno.AutoSize = True
        Me.lbldescsigno.BackColor = System.Drawing.Color.Transparent
        Me.lbldescsigno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldescsigno.Location = New System.Drawing.Point(716, 160)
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
        Me.lbldesc.Location = New System.Drawing.Point(686, 141)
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
        Me.txtrlmatcli_9.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_9.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlmatcli_9.CbUserValues = Nothing
        Me.txtrlmatcli_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_9.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_9.Location = New System.Drawing.Point(399, 157)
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
        Me.lblProveedor.Location = New System.Drawing.Point(399, 141)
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
        Me.LabelEx17.Location = New System.Drawing.Point(628, 82)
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
        Me.LabelEx26.Location = New System.Drawing.Point(556, 63)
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
        Me.txtrlmatcli_5.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtrlmatcli_5.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlmatcli_5.CbUserValues = Nothing
        Me.txtrlmatcli_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_5.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_5.Location = New System.Drawing.Point(556, 80)
        Me.txtrlmatcli_5.Name = "txtrlmatcli_5"
        Me.txtrlmatcli_5.Size = New System.Drawing.Size(69, 20)
        Me.txtrlmatcli_5.TabIndex = 10201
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
        Me.txtrlmatcli_7.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_7.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlmatcli_7.CbUserValues = Nothing
        Me.txtrlmatcli_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_7.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_7.Location = New System.Drawing.Point(137, 30)
        Me.txtrlmatcli_7.MaxLength = 1212
        Me.txtrlmatcli_7.Name = "txtrlmatcli_7"
        Me.txtrlmatcli_7.Size = New System.Drawing.Size(104, 20)
        Me.txtrlmatcli_7.TabIndex = 10185
        Me.txtrlmatcli_7.Tag = "7"
        Me.txtrlmatcli_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(137, 14)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx22.TabIndex = 10188
        Me.LabelEx22.Text = "Nº Contrato"
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx96.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx96.Location = New System.Drawing.Point(540, 81)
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
        Me.txtrlmatcli_2.CbBuscarEntidad = Global.EvdeLia.My.Resources.Resources.cadena
        Me.txtrlmatcli_2.CbBuscarPosicion = 0
        Me.txtrlmatcli_2.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_2.CbEsRequerido = False
        Me.txtrlmatcli_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_2.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlmatcli_2.CbUserValues = Nothing
        Me.txtrlmatcli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_2.Location = New System.Drawing.Point(113, 80)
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
        Me.LabelEx93.Location = New System.Drawing.Point(47, 62)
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
        Me.txtrlmatcli_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_4.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlmatcli_4.CbUserValues = Nothing
        Me.txtrlmatcli_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_4.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_4.Location = New System.Drawing.Point(247, 30)
        Me.txtrlmatcli_4.Name = "txtrlmatcli_4"
        Me.txtrlmatcli_4.Size = New System.Drawing.Size(133, 20)
        Me.txtrlmatcli_4.TabIndex = 10193
        Me.txtrlmatcli_4.Tag = "4"
        '
        'LabelEx95
        '
        Me.LabelEx95.AutoSize = True
        Me.LabelEx95.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx95.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx95.Location = New System.Drawing.Point(247, 13)
        Me.LabelEx95.Name = "LabelEx95"
        Me.LabelEx95.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx95.TabIndex = 10195
        Me.LabelEx95.Text = "Referencia "
        '
        'LabelEx91
        '
        Me.LabelEx91.AutoSize = True
        Me.LabelEx91.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(467, 63)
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
        Me.txtrlmatcli_6.CbBuscarEntidad = Global.EvdeLia.My.Resources.Resources.cadena
        Me.txtrlmatcli_6.CbBuscarPosicion = 0
        Me.txtrlmatcli_6.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_6.CbEsRequerido = False
        Me.txtrlmatcli_6.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtrlmatcli_6.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlmatcli_6.CbUserValues = Nothing
        Me.txtrlmatcli_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatcli_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_6.Location = New System.Drawing.Point(467, 80)
        Me.txtrlmatcli_6.Name = "txtrlmatcli_6"
        Me.txtrlmatcli_6.Size = New System.Drawing.Size(72, 20)
        Me.txtrlmatcli_6.TabIndex = 10186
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
        Me.txtrlmatcli_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_3.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlmatcli_3.CbUserValues = Nothing
        Me.txtrlmatcli_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_3.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_3.Location = New System.Drawing.Point(114, 80)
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
        Me.txtrlmatcli_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_1.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlmatcli_1.CbUserValues = Nothing
        Me.txtrlmatcli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_1.Location = New System.Drawing.Point(151, 80)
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
        Me.txtrlmatcli_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_0.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlmatcli_0.CbUserValues = Nothing
        Me.txtrlmatcli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_0.Location = New System.Drawing.Point(351, 80)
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
        Me.UiTabPage18.Controls.Add(Me.LabelEx41)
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
        Me.UiTabPage18.Tag = "300"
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
        Me.cntfacturables_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.cntfacturables_1.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.cntfacturables_1.CbUserValues = Nothing
        Me.cntfacturables_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cntfacturables_1.ForeColor = System.Drawing.Color.Red
        Me.cntfacturables_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.cntfacturables_1.Location = New System.Drawing.Point(183, 93)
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
        Me.LabelEx23.Location = New System.Drawing.Point(431, 41)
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
        Me.LabelEx24.Location = New System.Drawing.Point(363, 23)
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
        Me.txtrlcntcli_7.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtrlcntcli_7.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlcntcli_7.CbUserValues = Nothing
        Me.txtrlcntcli_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_7.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_7.Location = New System.Drawing.Point(366, 39)
        Me.txtrlcntcli_7.Name = "txtrlcntcli_7"
        Me.txtrlcntcli_7.Size = New System.Drawing.Size(64, 20)
        Me.txtrlcntcli_7.TabIndex = 423437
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
        Me.txtrlcntcli_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlcntcli_6.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlcntcli_6.CbUserValues = Nothing
        Me.txtrlcntcli_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_6.Location = New System.Drawing.Point(156, 39)
        Me.txtrlcntcli_6.Name = "txtrlcntcli_6"
        Me.txtrlcntcli_6.Size = New System.Drawing.Size(100, 20)
        Me.txtrlcntcli_6.TabIndex = 423435
        Me.txtrlcntcli_6.Tag = "6"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(348, 42)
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
        Me.LabelEx31.Location = New System.Drawing.Point(156, 24)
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
        Me.LabelEx32.Location = New System.Drawing.Point(259, 23)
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
        Me.txtrlcntcli_5.CbFormat = CLPTextBox.tbFormats.Porcentaje
        Me.txtrlcntcli_5.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlcntcli_5.CbUserValues = Nothing
        Me.txtrlcntcli_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_5.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_5.Location = New System.Drawing.Point(262, 39)
        Me.txtrlcntcli_5.Name = "txtrlcntcli_5"
        Me.txtrlcntcli_5.Size = New System.Drawing.Size(82, 20)
        Me.txtrlcntcli_5.TabIndex = 423436
        Me.txtrlcntcli_5.Tag = "5"
        Me.txtrlcntcli_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(53, 78)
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
        Me.txtrlcntcli_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlcntcli_4.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlcntcli_4.CbUserValues = Nothing
        Me.txtrlcntcli_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_4.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_4.Location = New System.Drawing.Point(56, 93)
        Me.txtrlcntcli_4.Name = "txtrlcntcli_4"
        Me.txtrlcntcli_4.Size = New System.Drawing.Size(92, 20)
        Me.txtrlcntcli_4.TabIndex = 423438
        Me.txtrlcntcli_4.Tag = "4"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(18, 23)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(130, 13)
        Me.LabelEx41.TabIndex = 423443
        Me.LabelEx41.Text = "Nº Referencia Interno"
        '
        'txtrlcntcli_3
        '
        Me.txtrlcntcli_3.BackColor = System.Drawing.Color.White
        Me.txtrlcntcli_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlcntcli_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlcntcli_3.CbBuscarEntidad = Nothing
        Me.txtrlcntcli_3.CbBuscarPosicion = 0
        Me.txtrlcntcli_3.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_3.CbEsRequerido = False
        Me.txtrlcntcli_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlcntcli_3.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtrlcntcli_3.CbUserValues = Nothing
        Me.txtrlcntcli_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_3.ForeColor = System.Drawing.Color.Black
        Me.txtrlcntcli_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_3.Location = New System.Drawing.Point(17, 39)
        Me.txtrlcntcli_3.Name = "txtrlcntcli_3"
        Me.txtrlcntcli_3.Size = New System.Drawing.Size(131, 20)
        Me.txtrlcntcli_3.TabIndex = 423434
        Me.txtrlcntcli_3.Tag = "3"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(180, 76)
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
        Me.txtrlcntcli_2.CbBuscarEntidad = Global.EvdeLia.My.Resources.Resources.cadena
        Me.txtrlcntcli_2.CbBuscarPosicion = 0
        Me.txtrlcntcli_2.CbDecimals = CType(2, Byte)
        Me.txtrlcntcli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlcntcli_2.CbEsRequerido = False
        Me.txtrlcntcli_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlcntcli_2.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlcntcli_2.CbUserValues = Nothing
        Me.txtrlcntcli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlcntcli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_2.Location = New System.Drawing.Point(297, 93)
        Me.txtrlcntcli_2.Name = "txtrlcntcli_2"
        Me.txtrlcntcli_2.ReadOnly = True
        Me.txtrlcntcli_2.Size = New System.Drawing.Size(44, 20)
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
        Me.txtrlcntcli_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlcntcli_0.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlcntcli_0.CbUserValues = Nothing
        Me.txtrlcntcli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlcntcli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_0.Location = New System.Drawing.Point(247, 93)
        Me.txtrlcntcli_0.Name = "txtrlcntcli_0"
        Me.txtrlcntcli_0.ReadOnly = True
        Me.txtrlcntcli_0.Size = New System.Drawing.Size(44, 20)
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
        Me.txtrlcntcli_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlcntcli_1.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtrlcntcli_1.CbUserValues = Nothing
        Me.txtrlcntcli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlcntcli_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlcntcli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlcntcli_1.Location = New System.Drawing.Point(197, 93)
        Me.txtrlcntcli_1.Name = "txtrlcntcli_1"
        Me.txtrlcntcli_1.ReadOnly = True
        Me.txtrlcntcli_1.Size = New System.Drawing.Size(44, 20)
        Me.txtrlcntcli_1.TabIndex = 423439
        Me.txtrlcntcli_1.Tag = "1"
        '
        'UiTabPage19
        '
        Me.UiTabPage19.Controls.Add(Me.cmbcliespecialidad_3)
        Me.UiTabPage19.Controls.Add(Me.txtcliespecialidad_2)
        Me.UiTabPage19.Controls.Add(Me.txtcliespecialidad_1)
        Me.UiTabPage19.Controls.Add(Me.LabelEx58)
        Me.UiTabPage19.Controls.Add(Me.LabelEx57)
        Me.UiTabPage19.Controls.Add(Me.LabelEx56)
        Me.UiTabPage19.Controls.Add(Me.txtcliespecialidad_0)
        Me.UiTabPage19.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage19.Key = "cliespecialidad"
        Me.UiTabPage19.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage19.Name = "UiTabPage19"
        Me.UiTabPage19.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage19.TabIndex = 24
        Me.UiTabPage19.Tag = "300"
        Me.UiTabPage19.Text = "Especialidad"
        '
        'cmbcliespecialidad_3
        '
        Me.cmbcliespecialidad_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcliespecialidad_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcliespecialidad_3.BackColor = System.Drawing.Color.White
        Me.cmbcliespecialidad_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbcliespecialidad_3.CbBuscarEntidad = "tipespecialidad"
        Me.cmbcliespecialidad_3.CbBuscarPosicion = 0
        Me.cmbcliespecialidad_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.cmbcliespecialidad_3.ContextMenuStrip = Me.CMCombo
        Me.cmbcliespecialidad_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbcliespecialidad_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbcliespecialidad_3.ForeColor = System.Drawing.Color.Black
        Me.cmbcliespecialidad_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbcliespecialidad_3.FormattingEnabled = True
        Me.cmbcliespecialidad_3.Location = New System.Drawing.Point(629, 67)
        Me.cmbcliespecialidad_3.Name = "cmbcliespecialidad_3"
        Me.cmbcliespecialidad_3.Size = New System.Drawing.Size(184, 21)
        Me.cmbcliespecialidad_3.TabIndex = 121214
        Me.cmbcliespecialidad_3.Tag = "3"
        '
        'txtcliespecialidad_2
        '
        Me.txtcliespecialidad_2.BackColor = System.Drawing.Color.White
        Me.txtcliespecialidad_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliespecialidad_2.CbBuscarEntidad = Nothing
        Me.txtcliespecialidad_2.CbBuscarPosicion = 0
        Me.txtcliespecialidad_2.CbDecimals = CType(2, Byte)
        Me.txtcliespecialidad_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliespecialidad_2.CbEsRequerido = False
        Me.txtcliespecialidad_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtcliespecialidad_2.CbTipoTexto = CLPTextBox.TipTexto.Decimales
        Me.txtcliespecialidad_2.CbUserValues = Nothing
        Me.txtcliespecialidad_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliespecialidad_2.ForeColor = System.Drawing.Color.Black
        Me.txtcliespecialidad_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliespecialidad_2.Location = New System.Drawing.Point(13, 68)
        Me.txtcliespecialidad_2.Name = "txtcliespecialidad_2"
        Me.txtcliespecialidad_2.Size = New System.Drawing.Size(610, 20)
        Me.txtcliespecialidad_2.TabIndex = 121213
        Me.txtcliespecialidad_2.Tag = "2"
        '
        'txtcliespecialidad_1
        '
        Me.txtcliespecialidad_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliespecialidad_1.CbBuscarEntidad = Nothing
        Me.txtcliespecialidad_1.CbBuscarPosicion = 0
        Me.txtcliespecialidad_1.CbDecimals = CType(2, Byte)
        Me.txtcliespecialidad_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliespecialidad_1.CbEsRequerido = False
        Me.txtcliespecialidad_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtcliespecialidad_1.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtcliespecialidad_1.CbUserValues = Nothing
        Me.txtcliespecialidad_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    End Sub

End Class

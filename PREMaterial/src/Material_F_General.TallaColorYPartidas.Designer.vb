Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.cmbmattalcol_4.BackColor = System.Drawing.Color.White
        Me.cmbmattalcol_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmattalcol_4.CbBuscarEntidad = "tipcomposicion"
        Me.cmbmattalcol_4.CbBuscarPosicion = 0
        Me.cmbmattalcol_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbmattalcol_4.ContextMenuStrip = Me.CMCombo
        Me.cmbmattalcol_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmattalcol_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmattalcol_4.ForeColor = System.Drawing.Color.Black
        Me.cmbmattalcol_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmattalcol_4.FormattingEnabled = True
        Me.cmbmattalcol_4.Location = New System.Drawing.Point(211, 55)
        Me.cmbmattalcol_4.Name = "cmbmattalcol_4"
        Me.cmbmattalcol_4.Size = New System.Drawing.Size(207, 21)
        Me.cmbmattalcol_4.TabIndex = 423448
        Me.cmbmattalcol_4.Tag = "4"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.PictureBox3)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.PictureBox5)
        Me.GroupBox3.Controls.Add(Me.ChkLavar30)
        Me.GroupBox3.Controls.Add(Me.ChkPlancharCalorSuave)
        Me.GroupBox3.Controls.Add(Me.ChkNoLejia)
        Me.GroupBox3.Controls.Add(Me.ChkNoPlanchar)
        Me.GroupBox3.Controls.Add(Me.ChkNoLavarSeco)
        Me.GroupBox3.Location = New System.Drawing.Point(174, 84)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(310, 89)
        Me.GroupBox3.TabIndex = 423447
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Lavado"
        '
        'ChkLavar30
        '
        Me.ChkLavar30.BackColor = System.Drawing.Color.White
        Me.ChkLavar30.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkLavar30.Enabled = False
        Me.ChkLavar30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkLavar30.Location = New System.Drawing.Point(10, 62)
        Me.ChkLavar30.Name = "ChkLavar30"
        Me.ChkLavar30.Size = New System.Drawing.Size(40, 21)
        Me.ChkLavar30.TabIndex = 423438
        Me.ChkLavar30.Tag = "15"
        Me.ChkLavar30.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkPlancharCalorSuave
        '
        Me.ChkPlancharCalorSuave.BackColor = System.Drawing.Color.White
        Me.ChkPlancharCalorSuave.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkPlancharCalorSuave.Enabled = False
        Me.ChkPlancharCalorSuave.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkPlancharCalorSuave.Location = New System.Drawing.Point(250, 62)
        Me.ChkPlancharCalorSuave.Name = "ChkPlancharCalorSuave"
        Me.ChkPlancharCalorSuave.Size = New System.Drawing.Size(46, 21)
        Me.ChkPlancharCalorSuave.TabIndex = 423442
        Me.ChkPlancharCalorSuave.Tag = "19"
        Me.ChkPlancharCalorSuave.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkNoLejia
        '
        Me.ChkNoLejia.BackColor = System.Drawing.Color.White
        Me.ChkNoLejia.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkNoLejia.Enabled = False
        Me.ChkNoLejia.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkNoLejia.Location = New System.Drawing.Point(60, 62)
        Me.ChkNoLejia.Name = "ChkNoLejia"
        Me.ChkNoLejia.Size = New System.Drawing.Size(52, 21)
        Me.ChkNoLejia.TabIndex = 423439
        Me.ChkNoLejia.Tag = "16"
        Me.ChkNoLejia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkNoPlanchar
        '
        Me.ChkNoPlanchar.BackColor = System.Drawing.Color.White
        Me.ChkNoPlanchar.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkNoPlanchar.Enabled = False
        Me.ChkNoPlanchar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkNoPlanchar.Location = New System.Drawing.Point(185, 62)
        Me.ChkNoPlanchar.Name = "ChkNoPlanchar"
        Me.ChkNoPlanchar.Size = New System.Drawing.Size(54, 21)
        Me.ChkNoPlanchar.TabIndex = 423441
        Me.ChkNoPlanchar.Tag = "18"
        Me.ChkNoPlanchar.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'ChkNoLavarSeco
        '
        Me.ChkNoLavarSeco.BackColor = System.Drawing.Color.White
        Me.ChkNoLavarSeco.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkNoLavarSeco.Enabled = False
        Me.ChkNoLavarSeco.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ChkNoLavarSeco.Location = New System.Drawing.Point(121, 62)
        Me.ChkNoLavarSeco.Name = "ChkNoLavarSeco"
        Me.ChkNoLavarSeco.Size = New System.Drawing.Size(54, 21)
        Me.ChkNoLavarSeco.TabIndex = 423440
        Me.ChkNoLavarSeco.Tag = "17"
        Me.ChkNoLavarSeco.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx62
        '
        Me.LabelEx62.AutoSize = True
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelEx62.Location = New System.Drawing.Point(111, 3)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(127, 13)
        Me.LabelEx62.TabIndex = 423446
        Me.LabelEx62.Text = "Grupo Tallaje/Calibre"
        '
        'talla_2
        '
        Me.talla_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.talla_2.CbBuscarEntidad = "mtrtalla"
        Me.talla_2.CbBuscarPosicion = 2
        Me.talla_2.CbDecimals = CType(2, Byte)
        Me.talla_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.talla_2.CbEsRequerido = False
        Me.talla_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.talla_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.talla_2.CbUserValues = Nothing
        Me.talla_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.talla_2.ForeColor = System.Drawing.Color.Red
        Me.talla_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.talla_2.Location = New System.Drawing.Point(110, 18)
        Me.talla_2.Name = "talla_2"
        Me.talla_2.ReadOnly = True
        Me.talla_2.Size = New System.Drawing.Size(125, 20)
        Me.talla_2.TabIndex = 121213
        Me.talla_2.Tag = "9"
        '
        'talla_3
        '
        Me.talla_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.talla_3.CbBuscarEntidad = "mtrtalla"
        Me.talla_3.CbBuscarPosicion = 3
        Me.talla_3.CbDecimals = CType(2, Byte)
        Me.talla_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.talla_3.CbEsRequerido = False
        Me.talla_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.talla_3.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.talla_3.CbUserValues = Nothing
        Me.talla_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.talla_3.ForeColor = System.Drawing.Color.Red
        Me.talla_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.talla_3.Location = New System.Drawing.Point(267, 18)
        Me.talla_3.Name = "talla_3"
        Me.talla_3.ReadOnly = True
        Me.talla_3.Size = New System.Drawing.Size(138, 20)
        Me.talla_3.TabIndex = 423445
        Me.talla_3.Tag = "11"
        '
        'txtmattalcol_8
        '
        Me.txtmattalcol_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_8.CbBuscarEntidad = "mtrgrupotalla"
        Me.txtmattalcol_8.CbBuscarPosicion = 0
        Me.txtmattalcol_8.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_8.CbEsRequerido = False
        Me.txtmattalcol_8.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmattalcol_8.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmattalcol_8.CbUserValues = Nothing
        Me.txtmattalcol_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_8.ForeColor = System.Drawing.Color.Red
        Me.txtmattalcol_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_8.Location = New System.Drawing.Point(114, 18)
        Me.txtmattalcol_8.Name = "txtmattalcol_8"
        Me.txtmattalcol_8.ReadOnly = True
        Me.txtmattalcol_8.Size = New System.Drawing.Size(55, 20)
        Me.txtmattalcol_8.TabIndex = 423443
        Me.txtmattalcol_8.Tag = "8"
        '
        'talla_1
        '
        Me.talla_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.talla_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.talla_1.CbBuscarEntidad = "mtrtalla"
        Me.talla_1.CbBuscarPosicion = 3
        Me.talla_1.CbDecimals = CType(2, Byte)
        Me.talla_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.talla_1.CbEsRequerido = False
        Me.talla_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.talla_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.talla_1.CbUserValues = Nothing
        Me.talla_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.talla_1.ForeColor = System.Drawing.Color.Red
        Me.talla_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.talla_1.Location = New System.Drawing.Point(411, 18)
        Me.talla_1.Name = "talla_1"
        Me.talla_1.ReadOnly = True
        Me.talla_1.Size = New System.Drawing.Size(67, 20)
        Me.talla_1.TabIndex = 121213
        Me.talla_1.Tag = "10"
        '
        'txtmattalcol_2
        '
        Me.txtmattalcol_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_2.CbBuscarEntidad = "mtrtalla"
        Me.txtmattalcol_2.CbBuscarPosicion = 0
        Me.txtmattalcol_2.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_2.CbEsRequerido = False
        Me.txtmattalcol_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmattalcol_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmattalcol_2.CbUserValues = Nothing
        Me.txtmattalcol_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_2.ForeColor = System.Drawing.Color.Red
        Me.txtmattalcol_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_2.Location = New System.Drawing.Point(270, 18)
        Me.txtmattalcol_2.Name = "txtmattalcol_2"
        Me.txtmattalcol_2.ReadOnly = True
        Me.txtmattalcol_2.Size = New System.Drawing.Size(55, 20)
        Me.txtmattalcol_2.TabIndex = 121213
        Me.txtmattalcol_2.Tag = "2"
        '
        'txtmattalcol_7
        '
        Me.txtmattalcol_7.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_7.CbBuscarEntidad = "tiptalla"
        Me.txtmattalcol_7.CbBuscarPosicion = 4
        Me.txtmattalcol_7.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_7.CbEsRequerido = False
        Me.txtmattalcol_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmattalcol_7.CbTipoTexto = CLPTextBox.TipTexto.Text
        Me.txtmattalcol_7.CbUserValues = Nothing
        Me.txtmattalcol_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_7.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_7.Location = New System.Drawing.Point(6, 18)
        Me.txtmattalcol_7.Name = "txtmattalcol_7"
        Me.txtmattalcol_7.Size = New System.Drawing.Size(73, 20)
        Me.txtmattalcol_7.TabIndex = 0
        Me.txtmattalcol_7.Tag = "7"
        Me.txtmattalcol_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmattalcol_6
        '
        Me.txtmattalcol_6.BackColor = System.Drawing.Color.White
        Me.txtmattalcol_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_6.CbBuscarEntidad = Nothing
        Me.txtmattalcol_6.CbBuscarPosicion = 0
        Me.txtmattalcol_6.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_6.CbEsRequerido = False
        Me.txtmattalcol_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmattalcol_6.CbTipoTexto = CLPTextBox.TipTexto.Text
        Me.txtmattalcol_6.CbUserValues = Nothing
        Me.txtmattalcol_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_6.ForeColor = System.Drawing.Color.Black
        Me.txtmattalcol_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_6.Location = New System.Drawing.Point(422, 56)
        Me.txtmattalcol_6.Name = "txtmattalcol_6"
        Me.txtmattalcol_6.Size = New System.Drawing.Size(202, 20)
        Me.txtmattalcol_6.TabIndex = 4
        Me.txtmattalcol_6.Tag = "6"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(419, 39)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx46.TabIndex = 10053
        Me.LabelEx46.Text = "Modelo"
        '
        'cmbmattalcol_3
        '
        Me.cmbmattalcol_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmattalcol_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmattalcol_3.BackColor = System.Drawing.Color.White
        Me.cmbmattalcol_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmattalcol_3.CbBuscarEntidad = "tipcolor"
        Me.cmbmattalcol_3.CbBuscarPosicion = 0
        Me.cmbmattalcol_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbmattalcol_3.ContextMenuStrip = Me.CMCombo
        Me.cmbmattalcol_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmattalcol_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmattalcol_3.ForeColor = System.Drawing.Color.Black
        Me.cmbmattalcol_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmattalcol_3.FormattingEnabled = True
        Me.cmbmattalcol_3.Location = New System.Drawing.Point(493, 17)
        Me.cmbmattalcol_3.Name = "cmbmattalcol_3"
        Me.cmbmattalcol_3.Size = New System.Drawing.Size(126, 21)
        Me.cmbmattalcol_3.TabIndex = 1
        Me.cmbmattalcol_3.Tag = "3"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(6, 39)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx42.TabIndex = 10053
        Me.LabelEx42.Text = "Tejido"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(209, 39)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx41.TabIndex = 10053
        Me.LabelEx41.Text = "Composicion"
        '
        'LabelEx56
        '
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(409, 3)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx56.TabIndex = 10053
        Me.LabelEx56.Text = "Abreviatura"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(6, 3)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(41, 13)
        Me.LabelEx47.TabIndex = 10053
        Me.LabelEx47.Text = "Orden"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(267, 3)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx40.TabIndex = 10053
        Me.LabelEx40.Text = "Talla / Calibre"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(490, 3)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx39.TabIndex = 10053
        Me.LabelEx39.Text = "Color / Tono"
        '
        'txtmattalcol_1
        '
        Me.txtmattalcol_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_1.CbBuscarEntidad = Nothing
        Me.txtmattalcol_1.CbBuscarPosicion = 0
        Me.txtmattalcol_1.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_1.CbEsRequerido = False
        Me.txtmattalcol_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmattalcol_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmattalcol_1.CbUserValues = Nothing
        Me.txtmattalcol_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_1.ForeColor = System.Drawing.Color.Red
        Me.txtmattalcol_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_1.Location = New System.Drawing.Point(70, 56)
        Me.txtmattalcol_1.Name = "txtmattalcol_1"
        Me.txtmattalcol_1.ReadOnly = True
        Me.txtmattalcol_1.Size = New System.Drawing.Size(52, 20)
        Me.txtmattalcol_1.TabIndex = 12121
        Me.txtmattalcol_1.Tag = "1"
        '
        'txtmattalcol_0
        '
        Me.txtmattalcol_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmattalcol_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmattalcol_0.CbBuscarEntidad = Nothing
        Me.txtmattalcol_0.CbBuscarPosicion = 0
        Me.txtmattalcol_0.CbDecimals = CType(2, Byte)
        Me.txtmattalcol_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmattalcol_0.CbEsRequerido = False
        Me.txtmattalcol_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmattalcol_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmattalcol_0.CbUserValues = Nothing
        Me.txtmattalcol_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmattalcol_0.ForeColor = System.Drawing.Color.Red
        Me.txtmattalcol_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmattalcol_0.Location = New System.Drawing.Point(18, 55)
        Me.txtmattalcol_0.Name = "txtmattalcol_0"
        Me.txtmattalcol_0.ReadOnly = True
        Me.txtmattalcol_0.Size = New System.Drawing.Size(52, 20)
        Me.txtmattalcol_0.TabIndex = 121212
        Me.txtmattalcol_0.Tag = "0"
        '
        'UiTabPage16
        '
        Me.UiTabPage16.Controls.Add(Me.cmbmatpartida_5)
        Me.UiTabPage16.Controls.Add(Me.mtrtipo_2)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_9)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_8)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_7)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_6)
        Me.UiTabPage16.Controls.Add(Me.LabelEx53)
        Me.UiTabPage16.Controls.Add(Me.LabelEx51)
        Me.UiTabPage16.Controls.Add(Me.LabelEx63)
        Me.UiTabPage16.Controls.Add(Me.LabelEx52)
        Me.UiTabPage16.Controls.Add(Me.BtnmtrtipoPartidas)
        Me.UiTabPage16.Controls.Add(Me.Btnproveedortaller)
        Me.UiTabPage16.Controls.Add(Me.proveedortaller_1)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_4)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_3)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_2)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_1)
        Me.UiTabPage16.Controls.Add(Me.txtmatpartida_0)
        Me.UiTabPage16.Controls.Add(Me.LabelEx49)
        Me.UiTabPage16.Controls.Add(Me.LabelEx54)
        Me.UiTabPage16.Controls.Add(Me.LabelEx50)
        Me.UiTabPage16.Controls.Add(Me.LabelEx48)
        Me.UiTabPage16.Key = "matpartida"
        Me.UiTabPage16.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage16.Name = "UiTabPage16"
        Me.UiTabPage16.Size = New System.Drawing.Size(973, 73)
        Me.UiTabPage16.TabIndex = 21
        Me.UiTabPage16.Tag = "250"
        Me.UiTabPage16.Text = "Partidas"
        '
        'cmbmatpartida_5
        '
        Me.cmbmatpartida_5.BackColor = System.Drawing.Color.White
        Me.cmbmatpartida_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmatpartida_5.CbBuscarEntidad = "tiptejido"
        Me.cmbmatpartida_5.CbBuscarPosicion = 0
        Me.cmbmatpartida_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbmatpartida_5.ContextMenuStrip = Me.CMCombo
        Me.cmbmatpartida_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmatpartida_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmatpartida_5.ForeColor = System.Drawing.Color.Black
        Me.cmbmatpartida_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmatpartida_5.FormattingEnabled = True
        Me.cmbmatpartida_5.Location = New System.Drawing.Point(4, 43)
        Me.cmbmatpartida_5.Name = "cmbmatpartida_5"
        Me.cmbmatpartida_5.Size = New System.Drawing.Size(121, 21)
        Me.cmbmatpartida_5.TabIndex = 1
        Me.cmbmatpartida_5.Tag = "5"
        '
        'mtrtipo_2
        '
        Me.mtrtipo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.mtrtipo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mtrtipo_2.CbBuscarEntidad = "mtrtipo"
        Me.mtrtipo_2.CbBuscarPosicion = 1
        Me.mtrtipo_2.CbDecimals = CType(2, Byte)
        Me.mtrtipo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.mtrtipo_2.CbEsRequerido = False
        Me.mtrtipo_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.mtrtipo_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.mtrtipo_2.CbUserValues = Nothing
        Me.mtrtipo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mtrtipo_2.ForeColor = System.Drawing.Color.Red
        Me.mtrtipo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.mtrtipo_2.Location = New System.Drawing.Point(338, 108)
        Me.mtrtipo_2.Name = "mtrtipo_2"
        Me.mtrtipo_2.ReadOnly = True
        Me.mtrtipo_2.Size = New System.Drawing.Size(196, 20)
        Me.mtrtipo_2.TabIndex = 423434
        Me.mtrtipo_2.Tag = "10"
        '
        'txtmatpartida_9
        '
        Me.txtmatpartida_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_9.CbBuscarEntidad = "mtrtipo"
        Me.txtmatpartida_9.CbBuscarPosicion = 0
        Me.txtmatpartida_9.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_9.CbEsRequerido = False
        Me.txtmatpartida_9.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatpartida_9.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatpartida_9.CbUserValues = Nothing
        Me.txtmatpartida_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_9.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_9.Location = New System.Drawing.Point(338, 81)
        Me.txtmatpartida_9.Name = "txtmatpartida_9"
        Me.txtmatpartida_9.ReadOnly = True
        Me.txtmatpartida_9.Size = New System.Drawing.Size(100, 20)
        Me.txtmatpartida_9.TabIndex = 423433
        Me.txtmatpartida_9.Tag = "9"
        '
        'txtmatpartida_8
        '
        Me.txtmatpartida_8.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_8.CbBuscarEntidad = Nothing
        Me.txtmatpartida_8.CbBuscarPosicion = 0
        Me.txtmatpartida_8.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_8.CbEsRequerido = False
        Me.txtmatpartida_8.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtmatpartida_8.CbTipoTexto = CLPTextBox.TipTexto.Text
        Me.txtmatpartida_8.CbUserValues = Nothing
        Me.txtmatpartida_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_8.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_8.Location = New System.Drawing.Point(546, 43)
        Me.txtmatpartida_8.MaxLength = 6
        Me.txtmatpartida_8.Name = "txtmatpartida_8"
        Me.txtmatpartida_8.Size = New System.Drawing.Size(60, 20)
        Me.txtmatpartida_8.TabIndex = 4
        Me.txtmatpartida_8.Tag = "8"
        Me.txtmatpartida_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatpartida_7
        '
        Me.txtmatpartida_7.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_7.CbBuscarEntidad = Nothing
        Me.txtmatpartida_7.CbBuscarPosicion = 0
        Me.txtmatpartida_7.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_7.CbEsRequerido = False
        Me.txtmatpartida_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatpartida_7.CbTipoTexto = CLPTextBox.TipTexto.Text
        Me.txtmatpartida_7.CbUserValues = Nothing
        Me.txtmatpartida_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_7.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_7.Location = New System.Drawing.Point(338, 43)
        Me.txtmatpartida_7.Name = "txtmatpartida_7"
        Me.txtmatpartida_7.Size = New System.Drawing.Size(202, 20)
        Me.txtmatpartida_7.TabIndex = 3
        Me.txtmatpartida_7.Tag = "7"
        '
        'txtmatpartida_6
        '
        Me.txtmatpartida_6.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_6.CbBuscarEntidad = Nothing
        Me.txtmatpartida_6.CbBuscarPosicion = 0
        Me.txtmatpartida_6.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_6.CbEsRequerido = False
        Me.txtmatpartida_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatpartida_6.CbTipoTexto = CLPTextBox.TipTexto.Text
        Me.txtmatpartida_6.CbUserValues = Nothing
        Me.txtmatpartida_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_6.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_6.Location = New System.Drawing.Point(130, 43)
        Me.txtmatpartida_6.Name = "txtmatpartida_6"
        Me.txtmatpartida_6.Size = New System.Drawing.Size(202, 20)
        Me.txtmatpartida_6.TabIndex = 2
        Me.txtmatpartida_6.Tag = "6"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(546, 29)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx53.TabIndex = 423431
        Me.LabelEx53.Text = "Cantidad"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(335, 29)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx51.TabIndex = 423431
        Me.LabelEx51.Text = "Modelo"
        '
        'LabelEx63
        '
        Me.LabelEx63.AutoSize = True
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(-1, 28)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx63.TabIndex = 423430
        Me.LabelEx63.Text = "Tejido"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(127, 27)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx52.TabIndex = 423430
        Me.LabelEx52.Text = "Composicion"
        '
        'proveedortaller_1
        '
        Me.proveedortaller_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedortaller_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedortaller_1.CbBuscarEntidad = "proveedortaller"
        Me.proveedortaller_1.CbBuscarPosicion = 2
        Me.proveedortaller_1.CbDecimals = CType(2, Byte)
        Me.proveedortaller_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedortaller_1.CbEsRequerido = False
        Me.proveedortaller_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.proveedortaller_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.proveedortaller_1.CbUserValues = Nothing
        Me.proveedortaller_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedortaller_1.ForeColor = System.Drawing.Color.Red
        Me.proveedortaller_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedortaller_1.Location = New System.Drawing.Point(34, 82)
        Me.proveedortaller_1.Name = "proveedortaller_1"
        Me.proveedortaller_1.ReadOnly = True
        Me.proveedortaller_1.Size = New System.Drawing.Size(269, 20)
        Me.proveedortaller_1.TabIndex = 121214
        Me.proveedortaller_1.Tag = "11"
        '
        'txtmatpartida_4
        '
        Me.txtmatpartida_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_4.CbBuscarEntidad = "proveedortaller"
        Me.txtmatpartida_4.CbBuscarPosicion = 0
        Me.txtmatpartida_4.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_4.CbEsRequerido = False
        Me.txtmatpartida_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatpartida_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatpartida_4.CbUserValues = Nothing
        Me.txtmatpartida_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_4.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_4.Location = New System.Drawing.Point(46, 82)
        Me.txtmatpartida_4.Name = "txtmatpartida_4"
        Me.txtmatpartida_4.ReadOnly = True
        Me.txtmatpartida_4.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_4.TabIndex = 121213
        Me.txtmatpartida_4.Tag = "4"
        '
        'txtmatpartida_3
        '
        Me.txtmatpartida_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtmatpartida_3.Location = New System.Drawing.Point(52, 3)
        Me.txtmatpartida_3.Name = "txtmatpartida_3"
        Me.txtmatpartida_3.Size = New System.Drawing.Size(95, 20)
        Me.txtmatpartida_3.TabIndex = 0
        Me.txtmatpartida_3.Tag = "3"
        '
        'txtmatpartida_2
        '
        Me.txtmatpartida_2.BackColor = System.Drawing.Color.White
        Me.txtmatpartida_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_2.CbBuscarEntidad = Nothing
        Me.txtmatpartida_2.CbBuscarPosicion = 0
        Me.txtmatpartida_2.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_2.CbEsRequerido = False
        Me.txtmatpartida_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatpartida_2.CbTipoTexto = CLPTextBox.TipTexto.Text
        Me.txtmatpartida_2.CbUserValues = Nothing
        Me.txtmatpartida_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_2.ForeColor = System.Drawing.Color.Black
        Me.txtmatpartida_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_2.Location = New System.Drawing.Point(221, 3)
        Me.txtmatpartida_2.MaxLength = 6
        Me.txtmatpartida_2.Name = "txtmatpartida_2"
        Me.txtmatpartida_2.Size = New System.Drawing.Size(63, 20)
        Me.txtmatpartida_2.TabIndex = 1
        Me.txtmatpartida_2.Tag = "2"
        Me.txtmatpartida_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatpartida_1
        '
        Me.txtmatpartida_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_1.CbBuscarEntidad = Nothing
        Me.txtmatpartida_1.CbBuscarPosicion = 0
        Me.txtmatpartida_1.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_1.CbEsRequerido = False
        Me.txtmatpartida_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatpartida_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatpartida_1.CbUserValues = Nothing
        Me.txtmatpartida_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatpartida_1.Location = New System.Drawing.Point(73, 44)
        Me.txtmatpartida_1.Name = "txtmatpartida_1"
        Me.txtmatpartida_1.ReadOnly = True
        Me.txtmatpartida_1.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_1.TabIndex = 12221
        Me.txtmatpartida_1.Tag = "1"
        '
        'txtmatpartida_0
        '
        Me.txtmatpartida_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatpartida_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatpartida_0.CbBuscarEntidad = Nothing
        Me.txtmatpartida_0.CbBuscarPosicion = 0
        Me.txtmatpartida_0.CbDecimals = CType(2, Byte)
        Me.txtmatpartida_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatpartida_0.CbEsRequerido = False
        Me.txtmatpartida_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtmatpartida_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtmatpartida_0.CbUserValues = Nothing
        Me.txtmatpartida_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatpartida_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatpartida_0.ForeColorDisabled = System.Drawing.Color.Red
    End Sub

End Class

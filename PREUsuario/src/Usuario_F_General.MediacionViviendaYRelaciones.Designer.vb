Partial Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: El Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'LabelEx104
        '
        Me.LabelEx104.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx104.TabIndex = 245268
        Me.LabelEx104.Text = "Seguimiento"
        Me.LabelEx104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusumediacionvivienda_5
        '
        Me.cmbusumediacionvivienda_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusumediacionvivienda_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusumediacionvivienda_5.BackColor = System.Drawing.Color.White
        Me.cmbusumediacionvivienda_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusumediacionvivienda_5.CbBuscarEntidad = "tipresultado"
        Me.cmbusumediacionvivienda_5.CbBuscarPosicion = 0
        Me.cmbusumediacionvivienda_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusumediacionvivienda_5.ContextMenuStrip = Me.CMCombo
        Me.cmbusumediacionvivienda_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusumediacionvivienda_5.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.cmbusumediacionvivienda_5.ForeColor = System.Drawing.Color.Black
        Me.cmbusumediacionvivienda_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusumediacionvivienda_5.FormattingEnabled = True
        Me.cmbusumediacionvivienda_5.Location = New System.Drawing.Point(320, 75)
        Me.cmbusumediacionvivienda_5.Name = "cmbusumediacionvivienda_5"
        Me.cmbusumediacionvivienda_5.Size = New System.Drawing.Size(303, 21)
        Me.cmbusumediacionvivienda_5.TabIndex = 3
        Me.cmbusumediacionvivienda_5.Tag = "5"
        '
        'cmbusumediacionvivienda_4
        '
        Me.cmbusumediacionvivienda_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusumediacionvivienda_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusumediacionvivienda_4.BackColor = System.Drawing.Color.White
        Me.cmbusumediacionvivienda_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusumediacionvivienda_4.CbBuscarEntidad = "tipayuda"
        Me.cmbusumediacionvivienda_4.CbBuscarPosicion = 0
        Me.cmbusumediacionvivienda_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusumediacionvivienda_4.ContextMenuStrip = Me.CMCombo
        Me.cmbusumediacionvivienda_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusumediacionvivienda_4.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.cmbusumediacionvivienda_4.ForeColor = System.Drawing.Color.Black
        Me.cmbusumediacionvivienda_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusumediacionvivienda_4.FormattingEnabled = True
        Me.cmbusumediacionvivienda_4.Location = New System.Drawing.Point(11, 75)
        Me.cmbusumediacionvivienda_4.Name = "cmbusumediacionvivienda_4"
        Me.cmbusumediacionvivienda_4.Size = New System.Drawing.Size(303, 21)
        Me.cmbusumediacionvivienda_4.TabIndex = 2
        Me.cmbusumediacionvivienda_4.Tag = "4"
        '
        'cmbusumediacionvivienda_3
        '
        Me.cmbusumediacionvivienda_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusumediacionvivienda_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusumediacionvivienda_3.BackColor = System.Drawing.Color.White
        Me.cmbusumediacionvivienda_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusumediacionvivienda_3.CbBuscarEntidad = "tipmediacion"
        Me.cmbusumediacionvivienda_3.CbBuscarPosicion = 0
        Me.cmbusumediacionvivienda_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusumediacionvivienda_3.ContextMenuStrip = Me.CMCombo
        Me.cmbusumediacionvivienda_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusumediacionvivienda_3.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.cmbusumediacionvivienda_3.ForeColor = System.Drawing.Color.Black
        Me.cmbusumediacionvivienda_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusumediacionvivienda_3.FormattingEnabled = True
        Me.cmbusumediacionvivienda_3.Location = New System.Drawing.Point(320, 32)
        Me.cmbusumediacionvivienda_3.Name = "cmbusumediacionvivienda_3"
        Me.cmbusumediacionvivienda_3.Size = New System.Drawing.Size(303, 21)
        Me.cmbusumediacionvivienda_3.TabIndex = 1
        Me.cmbusumediacionvivienda_3.Tag = "3"
        '
        'cmbusumediacionvivienda_2
        '
        Me.cmbusumediacionvivienda_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusumediacionvivienda_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusumediacionvivienda_2.BackColor = System.Drawing.Color.White
        Me.cmbusumediacionvivienda_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusumediacionvivienda_2.CbBuscarEntidad = "tipinformacion"
        Me.cmbusumediacionvivienda_2.CbBuscarPosicion = 0
        Me.cmbusumediacionvivienda_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusumediacionvivienda_2.ContextMenuStrip = Me.CMCombo
        Me.cmbusumediacionvivienda_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusumediacionvivienda_2.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.cmbusumediacionvivienda_2.ForeColor = System.Drawing.Color.Black
        Me.cmbusumediacionvivienda_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusumediacionvivienda_2.FormattingEnabled = True
        Me.cmbusumediacionvivienda_2.Location = New System.Drawing.Point(11, 32)
        Me.cmbusumediacionvivienda_2.Name = "cmbusumediacionvivienda_2"
        Me.cmbusumediacionvivienda_2.Size = New System.Drawing.Size(303, 21)
        Me.cmbusumediacionvivienda_2.TabIndex = 0
        Me.cmbusumediacionvivienda_2.Tag = "2"
        '
        'LabelEx103
        '
        Me.LabelEx103.AutoSize = True
        Me.LabelEx103.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx103.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx103.Location = New System.Drawing.Point(317, 59)
        Me.LabelEx103.Name = "LabelEx103"
        Me.LabelEx103.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx103.TabIndex = 101047
        Me.LabelEx103.Text = "Resultado"
        Me.LabelEx103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusumediacionvivienda_1
        '
        Me.txtusumediacionvivienda_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusumediacionvivienda_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusumediacionvivienda_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusumediacionvivienda_1.CbBuscarEntidad = Nothing
        Me.txtusumediacionvivienda_1.CbBuscarPosicion = 0
        Me.txtusumediacionvivienda_1.CbDecimals = CType(2, Byte)
        Me.txtusumediacionvivienda_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusumediacionvivienda_1.CbEsRequerido = False
        Me.txtusumediacionvivienda_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusumediacionvivienda_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusumediacionvivienda_1.CbUserValues = Nothing
        Me.txtusumediacionvivienda_1.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusumediacionvivienda_1.ForeColor = System.Drawing.Color.Red
        Me.txtusumediacionvivienda_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusumediacionvivienda_1.Location = New System.Drawing.Point(120, 137)
        Me.txtusumediacionvivienda_1.Name = "txtusumediacionvivienda_1"
        Me.txtusumediacionvivienda_1.ReadOnly = True
        Me.txtusumediacionvivienda_1.Size = New System.Drawing.Size(22, 20)
        Me.txtusumediacionvivienda_1.TabIndex = 101049
        Me.txtusumediacionvivienda_1.Tag = "1"
        '
        'LabelEx95
        '
        Me.LabelEx95.AutoSize = True
        Me.LabelEx95.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx95.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx95.Location = New System.Drawing.Point(317, 16)
        Me.LabelEx95.Name = "LabelEx95"
        Me.LabelEx95.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx95.TabIndex = 101047
        Me.LabelEx95.Text = "Mediación"
        Me.LabelEx95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx96
        '
        Me.LabelEx96.AutoSize = True
        Me.LabelEx96.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx96.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx96.Location = New System.Drawing.Point(11, 60)
        Me.LabelEx96.Name = "LabelEx96"
        Me.LabelEx96.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx96.TabIndex = 101047
        Me.LabelEx96.Text = "Ayuda"
        Me.LabelEx96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusumediacionvivienda_0
        '
        Me.txtusumediacionvivienda_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusumediacionvivienda_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusumediacionvivienda_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusumediacionvivienda_0.CbBuscarEntidad = Nothing
        Me.txtusumediacionvivienda_0.CbBuscarPosicion = 0
        Me.txtusumediacionvivienda_0.CbDecimals = CType(2, Byte)
        Me.txtusumediacionvivienda_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusumediacionvivienda_0.CbEsRequerido = False
        Me.txtusumediacionvivienda_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusumediacionvivienda_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusumediacionvivienda_0.CbUserValues = Nothing
        Me.txtusumediacionvivienda_0.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusumediacionvivienda_0.ForeColor = System.Drawing.Color.Red
        Me.txtusumediacionvivienda_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusumediacionvivienda_0.Location = New System.Drawing.Point(92, 137)
        Me.txtusumediacionvivienda_0.Name = "txtusumediacionvivienda_0"
        Me.txtusumediacionvivienda_0.ReadOnly = True
        Me.txtusumediacionvivienda_0.Size = New System.Drawing.Size(22, 20)
        Me.txtusumediacionvivienda_0.TabIndex = 101048
        Me.txtusumediacionvivienda_0.Tag = "0"
        '
        'LabelEx63
        '
        Me.LabelEx63.AutoSize = True
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(11, 17)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx63.TabIndex = 101047
        Me.LabelEx63.Text = "Información"
        Me.LabelEx63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = Nothing
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(4, 17)
        Me.text_3.MaxLength = 100
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(83, 20)
        Me.text_3.TabIndex = 2121215
        Me.text_3.Tag = "3"
        Me.text_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(4, 40)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(54, 13)
        Me.LabelEx60.TabIndex = 104
        Me.LabelEx60.Text = "1ª Visita"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = Nothing
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(210, 54)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(56, 20)
        Me.text_4.TabIndex = 2121214
        Me.text_4.Tag = "4"
        Me.text_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = Nothing
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(4, 54)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(100, 20)
        Me.text_5.TabIndex = 2121215
        Me.text_5.Tag = "5"
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(106, 40)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx57.TabIndex = 104
        Me.LabelEx57.Text = "Últ. Visita"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = Nothing
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(107, 54)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(100, 20)
        Me.text_6.TabIndex = 2121215
        Me.text_6.Tag = "6"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.BtnUsuario)
        Me.UiTabPage4.Controls.Add(Me.txtusurelausuario_4)
        Me.UiTabPage4.Controls.Add(Me.txtusurelausuario_3)
        Me.UiTabPage4.Controls.Add(Me.cmbusurelausuario_2)
        Me.UiTabPage4.Controls.Add(Me.txtusurelausuario_1)
        Me.UiTabPage4.Controls.Add(Me.txtusurelausuario_0)
        Me.UiTabPage4.Controls.Add(Me.LabelEx70)
        Me.UiTabPage4.Controls.Add(Me.LabelEx58)
        Me.UiTabPage4.Key = "usurelausuario"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(970, 457)
        Me.UiTabPage4.TabIndex = 25
        Me.UiTabPage4.Tag = "400"
        Me.UiTabPage4.Text = "Relacion Usuarios"
        '
        'txtusurelausuario_4
        '
        Me.txtusurelausuario_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusurelausuario_4.CbBuscarEntidad = "usuario"
        Me.txtusurelausuario_4.CbBuscarPosicion = 1
        Me.txtusurelausuario_4.CbDecimals = CType(2, Byte)
        Me.txtusurelausuario_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusurelausuario_4.CbEsRequerido = False
        Me.txtusurelausuario_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusurelausuario_4.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusurelausuario_4.CbUserValues = Nothing
        Me.txtusurelausuario_4.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusurelausuario_4.ForeColor = System.Drawing.Color.Red
        Me.txtusurelausuario_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusurelausuario_4.Location = New System.Drawing.Point(180, 38)
        Me.txtusurelausuario_4.Name = "txtusurelausuario_4"
        Me.txtusurelausuario_4.ReadOnly = True
        Me.txtusurelausuario_4.Size = New System.Drawing.Size(368, 20)
        Me.txtusurelausuario_4.TabIndex = 123132114
        Me.txtusurelausuario_4.Tag = "4"
        '
        'txtusurelausuario_3
        '
        Me.txtusurelausuario_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusurelausuario_3.CbBuscarEntidad = "usuario"
        Me.txtusurelausuario_3.CbBuscarPosicion = 0
        Me.txtusurelausuario_3.CbDecimals = CType(2, Byte)
        Me.txtusurelausuario_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusurelausuario_3.CbEsRequerido = False
        Me.txtusurelausuario_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusurelausuario_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusurelausuario_3.CbUserValues = Nothing
        Me.txtusurelausuario_3.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusurelausuario_3.ForeColor = System.Drawing.Color.Red
        Me.txtusurelausuario_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusurelausuario_3.Location = New System.Drawing.Point(180, 38)
        Me.txtusurelausuario_3.Name = "txtusurelausuario_3"
        Me.txtusurelausuario_3.ReadOnly = True
        Me.txtusurelausuario_3.Size = New System.Drawing.Size(100, 20)
        Me.txtusurelausuario_3.TabIndex = 123132114
        Me.txtusurelausuario_3.Tag = "3"
        '
        'cmbusurelausuario_2
        '
        Me.cmbusurelausuario_2.BackColor = System.Drawing.Color.White
        Me.cmbusurelausuario_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusurelausuario_2.CbBuscarEntidad = "tipparentesco"
        Me.cmbusurelausuario_2.CbBuscarPosicion = 0
        Me.cmbusurelausuario_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusurelausuario_2.ContextMenuStrip = Me.CMCombo
        Me.cmbusurelausuario_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusurelausuario_2.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.cmbusurelausuario_2.ForeColor = System.Drawing.Color.Black
        Me.cmbusurelausuario_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusurelausuario_2.FormattingEnabled = True
        Me.cmbusurelausuario_2.Location = New System.Drawing.Point(24, 38)
        Me.cmbusurelausuario_2.Name = "cmbusurelausuario_2"
        Me.cmbusurelausuario_2.Size = New System.Drawing.Size(121, 21)
        Me.cmbusurelausuario_2.TabIndex = 0
        Me.cmbusurelausuario_2.Tag = "2"
        '
        'txtusurelausuario_1
        '
        Me.txtusurelausuario_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusurelausuario_1.CbBuscarEntidad = Nothing
        Me.txtusurelausuario_1.CbBuscarPosicion = 0
        Me.txtusurelausuario_1.CbDecimals = CType(2, Byte)
        Me.txtusurelausuario_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusurelausuario_1.CbEsRequerido = False
        Me.txtusurelausuario_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusurelausuario_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusurelausuario_1.CbUserValues = Nothing
        Me.txtusurelausuario_1.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusurelausuario_1.ForeColor = System.Drawing.Color.Red
        Me.txtusurelausuario_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusurelausuario_1.Location = New System.Drawing.Point(75, 39)
        Me.txtusurelausuario_1.Name = "txtusurelausuario_1"
        Me.txtusurelausuario_1.ReadOnly = True
        Me.txtusurelausuario_1.Size = New System.Drawing.Size(19, 20)
        Me.txtusurelausuario_1.TabIndex = 32323
        Me.txtusurelausuario_1.Tag = "1"
        '
        'txtusurelausuario_0
        '
        Me.txtusurelausuario_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusurelausuario_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusurelausuario_0.CbBuscarEntidad = Nothing
        Me.txtusurelausuario_0.CbBuscarPosicion = 0
        Me.txtusurelausuario_0.CbDecimals = CType(2, Byte)
        Me.txtusurelausuario_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusurelausuario_0.CbEsRequerido = False
        Me.txtusurelausuario_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusurelausuario_0.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusurelausuario_0.CbUserValues = Nothing
        Me.txtusurelausuario_0.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusurelausuario_0.ForeColor = System.Drawing.Color.Red
        Me.txtusurelausuario_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusurelausuario_0.Location = New System.Drawing.Point(53, 39)
        Me.txtusurelausuario_0.Name = "txtusurelausuario_0"
        Me.txtusurelausuario_0.ReadOnly = True
        Me.txtusurelausuario_0.Size = New System.Drawing.Size(19, 20)
        Me.txtusurelausuario_0.TabIndex = 123132113
        Me.txtusurelausuario_0.Tag = "0"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(177, 22)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(122, 13)
        Me.LabelEx70.TabIndex = 101
        Me.LabelEx70.Text = "Usuario Relacionado"
        Me.LabelEx70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(22, 22)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx58.TabIndex = 101
        Me.LabelEx58.Text = "Parentesco"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(4, 2)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx59.TabIndex = 102
        Me.LabelEx59.Text = "Nº Expediente"
        '
        'UiTabPage13
        '
        Me.UiTabPage13.Controls.Add(Me.chkusuvivienda_13)
        Me.UiTabPage13.Controls.Add(Me.chkusuvivienda_12)
        Me.UiTabPage13.Controls.Add(Me.LabelEx112)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_11)
        Me.UiTabPage13.Controls.Add(Me.LabelEx111)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_10)
        Me.UiTabPage13.Controls.Add(Me.LabelEx110)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_9)
        Me.UiTabPage13.Controls.Add(Me.LabelEx109)
        Me.UiTabPage13.Controls.Add(Me.cmbusuvivienda_8)
        Me.UiTabPage13.Controls.Add(Me.LabelEx108)
        Me.UiTabPage13.Controls.Add(Me.chkusuvivienda_3)
        Me.UiTabPage13.Controls.Add(Me.chkusuvivienda_6)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_7)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_4)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_5)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_2)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_1)
        Me.UiTabPage13.Controls.Add(Me.txtusuvivienda_0)
        Me.UiTabPage13.Controls.Add(Me.LabelEx89)
        Me.UiTabPage13.Controls.Add(Me.LabelEx107)
        Me.UiTabPage13.Controls.Add(Me.LabelEx106)
        Me.UiTabPage13.Controls.Add(Me.LabelEx93)
        Me.UiTabPage13.Controls.Add(Me.LabelEx91)
        Me.UiTabPage13.Controls.Add(Me.LabelEx88)
        Me.UiTabPage13.Controls.Add(Me.ShapeContainer5)
        Me.UiTabPage13.Key = "usuvivienda"
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(970, 457)
        Me.UiTabPage13.TabIndex = 26
        Me.UiTabPage13.Tag = "200"
        Me.UiTabPage13.Text = "Vivienda"
        '
        'chkusuvivienda_13
        '
        Me.chkusuvivienda_13.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.chkusuvivienda_13.Location = New System.Drawing.Point(709, 12)
        Me.chkusuvivienda_13.Name = "chkusuvivienda_13"
        Me.chkusuvivienda_13.Size = New System.Drawing.Size(104, 23)
        Me.chkusuvivienda_13.TabIndex = 5
        Me.chkusuvivienda_13.Tag = "13"
        Me.chkusuvivienda_13.Text = "Activo"
        Me.chkusuvivienda_13.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkusuvivienda_12
        '
        Me.chkusuvivienda_12.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.chkusuvivienda_12.Location = New System.Drawing.Point(566, 12)
        Me.chkusuvivienda_12.Name = "chkusuvivienda_12"
        Me.chkusuvivienda_12.Size = New System.Drawing.Size(140, 23)
        Me.chkusuvivienda_12.TabIndex = 4
        Me.chkusuvivienda_12.Tag = "12"
        Me.chkusuvivienda_12.Text = "Agencia Inmobilaria"
        Me.chkusuvivienda_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx112
        '
        Me.LabelEx112.AutoSize = True
        Me.LabelEx112.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx112.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx112.Location = New System.Drawing.Point(9, 63)
        Me.LabelEx112.Name = "LabelEx112"
        Me.LabelEx112.Size = New System.Drawing.Size(121, 13)
        Me.LabelEx112.TabIndex = 104
        Me.LabelEx112.Text = "Motivo de Búsqueda"
        Me.LabelEx112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuvivienda_11
        '
        Me.txtusuvivienda_11.BackColor = System.Drawing.Color.White
        Me.txtusuvivienda_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_11.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_11.CbBuscarPosicion = 0
        Me.txtusuvivienda_11.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_11.CbEsRequerido = False
        Me.txtusuvivienda_11.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuvivienda_11.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusuvivienda_11.CbUserValues = Nothing
        Me.txtusuvivienda_11.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_11.ForeColor = System.Drawing.Color.Black
        Me.txtusuvivienda_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_11.Location = New System.Drawing.Point(9, 79)
        Me.txtusuvivienda_11.Multiline = True
        Me.txtusuvivienda_11.Name = "txtusuvivienda_11"
        Me.txtusuvivienda_11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuvivienda_11.Size = New System.Drawing.Size(800, 50)
        Me.txtusuvivienda_11.TabIndex = 3
        Me.txtusuvivienda_11.Tag = "11"
        '
        'LabelEx111
        '
        Me.LabelEx111.AutoSize = True
        Me.LabelEx111.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx111.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx111.Location = New System.Drawing.Point(304, 20)
        Me.LabelEx111.Name = "LabelEx111"
        Me.LabelEx111.Size = New System.Drawing.Size(110, 13)
        Me.LabelEx111.TabIndex = 104
        Me.LabelEx111.Text = "Cant. Puede Pagar"
        Me.LabelEx111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuvivienda_10
        '
        Me.txtusuvivienda_10.BackColor = System.Drawing.Color.White
        Me.txtusuvivienda_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_10.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_10.CbBuscarPosicion = 0
        Me.txtusuvivienda_10.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_10.CbEsRequerido = False
        Me.txtusuvivienda_10.CbFormat = CLPTextBox.tbFormats.Formato7
        Me.txtusuvivienda_10.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuvivienda_10.CbUserValues = Nothing
        Me.txtusuvivienda_10.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_10.ForeColor = System.Drawing.Color.Black
        Me.txtusuvivienda_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_10.Location = New System.Drawing.Point(307, 36)
        Me.txtusuvivienda_10.Name = "txtusuvivienda_10"
        Me.txtusuvivienda_10.Size = New System.Drawing.Size(110, 20)
        Me.txtusuvivienda_10.TabIndex = 2
        Me.txtusuvivienda_10.Tag = "10"
        Me.txtusuvivienda_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx110
        '
        Me.LabelEx110.AutoSize = True
        Me.LabelEx110.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx110.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx110.Location = New System.Drawing.Point(185, 20)
        Me.LabelEx110.Name = "LabelEx110"
        Me.LabelEx110.Size = New System.Drawing.Size(118, 13)
        Me.LabelEx110.TabIndex = 104
        Me.LabelEx110.Text = "Ingresos Familiares"
        Me.LabelEx110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuvivienda_9
        '
        Me.txtusuvivienda_9.BackColor = System.Drawing.Color.White
        Me.txtusuvivienda_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_9.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_9.CbBuscarPosicion = 0
        Me.txtusuvivienda_9.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_9.CbEsRequerido = False
        Me.txtusuvivienda_9.CbFormat = CLPTextBox.tbFormats.Formato7
        Me.txtusuvivienda_9.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuvivienda_9.CbUserValues = Nothing
        Me.txtusuvivienda_9.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_9.ForeColor = System.Drawing.Color.Black
        Me.txtusuvivienda_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_9.Location = New System.Drawing.Point(188, 36)
        Me.txtusuvivienda_9.Name = "txtusuvivienda_9"
        Me.txtusuvivienda_9.Size = New System.Drawing.Size(110, 20)
        Me.txtusuvivienda_9.TabIndex = 1
        Me.txtusuvivienda_9.Tag = "9"
        Me.txtusuvivienda_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx109
        '
        Me.LabelEx109.AutoSize = True
        Me.LabelEx109.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx109.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx109.Location = New System.Drawing.Point(9, 20)
        Me.LabelEx109.Name = "LabelEx109"
        Me.LabelEx109.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx109.TabIndex = 104
        Me.LabelEx109.Text = "Zona Vivienda"
        Me.LabelEx109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuvivienda_8
        '
        Me.cmbusuvivienda_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuvivienda_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuvivienda_8.BackColor = System.Drawing.Color.White
        Me.cmbusuvivienda_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuvivienda_8.CbBuscarEntidad = "tipzonavivienda"
        Me.cmbusuvivienda_8.CbBuscarPosicion = 0
        Me.cmbusuvivienda_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuvivienda_8.ContextMenuStrip = Me.CMCombo
        Me.cmbusuvivienda_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuvivienda_8.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.cmbusuvivienda_8.ForeColor = System.Drawing.Color.Black
        Me.cmbusuvivienda_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuvivienda_8.FormattingEnabled = True
        Me.cmbusuvivienda_8.Location = New System.Drawing.Point(9, 36)
        Me.cmbusuvivienda_8.Name = "cmbusuvivienda_8"
        Me.cmbusuvivienda_8.Size = New System.Drawing.Size(166, 21)
        Me.cmbusuvivienda_8.TabIndex = 0
        Me.cmbusuvivienda_8.Tag = "8"
        '
        'LabelEx108
        '
        Me.LabelEx108.AutoSize = True
        Me.LabelEx108.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx108.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.LabelEx108.Location = New System.Drawing.Point(12, 161)
        Me.LabelEx108.Name = "LabelEx108"
        Me.LabelEx108.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx108.TabIndex = 104
        Me.LabelEx108.Text = "Actual"
        Me.LabelEx108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkusuvivienda_3
        '
        Me.chkusuvivienda_3.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.chkusuvivienda_3.Location = New System.Drawing.Point(31, 200)
        Me.chkusuvivienda_3.Name = "chkusuvivienda_3"
        Me.chkusuvivienda_3.Size = New System.Drawing.Size(104, 23)
        Me.chkusuvivienda_3.TabIndex = 6
        Me.chkusuvivienda_3.Tag = "3"
        Me.chkusuvivienda_3.Text = "Amueblado"
        Me.chkusuvivienda_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkusuvivienda_6
        '
        Me.chkusuvivienda_6.Font = New System.Drawing.Font("Tahoma", 8!, System.Drawing.FontStyle.Bold)
        Me.chkusuvivienda_6.Location = New System.Drawing.Point(31, 274)
        Me.chkusuvivienda_6.Name = "chkusuvivienda_6"
        Me.chkusuvivienda_6.Size = New System.Drawing.Size(104, 23)
        Me.chkusuvivienda_6.TabIndex = 9
        Me.chkusuvivienda_6.Tag = "6"
        Me.chkusuvivienda_6.Text = "Amueblado"
        Me.chkusuvivienda_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtusuvivienda_7
        '
        Me.txtusuvivienda_7.BackColor = System.Drawing.Color.White
        Me.txtusuvivienda_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_7.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_7.CbBuscarPosicion = 0
        Me.txtusuvivienda_7.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_7.CbEsRequerido = False
        Me.txtusuvivienda_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtusuvivienda_7.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuvivienda_7.CbUserValues = Nothing
    End Sub

End Class

Partial Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Usuario_F_General))
        Me.cmbusuanexo_9.Tag = "9"
        '
        'cmbusuanexo_8
        '
        Me.cmbusuanexo_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_8.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_8.CbBuscarEntidad = "tipnacionalidad"
        Me.cmbusuanexo_8.CbBuscarPosicion = 0
        Me.cmbusuanexo_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbusuanexo_8.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_8.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_8.FormattingEnabled = True
        Me.cmbusuanexo_8.Location = New System.Drawing.Point(621, 71)
        Me.cmbusuanexo_8.Name = "cmbusuanexo_8"
        Me.cmbusuanexo_8.Size = New System.Drawing.Size(128, 21)
        Me.cmbusuanexo_8.TabIndex = 18
        Me.cmbusuanexo_8.Tag = "8"
        '
        'cmbusuanexo_7
        '
        Me.cmbusuanexo_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_7.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_7.CbBuscarEntidad = "tippais"
        Me.cmbusuanexo_7.CbBuscarPosicion = 0
        Me.cmbusuanexo_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbusuanexo_7.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_7.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_7.FormattingEnabled = True
        Me.cmbusuanexo_7.Location = New System.Drawing.Point(621, 46)
        Me.cmbusuanexo_7.Name = "cmbusuanexo_7"
        Me.cmbusuanexo_7.Size = New System.Drawing.Size(128, 21)
        Me.cmbusuanexo_7.TabIndex = 17
        Me.cmbusuanexo_7.Tag = "7"
        '
        'txtusuanexo_6
        '
        Me.txtusuanexo_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_6.CbBuscarEntidad = Nothing
        Me.txtusuanexo_6.CbBuscarPosicion = 0
        Me.txtusuanexo_6.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_6.CbEsRequerido = False
        Me.txtusuanexo_6.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusuanexo_6.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuanexo_6.CbUserValues = Nothing
        Me.txtusuanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_6.ForeColor = System.Drawing.Color.Red
        Me.txtusuanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_6.Location = New System.Drawing.Point(115, 33)
        Me.txtusuanexo_6.Name = "txtusuanexo_6"
        Me.txtusuanexo_6.ReadOnly = True
        Me.txtusuanexo_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtusuanexo_6.Size = New System.Drawing.Size(34, 20)
        Me.txtusuanexo_6.TabIndex = 1
        Me.txtusuanexo_6.Tag = "6"
        '
        'txtusuanexo_5
        '
        Me.txtusuanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuanexo_5.Location = New System.Drawing.Point(9, 33)
        Me.txtusuanexo_5.Name = "txtusuanexo_5"
        Me.txtusuanexo_5.Size = New System.Drawing.Size(97, 20)
        Me.txtusuanexo_5.TabIndex = 0
        Me.txtusuanexo_5.Tag = "5"
        '
        'cmbusuanexo_4
        '
        Me.cmbusuanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbusuanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuanexo_4.CbBuscarEntidad = "tipsexo"
        Me.cmbusuanexo_4.CbBuscarPosicion = 0
        Me.cmbusuanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbusuanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbusuanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbusuanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuanexo_4.FormattingEnabled = True
        Me.cmbusuanexo_4.Location = New System.Drawing.Point(384, 73)
        Me.cmbusuanexo_4.Name = "cmbusuanexo_4"
        Me.cmbusuanexo_4.Size = New System.Drawing.Size(115, 21)
        Me.cmbusuanexo_4.TabIndex = 6
        Me.cmbusuanexo_4.Tag = "4"
        '
        'txtusuanexo_3
        '
        Me.txtusuanexo_3.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_3.CbBuscarEntidad = Nothing
        Me.txtusuanexo_3.CbBuscarPosicion = 0
        Me.txtusuanexo_3.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_3.CbEsRequerido = False
        Me.txtusuanexo_3.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusuanexo_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusuanexo_3.CbUserValues = Nothing
        Me.txtusuanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_3.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_3.Location = New System.Drawing.Point(319, 33)
        Me.txtusuanexo_3.MaxLength = 30
        Me.txtusuanexo_3.Name = "txtusuanexo_3"
        Me.txtusuanexo_3.Size = New System.Drawing.Size(158, 20)
        Me.txtusuanexo_3.TabIndex = 3
        Me.txtusuanexo_3.Tag = "3"
        '
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(391, 108)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(111, 13)
        Me.LabelEx65.TabIndex = 104
        Me.LabelEx65.Text = "Miembros Familiar"
        Me.LabelEx65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuanexo_2
        '
        Me.txtusuanexo_2.BackColor = System.Drawing.Color.White
        Me.txtusuanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_2.CbBuscarEntidad = Nothing
        Me.txtusuanexo_2.CbBuscarPosicion = 0
        Me.txtusuanexo_2.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_2.CbEsRequerido = False
        Me.txtusuanexo_2.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusuanexo_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusuanexo_2.CbUserValues = Nothing
        Me.txtusuanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_2.ForeColor = System.Drawing.Color.Black
        Me.txtusuanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_2.Location = New System.Drawing.Point(155, 33)
        Me.txtusuanexo_2.MaxLength = 30
        Me.txtusuanexo_2.Name = "txtusuanexo_2"
        Me.txtusuanexo_2.Size = New System.Drawing.Size(158, 20)
        Me.txtusuanexo_2.TabIndex = 2
        Me.txtusuanexo_2.Tag = "2"
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(314, 109)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(53, 13)
        Me.LabelEx54.TabIndex = 104
        Me.LabelEx54.Text = "Nº Niños"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuanexo_1
        '
        Me.txtusuanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_1.CbBuscarEntidad = Nothing
        Me.txtusuanexo_1.CbBuscarPosicion = 0
        Me.txtusuanexo_1.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_1.CbEsRequerido = False
        Me.txtusuanexo_1.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusuanexo_1.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuanexo_1.CbUserValues = Nothing
        Me.txtusuanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_1.Location = New System.Drawing.Point(231, 33)
        Me.txtusuanexo_1.Name = "txtusuanexo_1"
        Me.txtusuanexo_1.ReadOnly = True
        Me.txtusuanexo_1.Size = New System.Drawing.Size(34, 20)
        Me.txtusuanexo_1.TabIndex = 0
        Me.txtusuanexo_1.Tag = "1"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(240, 108)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx53.TabIndex = 104
        Me.LabelEx53.Text = "Nº Adultos"
        Me.LabelEx53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(514, 198)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(104, 13)
        Me.LabelEx51.TabIndex = 104
        Me.LabelEx51.Text = "Situación Laboral"
        Me.LabelEx51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(115, 17)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx18.TabIndex = 104
        Me.LabelEx18.Text = "Edad"
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(536, 173)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx50.TabIndex = 104
        Me.LabelEx50.Text = "Estatus Legal"
        Me.LabelEx50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(6, 17)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx6.TabIndex = 104
        Me.LabelEx6.Text = "Fecha Nacimiento"
        Me.LabelEx6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(540, 148)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx48.TabIndex = 104
        Me.LabelEx48.Text = "Nivel Estudio"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(547, 98)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx35.TabIndex = 104
        Me.LabelEx35.Text = "Estado Civil"
        Me.LabelEx35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(565, 123)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(53, 13)
        Me.LabelEx47.TabIndex = 104
        Me.LabelEx47.Text = "Permiso"
        Me.LabelEx47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(110, 59)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(136, 13)
        Me.LabelEx45.TabIndex = 104
        Me.LabelEx45.Text = "Tiempo Aprox. Llegada"
        Me.LabelEx45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(7, 60)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx40.TabIndex = 104
        Me.LabelEx40.Text = "Fecha Llegada"
        Me.LabelEx40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(540, 75)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx28.TabIndex = 104
        Me.LabelEx28.Text = "Nacionalidad"
        Me.LabelEx28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(588, 51)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(30, 13)
        Me.LabelEx27.TabIndex = 104
        Me.LabelEx27.Text = "Pais"
        Me.LabelEx27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(383, 57)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx5.TabIndex = 104
        Me.LabelEx5.Text = "Sexo"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(321, 17)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(25, 13)
        Me.LabelEx4.TabIndex = 104
        Me.LabelEx4.Text = "NIE"
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuanexo_0
        '
        Me.txtusuanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuanexo_0.CbBuscarEntidad = Nothing
        Me.txtusuanexo_0.CbBuscarPosicion = 0
        Me.txtusuanexo_0.CbDecimals = CType(2, Byte)
        Me.txtusuanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuanexo_0.CbEsRequerido = False
        Me.txtusuanexo_0.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusuanexo_0.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuanexo_0.CbUserValues = Nothing
        Me.txtusuanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuanexo_0.Location = New System.Drawing.Point(188, 33)
        Me.txtusuanexo_0.Name = "txtusuanexo_0"
        Me.txtusuanexo_0.ReadOnly = True
        Me.txtusuanexo_0.Size = New System.Drawing.Size(34, 20)
        Me.txtusuanexo_0.TabIndex = 0
        Me.txtusuanexo_0.Tag = "0"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(155, 17)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx2.TabIndex = 104
        Me.LabelEx2.Text = "Nº Pasaporte"
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1022, 455)
        Me.ShapeContainer1.TabIndex = 119
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(512, 36)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(241, 266)
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.Transparent
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.Location = New System.Drawing.Point(275, 52)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(68, 23)
        Me.text_7.TabIndex = 3
        Me.text_7.Tag = "7"
        Me.text_7.Text = "Sanción"
        Me.text_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'CMTHerramientaBuscar
        '
        Me.CMTHerramientaBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMTHerramientaBuscar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMTNuevo})
        Me.CMTHerramientaBuscar.Name = "CMTHerramientaBuscar"
        Me.CMTHerramientaBuscar.Size = New System.Drawing.Size(164, 26)
        '
        'CMTNuevo
        '
        Me.CMTNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMTNuevo.Image = CType(resources.GetObject("CMTNuevo.Image"), System.Drawing.Image)
        Me.CMTNuevo.Name = "CMTNuevo"
        Me.CMTNuevo.Size = New System.Drawing.Size(163, 22)
        Me.CMTNuevo.Text = "Configurar Lista"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.cmbusudomicilio_6)
        Me.UiTabPage2.Controls.Add(Me.txtusudomicilio_2)
        Me.UiTabPage2.Controls.Add(Me.cmbusudomicilio_4)
        Me.UiTabPage2.Controls.Add(Me.txtusudomicilio_5)
        Me.UiTabPage2.Controls.Add(Me.txtusudomicilio_3)
        Me.UiTabPage2.Controls.Add(Me.txtusudomicilio_1)
        Me.UiTabPage2.Controls.Add(Me.LabelEx11)
        Me.UiTabPage2.Controls.Add(Me.LabelEx7)
        Me.UiTabPage2.Controls.Add(Me.LabelEx8)
        Me.UiTabPage2.Controls.Add(Me.LabelEx9)
        Me.UiTabPage2.Controls.Add(Me.txtusudomicilio_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx10)
        Me.UiTabPage2.Key = "usudomicilio"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "390"
        Me.UiTabPage2.Text = "Domicilio"
        '
        'cmbusudomicilio_6
        '
        Me.cmbusudomicilio_6.BackColor = System.Drawing.Color.White
        Me.cmbusudomicilio_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusudomicilio_6.CbBuscarEntidad = "tipdomicilio"
        Me.cmbusudomicilio_6.CbBuscarPosicion = 0
        Me.cmbusudomicilio_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbusudomicilio_6.ContextMenuStrip = Me.CMCombo
        Me.cmbusudomicilio_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusudomicilio_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusudomicilio_6.ForeColor = System.Drawing.Color.Black
        Me.cmbusudomicilio_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusudomicilio_6.FormattingEnabled = True
        Me.cmbusudomicilio_6.Location = New System.Drawing.Point(65, 2)
        Me.cmbusudomicilio_6.Name = "cmbusudomicilio_6"
        Me.cmbusudomicilio_6.Size = New System.Drawing.Size(167, 21)
        Me.cmbusudomicilio_6.TabIndex = 0
        Me.cmbusudomicilio_6.Tag = "6"
        '
        'txtusudomicilio_2
        '
        Me.txtusudomicilio_2.BackColor = System.Drawing.Color.White
        Me.txtusudomicilio_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusudomicilio_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusudomicilio_2.CbBuscarEntidad = Nothing
        Me.txtusudomicilio_2.CbBuscarPosicion = 0
        Me.txtusudomicilio_2.CbDecimals = CType(2, Byte)
        Me.txtusudomicilio_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusudomicilio_2.CbEsRequerido = False
        Me.txtusudomicilio_2.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusudomicilio_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusudomicilio_2.CbUserValues = Nothing
        Me.txtusudomicilio_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusudomicilio_2.ForeColor = System.Drawing.Color.Black
        Me.txtusudomicilio_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusudomicilio_2.Location = New System.Drawing.Point(24, 42)
        Me.txtusudomicilio_2.MaxLength = 200
        Me.txtusudomicilio_2.Name = "txtusudomicilio_2"
        Me.txtusudomicilio_2.Size = New System.Drawing.Size(594, 20)
        Me.txtusudomicilio_2.TabIndex = 1
        Me.txtusudomicilio_2.Tag = "2"
        '
        'cmbusudomicilio_4
        '
        Me.cmbusudomicilio_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusudomicilio_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusudomicilio_4.BackColor = System.Drawing.Color.White
        Me.cmbusudomicilio_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusudomicilio_4.CbBuscarEntidad = "tipprovincia"
        Me.cmbusudomicilio_4.CbBuscarPosicion = 0
        Me.cmbusudomicilio_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbusudomicilio_4.ContextMenuStrip = Me.CMCombo
        Me.cmbusudomicilio_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusudomicilio_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusudomicilio_4.ForeColor = System.Drawing.Color.Black
        Me.cmbusudomicilio_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusudomicilio_4.FormattingEnabled = True
        Me.cmbusudomicilio_4.Location = New System.Drawing.Point(362, 81)
        Me.cmbusudomicilio_4.Name = "cmbusudomicilio_4"
        Me.cmbusudomicilio_4.Size = New System.Drawing.Size(148, 21)
        Me.cmbusudomicilio_4.TabIndex = 3
        Me.cmbusudomicilio_4.Tag = "4"
        '
        'txtusudomicilio_5
        '
        Me.txtusudomicilio_5.BackColor = System.Drawing.Color.White
        Me.txtusudomicilio_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusudomicilio_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusudomicilio_5.CbBuscarEntidad = Nothing
        Me.txtusudomicilio_5.CbBuscarPosicion = 0
        Me.txtusudomicilio_5.CbDecimals = CType(2, Byte)
        Me.txtusudomicilio_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusudomicilio_5.CbEsRequerido = False
        Me.txtusudomicilio_5.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.txtusudomicilio_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusudomicilio_5.CbUserValues = Nothing
        Me.txtusudomicilio_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusudomicilio_5.ForeColor = System.Drawing.Color.Black
        Me.txtusudomicilio_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusudomicilio_5.Location = New System.Drawing.Point(516, 82)
        Me.txtusudomicilio_5.MaxLength = 5
        Me.txtusudomicilio_5.Name = "txtusudomicilio_5"
        Me.txtusudomicilio_5.Size = New System.Drawing.Size(100, 20)
        Me.txtusudomicilio_5.TabIndex = 4
        Me.txtusudomicilio_5.Tag = "5"
        Me.txtusudomicilio_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusudomicilio_3
        '
        Me.txtusudomicilio_3.BackColor = System.Drawing.Color.White
        Me.txtusudomicilio_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusudomicilio_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusudomicilio_3.CbBuscarEntidad = Nothing
        Me.txtusudomicilio_3.CbBuscarPosicion = 0
        Me.txtusudomicilio_3.CbDecimals = CType(2, Byte)
        Me.txtusudomicilio_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusudomicilio_3.CbEsRequerido = False
        Me.txtusudomicilio_3.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusudomicilio_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusudomicilio_3.CbUserValues = Nothing
        Me.txtusudomicilio_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusudomicilio_3.ForeColor = System.Drawing.Color.Black
        Me.txtusudomicilio_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusudomicilio_3.Location = New System.Drawing.Point(24, 82)
        Me.txtusudomicilio_3.MaxLength = 200
        Me.txtusudomicilio_3.Name = "txtusudomicilio_3"
        Me.txtusudomicilio_3.Size = New System.Drawing.Size(335, 20)
        Me.txtusudomicilio_3.TabIndex = 2
        Me.txtusudomicilio_3.Tag = "3"
        '
        'txtusudomicilio_1
        '
        Me.txtusudomicilio_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusudomicilio_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusudomicilio_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusudomicilio_1.CbBuscarEntidad = Nothing
        Me.txtusudomicilio_1.CbBuscarPosicion = 0
        Me.txtusudomicilio_1.CbDecimals = CType(2, Byte)
        Me.txtusudomicilio_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusudomicilio_1.CbEsRequerido = False
        Me.txtusudomicilio_1.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusudomicilio_1.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusudomicilio_1.CbUserValues = Nothing
        Me.txtusudomicilio_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusudomicilio_1.ForeColor = System.Drawing.Color.Red
        Me.txtusudomicilio_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusudomicilio_1.Location = New System.Drawing.Point(41, 42)
        Me.txtusudomicilio_1.Name = "txtusudomicilio_1"
        Me.txtusudomicilio_1.ReadOnly = True
        Me.txtusudomicilio_1.Size = New System.Drawing.Size(39, 20)
        Me.txtusudomicilio_1.TabIndex = 109
        Me.txtusudomicilio_1.Tag = "1"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(4, 6)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx11.TabIndex = 108
        Me.LabelEx11.Text = "Domicilio"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(359, 64)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx7.TabIndex = 108
        Me.LabelEx7.Text = "Provincia"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(21, 65)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx8.TabIndex = 107
        Me.LabelEx8.Text = "Población"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(21, 26)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx9.TabIndex = 106
        Me.LabelEx9.Text = "Dirección"
        '
        'txtusudomicilio_0
        '
        Me.txtusudomicilio_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusudomicilio_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusudomicilio_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusudomicilio_0.CbBuscarEntidad = Nothing
        Me.txtusudomicilio_0.CbBuscarPosicion = 0
        Me.txtusudomicilio_0.CbDecimals = CType(2, Byte)
        Me.txtusudomicilio_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusudomicilio_0.CbEsRequerido = False
        Me.txtusudomicilio_0.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusudomicilio_0.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusudomicilio_0.CbUserValues = Nothing
        Me.txtusudomicilio_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusudomicilio_0.ForeColor = System.Drawing.Color.Red
        Me.txtusudomicilio_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusudomicilio_0.Location = New System.Drawing.Point(171, 42)
        Me.txtusudomicilio_0.Name = "txtusudomicilio_0"
        Me.txtusudomicilio_0.ReadOnly = True
        Me.txtusudomicilio_0.Size = New System.Drawing.Size(17, 20)
        Me.txtusudomicilio_0.TabIndex = 105
        Me.txtusudomicilio_0.Tag = "0"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(513, 66)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx10.TabIndex = 104
        Me.LabelEx10.Text = "CP"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.cmbusucontacto_2)
        Me.UiTabPage3.Controls.Add(Me.txtusucontacto_4)
        Me.UiTabPage3.Controls.Add(Me.LabelEx19)
        Me.UiTabPage3.Controls.Add(Me.txtusucontacto_3)
        Me.UiTabPage3.Controls.Add(Me.txtusucontacto_0)
        Me.UiTabPage3.Controls.Add(Me.lblEnlazar)
        Me.UiTabPage3.Controls.Add(Me.LabelEx13)
        Me.UiTabPage3.Controls.Add(Me.txtusucontacto_1)
        Me.UiTabPage3.Key = "usucontacto"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "370"
        Me.UiTabPage3.Text = "Contactos"
        '
        'cmbusucontacto_2
        '
        Me.cmbusucontacto_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusucontacto_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusucontacto_2.BackColor = System.Drawing.Color.White
        Me.cmbusucontacto_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusucontacto_2.CbBuscarEntidad = "tipcontacto"
        Me.cmbusucontacto_2.CbBuscarPosicion = 0
        Me.cmbusucontacto_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Text
        Me.cmbusucontacto_2.ContextMenuStrip = Me.CMCombo
        Me.cmbusucontacto_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusucontacto_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusucontacto_2.ForeColor = System.Drawing.Color.Black
        Me.cmbusucontacto_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusucontacto_2.FormattingEnabled = True
        Me.cmbusucontacto_2.Location = New System.Drawing.Point(6, 17)
        Me.cmbusucontacto_2.Name = "cmbusucontacto_2"
        Me.cmbusucontacto_2.Size = New System.Drawing.Size(166, 21)
        Me.cmbusucontacto_2.TabIndex = 0
        Me.cmbusucontacto_2.Tag = "2"
        '
        'txtusucontacto_4
        '
        Me.txtusucontacto_4.BackColor = System.Drawing.Color.White
        Me.txtusucontacto_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusucontacto_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusucontacto_4.CbBuscarEntidad = Nothing
        Me.txtusucontacto_4.CbBuscarPosicion = 0
        Me.txtusucontacto_4.CbDecimals = CType(2, Byte)
        Me.txtusucontacto_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusucontacto_4.CbEsRequerido = False
        Me.txtusucontacto_4.CbFormat = CLPTextBox.tbFormats.Integer
        Me.txtusucontacto_4.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtusucontacto_4.CbUserValues = Nothing
        Me.txtusucontacto_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucontacto_4.ForeColor = System.Drawing.Color.Black
        Me.txtusucontacto_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucontacto_4.Location = New System.Drawing.Point(6, 55)
        Me.txtusucontacto_4.MaxLength = 4000
        Me.txtusucontacto_4.Multiline = True
        Me.txtusucontacto_4.Name = "txtusucontacto_4"
        Me.txtusucontacto_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    End Sub

End Class

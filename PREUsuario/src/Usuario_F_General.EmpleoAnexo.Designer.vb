Partial Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        
        '
        'cmbusuempleoanexo_16
        '
        Me.cmbusuempleoanexo_16.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuempleoanexo_16.TabIndex = 101017
        Me.cmbusuempleoanexo_16.Tag = "16"
        '
        'cmbusuempleoanexo_15
        '
        Me.cmbusuempleoanexo_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuempleoanexo_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuempleoanexo_15.BackColor = System.Drawing.Color.White
        Me.cmbusuempleoanexo_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuempleoanexo_15.CbBuscarEntidad = "tipnivelinformatico"
        Me.cmbusuempleoanexo_15.CbBuscarPosicion = 0
        Me.cmbusuempleoanexo_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayusculas
        Me.cmbusuempleoanexo_15.ContextMenuStrip = Me.CMCombo
        Me.cmbusuempleoanexo_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuempleoanexo_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuempleoanexo_15.ForeColor = System.Drawing.Color.Black
        Me.cmbusuempleoanexo_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuempleoanexo_15.FormattingEnabled = True
        Me.cmbusuempleoanexo_15.Location = New System.Drawing.Point(502, 73)
        Me.cmbusuempleoanexo_15.Name = "cmbusuempleoanexo_15"
        Me.cmbusuempleoanexo_15.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuempleoanexo_15.TabIndex = 101015
        Me.cmbusuempleoanexo_15.Tag = "15"
        '
        'cmbusuempleoanexo_13
        '
        Me.cmbusuempleoanexo_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuempleoanexo_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuempleoanexo_13.BackColor = System.Drawing.Color.White
        Me.cmbusuempleoanexo_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuempleoanexo_13.CbBuscarEntidad = "tipexperienciaprofesional"
        Me.cmbusuempleoanexo_13.CbBuscarPosicion = 0
        Me.cmbusuempleoanexo_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayusculas
        Me.cmbusuempleoanexo_13.ContextMenuStrip = Me.CMCombo
        Me.cmbusuempleoanexo_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuempleoanexo_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuempleoanexo_13.ForeColor = System.Drawing.Color.Black
        Me.cmbusuempleoanexo_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuempleoanexo_13.FormattingEnabled = True
        Me.cmbusuempleoanexo_13.Location = New System.Drawing.Point(502, 113)
        Me.cmbusuempleoanexo_13.Name = "cmbusuempleoanexo_13"
        Me.cmbusuempleoanexo_13.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuempleoanexo_13.TabIndex = 101016
        Me.cmbusuempleoanexo_13.Tag = "13"
        '
        'cmbusuempleoanexo_12
        '
        Me.cmbusuempleoanexo_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuempleoanexo_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuempleoanexo_12.BackColor = System.Drawing.Color.White
        Me.cmbusuempleoanexo_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuempleoanexo_12.CbBuscarEntidad = "tiptrabajo"
        Me.cmbusuempleoanexo_12.CbBuscarPosicion = 0
        Me.cmbusuempleoanexo_12.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayusculas
        Me.cmbusuempleoanexo_12.ContextMenuStrip = Me.CMCombo
        Me.cmbusuempleoanexo_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuempleoanexo_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuempleoanexo_12.ForeColor = System.Drawing.Color.Black
        Me.cmbusuempleoanexo_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuempleoanexo_12.FormattingEnabled = True
        Me.cmbusuempleoanexo_12.Location = New System.Drawing.Point(502, 32)
        Me.cmbusuempleoanexo_12.Name = "cmbusuempleoanexo_12"
        Me.cmbusuempleoanexo_12.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuempleoanexo_12.TabIndex = 101014
        Me.cmbusuempleoanexo_12.Tag = "12"
        '
        'txtusuempleo_7
        '
        Me.txtusuempleo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuempleo_7.CbBuscarEntidad = Nothing
        Me.txtusuempleo_7.CbBuscarPosicion = 0
        Me.txtusuempleo_7.CbDecimals = CType(2, Byte)
        Me.txtusuempleo_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuempleo_7.CbEsRequerido = False
        Me.txtusuempleo_7.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtusuempleo_7.CbTipoTexto = CLPTextBox.TipTexto.TodoTipo
        Me.txtusuempleo_7.CbUserValues = Nothing
        Me.txtusuempleo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuempleo_7.ForeColor = System.Drawing.Color.Red
        Me.txtusuempleo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuempleo_7.Location = New System.Drawing.Point(502, 33)
        Me.txtusuempleo_7.Name = "txtusuempleo_7"
        Me.txtusuempleo_7.ReadOnly = True
        Me.txtusuempleo_7.Size = New System.Drawing.Size(28, 20)
        Me.txtusuempleo_7.TabIndex = 101013
        Me.txtusuempleo_7.Tag = "3"
        '
        'LabelEx85
        '
        Me.LabelEx85.AutoSize = True
        Me.LabelEx85.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx85.Location = New System.Drawing.Point(506, 220)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx85.TabIndex = 101023
        Me.LabelEx85.Text = "Sector Económico"
        Me.LabelEx85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx82
        '
        Me.LabelEx82.AutoSize = True
        Me.LabelEx82.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx82.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx82.Location = New System.Drawing.Point(506, 177)
        Me.LabelEx82.Name = "LabelEx82"
        Me.LabelEx82.Size = New System.Drawing.Size(123, 13)
        Me.LabelEx82.TabIndex = 101025
        Me.LabelEx82.Text = "Actividad Económica"
        Me.LabelEx82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx84
        '
        Me.LabelEx84.AutoSize = True
        Me.LabelEx84.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx84.Location = New System.Drawing.Point(506, 137)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx84.TabIndex = 101026
        Me.LabelEx84.Text = "Nivel Español"
        Me.LabelEx84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx83
        '
        Me.LabelEx83.AutoSize = True
        Me.LabelEx83.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx83.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx83.Location = New System.Drawing.Point(506, 57)
        Me.LabelEx83.Name = "LabelEx83"
        Me.LabelEx83.Size = New System.Drawing.Size(104, 13)
        Me.LabelEx83.TabIndex = 101027
        Me.LabelEx83.Text = "Nivel Informático"
        Me.LabelEx83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx81
        '
        Me.LabelEx81.AutoSize = True
        Me.LabelEx81.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx81.Location = New System.Drawing.Point(506, 97)
        Me.LabelEx81.Name = "LabelEx81"
        Me.LabelEx81.Size = New System.Drawing.Size(138, 13)
        Me.LabelEx81.TabIndex = 101024
        Me.LabelEx81.Text = "Experiencia Profesional"
        Me.LabelEx81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx80.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx80.Location = New System.Drawing.Point(506, 16)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx80.TabIndex = 101022
        Me.LabelEx80.Text = "Trabajar en..."
        Me.LabelEx80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuempleo_1
        '
        Me.txtusuempleo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuempleo_1.CbBuscarEntidad = Nothing
        Me.txtusuempleo_1.CbBuscarPosicion = 0
        Me.txtusuempleo_1.CbDecimals = CType(2, Byte)
        Me.txtusuempleo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuempleo_1.CbEsRequerido = False
        Me.txtusuempleo_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtusuempleo_1.CbTipoTexto = CLPTextBox.TipTexto.TodoTipo
        Me.txtusuempleo_1.CbUserValues = Nothing
        Me.txtusuempleo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuempleo_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuempleo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuempleo_1.Location = New System.Drawing.Point(502, 33)
        Me.txtusuempleo_1.Name = "txtusuempleo_1"
        Me.txtusuempleo_1.ReadOnly = True
        Me.txtusuempleo_1.Size = New System.Drawing.Size(28, 20)
        Me.txtusuempleo_1.TabIndex = 101020
        Me.txtusuempleo_1.Tag = "1"
        '
        'txtusuempleo_0
        '
        Me.txtusuempleo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuempleo_0.CbBuscarEntidad = Nothing
        Me.txtusuempleo_0.CbBuscarPosicion = 0
        Me.txtusuempleo_0.CbDecimals = CType(2, Byte)
        Me.txtusuempleo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuempleo_0.CbEsRequerido = False
        Me.txtusuempleo_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtusuempleo_0.CbTipoTexto = CLPTextBox.TipTexto.TodoTipo
        Me.txtusuempleo_0.CbUserValues = Nothing
        Me.txtusuempleo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuempleo_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuempleo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuempleo_0.Location = New System.Drawing.Point(502, 33)
        Me.txtusuempleo_0.Name = "txtusuempleo_0"
        Me.txtusuempleo_0.ReadOnly = True
        Me.txtusuempleo_0.Size = New System.Drawing.Size(28, 20)
        Me.txtusuempleo_0.TabIndex = 101021
        Me.txtusuempleo_0.Tag = "0"
        '
        'chkusuempleoanexo_18
        '
        Me.chkusuempleoanexo_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_18.Location = New System.Drawing.Point(689, 248)
        Me.chkusuempleoanexo_18.Name = "chkusuempleoanexo_18"
        Me.chkusuempleoanexo_18.Size = New System.Drawing.Size(104, 23)
        Me.chkusuempleoanexo_18.TabIndex = 15
        Me.chkusuempleoanexo_18.Tag = "18"
        Me.chkusuempleoanexo_18.Text = "Beneficiario"
        Me.chkusuempleoanexo_18.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_10
        '
        Me.chkusuempleoanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_10.Location = New System.Drawing.Point(689, 121)
        Me.chkusuempleoanexo_10.Name = "chkusuempleoanexo_10"
        Me.chkusuempleoanexo_10.Size = New System.Drawing.Size(128, 22)
        Me.chkusuempleoanexo_10.TabIndex = 14
        Me.chkusuempleoanexo_10.Tag = "10"
        Me.chkusuempleoanexo_10.Text = "Permiso Conducir"
        Me.chkusuempleoanexo_10.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'txtusuempleoanexo_11
        '
        Me.txtusuempleoanexo_11.BackColor = System.Drawing.Color.White
        Me.txtusuempleoanexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleoanexo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuempleoanexo_11.CbBuscarEntidad = Nothing
        Me.txtusuempleoanexo_11.CbBuscarPosicion = 0
        Me.txtusuempleoanexo_11.CbDecimals = CType(2, Byte)
        Me.txtusuempleoanexo_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuempleoanexo_11.CbEsRequerido = False
        Me.txtusuempleoanexo_11.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtusuempleoanexo_11.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuempleoanexo_11.CbUserValues = Nothing
        Me.txtusuempleoanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuempleoanexo_11.ForeColor = System.Drawing.Color.Black
        Me.txtusuempleoanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuempleoanexo_11.Location = New System.Drawing.Point(8, 14)
        Me.txtusuempleoanexo_11.MaxLength = 5000
        Me.txtusuempleoanexo_11.Multiline = True
        Me.txtusuempleoanexo_11.Name = "txtusuempleoanexo_11"
        Me.txtusuempleoanexo_11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuempleoanexo_11.Size = New System.Drawing.Size(488, 265)
        Me.txtusuempleoanexo_11.TabIndex = 11
        Me.txtusuempleoanexo_11.Tag = "11"
        '
        'chkusuempleoanexo_7
        '
        Me.chkusuempleoanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_7.Location = New System.Drawing.Point(689, 72)
        Me.chkusuempleoanexo_7.Name = "chkusuempleoanexo_7"
        Me.chkusuempleoanexo_7.Size = New System.Drawing.Size(106, 22)
        Me.chkusuempleoanexo_7.TabIndex = 7
        Me.chkusuempleoanexo_7.Tag = "7"
        Me.chkusuempleoanexo_7.Text = "Taller Internet"
        Me.chkusuempleoanexo_7.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_4
        '
        Me.chkusuempleoanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_4.Location = New System.Drawing.Point(689, 48)
        Me.chkusuempleoanexo_4.Name = "chkusuempleoanexo_4"
        Me.chkusuempleoanexo_4.Size = New System.Drawing.Size(127, 22)
        Me.chkusuempleoanexo_4.TabIndex = 10
        Me.chkusuempleoanexo_4.Tag = "4"
        Me.chkusuempleoanexo_4.Text = "Entrevista Trabajo"
        Me.chkusuempleoanexo_4.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_9
        '
        Me.chkusuempleoanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_9.Location = New System.Drawing.Point(689, 97)
        Me.chkusuempleoanexo_9.Name = "chkusuempleoanexo_9"
        Me.chkusuempleoanexo_9.Size = New System.Drawing.Size(80, 22)
        Me.chkusuempleoanexo_9.TabIndex = 9
        Me.chkusuempleoanexo_9.Tag = "9"
        Me.chkusuempleoanexo_9.Text = "Coche"
        Me.chkusuempleoanexo_9.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_8
        '
        Me.chkusuempleoanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_8.Location = New System.Drawing.Point(689, 220)
        Me.chkusuempleoanexo_8.Name = "chkusuempleoanexo_8"
        Me.chkusuempleoanexo_8.Size = New System.Drawing.Size(139, 22)
        Me.chkusuempleoanexo_8.TabIndex = 8
        Me.chkusuempleoanexo_8.Tag = "8"
        Me.chkusuempleoanexo_8.Text = "Derivación o Cursos"
        Me.chkusuempleoanexo_8.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_6
        '
        Me.chkusuempleoanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_6.Location = New System.Drawing.Point(689, 171)
        Me.chkusuempleoanexo_6.Name = "chkusuempleoanexo_6"
        Me.chkusuempleoanexo_6.Size = New System.Drawing.Size(145, 22)
        Me.chkusuempleoanexo_6.TabIndex = 6
        Me.chkusuempleoanexo_6.Tag = "6"
        Me.chkusuempleoanexo_6.Text = "Contrato sin alta S.S."
        Me.chkusuempleoanexo_6.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_3
        '
        Me.chkusuempleoanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_3.Location = New System.Drawing.Point(689, 147)
        Me.chkusuempleoanexo_3.Name = "chkusuempleoanexo_3"
        Me.chkusuempleoanexo_3.Size = New System.Drawing.Size(76, 22)
        Me.chkusuempleoanexo_3.TabIndex = 5
        Me.chkusuempleoanexo_3.Tag = "3"
        Me.chkusuempleoanexo_3.Text = "CV"
        Me.chkusuempleoanexo_3.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_5
        '
        Me.chkusuempleoanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_5.Location = New System.Drawing.Point(689, 195)
        Me.chkusuempleoanexo_5.Name = "chkusuempleoanexo_5"
        Me.chkusuempleoanexo_5.Size = New System.Drawing.Size(76, 22)
        Me.chkusuempleoanexo_5.TabIndex = 4
        Me.chkusuempleoanexo_5.Tag = "5"
        Me.chkusuempleoanexo_5.Text = "Alta S.S"
        Me.chkusuempleoanexo_5.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'chkusuempleoanexo_2
        '
        Me.chkusuempleoanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkusuempleoanexo_2.Location = New System.Drawing.Point(689, 24)
        Me.chkusuempleoanexo_2.Name = "chkusuempleoanexo_2"
        Me.chkusuempleoanexo_2.Size = New System.Drawing.Size(210, 22)
        Me.chkusuempleoanexo_2.TabIndex = 3
        Me.chkusuempleoanexo_2.Tag = "2"
        Me.chkusuempleoanexo_2.Text = "Orientación e Información laboral"
        Me.chkusuempleoanexo_2.VisualStyle = CType(1, Janus.Windows.UI.VisualStyle)
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape13})
        Me.ShapeContainer8.Size = New System.Drawing.Size(1022, 455)
        Me.ShapeContainer8.TabIndex = 11
        Me.ShapeContainer8.TabStop = False
        '
        'RectangleShape13
        '
        Me.RectangleShape13.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape13.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.RectangleShape13.Location = New System.Drawing.Point(682, 14)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(219, 264)
        '
        'txtusuempleoanexo_1
        '
        Me.txtusuempleoanexo_1.BackColor = System.Drawing.Color.White
        Me.txtusuempleoanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleoanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuempleoanexo_1.CbBuscarEntidad = Nothing
        Me.txtusuempleoanexo_1.CbBuscarPosicion = 0
        Me.txtusuempleoanexo_1.CbDecimals = CType(2, Byte)
        Me.txtusuempleoanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuempleoanexo_1.CbEsRequerido = False
        Me.txtusuempleoanexo_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtusuempleoanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuempleoanexo_1.CbUserValues = Nothing
        Me.txtusuempleoanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuempleoanexo_1.ForeColor = System.Drawing.Color.Black
        Me.txtusuempleoanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuempleoanexo_1.Location = New System.Drawing.Point(93, 68)
        Me.txtusuempleoanexo_1.Name = "txtusuempleoanexo_1"
        Me.txtusuempleoanexo_1.Size = New System.Drawing.Size(28, 20)
        Me.txtusuempleoanexo_1.TabIndex = 13
        Me.txtusuempleoanexo_1.Tag = "1"
        '
        'txtusuempleoanexo_0
        '
        Me.txtusuempleoanexo_0.BackColor = System.Drawing.Color.White
        Me.txtusuempleoanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuempleoanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuempleoanexo_0.CbBuscarEntidad = Nothing
        Me.txtusuempleoanexo_0.CbBuscarPosicion = 0
        Me.txtusuempleoanexo_0.CbDecimals = CType(2, Byte)
        Me.txtusuempleoanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuempleoanexo_0.CbEsRequerido = False
        Me.txtusuempleoanexo_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtusuempleoanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Mayusculas
        Me.txtusuempleoanexo_0.CbUserValues = Nothing
        Me.txtusuempleoanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuempleoanexo_0.ForeColor = System.Drawing.Color.Black
        Me.txtusuempleoanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuempleoanexo_0.Location = New System.Drawing.Point(59, 68)
        Me.txtusuempleoanexo_0.Name = "txtusuempleoanexo_0"
        Me.txtusuempleoanexo_0.Size = New System.Drawing.Size(28, 20)
        Me.txtusuempleoanexo_0.TabIndex = 12
        Me.txtusuempleoanexo_0.Tag = "0"
        '
        'Usuario_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.SinEspacio
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Usuario_F_General"
        Me.Text = "Usuario_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal

        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.CMCombo.ResumeLayout(False)
        Me.CMTHerramientaBuscar.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.BtnDelTipAcogida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnAddTipAcogida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage6.ResumeLayout(False)
        Me.UiTabPage6.PerformLayout()
        Me.UiTabPage7.ResumeLayout(False)
        Me.UiTabPage7.PerformLayout()
        Me.UiTabPage8.ResumeLayout(False)
        Me.UiTabPage8.PerformLayout()
        Me.UiTabPage9.ResumeLayout(False)
        Me.UiTabPage9.PerformLayout()
        Me.UiTabPage10.ResumeLayout(False)
        Me.UiTabPage10.PerformLayout()
        Me.UiTabPage11.ResumeLayout(False)
        Me.UiTabPage11.PerformLayout()
        Me.UiTabPage12.ResumeLayout(False)
        Me.UiTabPage12.PerformLayout()
        CType(Me.BtnUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage16.ResumeLayout(False)
        Me.UiTabPage16.PerformLayout()
        Me.UiTabPage17.ResumeLayout(False)
        Me.UiTabPage17.PerformLayout()
        Me.UiTabPage18.ResumeLayout(False)
        Me.UiTabPage18.PerformLayout()
        Me.UiTabPage19.ResumeLayout(False)
        Me.UiTabPage19.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.UiTabPage13.ResumeLayout(False)
        Me.UiTabPage13.PerformLayout()
        Me.UiTabPage14.ResumeLayout(False)
        Me.UiTabPage14.PerformLayout()
        Me.GBFechasExcel.ResumeLayout(False)
        Me.GBFechasExcel.PerformLayout()
        CType(Me.BtnGBCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnGBSiguiente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage15.ResumeLayout(False)
        Me.UiTabPage15.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

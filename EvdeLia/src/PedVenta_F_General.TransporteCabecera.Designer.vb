Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtpedventatransporte_5.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_5.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_5.CbBuscarPosicion = 0
        Me.txtpedventatransporte_5.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_5.CbEsRequerido = False
        Me.txtpedventatransporte_5.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtpedventatransporte_5.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.txtpedventatransporte_5.CbUserValues = Nothing
        Me.txtpedventatransporte_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_5.Location = New System.Drawing.Point(376, 55)
        Me.txtpedventatransporte_5.Name = "txtpedventatransporte_5"
        Me.txtpedventatransporte_5.Size = New System.Drawing.Size(105, 20)
        Me.txtpedventatransporte_5.TabIndex = 0
        Me.txtpedventatransporte_5.Tag = "5"
        Me.txtpedventatransporte_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventatransporte_4
        '
        Me.txtpedventatransporte_4.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_4.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_4.CbBuscarPosicion = 0
        Me.txtpedventatransporte_4.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_4.CbEsRequerido = False
        Me.txtpedventatransporte_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtpedventatransporte_4.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.txtpedventatransporte_4.CbUserValues = Nothing
        Me.txtpedventatransporte_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_4.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_4.Location = New System.Drawing.Point(152, 76)
        Me.txtpedventatransporte_4.Name = "txtpedventatransporte_4"
        Me.txtpedventatransporte_4.Size = New System.Drawing.Size(329, 20)
        Me.txtpedventatransporte_4.TabIndex = 1
        Me.txtpedventatransporte_4.Tag = "4"
        '
        'txtpedventatransporte_3
        '
        Me.txtpedventatransporte_3.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_3.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_3.CbBuscarPosicion = 0
        Me.txtpedventatransporte_3.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_3.CbEsRequerido = False
        Me.txtpedventatransporte_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtpedventatransporte_3.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.txtpedventatransporte_3.CbUserValues = Nothing
        Me.txtpedventatransporte_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_3.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_3.Location = New System.Drawing.Point(152, 118)
        Me.txtpedventatransporte_3.Name = "txtpedventatransporte_3"
        Me.txtpedventatransporte_3.Size = New System.Drawing.Size(329, 20)
        Me.txtpedventatransporte_3.TabIndex = 3
        Me.txtpedventatransporte_3.Tag = "3"
        Me.txtpedventatransporte_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventatransporte_2
        '
        Me.txtpedventatransporte_2.BackColor = System.Drawing.Color.White
        Me.txtpedventatransporte_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_2.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_2.CbBuscarPosicion = 0
        Me.txtpedventatransporte_2.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_2.CbEsRequerido = False
        Me.txtpedventatransporte_2.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtpedventatransporte_2.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.txtpedventatransporte_2.CbUserValues = Nothing
        Me.txtpedventatransporte_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_2.ForeColor = System.Drawing.Color.Black
        Me.txtpedventatransporte_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_2.Location = New System.Drawing.Point(152, 97)
        Me.txtpedventatransporte_2.Name = "txtpedventatransporte_2"
        Me.txtpedventatransporte_2.Size = New System.Drawing.Size(329, 20)
        Me.txtpedventatransporte_2.TabIndex = 2
        Me.txtpedventatransporte_2.Tag = "2"
        '
        'txtpedventatransporte_1
        '
        Me.txtpedventatransporte_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_1.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_1.CbBuscarPosicion = 0
        Me.txtpedventatransporte_1.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_1.CbEsRequerido = False
        Me.txtpedventatransporte_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtpedventatransporte_1.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtpedventatransporte_1.CbUserValues = Nothing
        Me.txtpedventatransporte_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedventatransporte_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_1.Location = New System.Drawing.Point(251, 97)
        Me.txtpedventatransporte_1.Name = "txtpedventatransporte_1"
        Me.txtpedventatransporte_1.ReadOnly = True
        Me.txtpedventatransporte_1.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventatransporte_1.TabIndex = 184
        Me.txtpedventatransporte_1.Tag = "1"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(31, 100)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(118, 13)
        Me.LabelEx39.TabIndex = 183
        Me.LabelEx39.Text = "Agencia Transporte"
        '
        'txtpedventatransporte_0
        '
        Me.txtpedventatransporte_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventatransporte_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventatransporte_0.CbBuscarEntidad = Nothing
        Me.txtpedventatransporte_0.CbBuscarPosicion = 0
        Me.txtpedventatransporte_0.CbDecimals = CType(2, Byte)
        Me.txtpedventatransporte_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventatransporte_0.CbEsRequerido = False
        Me.txtpedventatransporte_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtpedventatransporte_0.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.txtpedventatransporte_0.CbUserValues = Nothing
        Me.txtpedventatransporte_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventatransporte_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedventatransporte_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventatransporte_0.Location = New System.Drawing.Point(281, 97)
        Me.txtpedventatransporte_0.Name = "txtpedventatransporte_0"
        Me.txtpedventatransporte_0.ReadOnly = True
        Me.txtpedventatransporte_0.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventatransporte_0.TabIndex = 182
        Me.txtpedventatransporte_0.Tag = "0"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(44, 121)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx40.TabIndex = 181
        Me.LabelEx40.Text = "CIF Transportista"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(98, 79)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx41.TabIndex = 180
        Me.LabelEx41.Text = "Nombre"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(517, 41)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx42.TabIndex = 179
        Me.LabelEx42.Text = "Peso Bruto"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(522, 60)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx43.TabIndex = 178
        Me.LabelEx43.Text = "Peso Neto"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(312, 59)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx44.TabIndex = 177
        Me.LabelEx44.Text = "Matrícula"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(527, 81)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx45.TabIndex = 176
        Me.LabelEx45.Text = "Nº Bultos"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(549, 126)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx46.TabIndex = 175
        Me.LabelEx46.Text = "Total"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(483, 104)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx47.TabIndex = 174
        Me.LabelEx47.Text = "Nº Contenedores"
        '
        'text_6
        '
        Me.text_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.CbBuscarEntidad = "tipestadopedventa"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.text_6.ContextMenuStrip = Me.CMCombo
        Me.text_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.FormattingEnabled = True
        Me.text_6.Location = New System.Drawing.Point(470, 17)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(188, 21)
        Me.text_6.TabIndex = 2
        Me.text_6.Tag = "6"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(468, 1)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx2.TabIndex = 10277
        Me.LabelEx2.Text = "Estado Pedido"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Cliente"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(196, 92)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(20, 20)
        Me.text_3.TabIndex = 10275
        Me.text_3.Tag = "3"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = "Cliente"
        Me.text_5.CbBuscarPosicion = 2
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(37, 92)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(239, 20)
        Me.text_5.TabIndex = 10274
        Me.text_5.Tag = "5"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(34, 78)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx1.TabIndex = 10273
        Me.LabelEx1.Text = "Razón Social"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(2, 19)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(159, 20)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(52, 92)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(26, 20)
        Me.text_0.TabIndex = 10272
        Me.text_0.Tag = "0"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Checked = False
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(358, 17)
        Me.text_2.Name = "text_2"
        Me.text_2.ShowCheckBox = True
        Me.text_2.Size = New System.Drawing.Size(107, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(3, 3)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx8.TabIndex = 10268
        Me.LabelEx8.Text = "Nº Oficial "
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(356, 1)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(115, 13)
        Me.LabelEx4.TabIndex = 10267
        Me.LabelEx4.Text = "Realización Pedido "
        '
        'text_16
        '
        Me.text_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_16.CbBuscarEntidad = Nothing
        Me.text_16.CbBuscarPosicion = 0
        Me.text_16.CbDecimals = CType(2, Byte)
        Me.text_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_16.CbEsRequerido = False
        Me.text_16.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_16.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Red
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(93, 131)
        Me.text_16.Name = "text_16"
        Me.text_16.ReadOnly = True
        Me.text_16.Size = New System.Drawing.Size(61, 20)
        Me.text_16.TabIndex = 10365
        Me.text_16.Tag = "16"
        Me.text_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_19
        '
        Me.text_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_19.CbBuscarEntidad = Nothing
        Me.text_19.CbBuscarPosicion = 0
        Me.text_19.CbDecimals = CType(2, Byte)
        Me.text_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_19.CbEsRequerido = False
        Me.text_19.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_19.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_19.CbUserValues = Nothing
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Red
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.Location = New System.Drawing.Point(65, 177)
        Me.text_19.Name = "text_19"
        Me.text_19.ReadOnly = True
        Me.text_19.Size = New System.Drawing.Size(89, 20)
        Me.text_19.TabIndex = 10367
        Me.text_19.Tag = "19"
        Me.text_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_17
        '
        Me.text_17.BackColor = System.Drawing.Color.White
        Me.text_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_17.CbBuscarEntidad = Nothing
        Me.text_17.CbBuscarPosicion = 0
        Me.text_17.CbDecimals = CType(2, Byte)
        Me.text_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_17.CbEsRequerido = False
        Me.text_17.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Black
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(30, 154)
        Me.text_17.Name = "text_17"
        Me.text_17.Size = New System.Drawing.Size(39, 20)
        Me.text_17.TabIndex = 8
        Me.text_17.Tag = "17"
        Me.text_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_14
        '
        Me.text_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_14.CbBuscarEntidad = Nothing
        Me.text_14.CbBuscarPosicion = 0
        Me.text_14.CbDecimals = CType(2, Byte)
        Me.text_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_14.CbEsRequerido = False
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Red
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(93, 106)
        Me.text_14.Name = "text_14"
        Me.text_14.ReadOnly = True
        Me.text_14.Size = New System.Drawing.Size(61, 20)
        Me.text_14.TabIndex = 10363
        Me.text_14.Tag = "14"
        Me.text_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(3, 110)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx16.TabIndex = 10375
        Me.LabelEx16.Text = "IVA"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx5
        '
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(3, 132)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx5.TabIndex = 10374
        Me.LabelEx5.Text = "R.E."
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx9
        '
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(4, 180)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx9.TabIndex = 10372
        Me.LabelEx9.Text = "Total:"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = Nothing
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Red
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(93, 81)
        Me.text_12.Name = "text_12"
        Me.text_12.ReadOnly = True
        Me.text_12.Size = New System.Drawing.Size(61, 20)
        Me.text_12.TabIndex = 5
        Me.text_12.Tag = "12"
        Me.text_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = Nothing
        Me.text_11.CbBuscarPosicion = 0
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(93, 32)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(61, 20)
        Me.text_11.TabIndex = 10360
        Me.text_11.Tag = "11"
        Me.text_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = Nothing
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(93, 10)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(61, 20)
        Me.text_9.TabIndex = 3
        Me.text_9.Tag = "9"
        Me.text_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_13
        '
        Me.text_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_13.BackColor = System.Drawing.Color.White
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.CbBuscarEntidad = "tipiva"
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.text_13.ContextMenuStrip = Me.CMCombo
        Me.text_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Black
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.FormattingEnabled = True
        Me.text_13.Location = New System.Drawing.Point(30, 105)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(61, 21)
        Me.text_13.TabIndex = 6
        Me.text_13.Tag = "13"
        '
        'LabelEx7
        '
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(8, 83)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx7.TabIndex = 10370
        Me.LabelEx7.Text = "Base Imp.:"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx32
        '
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(8, 12)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx32.TabIndex = 10369
        Me.LabelEx32.Text = "Imp. Líneas : "
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx37
        '
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(3, 34)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx37.TabIndex = 10368
        Me.LabelEx37.Text = "Desc.  "
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(0, 39)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx10.TabIndex = 10279
        Me.LabelEx10.Text = "Forma Pago"
        '
        'text_8
        '
        Me.text_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.CbBuscarEntidad = "tipformapago"
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.text_8.ContextMenuStrip = Me.CMCombo
        Me.text_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.FormattingEnabled = True
        Me.text_8.Location = New System.Drawing.Point(2, 56)
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(208, 21)
        Me.text_8.TabIndex = 10280
        Me.text_8.Tag = "8"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(243, 40)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx14.TabIndex = 10281
        Me.LabelEx14.Text = "Condición Pago"
        '
        'LabelEx11
        '
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(3, 156)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx11.TabIndex = 10377
        Me.LabelEx11.Text = "R.F."
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_18
        '
        Me.text_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_18.CbBuscarEntidad = Nothing
        Me.text_18.CbBuscarPosicion = 0
        Me.text_18.CbDecimals = CType(2, Byte)
        Me.text_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_18.CbEsRequerido = False
        Me.text_18.CbFormat = CLPTextBox.tbFormats.Euro
        Me.text_18.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_18.CbUserValues = Nothing
        Me.text_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_18.ForeColor = System.Drawing.Color.Red
        Me.text_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_18.Location = New System.Drawing.Point(93, 154)
        Me.text_18.Name = "text_18"
        Me.text_18.ReadOnly = True
        Me.text_18.Size = New System.Drawing.Size(61, 20)
        Me.text_18.TabIndex = 10378
        Me.text_18.Tag = "18"
        Me.text_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_30
        '
        Me.text_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_30.CbBuscarEntidad = "CfgContador"
        Me.text_30.CbBuscarPosicion = 1
        Me.text_30.CbDecimals = CType(2, Byte)
        Me.text_30.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_30.CbEsRequerido = False
        Me.text_30.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_30.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_30.CbUserValues = Nothing
        Me.text_30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_30.ForeColor = System.Drawing.Color.Red
        Me.text_30.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_30.Location = New System.Drawing.Point(195, 18)
        Me.text_30.Name = "text_30"
        Me.text_30.ReadOnly = True
        Me.text_30.Size = New System.Drawing.Size(159, 20)
        Me.text_30.TabIndex = 4324306
        '
        'text_20
        '
        Me.text_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_20.CbBuscarEntidad = "CfgContador"
        Me.text_20.CbBuscarPosicion = 0
        Me.text_20.CbDecimals = CType(2, Byte)
        Me.text_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_20.CbEsRequerido = False
        Me.text_20.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_20.CbTipoTexto = CLPTextBox.TipTexto.SoloNumeros
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(230, 18)
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(11, 20)
        Me.text_20.TabIndex = 4324304
        Me.text_20.Tag = "20"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    End Sub
  
End Class

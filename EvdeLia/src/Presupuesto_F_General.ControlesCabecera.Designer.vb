Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero


    ''' <summary>
    ''' Este método se rellena de forma automática no se debe tocar
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(5, -2)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx7.TabIndex = 10248
        Me.LabelEx7.Text = "Nº Oficial "
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(9, 107)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx2.TabIndex = 10247
        Me.LabelEx2.Text = "Toma de Datos"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Cliente"
        Me.text_4.CbBuscarPosicion = 2
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(299, 12)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(189, 20)
        Me.text_4.TabIndex = 2121215
        Me.text_4.Tag = "4"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(296, -3)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(120, 13)
        Me.LabelEx6.TabIndex = 2121214
        Me.LabelEx6.Text = "Razón Social Cliente"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(404, 73)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx40.TabIndex = 2121221
        Me.LabelEx40.Text = "Condición Pago"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(531, 73)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx38.TabIndex = 2121219
        Me.LabelEx38.Text = "Forma Pago"
        '
        'text_6
        '
        Me.text_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.CbBuscarEntidad = "tipformapago"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoObligatorioDeLista
        Me.text_6.ContextMenuStrip = Me.CMCombo
        Me.text_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.FormattingEnabled = True
        Me.text_6.Location = New System.Drawing.Point(534, 86)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(170, 21)
        Me.text_6.TabIndex = 2121218
        Me.text_6.Tag = "6"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(231, 73)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(48, 13)
        Me.LabelEx13.TabIndex = 2121217
        Me.LabelEx13.Text = "Estado "
        '
        'text_5
        '
        Me.text_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.CbBuscarEntidad = "tipestadopresupuesto"
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoObligatorioDeLista
        Me.text_5.ContextMenuStrip = Me.CMCombo
        Me.text_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.FormattingEnabled = True
        Me.text_5.Location = New System.Drawing.Point(231, 86)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(135, 21)
        Me.text_5.TabIndex = 2121216
        Me.text_5.Tag = "5"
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
        Me.text_20.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_20.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(115, 46)
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(88, 20)
        Me.text_20.TabIndex = 4324308
        Me.text_20.Tag = "20"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(33, 32)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx26.TabIndex = 4324307
        Me.LabelEx26.Text = "Contador"
        '
        'text_21
        '
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.Checked = False
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_21.Location = New System.Drawing.Point(9, 86)
        Me.text_21.Name = "text_21"
        Me.text_21.ShowCheckBox = True
        Me.text_21.Size = New System.Drawing.Size(107, 20)
        Me.text_21.TabIndex = 4324311
        Me.text_21.Tag = "21"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 72)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx1.TabIndex = 4324312
        Me.LabelEx1.Text = "Realización"
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = "cnpago"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(407, 87)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(42, 20)
        Me.text_7.TabIndex = 4324313
        Me.text_7.Tag = "7"
        '
        'text_23
        '
        Me.text_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_23.CbBuscarEntidad = "clidomicilioespecial"
        Me.text_23.CbBuscarPosicion = 1
        Me.text_23.CbDecimals = CType(2, Byte)
        Me.text_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_23.CbEsRequerido = False
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_23.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Red
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(240, 47)
        Me.text_23.Name = "text_23"
        Me.text_23.ReadOnly = True
        Me.text_23.Size = New System.Drawing.Size(261, 20)
        Me.text_23.TabIndex = 4324317
        Me.text_23.Tag = "23"
        '
        'text_22
        '
        Me.text_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_22.CbBuscarEntidad = "clidomicilioespecial"
        Me.text_22.CbBuscarPosicion = 0
        Me.text_22.CbDecimals = CType(2, Byte)
        Me.text_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_22.CbEsRequerido = False
        Me.text_22.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_22.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_22.CbUserValues = Nothing
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.ForeColor = System.Drawing.Color.Red
        Me.text_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_22.Location = New System.Drawing.Point(448, 47)
        Me.text_22.Name = "text_22"
        Me.text_22.ReadOnly = True
        Me.text_22.Size = New System.Drawing.Size(36, 20)
        Me.text_22.TabIndex = 4324319
        Me.text_22.Tag = "22"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(238, 32)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx39.TabIndex = 4324316
        Me.LabelEx39.Text = "Dirección"
        '
        'text_25
        '
        Me.text_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_25.CbBuscarEntidad = "clidomicilioespecial"
        Me.text_25.CbBuscarPosicion = 3
        Me.text_25.CbDecimals = CType(2, Byte)
        Me.text_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_25.CbEsRequerido = False
        Me.text_25.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Red
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(503, 47)
        Me.text_25.Name = "text_25"
        Me.text_25.ReadOnly = True
        Me.text_25.Size = New System.Drawing.Size(138, 20)
        Me.text_25.TabIndex = 4324320
        Me.text_25.Tag = "25"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(503, 31)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx41.TabIndex = 4324321
        Me.LabelEx41.Text = "Provincia"
        '
        'text_24
        '
        Me.text_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_24.CbBuscarEntidad = "clidomicilioespecial"
        Me.text_24.CbBuscarPosicion = 2
        Me.text_24.CbDecimals = CType(2, Byte)
        Me.text_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_24.CbEsRequerido = False
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(494, 12)
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(212, 20)
        Me.text_24.TabIndex = 4324322
        Me.text_24.Tag = "24"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(491, -3)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx42.TabIndex = 4324323
        Me.LabelEx42.Text = "Población"
        '
        'text_26
        '
        Me.text_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_26.CbBuscarEntidad = "clidomicilioespecial"
        Me.text_26.CbBuscarPosicion = 4
        Me.text_26.CbDecimals = CType(2, Byte)
        Me.text_26.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_26.CbEsRequerido = False
        Me.text_26.CbFormat = CLPTextBox.tbFormats.Numerico_SinCientos
        Me.text_26.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_26.CbUserValues = Nothing
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColor = System.Drawing.Color.Red
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Location = New System.Drawing.Point(643, 47)
        Me.text_26.MaxLength = 50
        Me.text_26.Name = "text_26"
        Me.text_26.ReadOnly = True
        Me.text_26.Size = New System.Drawing.Size(62, 20)
        Me.text_26.TabIndex = 4324324
        Me.text_26.Tag = "26"
        Me.text_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(642, 32)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx53.TabIndex = 4324325
        Me.LabelEx53.Text = "CP"
        '
        'LabelEx61
        '
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(157, 57)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx61.TabIndex = 74783
        Me.LabelEx61.Text = "€"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx62
        '
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(157, 83)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx62.TabIndex = 74782
        Me.LabelEx62.Text = "€"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx63
        '
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(157, 12)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx63.TabIndex = 74781
        Me.LabelEx63.Text = "€"
        Me.LabelEx63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx64
        '
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(157, 36)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx64.TabIndex = 74780
        Me.LabelEx64.Text = "€"
        Me.LabelEx64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx60
        '
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(157, 130)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx60.TabIndex = 74780
        Me.LabelEx60.Text = "€"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx65
        '
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(157, 107)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx65.TabIndex = 74781
        Me.LabelEx65.Text = "€"
        Me.LabelEx65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx66
        '
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(157, 176)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx66.TabIndex = 74782
        Me.LabelEx66.Text = "€"
        Me.LabelEx66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx67
        '
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(157, 153)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx67.TabIndex = 74783
        Me.LabelEx67.Text = "€"
        Me.LabelEx67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_30
        '
        Me.text_30.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_30.Checked = False
        Me.text_30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_30.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_30.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_30.Location = New System.Drawing.Point(118, 86)
        Me.text_30.Name = "text_30"
        Me.text_30.ShowCheckBox = True
        Me.text_30.Size = New System.Drawing.Size(107, 20)
        Me.text_30.TabIndex = 4324326
        Me.text_30.Tag = "30"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx74.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx74.Location = New System.Drawing.Point(116, 73)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx74.TabIndex = 4324326
        Me.LabelEx74.Text = "Fecha Vencimiento"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx75.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx75.Location = New System.Drawing.Point(174, -3)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx75.TabIndex = 4324326
        Me.LabelEx75.Text = "Ver."
        '
        'text_29
        '
        Me.text_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_29.CbBuscarEntidad = Nothing
        Me.text_29.CbBuscarPosicion = 0
        Me.text_29.CbDecimals = CType(2, Byte)
        Me.text_29.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_29.CbEsRequerido = False
        Me.text_29.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_29.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_29.CbUserValues = Nothing
        Me.text_29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_29.ForeColor = System.Drawing.Color.Red
        Me.text_29.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_29.Location = New System.Drawing.Point(174, 11)
        Me.text_29.Name = "text_29"
        Me.text_29.ReadOnly = True
        Me.text_29.Size = New System.Drawing.Size(26, 20)
        Me.text_29.TabIndex = 4324326
        Me.text_29.Tag = "29"
        '
        'text_31
        '
        Me.text_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_31.CbBuscarEntidad = "cnpago"
        Me.text_31.CbBuscarPosicion = 1
        Me.text_31.CbDecimals = CType(2, Byte)
        Me.text_31.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_31.CbEsRequerido = False
        Me.text_31.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_31.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_31.CbUserValues = Nothing
        Me.text_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_31.ForeColor = System.Drawing.Color.Red
        Me.text_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_31.Location = New System.Drawing.Point(402, 87)
        Me.text_31.Name = "text_31"
        Me.text_31.ReadOnly = True
        Me.text_31.Size = New System.Drawing.Size(124, 20)
        Me.text_31.TabIndex = 4324331
        Me.text_31.Tag = My.Resources.Resources.cadena
        '
        'text_32
        '
        Me.text_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_32.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_32.CbBuscarEntidad = "CfgContador"
        Me.text_32.CbBuscarPosicion = 1
        Me.text_32.CbDecimals = CType(2, Byte)
        Me.text_32.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_32.CbEsRequerido = False
        Me.text_32.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_32.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_32.CbUserValues = Nothing
        Me.text_32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_32.ForeColor = System.Drawing.Color.Red
        Me.text_32.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_32.Location = New System.Drawing.Point(37, 46)
        Me.text_32.Name = "text_32"
        Me.text_32.ReadOnly = True
        Me.text_32.Size = New System.Drawing.Size(166, 20)
        Me.text_32.TabIndex = 4324330
        Me.text_32.Tag = My.Resources.Resources.cadena
        '
        'LabelEx18
        '
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(0, 105)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx18.TabIndex = 74797
        Me.LabelEx18.Text = "IVA"
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx48
        '
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(-1, 57)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx48.TabIndex = 74803
        Me.LabelEx48.Text = "D.P.P"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_CopPresu
        '
        Me.Btn_CopPresu.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.Btn_CopPresu.Location = New System.Drawing.Point(587, 1)
        Me.Btn_CopPresu.Name = "Btn_CopPresu"
        Me.Btn_CopPresu.Size = New System.Drawing.Size(143, 21)
        Me.Btn_CopPresu.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_CopPresu.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_CopPresu.StateCommon.Back.Image = My.Resources.Resources.folders_1
        Me.Btn_CopPresu.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_CopPresu.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_CopPresu.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_CopPresu.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_CopPresu.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_CopPresu.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.Btn_CopPresu.StateNormal.Back.Image = My.Resources.Resources.folders_1
        Me.Btn_CopPresu.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_CopPresu.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_CopPresu.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.Btn_CopPresu.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_CopPresu.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_CopPresu.StatePressed.Back.Image = My.Resources.Resources.folders_1
        Me.Btn_CopPresu.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_CopPresu.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_CopPresu.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.Btn_CopPresu.StateTracking.Back.Image = My.Resources.Resources.folders_1
        Me.Btn_CopPresu.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_CopPresu.TabIndex = 33
        Me.Btn_CopPresu.Values.Text = "Copiar Presupuesto"
        '
        'Btn_NuevaVersion
        '
        Me.Btn_NuevaVersion.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.Btn_NuevaVersion.Location = New System.Drawing.Point(716, 1)
        Me.Btn_NuevaVersion.Name = "Btn_NuevaVersion"
        Me.Btn_NuevaVersion.Size = New System.Drawing.Size(118, 21)
        Me.Btn_NuevaVersion.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_NuevaVersion.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_NuevaVersion.StateCommon.Back.Image = My.Resources.Resources.xCopiaTipoTrabajo
        Me.Btn_NuevaVersion.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_NuevaVersion.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_NuevaVersion.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_NuevaVersion.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_NuevaVersion.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.Btn_NuevaVersion.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.Btn_NuevaVersion.StateNormal.Back.Image = My.Resources.Resources.xCopiaTipoTrabajo
        Me.Btn_NuevaVersion.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_NuevaVersion.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_NuevaVersion.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.Btn_NuevaVersion.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.Btn_NuevaVersion.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.Btn_NuevaVersion.StatePressed.Back.Image = My.Resources.Resources.xCopiaTipoTrabajo
        Me.Btn_NuevaVersion.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.Btn_NuevaVersion.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_NuevaVersion.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.Btn_NuevaVersion.StateTracking.Back.Image = My.Resources.Resources.xCopiaTipoTrabajo
        Me.Btn_NuevaVersion.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.Btn_NuevaVersion.TabIndex = 34
        Me.Btn_NuevaVersion.Values.Text = "Nueva Versión"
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(582, 126)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(100, 20)
        Me.text_0.TabIndex = 4324333
        Me.text_0.Tag = "0"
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
        Me.text_9.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(93, 7)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(64, 20)
        Me.text_9.TabIndex = 4324333
        Me.text_9.Tag = "9"
        Me.text_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = Nothing
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.NormalConBotonBuscar
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(38, 28)
        Me.text_10.MaxLength = 50
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(36, 20)
        Me.text_10.TabIndex = 4324347
        Me.text_10.Tag = "10"
        Me.text_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(93, 29)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(64, 20)
        Me.text_11.TabIndex = 4324336
        Me.text_11.Tag = "11"
        Me.text_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Red
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(93, 77)
        Me.text_12.Name = "text_12"
        Me.text_12.ReadOnly = True
        Me.text_12.Size = New System.Drawing.Size(64, 20)
        Me.text_12.TabIndex = 4324334
        Me.text_12.Tag = "12"
        Me.text_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_13
        '
        Me.text_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_13.BackColor = System.Drawing.Color.White
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.CbBuscarEntidad = "tipiva"
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoObligatorioDeLista
        Me.text_13.ContextMenuStrip = Me.CMCombo
        Me.text_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Black
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.FormattingEnabled = True
        Me.text_13.Location = New System.Drawing.Point(38, 97)
        Me.text_13.Name = "text_13"
    End Sub

End Class

Partial Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtfaventaanexo_6
        '
        Me.txtfaventaanexo_6.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtfaventaanexo_6.CbUserValues = Nothing
        Me.txtfaventaanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaanexo_6.ForeColor = System.Drawing.Color.Black
        Me.txtfaventaanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaanexo_6.Location = New System.Drawing.Point(14, 25)
        Me.txtfaventaanexo_6.MaxLength = 50
        Me.txtfaventaanexo_6.Name = "txtfaventaanexo_6"
        Me.txtfaventaanexo_6.Size = New System.Drawing.Size(358, 20)
        Me.txtfaventaanexo_6.TabIndex = 0
        Me.txtfaventaanexo_6.Tag = "6"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(18, 9)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(95, 13)
        Me.LabelEx5.TabIndex = 74802
        Me.LabelEx5.Text = "Nº Ped. Cliente :"
        '
        'txtfaventaanexo_5
        '
        Me.txtfaventaanexo_5.BackColor = System.Drawing.Color.White
        Me.txtfaventaanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaanexo_5.CbBuscarEntidad = Nothing
        Me.txtfaventaanexo_5.CbBuscarPosicion = 0
        Me.txtfaventaanexo_5.CbDecimals = CType(2, Byte)
        Me.txtfaventaanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaanexo_5.CbEsRequerido = False
        Me.txtfaventaanexo_5.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtfaventaanexo_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfaventaanexo_5.CbUserValues = Nothing
        Me.txtfaventaanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaanexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtfaventaanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaanexo_5.Location = New System.Drawing.Point(14, 142)
        Me.txtfaventaanexo_5.Multiline = True
        Me.txtfaventaanexo_5.Name = "txtfaventaanexo_5"
        Me.txtfaventaanexo_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtfaventaanexo_5.Size = New System.Drawing.Size(556, 84)
        Me.txtfaventaanexo_5.TabIndex = 4
        Me.txtfaventaanexo_5.Tag = "5"
        '
        'txtfaventaanexo_1
        '
        Me.txtfaventaanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaanexo_1.CbBuscarEntidad = Nothing
        Me.txtfaventaanexo_1.CbBuscarPosicion = 0
        Me.txtfaventaanexo_1.CbDecimals = CType(2, Byte)
        Me.txtfaventaanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaanexo_1.CbEsRequerido = False
        Me.txtfaventaanexo_1.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtfaventaanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfaventaanexo_1.CbUserValues = Nothing
        Me.txtfaventaanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtfaventaanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaanexo_1.Location = New System.Drawing.Point(313, 174)
        Me.txtfaventaanexo_1.Name = "txtfaventaanexo_1"
        Me.txtfaventaanexo_1.ReadOnly = True
        Me.txtfaventaanexo_1.Size = New System.Drawing.Size(100, 20)
        Me.txtfaventaanexo_1.TabIndex = 10267
        Me.txtfaventaanexo_1.Tag = "1"
        '
        'txtfaventaanexo_0
        '
        Me.txtfaventaanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaanexo_0.CbBuscarEntidad = Nothing
        Me.txtfaventaanexo_0.CbBuscarPosicion = 0
        Me.txtfaventaanexo_0.CbDecimals = CType(2, Byte)
        Me.txtfaventaanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaanexo_0.CbEsRequerido = False
        Me.txtfaventaanexo_0.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtfaventaanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtfaventaanexo_0.CbUserValues = Nothing
        Me.txtfaventaanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtfaventaanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaanexo_0.Location = New System.Drawing.Point(313, 153)
        Me.txtfaventaanexo_0.Name = "txtfaventaanexo_0"
        Me.txtfaventaanexo_0.ReadOnly = True
        Me.txtfaventaanexo_0.Size = New System.Drawing.Size(100, 20)
        Me.txtfaventaanexo_0.TabIndex = 10266
        Me.txtfaventaanexo_0.Tag = "0"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(16, 126)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx18.TabIndex = 10265
        Me.LabelEx18.Text = "Observaciones"
        '
        'cmbfaventaanexo_4
        '
        Me.cmbfaventaanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfaventaanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfaventaanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbfaventaanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfaventaanexo_4.CbBuscarEntidad = "tipfirmaprob"
        Me.cmbfaventaanexo_4.CbBuscarPosicion = 0
        Me.cmbfaventaanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.cmbfaventaanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbfaventaanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfaventaanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfaventaanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbfaventaanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfaventaanexo_4.FormattingEnabled = True
        Me.cmbfaventaanexo_4.Location = New System.Drawing.Point(199, 103)
        Me.cmbfaventaanexo_4.Name = "cmbfaventaanexo_4"
        Me.cmbfaventaanexo_4.Size = New System.Drawing.Size(181, 21)
        Me.cmbfaventaanexo_4.TabIndex = 2
        Me.cmbfaventaanexo_4.Tag = "4"
        '
        'cmbfaventaanexo_3
        '
        Me.cmbfaventaanexo_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfaventaanexo_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfaventaanexo_3.BackColor = System.Drawing.Color.White
        Me.cmbfaventaanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfaventaanexo_3.CbBuscarEntidad = "tipfirmrev"
        Me.cmbfaventaanexo_3.CbBuscarPosicion = 0
        Me.cmbfaventaanexo_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.cmbfaventaanexo_3.ContextMenuStrip = Me.CMCombo
        Me.cmbfaventaanexo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfaventaanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfaventaanexo_3.ForeColor = System.Drawing.Color.Black
        Me.cmbfaventaanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfaventaanexo_3.FormattingEnabled = True
        Me.cmbfaventaanexo_3.Location = New System.Drawing.Point(384, 103)
        Me.cmbfaventaanexo_3.Name = "cmbfaventaanexo_3"
        Me.cmbfaventaanexo_3.Size = New System.Drawing.Size(181, 21)
        Me.cmbfaventaanexo_3.TabIndex = 3
        Me.cmbfaventaanexo_3.Tag = "3"
        '
        'LabelEx6
        '
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(386, 90)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(123, 13)
        Me.LabelEx6.TabIndex = 10262
        Me.LabelEx6.Text = "Firma Revisión"
        '
        'LabelEx7
        '
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(201, 90)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx7.TabIndex = 10261
        Me.LabelEx7.Text = "Firma Aprobación"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbfaventaanexo_2
        '
        Me.cmbfaventaanexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfaventaanexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfaventaanexo_2.BackColor = System.Drawing.Color.White
        Me.cmbfaventaanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfaventaanexo_2.CbBuscarEntidad = "tipfirmreal"
        Me.cmbfaventaanexo_2.CbBuscarPosicion = 0
        Me.cmbfaventaanexo_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.cmbfaventaanexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbfaventaanexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfaventaanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfaventaanexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbfaventaanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfaventaanexo_2.FormattingEnabled = True
        Me.cmbfaventaanexo_2.Location = New System.Drawing.Point(14, 103)
        Me.cmbfaventaanexo_2.Name = "cmbfaventaanexo_2"
        Me.cmbfaventaanexo_2.Size = New System.Drawing.Size(181, 21)
        Me.cmbfaventaanexo_2.TabIndex = 1
        Me.cmbfaventaanexo_2.Tag = "2"
        '
        'LabelEx10
        '
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(15, 87)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx10.TabIndex = 10260
        Me.LabelEx10.Text = "Firma Realización"
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'text_22
        '
        Me.text_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_22.CbBuscarEntidad = Nothing
        Me.text_22.CbBuscarPosicion = 0
        Me.text_22.CbDecimals = CType(2, Byte)
        Me.text_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_22.CbEsRequerido = False
        Me.text_22.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_22.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_22.CbUserValues = Nothing
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.ForeColor = System.Drawing.Color.Red
        Me.text_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_22.Location = New System.Drawing.Point(91, 142)
        Me.text_22.MaxLength = 8
        Me.text_22.Name = "text_22"
        Me.text_22.ReadOnly = True
        Me.text_22.Size = New System.Drawing.Size(63, 20)
        Me.text_22.TabIndex = 10359
        Me.text_22.Tag = "22"
        Me.text_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_25
        '
        Me.text_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_25.CbBuscarEntidad = Nothing
        Me.text_25.CbBuscarPosicion = 0
        Me.text_25.CbDecimals = CType(2, Byte)
        Me.text_25.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_25.CbEsRequerido = False
        Me.text_25.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Red
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(66, 229)
        Me.text_25.MaxLength = 8
        Me.text_25.Name = "text_25"
        Me.text_25.ReadOnly = True
        Me.text_25.Size = New System.Drawing.Size(89, 20)
        Me.text_25.TabIndex = 10361
        Me.text_25.Tag = "25"
        Me.text_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_23
        '
        Me.text_23.BackColor = System.Drawing.Color.White
        Me.text_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_23.CbBuscarEntidad = Nothing
        Me.text_23.CbBuscarPosicion = 0
        Me.text_23.CbDecimals = CType(2, Byte)
        Me.text_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_23.CbEsRequerido = False
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_23.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Black
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(33, 164)
        Me.text_23.MaxLength = 8
        Me.text_23.Name = "text_23"
        Me.text_23.Size = New System.Drawing.Size(39, 20)
        Me.text_23.TabIndex = 10
        Me.text_23.Tag = "23"
        Me.text_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_20
        '
        Me.text_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_20.CbBuscarEntidad = Nothing
        Me.text_20.CbBuscarPosicion = 0
        Me.text_20.CbDecimals = CType(2, Byte)
        Me.text_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_20.CbEsRequerido = False
        Me.text_20.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_20.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(91, 118)
        Me.text_20.MaxLength = 8
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(63, 20)
        Me.text_20.TabIndex = 10356
        Me.text_20.Tag = "20"
        Me.text_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_18.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_18.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_18.CbUserValues = Nothing
        Me.text_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_18.ForeColor = System.Drawing.Color.Red
        Me.text_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_18.Location = New System.Drawing.Point(91, 94)
        Me.text_18.MaxLength = 8
        Me.text_18.Name = "text_18"
        Me.text_18.ReadOnly = True
        Me.text_18.Size = New System.Drawing.Size(63, 20)
        Me.text_18.TabIndex = 10353
        Me.text_18.Tag = "18"
        Me.text_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_17
        '
        Me.text_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_17.CbBuscarEntidad = Nothing
        Me.text_17.CbBuscarPosicion = 0
        Me.text_17.CbDecimals = CType(2, Byte)
        Me.text_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_17.CbEsRequerido = False
        Me.text_17.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Red
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(91, 50)
        Me.text_17.MaxLength = 8
        Me.text_17.Name = "text_17"
        Me.text_17.ReadOnly = True
        Me.text_17.Size = New System.Drawing.Size(63, 20)
        Me.text_17.TabIndex = 10350
        Me.text_17.Tag = "17"
        Me.text_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_15
        '
        Me.text_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_15.CbBuscarEntidad = Nothing
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbDecimals = CType(2, Byte)
        Me.text_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_15.CbEsRequerido = False
        Me.text_15.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_15.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_15.CbUserValues = Nothing
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Red
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.Location = New System.Drawing.Point(91, 28)
        Me.text_15.MaxLength = 8
        Me.text_15.Name = "text_15"
        Me.text_15.ReadOnly = True
        Me.text_15.Size = New System.Drawing.Size(63, 20)
        Me.text_15.TabIndex = 10349
        Me.text_15.Tag = "15"
        Me.text_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(3, 120)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx16.TabIndex = 10366
        Me.LabelEx16.Text = "IVA"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx1
        '
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(3, 144)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx1.TabIndex = 10364
        Me.LabelEx1.Text = "R.E. "
        Me.LabelEx1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx2
        '
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(8, 232)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx2.TabIndex = 10362
        Me.LabelEx2.Text = "Total:"
        Me.LabelEx2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx4
        '
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(3, 168)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx4.TabIndex = 10363
        Me.LabelEx4.Text = "R.F.    "
        Me.LabelEx4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_19
        '
        Me.text_19.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_19.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_19.BackColor = System.Drawing.Color.White
        Me.text_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.CbBuscarEntidad = "tipiva"
        Me.text_19.CbBuscarPosicion = 0
        Me.text_19.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.text_19.ContextMenuStrip = Me.CMCombo
        Me.text_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Black
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.FormattingEnabled = True
        Me.text_19.Location = New System.Drawing.Point(30, 117)
        Me.text_19.Name = "text_19"
        Me.text_19.Size = New System.Drawing.Size(59, 21)
        Me.text_19.TabIndex = 8
        Me.text_19.Tag = "19"
        '
        'LabelEx9
        '
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(7, 95)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx9.TabIndex = 10354
        Me.LabelEx9.Text = "Base Imp.:"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx11
        '
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(11, 30)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx11.TabIndex = 10352
        Me.LabelEx11.Text = "Imp. Líneas : "
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(3, 52)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx19.TabIndex = 10351
        Me.LabelEx19.Text = "Desc.          "
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = "clidomiciliofact"
        Me.text_7.CbBuscarPosicion = 1
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CLPTextBox.tbFormats.Entero
        Me.text_7.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(39, 92)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(302, 20)
        Me.text_7.TabIndex = 10286
        Me.text_7.Tag = "7"
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "clidomiciliofact"
        Me.text_9.CbBuscarPosicion = 3
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.Entero
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(587, 92)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(116, 20)
        Me.text_9.TabIndex = 10276
        Me.text_9.Tag = "9"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(-195, 4)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx8.TabIndex = 10275
        Me.LabelEx8.Text = "Nº Fact. Oficial"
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
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Entero
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(39, 55)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(302, 20)
        Me.text_5.TabIndex = 10287
        Me.text_5.Tag = "5"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(42, 77)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx12.TabIndex = 10283
        Me.LabelEx12.Text = "Dirección"
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = "clidomiciliofact"
        Me.text_10.CbBuscarPosicion = 4
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Posible_Alfanumerica
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Red
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(522, 92)
        Me.text_10.MaxLength = 50
        Me.text_10.Name = "text_10"
        Me.text_10.ReadOnly = True
        Me.text_10.Size = New System.Drawing.Size(61, 20)
        Me.text_10.TabIndex = 10278
        Me.text_10.Tag = "10"
        Me.text_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(14, 114)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx38.TabIndex = 10291
        Me.LabelEx38.Text = "Forma de Pago"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = "clidomiciliofact"
        Me.text_8.CbBuscarPosicion = 2
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.Entero
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Red
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(345, 92)
        Me.text_8.Name = "text_8"
        Me.text_8.ReadOnly = True
        Me.text_8.Size = New System.Drawing.Size(173, 20)
        Me.text_8.TabIndex = 10277
        Me.text_8.Tag = "8"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(587, 78)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx3.TabIndex = 10281
        Me.LabelEx3.Text = "Provincia"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(227, 114)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(109, 13)
        Me.LabelEx37.TabIndex = 10290
        Me.LabelEx37.Text = "Condición de Pago"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(349, 77)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx49.TabIndex = 10280
        Me.LabelEx49.Text = "Población"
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Entero
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(39, 16)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(175, 20)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(525, 78)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx51.TabIndex = 10279
        Me.LabelEx51.Text = "CP"
        '
        'text_13
        '
        Me.text_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_13.BackColor = System.Drawing.Color.White
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.CbBuscarEntidad = "tipformapago"
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.text_13.ContextMenuStrip = Me.CMCombo
        Me.text_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Black
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.FormattingEnabled = True
        Me.text_13.Location = New System.Drawing.Point(11, 128)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(180, 21)
        Me.text_13.TabIndex = 3
        Me.text_13.Tag = "13"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(524, 41)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx34.TabIndex = 10289
        Me.LabelEx34.Text = "Estado Factura"
        '
        'text_12
        '
        Me.text_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_12.BackColor = System.Drawing.Color.White
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.CbBuscarEntidad = "tipestadofaventa"
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.text_12.ContextMenuStrip = Me.CMCombo
        Me.text_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.FormattingEnabled = True
        Me.text_12.Location = New System.Drawing.Point(522, 55)
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(181, 21)
        Me.text_12.TabIndex = 2
        Me.text_12.Tag = "12"
        '
        'LabelEx32
        '
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(220, 3)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(110, 13)
        Me.LabelEx32.TabIndex = 10288
        Me.LabelEx32.Text = "Fecha Factura"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(367, 4)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx13.TabIndex = 10282
        Me.LabelEx13.Text = "Razón Social"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = "clidomiciliofact"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.Entero
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(39, 92)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True

    End Sub

End Class

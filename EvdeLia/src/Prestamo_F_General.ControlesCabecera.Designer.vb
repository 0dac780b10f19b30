Partial Class Prestamo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'text_16
        '
        Me.text_16.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Red
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(92, 128)
        Me.text_16.Name = "text_16"
        Me.text_16.ReadOnly = True
        Me.text_16.Size = New System.Drawing.Size(64, 20)
        Me.text_16.TabIndex = 10387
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
        Me.text_19.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_19.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_19.CbUserValues = Nothing
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Red
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.Location = New System.Drawing.Point(70, 173)
        Me.text_19.Name = "text_19"
        Me.text_19.ReadOnly = True
        Me.text_19.Size = New System.Drawing.Size(86, 20)
        Me.text_19.TabIndex = 10388
        Me.text_19.Tag = "19"
        Me.text_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_14.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Red
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(92, 103)
        Me.text_14.Name = "text_14"
        Me.text_14.ReadOnly = True
        Me.text_14.Size = New System.Drawing.Size(64, 20)
        Me.text_14.TabIndex = 10386
        Me.text_14.Tag = "14"
        Me.text_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx18
        '
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(5, 105)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx18.TabIndex = 10395
        Me.LabelEx18.Text = "IVA"
        Me.LabelEx18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(10, 129)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx19.TabIndex = 10394
        Me.LabelEx19.Text = "R.E.      "
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx20
        '
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(12, 176)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx20.TabIndex = 10393
        Me.LabelEx20.Text = "Total:"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_12.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Red
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(92, 79)
        Me.text_12.Name = "text_12"
        Me.text_12.ReadOnly = True
        Me.text_12.Size = New System.Drawing.Size(64, 20)
        Me.text_12.TabIndex = 10381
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
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_11.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(92, 31)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(64, 20)
        Me.text_11.TabIndex = 10385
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
        Me.text_9.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_9.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(92, 9)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(64, 20)
        Me.text_9.TabIndex = 10379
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
        Me.text_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numérico
        Me.text_13.ContextMenuStrip = Me.CMCombo
        Me.text_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Black
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.FormattingEnabled = True
        Me.text_13.Location = New System.Drawing.Point(33, 102)
        Me.text_13.Name = "text_13"
        Me.text_13.Size = New System.Drawing.Size(57, 21)
        Me.text_13.TabIndex = 10382
        Me.text_13.Tag = "13"
        '
        'LabelEx22
        '
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(12, 81)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx22.TabIndex = 10391
        Me.LabelEx22.Text = "Base Imp.:"
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx23
        '
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(12, 11)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx23.TabIndex = 10390
        Me.LabelEx23.Text = "Imp. Línea : "
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx37
        '
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(4, 33)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx37.TabIndex = 10389
        Me.LabelEx37.Text = "Desc "
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_31
        '
        Me.text_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_31.CbBuscarEntidad = "CfgContador"
        Me.text_31.CbBuscarPosicion = 1
        Me.text_31.CbDecimals = CType(2, Byte)
        Me.text_31.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_31.CbEsRequerido = False
        Me.text_31.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_31.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_31.CbUserValues = Nothing
        Me.text_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_31.ForeColor = System.Drawing.Color.Red
        Me.text_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_31.Location = New System.Drawing.Point(230, 11)
        Me.text_31.Name = "text_31"
        Me.text_31.ReadOnly = True
        Me.text_31.Size = New System.Drawing.Size(195, 20)
        Me.text_31.TabIndex = 4324310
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
        Me.text_20.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_20.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(265, 11)
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(11, 20)
        Me.text_20.TabIndex = 4324308
        Me.text_20.Tag = "20"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(228, -3)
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
        Me.text_21.Location = New System.Drawing.Point(431, 11)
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
        Me.LabelEx1.Location = New System.Drawing.Point(431, -3)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx1.TabIndex = 4324312
        Me.LabelEx1.Text = "Realización"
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
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Numéricos
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(37, 30)
        Me.text_10.MaxLength = 50
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(36, 20)
        Me.text_10.TabIndex = 74755
        Me.text_10.Tag = "10"
        Me.text_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_15
        '
        Me.text_15.BackColor = System.Drawing.Color.White
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_15.CbBuscarEntidad = Nothing
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbDecimals = CType(2, Byte)
        Me.text_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_15.CbEsRequerido = False
        Me.text_15.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_15.CbTipoTexto = CLPTextBox.TipTexto.Numéricos
        Me.text_15.CbUserValues = Nothing
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.Location = New System.Drawing.Point(37, 128)
        Me.text_15.MaxLength = 50
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(36, 20)
        Me.text_15.TabIndex = 74755
        Me.text_15.Tag = "15"
        Me.text_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_7.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_7.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(369, 86)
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
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_23.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Red
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(322, 48)
        Me.text_23.Name = "text_23"
        Me.text_23.ReadOnly = True
        Me.text_23.Size = New System.Drawing.Size(251, 20)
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
        Me.text_22.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_22.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_22.CbUserValues = Nothing
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.ForeColor = System.Drawing.Color.Red
        Me.text_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_22.Location = New System.Drawing.Point(529, 48)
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
        Me.LabelEx39.Location = New System.Drawing.Point(319, 33)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(101, 13)
        Me.LabelEx39.TabIndex = 4324316
        Me.LabelEx39.Text = "Dirección Cliente"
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
        Me.text_25.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_25.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Red
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(575, 48)
        Me.text_25.Name = "text_25"
        Me.text_25.ReadOnly = True
        Me.text_25.Size = New System.Drawing.Size(129, 20)
        Me.text_25.TabIndex = 4324320
        Me.text_25.Tag = "25"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(574, 32)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(101, 13)
        Me.LabelEx41.TabIndex = 4324321
        Me.LabelEx41.Text = "Provincia Cliente"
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
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_24.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Red
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(7, 86)
        Me.text_24.Name = "text_24"
        Me.text_24.ReadOnly = True
        Me.text_24.Size = New System.Drawing.Size(242, 20)
        Me.text_24.TabIndex = 4324322
        Me.text_24.Tag = "24"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(4, 70)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx42.TabIndex = 4324323
        Me.LabelEx42.Text = "Población Cliente"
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
        Me.text_26.CbFormat = CLPTextBox.tbFormats.CP
        Me.text_26.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_26.CbUserValues = Nothing
        Me.text_26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_26.ForeColor = System.Drawing.Color.Red
        Me.text_26.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_26.Location = New System.Drawing.Point(251, 86)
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
        Me.LabelEx53.Location = New System.Drawing.Point(250, 71)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx53.TabIndex = 4324325
        Me.LabelEx53.Text = "CP Cliente"
        '
        'text_32
        '
        Me.text_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_32.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_32.CbBuscarEntidad = "cnpago"
        Me.text_32.CbBuscarPosicion = 1
        Me.text_32.CbDecimals = CType(2, Byte)
        Me.text_32.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_32.CbEsRequerido = False
        Me.text_32.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_32.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_32.CbUserValues = Nothing
        Me.text_32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_32.ForeColor = System.Drawing.Color.Red
        Me.text_32.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_32.Location = New System.Drawing.Point(348, 86)
        Me.text_32.Name = "text_32"
        Me.text_32.ReadOnly = True
        Me.text_32.Size = New System.Drawing.Size(183, 20)
        Me.text_32.TabIndex = 4324314
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.White
        Me.text_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_27.CbBuscarEntidad = Nothing
        Me.text_27.CbBuscarPosicion = 0
        Me.text_27.CbDecimals = CType(2, Byte)
        Me.text_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_27.CbEsRequerido = False
        Me.text_27.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_27.CbTipoTexto = CLPTextBox.TipTexto.Numéricos
        Me.text_27.CbUserValues = Nothing
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.ForeColor = System.Drawing.Color.Black
        Me.text_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_27.Location = New System.Drawing.Point(37, 53)
        Me.text_27.MaxLength = 50
        Me.text_27.Name = "text_27"
        Me.text_27.Size = New System.Drawing.Size(36, 20)
        Me.text_27.TabIndex = 74765
        Me.text_27.Tag = "27"
        Me.text_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_28
        '
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = Nothing
        Me.text_28.CbBuscarPosicion = 0
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_28.CbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.Decimal
        Me.text_28.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(92, 53)
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(64, 20)
        Me.text_28.TabIndex = 74763
        Me.text_28.Tag = "28"
        Me.text_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx48
        '
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(4, 57)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx48.TabIndex = 74764
        Me.LabelEx48.Text = "D.P.P"
        Me.LabelEx48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx54
        '
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(74, 57)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx54.TabIndex = 74766
        Me.LabelEx54.Text = "%:"
        Me.LabelEx54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
    End Sub

End Class

Partial Public Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'LabelEx9
        '
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(8, 173)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx9.TabIndex = 10372
        Me.LabelEx9.Text = "Total:"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Red
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(88, 74)
        Me.text_14.MaxLength = 8
        Me.text_14.Name = "text_14"
        Me.text_14.ReadOnly = True
        Me.text_14.Size = New System.Drawing.Size(68, 20)
        Me.text_14.TabIndex = 10361
        Me.text_14.Tag = "14"
        Me.text_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_13
        '
        Me.text_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_13.CbBuscarEntidad = Nothing
        Me.text_13.CbBuscarPosicion = 0
        Me.text_13.CbDecimals = CType(2, Byte)
        Me.text_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_13.CbEsRequerido = False
        Me.text_13.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_13.CbUserValues = Nothing
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Red
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.Location = New System.Drawing.Point(88, 30)
        Me.text_13.MaxLength = 8
        Me.text_13.Name = "text_13"
        Me.text_13.ReadOnly = True
        Me.text_13.Size = New System.Drawing.Size(68, 20)
        Me.text_13.TabIndex = 10360
        Me.text_13.Tag = "13"
        Me.text_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(88, 8)
        Me.text_11.MaxLength = 8
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(68, 20)
        Me.text_11.TabIndex = 10358
        Me.text_11.Tag = "11"
        Me.text_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_15
        '
        Me.text_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_15.BackColor = System.Drawing.Color.White
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.CbBuscarEntidad = "tipiva"
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_15.ContextMenuStrip = Me.CMCombo
        Me.text_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.FormattingEnabled = True
        Me.text_15.Location = New System.Drawing.Point(28, 98)
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(57, 21)
        Me.text_15.TabIndex = 10362
        Me.text_15.Tag = "15"
        '
        'LabelEx8
        '
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(8, 76)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx8.TabIndex = 10370
        Me.LabelEx8.Text = "Base Imp.:"
        Me.LabelEx8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx14
        '
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(8, 10)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx14.TabIndex = 10369
        Me.LabelEx14.Text = "Imp. Líneas : "
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx37
        '
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(2, 32)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx37.TabIndex = 10368
        Me.LabelEx37.Text = "Desc"
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(176, 35)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx38.TabIndex = 10201
        Me.LabelEx38.Text = "Forma Pago"
        '
        'text_9
        '
        Me.text_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_9.BackColor = System.Drawing.Color.White
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.CbBuscarEntidad = "tipformapago"
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.text_9.ContextMenuStrip = Me.CMCombo
        Me.text_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Black
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.FormattingEnabled = True
        Me.text_9.Location = New System.Drawing.Point(179, 50)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(171, 21)
        Me.text_9.TabIndex = 10200
        Me.text_9.Tag = "9"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(379, 35)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx40.TabIndex = 10203
        Me.LabelEx40.Text = "Condición Pago"
        '
        'LabelEx11
        '
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(4, 148)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx11.TabIndex = 10376
        Me.LabelEx11.Text = "R.F.             %"
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.text_20.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_20.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(88, 147)
        Me.text_20.MaxLength = 8
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(68, 20)
        Me.text_20.TabIndex = 10377
        Me.text_20.Tag = "20"
        Me.text_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_31.CbFormat = CLPTextBox.tbFormats.Texto
        Me.text_31.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_31.CbUserValues = Nothing
        Me.text_31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_31.ForeColor = System.Drawing.Color.Red
        Me.text_31.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_31.Location = New System.Drawing.Point(226, 13)
        Me.text_31.Name = "text_31"
        Me.text_31.ReadOnly = True
        Me.text_31.Size = New System.Drawing.Size(190, 20)
        Me.text_31.TabIndex = 4324258
        '
        'text_22
        '
        Me.text_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_22.CbBuscarEntidad = "CfgContador"
        Me.text_22.CbBuscarPosicion = 0
        Me.text_22.CbDecimals = CType(2, Byte)
        Me.text_22.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_22.CbEsRequerido = False
        Me.text_22.CbFormat = CLPTextBox.tbFormats.Texto
        Me.text_22.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_22.CbUserValues = Nothing
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.ForeColor = System.Drawing.Color.Red
        Me.text_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_22.Location = New System.Drawing.Point(261, 13)
        Me.text_22.Name = "text_22"
        Me.text_22.ReadOnly = True
        Me.text_22.Size = New System.Drawing.Size(11, 20)
        Me.text_22.TabIndex = 4324256
        Me.text_22.Tag = "22"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(224, -1)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx46.TabIndex = 4324255
        Me.LabelEx46.Text = "Contador"
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.White
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = Nothing
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(34, 29)
        Me.text_12.MaxLength = 50
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(34, 20)
        Me.text_12.TabIndex = 74762
        Me.text_12.Tag = "12"
        Me.text_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_17.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Black
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(34, 123)
        Me.text_17.MaxLength = 50
        Me.text_17.Name = "text_17"
        Me.text_17.Size = New System.Drawing.Size(34, 20)
        Me.text_17.TabIndex = 74762
        Me.text_17.Tag = "17"
        Me.text_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = "cnpago"
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CLPTextBox.tbFormats.Texto
        Me.text_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Red
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(392, 51)
        Me.text_10.Name = "text_10"
        Me.text_10.ReadOnly = True
        Me.text_10.Size = New System.Drawing.Size(39, 20)
        Me.text_10.TabIndex = 4324259
        Me.text_10.Tag = "10"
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
        Me.text_32.CbFormat = CLPTextBox.tbFormats.Texto
        Me.text_32.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_32.CbUserValues = Nothing
        Me.text_32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_32.ForeColor = System.Drawing.Color.Red
        Me.text_32.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_32.Location = New System.Drawing.Point(381, 51)
        Me.text_32.Name = "text_32"
        Me.text_32.ReadOnly = True
        Me.text_32.Size = New System.Drawing.Size(121, 20)
        Me.text_32.TabIndex = 4324262
        '
        'text_23
        '
        Me.text_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_23.CbBuscarEntidad = "clibanco"
        Me.text_23.CbBuscarPosicion = 0
        Me.text_23.CbDecimals = CType(2, Byte)
        Me.text_23.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_23.CbEsRequerido = False
        Me.text_23.CbFormat = CLPTextBox.tbFormats.Texto
        Me.text_23.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_23.CbUserValues = Nothing
        Me.text_23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_23.ForeColor = System.Drawing.Color.Red
        Me.text_23.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_23.Location = New System.Drawing.Point(547, 49)
        Me.text_23.Name = "text_23"
        Me.text_23.ReadOnly = True
        Me.text_23.Size = New System.Drawing.Size(100, 20)
        Me.text_23.TabIndex = 4324263
        Me.text_23.Tag = "23"
        '
        'text_33
        '
        Me.text_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_33.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_33.CbBuscarEntidad = "clibanco"
        Me.text_33.CbBuscarPosicion = 1
        Me.text_33.CbDecimals = CType(2, Byte)
        Me.text_33.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_33.CbEsRequerido = False
        Me.text_33.CbFormat = CLPTextBox.tbFormats.Texto
        Me.text_33.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_33.CbUserValues = Nothing
        Me.text_33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_33.ForeColor = System.Drawing.Color.Red
        Me.text_33.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_33.Location = New System.Drawing.Point(536, 49)
        Me.text_33.Name = "text_33"
        Me.text_33.ReadOnly = True
        Me.text_33.Size = New System.Drawing.Size(120, 20)
        Me.text_33.TabIndex = 4324265
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(537, 33)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx42.TabIndex = 4324266
        Me.LabelEx42.Text = "Banco Cliente"
        '
        'text_24
        '
        Me.text_24.BackColor = System.Drawing.Color.White
        Me.text_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_24.CbBuscarEntidad = Nothing
        Me.text_24.CbBuscarPosicion = 0
        Me.text_24.CbDecimals = CType(2, Byte)
        Me.text_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_24.CbEsRequerido = False
        Me.text_24.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_24.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_24.CbUserValues = Nothing
        Me.text_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_24.ForeColor = System.Drawing.Color.Black
        Me.text_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_24.Location = New System.Drawing.Point(34, 50)
        Me.text_24.MaxLength = 50
        Me.text_24.Name = "text_24"
        Me.text_24.Size = New System.Drawing.Size(34, 20)
        Me.text_24.TabIndex = 74765
        Me.text_24.Tag = "24"
        Me.text_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_25.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.text_25.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_25.CbUserValues = Nothing
        Me.text_25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_25.ForeColor = System.Drawing.Color.Red
        Me.text_25.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_25.Location = New System.Drawing.Point(88, 52)
        Me.text_25.Name = "text_25"
        Me.text_25.ReadOnly = True
        Me.text_25.Size = New System.Drawing.Size(68, 20)
        Me.text_25.TabIndex = 74763
        Me.text_25.Tag = "25"
        Me.text_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx45
        '
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(9, 53)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx45.TabIndex = 74764
        Me.LabelEx45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx47
        '
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(2, 53)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx47.TabIndex = 74766
        Me.LabelEx47.Text = "D.P.P"
        Me.LabelEx47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx56
        '
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(157, 56)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx56.TabIndex = 74783
        Me.LabelEx56.Text = "€"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx57
        '
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(157, 80)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx57.TabIndex = 74782
        Me.LabelEx57.Text = "€"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx58
        '
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(157, 9)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx58.TabIndex = 74781
        Me.LabelEx58.Text = "€"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx59
        '
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(157, 33)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx59.TabIndex = 74780
        Me.LabelEx59.Text = "€"
        Me.LabelEx59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx55
        '
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(157, 126)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx55.TabIndex = 74780
        Me.LabelEx55.Text = "€"
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx62
        '
        Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx62.Location = New System.Drawing.Point(157, 104)
        Me.LabelEx62.Name = "LabelEx62"
        Me.LabelEx62.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx62.TabIndex = 74781
        Me.LabelEx62.Text = "€"
        Me.LabelEx62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx63
        '
        Me.LabelEx63.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx63.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx63.Location = New System.Drawing.Point(157, 173)
        Me.LabelEx63.Name = "LabelEx63"
        Me.LabelEx63.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx63.TabIndex = 74782
        Me.LabelEx63.Text = "€"
        Me.LabelEx63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx64
        '
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(157, 149)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx64.TabIndex = 74783
        Me.LabelEx64.Text = "€"
        Me.LabelEx64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx65
        '
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(71, 33)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(17, 13)
        Me.LabelEx65.TabIndex = 74781
        Me.LabelEx65.Text = "%"
        Me.LabelEx65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx66
        '
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(71, 54)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(17, 13)
        Me.LabelEx66.TabIndex = 74781
        Me.LabelEx66.Text = "%"
        Me.LabelEx66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(1, 4)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(169, 190)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(173, 349)
        Me.ShapeContainer1.TabIndex = 74784
        Me.ShapeContainer1.TabStop = False
        '
        'text_28
        '
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = "clidomiciliofact"
        Me.text_28.CbBuscarPosicion = 2
        Me.text_28.CbDecimals = CType(2, Byte)
        Me.text_28.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_28.CbEsRequerido = False
        Me.text_28.CbFormat = CLPTextBox.tbFormats.Texto
        Me.text_28.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_28.CbUserValues = Nothing
        Me.text_28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_28.ForeColor = System.Drawing.Color.Red
        Me.text_28.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_28.Location = New System.Drawing.Point(534, 89)
        Me.text_28.Name = "text_28"
        Me.text_28.ReadOnly = True
        Me.text_28.Size = New System.Drawing.Size(122, 20)
    End Sub

End Class

Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
        '
        'txtpedventalinea_18
        '
        Me.txtpedventalinea_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_18.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_18.CbBuscarPosicion = 0
        Me.txtpedventalinea_18.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_18.CbEsRequerido = False
        Me.txtpedventalinea_18.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_18.CbUserValues = Nothing
        Me.txtpedventalinea_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_18.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_18.Location = New System.Drawing.Point(8, 187)
        Me.txtpedventalinea_18.MaxLength = 50
        Me.txtpedventalinea_18.Name = "txtpedventalinea_18"
        Me.txtpedventalinea_18.ReadOnly = True
        Me.txtpedventalinea_18.Size = New System.Drawing.Size(207, 20)
        Me.txtpedventalinea_18.TabIndex = 74764
        Me.txtpedventalinea_18.Tag = "18"
        '
        'txtpedventalinea_19
        '
        Me.txtpedventalinea_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_19.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_19.CbBuscarPosicion = 0
        Me.txtpedventalinea_19.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_19.CbEsRequerido = False
        Me.txtpedventalinea_19.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_19.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_19.CbUserValues = Nothing
        Me.txtpedventalinea_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_19.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_19.Location = New System.Drawing.Point(221, 187)
        Me.txtpedventalinea_19.MaxLength = 50
        Me.txtpedventalinea_19.Name = "txtpedventalinea_19"
        Me.txtpedventalinea_19.ReadOnly = True
        Me.txtpedventalinea_19.Size = New System.Drawing.Size(213, 20)
        Me.txtpedventalinea_19.TabIndex = 74763
        Me.txtpedventalinea_19.Tag = "19"
        '
        'chkpedventalinea_17
        '
        Me.chkpedventalinea_17.BackColor = System.Drawing.Color.Transparent
        Me.chkpedventalinea_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkpedventalinea_17.Location = New System.Drawing.Point(377, 31)
        Me.chkpedventalinea_17.Name = "chkpedventalinea_17"
        Me.chkpedventalinea_17.Size = New System.Drawing.Size(125, 13)
        Me.chkpedventalinea_17.TabIndex = 1000
        Me.chkpedventalinea_17.Tag = "17"
        Me.chkpedventalinea_17.Text = "Generado Compra"
        Me.chkpedventalinea_17.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtpedventalinea_7
        '
        Me.txtpedventalinea_7.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_7.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_7.CbBuscarPosicion = 0
        Me.txtpedventalinea_7.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_7.CbEsRequerido = False
        Me.txtpedventalinea_7.CbFormat = CLPTextBox.tbFormats.XPersBlanco_2Dec
        Me.txtpedventalinea_7.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventalinea_7.CbUserValues = Nothing
        Me.txtpedventalinea_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_7.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_7.Location = New System.Drawing.Point(609, 113)
        Me.txtpedventalinea_7.MaxLength = 50
        Me.txtpedventalinea_7.Name = "txtpedventalinea_7"
        Me.txtpedventalinea_7.Size = New System.Drawing.Size(81, 20)
        Me.txtpedventalinea_7.TabIndex = 8
        Me.txtpedventalinea_7.Tag = "7"
        Me.txtpedventalinea_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventalinea_8
        '
        Me.txtpedventalinea_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_8.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_8.CbBuscarPosicion = 0
        Me.txtpedventalinea_8.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_8.CbEsRequerido = False
        Me.txtpedventalinea_8.CbFormat = CLPTextBox.tbFormats.XPer_2Dec
        Me.txtpedventalinea_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_8.CbUserValues = Nothing
        Me.txtpedventalinea_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_8.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_8.Location = New System.Drawing.Point(609, 136)
        Me.txtpedventalinea_8.MaxLength = 50
        Me.txtpedventalinea_8.Name = "txtpedventalinea_8"
        Me.txtpedventalinea_8.ReadOnly = True
        Me.txtpedventalinea_8.Size = New System.Drawing.Size(81, 20)
        Me.txtpedventalinea_8.TabIndex = 74761
        Me.txtpedventalinea_8.Tag = "8"
        Me.txtpedventalinea_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventalinea_13
        '
        Me.txtpedventalinea_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_13.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_13.CbBuscarPosicion = 0
        Me.txtpedventalinea_13.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_13.CbEsRequerido = False
        Me.txtpedventalinea_13.CbFormat = CLPTextBox.tbFormats.XPer_2Dec
        Me.txtpedventalinea_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_13.CbUserValues = Nothing
        Me.txtpedventalinea_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_13.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_13.Location = New System.Drawing.Point(598, 183)
        Me.txtpedventalinea_13.MaxLength = 50
        Me.txtpedventalinea_13.Name = "txtpedventalinea_13"
        Me.txtpedventalinea_13.ReadOnly = True
        Me.txtpedventalinea_13.Size = New System.Drawing.Size(94, 20)
        Me.txtpedventalinea_13.TabIndex = 74760
        Me.txtpedventalinea_13.Tag = "13"
        Me.txtpedventalinea_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpedventalinea_9
        '
        Me.txtpedventalinea_9.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_9.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_9.CbBuscarPosicion = 0
        Me.txtpedventalinea_9.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_9.CbEsRequerido = False
        Me.txtpedventalinea_9.CbFormat = CLPTextBox.tbFormats.XPer_2Dec
        Me.txtpedventalinea_9.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventalinea_9.CbUserValues = Nothing
        Me.txtpedventalinea_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_9.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_9.Location = New System.Drawing.Point(558, 160)
        Me.txtpedventalinea_9.MaxLength = 50
        Me.txtpedventalinea_9.Name = "txtpedventalinea_9"
        Me.txtpedventalinea_9.Size = New System.Drawing.Size(31, 20)
        Me.txtpedventalinea_9.TabIndex = 9
        Me.txtpedventalinea_9.Tag = "9"
        Me.txtpedventalinea_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbpedventalinea_16
        '
        Me.cmbpedventalinea_16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpedventalinea_16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpedventalinea_16.BackColor = System.Drawing.Color.White
        Me.cmbpedventalinea_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventalinea_16.CbBuscarEntidad = "tipestadopedventalinea"
        Me.cmbpedventalinea_16.CbBuscarPosicion = 0
        Me.cmbpedventalinea_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbpedventalinea_16.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventalinea_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventalinea_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventalinea_16.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventalinea_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventalinea_16.FormattingEnabled = True
        Me.cmbpedventalinea_16.Location = New System.Drawing.Point(176, 6)
        Me.cmbpedventalinea_16.Name = "cmbpedventalinea_16"
        Me.cmbpedventalinea_16.Size = New System.Drawing.Size(195, 21)
        Me.cmbpedventalinea_16.TabIndex = 1
        Me.cmbpedventalinea_16.Tag = "16"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(97, 12)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx15.TabIndex = 74758
        Me.LabelEx15.Text = "Estado Línea"
        '
        'txtpedventalinea_5
        '
        Me.txtpedventalinea_5.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_5.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_5.CbBuscarPosicion = 0
        Me.txtpedventalinea_5.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_5.CbEsRequerido = False
        Me.txtpedventalinea_5.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_5.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventalinea_5.CbUserValues = Nothing
        Me.txtpedventalinea_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_5.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_5.Location = New System.Drawing.Point(140, 47)
        Me.txtpedventalinea_5.Multiline = True
        Me.txtpedventalinea_5.Name = "txtpedventalinea_5"
        Me.txtpedventalinea_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedventalinea_5.Size = New System.Drawing.Size(371, 46)
        Me.txtpedventalinea_5.TabIndex = 5
        Me.txtpedventalinea_5.Tag = "5"
        '
        'txtpedventalinea_15
        '
        Me.txtpedventalinea_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_15.CbBuscarEntidad = "prelinea"
        Me.txtpedventalinea_15.CbBuscarPosicion = 0
        Me.txtpedventalinea_15.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_15.CbEsRequerido = False
        Me.txtpedventalinea_15.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_15.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_15.CbUserValues = Nothing
        Me.txtpedventalinea_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_15.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_15.Location = New System.Drawing.Point(366, 61)
        Me.txtpedventalinea_15.Name = "txtpedventalinea_15"
        Me.txtpedventalinea_15.ReadOnly = True
        Me.txtpedventalinea_15.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_15.TabIndex = 10303
        Me.txtpedventalinea_15.Tag = "15"
        '
        'txtpedventalinea_4
        '
        Me.txtpedventalinea_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_4.CbBuscarEntidad = "CntFacturable"
        Me.txtpedventalinea_4.CbBuscarPosicion = 0
        Me.txtpedventalinea_4.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_4.CbEsRequerido = False
        Me.txtpedventalinea_4.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_4.CbUserValues = Nothing
        Me.txtpedventalinea_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_4.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_4.Location = New System.Drawing.Point(278, 54)
        Me.txtpedventalinea_4.Name = "txtpedventalinea_4"
        Me.txtpedventalinea_4.ReadOnly = True
        Me.txtpedventalinea_4.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_4.TabIndex = 10301
        Me.txtpedventalinea_4.Tag = "4"
        '
        'txtpedventalinea_12
        '
        Me.txtpedventalinea_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_12.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_12.CbBuscarPosicion = 0
        Me.txtpedventalinea_12.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(46)
        Me.txtpedventalinea_12.CbEsRequerido = False
        Me.txtpedventalinea_12.CbFormat = CLPTextBox.tbFormats.XPer_5Dec
        Me.txtpedventalinea_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_12.CbUserValues = Nothing
        Me.txtpedventalinea_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_12.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_12.Location = New System.Drawing.Point(343, 61)
        Me.txtpedventalinea_12.MaxLength = 50
        Me.txtpedventalinea_12.Name = "txtpedventalinea_12"
        Me.txtpedventalinea_12.ReadOnly = True
        Me.txtpedventalinea_12.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_12.TabIndex = 10292
        Me.txtpedventalinea_12.Tag = "12"
        Me.txtpedventalinea_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbpedventalinea_11
        '
        Me.cmbpedventalinea_11.BackColor = System.Drawing.Color.White
        Me.cmbpedventalinea_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpedventalinea_11.CbBuscarEntidad = "tipiva"
        Me.cmbpedventalinea_11.CbBuscarPosicion = 0
        Me.cmbpedventalinea_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbpedventalinea_11.ContextMenuStrip = Me.CMCombo
        Me.cmbpedventalinea_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpedventalinea_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpedventalinea_11.ForeColor = System.Drawing.Color.Black
        Me.cmbpedventalinea_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpedventalinea_11.FormattingEnabled = True
        Me.cmbpedventalinea_11.Location = New System.Drawing.Point(303, 68)
        Me.cmbpedventalinea_11.Name = "cmbpedventalinea_11"
        Me.cmbpedventalinea_11.Size = New System.Drawing.Size(39, 21)
        Me.cmbpedventalinea_11.TabIndex = 5
        Me.cmbpedventalinea_11.Tag = "11"
        '
        'LabelEx3
        '
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(300, 77)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx3.TabIndex = 10298
        Me.LabelEx3.Text = "IVA €:"
        Me.LabelEx3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpedventalinea_10
        '
        Me.txtpedventalinea_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_10.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_10.CbBuscarPosicion = 0
        Me.txtpedventalinea_10.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_10.CbEsRequerido = False
        Me.txtpedventalinea_10.CbFormat = CLPTextBox.tbFormats.XPer_2Dec
        Me.txtpedventalinea_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_10.CbUserValues = Nothing
        Me.txtpedventalinea_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_10.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_10.Location = New System.Drawing.Point(609, 159)
        Me.txtpedventalinea_10.MaxLength = 50
        Me.txtpedventalinea_10.Name = "txtpedventalinea_10"
        Me.txtpedventalinea_10.ReadOnly = True
        Me.txtpedventalinea_10.Size = New System.Drawing.Size(81, 20)
        Me.txtpedventalinea_10.TabIndex = 10290
        Me.txtpedventalinea_10.Tag = "10"
        Me.txtpedventalinea_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx24
        '
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(523, 184)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx24.TabIndex = 10296
        Me.LabelEx24.Text = "Total Línea"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx6
        '
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(523, 164)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx6.TabIndex = 10295
        Me.LabelEx6.Text = "Desc.            %:"
        '
        'LabelEx12
        '
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(523, 140)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx12.TabIndex = 10294
        Me.LabelEx12.Text = "SubTotal:"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(523, 118)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx19.TabIndex = 10300
        Me.LabelEx19.Text = "Precio Unit.:"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx22
        '
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(562, 36)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx22.TabIndex = 10299
        Me.LabelEx22.Text = "C.P.V.: "
        Me.LabelEx22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(39, 70)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(95, 19)
        Me.RadioButConceptosFacturables.TabIndex = 3
        Me.RadioButConceptosFacturables.Text = "Conceptos F."
        Me.RadioButConceptosFacturables.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.UseVisualStyleBackColor = True
        '
        'RadioButMaterial
        '
        Me.RadioButMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.Checked = True
        Me.RadioButMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButMaterial.Location = New System.Drawing.Point(39, 49)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(95, 19)
        Me.RadioButMaterial.TabIndex = 2
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'BtnBuscarPreLinea
        '
        Me.BtnBuscarPreLinea.Location = New System.Drawing.Point(200, 69)
        Me.BtnBuscarPreLinea.Name = "BtnBuscarPreLinea"
        Me.BtnBuscarPreLinea.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPreLinea.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPreLinea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarPreLinea.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPreLinea.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPreLinea.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPreLinea.TabIndex = 10285
        Me.BtnBuscarPreLinea.Tag = "prelinea"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(143, 31)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx33.TabIndex = 10284
        Me.LabelEx33.Text = "Descripción Línea"
        '
        'txtpedventalinea_3
        '
        Me.txtpedventalinea_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_3.CbBuscarEntidad = "MaterialVenta"
        Me.txtpedventalinea_3.CbBuscarPosicion = 0
        Me.txtpedventalinea_3.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_3.CbEsRequerido = False
        Me.txtpedventalinea_3.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_3.CbUserValues = Nothing
        Me.txtpedventalinea_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_3.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_3.Location = New System.Drawing.Point(255, 55)
        Me.txtpedventalinea_3.Name = "txtpedventalinea_3"
        Me.txtpedventalinea_3.ReadOnly = True
        Me.txtpedventalinea_3.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_3.TabIndex = 10283
        Me.txtpedventalinea_3.Tag = "3"
        '
        'txtpedventalinea_14
        '
        Me.txtpedventalinea_14.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_14.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_14.CbBuscarPosicion = 0
        Me.txtpedventalinea_14.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_14.CbEsRequerido = False
        Me.txtpedventalinea_14.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_14.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventalinea_14.CbUserValues = Nothing
        Me.txtpedventalinea_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_14.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_14.Location = New System.Drawing.Point(8, 111)
        Me.txtpedventalinea_14.Multiline = True
        Me.txtpedventalinea_14.Name = "txtpedventalinea_14"
        Me.txtpedventalinea_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpedventalinea_14.Size = New System.Drawing.Size(376, 58)
        Me.txtpedventalinea_14.TabIndex = 10
        Me.txtpedventalinea_14.Tag = "14"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(11, 96)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx35.TabIndex = 10282
        Me.LabelEx35.Text = "Observaciones"
        '
        'txtpedventalinea_2
        '
        Me.txtpedventalinea_2.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_2.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_2.CbBuscarPosicion = 0
        Me.txtpedventalinea_2.CbDecimals = CType(0, Byte)
        Me.txtpedventalinea_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_2.CbEsRequerido = False
        Me.txtpedventalinea_2.CbFormat = CLPTextBox.tbFormats.Entero
        Me.txtpedventalinea_2.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventalinea_2.CbUserValues = Nothing
        Me.txtpedventalinea_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_2.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_2.Location = New System.Drawing.Point(58, 7)
        Me.txtpedventalinea_2.MaxLength = 50
        Me.txtpedventalinea_2.Name = "txtpedventalinea_2"
        Me.txtpedventalinea_2.Size = New System.Drawing.Size(36, 20)
        Me.txtpedventalinea_2.TabIndex = 0
        Me.txtpedventalinea_2.Tag = "2"
        Me.txtpedventalinea_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(229, 72)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx36.TabIndex = 10280
        Me.LabelEx36.Text = "Pre. Línea"
        '
        'txtpedventalinea_1
        '
        Me.txtpedventalinea_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_1.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_1.CbBuscarPosicion = 0
        Me.txtpedventalinea_1.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_1.CbEsRequerido = False
        Me.txtpedventalinea_1.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_1.CbUserValues = Nothing
        Me.txtpedventalinea_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_1.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_1.Location = New System.Drawing.Point(232, 52)
        Me.txtpedventalinea_1.Name = "txtpedventalinea_1"
        Me.txtpedventalinea_1.ReadOnly = True
        Me.txtpedventalinea_1.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_1.TabIndex = 222
        Me.txtpedventalinea_1.Tag = "1"
        '
        'txtpedventalinea_0
        '
        Me.txtpedventalinea_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_0.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_0.CbBuscarPosicion = 0
        Me.txtpedventalinea_0.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_0.CbEsRequerido = False
        Me.txtpedventalinea_0.CbFormat = CLPTextBox.tbFormats.String
        Me.txtpedventalinea_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpedventalinea_0.CbUserValues = Nothing
        Me.txtpedventalinea_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_0.ForeColor = System.Drawing.Color.Red
        Me.txtpedventalinea_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_0.Location = New System.Drawing.Point(209, 51)
        Me.txtpedventalinea_0.Name = "txtpedventalinea_0"
        Me.txtpedventalinea_0.ReadOnly = True
        Me.txtpedventalinea_0.Size = New System.Drawing.Size(24, 20)
        Me.txtpedventalinea_0.TabIndex = 218
        Me.txtpedventalinea_0.Tag = "0"
        '
        'LabelEx25
        '
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(361, 67)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx25.TabIndex = 74784
        Me.LabelEx25.Text = "u"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx25.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(797, 327)
        Me.ShapeContainer1.TabIndex = 74785
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(37, 47)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(100, 45)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(517, 7)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(204, 95)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(517, 105)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(205, 102)
        '
        'txtpedventalinea_24
        '
        Me.txtpedventalinea_24.BackColor = System.Drawing.Color.White
        Me.txtpedventalinea_24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpedventalinea_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpedventalinea_24.CbBuscarEntidad = Nothing
        Me.txtpedventalinea_24.CbBuscarPosicion = 0
        Me.txtpedventalinea_24.CbDecimals = CType(2, Byte)
        Me.txtpedventalinea_24.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpedventalinea_24.CbEsRequerido = False
        Me.txtpedventalinea_24.CbFormat = CLPTextBox.tbFormats.XPersBlanco_2Dec
        Me.txtpedventalinea_24.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtpedventalinea_24.CbUserValues = Nothing
        Me.txtpedventalinea_24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpedventalinea_24.ForeColor = System.Drawing.Color.Black
        Me.txtpedventalinea_24.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpedventalinea_24.Location = New System.Drawing.Point(414, 7)
        Me.txtpedventalinea_24.MaxLength = 50
        Me.txtpedventalinea_24.Name = "txtpedventalinea_24"
        Me.txtpedventalinea_24.Size = New System.Drawing.Size(20, 20)
        Me.txtpedventalinea_24.TabIndex = 4324346
        Me.txtpedventalinea_24.Tag = "24"
        Me.txtpedventalinea_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GBFactor
        '
        Me.GBFactor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GBFactor.Controls.Add(Me.LabelEx90)
        Me.GBFactor.Controls.Add(Me.LabelEx89)
        Me.GBFactor.Controls.Add(Me.LabelEx87)
        Me.GBFactor.Controls.Add(Me.LabelEx86)
        Me.GBFactor.Controls.Add(Me.LabelEx85)
        Me.GBFactor.Controls.Add(Me.LabelEx84)
        Me.GBFactor.Controls.Add(Me.FactorB_2)
        Me.GBFactor.Controls.Add(Me.FactorA_2)
        Me.GBFactor.Controls.Add(Me.FactorB_1)
        Me.GBFactor.Controls.Add(Me.FactorA_1)
        Me.GBFactor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFactor.Location = New System.Drawing.Point(518, 106)
        Me.GBFactor.Name = "GBFactor"
        Me.GBFactor.Size = New System.Drawing.Size(204, 101)
        Me.GBFactor.TabIndex = 4324353
        Me.GBFactor.TabStop = False
        Me.GBFactor.Text = "Factor"
        Me.GBFactor.Visible = False
        '
        'LabelEx90
        '
        Me.LabelEx90.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx90.Location = New System.Drawing.Point(157, 63)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx90.TabIndex = 4324345
        Me.LabelEx90.Text = "U"
        Me.LabelEx90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx90.Visible = False
        '
        'LabelEx89
        '
        Me.LabelEx89.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(45, 36)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx89.TabIndex = 4324344
        Me.LabelEx89.Text = "U"
        Me.LabelEx89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx89.Visible = False
        '
        'LabelEx87
        '
        Me.LabelEx87.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx87.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx87.Location = New System.Drawing.Point(45, 63)
        Me.LabelEx87.Name = "LabelEx87"
        Me.LabelEx87.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx87.TabIndex = 4324343
        Me.LabelEx87.Text = "U"
        Me.LabelEx87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class

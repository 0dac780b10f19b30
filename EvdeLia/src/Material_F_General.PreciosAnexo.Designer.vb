Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'LabelEx71
        '
        Me.LabelEx71.TabIndex = 10052
        Me.LabelEx71.Text = "Coste"
        '
        'txtmatanexo_20
        '
        Me.txtmatanexo_20.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_20.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_20.CausesValidation = False
        Me.txtmatanexo_20.CbBuscarEntidad = Nothing
        Me.txtmatanexo_20.CbBuscarPosicion = 0
        Me.txtmatanexo_20.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_20.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_20.CbEsRequerido = False
        Me.txtmatanexo_20.CbFormat = CLPTextBox.tbFormats.Numericos_Decimales
        Me.txtmatanexo_20.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtmatanexo_20.CbUserValues = Nothing
        Me.txtmatanexo_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_20.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_20.Location = New System.Drawing.Point(508, 155)
        Me.txtmatanexo_20.MaxLength = 10
        Me.txtmatanexo_20.Name = "txtmatanexo_20"
        Me.txtmatanexo_20.Size = New System.Drawing.Size(85, 20)
        Me.txtmatanexo_20.TabIndex = 11
        Me.txtmatanexo_20.Tag = "20"
        Me.txtmatanexo_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelIva
        '
        Me.LabelIva.AutoSize = True
        Me.LabelIva.BackColor = System.Drawing.Color.Transparent
        Me.LabelIva.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelIva.Location = New System.Drawing.Point(417, 154)
        Me.LabelIva.Name = "LabelIva"
        Me.LabelIva.Size = New System.Drawing.Size(86, 13)
        Me.LabelIva.TabIndex = 10050
        Me.LabelIva.Text = "Venta Con Iva"
        '
        'txtmatanexo_16
        '
        Me.txtmatanexo_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_16.CbBuscarEntidad = Nothing
        Me.txtmatanexo_16.CbBuscarPosicion = 0
        Me.txtmatanexo_16.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_16.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_16.CbEsRequerido = False
        Me.txtmatanexo_16.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatanexo_16.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatanexo_16.CbUserValues = Nothing
        Me.txtmatanexo_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_16.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_16.Location = New System.Drawing.Point(252, 42)
        Me.txtmatanexo_16.Name = "txtmatanexo_16"
        Me.txtmatanexo_16.ReadOnly = True
        Me.txtmatanexo_16.Size = New System.Drawing.Size(76, 20)
        Me.txtmatanexo_16.TabIndex = 10167
        Me.txtmatanexo_16.Tag = "16"
        '
        'cmbmatanexo_4
        '
        Me.cmbmatanexo_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmatanexo_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmatanexo_4.BackColor = System.Drawing.Color.White
        Me.cmbmatanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmatanexo_4.CbBuscarEntidad = "tipunimedint"
        Me.cmbmatanexo_4.CbBuscarPosicion = 0
        Me.cmbmatanexo_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Valores
        Me.cmbmatanexo_4.ContextMenuStrip = Me.CMCombo
        Me.cmbmatanexo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmatanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmatanexo_4.ForeColor = System.Drawing.Color.Black
        Me.cmbmatanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmatanexo_4.FormattingEnabled = True
        Me.cmbmatanexo_4.Location = New System.Drawing.Point(680, 140)
        Me.cmbmatanexo_4.Name = "cmbmatanexo_4"
        Me.cmbmatanexo_4.Size = New System.Drawing.Size(104, 21)
        Me.cmbmatanexo_4.TabIndex = 14
        Me.cmbmatanexo_4.Tag = "4"
        '
        'cmbmatanexo_6
        '
        Me.cmbmatanexo_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmatanexo_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmatanexo_6.BackColor = System.Drawing.Color.White
        Me.cmbmatanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmatanexo_6.CbBuscarEntidad = "tipunimedven"
        Me.cmbmatanexo_6.CbBuscarPosicion = 0
        Me.cmbmatanexo_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Valores
        Me.cmbmatanexo_6.ContextMenuStrip = Me.CMCombo
        Me.cmbmatanexo_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmatanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmatanexo_6.ForeColor = System.Drawing.Color.Black
        Me.cmbmatanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmatanexo_6.FormattingEnabled = True
        Me.cmbmatanexo_6.Location = New System.Drawing.Point(680, 92)
        Me.cmbmatanexo_6.Name = "cmbmatanexo_6"
        Me.cmbmatanexo_6.Size = New System.Drawing.Size(104, 21)
        Me.cmbmatanexo_6.TabIndex = 12
        Me.cmbmatanexo_6.Tag = "6"
        '
        'cmbmatanexo_5
        '
        Me.cmbmatanexo_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmatanexo_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmatanexo_5.BackColor = System.Drawing.Color.White
        Me.cmbmatanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmatanexo_5.CbBuscarEntidad = "tipunimedcom"
        Me.cmbmatanexo_5.CbBuscarPosicion = 0
        Me.cmbmatanexo_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Valores
        Me.cmbmatanexo_5.ContextMenuStrip = Me.CMCombo
        Me.cmbmatanexo_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmatanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmatanexo_5.ForeColor = System.Drawing.Color.Black
        Me.cmbmatanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmatanexo_5.FormattingEnabled = True
        Me.cmbmatanexo_5.Location = New System.Drawing.Point(680, 116)
        Me.cmbmatanexo_5.Name = "cmbmatanexo_5"
        Me.cmbmatanexo_5.Size = New System.Drawing.Size(104, 21)
        Me.cmbmatanexo_5.TabIndex = 13
        Me.cmbmatanexo_5.Tag = "5"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(12, 209)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx45.TabIndex = 10058
        Me.LabelEx45.Text = "Observaciones"
        '
        'txtmatanexo_19
        '
        Me.txtmatanexo_19.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_19.CbBuscarEntidad = Nothing
        Me.txtmatanexo_19.CbBuscarPosicion = 0
        Me.txtmatanexo_19.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_19.CbEsRequerido = False
        Me.txtmatanexo_19.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatanexo_19.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtmatanexo_19.CbUserValues = Nothing
        Me.txtmatanexo_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_19.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_19.Location = New System.Drawing.Point(12, 224)
        Me.txtmatanexo_19.Multiline = True
        Me.txtmatanexo_19.Name = "txtmatanexo_19"
        Me.txtmatanexo_19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmatanexo_19.Size = New System.Drawing.Size(783, 61)
        Me.txtmatanexo_19.TabIndex = 12
        Me.txtmatanexo_19.Tag = "19"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(49, 95)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx25.TabIndex = 10166
        Me.LabelEx25.Text = "Tipo"
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx80.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx80.Location = New System.Drawing.Point(15, 26)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx80.TabIndex = 10150
        Me.LabelEx80.Text = "Proveedor"
        '
        'proveedor3_1
        '
        Me.proveedor3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor3_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor3_1.CbBuscarEntidad = "Proveedor"
        Me.proveedor3_1.CbBuscarPosicion = 1
        Me.proveedor3_1.CbDecimals = CType(2, Byte)
        Me.proveedor3_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor3_1.CbEsRequerido = False
        Me.proveedor3_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.proveedor3_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedor3_1.CbUserValues = Nothing
        Me.proveedor3_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor3_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor3_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor3_1.Location = New System.Drawing.Point(16, 42)
        Me.proveedor3_1.Name = "proveedor3_1"
        Me.proveedor3_1.ReadOnly = True
        Me.proveedor3_1.Size = New System.Drawing.Size(234, 20)
        Me.proveedor3_1.TabIndex = 10146
        Me.proveedor3_1.Tag = "24"
        '
        'txtmatanexo_14
        '
        Me.txtmatanexo_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_14.CbBuscarEntidad = "Proveedor"
        Me.txtmatanexo_14.CbBuscarPosicion = 0
        Me.txtmatanexo_14.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_14.CbEsRequerido = False
        Me.txtmatanexo_14.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatanexo_14.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatanexo_14.CbUserValues = Nothing
        Me.txtmatanexo_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_14.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_14.Location = New System.Drawing.Point(142, 228)
        Me.txtmatanexo_14.Name = "txtmatanexo_14"
        Me.txtmatanexo_14.ReadOnly = True
        Me.txtmatanexo_14.Size = New System.Drawing.Size(27, 20)
        Me.txtmatanexo_14.TabIndex = 10144
        Me.txtmatanexo_14.Tag = "14"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(438, 22)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx19.TabIndex = 10072
        Me.LabelEx19.Text = "Compra"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(250, 26)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx18.TabIndex = 10071
        Me.LabelEx18.Text = "Fecha "
        '
        'txtmatanexo_17
        '
        Me.txtmatanexo_17.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_17.CbBuscarEntidad = Nothing
        Me.txtmatanexo_17.CbBuscarPosicion = 0
        Me.txtmatanexo_17.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_17.CbEsRequerido = False
        Me.txtmatanexo_17.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtmatanexo_17.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtmatanexo_17.CbUserValues = Nothing
        Me.txtmatanexo_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_17.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_17.Location = New System.Drawing.Point(489, 20)
        Me.txtmatanexo_17.Name = "txtmatanexo_17"
        Me.txtmatanexo_17.Size = New System.Drawing.Size(179, 20)
        Me.txtmatanexo_17.TabIndex = 0
        Me.txtmatanexo_17.Tag = "17"
        Me.txtmatanexo_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(417, 179)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx6.TabIndex = 10067
        Me.LabelEx6.Text = "Medio Compra"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(329, 26)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx16.TabIndex = 10063
        Me.LabelEx16.Text = "Precio "
        '
        'txtmatanexo_12
        '
        Me.txtmatanexo_12.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_12.CbBuscarEntidad = Nothing
        Me.txtmatanexo_12.CbBuscarPosicion = 0
        Me.txtmatanexo_12.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_12.CbEsRequerido = False
        Me.txtmatanexo_12.CbFormat = CLPTextBox.tbFormats.Fecha
        Me.txtmatanexo_12.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtmatanexo_12.CbUserValues = Nothing
        Me.txtmatanexo_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_12.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_12.Location = New System.Drawing.Point(489, 42)
        Me.txtmatanexo_12.Name = "txtmatanexo_12"
        Me.txtmatanexo_12.Size = New System.Drawing.Size(179, 20)
        Me.txtmatanexo_12.TabIndex = 1
        Me.txtmatanexo_12.Tag = "12"
        Me.txtmatanexo_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(449, 47)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx20.TabIndex = 10061
        Me.LabelEx20.Text = "Venta"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(477, 133)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx17.TabIndex = 10058
        Me.LabelEx17.Text = "Iva"
        '
        'txtmatanexo_9
        '
        Me.txtmatanexo_9.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_9.CbBuscarEntidad = Nothing
        Me.txtmatanexo_9.CbBuscarPosicion = 0
        Me.txtmatanexo_9.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_9.CbEsRequerido = False
        Me.txtmatanexo_9.CbFormat = CLPTextBox.tbFormats.Numericos_Decimales
        Me.txtmatanexo_9.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtmatanexo_9.CbUserValues = Nothing
        Me.txtmatanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_9.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_9.Location = New System.Drawing.Point(729, 21)
        Me.txtmatanexo_9.MaxLength = 8
        Me.txtmatanexo_9.Name = "txtmatanexo_9"
        Me.txtmatanexo_9.Size = New System.Drawing.Size(57, 20)
        Me.txtmatanexo_9.TabIndex = 5
        Me.txtmatanexo_9.Tag = "9"
        Me.txtmatanexo_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(695, 25)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(33, 13)
        Me.LabelEx14.TabIndex = 10054
        Me.LabelEx14.Text = "Neto"
        '
        'txtmatanexo_10
        '
        Me.txtmatanexo_10.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_10.CausesValidation = False
        Me.txtmatanexo_10.CbBuscarEntidad = Nothing
        Me.txtmatanexo_10.CbBuscarPosicion = 0
        Me.txtmatanexo_10.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_10.CbEsRequerido = False
        Me.txtmatanexo_10.CbFormat = CLPTextBox.tbFormats.Numericos_Decimales
        Me.txtmatanexo_10.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtmatanexo_10.CbUserValues = Nothing
        Me.txtmatanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_10.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_10.Location = New System.Drawing.Point(508, 109)
        Me.txtmatanexo_10.MaxLength = 10
        Me.txtmatanexo_10.Name = "txtmatanexo_10"
        Me.txtmatanexo_10.Size = New System.Drawing.Size(85, 20)
        Me.txtmatanexo_10.TabIndex = 10
        Me.txtmatanexo_10.Tag = "10"
        Me.txtmatanexo_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(691, 47)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(38, 13)
        Me.LabelEx13.TabIndex = 10052
        Me.LabelEx13.Text = "Bruto"
        '
        'txtmatanexo_8
        '
        Me.txtmatanexo_8.BackColor = System.Drawing.Color.White
        Me.txtmatanexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_8.CausesValidation = False
        Me.txtmatanexo_8.CbBuscarEntidad = Nothing
        Me.txtmatanexo_8.CbBuscarPosicion = 0
        Me.txtmatanexo_8.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_8.CbEsRequerido = False
        Me.txtmatanexo_8.CbFormat = CLPTextBox.tbFormats.Numericos_Decimales
        Me.txtmatanexo_8.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtmatanexo_8.CbUserValues = Nothing
        Me.txtmatanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_8.ForeColor = System.Drawing.Color.Black
        Me.txtmatanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_8.Location = New System.Drawing.Point(729, 43)
        Me.txtmatanexo_8.MaxLength = 8
        Me.txtmatanexo_8.Name = "txtmatanexo_8"
        Me.txtmatanexo_8.Size = New System.Drawing.Size(57, 20)
        Me.txtmatanexo_8.TabIndex = 6
        Me.txtmatanexo_8.Tag = "8"
        Me.txtmatanexo_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(465, 110)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx12.TabIndex = 10050
        Me.LabelEx12.Text = "Venta"
        '
        'txtmatanexo_7
        '
        Me.txtmatanexo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_7.CausesValidation = False
        Me.txtmatanexo_7.CbBuscarEntidad = Nothing
        Me.txtmatanexo_7.CbBuscarPosicion = 0
        Me.txtmatanexo_7.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_7.CbEsRequerido = False
        Me.txtmatanexo_7.CbFormat = CLPTextBox.tbFormats.Numericos_Decimales
        Me.txtmatanexo_7.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatanexo_7.CbUserValues = Nothing
        Me.txtmatanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_7.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_7.Location = New System.Drawing.Point(704, 185)
        Me.txtmatanexo_7.MaxLength = 8
        Me.txtmatanexo_7.Name = "txtmatanexo_7"
        Me.txtmatanexo_7.ReadOnly = True
        Me.txtmatanexo_7.Size = New System.Drawing.Size(80, 20)
        Me.txtmatanexo_7.TabIndex = 7
        Me.txtmatanexo_7.Tag = "7"
        Me.txtmatanexo_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(659, 190)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx10.TabIndex = 10046
        Me.LabelEx10.Text = "Actual"
        '
        'txtmatanexo_1
        '
        Me.txtmatanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_1.CbBuscarEntidad = Nothing
        Me.txtmatanexo_1.CbBuscarPosicion = 0
        Me.txtmatanexo_1.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_1.CbEsRequerido = False
        Me.txtmatanexo_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatanexo_1.CbUserValues = Nothing
        Me.txtmatanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_1.Location = New System.Drawing.Point(232, 241)
        Me.txtmatanexo_1.Name = "txtmatanexo_1"
        Me.txtmatanexo_1.ReadOnly = True
        Me.txtmatanexo_1.Size = New System.Drawing.Size(24, 20)
        Me.txtmatanexo_1.TabIndex = 10039
        Me.txtmatanexo_1.Tag = "1"
        '
        'cmbmatanexo_11
        '
        Me.cmbmatanexo_11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmatanexo_11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmatanexo_11.BackColor = System.Drawing.Color.White
        Me.cmbmatanexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbmatanexo_11.CbBuscarEntidad = "tipiva"
        Me.cmbmatanexo_11.CbBuscarPosicion = 0
        Me.cmbmatanexo_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Valores
        Me.cmbmatanexo_11.ContextMenuStrip = Me.CMCombo
        Me.cmbmatanexo_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbmatanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbmatanexo_11.ForeColor = System.Drawing.Color.Black
        Me.cmbmatanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbmatanexo_11.FormattingEnabled = True
        Me.cmbmatanexo_11.Location = New System.Drawing.Point(509, 131)
        Me.cmbmatanexo_11.Name = "cmbmatanexo_11"
        Me.cmbmatanexo_11.Size = New System.Drawing.Size(83, 21)
        Me.cmbmatanexo_11.TabIndex = 11
        Me.cmbmatanexo_11.Tag = "11"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(49, 165)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(69, 13)
        Me.LabelEx4.TabIndex = 10037
        Me.LabelEx4.Text = "Subfamilia "
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(49, 131)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx3.TabIndex = 10036
        Me.LabelEx3.Text = "Familia"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(628, 120)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx2.TabIndex = 10035
        Me.LabelEx2.Text = "Compra"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(639, 97)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx9.TabIndex = 10034
        Me.LabelEx9.Text = "Venta"
        '
        'txtmatanexo_0
        '
        Me.txtmatanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatanexo_0.CbBuscarEntidad = Nothing
        Me.txtmatanexo_0.CbBuscarPosicion = 0
        Me.txtmatanexo_0.CbDecimals = CType(2, Byte)
        Me.txtmatanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatanexo_0.CbEsRequerido = False
        Me.txtmatanexo_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatanexo_0.CbUserValues = Nothing
        Me.txtmatanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatanexo_0.Location = New System.Drawing.Point(175, 228)
        Me.txtmatanexo_0.Name = "txtmatanexo_0"
        Me.txtmatanexo_0.ReadOnly = True
        Me.txtmatanexo_0.Size = New System.Drawing.Size(24, 20)
        Me.txtmatanexo_0.TabIndex = 10033
        Me.txtmatanexo_0.Tag = "0"
        '
        'LabelEx90
        '
        Me.LabelEx90.AutoSize = True
        Me.LabelEx90.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx90.Location = New System.Drawing.Point(629, 144)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx90.TabIndex = 10032
        Me.LabelEx90.Text = "Interna"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape1, Me.RectangleShape8, Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape3, Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 366)
        Me.ShapeContainer1.TabIndex = 10176
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(410, 129)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(198, 24)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(12, 85)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(388, 121)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.Location = New System.Drawing.Point(678, 10)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(115, 58)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Location = New System.Drawing.Point(435, 10)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(236, 58)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(410, 85)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(198, 122)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(622, 180)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(171, 27)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(621, 85)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(173, 85)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(11, 10)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(414, 59)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Key = "matfacturacompra"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "-1"
        Me.UiTabPage2.Text = "Factura Compra"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.LabelEx30)
        Me.UiTabPage3.Controls.Add(Me.LabelEx31)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_6)
        Me.UiTabPage3.Controls.Add(Me.LabelEx97)
        Me.UiTabPage3.Controls.Add(Me.LabelEx89)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_3)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarProveedor_Material)
        Me.UiTabPage3.Controls.Add(Me.LabelEx73)
        Me.UiTabPage3.Controls.Add(Me.proveedor_1)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_2)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_5)
        Me.UiTabPage3.Controls.Add(Me.LabelEx88)
        Me.UiTabPage3.Controls.Add(Me.LabelEx27)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_4)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_1)
        Me.UiTabPage3.Controls.Add(Me.txtrlmatpro_0)
        Me.UiTabPage3.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage3.Key = "rlmatpro"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "300"
        Me.UiTabPage3.Text = "Proveedor"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(179, 31)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx30.TabIndex = 10186
        Me.LabelEx30.Text = "%"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(107, 12)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx31.TabIndex = 10184
        Me.LabelEx31.Text = "Descuento"
        '
        'txtrlmatpro_6
        '
        Me.txtrlmatpro_6.BackColor = System.Drawing.Color.White
        Me.txtrlmatpro_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatpro_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatpro_6.CbBuscarEntidad = Nothing
        Me.txtrlmatpro_6.CbBuscarPosicion = 0
        Me.txtrlmatpro_6.CbDecimals = CType(2, Byte)
        Me.txtrlmatpro_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatpro_6.CbEsRequerido = False
        Me.txtrlmatpro_6.CbFormat = CLPTextBox.tbFormats.Numericos_Decimales
        Me.txtrlmatpro_6.CbTipoTexto = CLPTextBox.TipTexto.Valores
        Me.txtrlmatpro_6.CbUserValues = Nothing
        Me.txtrlmatpro_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatpro_6.ForeColor = System.Drawing.Color.Black
        Me.txtrlmatpro_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatpro_6.Location = New System.Drawing.Point(107, 28)
        Me.txtrlmatpro_6.Name = "txtrlmatpro_6"
        Me.txtrlmatpro_6.Size = New System.Drawing.Size(69, 20)
    End Sub
End Class

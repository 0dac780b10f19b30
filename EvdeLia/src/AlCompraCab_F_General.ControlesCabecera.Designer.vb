Partial Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.cmbalcompraanexo_3.ContextMenuStrip = Me.CMCombo
        Me.cmbalcompraanexo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalcompraanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalcompraanexo_3.ForeColor = System.Drawing.Color.Black
        Me.cmbalcompraanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalcompraanexo_3.FormattingEnabled = True
        Me.cmbalcompraanexo_3.Location = New System.Drawing.Point(377, 58)
        Me.cmbalcompraanexo_3.Name = "cmbalcompraanexo_3"
        Me.cmbalcompraanexo_3.Size = New System.Drawing.Size(317, 21)
        Me.cmbalcompraanexo_3.TabIndex = 2
        Me.cmbalcompraanexo_3.Tag = "3"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(374, 44)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx12.TabIndex = 222222228
        Me.LabelEx12.Text = "Firma Revisión"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(48, 41)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx10.TabIndex = 222222227
        Me.LabelEx10.Text = "Firma Realización"
        '
        'txtalcompraanexo_1
        '
        Me.txtalcompraanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompraanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompraanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompraanexo_1.CbBuscarEntidad = Nothing
        Me.txtalcompraanexo_1.CbBuscarPosicion = 0
        Me.txtalcompraanexo_1.CbDecimals = CType(2, Byte)
        Me.txtalcompraanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompraanexo_1.CbEsRequerido = False
        Me.txtalcompraanexo_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtalcompraanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalcompraanexo_1.CbUserValues = Nothing
        Me.txtalcompraanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompraanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtalcompraanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompraanexo_1.Location = New System.Drawing.Point(361, 58)
        Me.txtalcompraanexo_1.Name = "txtalcompraanexo_1"
        Me.txtalcompraanexo_1.ReadOnly = True
        Me.txtalcompraanexo_1.Size = New System.Drawing.Size(10, 20)
        Me.txtalcompraanexo_1.TabIndex = 222222222
        Me.txtalcompraanexo_1.Tag = "1"
        '
        'txtalcompraanexo_0
        '
        Me.txtalcompraanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompraanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompraanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompraanexo_0.CbBuscarEntidad = Nothing
        Me.txtalcompraanexo_0.CbBuscarPosicion = 0
        Me.txtalcompraanexo_0.CbDecimals = CType(2, Byte)
        Me.txtalcompraanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompraanexo_0.CbEsRequerido = False
        Me.txtalcompraanexo_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtalcompraanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtalcompraanexo_0.CbUserValues = Nothing
        Me.txtalcompraanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompraanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtalcompraanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompraanexo_0.Location = New System.Drawing.Point(315, 58)
        Me.txtalcompraanexo_0.Name = "txtalcompraanexo_0"
        Me.txtalcompraanexo_0.ReadOnly = True
        Me.txtalcompraanexo_0.Size = New System.Drawing.Size(10, 20)
        Me.txtalcompraanexo_0.TabIndex = 111111111
        Me.txtalcompraanexo_0.Tag = "0"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(394, 72)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx3.TabIndex = 10239
        Me.LabelEx3.Text = "Tipo Proveedor"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(424, 37)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(98, 13)
        Me.LabelEx2.TabIndex = 10238
        Me.LabelEx2.Text = "Estado Albarán  "
        '
        'text_6
        '
        Me.text_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.CbBuscarEntidad = "tipproveedor"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Combo
        Me.text_6.ContextMenuStrip = Me.CMCombo
        Me.text_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.FormattingEnabled = True
        Me.text_6.Location = New System.Drawing.Point(397, 86)
        Me.text_6.Name = "text_6"
        Me.text_6.Size = New System.Drawing.Size(218, 21)
        Me.text_6.TabIndex = 3
        Me.text_6.Tag = "6"
        '
        'text_7
        '
        Me.text_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_7.BackColor = System.Drawing.Color.White
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.CbBuscarEntidad = "tipestadoalcompracab"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Combo
        Me.text_7.ContextMenuStrip = Me.CMCombo
        Me.text_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Black
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.FormattingEnabled = True
        Me.text_7.Location = New System.Drawing.Point(425, 51)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(190, 21)
        Me.text_7.TabIndex = 2
        Me.text_7.Tag = "7"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = Nothing
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(3, 121)
        Me.text_8.Multiline = True
        Me.text_8.Name = "text_8"
        Me.text_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_8.Size = New System.Drawing.Size(625, 39)
        Me.text_8.TabIndex = 4
        Me.text_8.Tag = "8"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "Proveedor"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(244, 123)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(31, 20)
        Me.text_3.TabIndex = 10235
        Me.text_3.Tag = "3"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(32, 73)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(140, 13)
        Me.LabelEx1.TabIndex = 10234
        Me.LabelEx1.Text = "Razón Social Proveedor"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = "Proveedor"
        Me.text_5.CbBuscarPosicion = 2
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(32, 86)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(361, 20)
        Me.text_5.TabIndex = 10233
        Me.text_5.Tag = "5"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Proveedor"
        Me.text_4.CbBuscarPosicion = 1
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(32, 86)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(340, 20)
        Me.text_4.TabIndex = 10231
        Me.text_4.Tag = "4"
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
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(5, 13)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(191, 20)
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
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(67, 122)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(26, 20)
        Me.text_0.TabIndex = 10232
        Me.text_0.Tag = "0"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(2, 106)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx18.TabIndex = 10228
        Me.LabelEx18.Text = "Observaciones"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(303, 13)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(96, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(7, 1)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx8.TabIndex = 10227
        Me.LabelEx8.Text = "Nº Oficial "
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(306, -1)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx4.TabIndex = 10226
        Me.LabelEx4.Text = "F. Realización  "
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(30, 38)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx5.TabIndex = 10241
        Me.LabelEx5.Text = "Condición Pago"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(212, 38)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx7.TabIndex = 10243
        Me.LabelEx7.Text = "Forma Pago"
        '
        'text_10
        '
        Me.text_10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.CbBuscarEntidad = "tipformapago"
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Combo
        Me.text_10.ContextMenuStrip = Me.CMCombo
        Me.text_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.FormattingEnabled = True
        Me.text_10.Location = New System.Drawing.Point(214, 52)
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(205, 21)
        Me.text_10.TabIndex = 10242
        Me.text_10.Tag = "10"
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
        Me.text_20.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_20.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_20.CbUserValues = Nothing
        Me.text_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_20.ForeColor = System.Drawing.Color.Red
        Me.text_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_20.Location = New System.Drawing.Point(86, 151)
        Me.text_20.Name = "text_20"
        Me.text_20.ReadOnly = True
        Me.text_20.Size = New System.Drawing.Size(70, 20)
        Me.text_20.TabIndex = 10415
        Me.text_20.Tag = "20"
        Me.text_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_19
        '
        Me.text_19.BackColor = System.Drawing.Color.White
        Me.text_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_19.CbBuscarEntidad = Nothing
        Me.text_19.CbBuscarPosicion = 0
        Me.text_19.CbDecimals = CType(2, Byte)
        Me.text_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_19.CbEsRequerido = False
        Me.text_19.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_19.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_19.CbUserValues = Nothing
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Black
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.Location = New System.Drawing.Point(32, 148)
        Me.text_19.Name = "text_19"
        Me.text_19.Size = New System.Drawing.Size(35, 20)
        Me.text_19.TabIndex = 10405
        Me.text_19.Tag = "19"
        Me.text_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx11
        '
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(8, 153)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(24, 13)
        Me.LabelEx11.TabIndex = 10414
        Me.LabelEx11.Text = "R.F.           "
        Me.LabelEx11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.text_18.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_18.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_18.CbUserValues = Nothing
        Me.text_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_18.ForeColor = System.Drawing.Color.Red
        Me.text_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_18.Location = New System.Drawing.Point(86, 128)
        Me.text_18.Name = "text_18"
        Me.text_18.ReadOnly = True
        Me.text_18.Size = New System.Drawing.Size(70, 20)
        Me.text_18.TabIndex = 10404
        Me.text_18.Tag = "18"
        Me.text_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_16.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_16.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Red
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(86, 101)
        Me.text_16.Name = "text_16"
        Me.text_16.ReadOnly = True
        Me.text_16.Size = New System.Drawing.Size(70, 20)
        Me.text_16.TabIndex = 10402
        Me.text_16.Tag = "16"
        Me.text_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(4, 103)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx16.TabIndex = 10413
        Me.LabelEx16.Text = "IVA :"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx13
        '
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(4, 129)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx13.TabIndex = 10412
        Me.LabelEx13.Text = "R.E.             %"
        Me.LabelEx13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx9
        '
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(6, 177)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx9.TabIndex = 10411
        Me.LabelEx9.Text = "Total:"
        Me.LabelEx9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.text_13.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_13.CbUserValues = Nothing
        Me.text_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_13.ForeColor = System.Drawing.Color.Red
        Me.text_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_13.Location = New System.Drawing.Point(86, 31)
        Me.text_13.Name = "text_13"
        Me.text_13.ReadOnly = True
        Me.text_13.Size = New System.Drawing.Size(70, 20)
        Me.text_13.TabIndex = 10399
        Me.text_13.Tag = "13"
        Me.text_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_15
        '
        Me.text_15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_15.BackColor = System.Drawing.Color.White
        Me.text_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_15.CbBuscarEntidad = "tipiva"
        Me.text_15.CbBuscarPosicion = 0
        Me.text_15.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Combo
        Me.text_15.ContextMenuStrip = Me.CMCombo
        Me.text_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_15.ForeColor = System.Drawing.Color.Black
        Me.text_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_15.FormattingEnabled = True
        Me.text_15.Location = New System.Drawing.Point(32, 100)
        Me.text_15.Name = "text_15"
        Me.text_15.Size = New System.Drawing.Size(52, 21)
        Me.text_15.TabIndex = 10401
        Me.text_15.Tag = "15"
        '
        'LabelEx32
        '
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(6, 78)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx32.TabIndex = 10409
        Me.LabelEx32.Text = "Base Imp.:"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx34
        '
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(6, 11)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx34.TabIndex = 10408
        Me.LabelEx34.Text = "Imp. Lineas :"
        Me.LabelEx34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx37
        '
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(6, 33)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx37.TabIndex = 10407
        Me.LabelEx37.Text = "Desc.          %:"
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'text_27
        '
        Me.text_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_27.CbBuscarEntidad = "CfgContador"
        Me.text_27.CbBuscarPosicion = 1
        Me.text_27.CbDecimals = CType(2, Byte)
        Me.text_27.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_27.CbEsRequerido = False
        Me.text_27.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_27.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_27.CbUserValues = Nothing
        Me.text_27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_27.ForeColor = System.Drawing.Color.Red
        Me.text_27.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_27.Location = New System.Drawing.Point(224, 13)
        Me.text_27.Name = "text_27"
        Me.text_27.ReadOnly = True
        Me.text_27.Size = New System.Drawing.Size(76, 20)
        Me.text_27.TabIndex = 4324262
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
        Me.text_22.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_22.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_22.CbUserValues = Nothing
        Me.text_22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_22.ForeColor = System.Drawing.Color.Red
        Me.text_22.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_22.Location = New System.Drawing.Point(261, 13)
        Me.text_22.Name = "text_22"
        Me.text_22.ReadOnly = True
        Me.text_22.Size = New System.Drawing.Size(11, 20)
        Me.text_22.TabIndex = 4324260
        Me.text_22.Tag = "22"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(227, -1)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx46.TabIndex = 4324259
        Me.LabelEx46.Text = "Contador"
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
        Me.text_17.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_17.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_17.CbUserValues = Nothing
        Me.text_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_17.ForeColor = System.Drawing.Color.Black
        Me.text_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_17.Location = New System.Drawing.Point(32, 126)
        Me.text_17.MaxLength = 50
        Me.text_17.Name = "text_17"
        Me.text_17.Size = New System.Drawing.Size(35, 20)
        Me.text_17.TabIndex = 10418
        Me.text_17.Tag = "17"
        Me.text_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_12.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_12.CbTipoTexto = CLPTextBox.TipTexto.Cadena
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Black
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(37, 30)
        Me.text_12.MaxLength = 50
        Me.text_12.Name = "text_12"
        Me.text_12.Size = New System.Drawing.Size(31, 20)
        Me.text_12.TabIndex = 10417
        Me.text_12.Tag = "12"
        Me.text_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_21
        '
        Me.text_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_21.CbBuscarEntidad = Nothing
        Me.text_21.CbBuscarPosicion = 0
        Me.text_21.CbDecimals = CType(2, Byte)
        Me.text_21.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_21.CbEsRequerido = False
        Me.text_21.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_21.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_21.CbUserValues = Nothing
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Red
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Location = New System.Drawing.Point(64, 175)
        Me.text_21.Name = "text_21"
        Me.text_21.ReadOnly = True
        Me.text_21.Size = New System.Drawing.Size(92, 20)
        Me.text_21.TabIndex = 10370
        Me.text_21.Tag = "21"
        Me.text_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_14.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_14.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_14.CbUserValues = Nothing
        Me.text_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_14.ForeColor = System.Drawing.Color.Red
        Me.text_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_14.Location = New System.Drawing.Point(86, 77)
        Me.text_14.Name = "text_14"
        Me.text_14.ReadOnly = True
        Me.text_14.Size = New System.Drawing.Size(70, 20)
        Me.text_14.TabIndex = 10369
        Me.text_14.Tag = "14"
        Me.text_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_11.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.text_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(86, 10)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(70, 20)
        Me.text_11.TabIndex = 10368
        Me.text_11.Tag = "11"
        Me.text_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "cnpago"
        Me.text_9.CbBuscarPosicion = 0
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_9.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(77, 51)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(100, 20)
        Me.text_9.TabIndex = 4324263
        Me.text_9.Tag = "9"
        '
        'text_28
        '
        Me.text_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_28.CbBuscarEntidad = "cnpago"
    End Sub
End Class

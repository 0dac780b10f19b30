Partial Class AlVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(513, 60)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx26.TabIndex = 117
        Me.LabelEx26.Text = "Peso Neto"
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(300, 51)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx27.TabIndex = 116
        Me.LabelEx27.Text = "Matrícula"
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(518, 81)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx22.TabIndex = 115
        Me.LabelEx22.Text = "Nº Bultos"
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(540, 124)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx23.TabIndex = 114
        Me.LabelEx23.Text = "Total"
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(474, 103)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx24.TabIndex = 113
        Me.LabelEx24.Text = "Nº Contenedores"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "alventaseguimiento"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "-1"
        Me.UiTabPage3.Text = "Seguimiento"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.LabelEx4)
        Me.UiTabPage5.Controls.Add(Me.cmbalventaanexo_10)
        Me.UiTabPage5.Controls.Add(Me.cmbalventaanexo_9)
        Me.UiTabPage5.Controls.Add(Me.LabelEx7)
        Me.UiTabPage5.Controls.Add(Me.LabelEx10)
        Me.UiTabPage5.Controls.Add(Me.cmbalventaanexo_7)
        Me.UiTabPage5.Controls.Add(Me.cmbalventaanexo_8)
        Me.UiTabPage5.Controls.Add(Me.LabelEx12)
        Me.UiTabPage5.Controls.Add(Me.txtalventaanexo_2)
        Me.UiTabPage5.Controls.Add(Me.txtalventaanexo_0)
        Me.UiTabPage5.Controls.Add(Me.txtalventaanexo_1)
        Me.UiTabPage5.Controls.Add(Me.LabelEx15)
        Me.UiTabPage5.Controls.Add(Me.txtalventaanexo_6)
        Me.UiTabPage5.Controls.Add(Me.LabelEx17)
        Me.UiTabPage5.Controls.Add(Me.txtalventaanexo_5)
        Me.UiTabPage5.Controls.Add(Me.txtalventaanexo_4)
        Me.UiTabPage5.Controls.Add(Me.txtalventaanexo_3)
        Me.UiTabPage5.Controls.Add(Me.LabelEx39)
        Me.UiTabPage5.Controls.Add(Me.LabelEx60)
        Me.UiTabPage5.Controls.Add(Me.LabelEx61)
        Me.UiTabPage5.Key = "alventaanexo"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "150"
        Me.UiTabPage5.Text = "Anexo"
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(353, 135)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx4.TabIndex = 10285
        Me.LabelEx4.Text = "Estado"
        '
        'cmbalventaanexo_10
        '
        Me.cmbalventaanexo_10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbalventaanexo_10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbalventaanexo_10.BackColor = System.Drawing.Color.White
        Me.cmbalventaanexo_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalventaanexo_10.CbBuscarEntidad = "tipfirmaprob"
        Me.cmbalventaanexo_10.CbBuscarPosicion = 0
        Me.cmbalventaanexo_10.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.cmbalventaanexo_10.ContextMenuStrip = Me.CMCombo
        Me.cmbalventaanexo_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalventaanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalventaanexo_10.ForeColor = System.Drawing.Color.Black
        Me.cmbalventaanexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalventaanexo_10.FormattingEnabled = True
        Me.cmbalventaanexo_10.Location = New System.Drawing.Point(404, 74)
        Me.cmbalventaanexo_10.Name = "cmbalventaanexo_10"
        Me.cmbalventaanexo_10.Size = New System.Drawing.Size(270, 21)
        Me.cmbalventaanexo_10.TabIndex = 6
        Me.cmbalventaanexo_10.Tag = "10"
        '
        'cmbalventaanexo_9
        '
        Me.cmbalventaanexo_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbalventaanexo_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbalventaanexo_9.BackColor = System.Drawing.Color.White
        Me.cmbalventaanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalventaanexo_9.CbBuscarEntidad = "tipfirmrev"
        Me.cmbalventaanexo_9.CbBuscarPosicion = 0
        Me.cmbalventaanexo_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.cmbalventaanexo_9.ContextMenuStrip = Me.CMCombo
        Me.cmbalventaanexo_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalventaanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalventaanexo_9.ForeColor = System.Drawing.Color.Black
        Me.cmbalventaanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalventaanexo_9.FormattingEnabled = True
        Me.cmbalventaanexo_9.Location = New System.Drawing.Point(404, 102)
        Me.cmbalventaanexo_9.Name = "cmbalventaanexo_9"
        Me.cmbalventaanexo_9.Size = New System.Drawing.Size(270, 21)
        Me.cmbalventaanexo_9.TabIndex = 7
        Me.cmbalventaanexo_9.Tag = "9"
        '
        'LabelEx7
        '
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(291, 105)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx7.TabIndex = 10284
        Me.LabelEx7.Text = "Firma Revisión"
        Me.LabelEx7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx10
        '
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(291, 77)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx10.TabIndex = 10283
        Me.LabelEx10.Text = "Firma Aprobación"
        Me.LabelEx10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbalventaanexo_7
        '
        Me.cmbalventaanexo_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbalventaanexo_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbalventaanexo_7.BackColor = System.Drawing.Color.White
        Me.cmbalventaanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalventaanexo_7.CbBuscarEntidad = "tipestado"
        Me.cmbalventaanexo_7.CbBuscarPosicion = 0
        Me.cmbalventaanexo_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.cmbalventaanexo_7.ContextMenuStrip = Me.CMCombo
        Me.cmbalventaanexo_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalventaanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalventaanexo_7.ForeColor = System.Drawing.Color.Black
        Me.cmbalventaanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalventaanexo_7.FormattingEnabled = True
        Me.cmbalventaanexo_7.Location = New System.Drawing.Point(404, 130)
        Me.cmbalventaanexo_7.Name = "cmbalventaanexo_7"
        Me.cmbalventaanexo_7.Size = New System.Drawing.Size(270, 21)
        Me.cmbalventaanexo_7.TabIndex = 8
        Me.cmbalventaanexo_7.Tag = "7"
        '
        'cmbalventaanexo_8
        '
        Me.cmbalventaanexo_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbalventaanexo_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbalventaanexo_8.BackColor = System.Drawing.Color.White
        Me.cmbalventaanexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalventaanexo_8.CbBuscarEntidad = "tipfirmreal"
        Me.cmbalventaanexo_8.CbBuscarPosicion = 0
        Me.cmbalventaanexo_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.cmbalventaanexo_8.ContextMenuStrip = Me.CMCombo
        Me.cmbalventaanexo_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalventaanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalventaanexo_8.ForeColor = System.Drawing.Color.Black
        Me.cmbalventaanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalventaanexo_8.FormattingEnabled = True
        Me.cmbalventaanexo_8.Location = New System.Drawing.Point(404, 46)
        Me.cmbalventaanexo_8.Name = "cmbalventaanexo_8"
        Me.cmbalventaanexo_8.Size = New System.Drawing.Size(270, 21)
        Me.cmbalventaanexo_8.TabIndex = 5
        Me.cmbalventaanexo_8.Tag = "8"
        '
        'LabelEx12
        '
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(291, 51)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(107, 13)
        Me.LabelEx12.TabIndex = 10282
        Me.LabelEx12.Text = "Firma Realización"
        Me.LabelEx12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtalventaanexo_2
        '
        Me.txtalventaanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventaanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventaanexo_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtalventaanexo_2.Location = New System.Drawing.Point(179, 47)
        Me.txtalventaanexo_2.Name = "txtalventaanexo_2"
        Me.txtalventaanexo_2.Size = New System.Drawing.Size(108, 20)
        Me.txtalventaanexo_2.TabIndex = 0
        Me.txtalventaanexo_2.Tag = "2"
        '
        'txtalventaanexo_0
        '
        Me.txtalventaanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventaanexo_0.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtalventaanexo_0.CbBuscarPosicion = 0
        Me.txtalventaanexo_0.CbDecimals = CType(2, Byte)
        Me.txtalventaanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventaanexo_0.CbEsRequerido = False
        Me.txtalventaanexo_0.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtalventaanexo_0.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.txtalventaanexo_0.CbUserValues = Nothing
        Me.txtalventaanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventaanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtalventaanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventaanexo_0.Location = New System.Drawing.Point(184, 47)
        Me.txtalventaanexo_0.Name = "txtalventaanexo_0"
        Me.txtalventaanexo_0.ReadOnly = True
        Me.txtalventaanexo_0.Size = New System.Drawing.Size(43, 20)
        Me.txtalventaanexo_0.TabIndex = 10281
        Me.txtalventaanexo_0.Tag = "0"
        '
        'txtalventaanexo_1
        '
        Me.txtalventaanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalventaanexo_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtalventaanexo_1.CbBuscarPosicion = 0
        Me.txtalventaanexo_1.CbDecimals = CType(2, Byte)
        Me.txtalventaanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalventaanexo_1.CbEsRequerido = False
        Me.txtalventaanexo_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.txtalventaanexo_1.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.txtalventaanexo_1.CbUserValues = Nothing
        Me.txtalventaanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventaanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtalventaanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventaanexo_1.Location = New System.Drawing.Point(220, 47)
        Me.txtalventaanexo_1.Name = "txtalventaanexo_1"
        Me.txtalventaanexo_1.ReadOnly = True
        Me.txtalventaanexo_1.Size = New System.Drawing.Size(18, 20)
        Me.txtalventaanexo_1.TabIndex = 10280
        Me.txtalventaanexo_1.Tag = "1"
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(33, 49)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(145, 13)
        Me.LabelEx15.TabIndex = 10277
        Me.LabelEx15.Text = "Fecha Prevista Entrega"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtalventaanexo_6
        '
        Me.txtalventaanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_6.Checked = False
        Me.txtalventaanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventaanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventaanexo_6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtalventaanexo_6.Location = New System.Drawing.Point(179, 139)
        Me.txtalventaanexo_6.Name = "txtalventaanexo_6"
        Me.txtalventaanexo_6.ShowCheckBox = True
        Me.txtalventaanexo_6.Size = New System.Drawing.Size(109, 20)
        Me.txtalventaanexo_6.TabIndex = 4
        Me.txtalventaanexo_6.Tag = "6"
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(44, 145)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(134, 13)
        Me.LabelEx17.TabIndex = 10278
        Me.LabelEx17.Text = "Fecha Fin Validación"
        Me.LabelEx17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtalventaanexo_5
        '
        Me.txtalventaanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventaanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventaanexo_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtalventaanexo_5.Location = New System.Drawing.Point(179, 116)
        Me.txtalventaanexo_5.Name = "txtalventaanexo_5"
        Me.txtalventaanexo_5.Size = New System.Drawing.Size(108, 20)
        Me.txtalventaanexo_5.TabIndex = 3
        Me.txtalventaanexo_5.Tag = "5"
        '
        'txtalventaanexo_4
        '
        Me.txtalventaanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventaanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventaanexo_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtalventaanexo_4.Location = New System.Drawing.Point(179, 93)
        Me.txtalventaanexo_4.Name = "txtalventaanexo_4"
        Me.txtalventaanexo_4.Size = New System.Drawing.Size(108, 20)
        Me.txtalventaanexo_4.TabIndex = 2
        Me.txtalventaanexo_4.Tag = "4"
        '
        'txtalventaanexo_3
        '
        Me.txtalventaanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalventaanexo_3.Checked = False
        Me.txtalventaanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalventaanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalventaanexo_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtalventaanexo_3.Location = New System.Drawing.Point(179, 70)
        Me.txtalventaanexo_3.Name = "txtalventaanexo_3"
        Me.txtalventaanexo_3.ShowCheckBox = True
        Me.txtalventaanexo_3.Size = New System.Drawing.Size(108, 20)
        Me.txtalventaanexo_3.TabIndex = 1
        Me.txtalventaanexo_3.Tag = "3"
        '
        'LabelEx39
        '
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(33, 73)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(145, 13)
        Me.LabelEx39.TabIndex = 10276
        Me.LabelEx39.Text = "Fecha Real Presentación"
        Me.LabelEx39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx60
        '
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(44, 121)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(134, 13)
        Me.LabelEx60.TabIndex = 10275
        Me.LabelEx60.Text = "Fecha Inicio Validación"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx61
        '
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(33, 97)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(145, 13)
        Me.LabelEx61.TabIndex = 10274
        Me.LabelEx61.Text = "Fecha Entrega Cliente"
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'text_3
        '
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.Checked = False
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_3.Location = New System.Drawing.Point(523, 11)
        Me.text_3.Name = "text_3"
        Me.text_3.ShowCheckBox = True
        Me.text_3.Size = New System.Drawing.Size(105, 20)
        Me.text_3.TabIndex = 2
        Me.text_3.Tag = "3"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(421, 12)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(93, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(518, -3)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx43.TabIndex = 10195
        Me.LabelEx43.Text = "Fecha Modificación"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(418, -3)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(95, 13)
        Me.LabelEx44.TabIndex = 10196
        Me.LabelEx44.Text = "Fecha Creación "
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(5, -1)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx1.TabIndex = 10192
        Me.LabelEx1.Text = "Nº Oficial"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(-1, 35)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx3.TabIndex = 10199
        Me.LabelEx3.Text = "Estado Albarán"
        '
        'text_7
        '
        Me.text_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_7.BackColor = System.Drawing.Color.White
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.CbBuscarEntidad = "tipestadoalventa"
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Todo
        Me.text_7.ContextMenuStrip = Me.CMCombo
        Me.text_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Black
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.FormattingEnabled = True
        Me.text_7.Location = New System.Drawing.Point(2, 50)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(171, 21)
        Me.text_7.TabIndex = 3
        Me.text_7.Tag = "7"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(28, 74)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(120, 13)
        Me.LabelEx2.TabIndex = 10198
        Me.LabelEx2.Text = "Razón Social Cliente"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = "Cliente"
        Me.text_6.CbBuscarPosicion = 2
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(31, 89)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(245, 20)
        Me.text_6.TabIndex = 10188
        Me.text_6.Tag = "6"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = "Cliente"
        Me.text_5.CbBuscarPosicion = 1
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(31, 89)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(195, 20)
        Me.text_5.TabIndex = 10187
        Me.text_5.Tag = "5"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.White
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "Cliente"
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(72, 89)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(61, 20)
        Me.text_4.TabIndex = 10197
        Me.text_4.Tag = "4"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.SinFormato
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(3, 14)
        Me.text_1.MaxLength = 50
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(190, 20)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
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
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(6, 123)
        Me.text_8.Multiline = True
        Me.text_8.Name = "text_8"
        Me.text_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_8.Size = New System.Drawing.Size(645, 36)
        Me.text_8.TabIndex = 4
        Me.text_8.Tag = "8"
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
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(9, 123)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(26, 20)
        Me.text_0.TabIndex = 10194
        Me.text_0.Tag = "0"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(11, 110)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx18.TabIndex = 10190
        Me.LabelEx18.Text = "Observaciones"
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
        Me.text_18.CbFormat = CLPTextBox.tbFormats.Importe
        Me.text_18.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_18.CbUserValues = Nothing
        Me.text_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_18.ForeColor = System.Drawing.Color.Red
        Me.text_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_18.Location = New System.Drawing.Point(88, 124)
        Me.text_18.MaxLength = 8
        Me.text_18.Name = "text_18"
        Me.text_18.ReadOnly = True
        Me.text_18.Size = New System.Drawing.Size(68, 20)
        Me.text_18.TabIndex = 10365
        Me.text_18.Tag = "18"
        Me.text_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_21.CbFormat = CLPTextBox.tbFormats.Importe
        Me.text_21.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_21.CbUserValues = Nothing
        Me.text_21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_21.ForeColor = System.Drawing.Color.Red
        Me.text_21.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_21.Location = New System.Drawing.Point(66, 170)
        Me.text_21.MaxLength = 8
        Me.text_21.Name = "text_21"
        Me.text_21.ReadOnly = True
        Me.text_21.Size = New System.Drawing.Size(90, 20)
        Me.text_21.TabIndex = 10367
        Me.text_21.Tag = "21"
        Me.text_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_19.CbFormat = CLPTextBox.tbFormats.Importe
        Me.text_19.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_19.CbUserValues = Nothing
        Me.text_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_19.ForeColor = System.Drawing.Color.Black
        Me.text_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_19.Location = New System.Drawing.Point(34, 146)
        Me.text_19.MaxLength = 8
        Me.text_19.Name = "text_19"
        Me.text_19.Size = New System.Drawing.Size(34, 20)
        Me.text_19.TabIndex = 10366
        Me.text_19.Tag = "19"
        Me.text_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_16.CbFormat = CLPTextBox.tbFormats.Importe
        Me.text_16.CbTipoTexto = CLPTextBox.TipTexto.Todo
        Me.text_16.CbUserValues = Nothing
        Me.text_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_16.ForeColor = System.Drawing.Color.Red
        Me.text_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_16.Location = New System.Drawing.Point(88, 99)
        Me.text_16.MaxLength = 8
        Me.text_16.Name = "text_16"
        Me.text_16.ReadOnly = True
        Me.text_16.Size = New System.Drawing.Size(68, 20)
        Me.text_16.TabIndex = 10363
        Me.text_16.Tag = "16"
        Me.text_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(2, 102)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(27, 13)
        Me.LabelEx16.TabIndex = 10375
        Me.LabelEx16.Text = "IVA :"
        Me.LabelEx16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEx5
        '
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(3, 126)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx5.TabIndex = 10374
        Me.LabelEx5.Text = "R.E.             %"
        Me.LabelEx5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx9
        '
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class

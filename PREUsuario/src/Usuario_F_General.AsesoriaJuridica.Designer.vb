Partial Public Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.UiTabPage18.Controls.Add(Me.txtusuasesoriajuridica_0)
        Me.UiTabPage18.Controls.Add(Me.LabelEx55)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_11)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_8)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_17)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_5)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_10)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_7)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_9)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_6)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_4)
        Me.UiTabPage18.Controls.Add(Me.LabelEx44)
        Me.UiTabPage18.Controls.Add(Me.cmbusuasesoriajuridica_3)
        Me.UiTabPage18.Controls.Add(Me.LabelEx23)
        Me.UiTabPage18.Controls.Add(Me.LabelEx127)
        Me.UiTabPage18.Controls.Add(Me.LabelEx42)
        Me.UiTabPage18.Controls.Add(Me.LabelEx24)
        Me.UiTabPage18.Controls.Add(Me.LabelEx41)
        Me.UiTabPage18.Controls.Add(Me.LabelEx25)
        Me.UiTabPage18.Controls.Add(Me.LabelEx31)
        Me.UiTabPage18.Controls.Add(Me.LabelEx32)
        Me.UiTabPage18.Controls.Add(Me.LabelEx39)
        Me.UiTabPage18.Key = "usuasesoriajuridica"
        Me.UiTabPage18.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage18.Name = "UiTabPage18"
        Me.UiTabPage18.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage18.TabIndex = 23
        Me.UiTabPage18.Tag = "180"
        Me.UiTabPage18.Text = "Asesoría Jurídica"
        '
        'txtusuasesoriajuridica_15
        '
        Me.txtusuasesoriajuridica_15.BackColor = System.Drawing.Color.White
        Me.txtusuasesoriajuridica_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriajuridica_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasesoriajuridica_15.CbBuscarEntidad = Nothing
        Me.txtusuasesoriajuridica_15.CbBuscarPosicion = 0
        Me.txtusuasesoriajuridica_15.CbDecimals = CType(2, Byte)
        Me.txtusuasesoriajuridica_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasesoriajuridica_15.CbEsRequerido = False
        Me.txtusuasesoriajuridica_15.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuasesoriajuridica_15.CbTipoTexto = CLPTextBox.TipTexto.Parrafo
        Me.txtusuasesoriajuridica_15.CbUserValues = Nothing
        Me.txtusuasesoriajuridica_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriajuridica_15.ForeColor = System.Drawing.Color.Black
        Me.txtusuasesoriajuridica_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriajuridica_15.Location = New System.Drawing.Point(8, 241)
        Me.txtusuasesoriajuridica_15.Multiline = True
        Me.txtusuasesoriajuridica_15.Name = "txtusuasesoriajuridica_15"
        Me.txtusuasesoriajuridica_15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuasesoriajuridica_15.Size = New System.Drawing.Size(582, 89)
        Me.txtusuasesoriajuridica_15.TabIndex = 14
        Me.txtusuasesoriajuridica_15.Tag = "15"
        '
        'txtusuasesoriajuridica_14
        '
        Me.txtusuasesoriajuridica_14.BackColor = System.Drawing.Color.White
        Me.txtusuasesoriajuridica_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriajuridica_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasesoriajuridica_14.CbBuscarEntidad = Nothing
        Me.txtusuasesoriajuridica_14.CbBuscarPosicion = 0
        Me.txtusuasesoriajuridica_14.CbDecimals = CType(2, Byte)
        Me.txtusuasesoriajuridica_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasesoriajuridica_14.CbEsRequerido = False
        Me.txtusuasesoriajuridica_14.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuasesoriajuridica_14.CbTipoTexto = CLPTextBox.TipTexto.Parrafo
        Me.txtusuasesoriajuridica_14.CbUserValues = Nothing
        Me.txtusuasesoriajuridica_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriajuridica_14.ForeColor = System.Drawing.Color.Black
        Me.txtusuasesoriajuridica_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriajuridica_14.Location = New System.Drawing.Point(8, 204)
        Me.txtusuasesoriajuridica_14.Name = "txtusuasesoriajuridica_14"
        Me.txtusuasesoriajuridica_14.Size = New System.Drawing.Size(582, 20)
        Me.txtusuasesoriajuridica_14.TabIndex = 13
        Me.txtusuasesoriajuridica_14.Tag = "14"
        '
        'cmbusuasesoriajuridica_12
        '
        Me.cmbusuasesoriajuridica_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_12.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_12.CbBuscarEntidad = "tipderivadoporasjur"
        Me.cmbusuasesoriajuridica_12.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_12.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_12.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_12.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_12.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_12.Location = New System.Drawing.Point(416, 133)
        Me.cmbusuasesoriajuridica_12.Name = "cmbusuasesoriajuridica_12"
        Me.cmbusuasesoriajuridica_12.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_12.TabIndex = 10
        Me.cmbusuasesoriajuridica_12.Tag = "12"
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(10, 225)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx69.TabIndex = 245270
        Me.LabelEx69.Text = "Observaciones"
        Me.LabelEx69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(7, 188)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx49.TabIndex = 245270
        Me.LabelEx49.Text = "Pais :"
        Me.LabelEx49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx119
        '
        Me.LabelEx119.AutoSize = True
        Me.LabelEx119.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx119.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx119.Location = New System.Drawing.Point(54, 165)
        Me.LabelEx119.Name = "LabelEx119"
        Me.LabelEx119.Size = New System.Drawing.Size(94, 13)
        Me.LabelEx119.TabIndex = 245270
        Me.LabelEx119.Text = "Administrativo:"
        Me.LabelEx119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx77
        '
        Me.LabelEx77.AutoSize = True
        Me.LabelEx77.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx77.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx77.Location = New System.Drawing.Point(330, 165)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx77.TabIndex = 245270
        Me.LabelEx77.Text = "Derivación a :"
        Me.LabelEx77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuasesoriajuridica_16
        '
        Me.cmbusuasesoriajuridica_16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_16.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_16.CbBuscarEntidad = "tipadministrativo"
        Me.cmbusuasesoriajuridica_16.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_16.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_16.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_16.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_16.Location = New System.Drawing.Point(149, 160)
        Me.cmbusuasesoriajuridica_16.Name = "cmbusuasesoriajuridica_16"
        Me.cmbusuasesoriajuridica_16.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_16.TabIndex = 11
        Me.cmbusuasesoriajuridica_16.Tag = "16"
        '
        'cmbusuasesoriajuridica_13
        '
        Me.cmbusuasesoriajuridica_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_13.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_13.CbBuscarEntidad = "tipderivacionasjur"
        Me.cmbusuasesoriajuridica_13.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_13.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_13.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_13.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_13.Location = New System.Drawing.Point(416, 160)
        Me.cmbusuasesoriajuridica_13.Name = "cmbusuasesoriajuridica_13"
        Me.cmbusuasesoriajuridica_13.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_13.TabIndex = 12
        Me.cmbusuasesoriajuridica_13.Tag = "13"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx79.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx79.Location = New System.Drawing.Point(327, 137)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx79.TabIndex = 245269
        Me.LabelEx79.Text = "Derivado Por :"
        Me.LabelEx79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuasesoriajuridica_2
        '
        Me.txtusuasesoriajuridica_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriajuridica_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriajuridica_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriajuridica_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuasesoriajuridica_2.Location = New System.Drawing.Point(128, 3)
        Me.txtusuasesoriajuridica_2.Name = "txtusuasesoriajuridica_2"
        Me.txtusuasesoriajuridica_2.Size = New System.Drawing.Size(94, 20)
        Me.txtusuasesoriajuridica_2.TabIndex = 0
        Me.txtusuasesoriajuridica_2.Tag = "2"
        '
        'txtusuasesoriajuridica_1
        '
        Me.txtusuasesoriajuridica_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriajuridica_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriajuridica_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasesoriajuridica_1.CbBuscarEntidad = Nothing
        Me.txtusuasesoriajuridica_1.CbBuscarPosicion = 0
        Me.txtusuasesoriajuridica_1.CbDecimals = CType(2, Byte)
        Me.txtusuasesoriajuridica_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasesoriajuridica_1.CbEsRequerido = False
        Me.txtusuasesoriajuridica_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuasesoriajuridica_1.CbTipoTexto = CLPTextBox.TipTexto.FechaHora
        Me.txtusuasesoriajuridica_1.CbUserValues = Nothing
        Me.txtusuasesoriajuridica_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriajuridica_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuasesoriajuridica_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriajuridica_1.Location = New System.Drawing.Point(179, 3)
        Me.txtusuasesoriajuridica_1.Name = "txtusuasesoriajuridica_1"
        Me.txtusuasesoriajuridica_1.ReadOnly = True
        Me.txtusuasesoriajuridica_1.Size = New System.Drawing.Size(22, 20)
        Me.txtusuasesoriajuridica_1.TabIndex = 101027
        Me.txtusuasesoriajuridica_1.Tag = "1"
        '
        'txtusuasesoriajuridica_0
        '
        Me.txtusuasesoriajuridica_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriajuridica_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasesoriajuridica_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasesoriajuridica_0.CbBuscarEntidad = Nothing
        Me.txtusuasesoriajuridica_0.CbBuscarPosicion = 0
        Me.txtusuasesoriajuridica_0.CbDecimals = CType(2, Byte)
        Me.txtusuasesoriajuridica_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasesoriajuridica_0.CbEsRequerido = False
        Me.txtusuasesoriajuridica_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuasesoriajuridica_0.CbTipoTexto = CLPTextBox.TipTexto.FechaHora
        Me.txtusuasesoriajuridica_0.CbUserValues = Nothing
        Me.txtusuasesoriajuridica_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasesoriajuridica_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuasesoriajuridica_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasesoriajuridica_0.Location = New System.Drawing.Point(151, 3)
        Me.txtusuasesoriajuridica_0.Name = "txtusuasesoriajuridica_0"
        Me.txtusuasesoriajuridica_0.ReadOnly = True
        Me.txtusuasesoriajuridica_0.Size = New System.Drawing.Size(22, 20)
        Me.txtusuasesoriajuridica_0.TabIndex = 101027
        Me.txtusuasesoriajuridica_0.Tag = "0"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(12, 6)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx55.TabIndex = 101026
        Me.LabelEx55.Text = "Fecha de Atención : "
        Me.LabelEx55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuasesoriajuridica_11
        '
        Me.cmbusuasesoriajuridica_11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_11.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_11.CbBuscarEntidad = "tipotros"
        Me.cmbusuasesoriajuridica_11.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_11.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_11.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_11.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_11.Location = New System.Drawing.Point(416, 106)
        Me.cmbusuasesoriajuridica_11.Name = "cmbusuasesoriajuridica_11"
        Me.cmbusuasesoriajuridica_11.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_11.TabIndex = 8
        Me.cmbusuasesoriajuridica_11.Tag = "11"
        '
        'cmbusuasesoriajuridica_8
        '
        Me.cmbusuasesoriajuridica_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_8.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_8.CbBuscarEntidad = "tippenal"
        Me.cmbusuasesoriajuridica_8.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_8.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_8.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_8.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_8.Location = New System.Drawing.Point(416, 52)
        Me.cmbusuasesoriajuridica_8.Name = "cmbusuasesoriajuridica_8"
        Me.cmbusuasesoriajuridica_8.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_8.TabIndex = 4
        Me.cmbusuasesoriajuridica_8.Tag = "8"
        '
        'cmbusuasesoriajuridica_17
        '
        Me.cmbusuasesoriajuridica_17.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_17.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_17.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_17.CbBuscarEntidad = "tipnacionjuridica"
        Me.cmbusuasesoriajuridica_17.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_17.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_17.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_17.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_17.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_17.Location = New System.Drawing.Point(416, 1)
        Me.cmbusuasesoriajuridica_17.Name = "cmbusuasesoriajuridica_17"
        Me.cmbusuasesoriajuridica_17.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_17.TabIndex = 2
        Me.cmbusuasesoriajuridica_17.Tag = "17"
        '
        'cmbusuasesoriajuridica_5
        '
        Me.cmbusuasesoriajuridica_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_5.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_5.CbBuscarEntidad = "tipreagrupacion"
        Me.cmbusuasesoriajuridica_5.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_5.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_5.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_5.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_5.Location = New System.Drawing.Point(416, 25)
        Me.cmbusuasesoriajuridica_5.Name = "cmbusuasesoriajuridica_5"
        Me.cmbusuasesoriajuridica_5.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_5.TabIndex = 2
        Me.cmbusuasesoriajuridica_5.Tag = "5"
        '
        'cmbusuasesoriajuridica_10
        '
        Me.cmbusuasesoriajuridica_10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_10.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_10.CbBuscarEntidad = "tipcivil"
        Me.cmbusuasesoriajuridica_10.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_10.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_10.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_10.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_10.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_10.Location = New System.Drawing.Point(416, 79)
        Me.cmbusuasesoriajuridica_10.Name = "cmbusuasesoriajuridica_10"
        Me.cmbusuasesoriajuridica_10.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_10.TabIndex = 6
        Me.cmbusuasesoriajuridica_10.Tag = "10"
        '
        'cmbusuasesoriajuridica_7
        '
        Me.cmbusuasesoriajuridica_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_7.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_7.CbBuscarEntidad = "tipfamilia"
        Me.cmbusuasesoriajuridica_7.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_7.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_7.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_7.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_7.Location = New System.Drawing.Point(149, 134)
        Me.cmbusuasesoriajuridica_7.Name = "cmbusuasesoriajuridica_7"
        Me.cmbusuasesoriajuridica_7.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_7.TabIndex = 9
        Me.cmbusuasesoriajuridica_7.Tag = "7"
        '
        'cmbusuasesoriajuridica_9
        '
        Me.cmbusuasesoriajuridica_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_9.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_9.CbBuscarEntidad = "tipconsumo"
        Me.cmbusuasesoriajuridica_9.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_9.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_9.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_9.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_9.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_9.Location = New System.Drawing.Point(149, 80)
        Me.cmbusuasesoriajuridica_9.Name = "cmbusuasesoriajuridica_9"
        Me.cmbusuasesoriajuridica_9.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_9.TabIndex = 5
        Me.cmbusuasesoriajuridica_9.Tag = "9"
        '
        'cmbusuasesoriajuridica_6
        '
        Me.cmbusuasesoriajuridica_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_6.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_6.CbBuscarEntidad = "tiplaboral"
        Me.cmbusuasesoriajuridica_6.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_6.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_6.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_6.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_6.Location = New System.Drawing.Point(149, 53)
        Me.cmbusuasesoriajuridica_6.Name = "cmbusuasesoriajuridica_6"
        Me.cmbusuasesoriajuridica_6.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_6.TabIndex = 3
        Me.cmbusuasesoriajuridica_6.Tag = "6"
        '
        'cmbusuasesoriajuridica_4
        '
        Me.cmbusuasesoriajuridica_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_4.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_4.CbBuscarEntidad = "tipautorizaciontrabajo"
        Me.cmbusuasesoriajuridica_4.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_4.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_4.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_4.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_4.Location = New System.Drawing.Point(149, 107)
        Me.cmbusuasesoriajuridica_4.Name = "cmbusuasesoriajuridica_4"
        Me.cmbusuasesoriajuridica_4.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_4.TabIndex = 7
        Me.cmbusuasesoriajuridica_4.Tag = "4"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(372, 111)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx44.TabIndex = 101022
        Me.LabelEx44.Text = "Otros :"
        Me.LabelEx44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuasesoriajuridica_3
        '
        Me.cmbusuasesoriajuridica_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuasesoriajuridica_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuasesoriajuridica_3.BackColor = System.Drawing.Color.White
        Me.cmbusuasesoriajuridica_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasesoriajuridica_3.CbBuscarEntidad = "tipestatuslegal"
        Me.cmbusuasesoriajuridica_3.CbBuscarPosicion = 0
        Me.cmbusuasesoriajuridica_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Parrafo
        Me.cmbusuasesoriajuridica_3.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasesoriajuridica_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasesoriajuridica_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasesoriajuridica_3.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasesoriajuridica_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasesoriajuridica_3.FormattingEnabled = True
        Me.cmbusuasesoriajuridica_3.Location = New System.Drawing.Point(149, 26)
        Me.cmbusuasesoriajuridica_3.Name = "cmbusuasesoriajuridica_3"
        Me.cmbusuasesoriajuridica_3.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuasesoriajuridica_3.TabIndex = 1
        Me.cmbusuasesoriajuridica_3.Tag = "3"
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(372, 57)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx23.TabIndex = 101022
        Me.LabelEx23.Text = "Penal :"
        Me.LabelEx23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx127
        '
        Me.LabelEx127.AutoSize = True
        Me.LabelEx127.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx127.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx127.Location = New System.Drawing.Point(325, 4)
        Me.LabelEx127.Name = "LabelEx127"
        Me.LabelEx127.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx127.TabIndex = 101023
        Me.LabelEx127.Text = "Nacionalidad"
        Me.LabelEx127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(380, 82)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx42.TabIndex = 101024
        Me.LabelEx42.Text = "Civil :"
        Me.LabelEx42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(325, 29)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx24.TabIndex = 101023
        Me.LabelEx24.Text = "Reagrupación :"
        Me.LabelEx24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(84, 84)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx41.TabIndex = 101019
        Me.LabelEx41.Text = "Consumo :"
        Me.LabelEx41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(91, 138)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx25.TabIndex = 101024
        Me.LabelEx25.Text = "Familiar :"
        Me.LabelEx25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(94, 57)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx31.TabIndex = 101019
        Me.LabelEx31.Text = "Laboral :"
        Me.LabelEx31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(-2, 111)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(151, 13)
        Me.LabelEx32.TabIndex = 101020
        Me.LabelEx32.Text = "Autorización del Trabajo :"
        Me.LabelEx32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(61, 29)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx39.TabIndex = 101021
        Me.LabelEx39.Text = "Estatus Legal :"
        Me.LabelEx39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UiTabPage19
        '
        Me.UiTabPage19.Controls.Add(Me.txtusumediacionvivienda_6)
        Me.UiTabPage19.Controls.Add(Me.LabelEx104)
        Me.UiTabPage19.Controls.Add(Me.cmbusumediacionvivienda_5)
        Me.UiTabPage19.Controls.Add(Me.cmbusumediacionvivienda_4)
        Me.UiTabPage19.Controls.Add(Me.cmbusumediacionvivienda_3)
        Me.UiTabPage19.Controls.Add(Me.cmbusumediacionvivienda_2)
        Me.UiTabPage19.Controls.Add(Me.LabelEx103)
        Me.UiTabPage19.Controls.Add(Me.txtusumediacionvivienda_1)
        Me.UiTabPage19.Controls.Add(Me.LabelEx95)
        Me.UiTabPage19.Controls.Add(Me.LabelEx96)
        Me.UiTabPage19.Controls.Add(Me.txtusumediacionvivienda_0)
        Me.UiTabPage19.Controls.Add(Me.LabelEx63)
        Me.UiTabPage19.Key = "usumediacionvivienda"
        Me.UiTabPage19.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage19.Name = "UiTabPage19"
        Me.UiTabPage19.Size = New System.Drawing.Size(970, 457)
        Me.UiTabPage19.TabIndex = 24
        Me.UiTabPage19.Tag = "275"
        Me.UiTabPage19.Text = "Mediación de Vivienda"
        '
        'txtusumediacionvivienda_6
        '
        Me.txtusumediacionvivienda_6.BackColor = System.Drawing.Color.White
        Me.txtusumediacionvivienda_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusumediacionvivienda_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusumediacionvivienda_6.CbBuscarEntidad = Nothing
        Me.txtusumediacionvivienda_6.CbBuscarPosicion = 0
        Me.txtusumediacionvivienda_6.CbDecimals = CType(2, Byte)
        Me.txtusumediacionvivienda_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusumediacionvivienda_6.CbEsRequerido = False
        Me.txtusumediacionvivienda_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusumediacionvivienda_6.CbTipoTexto = CLPTextBox.TipTexto.Parrafo
        Me.txtusumediacionvivienda_6.CbUserValues = Nothing
        Me.txtusumediacionvivienda_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusumediacionvivienda_6.ForeColor = System.Drawing.Color.Black
        Me.txtusumediacionvivienda_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusumediacionvivienda_6.Location = New System.Drawing.Point(11, 118)
        Me.txtusumediacionvivienda_6.Multiline = True
        Me.txtusumediacionvivienda_6.Name = "txtusumediacionvivienda_6"
        Me.txtusumediacionvivienda_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusumediacionvivienda_6.Size = New System.Drawing.Size(612, 93)
        Me.txtusumediacionvivienda_6.TabIndex = 4
        Me.txtusumediacionvivienda_6.Tag = "6"
        '
        'LabelEx104
        '
        Me.LabelEx104.AutoSize = True
        Me.LabelEx104.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx104.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx104.Location = New System.Drawing.Point(11, 102)
        Me.LabelEx104.Name = "LabelEx104"
    End Sub
End Class

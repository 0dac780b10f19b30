Imports PREFormFicha
Partial Public Class Usuario_F_General

    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'txtusucurso_0
        '
        Me.txtusucurso_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusucurso_0.ForeColor = System.Drawing.Color.Red
        Me.txtusucurso_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusucurso_0.Location = New System.Drawing.Point(40, 43)
        Me.txtusucurso_0.Name = "txtusucurso_0"
        Me.txtusucurso_0.ReadOnly = True
        Me.txtusucurso_0.Size = New System.Drawing.Size(25, 20)
        Me.txtusucurso_0.TabIndex = 21212
        Me.txtusucurso_0.Tag = "0"
        '
        'UiTabPage10
        '
        Me.UiTabPage10.Controls.Add(Me.LabelEx134)
        Me.UiTabPage10.Controls.Add(Me.txtusuformacion_9)
        Me.UiTabPage10.Controls.Add(Me.txtusuformacion_6)
        Me.UiTabPage10.Controls.Add(Me.txtusuformacion_8)
        Me.UiTabPage10.Controls.Add(Me.cmbusuformacion_7)
        Me.UiTabPage10.Controls.Add(Me.cmbusuformacion_5)
        Me.UiTabPage10.Controls.Add(Me.LabelEx38)
        Me.UiTabPage10.Controls.Add(Me.LabelEx56)
        Me.UiTabPage10.Controls.Add(Me.LabelEx101)
        Me.UiTabPage10.Controls.Add(Me.LabelEx100)
        Me.UiTabPage10.Controls.Add(Me.cmbusuformacion_4)
        Me.UiTabPage10.Controls.Add(Me.cmbusuformacion_3)
        Me.UiTabPage10.Controls.Add(Me.LabelEx99)
        Me.UiTabPage10.Controls.Add(Me.txtusuformacion_2)
        Me.UiTabPage10.Controls.Add(Me.LabelEx98)
        Me.UiTabPage10.Controls.Add(Me.LabelEx97)
        Me.UiTabPage10.Controls.Add(Me.txtusuformacion_1)
        Me.UiTabPage10.Controls.Add(Me.txtusuformacion_0)
        Me.UiTabPage10.Key = "usuformacion"
        Me.UiTabPage10.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage10.Name = "UiTabPage10"
        Me.UiTabPage10.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage10.TabIndex = 15
        Me.UiTabPage10.Tag = "320"
        Me.UiTabPage10.Text = "Formación"
        '
        'LabelEx134
        '
        Me.LabelEx134.AutoSize = True
        Me.LabelEx134.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx134.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx134.Location = New System.Drawing.Point(388, 113)
        Me.LabelEx134.Name = "LabelEx134"
        Me.LabelEx134.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx134.TabIndex = 245260
        Me.LabelEx134.Text = "Observaciones"
        Me.LabelEx134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuformacion_9
        '
        Me.txtusuformacion_9.BackColor = System.Drawing.Color.White
        Me.txtusuformacion_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuformacion_9.CbBuscarEntidad = Nothing
        Me.txtusuformacion_9.CbBuscarPosicion = 0
        Me.txtusuformacion_9.CbDecimals = CType(2, Byte)
        Me.txtusuformacion_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuformacion_9.CbEsRequerido = False
        Me.txtusuformacion_9.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuformacion_9.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtusuformacion_9.CbUserValues = Nothing
        Me.txtusuformacion_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuformacion_9.ForeColor = System.Drawing.Color.Black
        Me.txtusuformacion_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuformacion_9.Location = New System.Drawing.Point(391, 129)
        Me.txtusuformacion_9.Multiline = True
        Me.txtusuformacion_9.Name = "txtusuformacion_9"
        Me.txtusuformacion_9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuformacion_9.Size = New System.Drawing.Size(377, 120)
        Me.txtusuformacion_9.TabIndex = 7
        Me.txtusuformacion_9.Tag = "9"
        '
        'txtusuformacion_6
        '
        Me.txtusuformacion_6.BackColor = System.Drawing.Color.White
        Me.txtusuformacion_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuformacion_6.CbBuscarEntidad = Nothing
        Me.txtusuformacion_6.CbBuscarPosicion = 0
        Me.txtusuformacion_6.CbDecimals = CType(2, Byte)
        Me.txtusuformacion_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuformacion_6.CbEsRequerido = False
        Me.txtusuformacion_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuformacion_6.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtusuformacion_6.CbUserValues = Nothing
        Me.txtusuformacion_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuformacion_6.ForeColor = System.Drawing.Color.Black
        Me.txtusuformacion_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuformacion_6.Location = New System.Drawing.Point(7, 129)
        Me.txtusuformacion_6.Multiline = True
        Me.txtusuformacion_6.Name = "txtusuformacion_6"
        Me.txtusuformacion_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuformacion_6.Size = New System.Drawing.Size(377, 120)
        Me.txtusuformacion_6.TabIndex = 6
        Me.txtusuformacion_6.Tag = "6"
        '
        'txtusuformacion_8
        '
        Me.txtusuformacion_8.BackColor = System.Drawing.Color.White
        Me.txtusuformacion_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuformacion_8.CbBuscarEntidad = Nothing
        Me.txtusuformacion_8.CbBuscarPosicion = 0
        Me.txtusuformacion_8.CbDecimals = CType(2, Byte)
        Me.txtusuformacion_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuformacion_8.CbEsRequerido = False
        Me.txtusuformacion_8.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuformacion_8.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtusuformacion_8.CbUserValues = Nothing
        Me.txtusuformacion_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuformacion_8.ForeColor = System.Drawing.Color.Black
        Me.txtusuformacion_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuformacion_8.Location = New System.Drawing.Point(198, 42)
        Me.txtusuformacion_8.Name = "txtusuformacion_8"
        Me.txtusuformacion_8.Size = New System.Drawing.Size(186, 20)
        Me.txtusuformacion_8.TabIndex = 2
        Me.txtusuformacion_8.Tag = "8"
        Me.txtusuformacion_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbusuformacion_7
        '
        Me.cmbusuformacion_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuformacion_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuformacion_7.BackColor = System.Drawing.Color.White
        Me.cmbusuformacion_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuformacion_7.CbBuscarEntidad = "tipcursoespañol"
        Me.cmbusuformacion_7.CbBuscarPosicion = 0
        Me.cmbusuformacion_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuformacion_7.ContextMenuStrip = Me.CMCombo
        Me.cmbusuformacion_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuformacion_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuformacion_7.ForeColor = System.Drawing.Color.Black
        Me.cmbusuformacion_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuformacion_7.FormattingEnabled = True
        Me.cmbusuformacion_7.Location = New System.Drawing.Point(7, 42)
        Me.cmbusuformacion_7.Name = "cmbusuformacion_7"
        Me.cmbusuformacion_7.Size = New System.Drawing.Size(187, 21)
        Me.cmbusuformacion_7.TabIndex = 1
        Me.cmbusuformacion_7.Tag = "7"
        '
        'cmbusuformacion_5
        '
        Me.cmbusuformacion_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuformacion_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuformacion_5.BackColor = System.Drawing.Color.White
        Me.cmbusuformacion_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuformacion_5.CbBuscarEntidad = "tipapoyoescolar"
        Me.cmbusuformacion_5.CbBuscarPosicion = 0
        Me.cmbusuformacion_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuformacion_5.ContextMenuStrip = Me.CMCombo
        Me.cmbusuformacion_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuformacion_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuformacion_5.ForeColor = System.Drawing.Color.Black
        Me.cmbusuformacion_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuformacion_5.FormattingEnabled = True
        Me.cmbusuformacion_5.Location = New System.Drawing.Point(197, 86)
        Me.cmbusuformacion_5.Name = "cmbusuformacion_5"
        Me.cmbusuformacion_5.Size = New System.Drawing.Size(187, 21)
        Me.cmbusuformacion_5.TabIndex = 4
        Me.cmbusuformacion_5.Tag = "5"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(197, 26)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx38.TabIndex = 245258
        Me.LabelEx38.Text = "Nº Carnet"
        Me.LabelEx38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx56
        '
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(7, 26)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx56.TabIndex = 245258
        Me.LabelEx56.Text = "Curso Español"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx101
        '
        Me.LabelEx101.AutoSize = True
        Me.LabelEx101.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx101.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx101.Location = New System.Drawing.Point(7, 113)
        Me.LabelEx101.Name = "LabelEx101"
        Me.LabelEx101.Size = New System.Drawing.Size(91, 13)
        Me.LabelEx101.TabIndex = 245258
        Me.LabelEx101.Text = "Otros servicios"
        Me.LabelEx101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx100
        '
        Me.LabelEx100.AutoSize = True
        Me.LabelEx100.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx100.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx100.Location = New System.Drawing.Point(195, 70)
        Me.LabelEx100.Name = "LabelEx100"
        Me.LabelEx100.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx100.TabIndex = 245258
        Me.LabelEx100.Text = "Apoyo Escolar"
        Me.LabelEx100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuformacion_4
        '
        Me.cmbusuformacion_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuformacion_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuformacion_4.BackColor = System.Drawing.Color.White
        Me.cmbusuformacion_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuformacion_4.CbBuscarEntidad = "tipescolarizacion"
        Me.cmbusuformacion_4.CbBuscarPosicion = 0
        Me.cmbusuformacion_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuformacion_4.ContextMenuStrip = Me.CMCombo
        Me.cmbusuformacion_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuformacion_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuformacion_4.ForeColor = System.Drawing.Color.Black
        Me.cmbusuformacion_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuformacion_4.FormattingEnabled = True
        Me.cmbusuformacion_4.Location = New System.Drawing.Point(7, 86)
        Me.cmbusuformacion_4.Name = "cmbusuformacion_4"
        Me.cmbusuformacion_4.Size = New System.Drawing.Size(187, 21)
        Me.cmbusuformacion_4.TabIndex = 3
        Me.cmbusuformacion_4.Tag = "4"
        '
        'cmbusuformacion_3
        '
        Me.cmbusuformacion_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuformacion_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuformacion_3.BackColor = System.Drawing.Color.White
        Me.cmbusuformacion_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuformacion_3.CbBuscarEntidad = "tiptitulos"
        Me.cmbusuformacion_3.CbBuscarPosicion = 0
        Me.cmbusuformacion_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuformacion_3.ContextMenuStrip = Me.CMCombo
        Me.cmbusuformacion_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuformacion_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuformacion_3.ForeColor = System.Drawing.Color.Black
        Me.cmbusuformacion_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuformacion_3.FormattingEnabled = True
        Me.cmbusuformacion_3.Location = New System.Drawing.Point(389, 86)
        Me.cmbusuformacion_3.Name = "cmbusuformacion_3"
        Me.cmbusuformacion_3.Size = New System.Drawing.Size(187, 21)
        Me.cmbusuformacion_3.TabIndex = 5
        Me.cmbusuformacion_3.Tag = "3"
        '
        'LabelEx99
        '
        Me.LabelEx99.AutoSize = True
        Me.LabelEx99.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx99.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx99.Location = New System.Drawing.Point(7, 69)
        Me.LabelEx99.Name = "LabelEx99"
        Me.LabelEx99.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx99.TabIndex = 245256
        Me.LabelEx99.Text = "Escolarización"
        Me.LabelEx99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuformacion_2
        '
        Me.txtusuformacion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuformacion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuformacion_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuformacion_2.Location = New System.Drawing.Point(121, 4)
        Me.txtusuformacion_2.Name = "txtusuformacion_2"
        Me.txtusuformacion_2.Size = New System.Drawing.Size(94, 20)
        Me.txtusuformacion_2.TabIndex = 0
        Me.txtusuformacion_2.Tag = "2"
        '
        'LabelEx98
        '
        Me.LabelEx98.AutoSize = True
        Me.LabelEx98.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx98.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx98.Location = New System.Drawing.Point(386, 69)
        Me.LabelEx98.Name = "LabelEx98"
        Me.LabelEx98.Size = New System.Drawing.Size(145, 13)
        Me.LabelEx98.TabIndex = 245256
        Me.LabelEx98.Text = "Homologación de Títulos"
        Me.LabelEx98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx97
        '
        Me.LabelEx97.AutoSize = True
        Me.LabelEx97.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx97.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx97.Location = New System.Drawing.Point(5, 8)
        Me.LabelEx97.Name = "LabelEx97"
        Me.LabelEx97.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx97.TabIndex = 245256
        Me.LabelEx97.Text = "Fecha de Atención : "
        Me.LabelEx97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuformacion_1
        '
        Me.txtusuformacion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuformacion_1.CbBuscarEntidad = Nothing
        Me.txtusuformacion_1.CbBuscarPosicion = 0
        Me.txtusuformacion_1.CbDecimals = CType(2, Byte)
        Me.txtusuformacion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuformacion_1.CbEsRequerido = False
        Me.txtusuformacion_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuformacion_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuformacion_1.CbUserValues = Nothing
        Me.txtusuformacion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuformacion_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuformacion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuformacion_1.Location = New System.Drawing.Point(427, 87)
        Me.txtusuformacion_1.Name = "txtusuformacion_1"
        Me.txtusuformacion_1.ReadOnly = True
        Me.txtusuformacion_1.Size = New System.Drawing.Size(28, 20)
        Me.txtusuformacion_1.TabIndex = 1242
        Me.txtusuformacion_1.Tag = "1"
        '
        'txtusuformacion_0
        '
        Me.txtusuformacion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuformacion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuformacion_0.CbBuscarEntidad = Nothing
        Me.txtusuformacion_0.CbBuscarPosicion = 0
        Me.txtusuformacion_0.CbDecimals = CType(2, Byte)
        Me.txtusuformacion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuformacion_0.CbEsRequerido = False
        Me.txtusuformacion_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuformacion_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuformacion_0.CbUserValues = Nothing
        Me.txtusuformacion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuformacion_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuformacion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuformacion_0.Location = New System.Drawing.Point(400, 87)
        Me.txtusuformacion_0.Name = "txtusuformacion_0"
        Me.txtusuformacion_0.ReadOnly = True
        Me.txtusuformacion_0.Size = New System.Drawing.Size(28, 20)
        Me.txtusuformacion_0.TabIndex = 245254
        Me.txtusuformacion_0.Tag = "0"
        '
        'UiTabPage11
        '
        Me.UiTabPage11.Controls.Add(Me.cmbusuidioma_3)
        Me.UiTabPage11.Controls.Add(Me.LabelEx102)
        Me.UiTabPage11.Controls.Add(Me.cmbusuidioma_2)
        Me.UiTabPage11.Controls.Add(Me.LabelEx46)
        Me.UiTabPage11.Controls.Add(Me.txtusuidioma_0)
        Me.UiTabPage11.Controls.Add(Me.txtusuidioma_1)
        Me.UiTabPage11.Key = "usuidioma"
        Me.UiTabPage11.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage11.Name = "UiTabPage11"
        Me.UiTabPage11.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage11.TabIndex = 16
        Me.UiTabPage11.Tag = "460"
        Me.UiTabPage11.Text = "Idiomas"
        '
        'cmbusuidioma_3
        '
        Me.cmbusuidioma_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuidioma_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuidioma_3.BackColor = System.Drawing.Color.White
        Me.cmbusuidioma_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuidioma_3.CbBuscarEntidad = "tipnivelidioma"
        Me.cmbusuidioma_3.CbBuscarPosicion = 0
        Me.cmbusuidioma_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuidioma_3.ContextMenuStrip = Me.CMCombo
        Me.cmbusuidioma_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuidioma_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuidioma_3.ForeColor = System.Drawing.Color.Black
        Me.cmbusuidioma_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuidioma_3.FormattingEnabled = True
        Me.cmbusuidioma_3.Location = New System.Drawing.Point(167, 20)
        Me.cmbusuidioma_3.Name = "cmbusuidioma_3"
        Me.cmbusuidioma_3.Size = New System.Drawing.Size(149, 21)
        Me.cmbusuidioma_3.TabIndex = 1
        Me.cmbusuidioma_3.Tag = "3"
        '
        'LabelEx102
        '
        Me.LabelEx102.AutoSize = True
        Me.LabelEx102.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx102.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx102.Location = New System.Drawing.Point(164, 4)
        Me.LabelEx102.Name = "LabelEx102"
        Me.LabelEx102.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx102.TabIndex = 10156
        Me.LabelEx102.Text = "Nivel"
        '
        'cmbusuidioma_2
        '
        Me.cmbusuidioma_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuidioma_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuidioma_2.BackColor = System.Drawing.Color.White
        Me.cmbusuidioma_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuidioma_2.CbBuscarEntidad = "tipidioma"
        Me.cmbusuidioma_2.CbBuscarPosicion = 0
        Me.cmbusuidioma_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuidioma_2.ContextMenuStrip = Me.CMCombo
        Me.cmbusuidioma_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuidioma_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuidioma_2.ForeColor = System.Drawing.Color.Black
        Me.cmbusuidioma_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuidioma_2.FormattingEnabled = True
        Me.cmbusuidioma_2.Location = New System.Drawing.Point(11, 20)
        Me.cmbusuidioma_2.Name = "cmbusuidioma_2"
        Me.cmbusuidioma_2.Size = New System.Drawing.Size(149, 21)
        Me.cmbusuidioma_2.TabIndex = 0
        Me.cmbusuidioma_2.Tag = "2"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(8, 3)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx46.TabIndex = 10156
        Me.LabelEx46.Text = "Idioma"
        '
        'txtusuidioma_0
        '
        Me.txtusuidioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuidioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuidioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuidioma_0.CbBuscarEntidad = Nothing
        Me.txtusuidioma_0.CbBuscarPosicion = 0
        Me.txtusuidioma_0.CbDecimals = CType(2, Byte)
        Me.txtusuidioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuidioma_0.CbEsRequerido = False
        Me.txtusuidioma_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuidioma_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuidioma_0.CbUserValues = Nothing
        Me.txtusuidioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuidioma_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuidioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuidioma_0.Location = New System.Drawing.Point(54, 21)
        Me.txtusuidioma_0.Name = "txtusuidioma_0"
        Me.txtusuidioma_0.ReadOnly = True
        Me.txtusuidioma_0.Size = New System.Drawing.Size(23, 20)
        Me.txtusuidioma_0.TabIndex = 179
        Me.txtusuidioma_0.Tag = "0"
        '
        'txtusuidioma_1
        '
        Me.txtusuidioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuidioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuidioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuidioma_1.CbBuscarEntidad = "Personal"
        Me.txtusuidioma_1.CbBuscarPosicion = 0
        Me.txtusuidioma_1.CbDecimals = CType(2, Byte)
        Me.txtusuidioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuidioma_1.CbEsRequerido = False
        Me.txtusuidioma_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuidioma_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuidioma_1.CbUserValues = Nothing
        Me.txtusuidioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuidioma_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuidioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuidioma_1.Location = New System.Drawing.Point(83, 21)
        Me.txtusuidioma_1.Name = "txtusuidioma_1"
        Me.txtusuidioma_1.ReadOnly = True
        Me.txtusuidioma_1.Size = New System.Drawing.Size(23, 20)
        Me.txtusuidioma_1.TabIndex = 174
        Me.txtusuidioma_1.Tag = "1"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.White
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = Nothing
        Me.text_2.CbBuscarPosicion = 0
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(305, 17)
        Me.text_2.MaxLength = 100
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(212, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(90, 17)
        Me.text_1.MaxLength = 100
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(212, 20)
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(25, 17)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(35, 20)
        Me.text_0.TabIndex = 2121212
        Me.text_0.Tag = "0"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(303, 2)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx33.TabIndex = 101
        Me.LabelEx33.Text = "Apellidos"
        Me.LabelEx33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(91, 1)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx34.TabIndex = 102
        Me.LabelEx34.Text = "Nombre"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(209, 40)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx37.TabIndex = 104
        Me.LabelEx37.Text = "Nº Visitas"
        Me.LabelEx37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UiTabPage12
        '
        Me.UiTabPage12.Controls.Add(Me.txtusuaccion_5)
        Me.UiTabPage12.Controls.Add(Me.txtusuaccion_4)
        Me.UiTabPage12.Controls.Add(Me.txtusuaccion_2)
        Me.UiTabPage12.Controls.Add(Me.LabelEx61)
        Me.UiTabPage12.Controls.Add(Me.cmbusuaccion_3)
        Me.UiTabPage12.Controls.Add(Me.txtusuaccion_0)
        Me.UiTabPage12.Controls.Add(Me.txtusuaccion_1)
        Me.UiTabPage12.Controls.Add(Me.LabelEx64)
        Me.UiTabPage12.Key = "usuaccion"
        Me.UiTabPage12.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage12.Name = "UiTabPage12"
        Me.UiTabPage12.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage12.TabIndex = 17
        Me.UiTabPage12.Tag = "420"
        Me.UiTabPage12.Text = "Acciones"
        '
        'txtusuaccion_5
        '
        Me.txtusuaccion_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuaccion_5.CbBuscarEntidad = Nothing
        Me.txtusuaccion_5.CbBuscarPosicion = 0
        Me.txtusuaccion_5.CbDecimals = CType(2, Byte)
        Me.txtusuaccion_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuaccion_5.CbEsRequerido = False
        Me.txtusuaccion_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuaccion_5.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuaccion_5.CbUserValues = Nothing
        Me.txtusuaccion_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuaccion_5.ForeColor = System.Drawing.Color.Red
        Me.txtusuaccion_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuaccion_5.Location = New System.Drawing.Point(350, 22)
        Me.txtusuaccion_5.Name = "txtusuaccion_5"
        Me.txtusuaccion_5.ReadOnly = True
        Me.txtusuaccion_5.Size = New System.Drawing.Size(21, 20)
        Me.txtusuaccion_5.TabIndex = 216
        Me.txtusuaccion_5.Tag = "5"
        Me.txtusuaccion_5.Visible = False
        '
        'txtusuaccion_4
        '
        Me.txtusuaccion_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuaccion_4.CbBuscarEntidad = Nothing
        Me.txtusuaccion_4.CbBuscarPosicion = 0
        Me.txtusuaccion_4.CbDecimals = CType(2, Byte)
        Me.txtusuaccion_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuaccion_4.CbEsRequerido = False
        Me.txtusuaccion_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuaccion_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuaccion_4.CbUserValues = Nothing
        Me.txtusuaccion_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuaccion_4.ForeColor = System.Drawing.Color.Red
        Me.txtusuaccion_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuaccion_4.Location = New System.Drawing.Point(325, 22)
        Me.txtusuaccion_4.Name = "txtusuaccion_4"
        Me.txtusuaccion_4.ReadOnly = True
        Me.txtusuaccion_4.Size = New System.Drawing.Size(21, 20)
        Me.txtusuaccion_4.TabIndex = 216
        Me.txtusuaccion_4.Tag = "4"
        Me.txtusuaccion_4.Visible = False
        '
        'txtusuaccion_2
        '
        Me.txtusuaccion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuaccion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuaccion_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuaccion_2.Location = New System.Drawing.Point(121, 22)
        Me.txtusuaccion_2.Name = "txtusuaccion_2"
        Me.txtusuaccion_2.Size = New System.Drawing.Size(94, 20)
        Me.txtusuaccion_2.TabIndex = 0
        Me.txtusuaccion_2.Tag = "2"
        '
        'LabelEx61
        '
        Me.LabelEx61.AutoSize = True
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx61.Location = New System.Drawing.Point(5, 26)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(119, 13)
        Me.LabelEx61.TabIndex = 215
        Me.LabelEx61.Text = "Fecha de Atención : "
        Me.LabelEx61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbusuaccion_3
        '
        Me.cmbusuaccion_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuaccion_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuaccion_3.BackColor = System.Drawing.Color.White
        Me.cmbusuaccion_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuaccion_3.CbBuscarEntidad = "tipaccion"
        Me.cmbusuaccion_3.CbBuscarPosicion = 0
        Me.cmbusuaccion_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numerico
        Me.cmbusuaccion_3.ContextMenuStrip = Me.CMCombo
        Me.cmbusuaccion_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbusuaccion_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuaccion_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuaccion_3.ForeColor = System.Drawing.Color.Black
        Me.cmbusuaccion_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuaccion_3.FormattingEnabled = True
        Me.cmbusuaccion_3.Location = New System.Drawing.Point(276, 21)
        Me.cmbusuaccion_3.Name = "cmbusuaccion_3"
        Me.cmbusuaccion_3.Size = New System.Drawing.Size(153, 21)
        Me.cmbusuaccion_3.TabIndex = 1
        Me.cmbusuaccion_3.Tag = "3"
        '
        'txtusuaccion_0
        '
        Me.txtusuaccion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuaccion_0.CbBuscarEntidad = Nothing
        Me.txtusuaccion_0.CbBuscarPosicion = 0
        Me.txtusuaccion_0.CbDecimals = CType(2, Byte)
        Me.txtusuaccion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuaccion_0.CbEsRequerido = False
        Me.txtusuaccion_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuaccion_0.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuaccion_0.CbUserValues = Nothing
        Me.txtusuaccion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuaccion_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuaccion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuaccion_0.Location = New System.Drawing.Point(150, 22)
        Me.txtusuaccion_0.Name = "txtusuaccion_0"
        Me.txtusuaccion_0.ReadOnly = True
        Me.txtusuaccion_0.Size = New System.Drawing.Size(23, 20)
        Me.txtusuaccion_0.TabIndex = 213
        Me.txtusuaccion_0.Tag = "0"
        '
        'txtusuaccion_1
        '
        Me.txtusuaccion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuaccion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuaccion_1.CbBuscarEntidad = Nothing
        Me.txtusuaccion_1.CbBuscarPosicion = 0
        Me.txtusuaccion_1.CbDecimals = CType(2, Byte)
        Me.txtusuaccion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuaccion_1.CbEsRequerido = False
        Me.txtusuaccion_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtusuaccion_1.CbTipoTexto = CLPTextBox.TipTexto.Numerico
        Me.txtusuaccion_1.CbUserValues = Nothing
        Me.txtusuaccion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuaccion_1.ForeColor = System.Drawing.Color.Red
    End Sub

End Class

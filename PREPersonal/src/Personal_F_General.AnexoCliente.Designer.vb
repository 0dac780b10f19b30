Partial Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Personal_F_General))
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx72)
        Me.UiTabPage1.Controls.Add(Me.LabelEx71)
        Me.UiTabPage1.Controls.Add(Me.LabelEx36)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_9)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_4)
        Me.UiTabPage1.Controls.Add(Me.cmbperanexo_2)
        Me.UiTabPage1.Controls.Add(Me.cmbperanexo_7)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_8)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_5)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_6)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.lblperanexo)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.txtperanexo_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx90)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage1.Key = "peranexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "400"
        Me.UiTabPage1.Text = "Anexo"
        '
        'LabelEx93
        '
        Me.LabelEx93.AutoSize = True
        Me.LabelEx93.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx93.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx93.Location = New System.Drawing.Point(296, 5)
        Me.LabelEx93.Name = "LabelEx93"
        Me.LabelEx93.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx93.TabIndex = 136
        Me.LabelEx93.Text = "Departamento"
        '
        'cmbperanexo_14
        '
        Me.cmbperanexo_14.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperanexo_14.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperanexo_14.BackColor = System.Drawing.Color.White
        Me.cmbperanexo_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperanexo_14.CbBuscarEntidad = "tipdepartamento"
        Me.cmbperanexo_14.CbBuscarPosicion = 0
        Me.cmbperanexo_14.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.NoLetrasNiNumeros
        Me.cmbperanexo_14.ContextMenuStrip = Me.CMCombo
        Me.cmbperanexo_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperanexo_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperanexo_14.ForeColor = System.Drawing.Color.Black
        Me.cmbperanexo_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperanexo_14.FormattingEnabled = True
        Me.cmbperanexo_14.Location = New System.Drawing.Point(299, 21)
        Me.cmbperanexo_14.Name = "cmbperanexo_14"
        Me.cmbperanexo_14.Size = New System.Drawing.Size(151, 21)
        Me.cmbperanexo_14.TabIndex = 2
        Me.cmbperanexo_14.Tag = "14"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(154, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'LabelEx89
        '
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(7, 3)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(100, 13)
        Me.LabelEx89.TabIndex = 134
        Me.LabelEx89.Text = "Tipo de Personal"
        '
        'cmbperanexo_13
        '
        Me.cmbperanexo_13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperanexo_13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperanexo_13.BackColor = System.Drawing.Color.White
        Me.cmbperanexo_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperanexo_13.CbBuscarEntidad = "tippersonal"
        Me.cmbperanexo_13.CbBuscarPosicion = 0
        Me.cmbperanexo_13.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.NoLetrasNiNumeros
        Me.cmbperanexo_13.ContextMenuStrip = Me.CMCombo
        Me.cmbperanexo_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperanexo_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperanexo_13.ForeColor = System.Drawing.Color.Black
        Me.cmbperanexo_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperanexo_13.FormattingEnabled = True
        Me.cmbperanexo_13.Location = New System.Drawing.Point(10, 21)
        Me.cmbperanexo_13.Name = "cmbperanexo_13"
        Me.cmbperanexo_13.Size = New System.Drawing.Size(125, 21)
        Me.cmbperanexo_13.TabIndex = 0
        Me.cmbperanexo_13.Tag = "13"
        '
        'txtperanexo_11
        '
        Me.txtperanexo_11.BackColor = System.Drawing.Color.White
        Me.txtperanexo_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_11.CbBuscarEntidad = Nothing
        Me.txtperanexo_11.CbBuscarPosicion = 0
        Me.txtperanexo_11.CbDecimals = CType(2, Byte)
        Me.txtperanexo_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_11.CbEsRequerido = False
        Me.txtperanexo_11.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtperanexo_11.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_11.CbUserValues = Nothing
        Me.txtperanexo_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_11.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_11.Location = New System.Drawing.Point(647, 117)
        Me.txtperanexo_11.Name = "txtperanexo_11"
        Me.txtperanexo_11.Size = New System.Drawing.Size(46, 20)
        Me.txtperanexo_11.TabIndex = 12
        Me.txtperanexo_11.Tag = "11"
        Me.txtperanexo_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperanexo_10
        '
        Me.txtperanexo_10.BackColor = System.Drawing.Color.White
        Me.txtperanexo_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_10.CbBuscarEntidad = Nothing
        Me.txtperanexo_10.CbBuscarPosicion = 0
        Me.txtperanexo_10.CbDecimals = CType(2, Byte)
        Me.txtperanexo_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_10.CbEsRequerido = False
        Me.txtperanexo_10.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtperanexo_10.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_10.CbUserValues = Nothing
        Me.txtperanexo_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_10.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_10.Location = New System.Drawing.Point(647, 95)
        Me.txtperanexo_10.Name = "txtperanexo_10"
        Me.txtperanexo_10.Size = New System.Drawing.Size(46, 20)
        Me.txtperanexo_10.TabIndex = 11
        Me.txtperanexo_10.Tag = "10"
        Me.txtperanexo_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbperanexo_12
        '
        Me.cmbperanexo_12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperanexo_12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperanexo_12.BackColor = System.Drawing.Color.White
        Me.cmbperanexo_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperanexo_12.CbBuscarEntidad = "tipestadocivil"
        Me.cmbperanexo_12.CbBuscarPosicion = 0
        Me.cmbperanexo_12.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.NoLetrasNiNumeros
        Me.cmbperanexo_12.ContextMenuStrip = Me.CMCombo
        Me.cmbperanexo_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperanexo_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperanexo_12.ForeColor = System.Drawing.Color.Black
        Me.cmbperanexo_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperanexo_12.FormattingEnabled = True
        Me.cmbperanexo_12.Location = New System.Drawing.Point(10, 63)
        Me.cmbperanexo_12.Name = "cmbperanexo_12"
        Me.cmbperanexo_12.Size = New System.Drawing.Size(125, 21)
        Me.cmbperanexo_12.TabIndex = 4
        Me.cmbperanexo_12.Tag = "12"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx74.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx74.Location = New System.Drawing.Point(698, 124)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx74.TabIndex = 129
        Me.LabelEx74.Text = "€"
        '
        'LabelEx73
        '
        Me.LabelEx73.AutoSize = True
        Me.LabelEx73.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx73.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx73.Location = New System.Drawing.Point(698, 102)
        Me.LabelEx73.Name = "LabelEx73"
        Me.LabelEx73.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx73.TabIndex = 128
        Me.LabelEx73.Text = "%"
        '
        'LabelEx72
        '
        Me.LabelEx72.AutoSize = True
        Me.LabelEx72.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx72.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx72.Location = New System.Drawing.Point(11, 45)
        Me.LabelEx72.Name = "LabelEx72"
        Me.LabelEx72.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx72.TabIndex = 127
        Me.LabelEx72.Text = "EstadoCivil"
        '
        'LabelEx71
        '
        Me.LabelEx71.AutoSize = True
        Me.LabelEx71.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx71.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx71.Location = New System.Drawing.Point(498, 124)
        Me.LabelEx71.Name = "LabelEx71"
        Me.LabelEx71.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx71.TabIndex = 126
        Me.LabelEx71.Text = "Gastos S. S."
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(498, 102)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx36.TabIndex = 125
        Me.LabelEx36.Text = "Gastos S. S."
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(498, 80)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(115, 13)
        Me.LabelEx11.TabIndex = 124
        Me.LabelEx11.Text = "Salario Bruto Anual"
        '
        'txtperanexo_9
        '
        Me.txtperanexo_9.BackColor = System.Drawing.Color.White
        Me.txtperanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_9.CbBuscarEntidad = Nothing
        Me.txtperanexo_9.CbBuscarPosicion = 0
        Me.txtperanexo_9.CbDecimals = CType(2, Byte)
        Me.txtperanexo_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_9.CbEsRequerido = False
        Me.txtperanexo_9.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtperanexo_9.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_9.CbUserValues = Nothing
        Me.txtperanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_9.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_9.Location = New System.Drawing.Point(634, 73)
        Me.txtperanexo_9.Name = "txtperanexo_9"
        Me.txtperanexo_9.Size = New System.Drawing.Size(59, 20)
        Me.txtperanexo_9.TabIndex = 10
        Me.txtperanexo_9.Tag = "9"
        Me.txtperanexo_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperanexo_4
        '
        Me.txtperanexo_4.BackColor = System.Drawing.Color.White
        Me.txtperanexo_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_4.CbBuscarEntidad = Nothing
        Me.txtperanexo_4.CbBuscarPosicion = 0
        Me.txtperanexo_4.CbDecimals = CType(2, Byte)
        Me.txtperanexo_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_4.CbEsRequerido = False
        Me.txtperanexo_4.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperanexo_4.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_4.CbUserValues = Nothing
        Me.txtperanexo_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_4.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_4.Location = New System.Drawing.Point(456, 22)
        Me.txtperanexo_4.Name = "txtperanexo_4"
        Me.txtperanexo_4.Size = New System.Drawing.Size(298, 20)
        Me.txtperanexo_4.TabIndex = 3
        Me.txtperanexo_4.Tag = "4"
        '
        'cmbperanexo_2
        '
        Me.cmbperanexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperanexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperanexo_2.BackColor = System.Drawing.Color.White
        Me.cmbperanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperanexo_2.CbBuscarEntidad = "tipidentificacion"
        Me.cmbperanexo_2.CbBuscarPosicion = 0
        Me.cmbperanexo_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.NoLetrasNiNumeros
        Me.cmbperanexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbperanexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperanexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbperanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperanexo_2.FormattingEnabled = True
        Me.cmbperanexo_2.Location = New System.Drawing.Point(141, 63)
        Me.cmbperanexo_2.Name = "cmbperanexo_2"
        Me.cmbperanexo_2.Size = New System.Drawing.Size(151, 21)
        Me.cmbperanexo_2.TabIndex = 5
        Me.cmbperanexo_2.Tag = "2"
        '
        'cmbperanexo_7
        '
        Me.cmbperanexo_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperanexo_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperanexo_7.BackColor = System.Drawing.Color.White
        Me.cmbperanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperanexo_7.CbBuscarEntidad = "tipestadopersonal"
        Me.cmbperanexo_7.CbBuscarPosicion = 0
        Me.cmbperanexo_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.NoLetrasNiNumeros
        Me.cmbperanexo_7.ContextMenuStrip = Me.CMCombo
        Me.cmbperanexo_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperanexo_7.ForeColor = System.Drawing.Color.Black
        Me.cmbperanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperanexo_7.FormattingEnabled = True
        Me.cmbperanexo_7.Location = New System.Drawing.Point(141, 21)
        Me.cmbperanexo_7.Name = "cmbperanexo_7"
        Me.cmbperanexo_7.Size = New System.Drawing.Size(151, 21)
        Me.cmbperanexo_7.TabIndex = 1
        Me.cmbperanexo_7.Tag = "7"
        '
        'txtperanexo_8
        '
        Me.txtperanexo_8.BackColor = System.Drawing.Color.White
        Me.txtperanexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_8.CbBuscarEntidad = Nothing
        Me.txtperanexo_8.CbBuscarPosicion = 0
        Me.txtperanexo_8.CbDecimals = CType(2, Byte)
        Me.txtperanexo_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_8.CbEsRequerido = False
        Me.txtperanexo_8.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtperanexo_8.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_8.CbUserValues = Nothing
        Me.txtperanexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_8.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_8.Location = New System.Drawing.Point(646, 51)
        Me.txtperanexo_8.Name = "txtperanexo_8"
        Me.txtperanexo_8.Size = New System.Drawing.Size(46, 20)
        Me.txtperanexo_8.TabIndex = 9
        Me.txtperanexo_8.Tag = "8"
        Me.txtperanexo_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperanexo_1
        '
        Me.txtperanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_1.CbBuscarEntidad = Nothing
        Me.txtperanexo_1.CbBuscarPosicion = 0
        Me.txtperanexo_1.CbDecimals = CType(2, Byte)
        Me.txtperanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_1.CbEsRequerido = False
        Me.txtperanexo_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperanexo_1.CbTipoTexto = CLPTextBox.TipTexto.NoNumeros
        Me.txtperanexo_1.CbUserValues = Nothing
        Me.txtperanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtperanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_1.Location = New System.Drawing.Point(693, 22)
        Me.txtperanexo_1.Name = "txtperanexo_1"
        Me.txtperanexo_1.ReadOnly = True
        Me.txtperanexo_1.Size = New System.Drawing.Size(0, 20)
        Me.txtperanexo_1.TabIndex = 119
        Me.txtperanexo_1.Tag = "1"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(164, 90)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx6.TabIndex = 118
        Me.LabelEx6.Text = "Nº Seguridad Social"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(453, 6)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx5.TabIndex = 117
        Me.LabelEx5.Text = "Empresa"
        '
        'txtperanexo_5
        '
        Me.txtperanexo_5.BackColor = System.Drawing.Color.White
        Me.txtperanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_5.CbBuscarEntidad = Nothing
        Me.txtperanexo_5.CbBuscarPosicion = 0
        Me.txtperanexo_5.CbDecimals = CType(2, Byte)
        Me.txtperanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_5.CbEsRequerido = False
        Me.txtperanexo_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperanexo_5.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_5.CbUserValues = Nothing
        Me.txtperanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_5.Location = New System.Drawing.Point(167, 106)
        Me.txtperanexo_5.MaxLength = 14
        Me.txtperanexo_5.Name = "txtperanexo_5"
        Me.txtperanexo_5.Size = New System.Drawing.Size(151, 20)
        Me.txtperanexo_5.TabIndex = 8
        Me.txtperanexo_5.Tag = "5"
        '
        'txtperanexo_6
        '
        Me.txtperanexo_6.BackColor = System.Drawing.Color.White
        Me.txtperanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_6.CbBuscarEntidad = Nothing
        Me.txtperanexo_6.CbBuscarPosicion = 0
        Me.txtperanexo_6.CbDecimals = CType(2, Byte)
        Me.txtperanexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_6.CbEsRequerido = False
        Me.txtperanexo_6.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtperanexo_6.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_6.CbUserValues = Nothing
        Me.txtperanexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_6.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_6.Location = New System.Drawing.Point(11, 106)
        Me.txtperanexo_6.Name = "txtperanexo_6"
        Me.txtperanexo_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtperanexo_6.Size = New System.Drawing.Size(151, 20)
        Me.txtperanexo_6.TabIndex = 7
        Me.txtperanexo_6.Tag = "6"
        '
        'txtperanexo_3
        '
        Me.txtperanexo_3.BackColor = System.Drawing.Color.White
        Me.txtperanexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_3.CbBuscarEntidad = Nothing
        Me.txtperanexo_3.CbBuscarPosicion = 0
        Me.txtperanexo_3.CbDecimals = CType(2, Byte)
        Me.txtperanexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_3.CbEsRequerido = False
        Me.txtperanexo_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperanexo_3.CbTipoTexto = CLPTextBox.TipTexto.NoLetrasNiNumeros
        Me.txtperanexo_3.CbUserValues = Nothing
        Me.txtperanexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_3.ForeColor = System.Drawing.Color.Black
        Me.txtperanexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_3.Location = New System.Drawing.Point(299, 64)
        Me.txtperanexo_3.MaxLength = 12
        Me.txtperanexo_3.Name = "txtperanexo_3"
        Me.txtperanexo_3.Size = New System.Drawing.Size(140, 20)
        Me.txtperanexo_3.TabIndex = 6
        Me.txtperanexo_3.Tag = "3"
        Me.txtperanexo_3.Visible = False
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(138, 45)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx4.TabIndex = 116
        Me.LabelEx4.Text = "Identificación"
        '
        'lblperanexo
        '
        Me.lblperanexo.AutoSize = True
        Me.lblperanexo.BackColor = System.Drawing.Color.Transparent
        Me.lblperanexo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblperanexo.Location = New System.Drawing.Point(297, 45)
        Me.lblperanexo.Name = "lblperanexo"
        Me.lblperanexo.Size = New System.Drawing.Size(142, 13)
        Me.lblperanexo.TabIndex = 115
        Me.lblperanexo.Text = "Opción de Identificación"
        Me.lblperanexo.Visible = False
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(498, 58)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(70, 13)
        Me.LabelEx2.TabIndex = 114
        Me.LabelEx2.Text = "€ Hora/Int."
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(138, 3)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx1.TabIndex = 113
        Me.LabelEx1.Text = "Estado"
        '
        'txtperanexo_0
        '
        Me.txtperanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperanexo_0.CbBuscarEntidad = Nothing
        Me.txtperanexo_0.CbBuscarPosicion = 0
        Me.txtperanexo_0.CbDecimals = CType(2, Byte)
        Me.txtperanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperanexo_0.CbEsRequerido = False
        Me.txtperanexo_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperanexo_0.CbTipoTexto = CLPTextBox.TipTexto.NoNumeros
        Me.txtperanexo_0.CbUserValues = Nothing
        Me.txtperanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtperanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperanexo_0.Location = New System.Drawing.Point(582, 22)
        Me.txtperanexo_0.Name = "txtperanexo_0"
        Me.txtperanexo_0.ReadOnly = True
        Me.txtperanexo_0.Size = New System.Drawing.Size(0, 20)
        Me.txtperanexo_0.TabIndex = 112
        Me.txtperanexo_0.Tag = "0"
        '
        'LabelEx90
        '
        Me.LabelEx90.AutoSize = True
        Me.LabelEx90.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx90.Location = New System.Drawing.Point(11, 87)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(124, 13)
        Me.LabelEx90.TabIndex = 111
        Me.LabelEx90.Text = "Nº Libro de Matrícula"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 466)
        Me.ShapeContainer2.TabIndex = 137
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(478, 47)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(243, 93)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.Cliente_1)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_7)
        Me.UiTabPage2.Controls.Add(Me.LabelEx66)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_9)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarProyecto_PerCliente)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarCliente_PerCliente)
        Me.UiTabPage2.Controls.Add(Me.LabelEx68)
        Me.UiTabPage2.Controls.Add(Me.proyecto_1)
        Me.UiTabPage2.Controls.Add(Me.LabelEx67)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_6)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_2)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_3)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_8)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_1)
        Me.UiTabPage2.Controls.Add(Me.LabelEx7)
        Me.UiTabPage2.Controls.Add(Me.LabelEx8)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_5)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_4)
        Me.UiTabPage2.Controls.Add(Me.LabelEx9)
        Me.UiTabPage2.Controls.Add(Me.LabelEx10)
        Me.UiTabPage2.Controls.Add(Me.txtpercliente_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx13)
        Me.UiTabPage2.Key = "percliente"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "200"
        Me.UiTabPage2.Text = "Cliente"
        '
        'Cliente_1
        '
        Me.Cliente_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cliente_1.CbBuscarEntidad = "Cliente"
        Me.Cliente_1.CbBuscarPosicion = 1
        Me.Cliente_1.CbDecimals = CType(2, Byte)
        Me.Cliente_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cliente_1.CbEsRequerido = False
        Me.Cliente_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.Cliente_1.CbTipoTexto = CLPTextBox.TipTexto.NoNumeros
        Me.Cliente_1.CbUserValues = Nothing
        Me.Cliente_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Cliente_1.ForeColor = System.Drawing.Color.Red
        Me.Cliente_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Cliente_1.Location = New System.Drawing.Point(43, 69)
        Me.Cliente_1.Name = "Cliente_1"
        Me.Cliente_1.ReadOnly = True
        Me.Cliente_1.Size = New System.Drawing.Size(502, 20)
        Me.Cliente_1.TabIndex = 10151
        Me.Cliente_1.Tag = "11"
        '
        'txtpercliente_7
        '
        Me.txtpercliente_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercliente_7.CbBuscarEntidad = "Cliente"
        Me.txtpercliente_7.CbBuscarPosicion = 0
        Me.txtpercliente_7.CbDecimals = CType(2, Byte)
        Me.txtpercliente_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercliente_7.CbEsRequerido = False
        Me.txtpercliente_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpercliente_7.CbTipoTexto = CLPTextBox.TipTexto.NoNumeros
        Me.txtpercliente_7.CbUserValues = Nothing
        Me.txtpercliente_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_7.ForeColor = System.Drawing.Color.Red
        Me.txtpercliente_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_7.Location = New System.Drawing.Point(304, 69)
        Me.txtpercliente_7.Name = "txtpercliente_7"
        Me.txtpercliente_7.ReadOnly = True
        Me.txtpercliente_7.Size = New System.Drawing.Size(100, 20)
        Me.txtpercliente_7.TabIndex = 10167
        Me.txtpercliente_7.Tag = "7"
        '
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(105, 11)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(112, 13)
        Me.LabelEx66.TabIndex = 10166
        Me.LabelEx66.Text = "Fecha Fin Prevista "
        '
        'txtpercliente_9
        '
        Me.txtpercliente_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercliente_9.Checked = False
        Me.txtpercliente_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercliente_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercliente_9.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpercliente_9.Location = New System.Drawing.Point(108, 28)
        Me.txtpercliente_9.Name = "txtpercliente_9"
        Me.txtpercliente_9.ShowCheckBox = True
        Me.txtpercliente_9.Size = New System.Drawing.Size(106, 20)
        Me.txtpercliente_9.TabIndex = 1
        Me.txtpercliente_9.Tag = "9"
        '
        'BtnBuscarProyecto_PerCliente
        '
        Me.BtnBuscarProyecto_PerCliente.Location = New System.Drawing.Point(11, 105)
        Me.BtnBuscarProyecto_PerCliente.Name = "BtnBuscarProyecto_PerCliente"
        Me.BtnBuscarProyecto_PerCliente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProyecto_PerCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto_PerCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProyecto_PerCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto_PerCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProyecto_PerCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto_PerCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProyecto_PerCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProyecto_PerCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProyecto_PerCliente.TabIndex = 4
        Me.BtnBuscarProyecto_PerCliente.Tag = "PryGestion"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProyecto_PerCliente, "Buscar Proyecto")
        Me.BtnBuscarProyecto_PerCliente.Values.Text = ""
        '
        'BtnBuscarCliente_PerCliente
        '
        Me.BtnBuscarCliente_PerCliente.Location = New System.Drawing.Point(11, 68)
        Me.BtnBuscarCliente_PerCliente.Name = "BtnBuscarCliente_PerCliente"
        Me.BtnBuscarCliente_PerCliente.Size = New System.Drawing.Size(26, 22)
        Me.BtnBuscarCliente_PerCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_PerCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente_PerCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarCliente_PerCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
    End Sub

End Class

Partial Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaVenta_F_General))
        Me.UiTabPage5.Controls.Add(Me.LabelEx76)
        Me.UiTabPage5.Controls.Add(Me.LabelEx75)
        Me.UiTabPage5.Controls.Add(Me.LabelEx74)
        Me.UiTabPage5.Controls.Add(Me.txtfaventaretencion_5)
        Me.UiTabPage5.Controls.Add(Me.cmbfaventaretencion_2)
        Me.UiTabPage5.Controls.Add(Me.txtfaventaretencion_4)
        Me.UiTabPage5.Controls.Add(Me.txtfaventaretencion_3)
        Me.UiTabPage5.Controls.Add(Me.txtfaventaretencion_1)
        Me.UiTabPage5.Controls.Add(Me.txtfaventaretencion_0)
        Me.UiTabPage5.Key = "faventaretencion"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "200"
        Me.UiTabPage5.Text = "Retención Garantía"
        '
        'LabelEx79
        '
        Me.LabelEx79.AutoSize = True
        Me.LabelEx79.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx79.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx79.Location = New System.Drawing.Point(514, 36)
        Me.LabelEx79.Name = "LabelEx79"
        Me.LabelEx79.Size = New System.Drawing.Size(14, 13)
        Me.LabelEx79.TabIndex = 10
        Me.LabelEx79.Text = "€"
        '
        'LabelEx78
        '
        Me.LabelEx78.AutoSize = True
        Me.LabelEx78.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx78.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx78.Location = New System.Drawing.Point(414, 36)
        Me.LabelEx78.Name = "LabelEx78"
        Me.LabelEx78.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx78.TabIndex = 9
        Me.LabelEx78.Text = "%"
        '
        'LabelEx77
        '
        Me.LabelEx77.AutoSize = True
        Me.LabelEx77.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx77.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx77.Location = New System.Drawing.Point(438, 16)
        Me.LabelEx77.Name = "LabelEx77"
        Me.LabelEx77.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx77.TabIndex = 8
        Me.LabelEx77.Text = "Retención"
        '
        'LabelEx76
        '
        Me.LabelEx76.AutoSize = True
        Me.LabelEx76.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx76.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx76.Location = New System.Drawing.Point(233, 16)
        Me.LabelEx76.Name = "LabelEx76"
        Me.LabelEx76.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx76.TabIndex = 7
        Me.LabelEx76.Text = "Fecha"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx75.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx75.Location = New System.Drawing.Point(339, 16)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(64, 13)
        Me.LabelEx75.TabIndex = 6
        Me.LabelEx75.Text = "Retención"
        '
        'LabelEx74
        '
        Me.LabelEx74.AutoSize = True
        Me.LabelEx74.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx74.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx74.Location = New System.Drawing.Point(32, 16)
        Me.LabelEx74.Name = "LabelEx74"
        Me.LabelEx74.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx74.TabIndex = 5
        Me.LabelEx74.Text = "Tipo"
        '
        'txtfaventaretencion_5
        '
        Me.txtfaventaretencion_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaretencion_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaretencion_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaretencion_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtfaventaretencion_5.Location = New System.Drawing.Point(230, 32)
        Me.txtfaventaretencion_5.Name = "txtfaventaretencion_5"
        Me.txtfaventaretencion_5.Size = New System.Drawing.Size(99, 20)
        Me.txtfaventaretencion_5.TabIndex = 2
        Me.txtfaventaretencion_5.Tag = "5"
        '
        'cmbfaventaretencion_2
        '
        Me.cmbfaventaretencion_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfaventaretencion_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfaventaretencion_2.BackColor = System.Drawing.Color.White
        Me.cmbfaventaretencion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfaventaretencion_2.CbBuscarEntidad = "tipretencion"
        Me.cmbfaventaretencion_2.CbBuscarPosicion = 0
        Me.cmbfaventaretencion_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoUpper
        Me.cmbfaventaretencion_2.ContextMenuStrip = Me.CMCombo
        Me.cmbfaventaretencion_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfaventaretencion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfaventaretencion_2.ForeColor = System.Drawing.Color.Black
        Me.cmbfaventaretencion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfaventaretencion_2.FormattingEnabled = True
        Me.cmbfaventaretencion_2.Location = New System.Drawing.Point(32, 31)
        Me.cmbfaventaretencion_2.Name = "cmbfaventaretencion_2"
        Me.cmbfaventaretencion_2.Size = New System.Drawing.Size(192, 21)
        Me.cmbfaventaretencion_2.TabIndex = 1
        Me.cmbfaventaretencion_2.Tag = "2"
        '
        'txtfaventaretencion_4
        '
        Me.txtfaventaretencion_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaretencion_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaretencion_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaretencion_4.CbBuscarEntidad = Nothing
        Me.txtfaventaretencion_4.CbBuscarPosicion = 0
        Me.txtfaventaretencion_4.CbDecimals = CType(2, Byte)
        Me.txtfaventaretencion_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaretencion_4.CbEsRequerido = False
        Me.txtfaventaretencion_4.CbFormat = CLPTextBox.tbFormats.CurrencyNeg
        Me.txtfaventaretencion_4.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfaventaretencion_4.CbUserValues = Nothing
        Me.txtfaventaretencion_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaretencion_4.ForeColor = System.Drawing.Color.Red
        Me.txtfaventaretencion_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaretencion_4.Location = New System.Drawing.Point(435, 32)
        Me.txtfaventaretencion_4.Name = "txtfaventaretencion_4"
        Me.txtfaventaretencion_4.ReadOnly = True
        Me.txtfaventaretencion_4.Size = New System.Drawing.Size(76, 20)
        Me.txtfaventaretencion_4.TabIndex = 4
        Me.txtfaventaretencion_4.Tag = "4"
        Me.txtfaventaretencion_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventaretencion_3
        '
        Me.txtfaventaretencion_3.BackColor = System.Drawing.Color.White
        Me.txtfaventaretencion_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaretencion_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaretencion_3.CbBuscarEntidad = Nothing
        Me.txtfaventaretencion_3.CbBuscarPosicion = 0
        Me.txtfaventaretencion_3.CbDecimals = CType(2, Byte)
        Me.txtfaventaretencion_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaretencion_3.CbEsRequerido = False
        Me.txtfaventaretencion_3.CbFormat = CLPTextBox.tbFormats.CurrencyNeg
        Me.txtfaventaretencion_3.CbTipoTexto = CLPTextBox.TipTexto.TextoUpper
        Me.txtfaventaretencion_3.CbUserValues = Nothing
        Me.txtfaventaretencion_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaretencion_3.ForeColor = System.Drawing.Color.Black
        Me.txtfaventaretencion_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaretencion_3.Location = New System.Drawing.Point(335, 32)
        Me.txtfaventaretencion_3.Name = "txtfaventaretencion_3"
        Me.txtfaventaretencion_3.Size = New System.Drawing.Size(76, 20)
        Me.txtfaventaretencion_3.TabIndex = 3
        Me.txtfaventaretencion_3.Tag = "3"
        Me.txtfaventaretencion_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventaretencion_1
        '
        Me.txtfaventaretencion_1.BackColor = System.Drawing.Color.White
        Me.txtfaventaretencion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaretencion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaretencion_1.CbBuscarEntidad = Nothing
        Me.txtfaventaretencion_1.CbBuscarPosicion = 0
        Me.txtfaventaretencion_1.CbDecimals = CType(2, Byte)
        Me.txtfaventaretencion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaretencion_1.CbEsRequerido = False
        Me.txtfaventaretencion_1.CbFormat = CLPTextBox.tbFormats.Null
        Me.txtfaventaretencion_1.CbTipoTexto = CLPTextBox.TipTexto.TextoUpper
        Me.txtfaventaretencion_1.CbUserValues = Nothing
        Me.txtfaventaretencion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaretencion_1.ForeColor = System.Drawing.Color.Black
        Me.txtfaventaretencion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaretencion_1.Location = New System.Drawing.Point(64, 32)
        Me.txtfaventaretencion_1.Name = "txtfaventaretencion_1"
        Me.txtfaventaretencion_1.Size = New System.Drawing.Size(32, 20)
        Me.txtfaventaretencion_1.TabIndex = 1
        Me.txtfaventaretencion_1.Tag = "1"
        '
        'txtfaventaretencion_0
        '
        Me.txtfaventaretencion_0.BackColor = System.Drawing.Color.White
        Me.txtfaventaretencion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaretencion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaretencion_0.CbBuscarEntidad = Nothing
        Me.txtfaventaretencion_0.CbBuscarPosicion = 0
        Me.txtfaventaretencion_0.CbDecimals = CType(2, Byte)
        Me.txtfaventaretencion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaretencion_0.CbEsRequerido = False
        Me.txtfaventaretencion_0.CbFormat = CLPTextBox.tbFormats.Null
        Me.txtfaventaretencion_0.CbTipoTexto = CLPTextBox.TipTexto.TextoUpper
        Me.txtfaventaretencion_0.CbUserValues = Nothing
        Me.txtfaventaretencion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaretencion_0.ForeColor = System.Drawing.Color.Black
        Me.txtfaventaretencion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaretencion_0.Location = New System.Drawing.Point(32, 32)
        Me.txtfaventaretencion_0.Name = "txtfaventaretencion_0"
        Me.txtfaventaretencion_0.Size = New System.Drawing.Size(32, 20)
        Me.txtfaventaretencion_0.TabIndex = 0
        Me.txtfaventaretencion_0.Tag = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Personal_2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(498, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(205, 38)
        Me.GroupBox1.TabIndex = 4324345
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Personal que realiza la factura"
        '
        'Personal_2
        '
        Me.Personal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Personal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Personal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Personal_2.CbBuscarEntidad = ""
        Me.Personal_2.CbBuscarPosicion = 0
        Me.Personal_2.CbDecimals = CType(2, Byte)
        Me.Personal_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Personal_2.CbEsRequerido = False
        Me.Personal_2.CbFormat = CLPTextBox.tbFormats.Null
        Me.Personal_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.Personal_2.CbUserValues = Nothing
        Me.Personal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Personal_2.ForeColor = System.Drawing.Color.Red
        Me.Personal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Personal_2.Location = New System.Drawing.Point(6, 14)
        Me.Personal_2.Name = "Personal_2"
        Me.Personal_2.ReadOnly = True
        Me.Personal_2.Size = New System.Drawing.Size(192, 20)
        Me.Personal_2.TabIndex = 4324335
        Me.Personal_2.Tag = ""
        '
        'text_41
        '
        Me.text_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_41.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_41.CbBuscarEntidad = "prygestion"
        Me.text_41.CbBuscarPosicion = 11
        Me.text_41.CbDecimals = CType(2, Byte)
        Me.text_41.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_41.CbEsRequerido = False
        Me.text_41.CbFormat = CLPTextBox.tbFormats.Null
        Me.text_41.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_41.CbUserValues = Nothing
        Me.text_41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_41.ForeColor = System.Drawing.Color.Red
        Me.text_41.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_41.Location = New System.Drawing.Point(401, 55)
        Me.text_41.Name = "text_41"
        Me.text_41.ReadOnly = True
        Me.text_41.Size = New System.Drawing.Size(117, 20)
        Me.text_41.TabIndex = 4324347
        '
        'text_35
        '
        Me.text_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_35.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_35.CbBuscarEntidad = "prygestion"
        Me.text_35.CbBuscarPosicion = 0
        Me.text_35.CbDecimals = CType(2, Byte)
        Me.text_35.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_35.CbEsRequerido = False
        Me.text_35.CbFormat = CLPTextBox.tbFormats.Null
        Me.text_35.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.text_35.CbUserValues = Nothing
        Me.text_35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_35.ForeColor = System.Drawing.Color.Red
        Me.text_35.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_35.Location = New System.Drawing.Point(406, 55)
        Me.text_35.Name = "text_35"
        Me.text_35.ReadOnly = True
        Me.text_35.Size = New System.Drawing.Size(26, 20)
        Me.text_35.TabIndex = 4324348
        Me.text_35.Tag = "35"
        '
        'LabelEx81
        '
        Me.LabelEx81.AutoSize = True
        Me.LabelEx81.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx81.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx81.Location = New System.Drawing.Point(404, 39)
        Me.LabelEx81.Name = "LabelEx81"
        Me.LabelEx81.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx81.TabIndex = 4324349
        Me.LabelEx81.Text = "Obra /Pry."
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(319, 1)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(34, 13)
        Me.LabelEx46.TabIndex = 4324361
        Me.LabelEx46.Text = "Hora"
        '
        'text_36
        '
        Me.text_36.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_36.CustomFormat = "hh:mm"
        Me.text_36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_36.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_36.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.text_36.Location = New System.Drawing.Point(316, 16)
        Me.text_36.Name = "text_36"
        Me.text_36.ShowUpDown = True
        Me.text_36.Size = New System.Drawing.Size(76, 20)
        Me.text_36.TabIndex = 4324360
        Me.text_36.Tag = "36"
        '
        'BtnMasUtilidades
        '
        Me.BtnMasUtilidades.BackColor = System.Drawing.Color.Transparent
        Me.BtnMasUtilidades.FlatAppearance.BorderSize = 0
        Me.BtnMasUtilidades.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMasUtilidades.ForeColor = System.Drawing.Color.MediumBlue
        Me.BtnMasUtilidades.Image = CType(resources.GetObject("BtnMasUtilidades.Image"), System.Drawing.Image)
        Me.BtnMasUtilidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMasUtilidades.Location = New System.Drawing.Point(676, 1)
        Me.BtnMasUtilidades.Name = "BtnMasUtilidades"
        Me.BtnMasUtilidades.Size = New System.Drawing.Size(91, 21)
        Me.BtnMasUtilidades.TabIndex = 15
        Me.BtnMasUtilidades.Text = "+ Utilidades"
        Me.BtnMasUtilidades.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMasUtilidades.UseVisualStyleBackColor = False
        '
        'CMSMasUtilidades
        '
        Me.CMSMasUtilidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSMasUtilidades.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IEnviarEmail, Me.IAsignarAllPry})
        Me.CMSMasUtilidades.Name = "CMSMasUtilidades"
        Me.CMSMasUtilidades.Size = New System.Drawing.Size(266, 48)
        '
        'IEnviarEmail
        '
        Me.IEnviarEmail.Image = CType(resources.GetObject("IEnviarEmail.Image"), System.Drawing.Image)
        Me.IEnviarEmail.Name = "IEnviarEmail"
        Me.IEnviarEmail.Size = New System.Drawing.Size(265, 22)
        Me.IEnviarEmail.Text = "Enviar Email"
        '
        'IAsignarAllPry
        '
        Me.IAsignarAllPry.Image = CType(resources.GetObject("IAsignarAllPry.Image"), System.Drawing.Image)
        Me.IAsignarAllPry.Name = "IAsignarAllPry"
        Me.IAsignarAllPry.Size = New System.Drawing.Size(265, 22)
        Me.IAsignarAllPry.Text = "Asignar todas las líneas a una Obra/Pry"
        '
        'FaVenta_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Espacio200
        Me.CbAjustarSplitTabPage = PREFormFichaFinanciero.FormFichaFinanciero.TipoEspacio.Espacio160
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FaVenta_F_General"
        Me.Text = "FaVenta_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnTrazabilidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnDiaPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMTHerramientaBuscar.ResumeLayout(False)
        CType(Me.BtnBuscarCliBanco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarclidomiciliofact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnbuscarpersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnComercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAlarmComercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnNIFCliVarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.CMTalla.ResumeLayout(False)
        CType(Me.BtnBuscarTalla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarAlVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBFactor.ResumeLayout(False)
        Me.GBFactor.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.CMSMasUtilidades.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

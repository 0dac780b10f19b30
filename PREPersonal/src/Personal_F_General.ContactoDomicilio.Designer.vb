Partial Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Personal_F_General))
        '
        'txtperbanco_8
        '
        Me.txtperbanco_8.BackColor = System.Drawing.Color.White
        Me.txtperbanco_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperbanco_8.CbBuscarEntidad = Nothing
        Me.txtperbanco_8.CbBuscarPosicion = 0
        Me.txtperbanco_8.CbDecimals = CType(2, Byte)
        Me.txtperbanco_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperbanco_8.CbEsRequerido = False
        Me.txtperbanco_8.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperbanco_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperbanco_8.CbUserValues = Nothing
        Me.txtperbanco_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperbanco_8.ForeColor = System.Drawing.Color.Black
        Me.txtperbanco_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperbanco_8.Location = New System.Drawing.Point(38, 81)
        Me.txtperbanco_8.Multiline = True
        Me.txtperbanco_8.Name = "txtperbanco_8"
        Me.txtperbanco_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtperbanco_8.Size = New System.Drawing.Size(708, 109)
        Me.txtperbanco_8.TabIndex = 5
        Me.txtperbanco_8.Tag = "8"
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(35, 65)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx69.TabIndex = 2130
        Me.LabelEx69.Text = "Observaciones"
        '
        'txtperbanco_0
        '
        Me.txtperbanco_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperbanco_0.CbBuscarEntidad = Nothing
        Me.txtperbanco_0.CbBuscarPosicion = 0
        Me.txtperbanco_0.CbDecimals = CType(2, Byte)
        Me.txtperbanco_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperbanco_0.CbEsRequerido = False
        Me.txtperbanco_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperbanco_0.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtperbanco_0.CbUserValues = Nothing
        Me.txtperbanco_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperbanco_0.ForeColor = System.Drawing.Color.Red
        Me.txtperbanco_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperbanco_0.Location = New System.Drawing.Point(51, 42)
        Me.txtperbanco_0.Name = "txtperbanco_0"
        Me.txtperbanco_0.ReadOnly = True
        Me.txtperbanco_0.Size = New System.Drawing.Size(44, 20)
        Me.txtperbanco_0.TabIndex = 2129
        Me.txtperbanco_0.Tag = "0"
        '
        'txtperbanco_1
        '
        Me.txtperbanco_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperbanco_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperbanco_1.CbBuscarEntidad = Nothing
        Me.txtperbanco_1.CbBuscarPosicion = 0
        Me.txtperbanco_1.CbDecimals = CType(2, Byte)
        Me.txtperbanco_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperbanco_1.CbEsRequerido = False
        Me.txtperbanco_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperbanco_1.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtperbanco_1.CbUserValues = Nothing
        Me.txtperbanco_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperbanco_1.ForeColor = System.Drawing.Color.Red
        Me.txtperbanco_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperbanco_1.Location = New System.Drawing.Point(188, 42)
        Me.txtperbanco_1.Name = "txtperbanco_1"
        Me.txtperbanco_1.ReadOnly = True
        Me.txtperbanco_1.Size = New System.Drawing.Size(17, 20)
        Me.txtperbanco_1.TabIndex = 2128
        Me.txtperbanco_1.Tag = "1"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.txtpercontacto_4)
        Me.UiTabPage5.Controls.Add(Me.txtpercontacto_3)
        Me.UiTabPage5.Controls.Add(Me.cmbpercontacto_2)
        Me.UiTabPage5.Controls.Add(Me.LabelEx24)
        Me.UiTabPage5.Controls.Add(Me.txtpercontacto_0)
        Me.UiTabPage5.Controls.Add(Me.txtpercontacto_1)
        Me.UiTabPage5.Controls.Add(Me.LabelEx26)
        Me.UiTabPage5.Controls.Add(Me.lblcontacto)
        Me.UiTabPage5.Key = "percontacto"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "300"
        Me.UiTabPage5.Text = "Contacto"
        '
        'txtpercontacto_4
        '
        Me.txtpercontacto_4.BackColor = System.Drawing.Color.White
        Me.txtpercontacto_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontacto_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontacto_4.CbBuscarEntidad = Nothing
        Me.txtpercontacto_4.CbBuscarPosicion = 0
        Me.txtpercontacto_4.CbDecimals = CType(2, Byte)
        Me.txtpercontacto_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontacto_4.CbEsRequerido = False
        Me.txtpercontacto_4.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtpercontacto_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpercontacto_4.CbUserValues = Nothing
        Me.txtpercontacto_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontacto_4.ForeColor = System.Drawing.Color.Black
        Me.txtpercontacto_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontacto_4.Location = New System.Drawing.Point(72, 71)
        Me.txtpercontacto_4.Multiline = True
        Me.txtpercontacto_4.Name = "txtpercontacto_4"
        Me.txtpercontacto_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpercontacto_4.Size = New System.Drawing.Size(597, 124)
        Me.txtpercontacto_4.TabIndex = 2
        Me.txtpercontacto_4.Tag = "4"
        '
        'txtpercontacto_3
        '
        Me.txtpercontacto_3.BackColor = System.Drawing.Color.White
        Me.txtpercontacto_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontacto_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontacto_3.CbBuscarEntidad = Nothing
        Me.txtpercontacto_3.CbBuscarPosicion = 0
        Me.txtpercontacto_3.CbDecimals = CType(2, Byte)
        Me.txtpercontacto_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontacto_3.CbEsRequerido = False
        Me.txtpercontacto_3.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtpercontacto_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpercontacto_3.CbUserValues = Nothing
        Me.txtpercontacto_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontacto_3.ForeColor = System.Drawing.Color.Black
        Me.txtpercontacto_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontacto_3.Location = New System.Drawing.Point(293, 34)
        Me.txtpercontacto_3.Name = "txtpercontacto_3"
        Me.txtpercontacto_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpercontacto_3.Size = New System.Drawing.Size(376, 20)
        Me.txtpercontacto_3.TabIndex = 1
        Me.txtpercontacto_3.Tag = "3"
        '
        'cmbpercontacto_2
        '
        Me.cmbpercontacto_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpercontacto_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpercontacto_2.BackColor = System.Drawing.Color.White
        Me.cmbpercontacto_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpercontacto_2.CbBuscarEntidad = "tipcontacto"
        Me.cmbpercontacto_2.CbBuscarPosicion = 0
        Me.cmbpercontacto_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbpercontacto_2.ContextMenuStrip = Me.CMCombo
        Me.cmbpercontacto_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpercontacto_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpercontacto_2.ForeColor = System.Drawing.Color.Black
        Me.cmbpercontacto_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpercontacto_2.FormattingEnabled = True
        Me.cmbpercontacto_2.Location = New System.Drawing.Point(72, 34)
        Me.cmbpercontacto_2.Name = "cmbpercontacto_2"
        Me.cmbpercontacto_2.Size = New System.Drawing.Size(209, 21)
        Me.cmbpercontacto_2.TabIndex = 0
        Me.cmbpercontacto_2.Tag = "2"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(69, 55)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx24.TabIndex = 152
        Me.LabelEx24.Text = "Observaciones"
        '
        'txtpercontacto_0
        '
        Me.txtpercontacto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontacto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontacto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontacto_0.CbBuscarEntidad = Nothing
        Me.txtpercontacto_0.CbBuscarPosicion = 0
        Me.txtpercontacto_0.CbDecimals = CType(2, Byte)
        Me.txtpercontacto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontacto_0.CbEsRequerido = False
        Me.txtpercontacto_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtpercontacto_0.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtpercontacto_0.CbUserValues = Nothing
        Me.txtpercontacto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontacto_0.ForeColor = System.Drawing.Color.Red
        Me.txtpercontacto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontacto_0.Location = New System.Drawing.Point(109, 34)
        Me.txtpercontacto_0.Name = "txtpercontacto_0"
        Me.txtpercontacto_0.ReadOnly = True
        Me.txtpercontacto_0.Size = New System.Drawing.Size(49, 20)
        Me.txtpercontacto_0.TabIndex = 151
        Me.txtpercontacto_0.Tag = "0"
        '
        'txtpercontacto_1
        '
        Me.txtpercontacto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontacto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercontacto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercontacto_1.CbBuscarEntidad = Nothing
        Me.txtpercontacto_1.CbBuscarPosicion = 0
        Me.txtpercontacto_1.CbDecimals = CType(2, Byte)
        Me.txtpercontacto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercontacto_1.CbEsRequerido = False
        Me.txtpercontacto_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtpercontacto_1.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtpercontacto_1.CbUserValues = Nothing
        Me.txtpercontacto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercontacto_1.ForeColor = System.Drawing.Color.Red
        Me.txtpercontacto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercontacto_1.Location = New System.Drawing.Point(281, 76)
        Me.txtpercontacto_1.Name = "txtpercontacto_1"
        Me.txtpercontacto_1.ReadOnly = True
        Me.txtpercontacto_1.Size = New System.Drawing.Size(108, 20)
        Me.txtpercontacto_1.TabIndex = 150
        Me.txtpercontacto_1.Tag = "1"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx26.Location = New System.Drawing.Point(69, 18)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(114, 13)
        Me.LabelEx26.TabIndex = 147
        Me.LabelEx26.Text = "Forma de Contacto"
        '
        'lblcontacto
        '
        Me.lblcontacto.AutoSize = True
        Me.lblcontacto.BackColor = System.Drawing.Color.Transparent
        Me.lblcontacto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblcontacto.Location = New System.Drawing.Point(290, 18)
        Me.lblcontacto.Name = "lblcontacto"
        Me.lblcontacto.Size = New System.Drawing.Size(155, 13)
        Me.lblcontacto.TabIndex = 145
        Me.lblcontacto.Text = "Opción Forma de Contacto"
        '
        'UiTabPage6
        '
        Me.UiTabPage6.Controls.Add(Me.chkperdomicilio_7)
        Me.UiTabPage6.Controls.Add(Me.txtperdomicilio_2)
        Me.UiTabPage6.Controls.Add(Me.cmbperdomicilio_4)
        Me.UiTabPage6.Controls.Add(Me.LabelEx25)
        Me.UiTabPage6.Controls.Add(Me.txtperdomicilio_5)
        Me.UiTabPage6.Controls.Add(Me.txtperdomicilio_3)
        Me.UiTabPage6.Controls.Add(Me.txtperdomicilio_0)
        Me.UiTabPage6.Controls.Add(Me.LabelEx27)
        Me.UiTabPage6.Controls.Add(Me.LabelEx29)
        Me.UiTabPage6.Controls.Add(Me.LabelEx30)
        Me.UiTabPage6.Controls.Add(Me.txtperdomicilio_1)
        Me.UiTabPage6.Controls.Add(Me.LabelEx31)
        Me.UiTabPage6.Controls.Add(Me.cmbperdomicilio_6)
        Me.UiTabPage6.Key = "perdomicilio"
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage6.TabIndex = 11
        Me.UiTabPage6.Tag = "350"
        Me.UiTabPage6.Text = "Domicilio"
        '
        'chkperdomicilio_7
        '
        Me.chkperdomicilio_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkperdomicilio_7.Location = New System.Drawing.Point(483, 121)
        Me.chkperdomicilio_7.Name = "chkperdomicilio_7"
        Me.chkperdomicilio_7.Size = New System.Drawing.Size(116, 23)
        Me.chkperdomicilio_7.TabIndex = 5
        Me.chkperdomicilio_7.Tag = "7"
        Me.chkperdomicilio_7.Text = "Predeterminado"
        Me.chkperdomicilio_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtperdomicilio_2
        '
        Me.txtperdomicilio_2.BackColor = System.Drawing.Color.White
        Me.txtperdomicilio_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperdomicilio_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperdomicilio_2.CbBuscarEntidad = Nothing
        Me.txtperdomicilio_2.CbBuscarPosicion = 0
        Me.txtperdomicilio_2.CbDecimals = CType(2, Byte)
        Me.txtperdomicilio_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperdomicilio_2.CbEsRequerido = False
        Me.txtperdomicilio_2.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperdomicilio_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperdomicilio_2.CbUserValues = Nothing
        Me.txtperdomicilio_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperdomicilio_2.ForeColor = System.Drawing.Color.Black
        Me.txtperdomicilio_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperdomicilio_2.Location = New System.Drawing.Point(39, 41)
        Me.txtperdomicilio_2.Name = "txtperdomicilio_2"
        Me.txtperdomicilio_2.Size = New System.Drawing.Size(560, 20)
        Me.txtperdomicilio_2.TabIndex = 0
        Me.txtperdomicilio_2.Tag = "2"
        '
        'cmbperdomicilio_4
        '
        Me.cmbperdomicilio_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperdomicilio_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperdomicilio_4.BackColor = System.Drawing.Color.White
        Me.cmbperdomicilio_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperdomicilio_4.CbBuscarEntidad = "tipprovincia"
        Me.cmbperdomicilio_4.CbBuscarPosicion = 0
        Me.cmbperdomicilio_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbperdomicilio_4.ContextMenuStrip = Me.CMCombo
        Me.cmbperdomicilio_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperdomicilio_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperdomicilio_4.ForeColor = System.Drawing.Color.Black
        Me.cmbperdomicilio_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperdomicilio_4.FormattingEnabled = True
        Me.cmbperdomicilio_4.Location = New System.Drawing.Point(39, 123)
        Me.cmbperdomicilio_4.Name = "cmbperdomicilio_4"
        Me.cmbperdomicilio_4.Size = New System.Drawing.Size(169, 21)
        Me.cmbperdomicilio_4.TabIndex = 2
        Me.cmbperdomicilio_4.Tag = "4"
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(319, 105)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx25.TabIndex = 124
        Me.LabelEx25.Text = "Tipo Domicilio"
        '
        'txtperdomicilio_5
        '
        Me.txtperdomicilio_5.BackColor = System.Drawing.Color.White
        Me.txtperdomicilio_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperdomicilio_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperdomicilio_5.CbBuscarEntidad = Nothing
        Me.txtperdomicilio_5.CbBuscarPosicion = 0
        Me.txtperdomicilio_5.CbDecimals = CType(2, Byte)
        Me.txtperdomicilio_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperdomicilio_5.CbEsRequerido = False
        Me.txtperdomicilio_5.CbFormat = CLPTextBox.tbFormats.Numero
        Me.txtperdomicilio_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperdomicilio_5.CbUserValues = Nothing
        Me.txtperdomicilio_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperdomicilio_5.ForeColor = System.Drawing.Color.Black
        Me.txtperdomicilio_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperdomicilio_5.Location = New System.Drawing.Point(212, 123)
        Me.txtperdomicilio_5.MaxLength = 5
        Me.txtperdomicilio_5.Name = "txtperdomicilio_5"
        Me.txtperdomicilio_5.Size = New System.Drawing.Size(100, 20)
        Me.txtperdomicilio_5.TabIndex = 3
        Me.txtperdomicilio_5.Tag = "5"
        Me.txtperdomicilio_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperdomicilio_3
        '
        Me.txtperdomicilio_3.BackColor = System.Drawing.Color.White
        Me.txtperdomicilio_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperdomicilio_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperdomicilio_3.CbBuscarEntidad = Nothing
        Me.txtperdomicilio_3.CbBuscarPosicion = 0
        Me.txtperdomicilio_3.CbDecimals = CType(2, Byte)
        Me.txtperdomicilio_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperdomicilio_3.CbEsRequerido = False
        Me.txtperdomicilio_3.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperdomicilio_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperdomicilio_3.CbUserValues = Nothing
        Me.txtperdomicilio_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperdomicilio_3.ForeColor = System.Drawing.Color.Black
        Me.txtperdomicilio_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperdomicilio_3.Location = New System.Drawing.Point(39, 82)
        Me.txtperdomicilio_3.Name = "txtperdomicilio_3"
        Me.txtperdomicilio_3.Size = New System.Drawing.Size(560, 20)
        Me.txtperdomicilio_3.TabIndex = 1
        Me.txtperdomicilio_3.Tag = "3"
        '
        'txtperdomicilio_0
        '
        Me.txtperdomicilio_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperdomicilio_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperdomicilio_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperdomicilio_0.CbBuscarEntidad = Nothing
        Me.txtperdomicilio_0.CbBuscarPosicion = 0
        Me.txtperdomicilio_0.CbDecimals = CType(2, Byte)
        Me.txtperdomicilio_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperdomicilio_0.CbEsRequerido = False
        Me.txtperdomicilio_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperdomicilio_0.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtperdomicilio_0.CbUserValues = Nothing
        Me.txtperdomicilio_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperdomicilio_0.ForeColor = System.Drawing.Color.Red
        Me.txtperdomicilio_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperdomicilio_0.Location = New System.Drawing.Point(70, 41)
        Me.txtperdomicilio_0.Name = "txtperdomicilio_0"
        Me.txtperdomicilio_0.ReadOnly = True
        Me.txtperdomicilio_0.Size = New System.Drawing.Size(23, 20)
        Me.txtperdomicilio_0.TabIndex = 123
        Me.txtperdomicilio_0.Tag = "0"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(37, 106)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx27.TabIndex = 122
        Me.LabelEx27.Text = "Provincia"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(36, 65)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx29.TabIndex = 121
        Me.LabelEx29.Text = "Población"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(36, 24)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx30.TabIndex = 120
        Me.LabelEx30.Text = "Domicilio"
        '
        'txtperdomicilio_1
        '
        Me.txtperdomicilio_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperdomicilio_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperdomicilio_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperdomicilio_1.CbBuscarEntidad = Nothing
        Me.txtperdomicilio_1.CbBuscarPosicion = 0
        Me.txtperdomicilio_1.CbDecimals = CType(2, Byte)
        Me.txtperdomicilio_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperdomicilio_1.CbEsRequerido = False
        Me.txtperdomicilio_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperdomicilio_1.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtperdomicilio_1.CbUserValues = Nothing
        Me.txtperdomicilio_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperdomicilio_1.ForeColor = System.Drawing.Color.Red
        Me.txtperdomicilio_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperdomicilio_1.Location = New System.Drawing.Point(169, 41)
        Me.txtperdomicilio_1.Name = "txtperdomicilio_1"
        Me.txtperdomicilio_1.ReadOnly = True
        Me.txtperdomicilio_1.Size = New System.Drawing.Size(17, 20)
        Me.txtperdomicilio_1.TabIndex = 119
        Me.txtperdomicilio_1.Tag = "1"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(209, 107)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx31.TabIndex = 118
        Me.LabelEx31.Text = "CP"
        '
        'cmbperdomicilio_6
        '
        Me.cmbperdomicilio_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperdomicilio_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperdomicilio_6.BackColor = System.Drawing.Color.White
        Me.cmbperdomicilio_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperdomicilio_6.CbBuscarEntidad = "tipdomicilio"
        Me.cmbperdomicilio_6.CbBuscarPosicion = 0
        Me.cmbperdomicilio_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbperdomicilio_6.ContextMenuStrip = Me.CMCombo
        Me.cmbperdomicilio_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperdomicilio_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperdomicilio_6.ForeColor = System.Drawing.Color.Black
        Me.cmbperdomicilio_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperdomicilio_6.FormattingEnabled = True
        Me.cmbperdomicilio_6.Location = New System.Drawing.Point(318, 122)
        Me.cmbperdomicilio_6.Name = "cmbperdomicilio_6"
        Me.cmbperdomicilio_6.Size = New System.Drawing.Size(159, 21)
        Me.cmbperdomicilio_6.TabIndex = 4
        Me.cmbperdomicilio_6.Tag = "6"
        '
        'UiTabPage7
        '
        Me.UiTabPage7.Controls.Add(Me.txtperexperienciaprofesional_6)
        Me.UiTabPage7.Controls.Add(Me.txtperexperienciaprofesional_4)
        Me.UiTabPage7.Controls.Add(Me.LabelEx12)
        Me.UiTabPage7.Controls.Add(Me.BtnBuscarPuesto)
        Me.UiTabPage7.Controls.Add(Me.puesto_1)
        Me.UiTabPage7.Controls.Add(Me.txtperexperienciaprofesional_2)
        Me.UiTabPage7.Controls.Add(Me.txtperexperienciaprofesional_3)
        Me.UiTabPage7.Controls.Add(Me.txtperexperienciaprofesional_5)
        Me.UiTabPage7.Controls.Add(Me.txtperexperienciaprofesional_1)
        Me.UiTabPage7.Controls.Add(Me.LabelEx34)
        Me.UiTabPage7.Controls.Add(Me.LabelEx35)
        Me.UiTabPage7.Controls.Add(Me.LabelEx37)
        Me.UiTabPage7.Controls.Add(Me.txtperexperienciaprofesional_0)
        Me.UiTabPage7.Controls.Add(Me.LabelEx38)
        Me.UiTabPage7.Key = "perexperienciaprofesional"
        Me.UiTabPage7.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage7.Name = "UiTabPage7"
        Me.UiTabPage7.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage7.TabIndex = 12
        Me.UiTabPage7.Tag = "300"
        Me.UiTabPage7.Text = "Experiencia Profesional"
        '
        'txtperexperienciaprofesional_6
        '
        Me.txtperexperienciaprofesional_6.BackColor = System.Drawing.Color.White
        Me.txtperexperienciaprofesional_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperexperienciaprofesional_6.CbBuscarEntidad = Nothing
        Me.txtperexperienciaprofesional_6.CbBuscarPosicion = 0
        Me.txtperexperienciaprofesional_6.CbDecimals = CType(2, Byte)
        Me.txtperexperienciaprofesional_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperexperienciaprofesional_6.CbEsRequerido = False
        Me.txtperexperienciaprofesional_6.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperexperienciaprofesional_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperexperienciaprofesional_6.CbUserValues = Nothing
        Me.txtperexperienciaprofesional_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperexperienciaprofesional_6.ForeColor = System.Drawing.Color.Black
        Me.txtperexperienciaprofesional_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_6.Location = New System.Drawing.Point(8, 75)
        Me.txtperexperienciaprofesional_6.Multiline = True
        Me.txtperexperienciaprofesional_6.Name = "txtperexperienciaprofesional_6"
        Me.txtperexperienciaprofesional_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtperexperienciaprofesional_6.Size = New System.Drawing.Size(757, 131)
        Me.txtperexperienciaprofesional_6.TabIndex = 4
        Me.txtperexperienciaprofesional_6.Tag = "6"
        '
        'txtperexperienciaprofesional_4
        '
        Me.txtperexperienciaprofesional_4.BackColor = System.Drawing.Color.White
        Me.txtperexperienciaprofesional_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperexperienciaprofesional_4.CbBuscarEntidad = Nothing
        Me.txtperexperienciaprofesional_4.CbBuscarPosicion = 0
        Me.txtperexperienciaprofesional_4.CbDecimals = CType(2, Byte)
        Me.txtperexperienciaprofesional_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperexperienciaprofesional_4.CbEsRequerido = False
        Me.txtperexperienciaprofesional_4.CbFormat = CLPTextBox.tbFormats.Apellido
        Me.txtperexperienciaprofesional_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperexperienciaprofesional_4.CbUserValues = Nothing
        Me.txtperexperienciaprofesional_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperexperienciaprofesional_4.ForeColor = System.Drawing.Color.Black
        Me.txtperexperienciaprofesional_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_4.Location = New System.Drawing.Point(8, 30)
        Me.txtperexperienciaprofesional_4.Name = "txtperexperienciaprofesional_4"
        Me.txtperexperienciaprofesional_4.Size = New System.Drawing.Size(318, 20)
        Me.txtperexperienciaprofesional_4.TabIndex = 0
        Me.txtperexperienciaprofesional_4.Tag = "4"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(563, 13)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx12.TabIndex = 10168
        Me.LabelEx12.Text = "Nombre Puesto"
        '
        'BtnBuscarPuesto
        '
        Me.BtnBuscarPuesto.Location = New System.Drawing.Point(537, 29)
        Me.BtnBuscarPuesto.Name = "BtnBuscarPuesto"
        Me.BtnBuscarPuesto.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPuesto.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPuesto.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPuesto.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPuesto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPuesto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPuesto.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPuesto.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPuesto.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPuesto.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPuesto.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPuesto.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPuesto.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPuesto.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPuesto.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPuesto.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPuesto.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPuesto.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPuesto.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPuesto.TabIndex = 3
        Me.BtnBuscarPuesto.Tag = "Puesto"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPuesto, "Buscar Puesto")
        Me.BtnBuscarPuesto.Values.Text = ""
        '
        'puesto_1
        '
        Me.puesto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.puesto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.puesto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.puesto_1.CbBuscarEntidad = "Puesto"
        Me.puesto_1.CbBuscarPosicion = 1
        Me.puesto_1.CbDecimals = CType(2, Byte)
        Me.puesto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.puesto_1.CbEsRequerido = False
        Me.puesto_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.puesto_1.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.puesto_1.CbUserValues = Nothing
        Me.puesto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.puesto_1.ForeColor = System.Drawing.Color.Red
        Me.puesto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.puesto_1.Location = New System.Drawing.Point(566, 30)
        Me.puesto_1.Name = "puesto_1"
        Me.puesto_1.ReadOnly = True
        Me.puesto_1.Size = New System.Drawing.Size(199, 20)
        Me.puesto_1.TabIndex = 10166
        Me.puesto_1.Tag = "7"
        '
        'txtperexperienciaprofesional_2
        '
        Me.txtperexperienciaprofesional_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperexperienciaprofesional_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtperexperienciaprofesional_2.Location = New System.Drawing.Point(331, 30)
        Me.txtperexperienciaprofesional_2.Name = "txtperexperienciaprofesional_2"
        Me.txtperexperienciaprofesional_2.Size = New System.Drawing.Size(92, 20)
        Me.txtperexperienciaprofesional_2.TabIndex = 1
        Me.txtperexperienciaprofesional_2.Tag = "2"
        '
        'txtperexperienciaprofesional_3
        '
        Me.txtperexperienciaprofesional_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_3.Checked = False
        Me.txtperexperienciaprofesional_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperexperienciaprofesional_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtperexperienciaprofesional_3.Location = New System.Drawing.Point(427, 30)
        Me.txtperexperienciaprofesional_3.Name = "txtperexperienciaprofesional_3"
        Me.txtperexperienciaprofesional_3.ShowCheckBox = True
        Me.txtperexperienciaprofesional_3.Size = New System.Drawing.Size(106, 20)
        Me.txtperexperienciaprofesional_3.TabIndex = 2
        Me.txtperexperienciaprofesional_3.Tag = "3"
        '
        'txtperexperienciaprofesional_5
        '
        Me.txtperexperienciaprofesional_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperexperienciaprofesional_5.CbBuscarEntidad = "Puesto"
        Me.txtperexperienciaprofesional_5.CbBuscarPosicion = 0
        Me.txtperexperienciaprofesional_5.CbDecimals = CType(2, Byte)
        Me.txtperexperienciaprofesional_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperexperienciaprofesional_5.CbEsRequerido = False
        Me.txtperexperienciaprofesional_5.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperexperienciaprofesional_5.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtperexperienciaprofesional_5.CbUserValues = Nothing
        Me.txtperexperienciaprofesional_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperexperienciaprofesional_5.ForeColor = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_5.Location = New System.Drawing.Point(93, 30)
        Me.txtperexperienciaprofesional_5.Name = "txtperexperienciaprofesional_5"
        Me.txtperexperienciaprofesional_5.ReadOnly = True
        Me.txtperexperienciaprofesional_5.Size = New System.Drawing.Size(27, 20)
        Me.txtperexperienciaprofesional_5.TabIndex = 1
        Me.txtperexperienciaprofesional_5.Tag = "5"
        '
        'txtperexperienciaprofesional_1
        '
        Me.txtperexperienciaprofesional_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperexperienciaprofesional_1.CbBuscarEntidad = Nothing
        Me.txtperexperienciaprofesional_1.CbBuscarPosicion = 0
        Me.txtperexperienciaprofesional_1.CbDecimals = CType(2, Byte)
        Me.txtperexperienciaprofesional_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperexperienciaprofesional_1.CbEsRequerido = False
        Me.txtperexperienciaprofesional_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtperexperienciaprofesional_1.CbTipoTexto = CLPTextBox.TipTexto.Nada
        Me.txtperexperienciaprofesional_1.CbUserValues = Nothing
        Me.txtperexperienciaprofesional_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperexperienciaprofesional_1.ForeColor = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_1.Location = New System.Drawing.Point(145, 175)
        Me.txtperexperienciaprofesional_1.Name = "txtperexperienciaprofesional_1"
        Me.txtperexperienciaprofesional_1.ReadOnly = True
        Me.txtperexperienciaprofesional_1.Size = New System.Drawing.Size(12, 20)
        Me.txtperexperienciaprofesional_1.TabIndex = 10168
        Me.txtperexperienciaprofesional_1.Tag = "1"
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(328, 14)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(77, 13)
        Me.LabelEx34.TabIndex = 10168
        Me.LabelEx34.Text = "Fecha Inicio "
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class

Partial Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(197, 141)
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(213, 41)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx35.TabIndex = 74754
        Me.LabelEx35.Text = "Estado Línea"
        '
        'cmbfaventalin_16
        '
        Me.cmbfaventalin_16.BackColor = System.Drawing.Color.White
        Me.cmbfaventalin_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbfaventalin_16.CbBuscarEntidad = "tipestadofaventalin"
        Me.cmbfaventalin_16.CbBuscarPosicion = 0
        Me.cmbfaventalin_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.NUMERICO
        Me.cmbfaventalin_16.ContextMenuStrip = Me.CMCombo
        Me.cmbfaventalin_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfaventalin_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbfaventalin_16.ForeColor = System.Drawing.Color.Black
        Me.cmbfaventalin_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbfaventalin_16.FormattingEnabled = True
        Me.cmbfaventalin_16.Location = New System.Drawing.Point(297, 38)
        Me.cmbfaventalin_16.Name = "cmbfaventalin_16"
        Me.cmbfaventalin_16.Size = New System.Drawing.Size(168, 21)
        Me.cmbfaventalin_16.TabIndex = 74755
        Me.cmbfaventalin_16.Tag = "16"
        '
        'txtfaventalin_12
        '
        Me.txtfaventalin_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventalin_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventalin_12.CbBuscarEntidad = Nothing
        Me.txtfaventalin_12.CbBuscarPosicion = 0
        Me.txtfaventalin_12.CbDecimals = CType(4, Byte)
        Me.txtfaventalin_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventalin_12.CbEsRequerido = False
        Me.txtfaventalin_12.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtfaventalin_12.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtfaventalin_12.CbUserValues = Nothing
        Me.txtfaventalin_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventalin_12.ForeColor = System.Drawing.Color.Red
        Me.txtfaventalin_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventalin_12.Location = New System.Drawing.Point(322, 54)
        Me.txtfaventalin_12.MaxLength = 50
        Me.txtfaventalin_12.Name = "txtfaventalin_12"
        Me.txtfaventalin_12.ReadOnly = True
        Me.txtfaventalin_12.Size = New System.Drawing.Size(95, 20)
        Me.txtfaventalin_12.TabIndex = 10292
        Me.txtfaventalin_12.Tag = "12"
        Me.txtfaventalin_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx30
        '
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(275, 60)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx30.TabIndex = 10298
        Me.LabelEx30.Text = "IVA €:"
        Me.LabelEx30.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.GBFactor.Location = New System.Drawing.Point(517, 99)
        Me.GBFactor.Name = "GBFactor"
        Me.GBFactor.Size = New System.Drawing.Size(196, 92)
        Me.GBFactor.TabIndex = 4324335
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
        Me.LabelEx87.Visible = False
        '
        'LabelEx86
        '
        Me.LabelEx86.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx86.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx86.Location = New System.Drawing.Point(157, 36)
        Me.LabelEx86.Name = "LabelEx86"
        Me.LabelEx86.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx86.TabIndex = 4324342
        Me.LabelEx86.Text = "U"
        Me.LabelEx86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelEx86.Visible = False
        '
        'LabelEx85
        '
        Me.LabelEx85.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx85.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx85.Location = New System.Drawing.Point(77, 20)
        Me.LabelEx85.Name = "LabelEx85"
        Me.LabelEx85.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx85.TabIndex = 4324341
        Me.LabelEx85.Text = "C.V."
        Me.LabelEx85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx84
        '
        Me.LabelEx84.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx84.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx84.Location = New System.Drawing.Point(12, 20)
        Me.LabelEx84.Name = "LabelEx84"
        Me.LabelEx84.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx84.TabIndex = 4324340
        Me.LabelEx84.Text = "C. I."
        Me.LabelEx84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FactorB_2
        '
        Me.FactorB_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorB_2.CbBuscarEntidad = Nothing
        Me.FactorB_2.CbBuscarPosicion = 0
        Me.FactorB_2.CbDecimals = CType(2, Byte)
        Me.FactorB_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorB_2.CbEsRequerido = False
        Me.FactorB_2.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.FactorB_2.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.FactorB_2.CbUserValues = Nothing
        Me.FactorB_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorB_2.ForeColor = System.Drawing.Color.Red
        Me.FactorB_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorB_2.Location = New System.Drawing.Point(77, 59)
        Me.FactorB_2.MaxLength = 50
        Me.FactorB_2.Name = "FactorB_2"
        Me.FactorB_2.ReadOnly = True
        Me.FactorB_2.Size = New System.Drawing.Size(79, 20)
        Me.FactorB_2.TabIndex = 4324339
        Me.FactorB_2.Tag = "21"
        Me.FactorB_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorA_2
        '
        Me.FactorA_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorA_2.CbBuscarEntidad = Nothing
        Me.FactorA_2.CbBuscarPosicion = 0
        Me.FactorA_2.CbDecimals = CType(2, Byte)
        Me.FactorA_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorA_2.CbEsRequerido = False
        Me.FactorA_2.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.FactorA_2.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.FactorA_2.CbUserValues = Nothing
        Me.FactorA_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorA_2.ForeColor = System.Drawing.Color.Red
        Me.FactorA_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorA_2.Location = New System.Drawing.Point(11, 59)
        Me.FactorA_2.MaxLength = 50
        Me.FactorA_2.Name = "FactorA_2"
        Me.FactorA_2.ReadOnly = True
        Me.FactorA_2.Size = New System.Drawing.Size(31, 20)
        Me.FactorA_2.TabIndex = 4324338
        Me.FactorA_2.Tag = "21"
        Me.FactorA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorB_1
        '
        Me.FactorB_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorB_1.CbBuscarEntidad = Nothing
        Me.FactorB_1.CbBuscarPosicion = 0
        Me.FactorB_1.CbDecimals = CType(2, Byte)
        Me.FactorB_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorB_1.CbEsRequerido = False
        Me.FactorB_1.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.FactorB_1.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.FactorB_1.CbUserValues = Nothing
        Me.FactorB_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorB_1.ForeColor = System.Drawing.Color.Red
        Me.FactorB_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorB_1.Location = New System.Drawing.Point(77, 34)
        Me.FactorB_1.MaxLength = 50
        Me.FactorB_1.Name = "FactorB_1"
        Me.FactorB_1.ReadOnly = True
        Me.FactorB_1.Size = New System.Drawing.Size(79, 20)
        Me.FactorB_1.TabIndex = 4324337
        Me.FactorB_1.Tag = "21"
        Me.FactorB_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FactorA_1
        '
        Me.FactorA_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FactorA_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FactorA_1.CbBuscarEntidad = Nothing
        Me.FactorA_1.CbBuscarPosicion = 0
        Me.FactorA_1.CbDecimals = CType(2, Byte)
        Me.FactorA_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.FactorA_1.CbEsRequerido = False
        Me.FactorA_1.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.FactorA_1.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.FactorA_1.CbUserValues = Nothing
        Me.FactorA_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FactorA_1.ForeColor = System.Drawing.Color.Red
        Me.FactorA_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.FactorA_1.Location = New System.Drawing.Point(11, 34)
        Me.FactorA_1.MaxLength = 50
        Me.FactorA_1.Name = "FactorA_1"
        Me.FactorA_1.ReadOnly = True
        Me.FactorA_1.Size = New System.Drawing.Size(31, 20)
        Me.FactorA_1.TabIndex = 4324336
        Me.FactorA_1.Tag = "21"
        Me.FactorA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_10)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_9)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_8)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_7)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_6)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_5)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_4)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_3)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_2)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_1)
        Me.UiTabPage3.Controls.Add(Me.LabelEx28)
        Me.UiTabPage3.Controls.Add(Me.txtfaventatransporte_0)
        Me.UiTabPage3.Controls.Add(Me.LabelEx29)
        Me.UiTabPage3.Controls.Add(Me.LabelEx31)
        Me.UiTabPage3.Controls.Add(Me.LabelEx39)
        Me.UiTabPage3.Controls.Add(Me.LabelEx40)
        Me.UiTabPage3.Controls.Add(Me.LabelEx41)
        Me.UiTabPage3.Controls.Add(Me.LabelEx42)
        Me.UiTabPage3.Controls.Add(Me.LabelEx43)
        Me.UiTabPage3.Controls.Add(Me.LabelEx44)
        Me.UiTabPage3.Key = "faventatransporte"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "200"
        Me.UiTabPage3.Text = "Transporte"
        '
        'txtfaventatransporte_10
        '
        Me.txtfaventatransporte_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_10.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_10.CbBuscarPosicion = 0
        Me.txtfaventatransporte_10.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_10.CbEsRequerido = False
        Me.txtfaventatransporte_10.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventatransporte_10.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtfaventatransporte_10.CbUserValues = Nothing
        Me.txtfaventatransporte_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_10.ForeColor = System.Drawing.Color.Red
        Me.txtfaventatransporte_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_10.Location = New System.Drawing.Point(600, 133)
        Me.txtfaventatransporte_10.MaxLength = 50
        Me.txtfaventatransporte_10.Name = "txtfaventatransporte_10"
        Me.txtfaventatransporte_10.ReadOnly = True
        Me.txtfaventatransporte_10.Size = New System.Drawing.Size(71, 20)
        Me.txtfaventatransporte_10.TabIndex = 153
        Me.txtfaventatransporte_10.Tag = "10"
        Me.txtfaventatransporte_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventatransporte_9
        '
        Me.txtfaventatransporte_9.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_9.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_9.CbBuscarPosicion = 0
        Me.txtfaventatransporte_9.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_9.CbEsRequerido = False
        Me.txtfaventatransporte_9.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtfaventatransporte_9.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventatransporte_9.CbUserValues = Nothing
        Me.txtfaventatransporte_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_9.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_9.Location = New System.Drawing.Point(600, 112)
        Me.txtfaventatransporte_9.MaxLength = 50
        Me.txtfaventatransporte_9.Name = "txtfaventatransporte_9"
        Me.txtfaventatransporte_9.Size = New System.Drawing.Size(71, 20)
        Me.txtfaventatransporte_9.TabIndex = 7
        Me.txtfaventatransporte_9.Tag = "9"
        Me.txtfaventatransporte_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventatransporte_8
        '
        Me.txtfaventatransporte_8.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_8.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_8.CbBuscarPosicion = 0
        Me.txtfaventatransporte_8.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_8.CbEsRequerido = False
        Me.txtfaventatransporte_8.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtfaventatransporte_8.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventatransporte_8.CbUserValues = Nothing
        Me.txtfaventatransporte_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_8.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_8.Location = New System.Drawing.Point(600, 91)
        Me.txtfaventatransporte_8.MaxLength = 50
        Me.txtfaventatransporte_8.Name = "txtfaventatransporte_8"
        Me.txtfaventatransporte_8.Size = New System.Drawing.Size(71, 20)
        Me.txtfaventatransporte_8.TabIndex = 6
        Me.txtfaventatransporte_8.Tag = "8"
        Me.txtfaventatransporte_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventatransporte_7
        '
        Me.txtfaventatransporte_7.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_7.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_7.CbBuscarPosicion = 0
        Me.txtfaventatransporte_7.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_7.CbEsRequerido = False
        Me.txtfaventatransporte_7.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtfaventatransporte_7.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventatransporte_7.CbUserValues = Nothing
        Me.txtfaventatransporte_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_7.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_7.Location = New System.Drawing.Point(600, 70)
        Me.txtfaventatransporte_7.MaxLength = 50
        Me.txtfaventatransporte_7.Name = "txtfaventatransporte_7"
        Me.txtfaventatransporte_7.Size = New System.Drawing.Size(71, 20)
        Me.txtfaventatransporte_7.TabIndex = 5
        Me.txtfaventatransporte_7.Tag = "7"
        Me.txtfaventatransporte_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventatransporte_6
        '
        Me.txtfaventatransporte_6.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_6.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_6.CbBuscarPosicion = 0
        Me.txtfaventatransporte_6.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_6.CbEsRequerido = False
        Me.txtfaventatransporte_6.CbFormat = CLPTextBox.tbFormats.Decimales
        Me.txtfaventatransporte_6.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventatransporte_6.CbUserValues = Nothing
        Me.txtfaventatransporte_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_6.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_6.Location = New System.Drawing.Point(600, 49)
        Me.txtfaventatransporte_6.MaxLength = 50
        Me.txtfaventatransporte_6.Name = "txtfaventatransporte_6"
        Me.txtfaventatransporte_6.Size = New System.Drawing.Size(71, 20)
        Me.txtfaventatransporte_6.TabIndex = 4
        Me.txtfaventatransporte_6.Tag = "6"
        Me.txtfaventatransporte_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventatransporte_5
        '
        Me.txtfaventatransporte_5.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_5.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_5.CbBuscarPosicion = 0
        Me.txtfaventatransporte_5.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_5.CbEsRequerido = False
        Me.txtfaventatransporte_5.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventatransporte_5.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventatransporte_5.CbUserValues = Nothing
        Me.txtfaventatransporte_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_5.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_5.Location = New System.Drawing.Point(389, 63)
        Me.txtfaventatransporte_5.Name = "txtfaventatransporte_5"
        Me.txtfaventatransporte_5.Size = New System.Drawing.Size(105, 20)
        Me.txtfaventatransporte_5.TabIndex = 0
        Me.txtfaventatransporte_5.Tag = "5"
        Me.txtfaventatransporte_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventatransporte_4
        '
        Me.txtfaventatransporte_4.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_4.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_4.CbBuscarPosicion = 0
        Me.txtfaventatransporte_4.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_4.CbEsRequerido = False
        Me.txtfaventatransporte_4.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventatransporte_4.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventatransporte_4.CbUserValues = Nothing
        Me.txtfaventatransporte_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_4.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_4.Location = New System.Drawing.Point(168, 84)
        Me.txtfaventatransporte_4.Name = "txtfaventatransporte_4"
        Me.txtfaventatransporte_4.Size = New System.Drawing.Size(327, 20)
        Me.txtfaventatransporte_4.TabIndex = 1
        Me.txtfaventatransporte_4.Tag = "4"
        '
        'txtfaventatransporte_3
        '
        Me.txtfaventatransporte_3.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_3.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_3.CbBuscarPosicion = 0
        Me.txtfaventatransporte_3.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_3.CbEsRequerido = False
        Me.txtfaventatransporte_3.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventatransporte_3.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtfaventatransporte_3.CbUserValues = Nothing
        Me.txtfaventatransporte_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_3.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_3.Location = New System.Drawing.Point(168, 126)
        Me.txtfaventatransporte_3.Name = "txtfaventatransporte_3"
        Me.txtfaventatransporte_3.Size = New System.Drawing.Size(327, 20)
        Me.txtfaventatransporte_3.TabIndex = 3
        Me.txtfaventatransporte_3.Tag = "3"
        Me.txtfaventatransporte_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtfaventatransporte_2
        '
        Me.txtfaventatransporte_2.BackColor = System.Drawing.Color.White
        Me.txtfaventatransporte_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_2.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_2.CbBuscarPosicion = 0
        Me.txtfaventatransporte_2.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_2.CbEsRequerido = False
        Me.txtfaventatransporte_2.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventatransporte_2.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventatransporte_2.CbUserValues = Nothing
        Me.txtfaventatransporte_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_2.ForeColor = System.Drawing.Color.Black
        Me.txtfaventatransporte_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_2.Location = New System.Drawing.Point(168, 105)
        Me.txtfaventatransporte_2.Name = "txtfaventatransporte_2"
        Me.txtfaventatransporte_2.Size = New System.Drawing.Size(327, 20)
        Me.txtfaventatransporte_2.TabIndex = 2
        Me.txtfaventatransporte_2.Tag = "2"
        '
        'txtfaventatransporte_1
        '
        Me.txtfaventatransporte_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_1.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_1.CbBuscarPosicion = 0
        Me.txtfaventatransporte_1.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_1.CbEsRequerido = False
        Me.txtfaventatransporte_1.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventatransporte_1.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtfaventatransporte_1.CbUserValues = Nothing
        Me.txtfaventatransporte_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_1.ForeColor = System.Drawing.Color.Red
        Me.txtfaventatransporte_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_1.Location = New System.Drawing.Point(251, 105)
        Me.txtfaventatransporte_1.Name = "txtfaventatransporte_1"
        Me.txtfaventatransporte_1.ReadOnly = True
        Me.txtfaventatransporte_1.Size = New System.Drawing.Size(24, 20)
        Me.txtfaventatransporte_1.TabIndex = 164
        Me.txtfaventatransporte_1.Tag = "1"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(44, 109)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(118, 13)
        Me.LabelEx28.TabIndex = 163
        Me.LabelEx28.Text = "Agencia Transporte"
        '
        'txtfaventatransporte_0
        '
        Me.txtfaventatransporte_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventatransporte_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventatransporte_0.CbBuscarEntidad = Nothing
        Me.txtfaventatransporte_0.CbBuscarPosicion = 0
        Me.txtfaventatransporte_0.CbDecimals = CType(2, Byte)
        Me.txtfaventatransporte_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventatransporte_0.CbEsRequerido = False
        Me.txtfaventatransporte_0.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventatransporte_0.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
        Me.txtfaventatransporte_0.CbUserValues = Nothing
        Me.txtfaventatransporte_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventatransporte_0.ForeColor = System.Drawing.Color.Red
        Me.txtfaventatransporte_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventatransporte_0.Location = New System.Drawing.Point(281, 105)
        Me.txtfaventatransporte_0.Name = "txtfaventatransporte_0"
        Me.txtfaventatransporte_0.ReadOnly = True
        Me.txtfaventatransporte_0.Size = New System.Drawing.Size(24, 20)
        Me.txtfaventatransporte_0.TabIndex = 162
        Me.txtfaventatransporte_0.Tag = "0"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(58, 131)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx29.TabIndex = 161
        Me.LabelEx29.Text = "CIF Transportista"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(112, 86)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx31.TabIndex = 160
        Me.LabelEx31.Text = "Nombre"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(531, 55)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(68, 13)
        Me.LabelEx39.TabIndex = 159
        Me.LabelEx39.Text = "Peso Bruto"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(536, 72)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx40.TabIndex = 158
        Me.LabelEx40.Text = "Peso Neto"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(326, 67)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(60, 13)
        Me.LabelEx41.TabIndex = 157
        Me.LabelEx41.Text = "Matrícula"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(541, 93)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(58, 13)
        Me.LabelEx42.TabIndex = 156
        Me.LabelEx42.Text = "Nº Bultos"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(563, 134)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx43.TabIndex = 155
        Me.LabelEx43.Text = "Total"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(497, 114)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(102, 13)
        Me.LabelEx44.TabIndex = 154
        Me.LabelEx44.Text = "Nº Contenedores"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.LabelEx80)
        Me.UiTabPage4.Controls.Add(Me.personal_1)
        Me.UiTabPage4.Controls.Add(Me.txtfaventaanexo_7)
        Me.UiTabPage4.Controls.Add(Me.btnbuscarpersonal)
        Me.UiTabPage4.Controls.Add(Me.txtfaventaanexo_6)
        Me.UiTabPage4.Controls.Add(Me.LabelEx5)
        Me.UiTabPage4.Controls.Add(Me.txtfaventaanexo_5)
        Me.UiTabPage4.Controls.Add(Me.txtfaventaanexo_1)
        Me.UiTabPage4.Controls.Add(Me.txtfaventaanexo_0)
        Me.UiTabPage4.Controls.Add(Me.LabelEx18)
        Me.UiTabPage4.Controls.Add(Me.cmbfaventaanexo_4)
        Me.UiTabPage4.Controls.Add(Me.cmbfaventaanexo_3)
        Me.UiTabPage4.Controls.Add(Me.LabelEx6)
        Me.UiTabPage4.Controls.Add(Me.LabelEx7)
        Me.UiTabPage4.Controls.Add(Me.cmbfaventaanexo_2)
        Me.UiTabPage4.Controls.Add(Me.LabelEx10)
        Me.UiTabPage4.Key = "faventaanexo"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(797, 326)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "160"
        Me.UiTabPage4.Text = "Anexo"
        '
        'LabelEx80
        '
        Me.LabelEx80.AutoSize = True
        Me.LabelEx80.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx80.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx80.Location = New System.Drawing.Point(47, 48)
        Me.LabelEx80.Name = "LabelEx80"
        Me.LabelEx80.Size = New System.Drawing.Size(190, 13)
        Me.LabelEx80.TabIndex = 74806
        Me.LabelEx80.Text = "Personal realizador de la factura"
        '
        'personal_1
        '
        Me.personal_1.BackColor = System.Drawing.Color.White
        Me.personal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_1.CbBuscarEntidad = "personal"
        Me.personal_1.CbBuscarPosicion = 1
        Me.personal_1.CbDecimals = CType(2, Byte)
        Me.personal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_1.CbEsRequerido = False
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Black
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(46, 62)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.Size = New System.Drawing.Size(329, 20)
        Me.personal_1.TabIndex = 74805
        Me.personal_1.Tag = "11"
        '
        'txtfaventaanexo_7
        '
        Me.txtfaventaanexo_7.BackColor = System.Drawing.Color.White
        Me.txtfaventaanexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaanexo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaanexo_7.CbBuscarEntidad = "personal"
        Me.txtfaventaanexo_7.CbBuscarPosicion = 0
        Me.txtfaventaanexo_7.CbDecimals = CType(2, Byte)
        Me.txtfaventaanexo_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaanexo_7.CbEsRequerido = False
        Me.txtfaventaanexo_7.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventaanexo_7.CbTipoTexto = CLPTextBox.TipTexto.NUMERICO
        Me.txtfaventaanexo_7.CbUserValues = Nothing
        Me.txtfaventaanexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtfaventaanexo_7.ForeColor = System.Drawing.Color.Black
        Me.txtfaventaanexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtfaventaanexo_7.Location = New System.Drawing.Point(46, 62)
        Me.txtfaventaanexo_7.Name = "txtfaventaanexo_7"
        Me.txtfaventaanexo_7.Size = New System.Drawing.Size(32, 20)
        Me.txtfaventaanexo_7.TabIndex = 74804
        Me.txtfaventaanexo_7.Tag = "7"
        '
        'txtfaventaanexo_6
        '
        Me.txtfaventaanexo_6.BackColor = System.Drawing.Color.White
        Me.txtfaventaanexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtfaventaanexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfaventaanexo_6.CbBuscarEntidad = ""
        Me.txtfaventaanexo_6.CbBuscarPosicion = 0
        Me.txtfaventaanexo_6.CbDecimals = CType(2, Byte)
        Me.txtfaventaanexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtfaventaanexo_6.CbEsRequerido = False
        Me.txtfaventaanexo_6.CbFormat = CLPTextBox.tbFormats.Alfanumerico
        Me.txtfaventaanexo_6.CbTipoTexto = CLPTextBox.TipTexto.ALFANUMERICO
    End Sub

End Class

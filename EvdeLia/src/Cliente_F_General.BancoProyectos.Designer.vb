Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cliente_F_General))
        '
        'txtclicontacto_0
        '
        Me.txtclicontacto_0.Size = New System.Drawing.Size(52, 20)
        Me.txtclicontacto_0.TabIndex = 115
        Me.txtclicontacto_0.Tag = "0"
        '
        'lblEnlazar
        '
        Me.lblEnlazar.AutoSize = True
        Me.lblEnlazar.BackColor = System.Drawing.Color.Transparent
        Me.lblEnlazar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblEnlazar.Location = New System.Drawing.Point(217, 15)
        Me.lblEnlazar.Name = "lblEnlazar"
        Me.lblEnlazar.Size = New System.Drawing.Size(138, 13)
        Me.lblEnlazar.TabIndex = 114
        Me.lblEnlazar.Text = "Opción Forma Contacto"
        Me.lblEnlazar.Visible = False
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(45, 18)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(103, 13)
        Me.LabelEx13.TabIndex = 113
        Me.LabelEx13.Text = "Formas Contacto"
        '
        'txtclicontacto_1
        '
        Me.txtclicontacto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclicontacto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclicontacto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclicontacto_1.CbBuscarEntidad = Nothing
        Me.txtclicontacto_1.CbBuscarPosicion = 0
        Me.txtclicontacto_1.CbDecimals = CType(2, Byte)
        Me.txtclicontacto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclicontacto_1.CbEsRequerido = False
        Me.txtclicontacto_1.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtclicontacto_1.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtclicontacto_1.CbUserValues = Nothing
        Me.txtclicontacto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclicontacto_1.ForeColor = System.Drawing.Color.Red
        Me.txtclicontacto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclicontacto_1.Location = New System.Drawing.Point(162, 33)
        Me.txtclicontacto_1.Name = "txtclicontacto_1"
        Me.txtclicontacto_1.ReadOnly = True
        Me.txtclicontacto_1.Size = New System.Drawing.Size(17, 20)
        Me.txtclicontacto_1.TabIndex = 112
        Me.txtclicontacto_1.Tag = "1"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.LabelEx70)
        Me.UiTabPage4.Controls.Add(Me.LabelEx1)
        Me.UiTabPage4.Controls.Add(Me.LabelEx3)
        Me.UiTabPage4.Controls.Add(Me.txtclibanco_2)
        Me.UiTabPage4.Controls.Add(Me.LabelEx12)
        Me.UiTabPage4.Controls.Add(Me.txtclibanco_5)
        Me.UiTabPage4.Controls.Add(Me.txtclibanco_4)
        Me.UiTabPage4.Controls.Add(Me.txtclibanco_3)
        Me.UiTabPage4.Controls.Add(Me.LabelEx16)
        Me.UiTabPage4.Controls.Add(Me.LabelEx20)
        Me.UiTabPage4.Controls.Add(Me.LabelEx29)
        Me.UiTabPage4.Controls.Add(Me.cmbclibanco_6)
        Me.UiTabPage4.Controls.Add(Me.chkclibanco_7)
        Me.UiTabPage4.Controls.Add(Me.LabelEx21)
        Me.UiTabPage4.Controls.Add(Me.txtclibanco_8)
        Me.UiTabPage4.Controls.Add(Me.LabelEx14)
        Me.UiTabPage4.Controls.Add(Me.txtclibanco_0)
        Me.UiTabPage4.Controls.Add(Me.txtclibanco_1)
        Me.UiTabPage4.Key = "clibanco"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "300"
        Me.UiTabPage4.Text = "Banco"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(410, 34)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx70.TabIndex = 162
        Me.LabelEx70.Text = "-"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(465, 34)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx1.TabIndex = 161
        Me.LabelEx1.Text = "-"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(324, 33)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx3.TabIndex = 160
        Me.LabelEx3.Text = "-"
        '
        'txtclibanco_2
        '
        Me.txtclibanco_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclibanco_2.CbBuscarEntidad = Nothing
        Me.txtclibanco_2.CbBuscarPosicion = 0
        Me.txtclibanco_2.CbDecimals = CType(2, Byte)
        Me.txtclibanco_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclibanco_2.CbEsRequerido = False
        Me.txtclibanco_2.CbFormat = CLPTextBox.tbFormats.Alpha
        Me.txtclibanco_2.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtclibanco_2.CbUserValues = Nothing
        Me.txtclibanco_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclibanco_2.ForeColor = System.Drawing.Color.Red
        Me.txtclibanco_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclibanco_2.Location = New System.Drawing.Point(222, 31)
        Me.txtclibanco_2.MaxLength = 4
        Me.txtclibanco_2.Name = "txtclibanco_2"
        Me.txtclibanco_2.ReadOnly = True
        Me.txtclibanco_2.Size = New System.Drawing.Size(96, 20)
        Me.txtclibanco_2.TabIndex = 2121
        Me.txtclibanco_2.Tag = "2"
        Me.txtclibanco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(481, 15)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx12.TabIndex = 159
        Me.LabelEx12.Text = "Cuenta"
        '
        'txtclibanco_5
        '
        Me.txtclibanco_5.BackColor = System.Drawing.Color.White
        Me.txtclibanco_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclibanco_5.CbBuscarEntidad = Nothing
        Me.txtclibanco_5.CbBuscarPosicion = 0
        Me.txtclibanco_5.CbDecimals = CType(2, Byte)
        Me.txtclibanco_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclibanco_5.CbEsRequerido = False
        Me.txtclibanco_5.CbFormat = CLPTextBox.tbFormats.Alpha
        Me.txtclibanco_5.CbTipoTexto = CLPTextBox.TipTexto.Numbers
        Me.txtclibanco_5.CbUserValues = Nothing
        Me.txtclibanco_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclibanco_5.ForeColor = System.Drawing.Color.Black
        Me.txtclibanco_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclibanco_5.Location = New System.Drawing.Point(481, 31)
        Me.txtclibanco_5.MaxLength = 10
        Me.txtclibanco_5.Name = "txtclibanco_5"
        Me.txtclibanco_5.Size = New System.Drawing.Size(132, 20)
        Me.txtclibanco_5.TabIndex = 3
        Me.txtclibanco_5.Tag = "5"
        Me.txtclibanco_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtclibanco_4
        '
        Me.txtclibanco_4.BackColor = System.Drawing.Color.White
        Me.txtclibanco_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclibanco_4.CbBuscarEntidad = Nothing
        Me.txtclibanco_4.CbBuscarPosicion = 0
        Me.txtclibanco_4.CbDecimals = CType(2, Byte)
        Me.txtclibanco_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclibanco_4.CbEsRequerido = False
        Me.txtclibanco_4.CbFormat = CLPTextBox.tbFormats.Alpha
        Me.txtclibanco_4.CbTipoTexto = CLPTextBox.TipTexto.Numbers
        Me.txtclibanco_4.CbUserValues = Nothing
        Me.txtclibanco_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclibanco_4.ForeColor = System.Drawing.Color.Black
        Me.txtclibanco_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclibanco_4.Location = New System.Drawing.Point(426, 31)
        Me.txtclibanco_4.MaxLength = 2
        Me.txtclibanco_4.Name = "txtclibanco_4"
        Me.txtclibanco_4.Size = New System.Drawing.Size(36, 20)
        Me.txtclibanco_4.TabIndex = 2
        Me.txtclibanco_4.Tag = "4"
        Me.txtclibanco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtclibanco_3
        '
        Me.txtclibanco_3.BackColor = System.Drawing.Color.White
        Me.txtclibanco_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclibanco_3.CbBuscarEntidad = Nothing
        Me.txtclibanco_3.CbBuscarPosicion = 0
        Me.txtclibanco_3.CbDecimals = CType(2, Byte)
        Me.txtclibanco_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclibanco_3.CbEsRequerido = False
        Me.txtclibanco_3.CbFormat = CLPTextBox.tbFormats.Alpha
        Me.txtclibanco_3.CbTipoTexto = CLPTextBox.TipTexto.Numbers
        Me.txtclibanco_3.CbUserValues = Nothing
        Me.txtclibanco_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclibanco_3.ForeColor = System.Drawing.Color.Black
        Me.txtclibanco_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclibanco_3.Location = New System.Drawing.Point(338, 31)
        Me.txtclibanco_3.MaxLength = 4
        Me.txtclibanco_3.Name = "txtclibanco_3"
        Me.txtclibanco_3.Size = New System.Drawing.Size(68, 20)
        Me.txtclibanco_3.TabIndex = 1
        Me.txtclibanco_3.Tag = "3"
        Me.txtclibanco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(338, 15)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx16.TabIndex = 158
        Me.LabelEx16.Text = "Sucursal"
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(423, 15)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx20.TabIndex = 157
        Me.LabelEx20.Text = "DC"
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(219, 15)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx29.TabIndex = 155
        Me.LabelEx29.Text = "Entidad"
        '
        'cmbclibanco_6
        '
        Me.cmbclibanco_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclibanco_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclibanco_6.BackColor = System.Drawing.Color.White
        Me.cmbclibanco_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclibanco_6.CbBuscarEntidad = "tipbanco"
        Me.cmbclibanco_6.CbBuscarPosicion = 0
        Me.cmbclibanco_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numbers
        Me.cmbclibanco_6.ContextMenuStrip = Me.CMCombo
        Me.cmbclibanco_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclibanco_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclibanco_6.ForeColor = System.Drawing.Color.Black
        Me.cmbclibanco_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclibanco_6.FormattingEnabled = True
        Me.cmbclibanco_6.Location = New System.Drawing.Point(32, 31)
        Me.cmbclibanco_6.Name = "cmbclibanco_6"
        Me.cmbclibanco_6.Size = New System.Drawing.Size(184, 21)
        Me.cmbclibanco_6.TabIndex = 0
        Me.cmbclibanco_6.Tag = "6"
        '
        'chkclibanco_7
        '
        Me.chkclibanco_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkclibanco_7.Location = New System.Drawing.Point(619, 28)
        Me.chkclibanco_7.Name = "chkclibanco_7"
        Me.chkclibanco_7.Size = New System.Drawing.Size(121, 23)
        Me.chkclibanco_7.TabIndex = 4
        Me.chkclibanco_7.Tag = "7"
        Me.chkclibanco_7.Text = "Predeterminado"
        Me.chkclibanco_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(31, 15)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx21.TabIndex = 134
        Me.LabelEx21.Text = "Nombre Banco"
        '
        'txtclibanco_8
        '
        Me.txtclibanco_8.BackColor = System.Drawing.Color.White
        Me.txtclibanco_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclibanco_8.CbBuscarEntidad = Nothing
        Me.txtclibanco_8.CbBuscarPosicion = 0
        Me.txtclibanco_8.CbDecimals = CType(2, Byte)
        Me.txtclibanco_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclibanco_8.CbEsRequerido = False
        Me.txtclibanco_8.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtclibanco_8.CbTipoTexto = CLPTextBox.TipTexto.Numbers
        Me.txtclibanco_8.CbUserValues = Nothing
        Me.txtclibanco_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclibanco_8.ForeColor = System.Drawing.Color.Black
        Me.txtclibanco_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclibanco_8.Location = New System.Drawing.Point(32, 71)
        Me.txtclibanco_8.Multiline = True
        Me.txtclibanco_8.Name = "txtclibanco_8"
        Me.txtclibanco_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtclibanco_8.Size = New System.Drawing.Size(708, 111)
        Me.txtclibanco_8.TabIndex = 5
        Me.txtclibanco_8.Tag = "8"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(29, 55)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx14.TabIndex = 129
        Me.LabelEx14.Text = "Observaciones"
        '
        'txtclibanco_0
        '
        Me.txtclibanco_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclibanco_0.CbBuscarEntidad = Nothing
        Me.txtclibanco_0.CbBuscarPosicion = 0
        Me.txtclibanco_0.CbDecimals = CType(2, Byte)
        Me.txtclibanco_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclibanco_0.CbEsRequerido = False
        Me.txtclibanco_0.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtclibanco_0.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtclibanco_0.CbUserValues = Nothing
        Me.txtclibanco_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclibanco_0.ForeColor = System.Drawing.Color.Red
        Me.txtclibanco_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclibanco_0.Location = New System.Drawing.Point(45, 32)
        Me.txtclibanco_0.Name = "txtclibanco_0"
        Me.txtclibanco_0.ReadOnly = True
        Me.txtclibanco_0.Size = New System.Drawing.Size(44, 20)
        Me.txtclibanco_0.TabIndex = 128
        Me.txtclibanco_0.Tag = "0"
        '
        'txtclibanco_1
        '
        Me.txtclibanco_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclibanco_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclibanco_1.CbBuscarEntidad = Nothing
        Me.txtclibanco_1.CbBuscarPosicion = 0
        Me.txtclibanco_1.CbDecimals = CType(2, Byte)
        Me.txtclibanco_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclibanco_1.CbEsRequerido = False
        Me.txtclibanco_1.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtclibanco_1.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtclibanco_1.CbUserValues = Nothing
        Me.txtclibanco_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclibanco_1.ForeColor = System.Drawing.Color.Red
        Me.txtclibanco_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclibanco_1.Location = New System.Drawing.Point(182, 32)
        Me.txtclibanco_1.Name = "txtclibanco_1"
        Me.txtclibanco_1.ReadOnly = True
        Me.txtclibanco_1.Size = New System.Drawing.Size(17, 20)
        Me.txtclibanco_1.TabIndex = 125
        Me.txtclibanco_1.Tag = "1"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.noconformidad_2)
        Me.UiTabPage5.Controls.Add(Me.LabelEx15)
        Me.UiTabPage5.Controls.Add(Me.noconformidad_1)
        Me.UiTabPage5.Controls.Add(Me.LabelEx38)
        Me.UiTabPage5.Controls.Add(Me.txtrlclinoc_2)
        Me.UiTabPage5.Controls.Add(Me.txtrlclinoc_1)
        Me.UiTabPage5.Controls.Add(Me.txtrlclinoc_0)
        Me.UiTabPage5.Key = "rlclinoc"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "-1"
        Me.UiTabPage5.Text = "No Conformidad"
        '
        'noconformidad_2
        '
        Me.noconformidad_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.noconformidad_2.CbBuscarEntidad = "noconformidad"
        Me.noconformidad_2.CbBuscarPosicion = 7
        Me.noconformidad_2.CbDecimals = CType(2, Byte)
        Me.noconformidad_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.noconformidad_2.CbEsRequerido = False
        Me.noconformidad_2.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.noconformidad_2.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.noconformidad_2.CbUserValues = Nothing
        Me.noconformidad_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.noconformidad_2.ForeColor = System.Drawing.Color.Red
        Me.noconformidad_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.noconformidad_2.Location = New System.Drawing.Point(32, 133)
        Me.noconformidad_2.Multiline = True
        Me.noconformidad_2.Name = "noconformidad_2"
        Me.noconformidad_2.ReadOnly = True
        Me.noconformidad_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noconformidad_2.Size = New System.Drawing.Size(576, 88)
        Me.noconformidad_2.TabIndex = 10235
        Me.noconformidad_2.Tag = "4"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(29, 117)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(146, 13)
        Me.LabelEx15.TabIndex = 10236
        Me.LabelEx15.Text = "Solución No Conformidad"
        '
        'noconformidad_1
        '
        Me.noconformidad_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.noconformidad_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.noconformidad_1.CbBuscarEntidad = "noconformidad"
        Me.noconformidad_1.CbBuscarPosicion = 1
        Me.noconformidad_1.CbDecimals = CType(2, Byte)
        Me.noconformidad_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.noconformidad_1.CbEsRequerido = False
        Me.noconformidad_1.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.noconformidad_1.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.noconformidad_1.CbUserValues = Nothing
        Me.noconformidad_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.noconformidad_1.ForeColor = System.Drawing.Color.Red
        Me.noconformidad_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.noconformidad_1.Location = New System.Drawing.Point(32, 32)
        Me.noconformidad_1.Multiline = True
        Me.noconformidad_1.Name = "noconformidad_1"
        Me.noconformidad_1.ReadOnly = True
        Me.noconformidad_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noconformidad_1.Size = New System.Drawing.Size(576, 82)
        Me.noconformidad_1.TabIndex = 10233
        Me.noconformidad_1.Tag = "3"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(29, 15)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(216, 13)
        Me.LabelEx38.TabIndex = 10234
        Me.LabelEx38.Text = "Descripción / Causas No Conformidad"
        '
        'txtrlclinoc_2
        '
        Me.txtrlclinoc_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlclinoc_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlclinoc_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlclinoc_2.CbBuscarEntidad = "noconformidad"
        Me.txtrlclinoc_2.CbBuscarPosicion = 0
        Me.txtrlclinoc_2.CbDecimals = CType(2, Byte)
        Me.txtrlclinoc_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlclinoc_2.CbEsRequerido = False
        Me.txtrlclinoc_2.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtrlclinoc_2.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtrlclinoc_2.CbUserValues = Nothing
        Me.txtrlclinoc_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlclinoc_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlclinoc_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlclinoc_2.Location = New System.Drawing.Point(340, 67)
        Me.txtrlclinoc_2.Name = "txtrlclinoc_2"
        Me.txtrlclinoc_2.ReadOnly = True
        Me.txtrlclinoc_2.Size = New System.Drawing.Size(17, 20)
        Me.txtrlclinoc_2.TabIndex = 10232
        Me.txtrlclinoc_2.Tag = "2"
        '
        'txtrlclinoc_1
        '
        Me.txtrlclinoc_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlclinoc_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlclinoc_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlclinoc_1.CbBuscarEntidad = Nothing
        Me.txtrlclinoc_1.CbBuscarPosicion = 0
        Me.txtrlclinoc_1.CbDecimals = CType(2, Byte)
        Me.txtrlclinoc_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlclinoc_1.CbEsRequerido = False
        Me.txtrlclinoc_1.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtrlclinoc_1.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtrlclinoc_1.CbUserValues = Nothing
        Me.txtrlclinoc_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlclinoc_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlclinoc_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlclinoc_1.Location = New System.Drawing.Point(317, 67)
        Me.txtrlclinoc_1.Name = "txtrlclinoc_1"
        Me.txtrlclinoc_1.ReadOnly = True
        Me.txtrlclinoc_1.Size = New System.Drawing.Size(17, 20)
        Me.txtrlclinoc_1.TabIndex = 10230
        Me.txtrlclinoc_1.Tag = "1"
        '
        'txtrlclinoc_0
        '
        Me.txtrlclinoc_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlclinoc_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlclinoc_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlclinoc_0.CbBuscarEntidad = Nothing
        Me.txtrlclinoc_0.CbBuscarPosicion = 0
        Me.txtrlclinoc_0.CbDecimals = CType(2, Byte)
        Me.txtrlclinoc_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlclinoc_0.CbEsRequerido = False
        Me.txtrlclinoc_0.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtrlclinoc_0.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtrlclinoc_0.CbUserValues = Nothing
        Me.txtrlclinoc_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlclinoc_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlclinoc_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlclinoc_0.Location = New System.Drawing.Point(288, 67)
        Me.txtrlclinoc_0.Name = "txtrlclinoc_0"
        Me.txtrlclinoc_0.ReadOnly = True
        Me.txtrlclinoc_0.Size = New System.Drawing.Size(23, 20)
        Me.txtrlclinoc_0.TabIndex = 10231
        Me.txtrlclinoc_0.Tag = "0"
        '
        'UiTabPage6
        '
        Me.UiTabPage6.Controls.Add(Me.BtnBuscarPryGestion_CliProyecto)
        Me.UiTabPage6.Controls.Add(Me.proyecto_1)
        Me.UiTabPage6.Controls.Add(Me.LabelEx52)
        Me.UiTabPage6.Controls.Add(Me.txtcliproyecto_2)
        Me.UiTabPage6.Controls.Add(Me.txtcliproyecto_4)
        Me.UiTabPage6.Controls.Add(Me.txtcliproyecto_0)
        Me.UiTabPage6.Controls.Add(Me.txtcliproyecto_3)
        Me.UiTabPage6.Controls.Add(Me.LabelEx30)
        Me.UiTabPage6.Controls.Add(Me.LabelEx36)
        Me.UiTabPage6.Controls.Add(Me.txtcliproyecto_1)
        Me.UiTabPage6.Key = "cliproyecto"
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage6.TabIndex = 11
        Me.UiTabPage6.Tag = "-1"
        Me.UiTabPage6.Text = "Proyectos"
        '
        'BtnBuscarPryGestion_CliProyecto
        '
        Me.BtnBuscarPryGestion_CliProyecto.Location = New System.Drawing.Point(107, 94)
        Me.BtnBuscarPryGestion_CliProyecto.Name = "BtnBuscarPryGestion_CliProyecto"
        Me.BtnBuscarPryGestion_CliProyecto.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPryGestion_CliProyecto.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPryGestion_CliProyecto.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPryGestion_CliProyecto.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPryGestion_CliProyecto.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPryGestion_CliProyecto.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPryGestion_CliProyecto.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPryGestion_CliProyecto.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPryGestion_CliProyecto.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPryGestion_CliProyecto.TabIndex = 10173
        Me.BtnBuscarPryGestion_CliProyecto.Tag = "PryGestion"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPryGestion_CliProyecto, "Buscar Proyecto")
        Me.BtnBuscarPryGestion_CliProyecto.Values.Text = My.Resources.Resources.cadena
        '
        'proyecto_1
        '
        Me.proyecto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proyecto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proyecto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proyecto_1.CbBuscarEntidad = "PryGestion"
        Me.proyecto_1.CbBuscarPosicion = 2
        Me.proyecto_1.CbDecimals = CType(2, Byte)
        Me.proyecto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proyecto_1.CbEsRequerido = False
        Me.proyecto_1.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.proyecto_1.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.proyecto_1.CbUserValues = Nothing
        Me.proyecto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proyecto_1.ForeColor = System.Drawing.Color.Red
        Me.proyecto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proyecto_1.Location = New System.Drawing.Point(139, 94)
        Me.proyecto_1.Name = "proyecto_1"
        Me.proyecto_1.ReadOnly = True
        Me.proyecto_1.Size = New System.Drawing.Size(568, 20)
        Me.proyecto_1.TabIndex = 10169
        Me.proyecto_1.Tag = "5"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(138, 78)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx52.TabIndex = 10171
        Me.LabelEx52.Text = "Nombre Proyecto"
        '
        'txtcliproyecto_2
        '
        Me.txtcliproyecto_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliproyecto_2.CbBuscarEntidad = "PryGestion"
        Me.txtcliproyecto_2.CbBuscarPosicion = 0
        Me.txtcliproyecto_2.CbDecimals = CType(2, Byte)
        Me.txtcliproyecto_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliproyecto_2.CbEsRequerido = False
        Me.txtcliproyecto_2.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtcliproyecto_2.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtcliproyecto_2.CbUserValues = Nothing
        Me.txtcliproyecto_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliproyecto_2.ForeColor = System.Drawing.Color.Red
        Me.txtcliproyecto_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliproyecto_2.Location = New System.Drawing.Point(152, 94)
        Me.txtcliproyecto_2.Name = "txtcliproyecto_2"
        Me.txtcliproyecto_2.ReadOnly = True
        Me.txtcliproyecto_2.Size = New System.Drawing.Size(25, 20)
        Me.txtcliproyecto_2.TabIndex = 10167
        Me.txtcliproyecto_2.Tag = "2"
        '
        'txtcliproyecto_4
        '
        Me.txtcliproyecto_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_4.Checked = False
        Me.txtcliproyecto_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliproyecto_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliproyecto_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtcliproyecto_4.Location = New System.Drawing.Point(289, 28)
        Me.txtcliproyecto_4.Name = "txtcliproyecto_4"
        Me.txtcliproyecto_4.ShowCheckBox = True
        Me.txtcliproyecto_4.Size = New System.Drawing.Size(111, 20)
        Me.txtcliproyecto_4.TabIndex = 1
        Me.txtcliproyecto_4.Tag = "4"
        '
        'txtcliproyecto_0
        '
        Me.txtcliproyecto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliproyecto_0.CbBuscarEntidad = Nothing
        Me.txtcliproyecto_0.CbBuscarPosicion = 0
        Me.txtcliproyecto_0.CbDecimals = CType(2, Byte)
        Me.txtcliproyecto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliproyecto_0.CbEsRequerido = False
        Me.txtcliproyecto_0.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtcliproyecto_0.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtcliproyecto_0.CbUserValues = Nothing
        Me.txtcliproyecto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliproyecto_0.ForeColor = System.Drawing.Color.Red
        Me.txtcliproyecto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliproyecto_0.Location = New System.Drawing.Point(205, 94)
        Me.txtcliproyecto_0.Name = "txtcliproyecto_0"
        Me.txtcliproyecto_0.ReadOnly = True
        Me.txtcliproyecto_0.Size = New System.Drawing.Size(38, 20)
        Me.txtcliproyecto_0.TabIndex = 168
        Me.txtcliproyecto_0.Tag = "0"
        '
        'txtcliproyecto_3
        '
        Me.txtcliproyecto_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliproyecto_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliproyecto_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtcliproyecto_3.Location = New System.Drawing.Point(125, 28)
        Me.txtcliproyecto_3.Name = "txtcliproyecto_3"
        Me.txtcliproyecto_3.Size = New System.Drawing.Size(93, 20)
        Me.txtcliproyecto_3.TabIndex = 0
        Me.txtcliproyecto_3.Tag = "3"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(45, 32)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx30.TabIndex = 166
        Me.LabelEx30.Text = "Fecha Inicio :"
        '
        'LabelEx36
        '
        Me.LabelEx36.AutoSize = True
        Me.LabelEx36.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx36.Location = New System.Drawing.Point(224, 32)
        Me.LabelEx36.Name = "LabelEx36"
        Me.LabelEx36.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx36.TabIndex = 160
        Me.LabelEx36.Text = "Fecha Fin :"
        '
        'txtcliproyecto_1
        '
        Me.txtcliproyecto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliproyecto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliproyecto_1.CbBuscarEntidad = Nothing
        Me.txtcliproyecto_1.CbBuscarPosicion = 0
        Me.txtcliproyecto_1.CbDecimals = CType(2, Byte)
        Me.txtcliproyecto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliproyecto_1.CbEsRequerido = False
        Me.txtcliproyecto_1.CbFormat = CLPTextBox.tbFormats.Nothing
        Me.txtcliproyecto_1.CbTipoTexto = CLPTextBox.TipTexto.Nothing
        Me.txtcliproyecto_1.CbUserValues = Nothing
        Me.txtcliproyecto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliproyecto_1.ForeColor = System.Drawing.Color.Red
        Me.txtcliproyecto_1.ForeColorDisabled = System.Drawing.Color.Red
    End Sub
End Class

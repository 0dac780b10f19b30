Partial Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.lblanexo.BackColor = System.Drawing.Color.Transparent
        Me.lblanexo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblanexo.Location = New System.Drawing.Point(453, 15)
        Me.lblanexo.Name = "lblanexo"
        Me.lblanexo.Size = New System.Drawing.Size(142, 13)
        Me.lblanexo.TabIndex = 168
        Me.lblanexo.Text = "Opción de Identificación"
        Me.lblanexo.Visible = False
        '
        'txtproanexo_1
        '
        Me.txtproanexo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproanexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproanexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproanexo_1.CbBuscarEntidad = Nothing
        Me.txtproanexo_1.CbBuscarPosicion = 0
        Me.txtproanexo_1.CbDecimals = CType(2, Byte)
        Me.txtproanexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproanexo_1.CbEsRequerido = False
        Me.txtproanexo_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproanexo_1.CbTipoTexto = CLPTextBox.TipTexto.normal
        Me.txtproanexo_1.CbUserValues = Nothing
        Me.txtproanexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproanexo_1.ForeColor = System.Drawing.Color.Red
        Me.txtproanexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproanexo_1.Location = New System.Drawing.Point(48, 221)
        Me.txtproanexo_1.Name = "txtproanexo_1"
        Me.txtproanexo_1.ReadOnly = True
        Me.txtproanexo_1.Size = New System.Drawing.Size(221, 20)
        Me.txtproanexo_1.TabIndex = 162
        Me.txtproanexo_1.Tag = "1"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(317, 15)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx7.TabIndex = 163
        Me.LabelEx7.Text = "Identificación"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(267, 134)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx4.TabIndex = 167
        Me.LabelEx4.Text = "Forma de Cobro"
        '
        'txtproanexo_0
        '
        Me.txtproanexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproanexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtproanexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproanexo_0.CbBuscarEntidad = Nothing
        Me.txtproanexo_0.CbBuscarPosicion = 0
        Me.txtproanexo_0.CbDecimals = CType(2, Byte)
        Me.txtproanexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtproanexo_0.CbEsRequerido = False
        Me.txtproanexo_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtproanexo_0.CbTipoTexto = CLPTextBox.TipTexto.normal
        Me.txtproanexo_0.CbUserValues = Nothing
        Me.txtproanexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtproanexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtproanexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtproanexo_0.Location = New System.Drawing.Point(523, 151)
        Me.txtproanexo_0.Name = "txtproanexo_0"
        Me.txtproanexo_0.ReadOnly = True
        Me.txtproanexo_0.Size = New System.Drawing.Size(23, 20)
        Me.txtproanexo_0.TabIndex = 164
        Me.txtproanexo_0.Tag = "0"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(493, 134)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx5.TabIndex = 166
        Me.LabelEx5.Text = "Iva"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(17, 174)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx6.TabIndex = 165
        Me.LabelEx6.Text = "Notas "
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 416)
        Me.ShapeContainer2.TabIndex = 178
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(229, 67)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(383, 55)
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.LabelEx70)
        Me.UiTabPage3.Controls.Add(Me.LabelEx9)
        Me.UiTabPage3.Controls.Add(Me.LabelEx11)
        Me.UiTabPage3.Controls.Add(Me.txtprobanco_2)
        Me.UiTabPage3.Controls.Add(Me.LabelEx12)
        Me.UiTabPage3.Controls.Add(Me.txtprobanco_5)
        Me.UiTabPage3.Controls.Add(Me.txtprobanco_4)
        Me.UiTabPage3.Controls.Add(Me.txtprobanco_3)
        Me.UiTabPage3.Controls.Add(Me.LabelEx13)
        Me.UiTabPage3.Controls.Add(Me.LabelEx17)
        Me.UiTabPage3.Controls.Add(Me.LabelEx44)
        Me.UiTabPage3.Controls.Add(Me.cmbprobanco_6)
        Me.UiTabPage3.Controls.Add(Me.chkprobanco_7)
        Me.UiTabPage3.Controls.Add(Me.LabelEx52)
        Me.UiTabPage3.Controls.Add(Me.txtprobanco_8)
        Me.UiTabPage3.Controls.Add(Me.LabelEx53)
        Me.UiTabPage3.Controls.Add(Me.txtprobanco_0)
        Me.UiTabPage3.Controls.Add(Me.txtprobanco_1)
        Me.UiTabPage3.Key = "probanco"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "350"
        Me.UiTabPage3.Text = "Banco"
        '
        'LabelEx70
        '
        Me.LabelEx70.AutoSize = True
        Me.LabelEx70.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx70.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx70.Location = New System.Drawing.Point(401, 34)
        Me.LabelEx70.Name = "LabelEx70"
        Me.LabelEx70.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx70.TabIndex = 2138
        Me.LabelEx70.Text = "-"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(456, 34)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx9.TabIndex = 2137
        Me.LabelEx9.Text = "-"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(315, 33)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(12, 13)
        Me.LabelEx11.TabIndex = 2136
        Me.LabelEx11.Text = "-"
        '
        'txtprobanco_2
        '
        Me.txtprobanco_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprobanco_2.CbBuscarEntidad = Nothing
        Me.txtprobanco_2.CbBuscarPosicion = 0
        Me.txtprobanco_2.CbDecimals = CType(2, Byte)
        Me.txtprobanco_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprobanco_2.CbEsRequerido = False
        Me.txtprobanco_2.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtprobanco_2.CbTipoTexto = CLPTextBox.TipTexto.normal
        Me.txtprobanco_2.CbUserValues = Nothing
        Me.txtprobanco_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprobanco_2.ForeColor = System.Drawing.Color.Red
        Me.txtprobanco_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprobanco_2.Location = New System.Drawing.Point(213, 31)
        Me.txtprobanco_2.MaxLength = 4
        Me.txtprobanco_2.Name = "txtprobanco_2"
        Me.txtprobanco_2.ReadOnly = True
        Me.txtprobanco_2.Size = New System.Drawing.Size(96, 20)
        Me.txtprobanco_2.TabIndex = 2139
        Me.txtprobanco_2.Tag = "2"
        Me.txtprobanco_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(472, 15)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx12.TabIndex = 2135
        Me.LabelEx12.Text = "Cuenta"
        '
        'txtprobanco_5
        '
        Me.txtprobanco_5.BackColor = System.Drawing.Color.White
        Me.txtprobanco_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprobanco_5.CbBuscarEntidad = Nothing
        Me.txtprobanco_5.CbBuscarPosicion = 0
        Me.txtprobanco_5.CbDecimals = CType(2, Byte)
        Me.txtprobanco_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprobanco_5.CbEsRequerido = False
        Me.txtprobanco_5.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtprobanco_5.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprobanco_5.CbUserValues = Nothing
        Me.txtprobanco_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprobanco_5.ForeColor = System.Drawing.Color.Black
        Me.txtprobanco_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprobanco_5.Location = New System.Drawing.Point(472, 31)
        Me.txtprobanco_5.MaxLength = 10
        Me.txtprobanco_5.Name = "txtprobanco_5"
        Me.txtprobanco_5.Size = New System.Drawing.Size(132, 20)
        Me.txtprobanco_5.TabIndex = 3
        Me.txtprobanco_5.Tag = "5"
        Me.txtprobanco_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprobanco_4
        '
        Me.txtprobanco_4.BackColor = System.Drawing.Color.White
        Me.txtprobanco_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprobanco_4.CbBuscarEntidad = Nothing
        Me.txtprobanco_4.CbBuscarPosicion = 0
        Me.txtprobanco_4.CbDecimals = CType(2, Byte)
        Me.txtprobanco_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprobanco_4.CbEsRequerido = False
        Me.txtprobanco_4.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtprobanco_4.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprobanco_4.CbUserValues = Nothing
        Me.txtprobanco_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprobanco_4.ForeColor = System.Drawing.Color.Black
        Me.txtprobanco_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprobanco_4.Location = New System.Drawing.Point(417, 31)
        Me.txtprobanco_4.MaxLength = 2
        Me.txtprobanco_4.Name = "txtprobanco_4"
        Me.txtprobanco_4.Size = New System.Drawing.Size(36, 20)
        Me.txtprobanco_4.TabIndex = 2
        Me.txtprobanco_4.Tag = "4"
        Me.txtprobanco_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprobanco_3
        '
        Me.txtprobanco_3.BackColor = System.Drawing.Color.White
        Me.txtprobanco_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprobanco_3.CbBuscarEntidad = Nothing
        Me.txtprobanco_3.CbBuscarPosicion = 0
        Me.txtprobanco_3.CbDecimals = CType(2, Byte)
        Me.txtprobanco_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprobanco_3.CbEsRequerido = False
        Me.txtprobanco_3.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtprobanco_3.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprobanco_3.CbUserValues = Nothing
        Me.txtprobanco_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprobanco_3.ForeColor = System.Drawing.Color.Black
        Me.txtprobanco_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprobanco_3.Location = New System.Drawing.Point(329, 31)
        Me.txtprobanco_3.MaxLength = 4
        Me.txtprobanco_3.Name = "txtprobanco_3"
        Me.txtprobanco_3.Size = New System.Drawing.Size(68, 20)
        Me.txtprobanco_3.TabIndex = 1
        Me.txtprobanco_3.Tag = "3"
        Me.txtprobanco_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(329, 15)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(55, 13)
        Me.LabelEx13.TabIndex = 2134
        Me.LabelEx13.Text = "Sucursal"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(414, 15)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(22, 13)
        Me.LabelEx17.TabIndex = 2133
        Me.LabelEx17.Text = "DC"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(210, 15)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx44.TabIndex = 2132
        Me.LabelEx44.Text = "Entidad"
        '
        'cmbprobanco_6
        '
        Me.cmbprobanco_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprobanco_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprobanco_6.BackColor = System.Drawing.Color.White
        Me.cmbprobanco_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprobanco_6.CbBuscarEntidad = "tipbanco"
        Me.cmbprobanco_6.CbBuscarPosicion = 0
        Me.cmbprobanco_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.sinAcentos
        Me.cmbprobanco_6.ContextMenuStrip = Me.CMCombo
        Me.cmbprobanco_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprobanco_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprobanco_6.ForeColor = System.Drawing.Color.Black
        Me.cmbprobanco_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprobanco_6.FormattingEnabled = True
        Me.cmbprobanco_6.Location = New System.Drawing.Point(23, 31)
        Me.cmbprobanco_6.Name = "cmbprobanco_6"
        Me.cmbprobanco_6.Size = New System.Drawing.Size(184, 21)
        Me.cmbprobanco_6.TabIndex = 0
        Me.cmbprobanco_6.Tag = "6"
        '
        'chkprobanco_7
        '
        Me.chkprobanco_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprobanco_7.Location = New System.Drawing.Point(610, 28)
        Me.chkprobanco_7.Name = "chkprobanco_7"
        Me.chkprobanco_7.Size = New System.Drawing.Size(121, 23)
        Me.chkprobanco_7.TabIndex = 4
        Me.chkprobanco_7.Tag = "7"
        Me.chkprobanco_7.Text = "Predeterminado"
        Me.chkprobanco_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(22, 15)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx52.TabIndex = 2131
        Me.LabelEx52.Text = "Nombre Banco"
        '
        'txtprobanco_8
        '
        Me.txtprobanco_8.BackColor = System.Drawing.Color.White
        Me.txtprobanco_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprobanco_8.CbBuscarEntidad = Nothing
        Me.txtprobanco_8.CbBuscarPosicion = 0
        Me.txtprobanco_8.CbDecimals = CType(2, Byte)
        Me.txtprobanco_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprobanco_8.CbEsRequerido = False
        Me.txtprobanco_8.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprobanco_8.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprobanco_8.CbUserValues = Nothing
        Me.txtprobanco_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprobanco_8.ForeColor = System.Drawing.Color.Black
        Me.txtprobanco_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprobanco_8.Location = New System.Drawing.Point(23, 71)
        Me.txtprobanco_8.Multiline = True
        Me.txtprobanco_8.Name = "txtprobanco_8"
        Me.txtprobanco_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprobanco_8.Size = New System.Drawing.Size(708, 94)
        Me.txtprobanco_8.TabIndex = 5
        Me.txtprobanco_8.Tag = "8"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(20, 55)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx53.TabIndex = 2130
        Me.LabelEx53.Text = "Observaciones"
        '
        'txtprobanco_0
        '
        Me.txtprobanco_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprobanco_0.CbBuscarEntidad = Nothing
        Me.txtprobanco_0.CbBuscarPosicion = 0
        Me.txtprobanco_0.CbDecimals = CType(2, Byte)
        Me.txtprobanco_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprobanco_0.CbEsRequerido = False
        Me.txtprobanco_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprobanco_0.CbTipoTexto = CLPTextBox.TipTexto.normal
        Me.txtprobanco_0.CbUserValues = Nothing
        Me.txtprobanco_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprobanco_0.ForeColor = System.Drawing.Color.Red
        Me.txtprobanco_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprobanco_0.Location = New System.Drawing.Point(36, 32)
        Me.txtprobanco_0.Name = "txtprobanco_0"
        Me.txtprobanco_0.ReadOnly = True
        Me.txtprobanco_0.Size = New System.Drawing.Size(44, 20)
        Me.txtprobanco_0.TabIndex = 2129
        Me.txtprobanco_0.Tag = "0"
        '
        'txtprobanco_1
        '
        Me.txtprobanco_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprobanco_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprobanco_1.CbBuscarEntidad = Nothing
        Me.txtprobanco_1.CbBuscarPosicion = 0
        Me.txtprobanco_1.CbDecimals = CType(2, Byte)
        Me.txtprobanco_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprobanco_1.CbEsRequerido = False
        Me.txtprobanco_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprobanco_1.CbTipoTexto = CLPTextBox.TipTexto.normal
        Me.txtprobanco_1.CbUserValues = Nothing
        Me.txtprobanco_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprobanco_1.ForeColor = System.Drawing.Color.Red
        Me.txtprobanco_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprobanco_1.Location = New System.Drawing.Point(173, 32)
        Me.txtprobanco_1.Name = "txtprobanco_1"
        Me.txtprobanco_1.ReadOnly = True
        Me.txtprobanco_1.Size = New System.Drawing.Size(17, 20)
        Me.txtprobanco_1.TabIndex = 2128
        Me.txtprobanco_1.Tag = "1"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.txtprocontacto_4)
        Me.UiTabPage4.Controls.Add(Me.cmbprocontacto_2)
        Me.UiTabPage4.Controls.Add(Me.txtprocontacto_3)
        Me.UiTabPage4.Controls.Add(Me.LabelEx14)
        Me.UiTabPage4.Controls.Add(Me.txtprocontacto_1)
        Me.UiTabPage4.Controls.Add(Me.txtprocontacto_0)
        Me.UiTabPage4.Controls.Add(Me.LabelEx16)
        Me.UiTabPage4.Controls.Add(Me.lblcontacto)
        Me.UiTabPage4.Key = "procontacto"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "350"
        Me.UiTabPage4.Text = "Contacto"
        '
        'txtprocontacto_4
        '
        Me.txtprocontacto_4.BackColor = System.Drawing.Color.White
        Me.txtprocontacto_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocontacto_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocontacto_4.CbBuscarEntidad = Nothing
        Me.txtprocontacto_4.CbBuscarPosicion = 0
        Me.txtprocontacto_4.CbDecimals = CType(2, Byte)
        Me.txtprocontacto_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocontacto_4.CbEsRequerido = False
        Me.txtprocontacto_4.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprocontacto_4.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprocontacto_4.CbUserValues = Nothing
        Me.txtprocontacto_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocontacto_4.ForeColor = System.Drawing.Color.Black
        Me.txtprocontacto_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocontacto_4.Location = New System.Drawing.Point(30, 70)
        Me.txtprocontacto_4.Multiline = True
        Me.txtprocontacto_4.Name = "txtprocontacto_4"
        Me.txtprocontacto_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprocontacto_4.Size = New System.Drawing.Size(691, 102)
        Me.txtprocontacto_4.TabIndex = 2
        Me.txtprocontacto_4.Tag = "4"
        '
        'cmbprocontacto_2
        '
        Me.cmbprocontacto_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprocontacto_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprocontacto_2.BackColor = System.Drawing.Color.White
        Me.cmbprocontacto_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprocontacto_2.CbBuscarEntidad = "tipcontacto"
        Me.cmbprocontacto_2.CbBuscarPosicion = 0
        Me.cmbprocontacto_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.sinAcentos
        Me.cmbprocontacto_2.ContextMenuStrip = Me.CMCombo
        Me.cmbprocontacto_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprocontacto_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprocontacto_2.ForeColor = System.Drawing.Color.Black
        Me.cmbprocontacto_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprocontacto_2.FormattingEnabled = True
        Me.cmbprocontacto_2.Location = New System.Drawing.Point(30, 31)
        Me.cmbprocontacto_2.Name = "cmbprocontacto_2"
        Me.cmbprocontacto_2.Size = New System.Drawing.Size(247, 21)
        Me.cmbprocontacto_2.TabIndex = 0
        Me.cmbprocontacto_2.Tag = "2"
        '
        'txtprocontacto_3
        '
        Me.txtprocontacto_3.BackColor = System.Drawing.Color.White
        Me.txtprocontacto_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocontacto_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocontacto_3.CbBuscarEntidad = Nothing
        Me.txtprocontacto_3.CbBuscarPosicion = 0
        Me.txtprocontacto_3.CbDecimals = CType(2, Byte)
        Me.txtprocontacto_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocontacto_3.CbEsRequerido = False
        Me.txtprocontacto_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprocontacto_3.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprocontacto_3.CbUserValues = Nothing
        Me.txtprocontacto_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocontacto_3.ForeColor = System.Drawing.Color.Black
        Me.txtprocontacto_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocontacto_3.Location = New System.Drawing.Point(282, 32)
        Me.txtprocontacto_3.Name = "txtprocontacto_3"
        Me.txtprocontacto_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprocontacto_3.Size = New System.Drawing.Size(439, 20)
        Me.txtprocontacto_3.TabIndex = 1
        Me.txtprocontacto_3.Tag = "3"
        Me.txtprocontacto_3.Visible = False
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(31, 15)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(97, 13)
        Me.LabelEx14.TabIndex = 173
        Me.LabelEx14.Text = "Forma Contacto"
        '
        'txtprocontacto_1
        '
        Me.txtprocontacto_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocontacto_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocontacto_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocontacto_1.CbBuscarEntidad = Nothing
        Me.txtprocontacto_1.CbBuscarPosicion = 0
        Me.txtprocontacto_1.CbDecimals = CType(2, Byte)
        Me.txtprocontacto_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocontacto_1.CbEsRequerido = False
        Me.txtprocontacto_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprocontacto_1.CbTipoTexto = CLPTextBox.TipTexto.normal
        Me.txtprocontacto_1.CbUserValues = Nothing
        Me.txtprocontacto_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocontacto_1.ForeColor = System.Drawing.Color.Red
        Me.txtprocontacto_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocontacto_1.Location = New System.Drawing.Point(583, 85)
        Me.txtprocontacto_1.Name = "txtprocontacto_1"
        Me.txtprocontacto_1.ReadOnly = True
        Me.txtprocontacto_1.Size = New System.Drawing.Size(17, 20)
        Me.txtprocontacto_1.TabIndex = 172
        Me.txtprocontacto_1.Tag = "1"
        '
        'txtprocontacto_0
        '
        Me.txtprocontacto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocontacto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprocontacto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprocontacto_0.CbBuscarEntidad = Nothing
        Me.txtprocontacto_0.CbBuscarPosicion = 0
        Me.txtprocontacto_0.CbDecimals = CType(2, Byte)
        Me.txtprocontacto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprocontacto_0.CbEsRequerido = False
        Me.txtprocontacto_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprocontacto_0.CbTipoTexto = CLPTextBox.TipTexto.normal
        Me.txtprocontacto_0.CbUserValues = Nothing
        Me.txtprocontacto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprocontacto_0.ForeColor = System.Drawing.Color.Red
        Me.txtprocontacto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprocontacto_0.Location = New System.Drawing.Point(45, 31)
        Me.txtprocontacto_0.Name = "txtprocontacto_0"
        Me.txtprocontacto_0.ReadOnly = True
        Me.txtprocontacto_0.Size = New System.Drawing.Size(20, 20)
        Me.txtprocontacto_0.TabIndex = 174
        Me.txtprocontacto_0.Tag = "0"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(27, 54)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx16.TabIndex = 175
        Me.LabelEx16.Text = "Observaciones"
        '
        'lblcontacto
        '
        Me.lblcontacto.AutoSize = True
        Me.lblcontacto.BackColor = System.Drawing.Color.Transparent
        Me.lblcontacto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblcontacto.Location = New System.Drawing.Point(283, 14)
        Me.lblcontacto.Name = "lblcontacto"
        Me.lblcontacto.Size = New System.Drawing.Size(172, 13)
        Me.lblcontacto.TabIndex = 176
        Me.lblcontacto.Text = "Opcion de Forma de Contacto"
        Me.lblcontacto.Visible = False
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.chkprodomicilio_7)
        Me.UiTabPage5.Controls.Add(Me.cmbprodomicilio_6)
        Me.UiTabPage5.Controls.Add(Me.txtprodomicilio_2)
        Me.UiTabPage5.Controls.Add(Me.txtprodomicilio_5)
        Me.UiTabPage5.Controls.Add(Me.cmbprodomicilio_4)
        Me.UiTabPage5.Controls.Add(Me.LabelEx15)
        Me.UiTabPage5.Controls.Add(Me.LabelEx20)
        Me.UiTabPage5.Controls.Add(Me.txtprodomicilio_3)
        Me.UiTabPage5.Controls.Add(Me.txtprodomicilio_1)
        Me.UiTabPage5.Controls.Add(Me.LabelEx23)
        Me.UiTabPage5.Controls.Add(Me.LabelEx24)
        Me.UiTabPage5.Controls.Add(Me.txtprodomicilio_0)
        Me.UiTabPage5.Controls.Add(Me.LabelEx25)
        Me.UiTabPage5.Key = "prodomicilio"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(970, 416)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "350"
        Me.UiTabPage5.Text = "Domicilio"
        '
        'chkprodomicilio_7
        '
        Me.chkprodomicilio_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkprodomicilio_7.Location = New System.Drawing.Point(547, 132)
        Me.chkprodomicilio_7.Name = "chkprodomicilio_7"
        Me.chkprodomicilio_7.Size = New System.Drawing.Size(116, 23)
        Me.chkprodomicilio_7.TabIndex = 5
        Me.chkprodomicilio_7.Tag = "7"
        Me.chkprodomicilio_7.Text = "Predeterminado"
        Me.chkprodomicilio_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmbprodomicilio_6
        '
        Me.cmbprodomicilio_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprodomicilio_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprodomicilio_6.BackColor = System.Drawing.Color.White
        Me.cmbprodomicilio_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprodomicilio_6.CbBuscarEntidad = "tipdomicilioproveedor"
        Me.cmbprodomicilio_6.CbBuscarPosicion = 0
        Me.cmbprodomicilio_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.sinAcentos
        Me.cmbprodomicilio_6.ContextMenuStrip = Me.CMCombo
        Me.cmbprodomicilio_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprodomicilio_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprodomicilio_6.ForeColor = System.Drawing.Color.Black
        Me.cmbprodomicilio_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprodomicilio_6.FormattingEnabled = True
        Me.cmbprodomicilio_6.Location = New System.Drawing.Point(353, 135)
        Me.cmbprodomicilio_6.Name = "cmbprodomicilio_6"
        Me.cmbprodomicilio_6.Size = New System.Drawing.Size(188, 21)
        Me.cmbprodomicilio_6.TabIndex = 4
        Me.cmbprodomicilio_6.Tag = "6"
        '
        'txtprodomicilio_2
        '
        Me.txtprodomicilio_2.BackColor = System.Drawing.Color.White
        Me.txtprodomicilio_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodomicilio_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodomicilio_2.CbBuscarEntidad = Nothing
        Me.txtprodomicilio_2.CbBuscarPosicion = 0
        Me.txtprodomicilio_2.CbDecimals = CType(2, Byte)
        Me.txtprodomicilio_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodomicilio_2.CbEsRequerido = False
        Me.txtprodomicilio_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtprodomicilio_2.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprodomicilio_2.CbUserValues = Nothing
        Me.txtprodomicilio_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodomicilio_2.ForeColor = System.Drawing.Color.Black
        Me.txtprodomicilio_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodomicilio_2.Location = New System.Drawing.Point(72, 62)
        Me.txtprodomicilio_2.Name = "txtprodomicilio_2"
        Me.txtprodomicilio_2.Size = New System.Drawing.Size(591, 20)
        Me.txtprodomicilio_2.TabIndex = 0
        Me.txtprodomicilio_2.Tag = "2"
        '
        'txtprodomicilio_5
        '
        Me.txtprodomicilio_5.BackColor = System.Drawing.Color.White
        Me.txtprodomicilio_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprodomicilio_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprodomicilio_5.CbBuscarEntidad = Nothing
        Me.txtprodomicilio_5.CbBuscarPosicion = 0
        Me.txtprodomicilio_5.CbDecimals = CType(2, Byte)
        Me.txtprodomicilio_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprodomicilio_5.CbEsRequerido = False
        Me.txtprodomicilio_5.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtprodomicilio_5.CbTipoTexto = CLPTextBox.TipTexto.sinAcentos
        Me.txtprodomicilio_5.CbUserValues = Nothing
        Me.txtprodomicilio_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprodomicilio_5.ForeColor = System.Drawing.Color.Black
        Me.txtprodomicilio_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprodomicilio_5.Location = New System.Drawing.Point(250, 135)
        Me.txtprodomicilio_5.MaxLength = 5
        Me.txtprodomicilio_5.Name = "txtprodomicilio_5"
        Me.txtprodomicilio_5.Size = New System.Drawing.Size(97, 20)
        Me.txtprodomicilio_5.TabIndex = 3
        Me.txtprodomicilio_5.Tag = "5"
        Me.txtprodomicilio_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbprodomicilio_4
        '
        Me.cmbprodomicilio_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprodomicilio_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprodomicilio_4.BackColor = System.Drawing.Color.White
        Me.cmbprodomicilio_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprodomicilio_4.CbBuscarEntidad = "tipprovincia"
        Me.cmbprodomicilio_4.CbBuscarPosicion = 0
        Me.cmbprodomicilio_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.sinAcentos
        Me.cmbprodomicilio_4.ContextMenuStrip = Me.CMCombo
        Me.cmbprodomicilio_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprodomicilio_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprodomicilio_4.ForeColor = System.Drawing.Color.Black
        Me.cmbprodomicilio_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprodomicilio_4.FormattingEnabled = True
        Me.cmbprodomicilio_4.Location = New System.Drawing.Point(75, 134)
        Me.cmbprodomicilio_4.Name = "cmbprodomicilio_4"
        Me.cmbprodomicilio_4.Size = New System.Drawing.Size(172, 21)
        Me.cmbprodomicilio_4.TabIndex = 2
        Me.cmbprodomicilio_4.Tag = "4"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class

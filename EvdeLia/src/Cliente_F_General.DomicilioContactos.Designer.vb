Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.cmbclianexo_11.Location = New System.Drawing.Point(25, 93)
        Me.cmbclianexo_11.Name = "cmbclianexo_11"
        Me.cmbclianexo_11.Size = New System.Drawing.Size(182, 21)
        Me.cmbclianexo_11.TabIndex = 2
        Me.cmbclianexo_11.Tag = "11"
        '
        'cmbclianexo_2
        '
        Me.cmbclianexo_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_2.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_2.CbBuscarEntidad = "tipidentificacion"
        Me.cmbclianexo_2.CbBuscarPosicion = 0
        Me.cmbclianexo_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MayusculaPrimeraLetra
        Me.cmbclianexo_2.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_2.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_2.FormattingEnabled = True
        Me.cmbclianexo_2.Location = New System.Drawing.Point(327, 23)
        Me.cmbclianexo_2.Name = "cmbclianexo_2"
        Me.cmbclianexo_2.Size = New System.Drawing.Size(182, 21)
        Me.cmbclianexo_2.TabIndex = 0
        Me.cmbclianexo_2.Tag = "2"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx28.Location = New System.Drawing.Point(22, 77)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx28.TabIndex = 102
        Me.LabelEx28.Text = "Presupuesto"
        '
        'cmbclianexo_7
        '
        Me.cmbclianexo_7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_7.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_7.CbBuscarEntidad = "tipestadocliente"
        Me.cmbclianexo_7.CbBuscarPosicion = 0
        Me.cmbclianexo_7.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MayusculaPrimeraLetra
        Me.cmbclianexo_7.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_7.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_7.FormattingEnabled = True
        Me.cmbclianexo_7.Location = New System.Drawing.Point(17, 143)
        Me.cmbclianexo_7.Name = "cmbclianexo_7"
        Me.cmbclianexo_7.Size = New System.Drawing.Size(184, 21)
        Me.cmbclianexo_7.TabIndex = 5
        Me.cmbclianexo_7.Tag = "7"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(213, 77)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx27.TabIndex = 101
        Me.LabelEx27.Text = "Pedido"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(20, 126)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx40.TabIndex = 102
        Me.LabelEx40.Text = "Estado Cliente"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(404, 77)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx18.TabIndex = 100
        Me.LabelEx18.Text = "Albarán"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(431, 126)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(97, 13)
        Me.LabelEx6.TabIndex = 101
        Me.LabelEx6.Text = "Condición Cobro"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(214, 126)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(74, 13)
        Me.LabelEx5.TabIndex = 100
        Me.LabelEx5.Text = "Forma Pago"
        '
        'cmbclianexo_8
        '
        Me.cmbclianexo_8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclianexo_8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclianexo_8.BackColor = System.Drawing.Color.White
        Me.cmbclianexo_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclianexo_8.CbBuscarEntidad = "tipiva"
        Me.cmbclianexo_8.CbBuscarPosicion = 0
        Me.cmbclianexo_8.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MayusculaPrimeraLetra
        Me.cmbclianexo_8.ContextMenuStrip = Me.CMCombo
        Me.cmbclianexo_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclianexo_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclianexo_8.ForeColor = System.Drawing.Color.Black
        Me.cmbclianexo_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclianexo_8.FormattingEnabled = True
        Me.cmbclianexo_8.Location = New System.Drawing.Point(602, 93)
        Me.cmbclianexo_8.Name = "cmbclianexo_8"
        Me.cmbclianexo_8.Size = New System.Drawing.Size(101, 21)
        Me.cmbclianexo_8.TabIndex = 8
        Me.cmbclianexo_8.Tag = "8"
        '
        'txtclianexo_6
        '
        Me.txtclianexo_6.BackColor = System.Drawing.Color.White
        Me.txtclianexo_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_6.CbBuscarEntidad = Nothing
        Me.txtclianexo_6.CbBuscarPosicion = 0
        Me.txtclianexo_6.CbDecimals = CType(2, Byte)
        Me.txtclianexo_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_6.CbEsRequerido = False
        Me.txtclianexo_6.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclianexo_6.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclianexo_6.CbUserValues = Nothing
        Me.txtclianexo_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_6.ForeColor = System.Drawing.Color.Black
        Me.txtclianexo_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_6.Location = New System.Drawing.Point(18, 183)
        Me.txtclianexo_6.Multiline = True
        Me.txtclianexo_6.Name = "txtclianexo_6"
        Me.txtclianexo_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtclianexo_6.Size = New System.Drawing.Size(489, 56)
        Me.txtclianexo_6.TabIndex = 9
        Me.txtclianexo_6.Tag = "6"
        '
        'txtclianexo_5
        '
        Me.txtclianexo_5.BackColor = System.Drawing.Color.White
        Me.txtclianexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_5.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtclianexo_5.CbBuscarPosicion = 0
        Me.txtclianexo_5.CbDecimals = CType(2, Byte)
        Me.txtclianexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_5.CbEsRequerido = False
        Me.txtclianexo_5.CbFormat = CLPTextBox.tbFormats.solo_numeros
        Me.txtclianexo_5.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclianexo_5.CbUserValues = Nothing
        Me.txtclianexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_5.ForeColor = System.Drawing.Color.Black
        Me.txtclianexo_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_5.Location = New System.Drawing.Point(104, 268)
        Me.txtclianexo_5.MaxLength = 8
        Me.txtclianexo_5.Name = "txtclianexo_5"
        Me.txtclianexo_5.Size = New System.Drawing.Size(95, 20)
        Me.txtclianexo_5.TabIndex = 13
        Me.txtclianexo_5.Tag = "5"
        Me.txtclianexo_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtclianexo_5.Visible = False
        '
        'txtclianexo_3
        '
        Me.txtclianexo_3.BackColor = System.Drawing.Color.White
        Me.txtclianexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_3.CbBuscarEntidad = Nothing
        Me.txtclianexo_3.CbBuscarPosicion = 0
        Me.txtclianexo_3.CbDecimals = CType(2, Byte)
        Me.txtclianexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_3.CbEsRequerido = False
        Me.txtclianexo_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclianexo_3.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclianexo_3.CbUserValues = Nothing
        Me.txtclianexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_3.ForeColor = System.Drawing.Color.Black
        Me.txtclianexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_3.Location = New System.Drawing.Point(515, 23)
        Me.txtclianexo_3.MaxLength = 20
        Me.txtclianexo_3.Name = "txtclianexo_3"
        Me.txtclianexo_3.Size = New System.Drawing.Size(182, 20)
        Me.txtclianexo_3.TabIndex = 1
        Me.txtclianexo_3.Tag = "3"
        Me.txtclianexo_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtclianexo_3.Visible = False
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(45, 8)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx4.TabIndex = 67
        Me.LabelEx4.Text = "Día Pago"
        '
        'lblclianexo
        '
        Me.lblclianexo.AutoSize = True
        Me.lblclianexo.BackColor = System.Drawing.Color.Transparent
        Me.lblclianexo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblclianexo.Location = New System.Drawing.Point(512, 7)
        Me.lblclianexo.Name = "lblclianexo"
        Me.lblclianexo.Size = New System.Drawing.Size(142, 13)
        Me.lblclianexo.TabIndex = 66
        Me.lblclianexo.Text = "Opción de Identificación"
        Me.lblclianexo.Visible = False
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(599, 77)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx2.TabIndex = 65
        Me.LabelEx2.Text = "Iva"
        '
        'lblriesgo
        '
        Me.lblriesgo.AutoSize = True
        Me.lblriesgo.BackColor = System.Drawing.Color.Transparent
        Me.lblriesgo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblriesgo.Location = New System.Drawing.Point(101, 252)
        Me.lblriesgo.Name = "lblriesgo"
        Me.lblriesgo.Size = New System.Drawing.Size(98, 13)
        Me.lblriesgo.TabIndex = 64
        Me.lblriesgo.Text = "Cantidad Riésgo"
        Me.lblriesgo.Visible = False
        '
        'txtclianexo_0
        '
        Me.txtclianexo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclianexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclianexo_0.CbBuscarEntidad = Nothing
        Me.txtclianexo_0.CbBuscarPosicion = 0
        Me.txtclianexo_0.CbDecimals = CType(2, Byte)
        Me.txtclianexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclianexo_0.CbEsRequerido = False
        Me.txtclianexo_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclianexo_0.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtclianexo_0.CbUserValues = Nothing
        Me.txtclianexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclianexo_0.ForeColor = System.Drawing.Color.Red
        Me.txtclianexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclianexo_0.Location = New System.Drawing.Point(458, 24)
        Me.txtclianexo_0.Name = "txtclianexo_0"
        Me.txtclianexo_0.ReadOnly = True
        Me.txtclianexo_0.Size = New System.Drawing.Size(18, 20)
        Me.txtclianexo_0.TabIndex = 63
        Me.txtclianexo_0.Tag = "0"
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(20, 58)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx35.TabIndex = 62
        Me.LabelEx35.Text = "Agrupar Por:"
        '
        'LabelEx90
        '
        Me.LabelEx90.AutoSize = True
        Me.LabelEx90.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx90.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx90.Location = New System.Drawing.Point(20, 167)
        Me.LabelEx90.Name = "LabelEx90"
        Me.LabelEx90.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx90.TabIndex = 62
        Me.LabelEx90.Text = "Notas "
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 486)
        Me.ShapeContainer1.TabIndex = 103
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(18, 246)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(270, 53)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(463, 246)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(237, 53)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(18, 66)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(574, 53)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.txtclidomicilio_8)
        Me.UiTabPage2.Controls.Add(Me.txtclidomicilio_2)
        Me.UiTabPage2.Controls.Add(Me.cmbclidomicilio_4)
        Me.UiTabPage2.Controls.Add(Me.LabelEx11)
        Me.UiTabPage2.Controls.Add(Me.chkclidomicilio_7)
        Me.UiTabPage2.Controls.Add(Me.txtclidomicilio_5)
        Me.UiTabPage2.Controls.Add(Me.txtclidomicilio_3)
        Me.UiTabPage2.Controls.Add(Me.txtclidomicilio_1)
        Me.UiTabPage2.Controls.Add(Me.LabelEx7)
        Me.UiTabPage2.Controls.Add(Me.LabelEx49)
        Me.UiTabPage2.Controls.Add(Me.LabelEx8)
        Me.UiTabPage2.Controls.Add(Me.LabelEx9)
        Me.UiTabPage2.Controls.Add(Me.txtclidomicilio_0)
        Me.UiTabPage2.Controls.Add(Me.LabelEx10)
        Me.UiTabPage2.Controls.Add(Me.cmbclidomicilio_6)
        Me.UiTabPage2.Key = "clidomicilio"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "300"
        Me.UiTabPage2.Text = "Domicilio"
        '
        'txtclidomicilio_8
        '
        Me.txtclidomicilio_8.BackColor = System.Drawing.Color.White
        Me.txtclidomicilio_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclidomicilio_8.CbBuscarEntidad = Nothing
        Me.txtclidomicilio_8.CbBuscarPosicion = 0
        Me.txtclidomicilio_8.CbDecimals = CType(2, Byte)
        Me.txtclidomicilio_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclidomicilio_8.CbEsRequerido = False
        Me.txtclidomicilio_8.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclidomicilio_8.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclidomicilio_8.CbUserValues = Nothing
        Me.txtclidomicilio_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclidomicilio_8.ForeColor = System.Drawing.Color.Black
        Me.txtclidomicilio_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclidomicilio_8.Location = New System.Drawing.Point(87, 31)
        Me.txtclidomicilio_8.Name = "txtclidomicilio_8"
        Me.txtclidomicilio_8.Size = New System.Drawing.Size(539, 20)
        Me.txtclidomicilio_8.TabIndex = 0
        Me.txtclidomicilio_8.Tag = "8"
        '
        'txtclidomicilio_2
        '
        Me.txtclidomicilio_2.BackColor = System.Drawing.Color.White
        Me.txtclidomicilio_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclidomicilio_2.CbBuscarEntidad = Nothing
        Me.txtclidomicilio_2.CbBuscarPosicion = 0
        Me.txtclidomicilio_2.CbDecimals = CType(2, Byte)
        Me.txtclidomicilio_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclidomicilio_2.CbEsRequerido = False
        Me.txtclidomicilio_2.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclidomicilio_2.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclidomicilio_2.CbUserValues = Nothing
        Me.txtclidomicilio_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclidomicilio_2.ForeColor = System.Drawing.Color.Black
        Me.txtclidomicilio_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclidomicilio_2.Location = New System.Drawing.Point(87, 70)
        Me.txtclidomicilio_2.Name = "txtclidomicilio_2"
        Me.txtclidomicilio_2.Size = New System.Drawing.Size(539, 20)
        Me.txtclidomicilio_2.TabIndex = 0
        Me.txtclidomicilio_2.Tag = "2"
        '
        'cmbclidomicilio_4
        '
        Me.cmbclidomicilio_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclidomicilio_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclidomicilio_4.BackColor = System.Drawing.Color.White
        Me.cmbclidomicilio_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclidomicilio_4.CbBuscarEntidad = "tipprovincia"
        Me.cmbclidomicilio_4.CbBuscarPosicion = 0
        Me.cmbclidomicilio_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MayusculaPrimeraLetra
        Me.cmbclidomicilio_4.ContextMenuStrip = Me.CMCombo
        Me.cmbclidomicilio_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclidomicilio_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclidomicilio_4.ForeColor = System.Drawing.Color.Black
        Me.cmbclidomicilio_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclidomicilio_4.FormattingEnabled = True
        Me.cmbclidomicilio_4.Location = New System.Drawing.Point(89, 148)
        Me.cmbclidomicilio_4.Name = "cmbclidomicilio_4"
        Me.cmbclidomicilio_4.Size = New System.Drawing.Size(148, 21)
        Me.cmbclidomicilio_4.TabIndex = 2
        Me.cmbclidomicilio_4.Tag = "4"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(349, 134)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(85, 13)
        Me.LabelEx11.TabIndex = 111
        Me.LabelEx11.Text = "Tipo Domicilio"
        '
        'chkclidomicilio_7
        '
        Me.chkclidomicilio_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkclidomicilio_7.Location = New System.Drawing.Point(511, 148)
        Me.chkclidomicilio_7.Name = "chkclidomicilio_7"
        Me.chkclidomicilio_7.Size = New System.Drawing.Size(117, 23)
        Me.chkclidomicilio_7.TabIndex = 5
        Me.chkclidomicilio_7.Tag = "7"
        Me.chkclidomicilio_7.Text = "Predeterminado"
        Me.chkclidomicilio_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtclidomicilio_5
        '
        Me.txtclidomicilio_5.BackColor = System.Drawing.Color.White
        Me.txtclidomicilio_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclidomicilio_5.CbBuscarEntidad = Nothing
        Me.txtclidomicilio_5.CbBuscarPosicion = 0
        Me.txtclidomicilio_5.CbDecimals = CType(2, Byte)
        Me.txtclidomicilio_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclidomicilio_5.CbEsRequerido = False
        Me.txtclidomicilio_5.CbFormat = CLPTextBox.tbFormats.Solo_enteros
        Me.txtclidomicilio_5.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclidomicilio_5.CbUserValues = Nothing
        Me.txtclidomicilio_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclidomicilio_5.ForeColor = System.Drawing.Color.Black
        Me.txtclidomicilio_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclidomicilio_5.Location = New System.Drawing.Point(243, 149)
        Me.txtclidomicilio_5.MaxLength = 5
        Me.txtclidomicilio_5.Name = "txtclidomicilio_5"
        Me.txtclidomicilio_5.Size = New System.Drawing.Size(100, 20)
        Me.txtclidomicilio_5.TabIndex = 3
        Me.txtclidomicilio_5.Tag = "5"
        Me.txtclidomicilio_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtclidomicilio_3
        '
        Me.txtclidomicilio_3.BackColor = System.Drawing.Color.White
        Me.txtclidomicilio_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclidomicilio_3.CbBuscarEntidad = Nothing
        Me.txtclidomicilio_3.CbBuscarPosicion = 0
        Me.txtclidomicilio_3.CbDecimals = CType(2, Byte)
        Me.txtclidomicilio_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclidomicilio_3.CbEsRequerido = False
        Me.txtclidomicilio_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclidomicilio_3.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclidomicilio_3.CbUserValues = Nothing
        Me.txtclidomicilio_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclidomicilio_3.ForeColor = System.Drawing.Color.Black
        Me.txtclidomicilio_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclidomicilio_3.Location = New System.Drawing.Point(89, 110)
        Me.txtclidomicilio_3.Name = "txtclidomicilio_3"
        Me.txtclidomicilio_3.Size = New System.Drawing.Size(537, 20)
        Me.txtclidomicilio_3.TabIndex = 1
        Me.txtclidomicilio_3.Tag = "3"
        '
        'txtclidomicilio_1
        '
        Me.txtclidomicilio_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclidomicilio_1.CbBuscarEntidad = Nothing
        Me.txtclidomicilio_1.CbBuscarPosicion = 0
        Me.txtclidomicilio_1.CbDecimals = CType(2, Byte)
        Me.txtclidomicilio_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclidomicilio_1.CbEsRequerido = False
        Me.txtclidomicilio_1.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclidomicilio_1.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtclidomicilio_1.CbUserValues = Nothing
        Me.txtclidomicilio_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclidomicilio_1.ForeColor = System.Drawing.Color.Red
        Me.txtclidomicilio_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclidomicilio_1.Location = New System.Drawing.Point(106, 70)
        Me.txtclidomicilio_1.Name = "txtclidomicilio_1"
        Me.txtclidomicilio_1.ReadOnly = True
        Me.txtclidomicilio_1.Size = New System.Drawing.Size(2, 20)
        Me.txtclidomicilio_1.TabIndex = 109
        Me.txtclidomicilio_1.Tag = "1"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(86, 131)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx7.TabIndex = 108
        Me.LabelEx7.Text = "Provincia"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(86, 15)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx49.TabIndex = 106
        Me.LabelEx49.Text = "Nombre"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(86, 93)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx8.TabIndex = 107
        Me.LabelEx8.Text = "Población"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(86, 54)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx9.TabIndex = 106
        Me.LabelEx9.Text = "Dirección"
        '
        'txtclidomicilio_0
        '
        Me.txtclidomicilio_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclidomicilio_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclidomicilio_0.CbBuscarEntidad = Nothing
        Me.txtclidomicilio_0.CbBuscarPosicion = 0
        Me.txtclidomicilio_0.CbDecimals = CType(2, Byte)
        Me.txtclidomicilio_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclidomicilio_0.CbEsRequerido = False
        Me.txtclidomicilio_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclidomicilio_0.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtclidomicilio_0.CbUserValues = Nothing
        Me.txtclidomicilio_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclidomicilio_0.ForeColor = System.Drawing.Color.Red
        Me.txtclidomicilio_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclidomicilio_0.Location = New System.Drawing.Point(236, 70)
        Me.txtclidomicilio_0.Name = "txtclidomicilio_0"
        Me.txtclidomicilio_0.ReadOnly = True
        Me.txtclidomicilio_0.Size = New System.Drawing.Size(17, 20)
        Me.txtclidomicilio_0.TabIndex = 105
        Me.txtclidomicilio_0.Tag = "0"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(240, 133)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(21, 13)
        Me.LabelEx10.TabIndex = 104
        Me.LabelEx10.Text = "CP"
        '
        'cmbclidomicilio_6
        '
        Me.cmbclidomicilio_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclidomicilio_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclidomicilio_6.BackColor = System.Drawing.Color.White
        Me.cmbclidomicilio_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclidomicilio_6.CbBuscarEntidad = "tipdomiciliocliente"
        Me.cmbclidomicilio_6.CbBuscarPosicion = 0
        Me.cmbclidomicilio_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MayusculaPrimeraLetra
        Me.cmbclidomicilio_6.ContextMenuStrip = Me.CMCombo
        Me.cmbclidomicilio_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclidomicilio_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclidomicilio_6.ForeColor = System.Drawing.Color.Black
        Me.cmbclidomicilio_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclidomicilio_6.FormattingEnabled = True
        Me.cmbclidomicilio_6.Location = New System.Drawing.Point(352, 150)
        Me.cmbclidomicilio_6.Name = "cmbclidomicilio_6"
        Me.cmbclidomicilio_6.Size = New System.Drawing.Size(153, 21)
        Me.cmbclidomicilio_6.TabIndex = 4
        Me.cmbclidomicilio_6.Tag = "6"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.cmbclicontacto_2)
        Me.UiTabPage3.Controls.Add(Me.txtclicontacto_4)
        Me.UiTabPage3.Controls.Add(Me.LabelEx19)
        Me.UiTabPage3.Controls.Add(Me.txtclicontacto_3)
        Me.UiTabPage3.Controls.Add(Me.txtclicontacto_0)
        Me.UiTabPage3.Controls.Add(Me.lblEnlazar)
        Me.UiTabPage3.Controls.Add(Me.LabelEx13)
        Me.UiTabPage3.Controls.Add(Me.txtclicontacto_1)
        Me.UiTabPage3.Key = "clicontacto"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "300"
        Me.UiTabPage3.Text = "Contactos"
        '
        'cmbclicontacto_2
        '
        Me.cmbclicontacto_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbclicontacto_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbclicontacto_2.BackColor = System.Drawing.Color.White
        Me.cmbclicontacto_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbclicontacto_2.CbBuscarEntidad = "tipcontacto"
        Me.cmbclicontacto_2.CbBuscarPosicion = 0
        Me.cmbclicontacto_2.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.MayusculaPrimeraLetra
        Me.cmbclicontacto_2.ContextMenuStrip = Me.CMCombo
        Me.cmbclicontacto_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbclicontacto_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbclicontacto_2.ForeColor = System.Drawing.Color.Black
        Me.cmbclicontacto_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbclicontacto_2.FormattingEnabled = True
        Me.cmbclicontacto_2.Location = New System.Drawing.Point(48, 33)
        Me.cmbclicontacto_2.Name = "cmbclicontacto_2"
        Me.cmbclicontacto_2.Size = New System.Drawing.Size(166, 21)
        Me.cmbclicontacto_2.TabIndex = 1
        Me.cmbclicontacto_2.Tag = "2"
        '
        'txtclicontacto_4
        '
        Me.txtclicontacto_4.BackColor = System.Drawing.Color.White
        Me.txtclicontacto_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclicontacto_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclicontacto_4.CbBuscarEntidad = Nothing
        Me.txtclicontacto_4.CbBuscarPosicion = 0
        Me.txtclicontacto_4.CbDecimals = CType(2, Byte)
        Me.txtclicontacto_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclicontacto_4.CbEsRequerido = False
        Me.txtclicontacto_4.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclicontacto_4.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclicontacto_4.CbUserValues = Nothing
        Me.txtclicontacto_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclicontacto_4.ForeColor = System.Drawing.Color.Black
        Me.txtclicontacto_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclicontacto_4.Location = New System.Drawing.Point(48, 71)
        Me.txtclicontacto_4.Multiline = True
        Me.txtclicontacto_4.Name = "txtclicontacto_4"
        Me.txtclicontacto_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtclicontacto_4.Size = New System.Drawing.Size(599, 101)
        Me.txtclicontacto_4.TabIndex = 2
        Me.txtclicontacto_4.Tag = "4"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(47, 55)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx19.TabIndex = 121
        Me.LabelEx19.Text = "Observaciones"
        '
        'txtclicontacto_3
        '
        Me.txtclicontacto_3.BackColor = System.Drawing.Color.White
        Me.txtclicontacto_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclicontacto_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclicontacto_3.CbBuscarEntidad = Nothing
        Me.txtclicontacto_3.CbBuscarPosicion = 0
        Me.txtclicontacto_3.CbDecimals = CType(2, Byte)
        Me.txtclicontacto_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclicontacto_3.CbEsRequerido = False
        Me.txtclicontacto_3.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclicontacto_3.CbTipoTexto = CLPTextBox.TipTexto.MayusculaPrimeraLetra
        Me.txtclicontacto_3.CbUserValues = Nothing
        Me.txtclicontacto_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclicontacto_3.ForeColor = System.Drawing.Color.Black
        Me.txtclicontacto_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclicontacto_3.Location = New System.Drawing.Point(220, 33)
        Me.txtclicontacto_3.Name = "txtclicontacto_3"
        Me.txtclicontacto_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtclicontacto_3.Size = New System.Drawing.Size(427, 20)
        Me.txtclicontacto_3.TabIndex = 0
        Me.txtclicontacto_3.Tag = "3"
        Me.txtclicontacto_3.Visible = False
        '
        'txtclicontacto_0
        '
        Me.txtclicontacto_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclicontacto_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtclicontacto_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtclicontacto_0.CbBuscarEntidad = Nothing
        Me.txtclicontacto_0.CbBuscarPosicion = 0
        Me.txtclicontacto_0.CbDecimals = CType(2, Byte)
        Me.txtclicontacto_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtclicontacto_0.CbEsRequerido = False
        Me.txtclicontacto_0.CbFormat = CLPTextBox.tbFormats.Texto
        Me.txtclicontacto_0.CbTipoTexto = CLPTextBox.TipTexto.Ninguno
        Me.txtclicontacto_0.CbUserValues = Nothing
        Me.txtclicontacto_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtclicontacto_0.ForeColor = System.Drawing.Color.Red
        Me.txtclicontacto_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtclicontacto_0.Location = New System.Drawing.Point(80, 33)
        Me.txtclicontacto_0.Name = "txtclicontacto_0"
        Me.txtclicontacto_0.ReadOnly = True
    End Sub

End Class

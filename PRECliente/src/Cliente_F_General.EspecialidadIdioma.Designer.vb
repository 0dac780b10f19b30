Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'UiTabPage19
        '
        Me.UiTabPage19.Controls.Add(Me.cmbcliespecialidad_3)
        Me.UiTabPage19.Controls.Add(Me.txtcliespecialidad_2)
        Me.UiTabPage19.Controls.Add(Me.txtcliespecialidad_1)
        Me.UiTabPage19.Controls.Add(Me.LabelEx58)
        Me.UiTabPage19.Controls.Add(Me.LabelEx57)
        Me.UiTabPage19.Controls.Add(Me.LabelEx56)
        Me.UiTabPage19.Controls.Add(Me.txtcliespecialidad_0)
        Me.UiTabPage19.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage19.Key = "cliespecialidad"
        Me.UiTabPage19.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage19.Name = "UiTabPage19"
        Me.UiTabPage19.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage19.TabIndex = 24
        Me.UiTabPage19.Tag = "300"
        Me.UiTabPage19.Text = "Especialidad"
        '
        'cmbcliespecialidad_3
        '
        Me.cmbcliespecialidad_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcliespecialidad_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcliespecialidad_3.BackColor = System.Drawing.Color.White
        Me.cmbcliespecialidad_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbcliespecialidad_3.CbBuscarEntidad = "tipespecialidad"
        Me.cmbcliespecialidad_3.CbBuscarPosicion = 0
        Me.cmbcliespecialidad_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.alfanumerico
        Me.cmbcliespecialidad_3.ContextMenuStrip = Me.CMCombo
        Me.cmbcliespecialidad_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbcliespecialidad_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbcliespecialidad_3.ForeColor = System.Drawing.Color.Black
        Me.cmbcliespecialidad_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbcliespecialidad_3.FormattingEnabled = True
        Me.cmbcliespecialidad_3.Location = New System.Drawing.Point(629, 67)
        Me.cmbcliespecialidad_3.Name = "cmbcliespecialidad_3"
        Me.cmbcliespecialidad_3.Size = New System.Drawing.Size(184, 21)
        Me.cmbcliespecialidad_3.TabIndex = 1
        Me.cmbcliespecialidad_3.Tag = "3"
        '
        'txtcliespecialidad_2
        '
        Me.txtcliespecialidad_2.BackColor = System.Drawing.Color.White
        Me.txtcliespecialidad_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliespecialidad_2.CbBuscarEntidad = Nothing
        Me.txtcliespecialidad_2.CbBuscarPosicion = 0
        Me.txtcliespecialidad_2.CbDecimals = CType(2, Byte)
        Me.txtcliespecialidad_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliespecialidad_2.CbEsRequerido = False
        Me.txtcliespecialidad_2.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliespecialidad_2.CbTipoTexto = CLPTextBox.TipTexto.mayusculas
        Me.txtcliespecialidad_2.CbUserValues = Nothing
        Me.txtcliespecialidad_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliespecialidad_2.ForeColor = System.Drawing.Color.Black
        Me.txtcliespecialidad_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliespecialidad_2.Location = New System.Drawing.Point(13, 68)
        Me.txtcliespecialidad_2.Name = "txtcliespecialidad_2"
        Me.txtcliespecialidad_2.Size = New System.Drawing.Size(610, 20)
        Me.txtcliespecialidad_2.TabIndex = 0
        Me.txtcliespecialidad_2.Tag = "2"
        '
        'txtcliespecialidad_1
        '
        Me.txtcliespecialidad_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliespecialidad_1.CbBuscarEntidad = Nothing
        Me.txtcliespecialidad_1.CbBuscarPosicion = 0
        Me.txtcliespecialidad_1.CbDecimals = CType(2, Byte)
        Me.txtcliespecialidad_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliespecialidad_1.CbEsRequerido = False
        Me.txtcliespecialidad_1.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliespecialidad_1.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliespecialidad_1.CbUserValues = Nothing
        Me.txtcliespecialidad_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliespecialidad_1.ForeColor = System.Drawing.Color.Red
        Me.txtcliespecialidad_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliespecialidad_1.Location = New System.Drawing.Point(134, 68)
        Me.txtcliespecialidad_1.Name = "txtcliespecialidad_1"
        Me.txtcliespecialidad_1.ReadOnly = True
        Me.txtcliespecialidad_1.Size = New System.Drawing.Size(20, 20)
        Me.txtcliespecialidad_1.TabIndex = 121212
        Me.txtcliespecialidad_1.Tag = "1"
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(624, 51)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx58.TabIndex = 101
        Me.LabelEx58.Text = "Tipo"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(9, 35)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx57.TabIndex = 101
        Me.LabelEx57.Text = "Especialidad"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx56
        '
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(14, 52)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx56.TabIndex = 101
        Me.LabelEx56.Text = "Nombre"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtcliespecialidad_0
        '
        Me.txtcliespecialidad_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliespecialidad_0.CbBuscarEntidad = Nothing
        Me.txtcliespecialidad_0.CbBuscarPosicion = 0
        Me.txtcliespecialidad_0.CbDecimals = CType(2, Byte)
        Me.txtcliespecialidad_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliespecialidad_0.CbEsRequerido = False
        Me.txtcliespecialidad_0.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliespecialidad_0.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliespecialidad_0.CbUserValues = Nothing
        Me.txtcliespecialidad_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliespecialidad_0.ForeColor = System.Drawing.Color.Red
        Me.txtcliespecialidad_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliespecialidad_0.Location = New System.Drawing.Point(108, 68)
        Me.txtcliespecialidad_0.Name = "txtcliespecialidad_0"
        Me.txtcliespecialidad_0.ReadOnly = True
        Me.txtcliespecialidad_0.Size = New System.Drawing.Size(20, 20)
        Me.txtcliespecialidad_0.TabIndex = 121212
        Me.txtcliespecialidad_0.Tag = "0"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 486)
        Me.ShapeContainer2.TabIndex = 121215
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(5, 41)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(814, 53)
        '
        'UiTabPage20
        '
        Me.UiTabPage20.Controls.Add(Me.BtnBuscarIdiomaPresupuesto)
        Me.UiTabPage20.Controls.Add(Me.idioma_3)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_5)
        Me.UiTabPage20.Controls.Add(Me.LabelEx67)
        Me.UiTabPage20.Controls.Add(Me.BtnBuscarIdiomaFactura)
        Me.UiTabPage20.Controls.Add(Me.idioma_2)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_4)
        Me.UiTabPage20.Controls.Add(Me.LabelEx60)
        Me.UiTabPage20.Controls.Add(Me.BtnBuscarIdiomaAlbaran)
        Me.UiTabPage20.Controls.Add(Me.idioma_1)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_3)
        Me.UiTabPage20.Controls.Add(Me.LabelEx65)
        Me.UiTabPage20.Controls.Add(Me.BtnBuscarIdiomaPedido)
        Me.UiTabPage20.Controls.Add(Me.idioma_0)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_2)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_1)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_0)
        Me.UiTabPage20.Controls.Add(Me.LabelEx66)
        Me.UiTabPage20.Key = "cliidioma"
        Me.UiTabPage20.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage20.Name = "UiTabPage20"
        Me.UiTabPage20.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage20.TabIndex = 25
        Me.UiTabPage20.Tag = "300"
        Me.UiTabPage20.Text = "Idioma"
        '
        'idioma_3
        '
        Me.idioma_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_3.CbBuscarEntidad = "tipidioma"
        Me.idioma_3.CbBuscarPosicion = 1
        Me.idioma_3.CbDecimals = CType(2, Byte)
        Me.idioma_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_3.CbEsRequerido = False
        Me.idioma_3.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.idioma_3.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.idioma_3.CbUserValues = Nothing
        Me.idioma_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_3.ForeColor = System.Drawing.Color.Red
        Me.idioma_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_3.Location = New System.Drawing.Point(41, 39)
        Me.idioma_3.Name = "idioma_3"
        Me.idioma_3.ReadOnly = True
        Me.idioma_3.Size = New System.Drawing.Size(358, 20)
        Me.idioma_3.TabIndex = 10206
        Me.idioma_3.Tag = "9"
        '
        'txtcliidioma_5
        '
        Me.txtcliidioma_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_5.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_5.CbBuscarPosicion = 0
        Me.txtcliidioma_5.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_5.CbEsRequerido = False
        Me.txtcliidioma_5.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliidioma_5.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliidioma_5.CbUserValues = Nothing
        Me.txtcliidioma_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_5.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_5.Location = New System.Drawing.Point(48, 39)
        Me.txtcliidioma_5.Name = "txtcliidioma_5"
        Me.txtcliidioma_5.ReadOnly = True
        Me.txtcliidioma_5.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_5.TabIndex = 10205
        Me.txtcliidioma_5.Tag = "5"
        '
        'LabelEx67
        '
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(42, 24)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx67.TabIndex = 10204
        Me.LabelEx67.Text = "Presupuesto"
        '
        'idioma_2
        '
        Me.idioma_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_2.CbBuscarEntidad = "tipidioma"
        Me.idioma_2.CbBuscarPosicion = 1
        Me.idioma_2.CbDecimals = CType(2, Byte)
        Me.idioma_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_2.CbEsRequerido = False
        Me.idioma_2.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.idioma_2.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.idioma_2.CbUserValues = Nothing
        Me.idioma_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_2.ForeColor = System.Drawing.Color.Red
        Me.idioma_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_2.Location = New System.Drawing.Point(438, 37)
        Me.idioma_2.Name = "idioma_2"
        Me.idioma_2.ReadOnly = True
        Me.idioma_2.Size = New System.Drawing.Size(358, 20)
        Me.idioma_2.TabIndex = 10202
        Me.idioma_2.Tag = "8"
        '
        'txtcliidioma_4
        '
        Me.txtcliidioma_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_4.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_4.CbBuscarPosicion = 0
        Me.txtcliidioma_4.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_4.CbEsRequerido = False
        Me.txtcliidioma_4.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliidioma_4.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliidioma_4.CbUserValues = Nothing
        Me.txtcliidioma_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_4.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_4.Location = New System.Drawing.Point(438, 37)
        Me.txtcliidioma_4.Name = "txtcliidioma_4"
        Me.txtcliidioma_4.ReadOnly = True
        Me.txtcliidioma_4.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_4.TabIndex = 10201
        Me.txtcliidioma_4.Tag = "4"
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(438, 22)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx60.TabIndex = 10200
        Me.LabelEx60.Text = "Factura"
        '
        'idioma_1
        '
        Me.idioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_1.CbBuscarEntidad = "tipidioma"
        Me.idioma_1.CbBuscarPosicion = 1
        Me.idioma_1.CbDecimals = CType(2, Byte)
        Me.idioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_1.CbEsRequerido = False
        Me.idioma_1.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.idioma_1.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.idioma_1.CbUserValues = Nothing
        Me.idioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_1.ForeColor = System.Drawing.Color.Red
        Me.idioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_1.Location = New System.Drawing.Point(438, 75)
        Me.idioma_1.Name = "idioma_1"
        Me.idioma_1.ReadOnly = True
        Me.idioma_1.Size = New System.Drawing.Size(358, 20)
        Me.idioma_1.TabIndex = 10198
        Me.idioma_1.Tag = "7"
        '
        'txtcliidioma_3
        '
        Me.txtcliidioma_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_3.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_3.CbBuscarPosicion = 0
        Me.txtcliidioma_3.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_3.CbEsRequerido = False
        Me.txtcliidioma_3.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliidioma_3.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliidioma_3.CbUserValues = Nothing
        Me.txtcliidioma_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_3.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_3.Location = New System.Drawing.Point(438, 75)
        Me.txtcliidioma_3.Name = "txtcliidioma_3"
        Me.txtcliidioma_3.ReadOnly = True
        Me.txtcliidioma_3.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_3.TabIndex = 10197
        Me.txtcliidioma_3.Tag = "3"
        '
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(438, 60)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx65.TabIndex = 10196
        Me.LabelEx65.Text = "Albaran"
        '
        'idioma_0
        '
        Me.idioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_0.CbBuscarEntidad = "tipidioma"
        Me.idioma_0.CbBuscarPosicion = 1
        Me.idioma_0.CbDecimals = CType(2, Byte)
        Me.idioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_0.CbEsRequerido = False
        Me.idioma_0.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.idioma_0.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.idioma_0.CbUserValues = Nothing
        Me.idioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_0.ForeColor = System.Drawing.Color.Red
        Me.idioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_0.Location = New System.Drawing.Point(41, 76)
        Me.idioma_0.Name = "idioma_0"
        Me.idioma_0.ReadOnly = True
        Me.idioma_0.Size = New System.Drawing.Size(358, 20)
        Me.idioma_0.TabIndex = 10194
        Me.idioma_0.Tag = "6"
        '
        'txtcliidioma_2
        '
        Me.txtcliidioma_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_2.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_2.CbBuscarPosicion = 0
        Me.txtcliidioma_2.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_2.CbEsRequerido = False
        Me.txtcliidioma_2.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliidioma_2.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliidioma_2.CbUserValues = Nothing
        Me.txtcliidioma_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_2.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_2.Location = New System.Drawing.Point(53, 76)
        Me.txtcliidioma_2.Name = "txtcliidioma_2"
        Me.txtcliidioma_2.ReadOnly = True
        Me.txtcliidioma_2.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_2.TabIndex = 10193
        Me.txtcliidioma_2.Tag = "2"
        '
        'txtcliidioma_1
        '
        Me.txtcliidioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_1.CbBuscarEntidad = Nothing
        Me.txtcliidioma_1.CbBuscarPosicion = 0
        Me.txtcliidioma_1.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_1.CbEsRequerido = False
        Me.txtcliidioma_1.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliidioma_1.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliidioma_1.CbUserValues = Nothing
        Me.txtcliidioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_1.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_1.Location = New System.Drawing.Point(114, 76)
        Me.txtcliidioma_1.Name = "txtcliidioma_1"
        Me.txtcliidioma_1.ReadOnly = True
        Me.txtcliidioma_1.Size = New System.Drawing.Size(31, 20)
        Me.txtcliidioma_1.TabIndex = 10192
        Me.txtcliidioma_1.Tag = "1"
        '
        'txtcliidioma_0
        '
        Me.txtcliidioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_0.CbBuscarEntidad = Nothing
        Me.txtcliidioma_0.CbBuscarPosicion = 0
        Me.txtcliidioma_0.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_0.CbEsRequerido = False
        Me.txtcliidioma_0.CbFormat = CLPTextBox.tbFormats.ninguno
        Me.txtcliidioma_0.CbTipoTexto = CLPTextBox.TipTexto.alfanumerico
        Me.txtcliidioma_0.CbUserValues = Nothing
        Me.txtcliidioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_0.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_0.Location = New System.Drawing.Point(67, 76)
        Me.txtcliidioma_0.Name = "txtcliidioma_0"
        Me.txtcliidioma_0.ReadOnly = True
        Me.txtcliidioma_0.Size = New System.Drawing.Size(31, 20)
        Me.txtcliidioma_0.TabIndex = 10191
        Me.txtcliidioma_0.Tag = "0"
        '
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(43, 60)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx66.TabIndex = 10190
        Me.LabelEx66.Text = "Pedido"
        '
        'UiTabPage21
        '
        Me.UiTabPage21.Key = "rlcatcli"
        Me.UiTabPage21.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage21.Name = "UiTabPage21"
        Me.UiTabPage21.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage21.TabIndex = 26
        Me.UiTabPage21.Tag = "-1"
        Me.UiTabPage21.Text = "Catalogos"
        '
        'UiTabPage22
        '
        Me.UiTabPage22.Key = "norlcatcli"
        Me.UiTabPage22.Location = New System.Drawing.Point(0, 0)
        Me.UiTabPage22.Name = "UiTabPage22"
        Me.UiTabPage22.Size = New System.Drawing.Size(0, 0)
        Me.UiTabPage22.TabIndex = 27
        Me.UiTabPage22.Tag = "-1"
        Me.UiTabPage22.Text = "No catálogo"
        '
        'Cliente_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Cliente_F_General"
        Me.Text = "Cliente_F_General"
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
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.CMCombo.ResumeLayout(False)
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnDiaPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMTHerramientaBuscar.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.UiTabPage4.ResumeLayout(False)
        Me.UiTabPage4.PerformLayout()
        Me.UiTabPage11.ResumeLayout(False)
        Me.UiTabPage11.PerformLayout()
        CType(Me.BtnBuscarPersonal_CliPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCntFacturable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarIdiomaFactura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarIdiomaAlbaran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarIdiomaPedido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarIdiomaPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage17.ResumeLayout(False)
        Me.UiTabPage17.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.UiTabPage18.ResumeLayout(False)
        Me.UiTabPage18.PerformLayout()
        Me.UiTabPage19.ResumeLayout(False)
        Me.UiTabPage19.PerformLayout()
        Me.UiTabPage20.ResumeLayout(False)
        Me.UiTabPage20.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

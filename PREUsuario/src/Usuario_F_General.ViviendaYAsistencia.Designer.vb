Partial Class Usuario_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'txtusuvivienda_7
        '
        Me.txtusuvivienda_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_7.ForeColor = System.Drawing.Color.Black
        Me.txtusuvivienda_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_7.Location = New System.Drawing.Point(186, 249)
        Me.txtusuvivienda_7.Multiline = True
        Me.txtusuvivienda_7.Name = "txtusuvivienda_7"
        Me.txtusuvivienda_7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuvivienda_7.Size = New System.Drawing.Size(617, 50)
        Me.txtusuvivienda_7.TabIndex = 11
        Me.txtusuvivienda_7.Tag = "7"
        '
        'txtusuvivienda_4
        '
        Me.txtusuvivienda_4.BackColor = System.Drawing.Color.White
        Me.txtusuvivienda_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_4.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_4.CbBuscarPosicion = 0
        Me.txtusuvivienda_4.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_4.CbEsRequerido = False
        Me.txtusuvivienda_4.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuvivienda_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuvivienda_4.CbUserValues = Nothing
        Me.txtusuvivienda_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_4.ForeColor = System.Drawing.Color.Black
        Me.txtusuvivienda_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_4.Location = New System.Drawing.Point(186, 176)
        Me.txtusuvivienda_4.Multiline = True
        Me.txtusuvivienda_4.Name = "txtusuvivienda_4"
        Me.txtusuvivienda_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuvivienda_4.Size = New System.Drawing.Size(620, 50)
        Me.txtusuvivienda_4.TabIndex = 8
        Me.txtusuvivienda_4.Tag = "4"
        '
        'txtusuvivienda_5
        '
        Me.txtusuvivienda_5.BackColor = System.Drawing.Color.White
        Me.txtusuvivienda_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_5.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_5.CbBuscarPosicion = 0
        Me.txtusuvivienda_5.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_5.CbEsRequerido = False
        Me.txtusuvivienda_5.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuvivienda_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuvivienda_5.CbUserValues = Nothing
        Me.txtusuvivienda_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_5.ForeColor = System.Drawing.Color.Black
        Me.txtusuvivienda_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_5.Location = New System.Drawing.Point(125, 250)
        Me.txtusuvivienda_5.Name = "txtusuvivienda_5"
        Me.txtusuvivienda_5.Size = New System.Drawing.Size(51, 20)
        Me.txtusuvivienda_5.TabIndex = 10
        Me.txtusuvivienda_5.Tag = "5"
        Me.txtusuvivienda_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusuvivienda_2
        '
        Me.txtusuvivienda_2.BackColor = System.Drawing.Color.White
        Me.txtusuvivienda_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_2.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_2.CbBuscarPosicion = 0
        Me.txtusuvivienda_2.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_2.CbEsRequerido = False
        Me.txtusuvivienda_2.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuvivienda_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuvivienda_2.CbUserValues = Nothing
        Me.txtusuvivienda_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_2.ForeColor = System.Drawing.Color.Black
        Me.txtusuvivienda_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_2.Location = New System.Drawing.Point(126, 177)
        Me.txtusuvivienda_2.Name = "txtusuvivienda_2"
        Me.txtusuvivienda_2.Size = New System.Drawing.Size(51, 20)
        Me.txtusuvivienda_2.TabIndex = 7
        Me.txtusuvivienda_2.Tag = "2"
        Me.txtusuvivienda_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtusuvivienda_1
        '
        Me.txtusuvivienda_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_1.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_1.CbBuscarPosicion = 0
        Me.txtusuvivienda_1.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_1.CbEsRequerido = False
        Me.txtusuvivienda_1.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuvivienda_1.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuvivienda_1.CbUserValues = Nothing
        Me.txtusuvivienda_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuvivienda_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_1.Location = New System.Drawing.Point(319, 274)
        Me.txtusuvivienda_1.Name = "txtusuvivienda_1"
        Me.txtusuvivienda_1.ReadOnly = True
        Me.txtusuvivienda_1.Size = New System.Drawing.Size(31, 20)
        Me.txtusuvivienda_1.TabIndex = 23123
        Me.txtusuvivienda_1.Tag = "1"
        '
        'txtusuvivienda_0
        '
        Me.txtusuvivienda_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuvivienda_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuvivienda_0.CbBuscarEntidad = Nothing
        Me.txtusuvivienda_0.CbBuscarPosicion = 0
        Me.txtusuvivienda_0.CbDecimals = CType(2, Byte)
        Me.txtusuvivienda_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuvivienda_0.CbEsRequerido = False
        Me.txtusuvivienda_0.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuvivienda_0.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuvivienda_0.CbUserValues = Nothing
        Me.txtusuvivienda_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuvivienda_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuvivienda_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuvivienda_0.Location = New System.Drawing.Point(282, 274)
        Me.txtusuvivienda_0.Name = "txtusuvivienda_0"
        Me.txtusuvivienda_0.ReadOnly = True
        Me.txtusuvivienda_0.Size = New System.Drawing.Size(31, 20)
        Me.txtusuvivienda_0.TabIndex = 312312
        Me.txtusuvivienda_0.Tag = "0"
        '
        'LabelEx89
        '
        Me.LabelEx89.AutoSize = True
        Me.LabelEx89.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx89.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx89.Location = New System.Drawing.Point(12, 234)
        Me.LabelEx89.Name = "LabelEx89"
        Me.LabelEx89.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx89.TabIndex = 104
        Me.LabelEx89.Text = "Busqueda"
        Me.LabelEx89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx107
        '
        Me.LabelEx107.AutoSize = True
        Me.LabelEx107.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx107.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx107.Location = New System.Drawing.Point(183, 233)
        Me.LabelEx107.Name = "LabelEx107"
        Me.LabelEx107.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx107.TabIndex = 104
        Me.LabelEx107.Text = "Observaciones"
        Me.LabelEx107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx106
        '
        Me.LabelEx106.AutoSize = True
        Me.LabelEx106.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx106.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx106.Location = New System.Drawing.Point(28, 252)
        Me.LabelEx106.Name = "LabelEx106"
        Me.LabelEx106.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx106.TabIndex = 104
        Me.LabelEx106.Text = "Nº Habitaciónes"
        Me.LabelEx106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx93
        '
        Me.LabelEx93.AutoSize = True
        Me.LabelEx93.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx93.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx93.Location = New System.Drawing.Point(183, 160)
        Me.LabelEx93.Name = "LabelEx93"
        Me.LabelEx93.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx93.TabIndex = 104
        Me.LabelEx93.Text = "Observaciones"
        Me.LabelEx93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx91
        '
        Me.LabelEx91.AutoSize = True
        Me.LabelEx91.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.LabelEx91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx91.Location = New System.Drawing.Point(28, 179)
        Me.LabelEx91.Name = "LabelEx91"
        Me.LabelEx91.Size = New System.Drawing.Size(96, 13)
        Me.LabelEx91.TabIndex = 104
        Me.LabelEx91.Text = "Nº Habitaciónes"
        Me.LabelEx91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx88
        '
        Me.LabelEx88.AutoSize = True
        Me.LabelEx88.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx88.Location = New System.Drawing.Point(10, 139)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(143, 13)
        Me.LabelEx88.TabIndex = 104
        Me.LabelEx88.Text = "Características Vivienda"
        Me.LabelEx88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape11, Me.RectangleShape12})
        Me.ShapeContainer5.Size = New System.Drawing.Size(970, 457)
        Me.ShapeContainer5.TabIndex = 312318
        Me.ShapeContainer5.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape6.Location = New System.Drawing.Point(562, 10)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(252, 26)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape11.Location = New System.Drawing.Point(11, 155)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(799, 74)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape12.Location = New System.Drawing.Point(11, 231)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(799, 74)
        '
        'UiTabPage14
        '
        Me.UiTabPage14.Controls.Add(Me.cmbusuasistencia_5)
        Me.UiTabPage14.Controls.Add(Me.LabelEx115)
        Me.UiTabPage14.Controls.Add(Me.txtusuasistencia_4)
        Me.UiTabPage14.Controls.Add(Me.txtusuasistencia_3)
        Me.UiTabPage14.Controls.Add(Me.LabelEx120)
        Me.UiTabPage14.Controls.Add(Me.LabelEx114)
        Me.UiTabPage14.Controls.Add(Me.txtusuasistencia_2)
        Me.UiTabPage14.Controls.Add(Me.txtusuasistencia_1)
        Me.UiTabPage14.Controls.Add(Me.txtusuasistencia_0)
        Me.UiTabPage14.Controls.Add(Me.LabelEx113)
        Me.UiTabPage14.Key = "usuasistencia"
        Me.UiTabPage14.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage14.Name = "UiTabPage14"
        Me.UiTabPage14.Size = New System.Drawing.Size(970, 457)
        Me.UiTabPage14.TabIndex = 27
        Me.UiTabPage14.Tag = "350"
        Me.UiTabPage14.Text = "Asistencia"
        '
        'cmbusuasistencia_5
        '
        Me.cmbusuasistencia_5.BackColor = System.Drawing.Color.White
        Me.cmbusuasistencia_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuasistencia_5.CbBuscarEntidad = "tipturnoasistencia"
        Me.cmbusuasistencia_5.CbBuscarPosicion = 0
        Me.cmbusuasistencia_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuasistencia_5.ContextMenuStrip = Me.CMCombo
        Me.cmbusuasistencia_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuasistencia_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuasistencia_5.ForeColor = System.Drawing.Color.Black
        Me.cmbusuasistencia_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuasistencia_5.FormattingEnabled = True
        Me.cmbusuasistencia_5.Location = New System.Drawing.Point(111, 29)
        Me.cmbusuasistencia_5.Name = "cmbusuasistencia_5"
        Me.cmbusuasistencia_5.Size = New System.Drawing.Size(121, 21)
        Me.cmbusuasistencia_5.TabIndex = 1
        Me.cmbusuasistencia_5.Tag = "5"
        '
        'LabelEx115
        '
        Me.LabelEx115.AutoSize = True
        Me.LabelEx115.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx115.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx115.Location = New System.Drawing.Point(8, 62)
        Me.LabelEx115.Name = "LabelEx115"
        Me.LabelEx115.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx115.TabIndex = 312314
        Me.LabelEx115.Text = "Observaciones"
        Me.LabelEx115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuasistencia_4
        '
        Me.txtusuasistencia_4.BackColor = System.Drawing.Color.White
        Me.txtusuasistencia_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasistencia_4.CbBuscarEntidad = Nothing
        Me.txtusuasistencia_4.CbBuscarPosicion = 0
        Me.txtusuasistencia_4.CbDecimals = CType(2, Byte)
        Me.txtusuasistencia_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasistencia_4.CbEsRequerido = False
        Me.txtusuasistencia_4.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuasistencia_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtusuasistencia_4.CbUserValues = Nothing
        Me.txtusuasistencia_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasistencia_4.ForeColor = System.Drawing.Color.Black
        Me.txtusuasistencia_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasistencia_4.Location = New System.Drawing.Point(8, 78)
        Me.txtusuasistencia_4.Multiline = True
        Me.txtusuasistencia_4.Name = "txtusuasistencia_4"
        Me.txtusuasistencia_4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtusuasistencia_4.Size = New System.Drawing.Size(671, 68)
        Me.txtusuasistencia_4.TabIndex = 2
        Me.txtusuasistencia_4.Tag = "4"
        '
        'txtusuasistencia_3
        '
        Me.txtusuasistencia_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasistencia_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasistencia_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtusuasistencia_3.Location = New System.Drawing.Point(11, 29)
        Me.txtusuasistencia_3.Name = "txtusuasistencia_3"
        Me.txtusuasistencia_3.Size = New System.Drawing.Size(94, 20)
        Me.txtusuasistencia_3.TabIndex = 0
        Me.txtusuasistencia_3.Tag = "3"
        '
        'LabelEx120
        '
        Me.LabelEx120.AutoSize = True
        Me.LabelEx120.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx120.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx120.Location = New System.Drawing.Point(108, 13)
        Me.LabelEx120.Name = "LabelEx120"
        Me.LabelEx120.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx120.TabIndex = 101028
        Me.LabelEx120.Text = "Turno"
        Me.LabelEx120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEx114
        '
        Me.LabelEx114.AutoSize = True
        Me.LabelEx114.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx114.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx114.Location = New System.Drawing.Point(6, 13)
        Me.LabelEx114.Name = "LabelEx114"
        Me.LabelEx114.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx114.TabIndex = 101028
        Me.LabelEx114.Text = "Fecha"
        Me.LabelEx114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtusuasistencia_2
        '
        Me.txtusuasistencia_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasistencia_2.CbBuscarEntidad = Nothing
        Me.txtusuasistencia_2.CbBuscarPosicion = 0
        Me.txtusuasistencia_2.CbDecimals = CType(2, Byte)
        Me.txtusuasistencia_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasistencia_2.CbEsRequerido = False
        Me.txtusuasistencia_2.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuasistencia_2.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuasistencia_2.CbUserValues = Nothing
        Me.txtusuasistencia_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasistencia_2.ForeColor = System.Drawing.Color.Red
        Me.txtusuasistencia_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasistencia_2.Location = New System.Drawing.Point(238, 30)
        Me.txtusuasistencia_2.Name = "txtusuasistencia_2"
        Me.txtusuasistencia_2.ReadOnly = True
        Me.txtusuasistencia_2.Size = New System.Drawing.Size(100, 20)
        Me.txtusuasistencia_2.TabIndex = 65657
        Me.txtusuasistencia_2.Tag = "2"
        '
        'txtusuasistencia_1
        '
        Me.txtusuasistencia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasistencia_1.CbBuscarEntidad = Nothing
        Me.txtusuasistencia_1.CbBuscarPosicion = 0
        Me.txtusuasistencia_1.CbDecimals = CType(2, Byte)
        Me.txtusuasistencia_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasistencia_1.CbEsRequerido = False
        Me.txtusuasistencia_1.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuasistencia_1.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuasistencia_1.CbUserValues = Nothing
        Me.txtusuasistencia_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasistencia_1.ForeColor = System.Drawing.Color.Red
        Me.txtusuasistencia_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasistencia_1.Location = New System.Drawing.Point(168, 29)
        Me.txtusuasistencia_1.Name = "txtusuasistencia_1"
        Me.txtusuasistencia_1.ReadOnly = True
        Me.txtusuasistencia_1.Size = New System.Drawing.Size(31, 20)
        Me.txtusuasistencia_1.TabIndex = 65656
        Me.txtusuasistencia_1.Tag = "1"
        '
        'txtusuasistencia_0
        '
        Me.txtusuasistencia_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtusuasistencia_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtusuasistencia_0.CbBuscarEntidad = Nothing
        Me.txtusuasistencia_0.CbBuscarPosicion = 0
        Me.txtusuasistencia_0.CbDecimals = CType(2, Byte)
        Me.txtusuasistencia_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtusuasistencia_0.CbEsRequerido = False
        Me.txtusuasistencia_0.CbFormat = CLPTextBox.tbFormats.Default
        Me.txtusuasistencia_0.CbTipoTexto = CLPTextBox.TipTexto.AlfaNumerico
        Me.txtusuasistencia_0.CbUserValues = Nothing
        Me.txtusuasistencia_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtusuasistencia_0.ForeColor = System.Drawing.Color.Red
        Me.txtusuasistencia_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtusuasistencia_0.Location = New System.Drawing.Point(131, 29)
        Me.txtusuasistencia_0.Name = "txtusuasistencia_0"
        Me.txtusuasistencia_0.ReadOnly = True
        Me.txtusuasistencia_0.Size = New System.Drawing.Size(31, 20)
        Me.txtusuasistencia_0.TabIndex = 1312
        Me.txtusuasistencia_0.Tag = "0"
        '
        'LabelEx113
        '
        Me.LabelEx113.AutoSize = True
        Me.LabelEx113.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx113.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx113.Location = New System.Drawing.Point(235, 14)
        Me.LabelEx113.Name = "LabelEx113"
        Me.LabelEx113.Size = New System.Drawing.Size(61, 13)
        Me.LabelEx113.TabIndex = 101
        Me.LabelEx113.Text = "Nº Carnet"
        Me.LabelEx113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.White
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = Nothing
        Me.text_8.CbBuscarPosicion = 0
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CLPTextBox.tbFormats.Default
        Me.text_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Black
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(349, 54)
        Me.text_8.MaxLength = 100
        Me.text_8.Name = "text_8"
        Me.text_8.Size = New System.Drawing.Size(406, 20)
        Me.text_8.TabIndex = 4
        Me.text_8.Tag = "8"
        '
        'LabelEx126
        '
        Me.LabelEx126.AutoSize = True
        Me.LabelEx126.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx126.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx126.Location = New System.Drawing.Point(350, 38)
        Me.LabelEx126.Name = "LabelEx126"
        Me.LabelEx126.Size = New System.Drawing.Size(153, 13)
        Me.LabelEx126.TabIndex = 102
        Me.LabelEx126.Text = "Información de la Sanción"
        '
        'GBFechasExcel
        '
        Me.GBFechasExcel.Controls.Add(Me.BtnGBCancelar)
        Me.GBFechasExcel.Controls.Add(Me.BtnGBSiguiente)
        Me.GBFechasExcel.Controls.Add(Me.FechaGBFin)
        Me.GBFechasExcel.Controls.Add(Me.FechaGBInicio)
        Me.GBFechasExcel.Controls.Add(Me.LabelEx129)
        Me.GBFechasExcel.Controls.Add(Me.LabelEx128)
        Me.GBFechasExcel.Location = New System.Drawing.Point(6, 6)
        Me.GBFechasExcel.Name = "GBFechasExcel"
        Me.GBFechasExcel.Size = New System.Drawing.Size(251, 68)
        Me.GBFechasExcel.TabIndex = 2121216
        Me.GBFechasExcel.TabStop = False
        Me.GBFechasExcel.Text = "Datos entre fechas"
        Me.GBFechasExcel.Visible = False
        '
        'BtnGBCancelar
        '
        Me.BtnGBCancelar.Location = New System.Drawing.Point(172, 37)
        Me.BtnGBCancelar.Name = "BtnGBCancelar"
        Me.BtnGBCancelar.Size = New System.Drawing.Size(71, 25)
        Me.BtnGBCancelar.StateCommon.Back.Image = Global.PREUsuario.My.Resources.Resources.delete2
        Me.BtnGBCancelar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnGBCancelar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGBCancelar.TabIndex = 5
        Me.BtnGBCancelar.Values.Text = "Cancelar"
        '
        'BtnGBSiguiente
        '
        Me.BtnGBSiguiente.Location = New System.Drawing.Point(172, 13)
        Me.BtnGBSiguiente.Name = "BtnGBSiguiente"
        Me.BtnGBSiguiente.Size = New System.Drawing.Size(71, 25)
        Me.BtnGBSiguiente.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnGBSiguiente.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGBSiguiente.TabIndex = 4
        Me.BtnGBSiguiente.Values.Text = "Siguiente"
        '
        'FechaGBFin
        '
        Me.FechaGBFin.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaGBFin.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaGBFin.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaGBFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaGBFin.Location = New System.Drawing.Point(67, 38)
        Me.FechaGBFin.Name = "FechaGBFin"
        Me.FechaGBFin.Size = New System.Drawing.Size(102, 20)
        Me.FechaGBFin.TabIndex = 3
        '
        'FechaGBInicio
        '
        Me.FechaGBInicio.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaGBInicio.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaGBInicio.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaGBInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaGBInicio.Location = New System.Drawing.Point(67, 17)
        Me.FechaGBInicio.Name = "FechaGBInicio"
        Me.FechaGBInicio.Size = New System.Drawing.Size(102, 20)
        Me.FechaGBInicio.TabIndex = 2
        '
        'LabelEx129
        '
        Me.LabelEx129.AutoSize = True
        Me.LabelEx129.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx129.Location = New System.Drawing.Point(14, 45)
        Me.LabelEx129.Name = "LabelEx129"
        Me.LabelEx129.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx129.TabIndex = 1
        Me.LabelEx129.Text = "F. Fin"
        '
        'LabelEx128
        '
        Me.LabelEx128.AutoSize = True
        Me.LabelEx128.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx128.Location = New System.Drawing.Point(11, 24)
        Me.LabelEx128.Name = "LabelEx128"
        Me.LabelEx128.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx128.TabIndex = 0
        Me.LabelEx128.Text = "F. Inicio"
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.Transparent
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.Location = New System.Drawing.Point(523, 9)
        Me.text_9.Name = "text_9"
        Me.text_9.Size = New System.Drawing.Size(165, 34)
        Me.text_9.TabIndex = 3
        Me.text_9.Tag = "9"
        Me.text_9.Text = "¿Tiene Fotocopiado NIE?"
        Me.text_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'text_10
        '
        Me.text_10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_10.BackColor = System.Drawing.Color.White
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_10.CbBuscarEntidad = "tipañofotocopiadodni"
        Me.text_10.CbBuscarPosicion = 0
        Me.text_10.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.text_10.ContextMenuStrip = Me.CMCombo
        Me.text_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.text_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Black
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.FormattingEnabled = True
        Me.text_10.Location = New System.Drawing.Point(690, 16)
        Me.text_10.Name = "text_10"
        Me.text_10.Size = New System.Drawing.Size(68, 21)
        Me.text_10.TabIndex = 2121217
        Me.text_10.Tag = "10"
        '
        'LabelEx133
        '
        Me.LabelEx133.AutoSize = True
        Me.LabelEx133.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx133.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx133.Location = New System.Drawing.Point(691, 2)
        Me.LabelEx133.Name = "LabelEx133"
        Me.LabelEx133.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx133.TabIndex = 102
        Me.LabelEx133.Text = "Año"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape10})
        Me.ShapeContainer4.Size = New System.Drawing.Size(1024, 80)
        Me.ShapeContainer4.TabIndex = 2121218
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape10
        '
        Me.RectangleShape10.Location = New System.Drawing.Point(520, 2)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(240, 39)
        '
        'UiTabPage15
        '
        Me.UiTabPage15.Controls.Add(Me.cmbusuempleoanexo_17)
        Me.UiTabPage15.Controls.Add(Me.cmbusuempleoanexo_14)
        Me.UiTabPage15.Controls.Add(Me.cmbusuempleoanexo_16)
        Me.UiTabPage15.Controls.Add(Me.cmbusuempleoanexo_15)
        Me.UiTabPage15.Controls.Add(Me.cmbusuempleoanexo_13)
        Me.UiTabPage15.Controls.Add(Me.cmbusuempleoanexo_12)
        Me.UiTabPage15.Controls.Add(Me.txtusuempleo_7)
        Me.UiTabPage15.Controls.Add(Me.LabelEx85)
        Me.UiTabPage15.Controls.Add(Me.LabelEx82)
        Me.UiTabPage15.Controls.Add(Me.LabelEx84)
        Me.UiTabPage15.Controls.Add(Me.LabelEx83)
        Me.UiTabPage15.Controls.Add(Me.LabelEx81)
        Me.UiTabPage15.Controls.Add(Me.LabelEx80)
        Me.UiTabPage15.Controls.Add(Me.txtusuempleo_1)
        Me.UiTabPage15.Controls.Add(Me.txtusuempleo_0)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_18)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_10)
        Me.UiTabPage15.Controls.Add(Me.txtusuempleoanexo_11)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_7)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_4)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_9)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_8)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_6)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_3)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_5)
        Me.UiTabPage15.Controls.Add(Me.chkusuempleoanexo_2)
        Me.UiTabPage15.Controls.Add(Me.ShapeContainer8)
        Me.UiTabPage15.Controls.Add(Me.txtusuempleoanexo_1)
        Me.UiTabPage15.Controls.Add(Me.txtusuempleoanexo_0)
        Me.UiTabPage15.Key = "usuempleoanexo"
        Me.UiTabPage15.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage15.Name = "UiTabPage15"
        Me.UiTabPage15.Size = New System.Drawing.Size(1022, 455)
        Me.UiTabPage15.TabIndex = 28
        Me.UiTabPage15.Tag = "140"
        Me.UiTabPage15.Text = "Empleo Anexo"
        '
        'cmbusuempleoanexo_17
        '
        Me.cmbusuempleoanexo_17.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuempleoanexo_17.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuempleoanexo_17.BackColor = System.Drawing.Color.White
        Me.cmbusuempleoanexo_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuempleoanexo_17.CbBuscarEntidad = "tipsectoreco"
        Me.cmbusuempleoanexo_17.CbBuscarPosicion = 0
        Me.cmbusuempleoanexo_17.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuempleoanexo_17.ContextMenuStrip = Me.CMCombo
        Me.cmbusuempleoanexo_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuempleoanexo_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuempleoanexo_17.ForeColor = System.Drawing.Color.Black
        Me.cmbusuempleoanexo_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuempleoanexo_17.FormattingEnabled = True
        Me.cmbusuempleoanexo_17.Location = New System.Drawing.Point(502, 236)
        Me.cmbusuempleoanexo_17.Name = "cmbusuempleoanexo_17"
        Me.cmbusuempleoanexo_17.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuempleoanexo_17.TabIndex = 101019
        Me.cmbusuempleoanexo_17.Tag = "17"
        '
        'cmbusuempleoanexo_14
        '
        Me.cmbusuempleoanexo_14.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuempleoanexo_14.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuempleoanexo_14.BackColor = System.Drawing.Color.White
        Me.cmbusuempleoanexo_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuempleoanexo_14.CbBuscarEntidad = "tipactividadeco"
        Me.cmbusuempleoanexo_14.CbBuscarPosicion = 0
        Me.cmbusuempleoanexo_14.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuempleoanexo_14.ContextMenuStrip = Me.CMCombo
        Me.cmbusuempleoanexo_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuempleoanexo_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuempleoanexo_14.ForeColor = System.Drawing.Color.Black
        Me.cmbusuempleoanexo_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuempleoanexo_14.FormattingEnabled = True
        Me.cmbusuempleoanexo_14.Location = New System.Drawing.Point(502, 193)
        Me.cmbusuempleoanexo_14.Name = "cmbusuempleoanexo_14"
        Me.cmbusuempleoanexo_14.Size = New System.Drawing.Size(173, 21)
        Me.cmbusuempleoanexo_14.TabIndex = 101018
        Me.cmbusuempleoanexo_14.Tag = "14"
        '
        'cmbusuempleoanexo_16
        '
        Me.cmbusuempleoanexo_16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusuempleoanexo_16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusuempleoanexo_16.BackColor = System.Drawing.Color.White
        Me.cmbusuempleoanexo_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbusuempleoanexo_16.CbBuscarEntidad = "tipnivelespañol"
        Me.cmbusuempleoanexo_16.CbBuscarPosicion = 0
        Me.cmbusuempleoanexo_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbusuempleoanexo_16.ContextMenuStrip = Me.CMCombo
        Me.cmbusuempleoanexo_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbusuempleoanexo_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbusuempleoanexo_16.ForeColor = System.Drawing.Color.Black
        Me.cmbusuempleoanexo_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbusuempleoanexo_16.FormattingEnabled = True
        Me.cmbusuempleoanexo_16.Location = New System.Drawing.Point(502, 153)
        Me.cmbusuempleoanexo_16.Name = "cmbusuempleoanexo_16"
    End Sub

End Class

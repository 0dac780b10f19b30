Partial Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Personal_F_General))
        '
        'txtperperfil_5
        '
        Me.txtperperfil_5.Size = New System.Drawing.Size(106, 20)
        Me.txtperperfil_5.TabIndex = 1
        Me.txtperperfil_5.Tag = "5"
        '
        'txtperperfil_1
        '
        Me.txtperperfil_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperperfil_1.CbBuscarEntidad = Nothing
        Me.txtperperfil_1.CbBuscarPosicion = 0
        Me.txtperperfil_1.CbDecimals = CType(2, Byte)
        Me.txtperperfil_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperperfil_1.CbEsRequerido = False
        Me.txtperperfil_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperperfil_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperperfil_1.CbUserValues = Nothing
        Me.txtperperfil_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_1.ForeColor = System.Drawing.Color.Red
        Me.txtperperfil_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_1.Location = New System.Drawing.Point(194, 180)
        Me.txtperperfil_1.Name = "txtperperfil_1"
        Me.txtperperfil_1.ReadOnly = True
        Me.txtperperfil_1.Size = New System.Drawing.Size(55, 20)
        Me.txtperperfil_1.TabIndex = 151
        Me.txtperperfil_1.Tag = "1"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(52, 35)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx46.TabIndex = 150
        Me.LabelEx46.Text = "Nombre Puesto"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(195, 35)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(114, 13)
        Me.LabelEx47.TabIndex = 149
        Me.LabelEx47.Text = "Precio Hora Cliente"
        '
        'txtperperfil_7
        '
        Me.txtperperfil_7.BackColor = System.Drawing.Color.White
        Me.txtperperfil_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperperfil_7.CbBuscarEntidad = "Puesto"
        Me.txtperperfil_7.CbBuscarPosicion = 3
        Me.txtperperfil_7.CbDecimals = CType(2, Byte)
        Me.txtperperfil_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperperfil_7.CbEsRequerido = False
        Me.txtperperfil_7.CbFormat = CLPTextBox.tbFormats.Decimal2
        Me.txtperperfil_7.CbTipoTexto = CLPTextBox.TipTexto.Solo_Texto
        Me.txtperperfil_7.CbUserValues = Nothing
        Me.txtperperfil_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_7.ForeColor = System.Drawing.Color.Black
        Me.txtperperfil_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_7.Location = New System.Drawing.Point(198, 50)
        Me.txtperperfil_7.Name = "txtperperfil_7"
        Me.txtperperfil_7.Size = New System.Drawing.Size(108, 20)
        Me.txtperperfil_7.TabIndex = 4
        Me.txtperperfil_7.Tag = "7"
        '
        'txtperperfil_8
        '
        Me.txtperperfil_8.BackColor = System.Drawing.Color.White
        Me.txtperperfil_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperperfil_8.CbBuscarEntidad = "Puesto"
        Me.txtperperfil_8.CbBuscarPosicion = 4
        Me.txtperperfil_8.CbDecimals = CType(2, Byte)
        Me.txtperperfil_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperperfil_8.CbEsRequerido = False
        Me.txtperperfil_8.CbFormat = CLPTextBox.tbFormats.Personalizado
        Me.txtperperfil_8.CbTipoTexto = CLPTextBox.TipTexto.Solo_Texto
        Me.txtperperfil_8.CbUserValues = Nothing
        Me.txtperperfil_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_8.ForeColor = System.Drawing.Color.Black
        Me.txtperperfil_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_8.Location = New System.Drawing.Point(309, 50)
        Me.txtperperfil_8.Name = "txtperperfil_8"
        Me.txtperperfil_8.Size = New System.Drawing.Size(432, 20)
        Me.txtperperfil_8.TabIndex = 5
        Me.txtperperfil_8.Tag = "8"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(22, 15)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx49.TabIndex = 148
        Me.LabelEx49.Text = "Fecha Inicio : "
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(213, 15)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx50.TabIndex = 147
        Me.LabelEx50.Text = "Fecha Fin :"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(390, 15)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(128, 13)
        Me.LabelEx51.TabIndex = 146
        Me.LabelEx51.Text = "Nivel de Competencia"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(306, 35)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(112, 13)
        Me.LabelEx52.TabIndex = 145
        Me.LabelEx52.Text = "Cursos Requeridos"
        '
        'txtperperfil_0
        '
        Me.txtperperfil_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperperfil_0.CbBuscarEntidad = Nothing
        Me.txtperperfil_0.CbBuscarPosicion = 0
        Me.txtperperfil_0.CbDecimals = CType(2, Byte)
        Me.txtperperfil_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperperfil_0.CbEsRequerido = False
        Me.txtperperfil_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperperfil_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtperperfil_0.CbUserValues = Nothing
        Me.txtperperfil_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_0.ForeColor = System.Drawing.Color.Red
        Me.txtperperfil_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_0.Location = New System.Drawing.Point(167, 206)
        Me.txtperperfil_0.Name = "txtperperfil_0"
        Me.txtperperfil_0.ReadOnly = True
        Me.txtperperfil_0.Size = New System.Drawing.Size(28, 20)
        Me.txtperperfil_0.TabIndex = 9999
        Me.txtperperfil_0.Tag = "0"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx53.Location = New System.Drawing.Point(27, 73)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx53.TabIndex = 143
        Me.LabelEx53.Text = "Descripción"
        '
        'UiTabPage11
        '
        Me.UiTabPage11.Controls.Add(Me.LabelEx88)
        Me.UiTabPage11.Controls.Add(Me.txtpervacaciones_6)
        Me.UiTabPage11.Controls.Add(Me.txtpervacaciones_5)
        Me.UiTabPage11.Controls.Add(Me.txtpervacaciones_2)
        Me.UiTabPage11.Controls.Add(Me.txtpervacaciones_3)
        Me.UiTabPage11.Controls.Add(Me.txtpervacaciones_1)
        Me.UiTabPage11.Controls.Add(Me.LabelEx55)
        Me.UiTabPage11.Controls.Add(Me.txtpervacaciones_4)
        Me.UiTabPage11.Controls.Add(Me.LabelEx56)
        Me.UiTabPage11.Controls.Add(Me.LabelEx57)
        Me.UiTabPage11.Controls.Add(Me.txtpervacaciones_0)
        Me.UiTabPage11.Controls.Add(Me.LabelEx59)
        Me.UiTabPage11.Key = "pervacaciones"
        Me.UiTabPage11.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage11.Name = "UiTabPage11"
        Me.UiTabPage11.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage11.TabIndex = 16
        Me.UiTabPage11.Tag = "300"
        Me.UiTabPage11.Text = "Vacaciones"
        '
        'LabelEx88
        '
        Me.LabelEx88.AutoSize = True
        Me.LabelEx88.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx88.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx88.Location = New System.Drawing.Point(546, 20)
        Me.LabelEx88.Name = "LabelEx88"
        Me.LabelEx88.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx88.TabIndex = 150
        Me.LabelEx88.Text = "Días Hábiles:"
        '
        'txtpervacaciones_6
        '
        Me.txtpervacaciones_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpervacaciones_6.CbBuscarEntidad = Nothing
        Me.txtpervacaciones_6.CbBuscarPosicion = 0
        Me.txtpervacaciones_6.CbDecimals = CType(2, Byte)
        Me.txtpervacaciones_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpervacaciones_6.CbEsRequerido = False
        Me.txtpervacaciones_6.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtpervacaciones_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpervacaciones_6.CbUserValues = Nothing
        Me.txtpervacaciones_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpervacaciones_6.ForeColor = System.Drawing.Color.Red
        Me.txtpervacaciones_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpervacaciones_6.Location = New System.Drawing.Point(630, 16)
        Me.txtpervacaciones_6.Name = "txtpervacaciones_6"
        Me.txtpervacaciones_6.ReadOnly = True
        Me.txtpervacaciones_6.Size = New System.Drawing.Size(87, 20)
        Me.txtpervacaciones_6.TabIndex = 3789
        Me.txtpervacaciones_6.Tag = "6"
        Me.txtpervacaciones_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpervacaciones_5
        '
        Me.txtpervacaciones_5.BackColor = System.Drawing.Color.White
        Me.txtpervacaciones_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpervacaciones_5.CbBuscarEntidad = Nothing
        Me.txtpervacaciones_5.CbBuscarPosicion = 0
        Me.txtpervacaciones_5.CbDecimals = CType(2, Byte)
        Me.txtpervacaciones_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpervacaciones_5.CbEsRequerido = False
        Me.txtpervacaciones_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpervacaciones_5.CbTipoTexto = CLPTextBox.TipTexto.Solo_Texto
        Me.txtpervacaciones_5.CbUserValues = Nothing
        Me.txtpervacaciones_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpervacaciones_5.ForeColor = System.Drawing.Color.Black
        Me.txtpervacaciones_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpervacaciones_5.Location = New System.Drawing.Point(29, 71)
        Me.txtpervacaciones_5.Multiline = True
        Me.txtpervacaciones_5.Name = "txtpervacaciones_5"
        Me.txtpervacaciones_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtpervacaciones_5.Size = New System.Drawing.Size(783, 134)
        Me.txtpervacaciones_5.TabIndex = 2
        Me.txtpervacaciones_5.Tag = "5"
        '
        'txtpervacaciones_2
        '
        Me.txtpervacaciones_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpervacaciones_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpervacaciones_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpervacaciones_2.Location = New System.Drawing.Point(103, 16)
        Me.txtpervacaciones_2.Name = "txtpervacaciones_2"
        Me.txtpervacaciones_2.Size = New System.Drawing.Size(106, 20)
        Me.txtpervacaciones_2.TabIndex = 0
        Me.txtpervacaciones_2.Tag = "2"
        '
        'txtpervacaciones_3
        '
        Me.txtpervacaciones_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_3.Checked = False
        Me.txtpervacaciones_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpervacaciones_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpervacaciones_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtpervacaciones_3.Location = New System.Drawing.Point(280, 16)
        Me.txtpervacaciones_3.Name = "txtpervacaciones_3"
        Me.txtpervacaciones_3.ShowCheckBox = True
        Me.txtpervacaciones_3.Size = New System.Drawing.Size(106, 20)
        Me.txtpervacaciones_3.TabIndex = 1
        Me.txtpervacaciones_3.Tag = "3"
        '
        'txtpervacaciones_1
        '
        Me.txtpervacaciones_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpervacaciones_1.CbBuscarEntidad = Nothing
        Me.txtpervacaciones_1.CbBuscarPosicion = 0
        Me.txtpervacaciones_1.CbDecimals = CType(2, Byte)
        Me.txtpervacaciones_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpervacaciones_1.CbEsRequerido = False
        Me.txtpervacaciones_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpervacaciones_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpervacaciones_1.CbUserValues = Nothing
        Me.txtpervacaciones_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpervacaciones_1.ForeColor = System.Drawing.Color.Red
        Me.txtpervacaciones_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpervacaciones_1.Location = New System.Drawing.Point(177, 145)
        Me.txtpervacaciones_1.Name = "txtpervacaciones_1"
        Me.txtpervacaciones_1.ReadOnly = True
        Me.txtpervacaciones_1.Size = New System.Drawing.Size(71, 20)
        Me.txtpervacaciones_1.TabIndex = 148
        Me.txtpervacaciones_1.Tag = "1"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(392, 20)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx55.TabIndex = 146
        Me.LabelEx55.Text = "Nº Días:"
        '
        'txtpervacaciones_4
        '
        Me.txtpervacaciones_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpervacaciones_4.CbBuscarEntidad = Nothing
        Me.txtpervacaciones_4.CbBuscarPosicion = 0
        Me.txtpervacaciones_4.CbDecimals = CType(2, Byte)
        Me.txtpervacaciones_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpervacaciones_4.CbEsRequerido = False
        Me.txtpervacaciones_4.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtpervacaciones_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpervacaciones_4.CbUserValues = Nothing
        Me.txtpervacaciones_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpervacaciones_4.ForeColor = System.Drawing.Color.Red
        Me.txtpervacaciones_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpervacaciones_4.Location = New System.Drawing.Point(450, 16)
        Me.txtpervacaciones_4.Name = "txtpervacaciones_4"
        Me.txtpervacaciones_4.ReadOnly = True
        Me.txtpervacaciones_4.Size = New System.Drawing.Size(87, 20)
        Me.txtpervacaciones_4.TabIndex = 2798
        Me.txtpervacaciones_4.Tag = "4"
        Me.txtpervacaciones_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx56
        '
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(26, 20)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(83, 13)
        Me.LabelEx56.TabIndex = 145
        Me.LabelEx56.Text = "Fecha Inicio : "
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(215, 20)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx57.TabIndex = 144
        Me.LabelEx57.Text = "Fecha Fin :"
        '
        'txtpervacaciones_0
        '
        Me.txtpervacaciones_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpervacaciones_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpervacaciones_0.CbBuscarEntidad = Nothing
        Me.txtpervacaciones_0.CbBuscarPosicion = 0
        Me.txtpervacaciones_0.CbDecimals = CType(2, Byte)
        Me.txtpervacaciones_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpervacaciones_0.CbEsRequerido = False
        Me.txtpervacaciones_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpervacaciones_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpervacaciones_0.CbUserValues = Nothing
        Me.txtpervacaciones_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpervacaciones_0.ForeColor = System.Drawing.Color.Red
        Me.txtpervacaciones_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpervacaciones_0.Location = New System.Drawing.Point(88, 144)
        Me.txtpervacaciones_0.Name = "txtpervacaciones_0"
        Me.txtpervacaciones_0.ReadOnly = True
        Me.txtpervacaciones_0.Size = New System.Drawing.Size(71, 20)
        Me.txtpervacaciones_0.TabIndex = 142
        Me.txtpervacaciones_0.Tag = "0"
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx59.Location = New System.Drawing.Point(26, 55)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx59.TabIndex = 141
        Me.LabelEx59.Text = "Descripción"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = Nothing
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_3.CbTipoTexto = CLPTextBox.TipTexto.Solo_Texto
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(584, 17)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(247, 20)
        Me.text_3.TabIndex = 2
        Me.text_3.Tag = "3"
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
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Solo_Texto
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(346, 17)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(235, 20)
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
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Solo_Texto
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(11, 17)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(329, 20)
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(12, 17)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(35, 20)
        Me.text_0.TabIndex = 4
        Me.text_0.Tag = "0"
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(587, 1)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx54.TabIndex = 101
        Me.LabelEx54.Text = "Apellido 2"
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(343, 1)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx58.TabIndex = 102
        Me.LabelEx58.Text = "Apellido 1"
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(8, 2)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx60.TabIndex = 103
        Me.LabelEx60.Text = "Nombre"
        '
        'UiTabPage12
        '
        Me.UiTabPage12.Controls.Add(Me.LabelEx65)
        Me.UiTabPage12.Controls.Add(Me.btnBuscarCliente_)
        Me.UiTabPage12.Controls.Add(Me.rlpercli_1)
        Me.UiTabPage12.Controls.Add(Me.txtrlpercli_1)
        Me.UiTabPage12.Controls.Add(Me.txtrlpercli_0)
        Me.UiTabPage12.Controls.Add(Me.rlpercli_2)
        Me.UiTabPage12.Controls.Add(Me.txtrlpercli_2)
        Me.UiTabPage12.Key = "rlpercli"
        Me.UiTabPage12.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage12.Name = "UiTabPage12"
        Me.UiTabPage12.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage12.TabIndex = 17
        Me.UiTabPage12.Tag = "450"
        Me.UiTabPage12.Text = "Personal Cliente"
        '
        'LabelEx65
        '
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(81, 26)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx65.TabIndex = 10165
        Me.LabelEx65.Text = "Nombre Cliente"
        '
        'btnBuscarCliente_
        '
        Me.btnBuscarCliente_.Location = New System.Drawing.Point(50, 41)
        Me.btnBuscarCliente_.Name = "btnBuscarCliente_"
        Me.btnBuscarCliente_.Size = New System.Drawing.Size(26, 21)
        Me.btnBuscarCliente_.StateDisabled.Back.Image = CType(resources.GetObject("btnBuscarCliente_.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarCliente_.StateNormal.Back.Image = CType(resources.GetObject("btnBuscarCliente_.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.btnBuscarCliente_.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarCliente_.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnBuscarCliente_.StateNormal.Border.Image = CType(resources.GetObject("btnBuscarCliente_.StateNormal.Border.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StateNormal.Content.LongText.Image = CType(resources.GetObject("btnBuscarCliente_.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StateNormal.Content.ShortText.Image = CType(resources.GetObject("btnBuscarCliente_.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StatePressed.Back.Image = CType(resources.GetObject("btnBuscarCliente_.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarCliente_.StatePressed.Content.LongText.Image = CType(resources.GetObject("btnBuscarCliente_.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StatePressed.Content.ShortText.Image = CType(resources.GetObject("btnBuscarCliente_.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StateTracking.Back.Image = CType(resources.GetObject("btnBuscarCliente_.StateTracking.Back.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnBuscarCliente_.StateTracking.Content.LongText.Image = CType(resources.GetObject("btnBuscarCliente_.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.StateTracking.Content.ShortText.Image = CType(resources.GetObject("btnBuscarCliente_.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.btnBuscarCliente_.TabIndex = 10163
        Me.btnBuscarCliente_.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.btnBuscarCliente_, "Buscar cliente")
        Me.btnBuscarCliente_.Values.Text = ""
        '
        'rlpercli_1
        '
        Me.rlpercli_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rlpercli_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rlpercli_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rlpercli_1.CbBuscarEntidad = "Cliente"
        Me.rlpercli_1.CbBuscarPosicion = 1
        Me.rlpercli_1.CbDecimals = CType(2, Byte)
        Me.rlpercli_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.rlpercli_1.CbEsRequerido = False
        Me.rlpercli_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.rlpercli_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.rlpercli_1.CbUserValues = Nothing
        Me.rlpercli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.rlpercli_1.ForeColor = System.Drawing.Color.Red
        Me.rlpercli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.rlpercli_1.Location = New System.Drawing.Point(82, 42)
        Me.rlpercli_1.Name = "rlpercli_1"
        Me.rlpercli_1.ReadOnly = True
        Me.rlpercli_1.Size = New System.Drawing.Size(351, 20)
        Me.rlpercli_1.TabIndex = 10031
        Me.rlpercli_1.Tag = "3"
        '
        'txtrlpercli_1
        '
        Me.txtrlpercli_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpercli_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpercli_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpercli_1.CbBuscarEntidad = Nothing
        Me.txtrlpercli_1.CbBuscarPosicion = 0
        Me.txtrlpercli_1.CbDecimals = CType(2, Byte)
        Me.txtrlpercli_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpercli_1.CbEsRequerido = False
        Me.txtrlpercli_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtrlpercli_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpercli_1.CbUserValues = Nothing
        Me.txtrlpercli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpercli_1.ForeColor = System.Drawing.Color.Red
        Me.txtrlpercli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpercli_1.Location = New System.Drawing.Point(127, 42)
        Me.txtrlpercli_1.Name = "txtrlpercli_1"
        Me.txtrlpercli_1.ReadOnly = True
        Me.txtrlpercli_1.Size = New System.Drawing.Size(28, 20)
        Me.txtrlpercli_1.TabIndex = 10030
        Me.txtrlpercli_1.Tag = "1"
        '
        'txtrlpercli_0
        '
        Me.txtrlpercli_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpercli_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpercli_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpercli_0.CbBuscarEntidad = Nothing
        Me.txtrlpercli_0.CbBuscarPosicion = 0
        Me.txtrlpercli_0.CbDecimals = CType(2, Byte)
        Me.txtrlpercli_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpercli_0.CbEsRequerido = False
        Me.txtrlpercli_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtrlpercli_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpercli_0.CbUserValues = Nothing
        Me.txtrlpercli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpercli_0.ForeColor = System.Drawing.Color.Red
        Me.txtrlpercli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpercli_0.Location = New System.Drawing.Point(91, 42)
        Me.txtrlpercli_0.Name = "txtrlpercli_0"
        Me.txtrlpercli_0.ReadOnly = True
        Me.txtrlpercli_0.Size = New System.Drawing.Size(30, 20)
        Me.txtrlpercli_0.TabIndex = 10029
        Me.txtrlpercli_0.Tag = "0"
        '
        'rlpercli_2
        '
        Me.rlpercli_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rlpercli_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.rlpercli_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rlpercli_2.CbBuscarEntidad = "Cliente"
        Me.rlpercli_2.CbBuscarPosicion = 2
        Me.rlpercli_2.CbDecimals = CType(2, Byte)
        Me.rlpercli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.rlpercli_2.CbEsRequerido = False
        Me.rlpercli_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.rlpercli_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.rlpercli_2.CbUserValues = Nothing
        Me.rlpercli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.rlpercli_2.ForeColor = System.Drawing.Color.Red
        Me.rlpercli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.rlpercli_2.Location = New System.Drawing.Point(225, 42)
        Me.rlpercli_2.Name = "rlpercli_2"
        Me.rlpercli_2.ReadOnly = True
        Me.rlpercli_2.Size = New System.Drawing.Size(75, 20)
        Me.rlpercli_2.TabIndex = 10021
        Me.rlpercli_2.Tag = "4"
        '
        'txtrlpercli_2
        '
        Me.txtrlpercli_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpercli_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlpercli_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlpercli_2.CbBuscarEntidad = "Cliente"
        Me.txtrlpercli_2.CbBuscarPosicion = 0
        Me.txtrlpercli_2.CbDecimals = CType(2, Byte)
        Me.txtrlpercli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlpercli_2.CbEsRequerido = False
        Me.txtrlpercli_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtrlpercli_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlpercli_2.CbUserValues = Nothing
        Me.txtrlpercli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlpercli_2.ForeColor = System.Drawing.Color.Red
        Me.txtrlpercli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlpercli_2.Location = New System.Drawing.Point(161, 42)
        Me.txtrlpercli_2.Name = "txtrlpercli_2"
        Me.txtrlpercli_2.ReadOnly = True
        Me.txtrlpercli_2.Size = New System.Drawing.Size(32, 20)
        Me.txtrlpercli_2.TabIndex = 10020
        Me.txtrlpercli_2.Tag = "2"
        '
        'UiTabPage13
        '
        Me.UiTabPage13.Controls.Add(Me.cmbpercriteriorelacionado_3)
        Me.UiTabPage13.Controls.Add(Me.txtpercriteriorelacionado_0)
        Me.UiTabPage13.Controls.Add(Me.txtpercriteriorelacionado_1)
        Me.UiTabPage13.Controls.Add(Me.LabelEx61)
        Me.UiTabPage13.Controls.Add(Me.LabelEx62)
        Me.UiTabPage13.Controls.Add(Me.LabelEx63)
        Me.UiTabPage13.Controls.Add(Me.txtpercriteriorelacionado_5)
        Me.UiTabPage13.Controls.Add(Me.txtpercriteriorelacionado_4)
        Me.UiTabPage13.Controls.Add(Me.LabelEx64)
        Me.UiTabPage13.Controls.Add(Me.txtpercriteriorelacionado_2)
        Me.UiTabPage13.Key = "percriteriorelacionado"
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage13.TabIndex = 18
        Me.UiTabPage13.Tag = "350"
        Me.UiTabPage13.Text = "Criterio Relacionado"
        '
        'cmbpercriteriorelacionado_3
        '
        Me.cmbpercriteriorelacionado_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpercriteriorelacionado_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpercriteriorelacionado_3.BackColor = System.Drawing.Color.White
        Me.cmbpercriteriorelacionado_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbpercriteriorelacionado_3.CbBuscarEntidad = "tipcriterio"
        Me.cmbpercriteriorelacionado_3.CbBuscarPosicion = 0
        Me.cmbpercriteriorelacionado_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Solo_Texto
        Me.cmbpercriteriorelacionado_3.ContextMenuStrip = Me.CMCombo
        Me.cmbpercriteriorelacionado_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpercriteriorelacionado_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpercriteriorelacionado_3.ForeColor = System.Drawing.Color.Black
        Me.cmbpercriteriorelacionado_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpercriteriorelacionado_3.FormattingEnabled = True
        Me.cmbpercriteriorelacionado_3.Location = New System.Drawing.Point(57, 30)
        Me.cmbpercriteriorelacionado_3.Name = "cmbpercriteriorelacionado_3"
        Me.cmbpercriteriorelacionado_3.Size = New System.Drawing.Size(153, 21)
        Me.cmbpercriteriorelacionado_3.TabIndex = 0
        Me.cmbpercriteriorelacionado_3.Tag = "3"
        '
        'txtpercriteriorelacionado_0
        '
        Me.txtpercriteriorelacionado_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercriteriorelacionado_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtpercriteriorelacionado_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpercriteriorelacionado_0.CbBuscarEntidad = Nothing
        Me.txtpercriteriorelacionado_0.CbBuscarPosicion = 0
        Me.txtpercriteriorelacionado_0.CbDecimals = CType(2, Byte)
        Me.txtpercriteriorelacionado_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtpercriteriorelacionado_0.CbEsRequerido = False
        Me.txtpercriteriorelacionado_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtpercriteriorelacionado_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtpercriteriorelacionado_0.CbUserValues = Nothing
        Me.txtpercriteriorelacionado_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpercriteriorelacionado_0.ForeColor = System.Drawing.Color.Red
        Me.txtpercriteriorelacionado_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpercriteriorelacionado_0.Location = New System.Drawing.Point(60, 31)
        Me.txtpercriteriorelacionado_0.Name = "txtpercriteriorelacionado_0"
    End Sub
End Class

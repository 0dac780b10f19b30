Partial Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Personal_F_General))
        '
        'LabelEx35
        '
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(424, 13)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(62, 13)
        Me.LabelEx35.TabIndex = 10168
        Me.LabelEx35.Text = "Fecha Fin "
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx37.Location = New System.Drawing.Point(6, 14)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx37.TabIndex = 10168
        Me.LabelEx37.Text = "Empresa"
        '
        'txtperexperienciaprofesional_0
        '
        Me.txtperexperienciaprofesional_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperexperienciaprofesional_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperexperienciaprofesional_0.CbBuscarEntidad = Nothing
        Me.txtperexperienciaprofesional_0.CbBuscarPosicion = 0
        Me.txtperexperienciaprofesional_0.CbDecimals = CType(2, Byte)
        Me.txtperexperienciaprofesional_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperexperienciaprofesional_0.CbEsRequerido = False
        Me.txtperexperienciaprofesional_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperexperienciaprofesional_0.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtperexperienciaprofesional_0.CbUserValues = Nothing
        Me.txtperexperienciaprofesional_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperexperienciaprofesional_0.ForeColor = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperexperienciaprofesional_0.Location = New System.Drawing.Point(232, 175)
        Me.txtperexperienciaprofesional_0.Name = "txtperexperienciaprofesional_0"
        Me.txtperexperienciaprofesional_0.ReadOnly = True
        Me.txtperexperienciaprofesional_0.Size = New System.Drawing.Size(35, 20)
        Me.txtperexperienciaprofesional_0.TabIndex = 10168
        Me.txtperexperienciaprofesional_0.Tag = "0"
        '
        'LabelEx38
        '
        Me.LabelEx38.AutoSize = True
        Me.LabelEx38.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx38.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx38.Location = New System.Drawing.Point(5, 59)
        Me.LabelEx38.Name = "LabelEx38"
        Me.LabelEx38.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx38.TabIndex = 10168
        Me.LabelEx38.Text = "Observaciones "
        '
        'UiTabPage8
        '
        Me.UiTabPage8.Controls.Add(Me.LabelEx75)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_9)
        Me.UiTabPage8.Controls.Add(Me.chkperformacion_8)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_2)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_3)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_7)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_1)
        Me.UiTabPage8.Controls.Add(Me.LabelEx33)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_4)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_6)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_5)
        Me.UiTabPage8.Controls.Add(Me.LabelEx39)
        Me.UiTabPage8.Controls.Add(Me.LabelEx40)
        Me.UiTabPage8.Controls.Add(Me.LabelEx41)
        Me.UiTabPage8.Controls.Add(Me.LabelEx42)
        Me.UiTabPage8.Controls.Add(Me.txtperformacion_0)
        Me.UiTabPage8.Controls.Add(Me.LabelEx43)
        Me.UiTabPage8.Key = "performacion"
        Me.UiTabPage8.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage8.Name = "UiTabPage8"
        Me.UiTabPage8.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage8.TabIndex = 13
        Me.UiTabPage8.Tag = "200"
        Me.UiTabPage8.Text = "Formación"
        '
        'LabelEx75
        '
        Me.LabelEx75.AutoSize = True
        Me.LabelEx75.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx75.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx75.Location = New System.Drawing.Point(12, 282)
        Me.LabelEx75.Name = "LabelEx75"
        Me.LabelEx75.Size = New System.Drawing.Size(39, 13)
        Me.LabelEx75.TabIndex = 153
        Me.LabelEx75.Text = "Lugar"
        '
        'txtperformacion_9
        '
        Me.txtperformacion_9.BackColor = System.Drawing.Color.White
        Me.txtperformacion_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperformacion_9.CbBuscarEntidad = Nothing
        Me.txtperformacion_9.CbBuscarPosicion = 0
        Me.txtperformacion_9.CbDecimals = CType(2, Byte)
        Me.txtperformacion_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperformacion_9.CbEsRequerido = False
        Me.txtperformacion_9.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperformacion_9.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtperformacion_9.CbUserValues = Nothing
        Me.txtperformacion_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_9.ForeColor = System.Drawing.Color.Black
        Me.txtperformacion_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_9.Location = New System.Drawing.Point(14, 297)
        Me.txtperformacion_9.Name = "txtperformacion_9"
        Me.txtperformacion_9.Size = New System.Drawing.Size(618, 20)
        Me.txtperformacion_9.TabIndex = 7
        Me.txtperformacion_9.Tag = "9"
        '
        'chkperformacion_8
        '
        Me.chkperformacion_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkperformacion_8.Location = New System.Drawing.Point(543, 44)
        Me.chkperformacion_8.Name = "chkperformacion_8"
        Me.chkperformacion_8.Size = New System.Drawing.Size(89, 23)
        Me.chkperformacion_8.TabIndex = 4
        Me.chkperformacion_8.Tag = "8"
        Me.chkperformacion_8.Text = "Previa"
        Me.chkperformacion_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtperformacion_2
        '
        Me.txtperformacion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtperformacion_2.Location = New System.Drawing.Point(92, 8)
        Me.txtperformacion_2.Name = "txtperformacion_2"
        Me.txtperformacion_2.Size = New System.Drawing.Size(94, 20)
        Me.txtperformacion_2.TabIndex = 0
        Me.txtperformacion_2.Tag = "2"
        '
        'txtperformacion_3
        '
        Me.txtperformacion_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_3.Checked = False
        Me.txtperformacion_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtperformacion_3.Location = New System.Drawing.Point(257, 7)
        Me.txtperformacion_3.Name = "txtperformacion_3"
        Me.txtperformacion_3.ShowCheckBox = True
        Me.txtperformacion_3.Size = New System.Drawing.Size(107, 20)
        Me.txtperformacion_3.TabIndex = 1
        Me.txtperformacion_3.Tag = "3"
        '
        'txtperformacion_7
        '
        Me.txtperformacion_7.BackColor = System.Drawing.Color.White
        Me.txtperformacion_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperformacion_7.CbBuscarEntidad = Nothing
        Me.txtperformacion_7.CbBuscarPosicion = 0
        Me.txtperformacion_7.CbDecimals = CType(2, Byte)
        Me.txtperformacion_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperformacion_7.CbEsRequerido = False
        Me.txtperformacion_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperformacion_7.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtperformacion_7.CbUserValues = Nothing
        Me.txtperformacion_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_7.ForeColor = System.Drawing.Color.Black
        Me.txtperformacion_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_7.Location = New System.Drawing.Point(88, 47)
        Me.txtperformacion_7.Name = "txtperformacion_7"
        Me.txtperformacion_7.Size = New System.Drawing.Size(449, 20)
        Me.txtperformacion_7.TabIndex = 3
        Me.txtperformacion_7.Tag = "7"
        '
        'txtperformacion_1
        '
        Me.txtperformacion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperformacion_1.CbBuscarEntidad = Nothing
        Me.txtperformacion_1.CbBuscarPosicion = 0
        Me.txtperformacion_1.CbDecimals = CType(2, Byte)
        Me.txtperformacion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperformacion_1.CbEsRequerido = False
        Me.txtperformacion_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperformacion_1.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtperformacion_1.CbUserValues = Nothing
        Me.txtperformacion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_1.ForeColor = System.Drawing.Color.Red
        Me.txtperformacion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_1.Location = New System.Drawing.Point(105, 8)
        Me.txtperformacion_1.Name = "txtperformacion_1"
        Me.txtperformacion_1.ReadOnly = True
        Me.txtperformacion_1.Size = New System.Drawing.Size(10, 20)
        Me.txtperformacion_1.TabIndex = 151
        Me.txtperformacion_1.Tag = "1"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(12, 30)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx33.TabIndex = 149
        Me.LabelEx33.Text = "Nº Horas"
        '
        'txtperformacion_4
        '
        Me.txtperformacion_4.BackColor = System.Drawing.Color.White
        Me.txtperformacion_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperformacion_4.CbBuscarEntidad = Nothing
        Me.txtperformacion_4.CbBuscarPosicion = 0
        Me.txtperformacion_4.CbDecimals = CType(2, Byte)
        Me.txtperformacion_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperformacion_4.CbEsRequerido = False
        Me.txtperformacion_4.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtperformacion_4.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtperformacion_4.CbUserValues = Nothing
        Me.txtperformacion_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_4.ForeColor = System.Drawing.Color.Black
        Me.txtperformacion_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_4.Location = New System.Drawing.Point(14, 47)
        Me.txtperformacion_4.Name = "txtperformacion_4"
        Me.txtperformacion_4.Size = New System.Drawing.Size(70, 20)
        Me.txtperformacion_4.TabIndex = 2
        Me.txtperformacion_4.Tag = "4"
        Me.txtperformacion_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtperformacion_6
        '
        Me.txtperformacion_6.BackColor = System.Drawing.Color.White
        Me.txtperformacion_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperformacion_6.CbBuscarEntidad = Nothing
        Me.txtperformacion_6.CbBuscarPosicion = 0
        Me.txtperformacion_6.CbDecimals = CType(2, Byte)
        Me.txtperformacion_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperformacion_6.CbEsRequerido = False
        Me.txtperformacion_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperformacion_6.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtperformacion_6.CbUserValues = Nothing
        Me.txtperformacion_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_6.ForeColor = System.Drawing.Color.Black
        Me.txtperformacion_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_6.Location = New System.Drawing.Point(14, 191)
        Me.txtperformacion_6.Multiline = True
        Me.txtperformacion_6.Name = "txtperformacion_6"
        Me.txtperformacion_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtperformacion_6.Size = New System.Drawing.Size(618, 88)
        Me.txtperformacion_6.TabIndex = 6
        Me.txtperformacion_6.Tag = "6"
        '
        'txtperformacion_5
        '
        Me.txtperformacion_5.BackColor = System.Drawing.Color.White
        Me.txtperformacion_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperformacion_5.CbBuscarEntidad = Nothing
        Me.txtperformacion_5.CbBuscarPosicion = 0
        Me.txtperformacion_5.CbDecimals = CType(2, Byte)
        Me.txtperformacion_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperformacion_5.CbEsRequerido = False
        Me.txtperformacion_5.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperformacion_5.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtperformacion_5.CbUserValues = Nothing
        Me.txtperformacion_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_5.ForeColor = System.Drawing.Color.Black
        Me.txtperformacion_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_5.Location = New System.Drawing.Point(14, 84)
        Me.txtperformacion_5.Multiline = True
        Me.txtperformacion_5.Name = "txtperformacion_5"
        Me.txtperformacion_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtperformacion_5.Size = New System.Drawing.Size(618, 88)
        Me.txtperformacion_5.TabIndex = 5
        Me.txtperformacion_5.Tag = "5"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx39.Location = New System.Drawing.Point(13, 12)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx39.TabIndex = 148
        Me.LabelEx39.Text = "Fecha Inicio :"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(192, 10)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx40.TabIndex = 147
        Me.LabelEx40.Text = "Fecha Fin :"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(86, 31)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(86, 13)
        Me.LabelEx41.TabIndex = 146
        Me.LabelEx41.Text = "Impartido Por"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(13, 69)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx42.TabIndex = 145
        Me.LabelEx42.Text = "Descripción"
        '
        'txtperformacion_0
        '
        Me.txtperformacion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperformacion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperformacion_0.CbBuscarEntidad = Nothing
        Me.txtperformacion_0.CbBuscarPosicion = 0
        Me.txtperformacion_0.CbDecimals = CType(2, Byte)
        Me.txtperformacion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperformacion_0.CbEsRequerido = False
        Me.txtperformacion_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperformacion_0.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtperformacion_0.CbUserValues = Nothing
        Me.txtperformacion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperformacion_0.ForeColor = System.Drawing.Color.Red
        Me.txtperformacion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperformacion_0.Location = New System.Drawing.Point(27, 93)
        Me.txtperformacion_0.Name = "txtperformacion_0"
        Me.txtperformacion_0.ReadOnly = True
        Me.txtperformacion_0.Size = New System.Drawing.Size(58, 20)
        Me.txtperformacion_0.TabIndex = 144
        Me.txtperformacion_0.Tag = "0"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(11, 175)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx43.TabIndex = 143
        Me.LabelEx43.Text = "Observaciones"
        '
        'UiTabPage9
        '
        Me.UiTabPage9.Controls.Add(Me.txtperincidencia_2)
        Me.UiTabPage9.Controls.Add(Me.cmbperincidencia_5)
        Me.UiTabPage9.Controls.Add(Me.cmbperincidencia_4)
        Me.UiTabPage9.Controls.Add(Me.txtperincidencia_3)
        Me.UiTabPage9.Controls.Add(Me.txtperincidencia_1)
        Me.UiTabPage9.Controls.Add(Me.LabelEx32)
        Me.UiTabPage9.Controls.Add(Me.LabelEx44)
        Me.UiTabPage9.Controls.Add(Me.LabelEx45)
        Me.UiTabPage9.Controls.Add(Me.txtperincidencia_0)
        Me.UiTabPage9.Controls.Add(Me.LabelEx48)
        Me.UiTabPage9.Key = "perincidencia"
        Me.UiTabPage9.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage9.Name = "UiTabPage9"
        Me.UiTabPage9.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage9.TabIndex = 14
        Me.UiTabPage9.Tag = "240"
        Me.UiTabPage9.Text = "Incidencias"
        '
        'txtperincidencia_2
        '
        Me.txtperincidencia_2.BackColor = System.Drawing.Color.White
        Me.txtperincidencia_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperincidencia_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperincidencia_2.CbBuscarEntidad = Nothing
        Me.txtperincidencia_2.CbBuscarPosicion = 0
        Me.txtperincidencia_2.CbDecimals = CType(2, Byte)
        Me.txtperincidencia_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperincidencia_2.CbEsRequerido = False
        Me.txtperincidencia_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperincidencia_2.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtperincidencia_2.CbUserValues = Nothing
        Me.txtperincidencia_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperincidencia_2.ForeColor = System.Drawing.Color.Black
        Me.txtperincidencia_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperincidencia_2.Location = New System.Drawing.Point(16, 70)
        Me.txtperincidencia_2.Multiline = True
        Me.txtperincidencia_2.Name = "txtperincidencia_2"
        Me.txtperincidencia_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtperincidencia_2.Size = New System.Drawing.Size(716, 178)
        Me.txtperincidencia_2.TabIndex = 3
        Me.txtperincidencia_2.Tag = "2"
        '
        'cmbperincidencia_5
        '
        Me.cmbperincidencia_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperincidencia_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperincidencia_5.BackColor = System.Drawing.Color.White
        Me.cmbperincidencia_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperincidencia_5.CbBuscarEntidad = "tipestado"
        Me.cmbperincidencia_5.CbBuscarPosicion = 0
        Me.cmbperincidencia_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfabetico
        Me.cmbperincidencia_5.ContextMenuStrip = Me.CMCombo
        Me.cmbperincidencia_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperincidencia_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperincidencia_5.ForeColor = System.Drawing.Color.Black
        Me.cmbperincidencia_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperincidencia_5.FormattingEnabled = True
        Me.cmbperincidencia_5.Location = New System.Drawing.Point(346, 25)
        Me.cmbperincidencia_5.Name = "cmbperincidencia_5"
        Me.cmbperincidencia_5.Size = New System.Drawing.Size(226, 21)
        Me.cmbperincidencia_5.TabIndex = 2
        Me.cmbperincidencia_5.Tag = "5"
        '
        'cmbperincidencia_4
        '
        Me.cmbperincidencia_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperincidencia_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperincidencia_4.BackColor = System.Drawing.Color.White
        Me.cmbperincidencia_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperincidencia_4.CbBuscarEntidad = "tipincidencia"
        Me.cmbperincidencia_4.CbBuscarPosicion = 0
        Me.cmbperincidencia_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfabetico
        Me.cmbperincidencia_4.ContextMenuStrip = Me.CMCombo
        Me.cmbperincidencia_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperincidencia_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperincidencia_4.ForeColor = System.Drawing.Color.Black
        Me.cmbperincidencia_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperincidencia_4.FormattingEnabled = True
        Me.cmbperincidencia_4.Location = New System.Drawing.Point(114, 25)
        Me.cmbperincidencia_4.Name = "cmbperincidencia_4"
        Me.cmbperincidencia_4.Size = New System.Drawing.Size(226, 21)
        Me.cmbperincidencia_4.TabIndex = 1
        Me.cmbperincidencia_4.Tag = "4"
        '
        'txtperincidencia_3
        '
        Me.txtperincidencia_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperincidencia_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperincidencia_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperincidencia_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtperincidencia_3.Location = New System.Drawing.Point(16, 26)
        Me.txtperincidencia_3.Name = "txtperincidencia_3"
        Me.txtperincidencia_3.Size = New System.Drawing.Size(92, 20)
        Me.txtperincidencia_3.TabIndex = 0
        Me.txtperincidencia_3.Tag = "3"
        '
        'txtperincidencia_1
        '
        Me.txtperincidencia_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperincidencia_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperincidencia_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperincidencia_1.CbBuscarEntidad = Nothing
        Me.txtperincidencia_1.CbBuscarPosicion = 0
        Me.txtperincidencia_1.CbDecimals = CType(2, Byte)
        Me.txtperincidencia_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperincidencia_1.CbEsRequerido = False
        Me.txtperincidencia_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperincidencia_1.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtperincidencia_1.CbUserValues = Nothing
        Me.txtperincidencia_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperincidencia_1.ForeColor = System.Drawing.Color.Red
        Me.txtperincidencia_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperincidencia_1.Location = New System.Drawing.Point(503, 91)
        Me.txtperincidencia_1.Name = "txtperincidencia_1"
        Me.txtperincidencia_1.ReadOnly = True
        Me.txtperincidencia_1.Size = New System.Drawing.Size(47, 20)
        Me.txtperincidencia_1.TabIndex = 148
        Me.txtperincidencia_1.Tag = "1"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(343, 9)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(45, 13)
        Me.LabelEx32.TabIndex = 147
        Me.LabelEx32.Text = "Estado"
        '
        'LabelEx44
        '
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(111, 9)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(65, 13)
        Me.LabelEx44.TabIndex = 146
        Me.LabelEx44.Text = "Incidencia"
        '
        'LabelEx45
        '
        Me.LabelEx45.AutoSize = True
        Me.LabelEx45.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx45.Location = New System.Drawing.Point(13, 10)
        Me.LabelEx45.Name = "LabelEx45"
        Me.LabelEx45.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx45.TabIndex = 145
        Me.LabelEx45.Text = "Fecha "
        '
        'txtperincidencia_0
        '
        Me.txtperincidencia_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperincidencia_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperincidencia_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperincidencia_0.CbBuscarEntidad = Nothing
        Me.txtperincidencia_0.CbBuscarPosicion = 0
        Me.txtperincidencia_0.CbDecimals = CType(2, Byte)
        Me.txtperincidencia_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperincidencia_0.CbEsRequerido = False
        Me.txtperincidencia_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperincidencia_0.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtperincidencia_0.CbUserValues = Nothing
        Me.txtperincidencia_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperincidencia_0.ForeColor = System.Drawing.Color.Red
        Me.txtperincidencia_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperincidencia_0.Location = New System.Drawing.Point(53, 91)
        Me.txtperincidencia_0.Name = "txtperincidencia_0"
        Me.txtperincidencia_0.ReadOnly = True
        Me.txtperincidencia_0.Size = New System.Drawing.Size(32, 20)
        Me.txtperincidencia_0.TabIndex = 142
        Me.txtperincidencia_0.Tag = "0"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(13, 54)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx48.TabIndex = 141
        Me.LabelEx48.Text = "Descripción"
        '
        'UiTabPage10
        '
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_6)
        Me.UiTabPage10.Controls.Add(Me.cmbperperfil_3)
        Me.UiTabPage10.Controls.Add(Me.puesto_2)
        Me.UiTabPage10.Controls.Add(Me.KryptonButton1)
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_2)
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_4)
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_5)
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_1)
        Me.UiTabPage10.Controls.Add(Me.LabelEx46)
        Me.UiTabPage10.Controls.Add(Me.LabelEx47)
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_7)
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_8)
        Me.UiTabPage10.Controls.Add(Me.LabelEx49)
        Me.UiTabPage10.Controls.Add(Me.LabelEx50)
        Me.UiTabPage10.Controls.Add(Me.LabelEx51)
        Me.UiTabPage10.Controls.Add(Me.LabelEx52)
        Me.UiTabPage10.Controls.Add(Me.txtperperfil_0)
        Me.UiTabPage10.Controls.Add(Me.LabelEx53)
        Me.UiTabPage10.Key = "perperfil"
        Me.UiTabPage10.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage10.Name = "UiTabPage10"
        Me.UiTabPage10.Size = New System.Drawing.Size(970, 466)
        Me.UiTabPage10.TabIndex = 3
        Me.UiTabPage10.Tag = "260"
        Me.UiTabPage10.Text = "Puestos Trabajo"
        '
        'txtperperfil_6
        '
        Me.txtperperfil_6.BackColor = System.Drawing.Color.White
        Me.txtperperfil_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperperfil_6.CbBuscarEntidad = Nothing
        Me.txtperperfil_6.CbBuscarPosicion = 0
        Me.txtperperfil_6.CbDecimals = CType(2, Byte)
        Me.txtperperfil_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperperfil_6.CbEsRequerido = False
        Me.txtperperfil_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperperfil_6.CbTipoTexto = CLPTextBox.TipTexto.Alfabetico
        Me.txtperperfil_6.CbUserValues = Nothing
        Me.txtperperfil_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_6.ForeColor = System.Drawing.Color.Black
        Me.txtperperfil_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_6.Location = New System.Drawing.Point(27, 89)
        Me.txtperperfil_6.Multiline = True
        Me.txtperperfil_6.Name = "txtperperfil_6"
        Me.txtperperfil_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtperperfil_6.Size = New System.Drawing.Size(714, 156)
        Me.txtperperfil_6.TabIndex = 6
        Me.txtperperfil_6.Tag = "6"
        '
        'cmbperperfil_3
        '
        Me.cmbperperfil_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbperperfil_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbperperfil_3.BackColor = System.Drawing.Color.White
        Me.cmbperperfil_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbperperfil_3.CbBuscarEntidad = "tipnivelcompetencia"
        Me.cmbperperfil_3.CbBuscarPosicion = 0
        Me.cmbperperfil_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfabetico
        Me.cmbperperfil_3.ContextMenuStrip = Me.CMCombo
        Me.cmbperperfil_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbperperfil_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbperperfil_3.ForeColor = System.Drawing.Color.Black
        Me.cmbperperfil_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbperperfil_3.FormattingEnabled = True
        Me.cmbperperfil_3.Location = New System.Drawing.Point(524, 11)
        Me.cmbperperfil_3.Name = "cmbperperfil_3"
        Me.cmbperperfil_3.Size = New System.Drawing.Size(217, 21)
        Me.cmbperperfil_3.TabIndex = 2
        Me.cmbperperfil_3.Tag = "3"
        '
        'puesto_2
        '
        Me.puesto_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.puesto_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.puesto_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.puesto_2.CbBuscarEntidad = "Puesto"
        Me.puesto_2.CbBuscarPosicion = 1
        Me.puesto_2.CbDecimals = CType(2, Byte)
        Me.puesto_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.puesto_2.CbEsRequerido = False
        Me.puesto_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.puesto_2.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.puesto_2.CbUserValues = Nothing
        Me.puesto_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.puesto_2.ForeColor = System.Drawing.Color.Red
        Me.puesto_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.puesto_2.Location = New System.Drawing.Point(52, 50)
        Me.puesto_2.Name = "puesto_2"
        Me.puesto_2.ReadOnly = True
        Me.puesto_2.Size = New System.Drawing.Size(145, 20)
        Me.puesto_2.TabIndex = 10166
        Me.puesto_2.Tag = "9"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(24, 49)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton1.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.TabIndex = 3
        Me.KryptonButton1.Tag = "Puesto"
        Me.ToolTip1.SetToolTip(Me.KryptonButton1, "Buscar Puesto")
        Me.KryptonButton1.Values.Text = ""
        '
        'txtperperfil_2
        '
        Me.txtperperfil_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtperperfil_2.CbBuscarEntidad = "Puesto"
        Me.txtperperfil_2.CbBuscarPosicion = 0
        Me.txtperperfil_2.CbDecimals = CType(2, Byte)
        Me.txtperperfil_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtperperfil_2.CbEsRequerido = False
        Me.txtperperfil_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtperperfil_2.CbTipoTexto = CLPTextBox.TipTexto.Numeros
        Me.txtperperfil_2.CbUserValues = Nothing
        Me.txtperperfil_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_2.ForeColor = System.Drawing.Color.Red
        Me.txtperperfil_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_2.Location = New System.Drawing.Point(52, 50)
        Me.txtperperfil_2.Name = "txtperperfil_2"
        Me.txtperperfil_2.ReadOnly = True
        Me.txtperperfil_2.Size = New System.Drawing.Size(34, 20)
        Me.txtperperfil_2.TabIndex = 3
        Me.txtperperfil_2.Tag = "2"
        '
        'txtperperfil_4
        '
        Me.txtperperfil_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtperperfil_4.Location = New System.Drawing.Point(102, 12)
        Me.txtperperfil_4.Name = "txtperperfil_4"
        Me.txtperperfil_4.Size = New System.Drawing.Size(96, 20)
        Me.txtperperfil_4.TabIndex = 0
        Me.txtperperfil_4.Tag = "4"
        '
        'txtperperfil_5
        '
        Me.txtperperfil_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtperperfil_5.Checked = False
        Me.txtperperfil_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtperperfil_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtperperfil_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtperperfil_5.Location = New System.Drawing.Point(278, 12)
        Me.txtperperfil_5.Name = "txtperperfil_5"
        Me.txtperperfil_5.ShowCheckBox = True
    End Sub

End Class

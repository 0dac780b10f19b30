Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        txtcliespecialidad_1.ForeColor = System.Drawing.Color.Red
        txtcliespecialidad_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliespecialidad_1.Location = New System.Drawing.Point(134, 68)
        Me.txtcliespecialidad_1.Name = "txtcliespecialidad_1"
        Me.txtcliespecialidad_1.ReadOnly = True
        Me.txtcliespecialidad_1.Size = New System.Drawing.Size(20, 20)
        Me.txtcliespecialidad_1.TabIndex = 121212
        Me.txtcliespecialidad_1.Tag = "1"
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(624, 51)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx58.TabIndex = 101
        Me.LabelEx58.Text = "Tipo"
        Me.LabelEx58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(9, 35)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx57.TabIndex = 101
        Me.LabelEx57.Text = "Especialidad"
        Me.LabelEx57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelEx56.AutoSize = True
        Me.LabelEx56.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx56.Location = New System.Drawing.Point(14, 52)
        Me.LabelEx56.Name = "LabelEx56"
        Me.LabelEx56.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx56.TabIndex = 101
        Me.LabelEx56.Text = "Nombre"
        Me.LabelEx56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtcliespecialidad_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliespecialidad_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliespecialidad_0.CbBuscarEntidad = Nothing
        Me.txtcliespecialidad_0.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Izquierda
        Me.txtcliespecialidad_0.CbDecimals = CType(2, Byte)
        Me.txtcliespecialidad_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliespecialidad_0.CbEsRequerido = False
        Me.txtcliespecialidad_0.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtcliespecialidad_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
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
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 486)
        Me.ShapeContainer2.TabIndex = 121215
        Me.ShapeContainer2.TabStop = False
        Me.RectangleShape2.Location = New System.Drawing.Point(5, 41)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(814, 53)
        Me.UiTabPage20.Controls.Add(Me.KryptonButton4)
        Me.UiTabPage20.Controls.Add(Me.idioma_3)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_5)
        Me.UiTabPage20.Controls.Add(Me.LabelEx67)
        Me.UiTabPage20.Controls.Add(Me.KryptonButton3)
        Me.UiTabPage20.Controls.Add(Me.idioma_2)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_4)
        Me.UiTabPage20.Controls.Add(Me.LabelEx60)
        Me.UiTabPage20.Controls.Add(Me.KryptonButton2)
        Me.UiTabPage20.Controls.Add(Me.idioma_1)
        Me.UiTabPage20.Controls.Add(Me.txtcliidioma_3)
        Me.UiTabPage20.Controls.Add(Me.LabelEx65)
        Me.UiTabPage20.Controls.Add(Me.KryptonButton1)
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
        Me.idioma_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_3.CbBuscarEntidad = "tipidioma"
        Me.idioma_3.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Derecha
        Me.idioma_3.CbDecimals = CType(2, Byte)
        Me.idioma_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_3.CbEsRequerido = False
        Me.idioma_3.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.idioma_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.idioma_3.CbUserValues = Nothing
        Me.idioma_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_3.ForeColor = System.Drawing.Color.Red
        Me.idioma_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_3.Location = New System.Drawing.Point(72, 39)
        Me.idioma_3.Name = "idioma_3"
        Me.idioma_3.ReadOnly = True
        Me.idioma_3.Size = New System.Drawing.Size(216, 20)
        Me.idioma_3.TabIndex = 10206
        Me.idioma_3.Tag = "9"
        Me.txtcliidioma_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_5.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_5.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Izquierda
        Me.txtcliidioma_5.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_5.CbEsRequerido = False
        Me.txtcliidioma_5.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtcliidioma_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliidioma_5.CbUserValues = Nothing
        Me.txtcliidioma_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_5.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_5.Location = New System.Drawing.Point(75, 39)
        Me.txtcliidioma_5.Name = "txtcliidioma_5"
        Me.txtcliidioma_5.ReadOnly = True
        Me.txtcliidioma_5.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_5.TabIndex = 10205
        Me.txtcliidioma_5.Tag = "5"
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(69, 24)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(121, 13)
        Me.LabelEx67.TabIndex = 10204
        Me.LabelEx67.Text = "Idioma Presupuesto"
        Me.idioma_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_2.CbBuscarEntidad = "tipidioma"
        Me.idioma_2.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Derecha
        Me.idioma_2.CbDecimals = CType(2, Byte)
        Me.idioma_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_2.CbEsRequerido = False
        Me.idioma_2.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.idioma_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.idioma_2.CbUserValues = Nothing
        Me.idioma_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_2.ForeColor = System.Drawing.Color.Red
        Me.idioma_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_2.Location = New System.Drawing.Point(337, 97)
        Me.idioma_2.Name = "idioma_2"
        Me.idioma_2.ReadOnly = True
        Me.idioma_2.Size = New System.Drawing.Size(216, 20)
        Me.idioma_2.TabIndex = 10202
        Me.idioma_2.Tag = "8"
        Me.txtcliidioma_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_4.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_4.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Izquierda
        Me.txtcliidioma_4.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_4.CbEsRequerido = False
        Me.txtcliidioma_4.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtcliidioma_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliidioma_4.CbUserValues = Nothing
        Me.txtcliidioma_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_4.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_4.Location = New System.Drawing.Point(345, 97)
        Me.txtcliidioma_4.Name = "txtcliidioma_4"
        Me.txtcliidioma_4.ReadOnly = True
        Me.txtcliidioma_4.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_4.TabIndex = 10201
        Me.txtcliidioma_4.Tag = "4"
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(339, 82)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx60.TabIndex = 10200
        Me.LabelEx60.Text = "Idioma Factura"
        Me.idioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_1.CbBuscarEntidad = "tipidioma"
        Me.idioma_1.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Derecha
        Me.idioma_1.CbDecimals = CType(2, Byte)
        Me.idioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_1.CbEsRequerido = False
        Me.idioma_1.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.idioma_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.idioma_1.CbUserValues = Nothing
        Me.idioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_1.ForeColor = System.Drawing.Color.Red
        Me.idioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_1.Location = New System.Drawing.Point(337, 40)
        Me.idioma_1.Name = "idioma_1"
        Me.idioma_1.ReadOnly = True
        Me.idioma_1.Size = New System.Drawing.Size(216, 20)
        Me.idioma_1.TabIndex = 10198
        Me.idioma_1.Tag = "7"
        Me.txtcliidioma_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_3.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_3.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Izquierda
        Me.txtcliidioma_3.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_3.CbEsRequerido = False
        Me.txtcliidioma_3.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtcliidioma_3.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliidioma_3.CbUserValues = Nothing
        Me.txtcliidioma_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_3.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_3.Location = New System.Drawing.Point(345, 40)
        Me.txtcliidioma_3.Name = "txtcliidioma_3"
        Me.txtcliidioma_3.ReadOnly = True
        Me.txtcliidioma_3.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_3.TabIndex = 10197
        Me.txtcliidioma_3.Tag = "3"
        Me.LabelEx65.AutoSize = True
        Me.LabelEx65.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx65.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx65.Location = New System.Drawing.Point(339, 25)
        Me.LabelEx65.Name = "LabelEx65"
        Me.LabelEx65.Size = New System.Drawing.Size(94, 13)
        Me.LabelEx65.TabIndex = 10196
        Me.LabelEx65.Text = "Idioma Albaran"
        Me.idioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.idioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.idioma_0.CbBuscarEntidad = "tipidioma"
        Me.idioma_0.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Derecha
        Me.idioma_0.CbDecimals = CType(2, Byte)
        Me.idioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.idioma_0.CbEsRequerido = False
        Me.idioma_0.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.idioma_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.idioma_0.CbUserValues = Nothing
        Me.idioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.idioma_0.ForeColor = System.Drawing.Color.Red
        Me.idioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.idioma_0.Location = New System.Drawing.Point(72, 97)
        Me.idioma_0.Name = "idioma_0"
        Me.idioma_0.ReadOnly = True
        Me.idioma_0.Size = New System.Drawing.Size(216, 20)
        Me.idioma_0.TabIndex = 10194
        Me.idioma_0.Tag = "6"
        Me.txtcliidioma_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_2.CbBuscarEntidad = "tipidioma"
        Me.txtcliidioma_2.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Izquierda
        Me.txtcliidioma_2.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_2.CbEsRequerido = False
        Me.txtcliidioma_2.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtcliidioma_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliidioma_2.CbUserValues = Nothing
        Me.txtcliidioma_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_2.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_2.Location = New System.Drawing.Point(84, 97)
        Me.txtcliidioma_2.Name = "txtcliidioma_2"
        Me.txtcliidioma_2.ReadOnly = True
        Me.txtcliidioma_2.Size = New System.Drawing.Size(100, 20)
        Me.txtcliidioma_2.TabIndex = 10193
        Me.txtcliidioma_2.Tag = "2"
        Me.txtcliidioma_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_1.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtcliidioma_1.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Izquierda
        Me.txtcliidioma_1.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_1.CbEsRequerido = False
        Me.txtcliidioma_1.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtcliidioma_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliidioma_1.CbUserValues = Nothing
        Me.txtcliidioma_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_1.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_1.Location = New System.Drawing.Point(145, 97)
        Me.txtcliidioma_1.Name = "txtcliidioma_1"
        Me.txtcliidioma_1.ReadOnly = True
        Me.txtcliidioma_1.Size = New System.Drawing.Size(31, 20)
        Me.txtcliidioma_1.TabIndex = 10192
        Me.txtcliidioma_1.Tag = "1"
        Me.txtcliidioma_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliidioma_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliidioma_0.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtcliidioma_0.CbBuscarPosicion = CLPTextBox.PosicionBuscador.Izquierda
        Me.txtcliidioma_0.CbDecimals = CType(2, Byte)
        Me.txtcliidioma_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliidioma_0.CbEsRequerido = False
        Me.txtcliidioma_0.CbFormat = CLPTextBox.tbFormats.Sin_Formato
        Me.txtcliidioma_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliidioma_0.CbUserValues = Nothing
        Me.txtcliidioma_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliidioma_0.ForeColor = System.Drawing.Color.Red
        Me.txtcliidioma_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliidioma_0.Location = New System.Drawing.Point(98, 97)
        Me.txtcliidioma_0.Name = "txtcliidioma_0"
        Me.txtcliidioma_0.ReadOnly = True
        Me.txtcliidioma_0.Size = New System.Drawing.Size(31, 20)
        Me.txtcliidioma_0.TabIndex = 10191
        Me.txtcliidioma_0.Tag = "0"
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx66.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx66.Location = New System.Drawing.Point(81, 81)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx66.TabIndex = 10190
        Me.LabelEx66.Text = "Idioma Pedido"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.idTablaRel = My.Resources.Resources.cadena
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
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.UiTabPage5.ResumeLayout(False)
        Me.UiTabPage5.PerformLayout()
        Me.UiTabPage6.ResumeLayout(False)
        Me.UiTabPage6.PerformLayout()
        CType(Me.BtnBuscarPryGestion_CliProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage11.ResumeLayout(False)
        Me.UiTabPage11.PerformLayout()
        CType(Me.BtnBuscarPersonal_CliPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage12.ResumeLayout(False)
        Me.UiTabPage12.PerformLayout()
        CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCntFacturable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage13.ResumeLayout(False)
        Me.UiTabPage13.PerformLayout()
        Me.UiTabPage14.ResumeLayout(False)
        Me.UiTabPage14.PerformLayout()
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

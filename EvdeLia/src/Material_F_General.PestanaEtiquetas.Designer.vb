Partial Class Material_F_General
   Inherits PREFormFicha.FormFicha

   'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
   'Se puede modificar usando el Diseñador de Windows Forms.  
   'No lo modifique con el editor de código.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart9()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
      Me.BtnGenerarCodeBar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
      Me.BtnGenerarCodeBar.StateTracking.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateTracking.Back.Image"), System.Drawing.Image)
      Me.BtnGenerarCodeBar.TabIndex = 1000032
      Me.BtnGenerarCodeBar.Values.Text = "Generar Codebar"
      Me.UiTabPage17.Controls.Add(Me.GroupBox2)
      Me.UiTabPage17.Controls.Add(Me.txtmatetiquetas_3)
      Me.UiTabPage17.Controls.Add(Me.LabelEx60)
      Me.UiTabPage17.Controls.Add(Me.LabelEx59)
      Me.UiTabPage17.Controls.Add(Me.txtmatetiquetas_2)
      Me.UiTabPage17.Controls.Add(Me.txtmatetiquetas_1)
      Me.UiTabPage17.Controls.Add(Me.txtmatetiquetas_0)
      Me.UiTabPage17.Controls.Add(Me.LabelEx58)
      Me.UiTabPage17.Controls.Add(Me.btnEt73)
      Me.UiTabPage17.Controls.Add(Me.btnEt72)
      Me.UiTabPage17.Controls.Add(Me.btnEt71)
      Me.UiTabPage17.Controls.Add(Me.btnEt63)
      Me.UiTabPage17.Controls.Add(Me.btnEt62)
      Me.UiTabPage17.Controls.Add(Me.btnEt61)
      Me.UiTabPage17.Controls.Add(Me.btnEt53)
      Me.UiTabPage17.Controls.Add(Me.btnEt52)
      Me.UiTabPage17.Controls.Add(Me.btnEt51)
      Me.UiTabPage17.Controls.Add(Me.btnEt43)
      Me.UiTabPage17.Controls.Add(Me.btnEt42)
      Me.UiTabPage17.Controls.Add(Me.btnEt41)
      Me.UiTabPage17.Controls.Add(Me.btnEt33)
      Me.UiTabPage17.Controls.Add(Me.btnEt32)
      Me.UiTabPage17.Controls.Add(Me.btnEt31)
      Me.UiTabPage17.Controls.Add(Me.btnEt23)
      Me.UiTabPage17.Controls.Add(Me.btnEt22)
      Me.UiTabPage17.Controls.Add(Me.btnEt21)
      Me.UiTabPage17.Controls.Add(Me.btnEt13)
      Me.UiTabPage17.Controls.Add(Me.btnEt12)
      Me.UiTabPage17.Controls.Add(Me.btnEt11)
      Me.UiTabPage17.Controls.Add(Me.ShapeContainer6)
      Me.UiTabPage17.Key = "matetiquetas"
      Me.UiTabPage17.Location = New System.Drawing.Point(1, 22)
      Me.UiTabPage17.Name = "UiTabPage17"
      Me.UiTabPage17.Size = New System.Drawing.Size(970, 366)
      Me.UiTabPage17.TabIndex = 22
      Me.UiTabPage17.Tag = "250"
      Me.UiTabPage17.Text = "Etiquetas"
      '
      'GroupBox2
      '
      Me.GroupBox2.Controls.Add(Me.BtnGenEti)
      Me.GroupBox2.Controls.Add(Me.TxtFinEti)
      Me.GroupBox2.Controls.Add(Me.TxtIniEti)
      Me.GroupBox2.Controls.Add(Me.RBFinEti)
      Me.GroupBox2.Controls.Add(Me.RadioButton1)
      Me.GroupBox2.Location = New System.Drawing.Point(207, 30)
      Me.GroupBox2.Name = "GroupBox2"
      Me.GroupBox2.Size = New System.Drawing.Size(128, 166)
      Me.GroupBox2.TabIndex = 10228
      Me.GroupBox2.TabStop = False
      Me.GroupBox2.Text = "Etiqueta"
      '
      'BtnGenEti
      '
      Me.BtnGenEti.Location = New System.Drawing.Point(0, 141)
      Me.BtnGenEti.Name = "BtnGenEti"
      Me.BtnGenEti.Size = New System.Drawing.Size(128, 25)
      Me.BtnGenEti.TabIndex = 10170
      Me.BtnGenEti.Values.Text = "Imprimir etiquetas"
      '
      'TxtFinEti
      '
      Me.TxtFinEti.BackColor = System.Drawing.Color.White
      Me.TxtFinEti.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.TxtFinEti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.TxtFinEti.CbBuscarEntidad = Nothing
      Me.TxtFinEti.CbBuscarPosicion = 0
      Me.TxtFinEti.CbDecimals = CType(2, Byte)
      Me.TxtFinEti.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.TxtFinEti.CbEsRequerido = False
      Me.TxtFinEti.CbFormat = CLPTextBox.tbFormats.Normal
      Me.TxtFinEti.CbTipoTexto = CLPTextBox.TipTexto.Numero
      Me.TxtFinEti.CbUserValues = Nothing
      Me.TxtFinEti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.TxtFinEti.ForeColor = System.Drawing.Color.Black
      Me.TxtFinEti.ForeColorDisabled = System.Drawing.Color.Red
      Me.TxtFinEti.Location = New System.Drawing.Point(27, 102)
      Me.TxtFinEti.Name = "TxtFinEti"
      Me.TxtFinEti.Size = New System.Drawing.Size(72, 20)
      Me.TxtFinEti.TabIndex = 3
      '
      'TxtIniEti
      '
      Me.TxtIniEti.BackColor = System.Drawing.Color.White
      Me.TxtIniEti.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.TxtIniEti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.TxtIniEti.CbBuscarEntidad = Nothing
      Me.TxtIniEti.CbBuscarPosicion = 0
      Me.TxtIniEti.CbDecimals = CType(2, Byte)
      Me.TxtIniEti.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.TxtIniEti.CbEsRequerido = False
      Me.TxtIniEti.CbFormat = CLPTextBox.tbFormats.Normal
      Me.TxtIniEti.CbTipoTexto = CLPTextBox.TipTexto.Numero
      Me.TxtIniEti.CbUserValues = Nothing
      Me.TxtIniEti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.TxtIniEti.ForeColor = System.Drawing.Color.Black
      Me.TxtIniEti.ForeColorDisabled = System.Drawing.Color.Red
      Me.TxtIniEti.Location = New System.Drawing.Point(27, 51)
      Me.TxtIniEti.Name = "TxtIniEti"
      Me.TxtIniEti.Size = New System.Drawing.Size(72, 20)
      Me.TxtIniEti.TabIndex = 2
      '
      'RBFinEti
      '
      Me.RBFinEti.AutoSize = True
      Me.RBFinEti.Location = New System.Drawing.Point(18, 79)
      Me.RBFinEti.Name = "RBFinEti"
      Me.RBFinEti.Size = New System.Drawing.Size(39, 17)
      Me.RBFinEti.TabIndex = 1
      Me.RBFinEti.TabStop = True
      Me.RBFinEti.Text = "Fin"
      Me.RBFinEti.UseVisualStyleBackColor = True
      '
      'RadioButton1
      '
      Me.RadioButton1.AutoSize = True
      Me.RadioButton1.Checked = True
      Me.RadioButton1.Location = New System.Drawing.Point(18, 30)
      Me.RadioButton1.Name = "RadioButton1"
      Me.RadioButton1.Size = New System.Drawing.Size(50, 17)
      Me.RadioButton1.TabIndex = 0
      Me.RadioButton1.TabStop = True
      Me.RadioButton1.Text = "Inicio"
      Me.RadioButton1.UseVisualStyleBackColor = True
      '
      'txtmatetiquetas_3
      '
      Me.txtmatetiquetas_3.BackColor = System.Drawing.Color.White
      Me.txtmatetiquetas_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.txtmatetiquetas_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtmatetiquetas_3.CbBuscarEntidad = Nothing
      Me.txtmatetiquetas_3.CbBuscarPosicion = 0
      Me.txtmatetiquetas_3.CbDecimals = CType(2, Byte)
      Me.txtmatetiquetas_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.txtmatetiquetas_3.CbEsRequerido = False
      Me.txtmatetiquetas_3.CbFormat = CLPTextBox.tbFormats.Normal
      Me.txtmatetiquetas_3.CbTipoTexto = CLPTextBox.TipTexto.Numero
      Me.txtmatetiquetas_3.CbUserValues = Nothing
      Me.txtmatetiquetas_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.txtmatetiquetas_3.ForeColor = System.Drawing.Color.Black
      Me.txtmatetiquetas_3.ForeColorDisabled = System.Drawing.Color.Red
      Me.txtmatetiquetas_3.Location = New System.Drawing.Point(341, 132)
      Me.txtmatetiquetas_3.Name = "txtmatetiquetas_3"
      Me.txtmatetiquetas_3.Size = New System.Drawing.Size(257, 20)
      Me.txtmatetiquetas_3.TabIndex = 10227
      Me.txtmatetiquetas_3.Tag = "1"
      Me.txtmatetiquetas_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'LabelEx60
      '
      Me.LabelEx60.AutoSize = True
      Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
      Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelEx60.Location = New System.Drawing.Point(576, 165)
      Me.LabelEx60.Name = "LabelEx60"
      Me.LabelEx60.Size = New System.Drawing.Size(22, 23)
      Me.LabelEx60.TabIndex = 10226
      Me.LabelEx60.Text = "€"
      Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'LabelEx59
      '
      Me.LabelEx59.AutoSize = True
      Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
      Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelEx59.Location = New System.Drawing.Point(337, 165)
      Me.LabelEx59.Name = "LabelEx59"
      Me.LabelEx59.Size = New System.Drawing.Size(65, 23)
      Me.LabelEx59.TabIndex = 10225
      Me.LabelEx59.Text = "P.V.P."
      '
      'txtmatetiquetas_2
      '
      Me.txtmatetiquetas_2.BackColor = System.Drawing.Color.White
      Me.txtmatetiquetas_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.txtmatetiquetas_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtmatetiquetas_2.CbBuscarEntidad = Nothing
      Me.txtmatetiquetas_2.CbBuscarPosicion = 0
      Me.txtmatetiquetas_2.CbDecimals = CType(2, Byte)
      Me.txtmatetiquetas_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.txtmatetiquetas_2.CbEsRequerido = False
      Me.txtmatetiquetas_2.CbFormat = CLPTextBox.tbFormats.Normal
      Me.txtmatetiquetas_2.CbTipoTexto = CLPTextBox.TipTexto.Numero
      Me.txtmatetiquetas_2.CbUserValues = Nothing
      Me.txtmatetiquetas_2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtmatetiquetas_2.ForeColor = System.Drawing.Color.Black
      Me.txtmatetiquetas_2.ForeColorDisabled = System.Drawing.Color.Red
      Me.txtmatetiquetas_2.Location = New System.Drawing.Point(475, 158)
      Me.txtmatetiquetas_2.Name = "txtmatetiquetas_2"
      Me.txtmatetiquetas_2.Size = New System.Drawing.Size(100, 30)
      Me.txtmatetiquetas_2.TabIndex = 10224
      Me.txtmatetiquetas_2.Tag = "2"
      Me.txtmatetiquetas_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
      '
      'txtmatetiquetas_1
      '
      Me.txtmatetiquetas_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.txtmatetiquetas_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.txtmatetiquetas_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtmatetiquetas_1.CbBuscarEntidad = Nothing
      Me.txtmatetiquetas_1.CbBuscarPosicion = 0
      Me.txtmatetiquetas_1.CbDecimals = CType(2, Byte)
      Me.txtmatetiquetas_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.txtmatetiquetas_1.CbEsRequerido = False
      Me.txtmatetiquetas_1.CbFormat = CLPTextBox.tbFormats.Normal
      Me.txtmatetiquetas_1.CbTipoTexto = CLPTextBox.TipTexto.Cadena
      Me.txtmatetiquetas_1.CbUserValues = Nothing
      Me.txtmatetiquetas_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtmatetiquetas_1.ForeColor = System.Drawing.Color.Red
      Me.txtmatetiquetas_1.ForeColorDisabled = System.Drawing.Color.Red
      Me.txtmatetiquetas_1.Location = New System.Drawing.Point(341, 83)
      Me.txtmatetiquetas_1.Name = "txtmatetiquetas_1"
      Me.txtmatetiquetas_1.ReadOnly = True
      Me.txtmatetiquetas_1.Size = New System.Drawing.Size(257, 47)
      Me.txtmatetiquetas_1.TabIndex = 10223
      Me.txtmatetiquetas_1.Tag = "1"
      Me.txtmatetiquetas_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'txtmatetiquetas_0
      '
      Me.txtmatetiquetas_0.BackColor = System.Drawing.Color.White
      Me.txtmatetiquetas_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.txtmatetiquetas_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtmatetiquetas_0.CbBuscarEntidad = Nothing
      Me.txtmatetiquetas_0.CbBuscarPosicion = 0
      Me.txtmatetiquetas_0.CbDecimals = CType(2, Byte)
      Me.txtmatetiquetas_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.txtmatetiquetas_0.CbEsRequerido = False
      Me.txtmatetiquetas_0.CbFormat = CLPTextBox.tbFormats.Normal
      Me.txtmatetiquetas_0.CbTipoTexto = CLPTextBox.TipTexto.Numero
      Me.txtmatetiquetas_0.CbUserValues = Nothing
      Me.txtmatetiquetas_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.txtmatetiquetas_0.ForeColor = System.Drawing.Color.Black
      Me.txtmatetiquetas_0.ForeColorDisabled = System.Drawing.Color.Red
      Me.txtmatetiquetas_0.Location = New System.Drawing.Point(341, 36)
      Me.txtmatetiquetas_0.Multiline = True
      Me.txtmatetiquetas_0.Name = "txtmatetiquetas_0"
      Me.txtmatetiquetas_0.Size = New System.Drawing.Size(257, 41)
      Me.txtmatetiquetas_0.TabIndex = 10222
      Me.txtmatetiquetas_0.Tag = "0"
      Me.txtmatetiquetas_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
      '
      'LabelEx58
      '
      Me.LabelEx58.AutoSize = True
      Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
      Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.LabelEx58.Location = New System.Drawing.Point(48, 26)
      Me.LabelEx58.Name = "LabelEx58"
      Me.LabelEx58.Size = New System.Drawing.Size(140, 13)
      Me.LabelEx58.TabIndex = 10221
      Me.LabelEx58.Text = "Posición de la etiquetas"
      '
      'btnEt73
      '
      Me.btnEt73.Location = New System.Drawing.Point(143, 239)
      Me.btnEt73.Name = "btnEt73"
      Me.btnEt73.Size = New System.Drawing.Size(42, 25)
      Me.btnEt73.TabIndex = 10220
      Me.btnEt73.Values.Text = "7:3"
      '
      'btnEt72
      '
      Me.btnEt72.Location = New System.Drawing.Point(98, 239)
      Me.btnEt72.Name = "btnEt72"
      Me.btnEt72.Size = New System.Drawing.Size(42, 25)
      Me.btnEt72.TabIndex = 10219
      Me.btnEt72.Values.Text = "7:2"
      '
      'btnEt71
      '
      Me.btnEt71.Location = New System.Drawing.Point(53, 239)
      Me.btnEt71.Name = "btnEt71"
      Me.btnEt71.Size = New System.Drawing.Size(42, 25)
      Me.btnEt71.TabIndex = 10218
      Me.btnEt71.Values.Text = "7:1"
      '
      'btnEt63
      '
      Me.btnEt63.Location = New System.Drawing.Point(143, 208)
      Me.btnEt63.Name = "btnEt63"
      Me.btnEt63.Size = New System.Drawing.Size(42, 25)
      Me.btnEt63.TabIndex = 10217
      Me.btnEt63.Values.Text = "6:3"
      '
      'btnEt62
      '
      Me.btnEt62.Location = New System.Drawing.Point(98, 208)
      Me.btnEt62.Name = "btnEt62"
      Me.btnEt62.Size = New System.Drawing.Size(42, 25)
      Me.btnEt62.TabIndex = 10216
      Me.btnEt62.Values.Text = "6:2"
      '
      'btnEt61
      '
      Me.btnEt61.Location = New System.Drawing.Point(53, 208)
      Me.btnEt61.Name = "btnEt61"
      Me.btnEt61.Size = New System.Drawing.Size(42, 25)
      Me.btnEt61.TabIndex = 10215
      Me.btnEt61.Values.Text = "6:1"
      '
      'btnEt53
      '
      Me.btnEt53.Location = New System.Drawing.Point(143, 177)
      Me.btnEt53.Name = "btnEt53"
      Me.btnEt53.Size = New System.Drawing.Size(42, 25)
      Me.btnEt53.TabIndex = 10214
      Me.btnEt53.Values.Text = "5:3"
      '
      'btnEt52
      '
      Me.btnEt52.Location = New System.Drawing.Point(98, 177)
      Me.btnEt52.Name = "btnEt52"
      Me.btnEt52.Size = New System.Drawing.Size(42, 25)
      Me.btnEt52.TabIndex = 10213
      Me.btnEt52.Values.Text = "5:2"
      '
      'btnEt51
      '
      Me.btnEt51.Location = New System.Drawing.Point(53, 177)
      Me.btnEt51.Name = "btnEt51"
      Me.btnEt51.Size = New System.Drawing.Size(42, 25)
      Me.btnEt51.TabIndex = 10212
      Me.btnEt51.Values.Text = "5:1"
      '
      'btnEt43
      '
      Me.btnEt43.Location = New System.Drawing.Point(143, 146)
      Me.btnEt43.Name = "btnEt43"
      Me.btnEt43.Size = New System.Drawing.Size(42, 25)
      Me.btnEt43.TabIndex = 10211
      Me.btnEt43.Values.Text = "4:3"
      '
      'btnEt42
      '
      Me.btnEt42.Location = New System.Drawing.Point(98, 146)
      Me.btnEt42.Name = "btnEt42"
      Me.btnEt42.Size = New System.Drawing.Size(42, 25)
      Me.btnEt42.TabIndex = 10210
      Me.btnEt42.Values.Text = "4:2"
      '
      'btnEt41
      '
      Me.btnEt41.Location = New System.Drawing.Point(53, 146)
      Me.btnEt41.Name = "btnEt41"
      Me.btnEt41.Size = New System.Drawing.Size(42, 25)
      Me.btnEt41.TabIndex = 10209
      Me.btnEt41.Values.Text = "4:1"
      '
      'btnEt33
      '
      Me.btnEt33.Location = New System.Drawing.Point(143, 115)
      Me.btnEt33.Name = "btnEt33"
      Me.btnEt33.Size = New System.Drawing.Size(42, 25)
      Me.btnEt33.TabIndex = 10208
      Me.btnEt33.Values.Text = "3:3"
      '
      'btnEt32
      '
      Me.btnEt32.Location = New System.Drawing.Point(98, 115)
      Me.btnEt32.Name = "btnEt32"
      Me.btnEt32.Size = New System.Drawing.Size(42, 25)
      Me.btnEt32.TabIndex = 10207
      Me.btnEt32.Values.Text = "3:2"
      '
      'btnEt31
      '
      Me.btnEt31.Location = New System.Drawing.Point(53, 115)
      Me.btnEt31.Name = "btnEt31"
      Me.btnEt31.Size = New System.Drawing.Size(42, 25)
      Me.btnEt31.TabIndex = 10206
      Me.btnEt31.Values.Text = "3:1"
      '
      'btnEt23
      '
      Me.btnEt23.Location = New System.Drawing.Point(143, 84)
      Me.btnEt23.Name = "btnEt23"
      Me.btnEt23.Size = New System.Drawing.Size(42, 25)
      Me.btnEt23.TabIndex = 10205
      Me.btnEt23.Values.Text = "2:3"
      '
      'btnEt22
      '
      Me.btnEt22.Location = New System.Drawing.Point(98, 84)
      Me.btnEt22.Name = "btnEt22"
      Me.btnEt22.Size = New System.Drawing.Size(42, 25)
      Me.btnEt22.TabIndex = 10204
      Me.btnEt22.Values.Text = "2:2"
      '
      'btnEt21
      '
      Me.btnEt21.Location = New System.Drawing.Point(53, 84)
      Me.btnEt21.Name = "btnEt21"
      Me.btnEt21.Size = New System.Drawing.Size(42, 25)
      Me.btnEt21.TabIndex = 10203
      Me.btnEt21.Values.Text = "2:1"
      '
      'btnEt13
      '
      Me.btnEt13.Location = New System.Drawing.Point(143, 53)
      Me.btnEt13.Name = "btnEt13"
      Me.btnEt13.Size = New System.Drawing.Size(42, 25)
      Me.btnEt13.TabIndex = 10202
      Me.btnEt13.Values.Text = "1:3"
      '
      'btnEt12
      '
      Me.btnEt12.Location = New System.Drawing.Point(98, 53)
      Me.btnEt12.Name = "btnEt12"
      Me.btnEt12.Size = New System.Drawing.Size(42, 25)
      Me.btnEt12.TabIndex = 10201
      Me.btnEt12.Values.Text = "1:2"
      '
      'btnEt11
      '
      Me.btnEt11.Location = New System.Drawing.Point(53, 53)
      Me.btnEt11.Name = "btnEt11"
      Me.btnEt11.Size = New System.Drawing.Size(42, 25)
      Me.btnEt11.TabIndex = 10200
      Me.btnEt11.Values.Text = "1:1"
      '
      'ShapeContainer6
      '
      Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
      Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
      Me.ShapeContainer6.Name = "ShapeContainer6"
      Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape14})
      Me.ShapeContainer6.Size = New System.Drawing.Size(970, 366)
      Me.ShapeContainer6.TabIndex = 10229
      Me.ShapeContainer6.TabStop = False
      '
      'RectangleShape14
      '
      Me.RectangleShape14.Location = New System.Drawing.Point(48, 30)
      Me.RectangleShape14.Name = "RectangleShape14"
      Me.RectangleShape14.Size = New System.Drawing.Size(140, 243)
      '
      'LabelEx61
      '
      Me.LabelEx61.AutoSize = True
      Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
      Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.LabelEx61.Location = New System.Drawing.Point(8, 100)
      Me.LabelEx61.Name = "LabelEx61"
      Me.LabelEx61.Size = New System.Drawing.Size(48, 13)
      Me.LabelEx61.TabIndex = 423437
      Me.LabelEx61.Text = "Lavado"
      '
      'chkmattalcol_15
      '
      Me.chkmattalcol_15.BackColor = System.Drawing.Color.White
      Me.chkmattalcol_15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.chkmattalcol_15.Enabled = False
      Me.chkmattalcol_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.chkmattalcol_15.Location = New System.Drawing.Point(16, 168)
      Me.chkmattalcol_15.Name = "chkmattalcol_15"
      Me.chkmattalcol_15.Size = New System.Drawing.Size(40, 21)
      Me.chkmattalcol_15.TabIndex = 423438
      Me.chkmattalcol_15.Tag = "15"
      Me.chkmattalcol_15.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
      '
      'chkmattalcol_16
      '
      Me.chkmattalcol_16.BackColor = System.Drawing.Color.White
      Me.chkmattalcol_16.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.chkmattalcol_16.Enabled = False
      Me.chkmattalcol_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.chkmattalcol_16.Location = New System.Drawing.Point(66, 168)
      Me.chkmattalcol_16.Name = "chkmattalcol_16"
      Me.chkmattalcol_16.Size = New System.Drawing.Size(52, 21)
      Me.chkmattalcol_16.TabIndex = 423439
      Me.chkmattalcol_16.Tag = "16"
      Me.chkmattalcol_16.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
      '
      'chkmattalcol_17
      '
      Me.chkmattalcol_17.BackColor = System.Drawing.Color.White
      Me.chkmattalcol_17.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.chkmattalcol_17.Enabled = False
      Me.chkmattalcol_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.chkmattalcol_17.Location = New System.Drawing.Point(127, 168)
      Me.chkmattalcol_17.Name = "chkmattalcol_17"
      Me.chkmattalcol_17.Size = New System.Drawing.Size(54, 21)
      Me.chkmattalcol_17.TabIndex = 423440
      Me.chkmattalcol_17.Tag = "17"
      Me.chkmattalcol_17.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
      '
      'chkmattalcol_18
      '
      Me.chkmattalcol_18.BackColor = System.Drawing.Color.White
      Me.chkmattalcol_18.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.chkmattalcol_18.Enabled = False
      Me.chkmattalcol_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.chkmattalcol_18.Location = New System.Drawing.Point(191, 168)
      Me.chkmattalcol_18.Name = "chkmattalcol_18"
      Me.chkmattalcol_18.Size = New System.Drawing.Size(54, 21)
      Me.chkmattalcol_18.TabIndex = 423441
      Me.chkmattalcol_18.Tag = "18"
      Me.chkmattalcol_18.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
      '
      'chkmattalcol_19
      '
      Me.chkmattalcol_19.BackColor = System.Drawing.Color.White
      Me.chkmattalcol_19.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
      Me.chkmattalcol_19.Enabled = False
      Me.chkmattalcol_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.chkmattalcol_19.Location = New System.Drawing.Point(256, 168)
      Me.chkmattalcol_19.Name = "chkmattalcol_19"
      Me.chkmattalcol_19.Size = New System.Drawing.Size(46, 21)
      Me.chkmattalcol_19.TabIndex = 423442
      Me.chkmattalcol_19.Tag = "19"
      Me.chkmattalcol_19.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
      '
      'txtmattalcol_8
      '
      Me.txtmattalcol_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.txtmattalcol_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.txtmattalcol_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.txtmattalcol_8.CbBuscarEntidad = "mtrgrupotalla"
      Me.txtmattalcol_8.CbBuscarPosicion = 0
      Me.txtmattalcol_8.CbDecimals = CType(2, Byte)
      Me.txtmattalcol_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.txtmattalcol_8.CbEsRequerido = False
      Me.txtmattalcol_8.CbFormat = CLPTextBox.tbFormats.Normal
      Me.txtmattalcol_8.CbTipoTexto = CLPTextBox.TipTexto.Cadena
      Me.txtmattalcol_8.CbUserValues = Nothing
      Me.txtmattalcol_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.txtmattalcol_8.ForeColor = System.Drawing.Color.Red
      Me.txtmattalcol_8.ForeColorDisabled = System.Drawing.Color.Red
      Me.txtmattalcol_8.Location = New System.Drawing.Point(128, 28)
      Me.txtmattalcol_8.Name = "txtmattalcol_8"
      Me.txtmattalcol_8.ReadOnly = True
      Me.txtmattalcol_8.Size = New System.Drawing.Size(55, 20)
      Me.txtmattalcol_8.TabIndex = 423443
      Me.txtmattalcol_8.Tag = "8"
      '
      'KryptonButton2
      '
      Me.KryptonButton2.ContextMenuStrip = Me.CMTHerramientaBuscar
      Me.KryptonButton2.Location = New System.Drawing.Point(96, 27)
      Me.KryptonButton2.Name = "KryptonButton2"
      Me.KryptonButton2.Size = New System.Drawing.Size(26, 21)
      Me.KryptonButton2.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton2.StateDisabled.Back.Image"), System.Drawing.Image)
      Me.KryptonButton2.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
      Me.KryptonButton2.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Back.Image"), System.Drawing.Image)
      Me.KryptonButton2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
      Me.KryptonButton2.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
      Me.KryptonButton2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                  Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
      Me.KryptonButton2.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Border.Image"), System.Drawing.Image)
      Me.KryptonButton2.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
      Me.KryptonButton2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
      Me.KryptonButton2.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Back.Image"), System.Drawing.Image)
      Me.KryptonButton2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
      Me.KryptonButton2.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
      Me.KryptonButton2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
      Me.KryptonButton2.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Back.Image"), System.Drawing.Image)
      Me.KryptonButton2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
      Me.KryptonButton2.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
      Me.KryptonButton2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
      Me.KryptonButton2.TabIndex = 423444
      Me.KryptonButton2.Tag = "mtrgrupotalla"
      Me.ToolTip1.SetToolTip(Me.KryptonButton2, "Buscar Talla")
      Me.KryptonButton2.Values.Text = My.Resources.Resources.cadena
      '
      'talla_3
      '
      Me.talla_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.talla_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
      Me.talla_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.talla_3.CbBuscarEntidad = "mtrtalla"
      Me.talla_3.CbBuscarPosicion = 3
      Me.talla_3.CbDecimals = CType(2, Byte)
      Me.talla_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
      Me.talla_3.CbEsRequerido = False
      Me.talla_3.CbFormat = CLPTextBox.tbFormats.Normal
      Me.talla_3.CbTipoTexto = CLPTextBox.TipTexto.Cadena
      Me.talla_3.CbUserValues = Nothing
      Me.talla_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.talla_3.ForeColor = System.Drawing.Color.Red
      Me.talla_3.ForeColorDisabled = System.Drawing.Color.Red
      Me.talla_3.Location = New System.Drawing.Point(281, 28)
      Me.talla_3.Name = "talla_3"
      Me.talla_3.ReadOnly = True
      Me.talla_3.Size = New System.Drawing.Size(138, 20)
      Me.talla_3.TabIndex = 423445
      Me.talla_3.Tag = "11"
      '
      'LabelEx62
      '
      Me.LabelEx62.AutoSize = True
      Me.LabelEx62.BackColor = System.Drawing.Color.Transparent
      Me.LabelEx62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
      Me.LabelEx62.Location = New System.Drawing.Point(125, 12)
      Me.LabelEx62.Name = "LabelEx62"
      Me.LabelEx62.Size = New System.Drawing.Size(99, 13)
      Me.LabelEx62.TabIndex = 423446
      Me.LabelEx62.Text = "Grupo de Tallaje"
      '
      'Material_F_General
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.Alto
      Me.ClientSize = New System.Drawing.Size(972, 772)
      Me.idTablaRel = My.Resources.Resources.cadena
      Me.Location = New System.Drawing.Point(0, 0)
      Me.Name = "Material_F_General"
      Me.Text = "Material_F_General"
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
      Me.CMCombo.ResumeLayout(False)
      Me.UiTabPage1.ResumeLayout(False)
      Me.UiTabPage1.PerformLayout()
      CType(Me.BtnSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnMrpFamilia, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnMtrTipo, System.ComponentModel.ISupportInitialize).EndInit()
      Me.UiTabPage3.ResumeLayout(False)
      Me.UiTabPage3.PerformLayout()
      CType(Me.BtnBuscarProveedor_Material, System.ComponentModel.ISupportInitialize).EndInit()
      Me.UiTabPage4.ResumeLayout(False)
      Me.UiTabPage4.PerformLayout()
      CType(Me.BtnBuscarAlmacen_Material, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnBuscarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnKitVenta, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Btnproveedortaller, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnTalla, System.ComponentModel.ISupportInitialize).EndInit()
      Me.CMTHerramientaBuscar.ResumeLayout(False)
      Me.UiTabPage9.ResumeLayout(False)
      Me.UiTabPage9.PerformLayout()
      Me.GroupBox1.ResumeLayout(False)
      Me.GroupBox1.PerformLayout()
      Me.UiTabPage10.ResumeLayout(False)
      Me.UiTabPage10.PerformLayout()
      Me.UiTabPage11.ResumeLayout(False)
      Me.UiTabPage11.PerformLayout()
      Me.UiTabPage12.ResumeLayout(False)
      Me.UiTabPage12.PerformLayout()
      Me.UiTabPage14.ResumeLayout(False)
      Me.UiTabPage14.PerformLayout()
      CType(Me.BtnCaracteristicasMaterial, System.ComponentModel.ISupportInitialize).EndInit()
      Me.CMCarMat.ResumeLayout(False)
      CType(Me.BtnGenerarReferencia, System.ComponentModel.ISupportInitialize).EndInit()
      Me.UiTabPage15.ResumeLayout(False)
      Me.UiTabPage15.PerformLayout()
      CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.UiTabPage16.ResumeLayout(False)
      Me.UiTabPage16.PerformLayout()
      CType(Me.BtnmtrtipoPartidas, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.BtnGenerarCodeBar, System.ComponentModel.ISupportInitialize).EndInit()
      Me.UiTabPage17.ResumeLayout(False)
      Me.UiTabPage17.PerformLayout()
      Me.GroupBox2.ResumeLayout(False)
      Me.GroupBox2.PerformLayout()
      CType(Me.BtnGenEti, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt73, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt72, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt71, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt63, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt62, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt61, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt53, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt52, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt51, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt43, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt42, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt41, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt33, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt32, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt31, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt23, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt22, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt21, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt13, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt12, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.btnEt11, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)

   End Sub

End Class

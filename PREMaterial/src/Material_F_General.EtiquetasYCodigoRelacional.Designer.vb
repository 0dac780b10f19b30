Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_F_General))
        
        Me.txtmatpartida_0.Location = New System.Drawing.Point(34, 44)
        Me.txtmatpartida_0.Name = "txtmatpartida_0"
        Me.txtmatpartida_0.ReadOnly = True
        Me.txtmatpartida_0.Size = New System.Drawing.Size(21, 20)
        Me.txtmatpartida_0.TabIndex = 121212
        Me.txtmatpartida_0.Tag = "0"
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(4, 7)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx49.TabIndex = 10053
        Me.LabelEx49.Text = "Fecha : "
        '
        'LabelEx54
        '
        Me.LabelEx54.AutoSize = True
        Me.LabelEx54.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx54.Location = New System.Drawing.Point(339, 65)
        Me.LabelEx54.Name = "LabelEx54"
        Me.LabelEx54.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx54.TabIndex = 10053
        Me.LabelEx54.Text = "Tipo Material"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx50.Location = New System.Drawing.Point(33, 66)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx50.TabIndex = 10053
        Me.LabelEx50.Text = "Proveedor"
        '
        'LabelEx48
        '
        Me.LabelEx48.AutoSize = True
        Me.LabelEx48.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx48.Location = New System.Drawing.Point(151, 7)
        Me.LabelEx48.Name = "LabelEx48"
        Me.LabelEx48.Size = New System.Drawing.Size(73, 13)
        Me.LabelEx48.TabIndex = 10053
        Me.LabelEx48.Text = "Nº Partida : "
        '
        'BtnGenerarCodeBar
        '
        Me.BtnGenerarCodeBar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnGenerarCodeBar.Location = New System.Drawing.Point(723, 1)
        Me.BtnGenerarCodeBar.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnGenerarCodeBar.Name = "BtnGenerarCodeBar"
        Me.BtnGenerarCodeBar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnGenerarCodeBar.Size = New System.Drawing.Size(116, 22)
        Me.BtnGenerarCodeBar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarCodeBar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarCodeBar.StateCommon.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarCodeBar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarCodeBar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarCodeBar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnGenerarCodeBar.StateDisabled.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarCodeBar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarCodeBar.StateNormal.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarCodeBar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarCodeBar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnGenerarCodeBar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarCodeBar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnGenerarCodeBar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarCodeBar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarCodeBar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarCodeBar.StatePressed.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarCodeBar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.BtnGenerarCodeBar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnGenerarCodeBar.StateTracking.Back.Image = CType(resources.GetObject("BtnGenerarCodeBar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarCodeBar.TabIndex = 1000032
        Me.BtnGenerarCodeBar.Values.Text = "Generar Codebar"
        '
        'UiTabPage18
        '
        Me.UiTabPage18.Controls.Add(Me.btnGenEti2)
        Me.UiTabPage18.Controls.Add(Me.txtmatetiquetas_4)
        Me.UiTabPage18.Controls.Add(Me.LabelEx61)
        Me.UiTabPage18.Controls.Add(Me.GroupBox2)
        Me.UiTabPage18.Controls.Add(Me.LabelEx60)
        Me.UiTabPage18.Controls.Add(Me.LabelEx59)
        Me.UiTabPage18.Controls.Add(Me.txtmatetiquetas_3)
        Me.UiTabPage18.Controls.Add(Me.txtmatetiquetas_2)
        Me.UiTabPage18.Controls.Add(Me.LabelEx58)
        Me.UiTabPage18.Controls.Add(Me.btnEt73)
        Me.UiTabPage18.Controls.Add(Me.btnEt72)
        Me.UiTabPage18.Controls.Add(Me.btnEt71)
        Me.UiTabPage18.Controls.Add(Me.btnEt63)
        Me.UiTabPage18.Controls.Add(Me.btnEt62)
        Me.UiTabPage18.Controls.Add(Me.btnEt61)
        Me.UiTabPage18.Controls.Add(Me.btnEt53)
        Me.UiTabPage18.Controls.Add(Me.btnEt52)
        Me.UiTabPage18.Controls.Add(Me.btnEt51)
        Me.UiTabPage18.Controls.Add(Me.btnEt43)
        Me.UiTabPage18.Controls.Add(Me.btnEt42)
        Me.UiTabPage18.Controls.Add(Me.btnEt41)
        Me.UiTabPage18.Controls.Add(Me.btnEt33)
        Me.UiTabPage18.Controls.Add(Me.btnEt32)
        Me.UiTabPage18.Controls.Add(Me.btnEt31)
        Me.UiTabPage18.Controls.Add(Me.btnEt23)
        Me.UiTabPage18.Controls.Add(Me.btnEt22)
        Me.UiTabPage18.Controls.Add(Me.btnEt21)
        Me.UiTabPage18.Controls.Add(Me.btnEt13)
        Me.UiTabPage18.Controls.Add(Me.btnEt12)
        Me.UiTabPage18.Controls.Add(Me.btnEt11)
        Me.UiTabPage18.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage18.Controls.Add(Me.txtmatetiquetas_0)
        Me.UiTabPage18.Controls.Add(Me.txtmatetiquetas_1)
        Me.UiTabPage18.Key = "matetiquetas"
        Me.UiTabPage18.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage18.Name = "UiTabPage18"
        Me.UiTabPage18.Size = New System.Drawing.Size(970, 167)
        Me.UiTabPage18.TabIndex = 250
        Me.UiTabPage18.Tag = "220"
        Me.UiTabPage18.Text = "Etiquetas"
        '
        'btnGenEti2
        '
        Me.btnGenEti2.Location = New System.Drawing.Point(587, 28)
        Me.btnGenEti2.Name = "btnGenEti2"
        Me.btnGenEti2.Size = New System.Drawing.Size(164, 25)
        Me.btnGenEti2.TabIndex = 25
        Me.btnGenEti2.Values.Text = "Imprimir etiquetas Sin Precio"
        '
        'txtmatetiquetas_4
        '
        Me.txtmatetiquetas_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatetiquetas_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatetiquetas_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatetiquetas_4.CbBuscarEntidad = Nothing
        Me.txtmatetiquetas_4.CbBuscarPosicion = 0
        Me.txtmatetiquetas_4.CbDecimals = CType(2, Byte)
        Me.txtmatetiquetas_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatetiquetas_4.CbEsRequerido = False
        Me.txtmatetiquetas_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatetiquetas_4.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatetiquetas_4.CbUserValues = Nothing
        Me.txtmatetiquetas_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatetiquetas_4.ForeColor = System.Drawing.Color.Red
        Me.txtmatetiquetas_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatetiquetas_4.Location = New System.Drawing.Point(295, 116)
        Me.txtmatetiquetas_4.Name = "txtmatetiquetas_4"
        Me.txtmatetiquetas_4.ReadOnly = True
        Me.txtmatetiquetas_4.Size = New System.Drawing.Size(257, 20)
        Me.txtmatetiquetas_4.TabIndex = 10288
        Me.txtmatetiquetas_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx61
        '
        Me.LabelEx61.AutoSize = True
        Me.LabelEx61.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx61.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEx61.Location = New System.Drawing.Point(298, 31)
        Me.LabelEx61.Name = "LabelEx61"
        Me.LabelEx61.Size = New System.Drawing.Size(86, 17)
        Me.LabelEx61.TabIndex = 10287
        Me.LabelEx61.Text = "Descripción"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnGenEti)
        Me.GroupBox2.Controls.Add(Me.TxtFinEti)
        Me.GroupBox2.Controls.Add(Me.TxtIniEti)
        Me.GroupBox2.Controls.Add(Me.RBFinEti)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(161, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 166)
        Me.GroupBox2.TabIndex = 10284
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Etiqueta"
        '
        'BtnGenEti
        '
        Me.BtnGenEti.Location = New System.Drawing.Point(0, 141)
        Me.BtnGenEti.Name = "BtnGenEti"
        Me.BtnGenEti.Size = New System.Drawing.Size(128, 25)
        Me.BtnGenEti.TabIndex = 25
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
        Me.TxtFinEti.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.TxtFinEti.CbUserValues = Nothing
        Me.TxtFinEti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtFinEti.ForeColor = System.Drawing.Color.Black
        Me.TxtFinEti.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtFinEti.Location = New System.Drawing.Point(27, 102)
        Me.TxtFinEti.Name = "TxtFinEti"
        Me.TxtFinEti.Size = New System.Drawing.Size(72, 20)
        Me.TxtFinEti.TabIndex = 24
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
        Me.TxtIniEti.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.TxtIniEti.CbUserValues = Nothing
        Me.TxtIniEti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtIniEti.ForeColor = System.Drawing.Color.Black
        Me.TxtIniEti.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtIniEti.Location = New System.Drawing.Point(27, 51)
        Me.TxtIniEti.Name = "TxtIniEti"
        Me.TxtIniEti.Size = New System.Drawing.Size(72, 20)
        Me.TxtIniEti.TabIndex = 22
        '
        'RBFinEti
        '
        Me.RBFinEti.AutoSize = True
        Me.RBFinEti.Location = New System.Drawing.Point(18, 79)
        Me.RBFinEti.Name = "RBFinEti"
        Me.RBFinEti.Size = New System.Drawing.Size(39, 17)
        Me.RBFinEti.TabIndex = 23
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
        Me.RadioButton1.TabIndex = 21
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Inicio"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEx60.Location = New System.Drawing.Point(533, 155)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(22, 23)
        Me.LabelEx60.TabIndex = 10282
        Me.LabelEx60.Text = "€"
        Me.LabelEx60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx59
        '
        Me.LabelEx59.AutoSize = True
        Me.LabelEx59.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx59.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEx59.Location = New System.Drawing.Point(294, 159)
        Me.LabelEx59.Name = "LabelEx59"
        Me.LabelEx59.Size = New System.Drawing.Size(65, 23)
        Me.LabelEx59.TabIndex = 10281
        Me.LabelEx59.Text = "P.V.P."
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
        Me.txtmatetiquetas_3.CbFormat = CLPTextBox.tbFormats.tbPrice
        Me.txtmatetiquetas_3.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtmatetiquetas_3.CbUserValues = Nothing
        Me.txtmatetiquetas_3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatetiquetas_3.ForeColor = System.Drawing.Color.Black
        Me.txtmatetiquetas_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatetiquetas_3.Location = New System.Drawing.Point(377, 156)
        Me.txtmatetiquetas_3.Name = "txtmatetiquetas_3"
        Me.txtmatetiquetas_3.Size = New System.Drawing.Size(150, 30)
        Me.txtmatetiquetas_3.TabIndex = 27
        Me.txtmatetiquetas_3.Tag = "3"
        Me.txtmatetiquetas_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatetiquetas_2
        '
        Me.txtmatetiquetas_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatetiquetas_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatetiquetas_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatetiquetas_2.CbBuscarEntidad = Nothing
        Me.txtmatetiquetas_2.CbBuscarPosicion = 0
        Me.txtmatetiquetas_2.CbDecimals = CType(2, Byte)
        Me.txtmatetiquetas_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatetiquetas_2.CbEsRequerido = False
        Me.txtmatetiquetas_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatetiquetas_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatetiquetas_2.CbUserValues = Nothing
        Me.txtmatetiquetas_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatetiquetas_2.ForeColor = System.Drawing.Color.Red
        Me.txtmatetiquetas_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatetiquetas_2.Location = New System.Drawing.Point(295, 50)
        Me.txtmatetiquetas_2.Multiline = True
        Me.txtmatetiquetas_2.Name = "txtmatetiquetas_2"
        Me.txtmatetiquetas_2.ReadOnly = True
        Me.txtmatetiquetas_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmatetiquetas_2.Size = New System.Drawing.Size(257, 50)
        Me.txtmatetiquetas_2.TabIndex = 26
        Me.txtmatetiquetas_2.Tag = "2"
        Me.txtmatetiquetas_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelEx58
        '
        Me.LabelEx58.AutoSize = True
        Me.LabelEx58.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx58.Location = New System.Drawing.Point(12, 0)
        Me.LabelEx58.Name = "LabelEx58"
        Me.LabelEx58.Size = New System.Drawing.Size(140, 13)
        Me.LabelEx58.TabIndex = 10277
        Me.LabelEx58.Text = "Posición de la etiquetas"
        '
        'btnEt73
        '
        Me.btnEt73.Location = New System.Drawing.Point(107, 205)
        Me.btnEt73.Name = "btnEt73"
        Me.btnEt73.Size = New System.Drawing.Size(42, 25)
        Me.btnEt73.TabIndex = 20
        Me.btnEt73.Values.Text = "7:3"
        '
        'btnEt72
        '
        Me.btnEt72.Location = New System.Drawing.Point(62, 205)
        Me.btnEt72.Name = "btnEt72"
        Me.btnEt72.Size = New System.Drawing.Size(42, 25)
        Me.btnEt72.TabIndex = 19
        Me.btnEt72.Values.Text = "7:2"
        '
        'btnEt71
        '
        Me.btnEt71.Location = New System.Drawing.Point(17, 205)
        Me.btnEt71.Name = "btnEt71"
        Me.btnEt71.Size = New System.Drawing.Size(42, 25)
        Me.btnEt71.TabIndex = 18
        Me.btnEt71.Values.Text = "7:1"
        '
        'btnEt63
        '
        Me.btnEt63.Location = New System.Drawing.Point(107, 174)
        Me.btnEt63.Name = "btnEt63"
        Me.btnEt63.Size = New System.Drawing.Size(42, 25)
        Me.btnEt63.TabIndex = 17
        Me.btnEt63.Values.Text = "6:3"
        '
        'btnEt62
        '
        Me.btnEt62.Location = New System.Drawing.Point(62, 174)
        Me.btnEt62.Name = "btnEt62"
        Me.btnEt62.Size = New System.Drawing.Size(42, 25)
        Me.btnEt62.TabIndex = 16
        Me.btnEt62.Values.Text = "6:2"
        '
        'btnEt61
        '
        Me.btnEt61.Location = New System.Drawing.Point(17, 174)
        Me.btnEt61.Name = "btnEt61"
        Me.btnEt61.Size = New System.Drawing.Size(42, 25)
        Me.btnEt61.TabIndex = 15
        Me.btnEt61.Values.Text = "6:1"
        '
        'btnEt53
        '
        Me.btnEt53.Location = New System.Drawing.Point(107, 143)
        Me.btnEt53.Name = "btnEt53"
        Me.btnEt53.Size = New System.Drawing.Size(42, 25)
        Me.btnEt53.TabIndex = 14
        Me.btnEt53.Values.Text = "5:3"
        '
        'btnEt52
        '
        Me.btnEt52.Location = New System.Drawing.Point(62, 143)
        Me.btnEt52.Name = "btnEt52"
        Me.btnEt52.Size = New System.Drawing.Size(42, 25)
        Me.btnEt52.TabIndex = 13
        Me.btnEt52.Values.Text = "5:2"
        '
        'btnEt51
        '
        Me.btnEt51.Location = New System.Drawing.Point(17, 143)
        Me.btnEt51.Name = "btnEt51"
        Me.btnEt51.Size = New System.Drawing.Size(42, 25)
        Me.btnEt51.TabIndex = 12
        Me.btnEt51.Values.Text = "5:1"
        '
        'btnEt43
        '
        Me.btnEt43.Location = New System.Drawing.Point(107, 112)
        Me.btnEt43.Name = "btnEt43"
        Me.btnEt43.Size = New System.Drawing.Size(42, 25)
        Me.btnEt43.TabIndex = 11
        Me.btnEt43.Values.Text = "4:3"
        '
        'btnEt42
        '
        Me.btnEt42.Location = New System.Drawing.Point(62, 112)
        Me.btnEt42.Name = "btnEt42"
        Me.btnEt42.Size = New System.Drawing.Size(42, 25)
        Me.btnEt42.TabIndex = 10
        Me.btnEt42.Values.Text = "4:2"
        '
        'btnEt41
        '
        Me.btnEt41.Location = New System.Drawing.Point(17, 112)
        Me.btnEt41.Name = "btnEt41"
        Me.btnEt41.Size = New System.Drawing.Size(42, 25)
        Me.btnEt41.TabIndex = 9
        Me.btnEt41.Values.Text = "4:1"
        '
        'btnEt33
        '
        Me.btnEt33.Location = New System.Drawing.Point(107, 81)
        Me.btnEt33.Name = "btnEt33"
        Me.btnEt33.Size = New System.Drawing.Size(42, 25)
        Me.btnEt33.TabIndex = 8
        Me.btnEt33.Values.Text = "3:3"
        '
        'btnEt32
        '
        Me.btnEt32.Location = New System.Drawing.Point(62, 81)
        Me.btnEt32.Name = "btnEt32"
        Me.btnEt32.Size = New System.Drawing.Size(42, 25)
        Me.btnEt32.TabIndex = 7
        Me.btnEt32.Values.Text = "3:2"
        '
        'btnEt31
        '
        Me.btnEt31.Location = New System.Drawing.Point(17, 81)
        Me.btnEt31.Name = "btnEt31"
        Me.btnEt31.Size = New System.Drawing.Size(42, 25)
        Me.btnEt31.TabIndex = 6
        Me.btnEt31.Values.Text = "3:1"
        '
        'btnEt23
        '
        Me.btnEt23.Location = New System.Drawing.Point(107, 50)
        Me.btnEt23.Name = "btnEt23"
        Me.btnEt23.Size = New System.Drawing.Size(42, 25)
        Me.btnEt23.TabIndex = 5
        Me.btnEt23.Values.Text = "2:3"
        '
        'btnEt22
        '
        Me.btnEt22.Location = New System.Drawing.Point(62, 50)
        Me.btnEt22.Name = "btnEt22"
        Me.btnEt22.Size = New System.Drawing.Size(42, 25)
        Me.btnEt22.TabIndex = 4
        Me.btnEt22.Values.Text = "2:2"
        '
        'btnEt21
        '
        Me.btnEt21.Location = New System.Drawing.Point(17, 50)
        Me.btnEt21.Name = "btnEt21"
        Me.btnEt21.Size = New System.Drawing.Size(42, 25)
        Me.btnEt21.TabIndex = 3
        Me.btnEt21.Values.Text = "2:1"
        '
        'btnEt13
        '
        Me.btnEt13.Location = New System.Drawing.Point(107, 19)
        Me.btnEt13.Name = "btnEt13"
        Me.btnEt13.Size = New System.Drawing.Size(42, 25)
        Me.btnEt13.TabIndex = 2
        Me.btnEt13.Values.Text = "1:3"
        '
        'btnEt12
        '
        Me.btnEt12.Location = New System.Drawing.Point(62, 19)
        Me.btnEt12.Name = "btnEt12"
        Me.btnEt12.Size = New System.Drawing.Size(42, 25)
        Me.btnEt12.TabIndex = 1
        Me.btnEt12.Values.Text = "1:2"
        '
        'btnEt11
        '
        Me.btnEt11.Location = New System.Drawing.Point(17, 19)
        Me.btnEt11.Name = "btnEt11"
        Me.btnEt11.Size = New System.Drawing.Size(42, 25)
        Me.btnEt11.TabIndex = 0
        Me.btnEt11.Values.Text = "1:1"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape9})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 167)
        Me.ShapeContainer2.TabIndex = 10285
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape9
        '
        Me.RectangleShape9.Location = New System.Drawing.Point(9, 12)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(145, 222)
        '
        'txtmatetiquetas_0
        '
        Me.txtmatetiquetas_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatetiquetas_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatetiquetas_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatetiquetas_0.CbBuscarEntidad = Nothing
        Me.txtmatetiquetas_0.CbBuscarPosicion = 0
        Me.txtmatetiquetas_0.CbDecimals = CType(2, Byte)
        Me.txtmatetiquetas_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatetiquetas_0.CbEsRequerido = False
        Me.txtmatetiquetas_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatetiquetas_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatetiquetas_0.CbUserValues = Nothing
        Me.txtmatetiquetas_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatetiquetas_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatetiquetas_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatetiquetas_0.Location = New System.Drawing.Point(295, 50)
        Me.txtmatetiquetas_0.Multiline = True
        Me.txtmatetiquetas_0.Name = "txtmatetiquetas_0"
        Me.txtmatetiquetas_0.ReadOnly = True
        Me.txtmatetiquetas_0.Size = New System.Drawing.Size(37, 23)
        Me.txtmatetiquetas_0.TabIndex = 5
        Me.txtmatetiquetas_0.Tag = "0"
        Me.txtmatetiquetas_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.txtmatetiquetas_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatetiquetas_1.CbUserValues = Nothing
        Me.txtmatetiquetas_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatetiquetas_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatetiquetas_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatetiquetas_1.Location = New System.Drawing.Point(338, 51)
        Me.txtmatetiquetas_1.Multiline = True
        Me.txtmatetiquetas_1.Name = "txtmatetiquetas_1"
        Me.txtmatetiquetas_1.ReadOnly = True
        Me.txtmatetiquetas_1.Size = New System.Drawing.Size(47, 23)
        Me.txtmatetiquetas_1.TabIndex = 10286
        Me.txtmatetiquetas_1.Tag = "1"
        Me.txtmatetiquetas_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape10.FillGradientColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape10.Location = New System.Drawing.Point(12, 15)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(85, 84)
        '
        'UiTabPage17
        '
        Me.UiTabPage17.Controls.Add(Me.txtmatcodrelacional_2)
        Me.UiTabPage17.Controls.Add(Me.LabelEx64)
        Me.UiTabPage17.Controls.Add(Me.txtmatcodrelacional_1)
        Me.UiTabPage17.Controls.Add(Me.txtmatcodrelacional_0)
        Me.UiTabPage17.Key = "matcodrelacional"
        Me.UiTabPage17.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage17.Name = "UiTabPage17"
        Me.UiTabPage17.Size = New System.Drawing.Size(973, 73)
        Me.UiTabPage17.TabIndex = 25
        Me.UiTabPage17.Tag = "350"
        Me.UiTabPage17.Text = "Código Relacional"
        '
        'txtmatcodrelacional_2
        '
        Me.txtmatcodrelacional_2.BackColor = System.Drawing.Color.White
        Me.txtmatcodrelacional_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatcodrelacional_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatcodrelacional_2.CbBuscarEntidad = ""
        Me.txtmatcodrelacional_2.CbBuscarPosicion = 0
        Me.txtmatcodrelacional_2.CbDecimals = CType(2, Byte)
        Me.txtmatcodrelacional_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatcodrelacional_2.CbEsRequerido = False
        Me.txtmatcodrelacional_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatcodrelacional_2.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtmatcodrelacional_2.CbUserValues = Nothing
        Me.txtmatcodrelacional_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatcodrelacional_2.ForeColor = System.Drawing.Color.Black
        Me.txtmatcodrelacional_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatcodrelacional_2.Location = New System.Drawing.Point(118, 7)
        Me.txtmatcodrelacional_2.Name = "txtmatcodrelacional_2"
        Me.txtmatcodrelacional_2.Size = New System.Drawing.Size(401, 20)
        Me.txtmatcodrelacional_2.TabIndex = 0
        Me.txtmatcodrelacional_2.Tag = "2"
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx64.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx64.Location = New System.Drawing.Point(23, 10)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(101, 13)
        Me.LabelEx64.TabIndex = 10151
        Me.LabelEx64.Text = "Cod. Relacional : "
        '
        'txtmatcodrelacional_1
        '
        Me.txtmatcodrelacional_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatcodrelacional_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatcodrelacional_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatcodrelacional_1.CbBuscarEntidad = "tiptalla"
        Me.txtmatcodrelacional_1.CbBuscarPosicion = 4
        Me.txtmatcodrelacional_1.CbDecimals = CType(2, Byte)
        Me.txtmatcodrelacional_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatcodrelacional_1.CbEsRequerido = False
        Me.txtmatcodrelacional_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatcodrelacional_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatcodrelacional_1.CbUserValues = Nothing
        Me.txtmatcodrelacional_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatcodrelacional_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatcodrelacional_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatcodrelacional_1.Location = New System.Drawing.Point(197, 7)
        Me.txtmatcodrelacional_1.Name = "txtmatcodrelacional_1"
        Me.txtmatcodrelacional_1.ReadOnly = True
        Me.txtmatcodrelacional_1.Size = New System.Drawing.Size(73, 20)
        Me.txtmatcodrelacional_1.TabIndex = 21212
        Me.txtmatcodrelacional_1.Tag = "1"
        Me.txtmatcodrelacional_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatcodrelacional_0
        '
        Me.txtmatcodrelacional_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatcodrelacional_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatcodrelacional_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatcodrelacional_0.CbBuscarEntidad = "tiptalla"
        Me.txtmatcodrelacional_0.CbBuscarPosicion = 4
        Me.txtmatcodrelacional_0.CbDecimals = CType(2, Byte)
        Me.txtmatcodrelacional_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatcodrelacional_0.CbEsRequerido = False
        Me.txtmatcodrelacional_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatcodrelacional_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatcodrelacional_0.CbUserValues = Nothing
        Me.txtmatcodrelacional_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtmatcodrelacional_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatcodrelacional_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatcodrelacional_0.Location = New System.Drawing.Point(118, 7)
        Me.txtmatcodrelacional_0.Name = "txtmatcodrelacional_0"
        Me.txtmatcodrelacional_0.ReadOnly = True
        Me.txtmatcodrelacional_0.Size = New System.Drawing.Size(73, 20)
        Me.txtmatcodrelacional_0.TabIndex = 1221212
        Me.txtmatcodrelacional_0.Tag = "0"
        Me.txtmatcodrelacional_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UiTabPage20
        '
        Me.UiTabPage20.Controls.Add(Me.LabelEx69)
        Me.UiTabPage20.Controls.Add(Me.LabelEx68)
        Me.UiTabPage20.Controls.Add(Me.LabelEx67)
        Me.UiTabPage20.Controls.Add(Me.BtnBuscarUnidadB)
        Me.UiTabPage20.Controls.Add(Me.BtnBuscarUnidadA)
        Me.UiTabPage20.Controls.Add(Me.txtmatudmedidaab_6)
        Me.UiTabPage20.Controls.Add(Me.txtmatudmedidaab_5)
        Me.UiTabPage20.Controls.Add(Me.txtmatudmedidaab_4)
        Me.UiTabPage20.Controls.Add(Me.txtmatudmedidaab_3)
        Me.UiTabPage20.Controls.Add(Me.txtmatudmedidaab_2)
        Me.UiTabPage20.Controls.Add(Me.txtmatudmedidaab_1)
        Me.UiTabPage20.Controls.Add(Me.txtmatudmedidaab_0)
        Me.UiTabPage20.Key = "matudmedidaab"
        Me.UiTabPage20.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage20.Name = "UiTabPage20"
        Me.UiTabPage20.Size = New System.Drawing.Size(973, 73)
        Me.UiTabPage20.TabIndex = 251
        Me.UiTabPage20.Tag = "400"
        Me.UiTabPage20.Text = "Uds. de Medida Factor"
        '
        'LabelEx69
        '
        Me.LabelEx69.AutoSize = True
        Me.LabelEx69.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx69.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx69.Location = New System.Drawing.Point(295, 6)
        Me.LabelEx69.Name = "LabelEx69"
        Me.LabelEx69.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx69.TabIndex = 423453
        Me.LabelEx69.Text = "Factor"
        '
        'LabelEx68
        '
        Me.LabelEx68.AutoSize = True
        Me.LabelEx68.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx68.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx68.Location = New System.Drawing.Point(189, 6)
        Me.LabelEx68.Name = "LabelEx68"
        Me.LabelEx68.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx68.TabIndex = 423452
        Me.LabelEx68.Text = "Unidad B"
        '
        'LabelEx67
        '
        Me.LabelEx67.AutoSize = True
        Me.LabelEx67.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx67.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx67.Location = New System.Drawing.Point(51, 5)
        Me.LabelEx67.Name = "LabelEx67"
        Me.LabelEx67.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx67.TabIndex = 423450
        Me.LabelEx67.Text = "Unidad A"
        '
        'BtnBuscarUnidadB
        '
        Me.BtnBuscarUnidadB.Location = New System.Drawing.Point(169, 49)
        Me.BtnBuscarUnidadB.Name = "BtnBuscarUnidadB"
        Me.BtnBuscarUnidadB.Size = New System.Drawing.Size(120, 25)
        Me.BtnBuscarUnidadB.TabIndex = 4234521
        Me.BtnBuscarUnidadB.Values.Text = "Buscar Unidad"
        '
        'BtnBuscarUnidadA
        '
        Me.BtnBuscarUnidadA.Location = New System.Drawing.Point(51, 49)
        Me.BtnBuscarUnidadA.Name = "BtnBuscarUnidadA"
        Me.BtnBuscarUnidadA.Size = New System.Drawing.Size(120, 25)
        Me.BtnBuscarUnidadA.TabIndex = 4234520
        Me.BtnBuscarUnidadA.Values.Text = "Buscar Unidad"
        '
        'txtmatudmedidaab_6
        '
        Me.txtmatudmedidaab_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_6.CbBuscarEntidad = Nothing
        Me.txtmatudmedidaab_6.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_6.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_6.CbEsRequerido = False
        Me.txtmatudmedidaab_6.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatudmedidaab_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatudmedidaab_6.CbUserValues = Nothing
        Me.txtmatudmedidaab_6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatudmedidaab_6.ForeColor = System.Drawing.Color.Red
        Me.txtmatudmedidaab_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_6.Location = New System.Drawing.Point(169, 23)
        Me.txtmatudmedidaab_6.Name = "txtmatudmedidaab_6"
        Me.txtmatudmedidaab_6.ReadOnly = True
        Me.txtmatudmedidaab_6.Size = New System.Drawing.Size(119, 21)
        Me.txtmatudmedidaab_6.TabIndex = 1221212
        Me.txtmatudmedidaab_6.Tag = "6"
        '
        'txtmatudmedidaab_5
        '
        Me.txtmatudmedidaab_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_5.CbBuscarEntidad = "tipunidadmedida"
        Me.txtmatudmedidaab_5.CbBuscarPosicion = 1
        Me.txtmatudmedidaab_5.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_5.CbEsRequerido = False
        Me.txtmatudmedidaab_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatudmedidaab_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatudmedidaab_5.CbUserValues = Nothing
        Me.txtmatudmedidaab_5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatudmedidaab_5.ForeColor = System.Drawing.Color.Red
        Me.txtmatudmedidaab_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_5.Location = New System.Drawing.Point(295, 23)
        Me.txtmatudmedidaab_5.Name = "txtmatudmedidaab_5"
        Me.txtmatudmedidaab_5.ReadOnly = True
        Me.txtmatudmedidaab_5.Size = New System.Drawing.Size(76, 21)
        Me.txtmatudmedidaab_5.TabIndex = 712221212
        Me.txtmatudmedidaab_5.Tag = "5"
        '
        'txtmatudmedidaab_4
        '
        Me.txtmatudmedidaab_4.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_4.CbBuscarEntidad = ""
        Me.txtmatudmedidaab_4.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_4.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_4.CbEsRequerido = False
        Me.txtmatudmedidaab_4.CbFormat = CLPTextBox.tbFormats.tbNumeric
        Me.txtmatudmedidaab_4.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtmatudmedidaab_4.CbUserValues = Nothing
        Me.txtmatudmedidaab_4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatudmedidaab_4.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_4.Location = New System.Drawing.Point(295, 49)
        Me.txtmatudmedidaab_4.Name = "txtmatudmedidaab_4"
        Me.txtmatudmedidaab_4.Size = New System.Drawing.Size(76, 21)
        Me.txtmatudmedidaab_4.TabIndex = 6
        Me.txtmatudmedidaab_4.Tag = "4"
        Me.txtmatudmedidaab_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatudmedidaab_3
        '
        Me.txtmatudmedidaab_3.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_3.CbBuscarEntidad = ""
        Me.txtmatudmedidaab_3.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_3.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_3.CbEsRequerido = False
        Me.txtmatudmedidaab_3.CbFormat = CLPTextBox.tbFormats.tbNumeric
        Me.txtmatudmedidaab_3.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtmatudmedidaab_3.CbUserValues = Nothing
        Me.txtmatudmedidaab_3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatudmedidaab_3.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_3.Location = New System.Drawing.Point(169, 75)
        Me.txtmatudmedidaab_3.Name = "txtmatudmedidaab_3"
        Me.txtmatudmedidaab_3.Size = New System.Drawing.Size(119, 21)
        Me.txtmatudmedidaab_3.TabIndex = 5
        Me.txtmatudmedidaab_3.Tag = "6"
        Me.txtmatudmedidaab_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatudmedidaab_2
        '
        Me.txtmatudmedidaab_2.BackColor = System.Drawing.Color.White
        Me.txtmatudmedidaab_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_2.CbBuscarEntidad = ""
        Me.txtmatudmedidaab_2.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_2.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_2.CbEsRequerido = False
        Me.txtmatudmedidaab_2.CbFormat = CLPTextBox.tbFormats.tbNumeric
        Me.txtmatudmedidaab_2.CbTipoTexto = CLPTextBox.TipTexto.Numeric
        Me.txtmatudmedidaab_2.CbUserValues = Nothing
        Me.txtmatudmedidaab_2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatudmedidaab_2.ForeColor = System.Drawing.Color.Black
        Me.txtmatudmedidaab_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_2.Location = New System.Drawing.Point(51, 75)
        Me.txtmatudmedidaab_2.Name = "txtmatudmedidaab_2"
        Me.txtmatudmedidaab_2.Size = New System.Drawing.Size(119, 21)
        Me.txtmatudmedidaab_2.TabIndex = 4
        Me.txtmatudmedidaab_2.Tag = "4"
        Me.txtmatudmedidaab_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtmatudmedidaab_1
        '
        Me.txtmatudmedidaab_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_1.CbBuscarEntidad = Nothing
        Me.txtmatudmedidaab_1.CbBuscarPosicion = 0
        Me.txtmatudmedidaab_1.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_1.CbEsRequerido = False
        Me.txtmatudmedidaab_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatudmedidaab_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatudmedidaab_1.CbUserValues = Nothing
        Me.txtmatudmedidaab_1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatudmedidaab_1.ForeColor = System.Drawing.Color.Red
        Me.txtmatudmedidaab_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_1.Location = New System.Drawing.Point(51, 23)
        Me.txtmatudmedidaab_1.Name = "txtmatudmedidaab_1"
        Me.txtmatudmedidaab_1.ReadOnly = True
        Me.txtmatudmedidaab_1.Size = New System.Drawing.Size(119, 21)
        Me.txtmatudmedidaab_1.TabIndex = 712221212
        Me.txtmatudmedidaab_1.Tag = "1"
        '
        'txtmatudmedidaab_0
        '
        Me.txtmatudmedidaab_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtmatudmedidaab_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmatudmedidaab_0.CbBuscarEntidad = "tipunidadmedida"
        Me.txtmatudmedidaab_0.CbBuscarPosicion = 1
        Me.txtmatudmedidaab_0.CbDecimals = CType(2, Byte)
        Me.txtmatudmedidaab_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtmatudmedidaab_0.CbEsRequerido = False
        Me.txtmatudmedidaab_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtmatudmedidaab_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtmatudmedidaab_0.CbUserValues = Nothing
        Me.txtmatudmedidaab_0.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmatudmedidaab_0.ForeColor = System.Drawing.Color.Red
        Me.txtmatudmedidaab_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtmatudmedidaab_0.Location = New System.Drawing.Point(51, 23)
        Me.txtmatudmedidaab_0.Name = "txtmatudmedidaab_0"
        Me.txtmatudmedidaab_0.ReadOnly = True
        Me.txtmatudmedidaab_0.Size = New System.Drawing.Size(119, 21)
        Me.txtmatudmedidaab_0.TabIndex = 712221212
        Me.txtmatudmedidaab_0.Tag = "0"
        '
    End Sub

End Class

Partial Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PryGestion_F_General))
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Key = "pryalbaranemitido"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "-1"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Key = "pryalbaranrecibido"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "-1"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.LabelEx6)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_6)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_3)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_4)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_5)
        Me.UiTabPage3.Controls.Add(Me.cliente_3)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarCliente_Mantenimiento)
        Me.UiTabPage3.Controls.Add(Me.LabelEx55)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_9)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_8)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_7)
        Me.UiTabPage3.Controls.Add(Me.cmbprycontratomantenimiento_2)
        Me.UiTabPage3.Controls.Add(Me.LabelEx18)
        Me.UiTabPage3.Controls.Add(Me.LabelEx17)
        Me.UiTabPage3.Controls.Add(Me.LabelEx5)
        Me.UiTabPage3.Controls.Add(Me.LabelEx16)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_1)
        Me.UiTabPage3.Controls.Add(Me.LabelEx11)
        Me.UiTabPage3.Controls.Add(Me.LabelEx12)
        Me.UiTabPage3.Controls.Add(Me.LabelEx14)
        Me.UiTabPage3.Controls.Add(Me.txtprycontratomantenimiento_0)
        Me.UiTabPage3.Controls.Add(Me.LabelEx15)
        Me.UiTabPage3.Key = "prycontratomantenimiento"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "300"
        Me.UiTabPage3.Text = "Contrato Mantenimiento"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(322, 11)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx6.TabIndex = 162
        Me.LabelEx6.Text = "Horas :"
        '
        'txtprycontratomantenimiento_6
        '
        Me.txtprycontratomantenimiento_6.BackColor = System.Drawing.Color.White
        Me.txtprycontratomantenimiento_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprycontratomantenimiento_6.CbBuscarEntidad = Nothing
        Me.txtprycontratomantenimiento_6.CbBuscarPosicion = 0
        Me.txtprycontratomantenimiento_6.CbDecimals = CType(2, Byte)
        Me.txtprycontratomantenimiento_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprycontratomantenimiento_6.CbEsRequerido = False
        Me.txtprycontratomantenimiento_6.CbFormat = CType(7, CLPTextBox.tbFormats)
        Me.txtprycontratomantenimiento_6.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtprycontratomantenimiento_6.CbUserValues = Nothing
        Me.txtprycontratomantenimiento_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_6.ForeColor = System.Drawing.Color.Black
        Me.txtprycontratomantenimiento_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_6.Location = New System.Drawing.Point(360, 92)
        Me.txtprycontratomantenimiento_6.MaxLength = 50
        Me.txtprycontratomantenimiento_6.Name = "txtprycontratomantenimiento_6"
        Me.txtprycontratomantenimiento_6.Size = New System.Drawing.Size(109, 20)
        Me.txtprycontratomantenimiento_6.TabIndex = 10291
        Me.txtprycontratomantenimiento_6.Tag = "6"
        Me.txtprycontratomantenimiento_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprycontratomantenimiento_3
        '
        Me.txtprycontratomantenimiento_3.BackColor = System.Drawing.Color.White
        Me.txtprycontratomantenimiento_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprycontratomantenimiento_3.CbBuscarEntidad = Nothing
        Me.txtprycontratomantenimiento_3.CbBuscarPosicion = 0
        Me.txtprycontratomantenimiento_3.CbDecimals = CType(2, Byte)
        Me.txtprycontratomantenimiento_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprycontratomantenimiento_3.CbEsRequerido = False
        Me.txtprycontratomantenimiento_3.CbFormat = CType(7, CLPTextBox.tbFormats)
        Me.txtprycontratomantenimiento_3.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtprycontratomantenimiento_3.CbUserValues = Nothing
        Me.txtprycontratomantenimiento_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_3.ForeColor = System.Drawing.Color.Black
        Me.txtprycontratomantenimiento_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_3.Location = New System.Drawing.Point(349, 33)
        Me.txtprycontratomantenimiento_3.MaxLength = 50
        Me.txtprycontratomantenimiento_3.Name = "txtprycontratomantenimiento_3"
        Me.txtprycontratomantenimiento_3.Size = New System.Drawing.Size(48, 20)
        Me.txtprycontratomantenimiento_3.TabIndex = 10291
        Me.txtprycontratomantenimiento_3.Tag = "3"
        Me.txtprycontratomantenimiento_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprycontratomantenimiento_4
        '
        Me.txtprycontratomantenimiento_4.BackColor = System.Drawing.Color.White
        Me.txtprycontratomantenimiento_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprycontratomantenimiento_4.CbBuscarEntidad = Nothing
        Me.txtprycontratomantenimiento_4.CbBuscarPosicion = 0
        Me.txtprycontratomantenimiento_4.CbDecimals = CType(2, Byte)
        Me.txtprycontratomantenimiento_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprycontratomantenimiento_4.CbEsRequerido = False
        Me.txtprycontratomantenimiento_4.CbFormat = CType(7, CLPTextBox.tbFormats)
        Me.txtprycontratomantenimiento_4.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtprycontratomantenimiento_4.CbUserValues = Nothing
        Me.txtprycontratomantenimiento_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_4.ForeColor = System.Drawing.Color.Black
        Me.txtprycontratomantenimiento_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_4.Location = New System.Drawing.Point(469, 32)
        Me.txtprycontratomantenimiento_4.MaxLength = 50
        Me.txtprycontratomantenimiento_4.Name = "txtprycontratomantenimiento_4"
        Me.txtprycontratomantenimiento_4.Size = New System.Drawing.Size(63, 20)
        Me.txtprycontratomantenimiento_4.TabIndex = 10291
        Me.txtprycontratomantenimiento_4.Tag = "4"
        Me.txtprycontratomantenimiento_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtprycontratomantenimiento_5
        '
        Me.txtprycontratomantenimiento_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprycontratomantenimiento_5.CbBuscarEntidad = Nothing
        Me.txtprycontratomantenimiento_5.CbBuscarPosicion = 0
        Me.txtprycontratomantenimiento_5.CbDecimals = CType(2, Byte)
        Me.txtprycontratomantenimiento_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprycontratomantenimiento_5.CbEsRequerido = False
        Me.txtprycontratomantenimiento_5.CbFormat = CType(7, CLPTextBox.tbFormats)
        Me.txtprycontratomantenimiento_5.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtprycontratomantenimiento_5.CbUserValues = Nothing
        Me.txtprycontratomantenimiento_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_5.ForeColor = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_5.Location = New System.Drawing.Point(608, 32)
        Me.txtprycontratomantenimiento_5.MaxLength = 10
        Me.txtprycontratomantenimiento_5.Name = "txtprycontratomantenimiento_5"
        Me.txtprycontratomantenimiento_5.ReadOnly = True
        Me.txtprycontratomantenimiento_5.Size = New System.Drawing.Size(55, 20)
        Me.txtprycontratomantenimiento_5.TabIndex = 10291
        Me.txtprycontratomantenimiento_5.Tag = "5"
        Me.txtprycontratomantenimiento_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cliente_3
        '
        Me.cliente_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cliente_3.CbBuscarEntidad = "Cliente"
        Me.cliente_3.CbBuscarPosicion = 1
        Me.cliente_3.CbDecimals = CType(2, Byte)
        Me.cliente_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cliente_3.CbEsRequerido = False
        Me.cliente_3.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.cliente_3.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.cliente_3.CbUserValues = Nothing
        Me.cliente_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cliente_3.ForeColor = System.Drawing.Color.Red
        Me.cliente_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cliente_3.Location = New System.Drawing.Point(40, 92)
        Me.cliente_3.Name = "cliente_3"
        Me.cliente_3.ReadOnly = True
        Me.cliente_3.Size = New System.Drawing.Size(304, 20)
        Me.cliente_3.TabIndex = 10168
        Me.cliente_3.Tag = "10"
        '
        'BtnBuscarCliente_Mantenimiento
        '
        Me.BtnBuscarCliente_Mantenimiento.Location = New System.Drawing.Point(11, 91)
        Me.BtnBuscarCliente_Mantenimiento.Name = "BtnBuscarCliente_Mantenimiento"
        Me.BtnBuscarCliente_Mantenimiento.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente_Mantenimiento.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_Mantenimiento.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente_Mantenimiento.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_Mantenimiento.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente_Mantenimiento.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_Mantenimiento.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_Mantenimiento.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_Mantenimiento.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_Mantenimiento.TabIndex = 10167
        Me.BtnBuscarCliente_Mantenimiento.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente_Mantenimiento, "Buscar Cliente")
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(35, 76)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx55.TabIndex = 164
        Me.LabelEx55.Text = "Nombre Cliente"
        '
        'txtprycontratomantenimiento_9
        '
        Me.txtprycontratomantenimiento_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprycontratomantenimiento_9.CbBuscarEntidad = "Cliente"
        Me.txtprycontratomantenimiento_9.CbBuscarPosicion = 0
        Me.txtprycontratomantenimiento_9.CbDecimals = CType(2, Byte)
        Me.txtprycontratomantenimiento_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprycontratomantenimiento_9.CbEsRequerido = False
        Me.txtprycontratomantenimiento_9.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtprycontratomantenimiento_9.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtprycontratomantenimiento_9.CbUserValues = Nothing
        Me.txtprycontratomantenimiento_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_9.ForeColor = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_9.Location = New System.Drawing.Point(67, 92)
        Me.txtprycontratomantenimiento_9.Name = "txtprycontratomantenimiento_9"
        Me.txtprycontratomantenimiento_9.ReadOnly = True
        Me.txtprycontratomantenimiento_9.Size = New System.Drawing.Size(34, 20)
        Me.txtprycontratomantenimiento_9.TabIndex = 163
        Me.txtprycontratomantenimiento_9.Tag = "9"
        '
        'txtprycontratomantenimiento_8
        '
        Me.txtprycontratomantenimiento_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_8.Checked = False
        Me.txtprycontratomantenimiento_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtprycontratomantenimiento_8.Location = New System.Drawing.Point(189, 35)
        Me.txtprycontratomantenimiento_8.Name = "txtprycontratomantenimiento_8"
        Me.txtprycontratomantenimiento_8.ShowCheckBox = True
        Me.txtprycontratomantenimiento_8.Size = New System.Drawing.Size(107, 20)
        Me.txtprycontratomantenimiento_8.TabIndex = 6
        Me.txtprycontratomantenimiento_8.Tag = "8"
        '
        'txtprycontratomantenimiento_7
        '
        Me.txtprycontratomantenimiento_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtprycontratomantenimiento_7.Location = New System.Drawing.Point(63, 34)
        Me.txtprycontratomantenimiento_7.Name = "txtprycontratomantenimiento_7"
        Me.txtprycontratomantenimiento_7.Size = New System.Drawing.Size(93, 20)
        Me.txtprycontratomantenimiento_7.TabIndex = 5
        Me.txtprycontratomantenimiento_7.Tag = "7"
        '
        'cmbprycontratomantenimiento_2
        '
        Me.cmbprycontratomantenimiento_2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprycontratomantenimiento_2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprycontratomantenimiento_2.BackColor = System.Drawing.Color.White
        Me.cmbprycontratomantenimiento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbprycontratomantenimiento_2.CbBuscarEntidad = "tipcontrato"
        Me.cmbprycontratomantenimiento_2.CbBuscarPosicion = 0
        Me.cmbprycontratomantenimiento_2.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbprycontratomantenimiento_2.ContextMenuStrip = Me.CMCombo
        Me.cmbprycontratomantenimiento_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbprycontratomantenimiento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbprycontratomantenimiento_2.ForeColor = System.Drawing.Color.Black
        Me.cmbprycontratomantenimiento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbprycontratomantenimiento_2.FormattingEnabled = True
        Me.cmbprycontratomantenimiento_2.Location = New System.Drawing.Point(478, 91)
        Me.cmbprycontratomantenimiento_2.Name = "cmbprycontratomantenimiento_2"
        Me.cmbprycontratomantenimiento_2.Size = New System.Drawing.Size(192, 21)
        Me.cmbprycontratomantenimiento_2.TabIndex = 0
        Me.cmbprycontratomantenimiento_2.Tag = "2"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(322, 37)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(26, 13)
        Me.LabelEx18.TabIndex = 162
        Me.LabelEx18.Text = "Nº :"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(356, 76)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(115, 13)
        Me.LabelEx17.TabIndex = 161
        Me.LabelEx17.Text = "Tiempo Respuesta "
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(18, 13)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx5.TabIndex = 160
        Me.LabelEx5.Text = "Fecha :"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(20, 38)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx16.TabIndex = 160
        Me.LabelEx16.Text = "Inicio :"
        '
        'txtprycontratomantenimiento_1
        '
        Me.txtprycontratomantenimiento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprycontratomantenimiento_1.CbBuscarEntidad = Nothing
        Me.txtprycontratomantenimiento_1.CbBuscarPosicion = 0
        Me.txtprycontratomantenimiento_1.CbDecimals = CType(2, Byte)
        Me.txtprycontratomantenimiento_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprycontratomantenimiento_1.CbEsRequerido = False
        Me.txtprycontratomantenimiento_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtprycontratomantenimiento_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtprycontratomantenimiento_1.CbUserValues = Nothing
        Me.txtprycontratomantenimiento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_1.ForeColor = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_1.Location = New System.Drawing.Point(230, 92)
        Me.txtprycontratomantenimiento_1.Name = "txtprycontratomantenimiento_1"
        Me.txtprycontratomantenimiento_1.ReadOnly = True
        Me.txtprycontratomantenimiento_1.Size = New System.Drawing.Size(51, 20)
        Me.txtprycontratomantenimiento_1.TabIndex = 159
        Me.txtprycontratomantenimiento_1.Tag = "1"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(538, 37)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx11.TabIndex = 158
        Me.LabelEx11.Text = "Restantes :"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(475, 76)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx12.TabIndex = 157
        Me.LabelEx12.Text = "Contrato"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(403, 35)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx14.TabIndex = 156
        Me.LabelEx14.Text = "Gastadas :"
        '
        'txtprycontratomantenimiento_0
        '
        Me.txtprycontratomantenimiento_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtprycontratomantenimiento_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprycontratomantenimiento_0.CbBuscarEntidad = Nothing
        Me.txtprycontratomantenimiento_0.CbBuscarPosicion = 0
        Me.txtprycontratomantenimiento_0.CbDecimals = CType(2, Byte)
        Me.txtprycontratomantenimiento_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtprycontratomantenimiento_0.CbEsRequerido = False
        Me.txtprycontratomantenimiento_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtprycontratomantenimiento_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtprycontratomantenimiento_0.CbUserValues = Nothing
        Me.txtprycontratomantenimiento_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtprycontratomantenimiento_0.ForeColor = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtprycontratomantenimiento_0.Location = New System.Drawing.Point(245, 92)
        Me.txtprycontratomantenimiento_0.Name = "txtprycontratomantenimiento_0"
        Me.txtprycontratomantenimiento_0.ReadOnly = True
        Me.txtprycontratomantenimiento_0.Size = New System.Drawing.Size(36, 20)
        Me.txtprycontratomantenimiento_0.TabIndex = 155
        Me.txtprycontratomantenimiento_0.Tag = "0"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(160, 38)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx15.TabIndex = 154
        Me.LabelEx15.Text = "Fin :"
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Key = "pryfacturaemitida"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "-1"
        Me.UiTabPage4.Text = "Facturas Emitidas"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Key = "pryfacturarecibida"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "-1"
        Me.UiTabPage5.Text = "Facturas Recibidas"
        '
        'UiTabPage6
        '
        Me.UiTabPage6.Key = "prygestioncobro"
        Me.UiTabPage6.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage6.Name = "UiTabPage6"
        Me.UiTabPage6.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage6.TabIndex = 11
        Me.UiTabPage6.Tag = "-1"
        Me.UiTabPage6.Text = "Gestión Cobro"
        '
        'UiTabPage7
        '
        Me.UiTabPage7.Key = "prygestionpago"
        Me.UiTabPage7.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage7.Name = "UiTabPage7"
        Me.UiTabPage7.Size = New System.Drawing.Size(970, 305)
        Me.UiTabPage7.TabIndex = 12
        Me.UiTabPage7.Tag = "-1"
        Me.UiTabPage7.Text = "Gestión Pago"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(16, 17)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx1.TabIndex = 146
        Me.LabelEx1.Text = "Inicio : "
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(350, 17)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(29, 13)
        Me.LabelEx2.TabIndex = 147
        Me.LabelEx2.Text = "Fin :"
        '
        'text_1
        '
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_1.Location = New System.Drawing.Point(58, 13)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(96, 20)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
        '
        'text_3
        '
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.Checked = False
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_3.Location = New System.Drawing.Point(378, 13)
        Me.text_3.Name = "text_3"
        Me.text_3.ShowCheckBox = True
        Me.text_3.Size = New System.Drawing.Size(105, 20)
        Me.text_3.TabIndex = 2
        Me.text_3.Tag = "3"
        '
        'LabelEx47
        '
        Me.LabelEx47.AutoSize = True
        Me.LabelEx47.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx47.Location = New System.Drawing.Point(160, 17)
        Me.LabelEx47.Name = "LabelEx47"
        Me.LabelEx47.Size = New System.Drawing.Size(79, 13)
        Me.LabelEx47.TabIndex = 153
        Me.LabelEx47.Text = "Fin Prevista :"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.Checked = False
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_2.Location = New System.Drawing.Point(242, 13)
        Me.text_2.Name = "text_2"
        Me.text_2.ShowCheckBox = True
        Me.text_2.Size = New System.Drawing.Size(106, 20)
        Me.text_2.TabIndex = 1
        Me.text_2.Tag = "2"
        '
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(66, 52)
        Me.BtnBuscarCliente.Name = "BtnBuscarCliente"
        Me.BtnBuscarCliente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.TabIndex = 10238
        Me.BtnBuscarCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        '
        'BtnBuscarPersonal1
        '
        Me.BtnBuscarPersonal1.Location = New System.Drawing.Point(29, 45)
        Me.BtnBuscarPersonal1.Name = "BtnBuscarPersonal1"
        Me.BtnBuscarPersonal1.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal1.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal1.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal1.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal1.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal1.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal1.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal1.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal1.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal1.TabIndex = 10244
        Me.BtnBuscarPersonal1.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal1, "Buscar Personal")
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(40, 45)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 10244
        Me.BtnBuscarProveedor.Tag = "personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor, "Buscar Personal")
        '
        'BtnCambiarRutaWord
        '
        Me.BtnCambiarRutaWord.Location = New System.Drawing.Point(522, 162)
        Me.BtnCambiarRutaWord.Name = "BtnCambiarRutaWord"
        Me.BtnCambiarRutaWord.Size = New System.Drawing.Size(80, 20)
        Me.BtnCambiarRutaWord.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRutaWord.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRutaWord.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRutaWord.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRutaWord.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRutaWord.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRutaWord.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRutaWord.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRutaWord.StateTracking.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnCambiarRutaWord.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnCambiarRutaWord.TabIndex = 10183
        Me.BtnCambiarRutaWord.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnCambiarRutaWord, "Cambiar Ruta Documento")
        Me.BtnCambiarRutaWord.Values.Text = "Elegir Ruta"
        '
        'BtnVisualizarDocumento
        '
        Me.BtnVisualizarDocumento.Location = New System.Drawing.Point(605, 162)
        Me.BtnVisualizarDocumento.Name = "BtnVisualizarDocumento"
        Me.BtnVisualizarDocumento.Size = New System.Drawing.Size(137, 20)
        Me.BtnVisualizarDocumento.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnVisualizarDocumento.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnVisualizarDocumento.StateDisabled.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnVisualizarDocumento.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnVisualizarDocumento.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnVisualizarDocumento.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
    End Sub

End Class

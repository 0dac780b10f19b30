Partial Class Inmovilizado_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inmovilizado_F_General))
        Me.txtinmmantenimiento_5.Size = New System.Drawing.Size(648, 20)
        Me.txtinmmantenimiento_5.TabIndex = 3
        Me.txtinmmantenimiento_5.Tag = "5"
        Me.txtinmmantenimiento_8.BackColor = System.Drawing.Color.White
        Me.txtinmmantenimiento_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmmantenimiento_8.CbBuscarEntidad = Nothing
        Me.txtinmmantenimiento_8.CbBuscarPosicion = 0
        Me.txtinmmantenimiento_8.CbDecimals = CType(2, Byte)
        Me.txtinmmantenimiento_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmmantenimiento_8.CbEsRequerido = False
        Me.txtinmmantenimiento_8.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtinmmantenimiento_8.CbTipoTexto = CLPTextBox.TipTexto.MasDosDecimales
        Me.txtinmmantenimiento_8.CbUserValues = Nothing
        Me.txtinmmantenimiento_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_8.ForeColor = System.Drawing.Color.Black
        Me.txtinmmantenimiento_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_8.Location = New System.Drawing.Point(60, 151)
        Me.txtinmmantenimiento_8.Multiline = True
        Me.txtinmmantenimiento_8.Name = "txtinmmantenimiento_8"
        Me.txtinmmantenimiento_8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtinmmantenimiento_8.Size = New System.Drawing.Size(648, 107)
        Me.txtinmmantenimiento_8.TabIndex = 4
        Me.txtinmmantenimiento_8.Tag = "8"
        '
        'BtnBuscarProveedor2
        '
        Me.BtnBuscarProveedor2.Location = New System.Drawing.Point(228, 71)
        Me.BtnBuscarProveedor2.Name = "BtnBuscarProveedor2"
        Me.BtnBuscarProveedor2.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor2.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor2.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor2.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor2.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor2.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor2.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor2.TabIndex = 10166
        Me.BtnBuscarProveedor2.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor2, "Buscar  Proveedor")
        Me.BtnBuscarProveedor2.Values.Text = ""
        Me.BtnBuscarProveedor2.Visible = False
        '
        'BtnBucarPersonal2
        '
        Me.BtnBucarPersonal2.Location = New System.Drawing.Point(228, 71)
        Me.BtnBucarPersonal2.Name = "BtnBucarPersonal2"
        Me.BtnBucarPersonal2.Size = New System.Drawing.Size(26, 21)
        Me.BtnBucarPersonal2.StateDisabled.Back.Image = CType(resources.GetObject("BtnBucarPersonal2.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBucarPersonal2.StateNormal.Back.Image = CType(resources.GetObject("BtnBucarPersonal2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBucarPersonal2.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBucarPersonal2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBucarPersonal2.StateNormal.Border.Image = CType(resources.GetObject("BtnBucarPersonal2.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBucarPersonal2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBucarPersonal2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StatePressed.Back.Image = CType(resources.GetObject("BtnBucarPersonal2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBucarPersonal2.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBucarPersonal2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBucarPersonal2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StateTracking.Back.Image = CType(resources.GetObject("BtnBucarPersonal2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBucarPersonal2.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBucarPersonal2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBucarPersonal2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBucarPersonal2.TabIndex = 10165
        Me.BtnBucarPersonal2.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBucarPersonal2, "Buscar Personal")
        Me.BtnBucarPersonal2.Values.Text = ""
        '
        'proveedor3_1
        '
        Me.proveedor3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor3_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor3_1.CbBuscarEntidad = "Proveedor"
        Me.proveedor3_1.CbBuscarPosicion = 1
        Me.proveedor3_1.CbDecimals = CType(2, Byte)
        Me.proveedor3_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor3_1.CbEsRequerido = False
        Me.proveedor3_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.proveedor3_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedor3_1.CbUserValues = Nothing
        Me.proveedor3_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor3_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor3_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor3_1.Location = New System.Drawing.Point(260, 73)
        Me.proveedor3_1.Name = "proveedor3_1"
        Me.proveedor3_1.ReadOnly = True
        Me.proveedor3_1.Size = New System.Drawing.Size(447, 20)
        Me.proveedor3_1.TabIndex = 10077
        Me.proveedor3_1.Tag = "9"
        Me.proveedor3_1.Visible = False
        '
        'lblenlazador3
        '
        Me.lblenlazador3.AutoSize = True
        Me.lblenlazador3.BackColor = System.Drawing.Color.Transparent
        Me.lblenlazador3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblenlazador3.Location = New System.Drawing.Point(263, 57)
        Me.lblenlazador3.Name = "lblenlazador3"
        Me.lblenlazador3.Size = New System.Drawing.Size(134, 13)
        Me.lblenlazador3.TabIndex = 10147
        Me.lblenlazador3.Text = "Opción Mantenimiento"
        Me.lblenlazador3.Visible = False
        '
        'lblEnlazador2
        '
        Me.lblEnlazador2.AutoSize = True
        Me.lblEnlazador2.BackColor = System.Drawing.Color.Transparent
        Me.lblEnlazador2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblEnlazador2.Location = New System.Drawing.Point(261, 57)
        Me.lblEnlazador2.Name = "lblEnlazador2"
        Me.lblEnlazador2.Size = New System.Drawing.Size(134, 13)
        Me.lblEnlazador2.TabIndex = 10147
        Me.lblEnlazador2.Text = "Opción Mantenimiento"
        Me.lblEnlazador2.Visible = False
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx23.Location = New System.Drawing.Point(60, 56)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx23.TabIndex = 10082
        Me.LabelEx23.Text = "Mantenimiento"
        '
        'cmbinmmantenimiento_4
        '
        Me.cmbinmmantenimiento_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbinmmantenimiento_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinmmantenimiento_4.BackColor = System.Drawing.Color.White
        Me.cmbinmmantenimiento_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbinmmantenimiento_4.CbBuscarEntidad = "tipmantenimiento"
        Me.cmbinmmantenimiento_4.CbBuscarPosicion = 0
        Me.cmbinmmantenimiento_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbinmmantenimiento_4.ContextMenuStrip = Me.CMCombo
        Me.cmbinmmantenimiento_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbinmmantenimiento_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbinmmantenimiento_4.ForeColor = System.Drawing.Color.Black
        Me.cmbinmmantenimiento_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbinmmantenimiento_4.FormattingEnabled = True
        Me.cmbinmmantenimiento_4.Location = New System.Drawing.Point(60, 72)
        Me.cmbinmmantenimiento_4.Name = "cmbinmmantenimiento_4"
        Me.cmbinmmantenimiento_4.Size = New System.Drawing.Size(165, 21)
        Me.cmbinmmantenimiento_4.TabIndex = 2
        Me.cmbinmmantenimiento_4.Tag = "4"
        '
        'personal2_1
        '
        Me.personal2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal2_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal2_1.CbBuscarEntidad = "Personal"
        Me.personal2_1.CbBuscarPosicion = 1
        Me.personal2_1.CbDecimals = CType(2, Byte)
        Me.personal2_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal2_1.CbEsRequerido = False
        Me.personal2_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.personal2_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal2_1.CbUserValues = Nothing
        Me.personal2_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal2_1.ForeColor = System.Drawing.Color.Red
        Me.personal2_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal2_1.Location = New System.Drawing.Point(260, 73)
        Me.personal2_1.Name = "personal2_1"
        Me.personal2_1.ReadOnly = True
        Me.personal2_1.Size = New System.Drawing.Size(447, 20)
        Me.personal2_1.TabIndex = 10090
        Me.personal2_1.Tag = "10"
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx21.Location = New System.Drawing.Point(63, 136)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(105, 13)
        Me.LabelEx21.TabIndex = 10083
        Me.LabelEx21.Text = "Tareas a Realizar"
        '
        'txtinmmantenimiento_7
        '
        Me.txtinmmantenimiento_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmmantenimiento_7.CbBuscarEntidad = "Proveedor"
        Me.txtinmmantenimiento_7.CbBuscarPosicion = 0
        Me.txtinmmantenimiento_7.CbDecimals = CType(2, Byte)
        Me.txtinmmantenimiento_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmmantenimiento_7.CbEsRequerido = False
        Me.txtinmmantenimiento_7.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtinmmantenimiento_7.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmmantenimiento_7.CbUserValues = Nothing
        Me.txtinmmantenimiento_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_7.ForeColor = System.Drawing.Color.Red
        Me.txtinmmantenimiento_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_7.Location = New System.Drawing.Point(300, 73)
        Me.txtinmmantenimiento_7.Name = "txtinmmantenimiento_7"
        Me.txtinmmantenimiento_7.ReadOnly = True
        Me.txtinmmantenimiento_7.Size = New System.Drawing.Size(32, 20)
        Me.txtinmmantenimiento_7.TabIndex = 10089
        Me.txtinmmantenimiento_7.Tag = "7"
        Me.txtinmmantenimiento_7.Visible = False
        '
        'txtinmmantenimiento_0
        '
        Me.txtinmmantenimiento_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmmantenimiento_0.CbBuscarEntidad = Nothing
        Me.txtinmmantenimiento_0.CbBuscarPosicion = 0
        Me.txtinmmantenimiento_0.CbDecimals = CType(2, Byte)
        Me.txtinmmantenimiento_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmmantenimiento_0.CbEsRequerido = False
        Me.txtinmmantenimiento_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtinmmantenimiento_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmmantenimiento_0.CbUserValues = Nothing
        Me.txtinmmantenimiento_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_0.ForeColor = System.Drawing.Color.Red
        Me.txtinmmantenimiento_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_0.Location = New System.Drawing.Point(106, 161)
        Me.txtinmmantenimiento_0.Name = "txtinmmantenimiento_0"
        Me.txtinmmantenimiento_0.ReadOnly = True
        Me.txtinmmantenimiento_0.Size = New System.Drawing.Size(24, 20)
        Me.txtinmmantenimiento_0.TabIndex = 10084
        Me.txtinmmantenimiento_0.Tag = "0"
        '
        'txtinmmantenimiento_6
        '
        Me.txtinmmantenimiento_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmmantenimiento_6.CbBuscarEntidad = "Personal"
        Me.txtinmmantenimiento_6.CbBuscarPosicion = 0
        Me.txtinmmantenimiento_6.CbDecimals = CType(2, Byte)
        Me.txtinmmantenimiento_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmmantenimiento_6.CbEsRequerido = False
        Me.txtinmmantenimiento_6.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtinmmantenimiento_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmmantenimiento_6.CbUserValues = Nothing
        Me.txtinmmantenimiento_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_6.ForeColor = System.Drawing.Color.Red
        Me.txtinmmantenimiento_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_6.Location = New System.Drawing.Point(262, 73)
        Me.txtinmmantenimiento_6.Name = "txtinmmantenimiento_6"
        Me.txtinmmantenimiento_6.ReadOnly = True
        Me.txtinmmantenimiento_6.Size = New System.Drawing.Size(32, 20)
        Me.txtinmmantenimiento_6.TabIndex = 10076
        Me.txtinmmantenimiento_6.Tag = "6"
        '
        'txtinmmantenimiento_1
        '
        Me.txtinmmantenimiento_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmmantenimiento_1.CbBuscarEntidad = Nothing
        Me.txtinmmantenimiento_1.CbBuscarPosicion = 0
        Me.txtinmmantenimiento_1.CbDecimals = CType(2, Byte)
        Me.txtinmmantenimiento_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmmantenimiento_1.CbEsRequerido = False
        Me.txtinmmantenimiento_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtinmmantenimiento_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmmantenimiento_1.CbUserValues = Nothing
        Me.txtinmmantenimiento_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_1.ForeColor = System.Drawing.Color.Red
        Me.txtinmmantenimiento_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_1.Location = New System.Drawing.Point(147, 161)
        Me.txtinmmantenimiento_1.Name = "txtinmmantenimiento_1"
        Me.txtinmmantenimiento_1.ReadOnly = True
        Me.txtinmmantenimiento_1.Size = New System.Drawing.Size(24, 20)
        Me.txtinmmantenimiento_1.TabIndex = 10088
        Me.txtinmmantenimiento_1.Tag = "1"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(970, 446)
        Me.ShapeContainer4.TabIndex = 10171
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(20, 8)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(368, 37)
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
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.MasDosDecimales
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(171, 12)
        Me.text_2.MaxLength = 100
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(471, 20)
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
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.MasDosDecimales
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(4, 12)
        Me.text_1.MaxLength = 20
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(153, 20)
        Me.text_1.TabIndex = 0
        Me.text_1.Tag = "1"
        Me.text_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.text_0.Location = New System.Drawing.Point(10, 12)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(32, 20)
        Me.text_0.TabIndex = 2424242
        Me.text_0.Tag = "0"
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx60.Location = New System.Drawing.Point(5, -2)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx60.TabIndex = 10033
        Me.LabelEx60.Text = "Ref/ Nº Serie"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(649, -2)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx5.TabIndex = 10034
        Me.LabelEx5.Text = "Familia"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(169, -2)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx7.TabIndex = 10035
        Me.LabelEx7.Text = "Nombre"
        '
        'BtnBuscarInmMantenimiento
        '
        Me.BtnBuscarInmMantenimiento.Location = New System.Drawing.Point(71, 109)
        Me.BtnBuscarInmMantenimiento.Name = "BtnBuscarInmMantenimiento"
        Me.BtnBuscarInmMantenimiento.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarInmMantenimiento.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarInmMantenimiento.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarInmMantenimiento.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarInmMantenimiento.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarInmMantenimiento.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarInmMantenimiento.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarInmMantenimiento.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarInmMantenimiento.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmMantenimiento.TabIndex = 10164
        Me.BtnBuscarInmMantenimiento.Tag = "inmmantenimiento"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarInmMantenimiento, "Buscar Inmovilizado Mantenimiento")
        Me.BtnBuscarInmMantenimiento.Values.Text = ""
        '
        'BtnBuscarProveedor_InmReal
        '
        Me.BtnBuscarProveedor_InmReal.Location = New System.Drawing.Point(241, 70)
        Me.BtnBuscarProveedor_InmReal.Name = "BtnBuscarProveedor_InmReal"
        Me.BtnBuscarProveedor_InmReal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor_InmReal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor_InmReal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor_InmReal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor_InmReal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor_InmReal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor_InmReal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarProveedor_InmReal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_InmReal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_InmReal.TabIndex = 10175
        Me.BtnBuscarProveedor_InmReal.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor_InmReal, "Buscar  Proveedor")
        Me.BtnBuscarProveedor_InmReal.Values.Text = ""
        Me.BtnBuscarProveedor_InmReal.Visible = False
        '
        'BtnBuscarPersonal_InmReal
        '
        Me.BtnBuscarPersonal_InmReal.Location = New System.Drawing.Point(241, 70)
        Me.BtnBuscarPersonal_InmReal.Name = "BtnBuscarPersonal_InmReal"
        Me.BtnBuscarPersonal_InmReal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal_InmReal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal_InmReal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal_InmReal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal_InmReal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal_InmReal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal_InmReal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal_InmReal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal_InmReal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal_InmReal.TabIndex = 10174
        Me.BtnBuscarPersonal_InmReal.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal_InmReal, "Buscar Personal")
        Me.BtnBuscarPersonal_InmReal.Values.Text = ""
        '
        'text_3
        '
        Me.text_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.CbBuscarEntidad = "tipfamiliainmovilizado"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.text_3.ContextMenuStrip = Me.CMCombo
        Me.text_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.FormattingEnabled = True
        Me.text_3.Location = New System.Drawing.Point(652, 11)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(212, 21)
        Me.text_3.TabIndex = 2
        Me.text_3.Tag = "3"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.BtnBuscarProveedor_InmReal)
        Me.UiTabPage5.Controls.Add(Me.BtnBuscarPersonal_InmReal)
        Me.UiTabPage5.Controls.Add(Me.personal_2)
        Me.UiTabPage5.Controls.Add(Me.lblinmreal1)
        Me.UiTabPage5.Controls.Add(Me.lblinmreal)
        Me.UiTabPage5.Controls.Add(Me.LabelEx29)
        Me.UiTabPage5.Controls.Add(Me.cmbinmrealmantenimiento_4)
        Me.UiTabPage5.Controls.Add(Me.proveedor_2)
        Me.UiTabPage5.Controls.Add(Me.txtinmrealmantenimiento_6)
        Me.UiTabPage5.Controls.Add(Me.txtinmrealmantenimiento_5)
        Me.UiTabPage5.Controls.Add(Me.inmmantenimiento_2)
        Me.UiTabPage5.Controls.Add(Me.txtinmrealmantenimiento_3)
        Me.UiTabPage5.Controls.Add(Me.BtnBuscarInmMantenimiento)
        Me.UiTabPage5.Controls.Add(Me.inmmantenimiento_1)
        Me.UiTabPage5.Controls.Add(Me.txtinmrealmantenimiento_1)
        Me.UiTabPage5.Controls.Add(Me.txtinmrealmantenimiento_0)
        Me.UiTabPage5.Controls.Add(Me.LabelEx28)
        Me.UiTabPage5.Controls.Add(Me.LabelEx18)
        Me.UiTabPage5.Controls.Add(Me.LabelEx20)
        Me.UiTabPage5.Controls.Add(Me.txtinmrealmantenimiento_2)
        Me.UiTabPage5.Key = "inmrealmantenimiento"
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(970, 446)
        Me.UiTabPage5.TabIndex = 10
        Me.UiTabPage5.Tag = "250"
        Me.UiTabPage5.Text = "Realización Mantenimiento"
        '
        'personal_2
        '
        Me.personal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_2.CbBuscarEntidad = "Personal"
        Me.personal_2.CbBuscarPosicion = 1
        Me.personal_2.CbDecimals = CType(2, Byte)
        Me.personal_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_2.CbEsRequerido = False
        Me.personal_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.personal_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_2.CbUserValues = Nothing
        Me.personal_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_2.ForeColor = System.Drawing.Color.Red
        Me.personal_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_2.Location = New System.Drawing.Point(270, 72)
        Me.personal_2.Name = "personal_2"
        Me.personal_2.ReadOnly = True
        Me.personal_2.Size = New System.Drawing.Size(470, 20)
        Me.personal_2.TabIndex = 10169
        Me.personal_2.Tag = "7"
        Me.personal_2.Visible = False
        '
        'lblinmreal1
        '
        Me.lblinmreal1.AutoSize = True
        Me.lblinmreal1.BackColor = System.Drawing.Color.Transparent
        Me.lblinmreal1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblinmreal1.Location = New System.Drawing.Point(273, 56)
        Me.lblinmreal1.Name = "lblinmreal1"
        Me.lblinmreal1.Size = New System.Drawing.Size(134, 13)
        Me.lblinmreal1.TabIndex = 10173
        Me.lblinmreal1.Text = "Opción Mantenimiento"
        Me.lblinmreal1.Visible = False
        '
        'lblinmreal
        '
        Me.lblinmreal.AutoSize = True
        Me.lblinmreal.BackColor = System.Drawing.Color.Transparent
        Me.lblinmreal.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblinmreal.Location = New System.Drawing.Point(271, 56)
        Me.lblinmreal.Name = "lblinmreal"
        Me.lblinmreal.Size = New System.Drawing.Size(134, 13)
        Me.lblinmreal.TabIndex = 10173
        Me.lblinmreal.Text = "Opción Mantenimiento"
        Me.lblinmreal.Visible = False
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx29.Location = New System.Drawing.Point(73, 55)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx29.TabIndex = 10170
        Me.LabelEx29.Text = "Mantenimiento"
        '
        'cmbinmrealmantenimiento_4
        '
        Me.cmbinmrealmantenimiento_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbinmrealmantenimiento_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinmrealmantenimiento_4.BackColor = System.Drawing.Color.White
        Me.cmbinmrealmantenimiento_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbinmrealmantenimiento_4.CbBuscarEntidad = "tipmantenimiento"
        Me.cmbinmrealmantenimiento_4.CbBuscarPosicion = 0
        Me.cmbinmrealmantenimiento_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbinmrealmantenimiento_4.ContextMenuStrip = Me.CMCombo
        Me.cmbinmrealmantenimiento_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbinmrealmantenimiento_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbinmrealmantenimiento_4.ForeColor = System.Drawing.Color.Black
        Me.cmbinmrealmantenimiento_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbinmrealmantenimiento_4.FormattingEnabled = True
        Me.cmbinmrealmantenimiento_4.Location = New System.Drawing.Point(71, 71)
        Me.cmbinmrealmantenimiento_4.Name = "cmbinmrealmantenimiento_4"
        Me.cmbinmrealmantenimiento_4.Size = New System.Drawing.Size(165, 21)
        Me.cmbinmrealmantenimiento_4.TabIndex = 1
        Me.cmbinmrealmantenimiento_4.Tag = "4"
        '
        'proveedor_2
        '
        Me.proveedor_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_2.CbBuscarEntidad = "Proveedor"
        Me.proveedor_2.CbBuscarPosicion = 1
        Me.proveedor_2.CbDecimals = CType(2, Byte)
        Me.proveedor_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_2.CbEsRequerido = False
        Me.proveedor_2.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.proveedor_2.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedor_2.CbUserValues = Nothing
        Me.proveedor_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_2.ForeColor = System.Drawing.Color.Red
        Me.proveedor_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_2.Location = New System.Drawing.Point(275, 72)
        Me.proveedor_2.Name = "proveedor_2"
        Me.proveedor_2.ReadOnly = True
        Me.proveedor_2.Size = New System.Drawing.Size(465, 20)
        Me.proveedor_2.TabIndex = 10172
        Me.proveedor_2.Tag = "8"
        '
        'txtinmrealmantenimiento_6
        '
        Me.txtinmrealmantenimiento_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmrealmantenimiento_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class

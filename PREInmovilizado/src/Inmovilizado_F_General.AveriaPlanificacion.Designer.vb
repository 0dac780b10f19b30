Partial Class Inmovilizado_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inmovilizado_F_General))
        Me.txtinmgarantia_7.ForeColor = System.Drawing.Color.Black
        Me.txtinmgarantia_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmgarantia_7.Location = New System.Drawing.Point(413, 96)
        Me.txtinmgarantia_7.MaxLength = 9
        Me.txtinmgarantia_7.Name = "txtinmgarantia_7"
        Me.txtinmgarantia_7.Size = New System.Drawing.Size(154, 20)
        Me.txtinmgarantia_7.TabIndex = 3
        Me.txtinmgarantia_7.Tag = "7"
        Me.txtinmgarantia_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(256, 80)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx10.TabIndex = 10037
        Me.LabelEx10.Text = "Teléfono"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(37, 157)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(153, 13)
        Me.LabelEx11.TabIndex = 10036
        Me.LabelEx11.Text = "Dirección Servicio Técnico"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(28, 16)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx31.TabIndex = 10035
        Me.LabelEx31.Text = "Fecha : "
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(28, 38)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx12.TabIndex = 10035
        Me.LabelEx12.Text = "Inicio :"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(417, 80)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(30, 13)
        Me.LabelEx13.TabIndex = 10034
        Me.LabelEx13.Text = "Fáx "
        '
        'txtinmgarantia_0
        '
        Me.txtinmgarantia_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmgarantia_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmgarantia_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmgarantia_0.CbBuscarEntidad = Nothing
        Me.txtinmgarantia_0.CbBuscarPosicion = 0
        Me.txtinmgarantia_0.CbDecimals = CType(2, Byte)
        Me.txtinmgarantia_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmgarantia_0.CbEsRequerido = False
        Me.txtinmgarantia_0.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.txtinmgarantia_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmgarantia_0.CbUserValues = Nothing
        Me.txtinmgarantia_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmgarantia_0.ForeColor = System.Drawing.Color.Red
        Me.txtinmgarantia_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmgarantia_0.Location = New System.Drawing.Point(343, 132)
        Me.txtinmgarantia_0.Name = "txtinmgarantia_0"
        Me.txtinmgarantia_0.ReadOnly = True
        Me.txtinmgarantia_0.Size = New System.Drawing.Size(24, 20)
        Me.txtinmgarantia_0.TabIndex = 10033
        Me.txtinmgarantia_0.Tag = "0"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(100, 210)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx14.TabIndex = 10032
        Me.LabelEx14.Text = "Observaciones"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5, Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 446)
        Me.ShapeContainer2.TabIndex = 10048
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(247, 71)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(487, 50)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(23, 22)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(291, 36)
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.txtinmcontrolaveria_2)
        Me.UiTabPage3.Controls.Add(Me.personal_1)
        Me.UiTabPage3.Controls.Add(Me.proveedor2_1)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarProveedorCA)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage3.Controls.Add(Me.cmbinmcontrolaveria_3)
        Me.UiTabPage3.Controls.Add(Me.LblEstadoProv)
        Me.UiTabPage3.Controls.Add(Me.lblEstadoPer)
        Me.UiTabPage3.Controls.Add(Me.txtinmcontrolaveria_8)
        Me.UiTabPage3.Controls.Add(Me.txtinmcontrolaveria_4)
        Me.UiTabPage3.Controls.Add(Me.txtinmcontrolaveria_5)
        Me.UiTabPage3.Controls.Add(Me.txtinmcontrolaveria_1)
        Me.UiTabPage3.Controls.Add(Me.txtinmcontrolaveria_7)
        Me.UiTabPage3.Controls.Add(Me.LabelEx22)
        Me.UiTabPage3.Controls.Add(Me.LabelEx24)
        Me.UiTabPage3.Controls.Add(Me.LabelEx32)
        Me.UiTabPage3.Controls.Add(Me.LabelEx25)
        Me.UiTabPage3.Controls.Add(Me.txtinmcontrolaveria_0)
        Me.UiTabPage3.Controls.Add(Me.LabelEx27)
        Me.UiTabPage3.Controls.Add(Me.cmbinmcontrolaveria_6)
        Me.UiTabPage3.Controls.Add(Me.LabelEx17)
        Me.UiTabPage3.Controls.Add(Me.ShapeContainer3)
        Me.UiTabPage3.Key = "inmcontrolaveria"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 446)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "200"
        Me.UiTabPage3.Text = "Control Avería"
        '
        'txtinmcontrolaveria_2
        '
        Me.txtinmcontrolaveria_2.BackColor = System.Drawing.Color.White
        Me.txtinmcontrolaveria_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmcontrolaveria_2.CbBuscarEntidad = Nothing
        Me.txtinmcontrolaveria_2.CbBuscarPosicion = 0
        Me.txtinmcontrolaveria_2.CbDecimals = CType(2, Byte)
        Me.txtinmcontrolaveria_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmcontrolaveria_2.CbEsRequerido = False
        Me.txtinmcontrolaveria_2.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.txtinmcontrolaveria_2.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtinmcontrolaveria_2.CbUserValues = Nothing
        Me.txtinmcontrolaveria_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmcontrolaveria_2.ForeColor = System.Drawing.Color.Black
        Me.txtinmcontrolaveria_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_2.Location = New System.Drawing.Point(53, 146)
        Me.txtinmcontrolaveria_2.Multiline = True
        Me.txtinmcontrolaveria_2.Name = "txtinmcontrolaveria_2"
        Me.txtinmcontrolaveria_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtinmcontrolaveria_2.Size = New System.Drawing.Size(676, 146)
        Me.txtinmcontrolaveria_2.TabIndex = 4
        Me.txtinmcontrolaveria_2.Tag = "2"
        '
        'personal_1
        '
        Me.personal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_1.CbBuscarEntidad = "Personal"
        Me.personal_1.CbBuscarPosicion = 1
        Me.personal_1.CbDecimals = CType(2, Byte)
        Me.personal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_1.CbEsRequerido = False
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(367, 105)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(362, 20)
        Me.personal_1.TabIndex = 10067
        Me.personal_1.Tag = "10"
        Me.personal_1.Visible = False
        '
        'proveedor2_1
        '
        Me.proveedor2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor2_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor2_1.CbBuscarEntidad = "Proveedor"
        Me.proveedor2_1.CbBuscarPosicion = 1
        Me.proveedor2_1.CbDecimals = CType(2, Byte)
        Me.proveedor2_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor2_1.CbEsRequerido = False
        Me.proveedor2_1.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.proveedor2_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedor2_1.CbUserValues = Nothing
        Me.proveedor2_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor2_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor2_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor2_1.Location = New System.Drawing.Point(367, 105)
        Me.proveedor2_1.Name = "proveedor2_1"
        Me.proveedor2_1.ReadOnly = True
        Me.proveedor2_1.Size = New System.Drawing.Size(362, 20)
        Me.proveedor2_1.TabIndex = 10027
        Me.proveedor2_1.Tag = "9"
        Me.proveedor2_1.Visible = False
        '
        'BtnBuscarProveedorCA
        '
        Me.BtnBuscarProveedorCA.Location = New System.Drawing.Point(338, 104)
        Me.BtnBuscarProveedorCA.Name = "BtnBuscarProveedorCA"
        Me.BtnBuscarProveedorCA.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedorCA.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedorCA.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedorCA.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedorCA.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedorCA.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedorCA.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarProveedorCA.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedorCA.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedorCA.TabIndex = 10164
        Me.BtnBuscarProveedorCA.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedorCA, "Buscar  Proveedor")
        Me.BtnBuscarProveedorCA.Values.Text = ""
        Me.BtnBuscarProveedorCA.Visible = False
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(338, 104)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 10163
        Me.BtnBuscarPersonal.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal, "Buscar Personal")
        Me.BtnBuscarPersonal.Values.Text = ""
        Me.BtnBuscarPersonal.Visible = False
        '
        'cmbinmcontrolaveria_3
        '
        Me.cmbinmcontrolaveria_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbinmcontrolaveria_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinmcontrolaveria_3.BackColor = System.Drawing.Color.White
        Me.cmbinmcontrolaveria_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbinmcontrolaveria_3.CbBuscarEntidad = "tipestadoinmcontrolaveria"
        Me.cmbinmcontrolaveria_3.CbBuscarPosicion = 0
        Me.cmbinmcontrolaveria_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.cmbinmcontrolaveria_3.ContextMenuStrip = Me.CMCombo
        Me.cmbinmcontrolaveria_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbinmcontrolaveria_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbinmcontrolaveria_3.ForeColor = System.Drawing.Color.Black
        Me.cmbinmcontrolaveria_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbinmcontrolaveria_3.FormattingEnabled = True
        Me.cmbinmcontrolaveria_3.Location = New System.Drawing.Point(53, 104)
        Me.cmbinmcontrolaveria_3.Name = "cmbinmcontrolaveria_3"
        Me.cmbinmcontrolaveria_3.Size = New System.Drawing.Size(138, 21)
        Me.cmbinmcontrolaveria_3.TabIndex = 2
        Me.cmbinmcontrolaveria_3.Tag = "3"
        '
        'LblEstadoProv
        '
        Me.LblEstadoProv.AutoSize = True
        Me.LblEstadoProv.BackColor = System.Drawing.Color.Transparent
        Me.LblEstadoProv.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LblEstadoProv.Location = New System.Drawing.Point(370, 89)
        Me.LblEstadoProv.Name = "LblEstadoProv"
        Me.LblEstadoProv.Size = New System.Drawing.Size(60, 13)
        Me.LblEstadoProv.TabIndex = 10080
        Me.LblEstadoProv.Text = "Nombre ?"
        Me.LblEstadoProv.Visible = False
        '
        'lblEstadoPer
        '
        Me.lblEstadoPer.AutoSize = True
        Me.lblEstadoPer.BackColor = System.Drawing.Color.Transparent
        Me.lblEstadoPer.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstadoPer.Location = New System.Drawing.Point(370, 89)
        Me.lblEstadoPer.Name = "lblEstadoPer"
        Me.lblEstadoPer.Size = New System.Drawing.Size(60, 13)
        Me.lblEstadoPer.TabIndex = 10080
        Me.lblEstadoPer.Text = "Nombre ?"
        Me.lblEstadoPer.Visible = False
        '
        'txtinmcontrolaveria_8
        '
        Me.txtinmcontrolaveria_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmcontrolaveria_8.CbBuscarEntidad = "Personal"
        Me.txtinmcontrolaveria_8.CbBuscarPosicion = 0
        Me.txtinmcontrolaveria_8.CbDecimals = CType(2, Byte)
        Me.txtinmcontrolaveria_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmcontrolaveria_8.CbEsRequerido = False
        Me.txtinmcontrolaveria_8.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.txtinmcontrolaveria_8.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmcontrolaveria_8.CbUserValues = Nothing
        Me.txtinmcontrolaveria_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmcontrolaveria_8.ForeColor = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_8.Location = New System.Drawing.Point(423, 105)
        Me.txtinmcontrolaveria_8.Name = "txtinmcontrolaveria_8"
        Me.txtinmcontrolaveria_8.ReadOnly = True
        Me.txtinmcontrolaveria_8.Size = New System.Drawing.Size(32, 20)
        Me.txtinmcontrolaveria_8.TabIndex = 10066
        Me.txtinmcontrolaveria_8.Tag = "8"
        Me.txtinmcontrolaveria_8.Visible = False
        '
        'txtinmcontrolaveria_4
        '
        Me.txtinmcontrolaveria_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmcontrolaveria_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtinmcontrolaveria_4.Location = New System.Drawing.Point(71, 37)
        Me.txtinmcontrolaveria_4.Name = "txtinmcontrolaveria_4"
        Me.txtinmcontrolaveria_4.Size = New System.Drawing.Size(95, 20)
        Me.txtinmcontrolaveria_4.TabIndex = 0
        Me.txtinmcontrolaveria_4.Tag = "4"
        '
        'txtinmcontrolaveria_5
        '
        Me.txtinmcontrolaveria_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_5.Checked = False
        Me.txtinmcontrolaveria_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmcontrolaveria_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtinmcontrolaveria_5.Location = New System.Drawing.Point(202, 37)
        Me.txtinmcontrolaveria_5.Name = "txtinmcontrolaveria_5"
        Me.txtinmcontrolaveria_5.ShowCheckBox = True
        Me.txtinmcontrolaveria_5.Size = New System.Drawing.Size(108, 20)
        Me.txtinmcontrolaveria_5.TabIndex = 1
        Me.txtinmcontrolaveria_5.Tag = "5"
        '
        'txtinmcontrolaveria_1
        '
        Me.txtinmcontrolaveria_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmcontrolaveria_1.CbBuscarEntidad = Nothing
        Me.txtinmcontrolaveria_1.CbBuscarPosicion = 0
        Me.txtinmcontrolaveria_1.CbDecimals = CType(2, Byte)
        Me.txtinmcontrolaveria_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmcontrolaveria_1.CbEsRequerido = False
        Me.txtinmcontrolaveria_1.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.txtinmcontrolaveria_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmcontrolaveria_1.CbUserValues = Nothing
        Me.txtinmcontrolaveria_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmcontrolaveria_1.ForeColor = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_1.Location = New System.Drawing.Point(283, 208)
        Me.txtinmcontrolaveria_1.Name = "txtinmcontrolaveria_1"
        Me.txtinmcontrolaveria_1.ReadOnly = True
        Me.txtinmcontrolaveria_1.Size = New System.Drawing.Size(24, 20)
        Me.txtinmcontrolaveria_1.TabIndex = 10065
        Me.txtinmcontrolaveria_1.Tag = "1"
        '
        'txtinmcontrolaveria_7
        '
        Me.txtinmcontrolaveria_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmcontrolaveria_7.CbBuscarEntidad = "Proveedor"
        Me.txtinmcontrolaveria_7.CbBuscarPosicion = 0
        Me.txtinmcontrolaveria_7.CbDecimals = CType(2, Byte)
        Me.txtinmcontrolaveria_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmcontrolaveria_7.CbEsRequerido = False
        Me.txtinmcontrolaveria_7.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.txtinmcontrolaveria_7.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmcontrolaveria_7.CbUserValues = Nothing
        Me.txtinmcontrolaveria_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmcontrolaveria_7.ForeColor = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_7.Location = New System.Drawing.Point(385, 105)
        Me.txtinmcontrolaveria_7.Name = "txtinmcontrolaveria_7"
        Me.txtinmcontrolaveria_7.ReadOnly = True
        Me.txtinmcontrolaveria_7.Size = New System.Drawing.Size(32, 20)
        Me.txtinmcontrolaveria_7.TabIndex = 10026
        Me.txtinmcontrolaveria_7.Tag = "7"
        Me.txtinmcontrolaveria_7.Visible = False
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx22.Location = New System.Drawing.Point(172, 41)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(32, 13)
        Me.LabelEx22.TabIndex = 10064
        Me.LabelEx22.Text = "Fin : "
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx24.Location = New System.Drawing.Point(56, 88)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx24.TabIndex = 10062
        Me.LabelEx24.Text = "Control Avería"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(27, 15)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx32.TabIndex = 10061
        Me.LabelEx32.Text = "Fecha Reparación : "
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx25.Location = New System.Drawing.Point(27, 41)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(47, 13)
        Me.LabelEx25.TabIndex = 10061
        Me.LabelEx25.Text = "Inicio : "
        '
        'txtinmcontrolaveria_0
        '
        Me.txtinmcontrolaveria_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmcontrolaveria_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmcontrolaveria_0.CbBuscarEntidad = Nothing
        Me.txtinmcontrolaveria_0.CbBuscarPosicion = 0
        Me.txtinmcontrolaveria_0.CbDecimals = CType(2, Byte)
        Me.txtinmcontrolaveria_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmcontrolaveria_0.CbEsRequerido = False
        Me.txtinmcontrolaveria_0.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.txtinmcontrolaveria_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtinmcontrolaveria_0.CbUserValues = Nothing
        Me.txtinmcontrolaveria_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmcontrolaveria_0.ForeColor = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmcontrolaveria_0.Location = New System.Drawing.Point(250, 208)
        Me.txtinmcontrolaveria_0.Name = "txtinmcontrolaveria_0"
        Me.txtinmcontrolaveria_0.ReadOnly = True
        Me.txtinmcontrolaveria_0.Size = New System.Drawing.Size(24, 20)
        Me.txtinmcontrolaveria_0.TabIndex = 10059
        Me.txtinmcontrolaveria_0.Tag = "0"
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx27.Location = New System.Drawing.Point(56, 131)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(112, 13)
        Me.LabelEx27.TabIndex = 10058
        Me.LabelEx27.Text = "Descripción Avería"
        '
        'cmbinmcontrolaveria_6
        '
        Me.cmbinmcontrolaveria_6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbinmcontrolaveria_6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinmcontrolaveria_6.BackColor = System.Drawing.Color.White
        Me.cmbinmcontrolaveria_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbinmcontrolaveria_6.CbBuscarEntidad = "tipaveria"
        Me.cmbinmcontrolaveria_6.CbBuscarPosicion = 0
        Me.cmbinmcontrolaveria_6.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Texto
        Me.cmbinmcontrolaveria_6.ContextMenuStrip = Me.CMCombo
        Me.cmbinmcontrolaveria_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbinmcontrolaveria_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbinmcontrolaveria_6.ForeColor = System.Drawing.Color.Black
        Me.cmbinmcontrolaveria_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbinmcontrolaveria_6.FormattingEnabled = True
        Me.cmbinmcontrolaveria_6.Location = New System.Drawing.Point(194, 104)
        Me.cmbinmcontrolaveria_6.Name = "cmbinmcontrolaveria_6"
        Me.cmbinmcontrolaveria_6.Size = New System.Drawing.Size(138, 21)
        Me.cmbinmcontrolaveria_6.TabIndex = 3
        Me.cmbinmcontrolaveria_6.Tag = "6"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(198, 88)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(44, 13)
        Me.LabelEx17.TabIndex = 10047
        Me.LabelEx17.Text = "Avería"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(970, 446)
        Me.ShapeContainer3.TabIndex = 10165
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(23, 22)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(293, 43)
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.LabelEx30)
        Me.UiTabPage4.Controls.Add(Me.LabelEx33)
        Me.UiTabPage4.Controls.Add(Me.LabelEx16)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_3)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_2)
        Me.UiTabPage4.Controls.Add(Me.lbl)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_5)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_8)
        Me.UiTabPage4.Controls.Add(Me.BtnBuscarProveedor2)
        Me.UiTabPage4.Controls.Add(Me.BtnBucarPersonal2)
        Me.UiTabPage4.Controls.Add(Me.proveedor3_1)
        Me.UiTabPage4.Controls.Add(Me.lblenlazador3)
        Me.UiTabPage4.Controls.Add(Me.lblEnlazador2)
        Me.UiTabPage4.Controls.Add(Me.LabelEx23)
        Me.UiTabPage4.Controls.Add(Me.cmbinmmantenimiento_4)
        Me.UiTabPage4.Controls.Add(Me.personal2_1)
        Me.UiTabPage4.Controls.Add(Me.LabelEx21)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_7)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_0)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_6)
        Me.UiTabPage4.Controls.Add(Me.txtinmmantenimiento_1)
        Me.UiTabPage4.Controls.Add(Me.ShapeContainer4)
        Me.UiTabPage4.Key = "inmmantenimiento"
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(970, 446)
        Me.UiTabPage4.TabIndex = 9
        Me.UiTabPage4.Tag = "250"
        Me.UiTabPage4.Text = "Planificación Mantenimiento"
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(193, 26)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(71, 13)
        Me.LabelEx30.TabIndex = 10170
        Me.LabelEx30.Text = "Realizado : "
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(24, 3)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx33.TabIndex = 10170
        Me.LabelEx33.Text = "Fecha  : "
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(22, 25)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(63, 13)
        Me.LabelEx16.TabIndex = 10170
        Me.LabelEx16.Text = "Prevista : "
        '
        'txtinmmantenimiento_3
        '
        Me.txtinmmantenimiento_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtinmmantenimiento_3.Location = New System.Drawing.Point(264, 22)
        Me.txtinmmantenimiento_3.Name = "txtinmmantenimiento_3"
        Me.txtinmmantenimiento_3.ShowCheckBox = True
        Me.txtinmmantenimiento_3.Size = New System.Drawing.Size(110, 20)
        Me.txtinmmantenimiento_3.TabIndex = 1
        Me.txtinmmantenimiento_3.Tag = "3"
        '
        'txtinmmantenimiento_2
        '
        Me.txtinmmantenimiento_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtinmmantenimiento_2.Location = New System.Drawing.Point(86, 22)
        Me.txtinmmantenimiento_2.Name = "txtinmmantenimiento_2"
        Me.txtinmmantenimiento_2.Size = New System.Drawing.Size(92, 20)
        Me.txtinmmantenimiento_2.TabIndex = 0
        Me.txtinmmantenimiento_2.Tag = "2"
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.BackColor = System.Drawing.Color.Transparent
        Me.lbl.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbl.Location = New System.Drawing.Point(63, 95)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(68, 13)
        Me.lbl.TabIndex = 10168
        Me.lbl.Text = "Frecuencia"
        '
        'txtinmmantenimiento_5
        '
        Me.txtinmmantenimiento_5.BackColor = System.Drawing.Color.White
        Me.txtinmmantenimiento_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtinmmantenimiento_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtinmmantenimiento_5.CbBuscarEntidad = Nothing
        Me.txtinmmantenimiento_5.CbBuscarPosicion = 0
        Me.txtinmmantenimiento_5.CbDecimals = CType(2, Byte)
        Me.txtinmmantenimiento_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtinmmantenimiento_5.CbEsRequerido = False
        Me.txtinmmantenimiento_5.CbFormat = CLPTextBox.tbFormats.Númerico
        Me.txtinmmantenimiento_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
        Me.txtinmmantenimiento_5.CbUserValues = Nothing
        Me.txtinmmantenimiento_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtinmmantenimiento_5.ForeColor = System.Drawing.Color.Black
        Me.txtinmmantenimiento_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtinmmantenimiento_5.Location = New System.Drawing.Point(60, 111)
        Me.txtinmmantenimiento_5.Name = "txtinmmantenimiento_5"
    End Sub

End Class

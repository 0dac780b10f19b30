Partial Class Cliente_F_General
    Inherits PREFormFicha.FormFicha

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cliente_F_General))
        Me.KryptonButton2.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton2.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton2.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton2.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton2.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton2.TabIndex = 10199
        Me.KryptonButton2.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.KryptonButton2, "Buscar Idioma Albarán")
        Me.KryptonButton2.Values.Text = My.Resources.Resources.cadena
        Me.KryptonButton1.Location = New System.Drawing.Point(40, 97)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton1.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton1.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton1.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton1.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton1.TabIndex = 10195
        Me.KryptonButton1.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.KryptonButton1, "Buscar Idioma Pedido")
        Me.KryptonButton1.Values.Text = My.Resources.Resources.cadena
        Me.KryptonButton4.Location = New System.Drawing.Point(40, 39)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(26, 21)
        Me.KryptonButton4.StateDisabled.Back.Image = CType(resources.GetObject("KryptonButton4.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton4.StateNormal.Back.Image = CType(resources.GetObject("KryptonButton4.StateNormal.Back.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton4.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton4.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton4.StateNormal.Border.Image = CType(resources.GetObject("KryptonButton4.StateNormal.Border.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateNormal.Content.LongText.Image = CType(resources.GetObject("KryptonButton4.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateNormal.Content.ShortText.Image = CType(resources.GetObject("KryptonButton4.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton4.StatePressed.Back.Image = CType(resources.GetObject("KryptonButton4.StatePressed.Back.Image"), System.Drawing.Image)
        Me.KryptonButton4.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton4.StatePressed.Content.LongText.Image = CType(resources.GetObject("KryptonButton4.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton4.StatePressed.Content.ShortText.Image = CType(resources.GetObject("KryptonButton4.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateTracking.Back.Image = CType(resources.GetObject("KryptonButton4.StateTracking.Back.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonButton4.StateTracking.Content.LongText.Image = CType(resources.GetObject("KryptonButton4.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.KryptonButton4.StateTracking.Content.ShortText.Image = CType(resources.GetObject("KryptonButton4.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.KryptonButton4.TabIndex = 10207
        Me.KryptonButton4.Tag = "tipidioma"
        Me.ToolTip1.SetToolTip(Me.KryptonButton4, "Buscar Idioma Factura")
        Me.KryptonButton4.Values.Text = My.Resources.Resources.cadena
        Me.text_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.CbBuscarEntidad = "tipcliente"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Bloqueado
        Me.text_3.ContextMenuStrip = Me.CMCombo
        Me.text_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.FormattingEnabled = True
        Me.text_3.Location = New System.Drawing.Point(679, 17)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(210, 21)
        Me.text_3.TabIndex = 2
        Me.text_3.Tag = "3"
        Me.UiTabPage13.Controls.Add(Me.txtcliencsatis_1)
        Me.UiTabPage13.Controls.Add(Me.txtcliencsatis_0)
        Me.UiTabPage13.Key = "cliencsatis"
        Me.UiTabPage13.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage13.Name = "UiTabPage13"
        Me.UiTabPage13.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage13.TabIndex = 18
        Me.UiTabPage13.Tag = "-1"
        Me.UiTabPage13.Text = "Encuestas de Satisfación"
        Me.txtcliencsatis_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliencsatis_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliencsatis_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliencsatis_1.CbBuscarEntidad = Nothing
        Me.txtcliencsatis_1.CbBuscarPosicion = 0
        Me.txtcliencsatis_1.CbDecimals = CType(2, Byte)
        Me.txtcliencsatis_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliencsatis_1.CbEsRequerido = False
        Me.txtcliencsatis_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtcliencsatis_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliencsatis_1.CbUserValues = Nothing
        Me.txtcliencsatis_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliencsatis_1.ForeColor = System.Drawing.Color.Red
        Me.txtcliencsatis_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliencsatis_1.Location = New System.Drawing.Point(134, 32)
        Me.txtcliencsatis_1.Name = "txtcliencsatis_1"
        Me.txtcliencsatis_1.ReadOnly = True
        Me.txtcliencsatis_1.Size = New System.Drawing.Size(21, 20)
        Me.txtcliencsatis_1.TabIndex = 1
        Me.txtcliencsatis_1.Tag = "1"
        Me.txtcliencsatis_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliencsatis_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliencsatis_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliencsatis_0.CbBuscarEntidad = Nothing
        Me.txtcliencsatis_0.CbBuscarPosicion = 0
        Me.txtcliencsatis_0.CbDecimals = CType(2, Byte)
        Me.txtcliencsatis_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliencsatis_0.CbEsRequerido = False
        Me.txtcliencsatis_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtcliencsatis_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliencsatis_0.CbUserValues = Nothing
        Me.txtcliencsatis_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliencsatis_0.ForeColor = System.Drawing.Color.Red
        Me.txtcliencsatis_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliencsatis_0.Location = New System.Drawing.Point(107, 32)
        Me.txtcliencsatis_0.Name = "txtcliencsatis_0"
        Me.txtcliencsatis_0.ReadOnly = True
        Me.txtcliencsatis_0.Size = New System.Drawing.Size(21, 20)
        Me.txtcliencsatis_0.TabIndex = 0
        Me.txtcliencsatis_0.Tag = "0"
        Me.UiTabPage14.Controls.Add(Me.txtcliagendacomericial_1)
        Me.UiTabPage14.Controls.Add(Me.txtcliagendacomericial_0)
        Me.UiTabPage14.Key = "cliagendacomericial"
        Me.UiTabPage14.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage14.Name = "UiTabPage14"
        Me.UiTabPage14.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage14.TabIndex = 19
        Me.UiTabPage14.Tag = "-1"
        Me.UiTabPage14.Text = "Agenda Comercial"
        Me.txtcliagendacomericial_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliagendacomericial_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliagendacomericial_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliagendacomericial_1.CbBuscarEntidad = Nothing
        Me.txtcliagendacomericial_1.CbBuscarPosicion = 0
        Me.txtcliagendacomericial_1.CbDecimals = CType(2, Byte)
        Me.txtcliagendacomericial_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliagendacomericial_1.CbEsRequerido = False
        Me.txtcliagendacomericial_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtcliagendacomericial_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliagendacomericial_1.CbUserValues = Nothing
        Me.txtcliagendacomericial_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliagendacomericial_1.ForeColor = System.Drawing.Color.Red
        Me.txtcliagendacomericial_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliagendacomericial_1.Location = New System.Drawing.Point(99, 46)
        Me.txtcliagendacomericial_1.Name = "txtcliagendacomericial_1"
        Me.txtcliagendacomericial_1.ReadOnly = True
        Me.txtcliagendacomericial_1.Size = New System.Drawing.Size(33, 20)
        Me.txtcliagendacomericial_1.TabIndex = 1
        Me.txtcliagendacomericial_1.Tag = "1"
        Me.txtcliagendacomericial_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliagendacomericial_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcliagendacomericial_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcliagendacomericial_0.CbBuscarEntidad = Nothing
        Me.txtcliagendacomericial_0.CbBuscarPosicion = 0
        Me.txtcliagendacomericial_0.CbDecimals = CType(2, Byte)
        Me.txtcliagendacomericial_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcliagendacomericial_0.CbEsRequerido = False
        Me.txtcliagendacomericial_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtcliagendacomericial_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtcliagendacomericial_0.CbUserValues = Nothing
        Me.txtcliagendacomericial_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcliagendacomericial_0.ForeColor = System.Drawing.Color.Red
        Me.txtcliagendacomericial_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcliagendacomericial_0.Location = New System.Drawing.Point(60, 46)
        Me.txtcliagendacomericial_0.Name = "txtcliagendacomericial_0"
        Me.txtcliagendacomericial_0.ReadOnly = True
        Me.txtcliagendacomericial_0.Size = New System.Drawing.Size(33, 20)
        Me.txtcliagendacomericial_0.TabIndex = 0
        Me.txtcliagendacomericial_0.Tag = "0"
        Me.UiTabPage15.Key = "clitarifaemitida"
        Me.UiTabPage15.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage15.Name = "UiTabPage15"
        Me.UiTabPage15.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage15.TabIndex = 20
        Me.UiTabPage15.Tag = "-1"
        Me.UiTabPage15.Text = "Tarifa"
        Me.UiTabPage16.Key = "clipedidodemitido"
        Me.UiTabPage16.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage16.Name = "UiTabPage16"
        Me.UiTabPage16.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage16.TabIndex = 21
        Me.UiTabPage16.Tag = "-1"
        Me.UiTabPage16.Text = "Pedido Venta"
        Me.UiTabPage17.Controls.Add(Me.material_1)
        Me.UiTabPage17.Controls.Add(Me.proveedor_1)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_10)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_13)
        Me.UiTabPage17.Controls.Add(Me.LabelEx44)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_8)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_12)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_11)
        Me.UiTabPage17.Controls.Add(Me.GroupBox1)
        Me.UiTabPage17.Controls.Add(Me.BtnBuscarProveedor)
        Me.UiTabPage17.Controls.Add(Me.lbldescsigno)
        Me.UiTabPage17.Controls.Add(Me.lbldesc)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_9)
        Me.UiTabPage17.Controls.Add(Me.lblProveedor)
        Me.UiTabPage17.Controls.Add(Me.LabelEx17)
        Me.UiTabPage17.Controls.Add(Me.LabelEx26)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_5)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_7)
        Me.UiTabPage17.Controls.Add(Me.LabelEx22)
        Me.UiTabPage17.Controls.Add(Me.LabelEx96)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_2)
        Me.UiTabPage17.Controls.Add(Me.BtnBuscarMaterial)
        Me.UiTabPage17.Controls.Add(Me.LabelEx93)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_4)
        Me.UiTabPage17.Controls.Add(Me.LabelEx95)
        Me.UiTabPage17.Controls.Add(Me.LabelEx91)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_6)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_3)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_1)
        Me.UiTabPage17.Controls.Add(Me.txtrlmatcli_0)
        Me.UiTabPage17.Key = "rlmatcli"
        Me.UiTabPage17.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage17.Name = "UiTabPage17"
        Me.UiTabPage17.Size = New System.Drawing.Size(970, 486)
        Me.UiTabPage17.TabIndex = 22
        Me.UiTabPage17.Tag = "300"
        Me.UiTabPage17.Text = "Material"
        Me.material_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.material_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.material_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.material_1.CbBuscarEntidad = "MatCli"
        Me.material_1.CbBuscarPosicion = 2
        Me.material_1.CbDecimals = CType(2, Byte)
        Me.material_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.material_1.CbEsRequerido = False
        Me.material_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.material_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.material_1.CbUserValues = Nothing
        Me.material_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.material_1.ForeColor = System.Drawing.Color.Red
        Me.material_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.material_1.Location = New System.Drawing.Point(47, 80)
        Me.material_1.Name = "material_1"
        Me.material_1.ReadOnly = True
        Me.material_1.Size = New System.Drawing.Size(416, 20)
        Me.material_1.TabIndex = 10323
        Me.material_1.Tag = "14"
        Me.proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_1.CbBuscarEntidad = "RLMatPro"
        Me.proveedor_1.CbBuscarPosicion = 2
        Me.proveedor_1.CbDecimals = CType(2, Byte)
        Me.proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_1.CbEsRequerido = False
        Me.proveedor_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.proveedor_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.proveedor_1.CbUserValues = Nothing
        Me.proveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_1.Location = New System.Drawing.Point(399, 157)
        Me.proveedor_1.Name = "proveedor_1"
        Me.proveedor_1.ReadOnly = True
        Me.proveedor_1.Size = New System.Drawing.Size(285, 20)
        Me.proveedor_1.TabIndex = 10315
        Me.proveedor_1.Tag = "15"
        Me.proveedor_1.Visible = False
        Me.txtrlmatcli_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_10.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtrlmatcli_10.CbBuscarPosicion = 0
        Me.txtrlmatcli_10.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_10.CbEsRequerido = False
        Me.txtrlmatcli_10.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_10.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_10.CbUserValues = Nothing
        Me.txtrlmatcli_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_10.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_10.Location = New System.Drawing.Point(433, 157)
        Me.txtrlmatcli_10.Name = "txtrlmatcli_10"
        Me.txtrlmatcli_10.ReadOnly = True
        Me.txtrlmatcli_10.Size = New System.Drawing.Size(125, 20)
        Me.txtrlmatcli_10.TabIndex = 10318
        Me.txtrlmatcli_10.Tag = "10"
        Me.txtrlmatcli_10.Text = "RBTNGENERICO"
        Me.txtrlmatcli_10.Visible = False
        Me.txtrlmatcli_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_13.CbBuscarEntidad = "RLMatPro"
        Me.txtrlmatcli_13.CbBuscarPosicion = 4
        Me.txtrlmatcli_13.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_13.CbEsRequerido = False
        Me.txtrlmatcli_13.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtrlmatcli_13.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_13.CbUserValues = Nothing
        Me.txtrlmatcli_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_13.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_13.Location = New System.Drawing.Point(691, 157)
        Me.txtrlmatcli_13.Name = "txtrlmatcli_13"
        Me.txtrlmatcli_13.ReadOnly = True
        Me.txtrlmatcli_13.Size = New System.Drawing.Size(59, 20)
        Me.txtrlmatcli_13.TabIndex = 10310
        Me.txtrlmatcli_13.Tag = "13"
        Me.txtrlmatcli_13.Text = "0"
        Me.txtrlmatcli_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtrlmatcli_13.Visible = False
        Me.LabelEx44.AutoSize = True
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(14, 14)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(122, 13)
        Me.LabelEx44.TabIndex = 10322
        Me.LabelEx44.Text = "Última Actualización"
        Me.txtrlmatcli_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtrlmatcli_8.Location = New System.Drawing.Point(25, 30)
        Me.txtrlmatcli_8.Name = "txtrlmatcli_8"
        Me.txtrlmatcli_8.Size = New System.Drawing.Size(96, 20)
        Me.txtrlmatcli_8.TabIndex = 0
        Me.txtrlmatcli_8.Tag = "8"
        Me.txtrlmatcli_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_12.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtrlmatcli_12.CbBuscarPosicion = 0
        Me.txtrlmatcli_12.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_12.CbEsRequerido = False
        Me.txtrlmatcli_12.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_12.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_12.CbUserValues = Nothing
        Me.txtrlmatcli_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_12.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_12.Location = New System.Drawing.Point(520, 157)
        Me.txtrlmatcli_12.Name = "txtrlmatcli_12"
        Me.txtrlmatcli_12.ReadOnly = True
        Me.txtrlmatcli_12.Size = New System.Drawing.Size(125, 20)
        Me.txtrlmatcli_12.TabIndex = 10320
        Me.txtrlmatcli_12.Tag = "12"
        Me.txtrlmatcli_12.Visible = False
        Me.txtrlmatcli_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtrlmatcli_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrlmatcli_11.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtrlmatcli_11.CbBuscarPosicion = 0
        Me.txtrlmatcli_11.CbDecimals = CType(2, Byte)
        Me.txtrlmatcli_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtrlmatcli_11.CbEsRequerido = False
        Me.txtrlmatcli_11.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtrlmatcli_11.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtrlmatcli_11.CbUserValues = Nothing
        Me.txtrlmatcli_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrlmatcli_11.ForeColor = System.Drawing.Color.Red
        Me.txtrlmatcli_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtrlmatcli_11.Location = New System.Drawing.Point(492, 157)
        Me.txtrlmatcli_11.Name = "txtrlmatcli_11"
        Me.txtrlmatcli_11.ReadOnly = True
        Me.txtrlmatcli_11.Size = New System.Drawing.Size(125, 20)
        Me.txtrlmatcli_11.TabIndex = 10319
        Me.txtrlmatcli_11.Tag = "11"
        Me.txtrlmatcli_11.Visible = False
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtTotalVenta)
        Me.GroupBox1.Controls.Add(Me.txtPrecioVenta)
        Me.GroupBox1.Controls.Add(Me.txtTotalGenerico)
        Me.GroupBox1.Controls.Add(Me.txtPrecioGenerico)
        Me.GroupBox1.Controls.Add(Me.txtTotalProveedor)
        Me.GroupBox1.Controls.Add(Me.txtPrecioProveedor)
        Me.GroupBox1.Controls.Add(Me.RbtnVenta)
        Me.GroupBox1.Controls.Add(Me.RbtnProveedor)
        Me.GroupBox1.Controls.Add(Me.LabelEx43)
        Me.GroupBox1.Controls.Add(Me.LabelEx55)
        Me.GroupBox1.Controls.Add(Me.tIncProveedor)
        Me.GroupBox1.Controls.Add(Me.tIncVenta)
        Me.GroupBox1.Controls.Add(Me.RbtnGenerico)
        Me.GroupBox1.Controls.Add(Me.tIncGenerico)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 119)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(346, 87)
        Me.GroupBox1.TabIndex = 10316
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo                          Precio"
        Me.txtTotalVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalVenta.CbBuscarEntidad = "Proveedor"
        Me.txtTotalVenta.CbBuscarPosicion = 2
        Me.txtTotalVenta.CbDecimals = CType(2, Byte)
        Me.txtTotalVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalVenta.CbEsRequerido = False
        Me.txtTotalVenta.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtTotalVenta.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalVenta.CbUserValues = Nothing
        Me.txtTotalVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalVenta.ForeColor = System.Drawing.Color.Red
        Me.txtTotalVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalVenta.Location = New System.Drawing.Point(280, 61)
        Me.txtTotalVenta.Name = "txtTotalVenta"
        Me.txtTotalVenta.ReadOnly = True
        Me.txtTotalVenta.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalVenta.TabIndex = 10311
        Me.txtTotalVenta.Tag = "3"
        Me.txtTotalVenta.Text = "0"
        Me.txtTotalVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalVenta.Visible = False
        Me.txtPrecioVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioVenta.CbBuscarEntidad = "Proveedor"
        Me.txtPrecioVenta.CbBuscarPosicion = 2
        Me.txtPrecioVenta.CbDecimals = CType(2, Byte)
        Me.txtPrecioVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioVenta.CbEsRequerido = False
        Me.txtPrecioVenta.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtPrecioVenta.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtPrecioVenta.CbUserValues = Nothing
        Me.txtPrecioVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioVenta.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioVenta.Location = New System.Drawing.Point(107, 61)
        Me.txtPrecioVenta.Name = "txtPrecioVenta"
        Me.txtPrecioVenta.ReadOnly = True
        Me.txtPrecioVenta.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioVenta.TabIndex = 10311
        Me.txtPrecioVenta.Tag = "3"
        Me.txtPrecioVenta.Text = "0"
        Me.txtPrecioVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioVenta.Visible = False
        Me.txtTotalGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalGenerico.CbBuscarEntidad = "Proveedor"
        Me.txtTotalGenerico.CbBuscarPosicion = 2
        Me.txtTotalGenerico.CbDecimals = CType(2, Byte)
        Me.txtTotalGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalGenerico.CbEsRequerido = False
        Me.txtTotalGenerico.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtTotalGenerico.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalGenerico.CbUserValues = Nothing
        Me.txtTotalGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtTotalGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalGenerico.Location = New System.Drawing.Point(280, 15)
        Me.txtTotalGenerico.Name = "txtTotalGenerico"
        Me.txtTotalGenerico.ReadOnly = True
        Me.txtTotalGenerico.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalGenerico.TabIndex = 10309
        Me.txtTotalGenerico.Tag = "1"
        Me.txtTotalGenerico.Text = "0"
        Me.txtTotalGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioGenerico.CbBuscarEntidad = "Proveedor"
        Me.txtPrecioGenerico.CbBuscarPosicion = 2
        Me.txtPrecioGenerico.CbDecimals = CType(2, Byte)
        Me.txtPrecioGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioGenerico.CbEsRequerido = False
        Me.txtPrecioGenerico.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtPrecioGenerico.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtPrecioGenerico.CbUserValues = Nothing
        Me.txtPrecioGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioGenerico.Location = New System.Drawing.Point(107, 15)
        Me.txtPrecioGenerico.Name = "txtPrecioGenerico"
        Me.txtPrecioGenerico.ReadOnly = True
        Me.txtPrecioGenerico.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioGenerico.TabIndex = 10309
        Me.txtPrecioGenerico.Tag = "1"
        Me.txtPrecioGenerico.Text = "0"
        Me.txtPrecioGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalProveedor.CbBuscarEntidad = "RLMatPro"
        Me.txtTotalProveedor.CbBuscarPosicion = 4
        Me.txtTotalProveedor.CbDecimals = CType(2, Byte)
        Me.txtTotalProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalProveedor.CbEsRequerido = False
        Me.txtTotalProveedor.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtTotalProveedor.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtTotalProveedor.CbUserValues = Nothing
        Me.txtTotalProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtTotalProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalProveedor.Location = New System.Drawing.Point(280, 38)
        Me.txtTotalProveedor.Name = "txtTotalProveedor"
        Me.txtTotalProveedor.ReadOnly = True
        Me.txtTotalProveedor.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalProveedor.TabIndex = 10310
        Me.txtTotalProveedor.Tag = "2"
        Me.txtTotalProveedor.Text = "0"
        Me.txtTotalProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalProveedor.Visible = False
        Me.txtPrecioProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioProveedor.CbBuscarEntidad = "RLMatPro"
        Me.txtPrecioProveedor.CbBuscarPosicion = 4
        Me.txtPrecioProveedor.CbDecimals = CType(2, Byte)
        Me.txtPrecioProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioProveedor.CbEsRequerido = False
        Me.txtPrecioProveedor.CbFormat = CLPTextBox.tbFormats.Currency
        Me.txtPrecioProveedor.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtPrecioProveedor.CbUserValues = Nothing
        Me.txtPrecioProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioProveedor.Location = New System.Drawing.Point(107, 38)
        Me.txtPrecioProveedor.Name = "txtPrecioProveedor"
        Me.txtPrecioProveedor.ReadOnly = True
        Me.txtPrecioProveedor.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioProveedor.TabIndex = 10310
        Me.txtPrecioProveedor.Tag = "2"
        Me.txtPrecioProveedor.Text = "0"
        Me.txtPrecioProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioProveedor.Visible = False
        Me.RbtnVenta.AutoSize = True
        Me.RbtnVenta.Enabled = False
        Me.RbtnVenta.Location = New System.Drawing.Point(21, 64)
        Me.RbtnVenta.Name = "RbtnVenta"
        Me.RbtnVenta.Size = New System.Drawing.Size(53, 17)
        Me.RbtnVenta.TabIndex = 10305
        Me.RbtnVenta.TabStop = True
        Me.RbtnVenta.Tag = "3"
        Me.RbtnVenta.Text = "Venta"
        Me.RbtnVenta.UseVisualStyleBackColor = True
        Me.RbtnProveedor.AutoSize = True
        Me.RbtnProveedor.Enabled = False
        Me.RbtnProveedor.Location = New System.Drawing.Point(21, 41)
        Me.RbtnProveedor.Name = "RbtnProveedor"
        Me.RbtnProveedor.Size = New System.Drawing.Size(75, 17)
        Me.RbtnProveedor.TabIndex = 10304
        Me.RbtnProveedor.TabStop = True
        Me.RbtnProveedor.Tag = "2"
        Me.RbtnProveedor.Text = "Proveedor"
        Me.RbtnProveedor.UseVisualStyleBackColor = True
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(187, -2)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx43.TabIndex = 10317
        Me.LabelEx43.Text = "Incremento %"
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(283, -1)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx55.TabIndex = 10317
        Me.LabelEx55.Text = "Total"
        Me.tIncProveedor.BackColor = System.Drawing.Color.White
        Me.tIncProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncProveedor.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.tIncProveedor.CbBuscarPosicion = 0
        Me.tIncProveedor.CbDecimals = CType(2, Byte)
        Me.tIncProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncProveedor.CbEsRequerido = False
        Me.tIncProveedor.CbFormat = CLPTextBox.tbFormats.Currency
        Me.tIncProveedor.CbTipoTexto = CLPTextBox.TipTexto.Obligatorio
        Me.tIncProveedor.CbUserValues = Nothing
        Me.tIncProveedor.Enabled = False
        Me.tIncProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncProveedor.ForeColor = System.Drawing.Color.Black
        Me.tIncProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncProveedor.Location = New System.Drawing.Point(190, 38)
        Me.tIncProveedor.Name = "tIncProveedor"
        Me.tIncProveedor.Size = New System.Drawing.Size(64, 20)
        Me.tIncProveedor.TabIndex = 10308
        Me.tIncProveedor.Tag = "2"
        Me.tIncProveedor.Text = "0"
        Me.tIncProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tIncProveedor.Visible = False
        Me.tIncVenta.BackColor = System.Drawing.Color.White
        Me.tIncVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncVenta.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.tIncVenta.CbBuscarPosicion = 0
        Me.tIncVenta.CbDecimals = CType(2, Byte)
        Me.tIncVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncVenta.CbEsRequerido = False
        Me.tIncVenta.CbFormat = CLPTextBox.tbFormats.Currency
        Me.tIncVenta.CbTipoTexto = CLPTextBox.TipTexto.Obligatorio
        Me.tIncVenta.CbUserValues = Nothing
        Me.tIncVenta.Enabled = False
        Me.tIncVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncVenta.ForeColor = System.Drawing.Color.Black
        Me.tIncVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncVenta.Location = New System.Drawing.Point(190, 61)
        Me.tIncVenta.Name = "tIncVenta"
        Me.tIncVenta.Size = New System.Drawing.Size(64, 20)
        Me.tIncVenta.TabIndex = 10307
        Me.tIncVenta.Tag = "3"
    End Sub

End Class

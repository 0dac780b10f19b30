Partial Class AlCompraCab_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlCompraCab_F_General))
        '
        'cmbalcompralin_20
        '
        Me.cmbalcompralin_20.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.sololetrasynumeros
        Me.cmbalcompralin_20.ContextMenuStrip = Me.CMCombo
        Me.cmbalcompralin_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalcompralin_20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalcompralin_20.ForeColor = System.Drawing.Color.Black
        Me.cmbalcompralin_20.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalcompralin_20.FormattingEnabled = True
        Me.cmbalcompralin_20.Location = New System.Drawing.Point(344, 9)
        Me.cmbalcompralin_20.Name = "cmbalcompralin_20"
        Me.cmbalcompralin_20.Size = New System.Drawing.Size(168, 21)
        Me.cmbalcompralin_20.TabIndex = 74749
        Me.cmbalcompralin_20.Tag = "20"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx57.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx57.Location = New System.Drawing.Point(263, 13)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(80, 13)
        Me.LabelEx57.TabIndex = 74748
        Me.LabelEx57.Text = "Estado Stock"
        '
        'almacen_1
        '
        Me.almacen_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.almacen_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.almacen_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.almacen_1.CbBuscarEntidad = "almacen"
        Me.almacen_1.CbBuscarPosicion = 1
        Me.almacen_1.CbDecimals = CType(2, Byte)
        Me.almacen_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.almacen_1.CbEsRequerido = False
        Me.almacen_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.almacen_1.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.almacen_1.CbUserValues = Nothing
        Me.almacen_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.almacen_1.ForeColor = System.Drawing.Color.Red
        Me.almacen_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.almacen_1.Location = New System.Drawing.Point(96, 184)
        Me.almacen_1.MaxLength = 50
        Me.almacen_1.Name = "almacen_1"
        Me.almacen_1.ReadOnly = True
        Me.almacen_1.Size = New System.Drawing.Size(292, 20)
        Me.almacen_1.TabIndex = 74771
        Me.almacen_1.Tag = "22"
        '
        'BtnBuscarAlmacen
        '
        Me.BtnBuscarAlmacen.Location = New System.Drawing.Point(11, 183)
        Me.BtnBuscarAlmacen.Name = "BtnBuscarAlmacen"
        Me.BtnBuscarAlmacen.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarAlmacen.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarAlmacen.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarAlmacen.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarAlmacen.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarAlmacen.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarAlmacen.TabIndex = 10314
        Me.BtnBuscarAlmacen.Tag = "almacen"
        Me.BtnBuscarAlmacen.Values.Text = My.Resources.Resources.cadena
        '
        'LabelEx30
        '
        Me.LabelEx30.AutoSize = True
        Me.LabelEx30.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx30.Location = New System.Drawing.Point(38, 187)
        Me.LabelEx30.Name = "LabelEx30"
        Me.LabelEx30.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx30.TabIndex = 74774
        Me.LabelEx30.Text = "Almacén"
        '
        'txtalcompralin_19
        '
        Me.txtalcompralin_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_19.CbBuscarEntidad = "almacen"
        Me.txtalcompralin_19.CbBuscarPosicion = 0
        Me.txtalcompralin_19.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_19.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_19.CbEsRequerido = False
        Me.txtalcompralin_19.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_19.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_19.CbUserValues = Nothing
        Me.txtalcompralin_19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_19.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_19.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_19.Location = New System.Drawing.Point(100, 184)
        Me.txtalcompralin_19.MaxLength = 50
        Me.txtalcompralin_19.Name = "txtalcompralin_19"
        Me.txtalcompralin_19.ReadOnly = True
        Me.txtalcompralin_19.Size = New System.Drawing.Size(22, 20)
        Me.txtalcompralin_19.TabIndex = 74771
        Me.txtalcompralin_19.Tag = "19"
        '
        'txtalcompralin_14
        '
        Me.txtalcompralin_14.BackColor = System.Drawing.Color.White
        Me.txtalcompralin_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_14.CbBuscarEntidad = Nothing
        Me.txtalcompralin_14.CbBuscarPosicion = 0
        Me.txtalcompralin_14.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_14.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_14.CbEsRequerido = False
        Me.txtalcompralin_14.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_14.CbTipoTexto = CLPTextBox.TipTexto.sololetrasynumeros
        Me.txtalcompralin_14.CbUserValues = Nothing
        Me.txtalcompralin_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_14.ForeColor = System.Drawing.Color.Black
        Me.txtalcompralin_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_14.Location = New System.Drawing.Point(8, 134)
        Me.txtalcompralin_14.Multiline = True
        Me.txtalcompralin_14.Name = "txtalcompralin_14"
        Me.txtalcompralin_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtalcompralin_14.Size = New System.Drawing.Size(504, 40)
        Me.txtalcompralin_14.TabIndex = 1
        Me.txtalcompralin_14.Tag = "14"
        '
        'LabelEx44
        '
        Me.LabelEx44.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx44.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx44.Location = New System.Drawing.Point(690, 54)
        Me.LabelEx44.Name = "LabelEx44"
        Me.LabelEx44.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx44.TabIndex = 74779
        Me.LabelEx44.Text = "u"
        Me.LabelEx44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx44.Visible = False
        '
        'LabelEx42
        '
        Me.LabelEx42.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx42.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx42.Location = New System.Drawing.Point(691, 123)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx42.TabIndex = 74778
        Me.LabelEx42.Text = "€"
        Me.LabelEx42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx43
        '
        Me.LabelEx43.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx43.Location = New System.Drawing.Point(691, 147)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx43.TabIndex = 74777
        Me.LabelEx43.Text = "€"
        Me.LabelEx43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx41
        '
        Me.LabelEx41.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx41.Location = New System.Drawing.Point(691, 76)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx41.TabIndex = 74776
        Me.LabelEx41.Text = "€"
        Me.LabelEx41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx40
        '
        Me.LabelEx40.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx40.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx40.Location = New System.Drawing.Point(691, 100)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(13, 13)
        Me.LabelEx40.TabIndex = 74775
        Me.LabelEx40.Text = "€"
        Me.LabelEx40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEx49
        '
        Me.LabelEx49.AutoSize = True
        Me.LabelEx49.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx49.Location = New System.Drawing.Point(388, 189)
        Me.LabelEx49.Name = "LabelEx49"
        Me.LabelEx49.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx49.TabIndex = 74774
        Me.LabelEx49.Text = "Seguimiento Precio"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx52.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx52.Location = New System.Drawing.Point(197, 153)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx52.TabIndex = 74773
        Me.LabelEx52.Text = "Tarifa"
        '
        'txtalcompralin_17
        '
        Me.txtalcompralin_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_17.CbBuscarEntidad = Nothing
        Me.txtalcompralin_17.CbBuscarPosicion = 0
        Me.txtalcompralin_17.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_17.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_17.CbEsRequerido = False
        Me.txtalcompralin_17.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_17.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_17.CbUserValues = Nothing
        Me.txtalcompralin_17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_17.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_17.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_17.Location = New System.Drawing.Point(270, 145)
        Me.txtalcompralin_17.MaxLength = 50
        Me.txtalcompralin_17.Name = "txtalcompralin_17"
        Me.txtalcompralin_17.ReadOnly = True
        Me.txtalcompralin_17.Size = New System.Drawing.Size(208, 20)
        Me.txtalcompralin_17.TabIndex = 74772
        Me.txtalcompralin_17.Tag = "17"
        '
        'txtalcompralin_18
        '
        Me.txtalcompralin_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_18.CbBuscarEntidad = Nothing
        Me.txtalcompralin_18.CbBuscarPosicion = 0
        Me.txtalcompralin_18.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_18.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_18.CbEsRequerido = False
        Me.txtalcompralin_18.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_18.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_18.CbUserValues = Nothing
        Me.txtalcompralin_18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_18.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_18.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_18.Location = New System.Drawing.Point(504, 184)
        Me.txtalcompralin_18.MaxLength = 50
        Me.txtalcompralin_18.Name = "txtalcompralin_18"
        Me.txtalcompralin_18.ReadOnly = True
        Me.txtalcompralin_18.Size = New System.Drawing.Size(204, 20)
        Me.txtalcompralin_18.TabIndex = 74771
        Me.txtalcompralin_18.Tag = "18"
        '
        'txtalcompralin_5
        '
        Me.txtalcompralin_5.BackColor = System.Drawing.Color.White
        Me.txtalcompralin_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_5.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.txtalcompralin_5.CbBuscarPosicion = 0
        Me.txtalcompralin_5.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_5.CbEsRequerido = False
        Me.txtalcompralin_5.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_5.CbTipoTexto = CLPTextBox.TipTexto.sololetrasynumeros
        Me.txtalcompralin_5.CbUserValues = Nothing
        Me.txtalcompralin_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_5.ForeColor = System.Drawing.Color.Black
        Me.txtalcompralin_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_5.Location = New System.Drawing.Point(128, 54)
        Me.txtalcompralin_5.Multiline = True
        Me.txtalcompralin_5.Name = "txtalcompralin_5"
        Me.txtalcompralin_5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtalcompralin_5.Size = New System.Drawing.Size(385, 68)
        Me.txtalcompralin_5.TabIndex = 10306
        Me.txtalcompralin_5.Tag = "5"
        '
        'BtnBuscarPedCompra
        '
        Me.BtnBuscarPedCompra.Location = New System.Drawing.Point(240, 75)
        Me.BtnBuscarPedCompra.Name = "BtnBuscarPedCompra"
        Me.BtnBuscarPedCompra.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPedCompra.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPedCompra.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPedCompra.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPedCompra.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPedCompra.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPedCompra.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPedCompra.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPedCompra.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPedCompra.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarPedCompra.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPedCompra.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPedCompra.TabIndex = 10314
        Me.BtnBuscarPedCompra.Tag = "pedcompralinea"
        Me.BtnBuscarPedCompra.Values.Text = My.Resources.Resources.cadena
        '
        'txtalcompralin_8
        '
        Me.txtalcompralin_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_8.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_8.CbBuscarEntidad = Nothing
        Me.txtalcompralin_8.CbBuscarPosicion = 0
        Me.txtalcompralin_8.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_8.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_8.CbEsRequerido = False
        Me.txtalcompralin_8.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtalcompralin_8.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_8.CbUserValues = Nothing
        Me.txtalcompralin_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_8.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_8.Location = New System.Drawing.Point(613, 97)
        Me.txtalcompralin_8.MaxLength = 50
        Me.txtalcompralin_8.Name = "txtalcompralin_8"
        Me.txtalcompralin_8.ReadOnly = True
        Me.txtalcompralin_8.Size = New System.Drawing.Size(77, 20)
        Me.txtalcompralin_8.TabIndex = 74765
        Me.txtalcompralin_8.Tag = "8"
        Me.txtalcompralin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalcompralin_13
        '
        Me.txtalcompralin_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_13.CbBuscarEntidad = Nothing
        Me.txtalcompralin_13.CbBuscarPosicion = 0
        Me.txtalcompralin_13.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_13.CbEsRequerido = False
        Me.txtalcompralin_13.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtalcompralin_13.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_13.CbUserValues = Nothing
        Me.txtalcompralin_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_13.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_13.Location = New System.Drawing.Point(601, 144)
        Me.txtalcompralin_13.MaxLength = 50
        Me.txtalcompralin_13.Name = "txtalcompralin_13"
        Me.txtalcompralin_13.ReadOnly = True
        Me.txtalcompralin_13.Size = New System.Drawing.Size(89, 20)
        Me.txtalcompralin_13.TabIndex = 74764
        Me.txtalcompralin_13.Tag = "13"
        Me.txtalcompralin_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalcompralin_7
        '
        Me.txtalcompralin_7.BackColor = System.Drawing.Color.White
        Me.txtalcompralin_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_7.CbBuscarEntidad = Nothing
        Me.txtalcompralin_7.CbBuscarPosicion = 0
        Me.txtalcompralin_7.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_7.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_7.CbEsRequerido = False
        Me.txtalcompralin_7.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtalcompralin_7.CbTipoTexto = CLPTextBox.TipTexto.sololetrasynumeros
        Me.txtalcompralin_7.CbUserValues = Nothing
        Me.txtalcompralin_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_7.ForeColor = System.Drawing.Color.Black
        Me.txtalcompralin_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_7.Location = New System.Drawing.Point(613, 73)
        Me.txtalcompralin_7.MaxLength = 50
        Me.txtalcompralin_7.Name = "txtalcompralin_7"
        Me.txtalcompralin_7.Size = New System.Drawing.Size(77, 20)
        Me.txtalcompralin_7.TabIndex = 2
        Me.txtalcompralin_7.Tag = "7"
        Me.txtalcompralin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(6, 12)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx6.TabIndex = 74748
        Me.LabelEx6.Text = "Estado Línea"
        '
        'cmbalcompralin_16
        '
        Me.cmbalcompralin_16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbalcompralin_16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbalcompralin_16.BackColor = System.Drawing.Color.White
        Me.cmbalcompralin_16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalcompralin_16.CbBuscarEntidad = "tipestadoalcompralin"
        Me.cmbalcompralin_16.CbBuscarPosicion = 0
        Me.cmbalcompralin_16.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.sololetrasynumeros
        Me.cmbalcompralin_16.ContextMenuStrip = Me.CMCombo
        Me.cmbalcompralin_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalcompralin_16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalcompralin_16.ForeColor = System.Drawing.Color.Black
        Me.cmbalcompralin_16.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalcompralin_16.FormattingEnabled = True
        Me.cmbalcompralin_16.Location = New System.Drawing.Point(87, 8)
        Me.cmbalcompralin_16.Name = "cmbalcompralin_16"
        Me.cmbalcompralin_16.Size = New System.Drawing.Size(168, 21)
        Me.cmbalcompralin_16.TabIndex = 74749
        Me.cmbalcompralin_16.Tag = "16"
        '
        'txtalcompralin_1
        '
        Me.txtalcompralin_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_1.CbBuscarEntidad = Nothing
        Me.txtalcompralin_1.CbBuscarPosicion = 0
        Me.txtalcompralin_1.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_1.CbEsRequerido = False
        Me.txtalcompralin_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_1.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_1.CbUserValues = Nothing
        Me.txtalcompralin_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_1.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_1.Location = New System.Drawing.Point(182, 72)
        Me.txtalcompralin_1.Name = "txtalcompralin_1"
        Me.txtalcompralin_1.ReadOnly = True
        Me.txtalcompralin_1.Size = New System.Drawing.Size(24, 20)
        Me.txtalcompralin_1.TabIndex = 10334
        Me.txtalcompralin_1.Tag = "1"
        '
        'txtalcompralin_0
        '
        Me.txtalcompralin_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_0.CbBuscarEntidad = Nothing
        Me.txtalcompralin_0.CbBuscarPosicion = 0
        Me.txtalcompralin_0.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_0.CbEsRequerido = False
        Me.txtalcompralin_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_0.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_0.CbUserValues = Nothing
        Me.txtalcompralin_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_0.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_0.Location = New System.Drawing.Point(213, 100)
        Me.txtalcompralin_0.Name = "txtalcompralin_0"
        Me.txtalcompralin_0.ReadOnly = True
        Me.txtalcompralin_0.Size = New System.Drawing.Size(24, 20)
        Me.txtalcompralin_0.TabIndex = 10333
        Me.txtalcompralin_0.Tag = "0"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(269, 60)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(78, 13)
        Me.LabelEx31.TabIndex = 10309
        Me.LabelEx31.Text = "Ped. Compra"
        '
        'txtalcompralin_15
        '
        Me.txtalcompralin_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_15.CbBuscarEntidad = "pedcompralinea"
        Me.txtalcompralin_15.CbBuscarPosicion = 0
        Me.txtalcompralin_15.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_15.CbEsRequerido = False
        Me.txtalcompralin_15.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_15.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_15.CbUserValues = Nothing
        Me.txtalcompralin_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_15.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_15.Location = New System.Drawing.Point(270, 76)
        Me.txtalcompralin_15.Name = "txtalcompralin_15"
        Me.txtalcompralin_15.ReadOnly = True
        Me.txtalcompralin_15.Size = New System.Drawing.Size(75, 20)
        Me.txtalcompralin_15.TabIndex = 10332
        Me.txtalcompralin_15.Tag = "15"
        '
        'txtalcompralin_4
        '
        Me.txtalcompralin_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_4.CbBuscarEntidad = "CntFacturable"
        Me.txtalcompralin_4.CbBuscarPosicion = 0
        Me.txtalcompralin_4.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_4.CbEsRequerido = False
        Me.txtalcompralin_4.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtalcompralin_4.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_4.CbUserValues = Nothing
        Me.txtalcompralin_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_4.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_4.Location = New System.Drawing.Point(322, 78)
        Me.txtalcompralin_4.Name = "txtalcompralin_4"
        Me.txtalcompralin_4.ReadOnly = True
        Me.txtalcompralin_4.Size = New System.Drawing.Size(28, 20)
        Me.txtalcompralin_4.TabIndex = 10330
        Me.txtalcompralin_4.Tag = "4"
        '
        'txtalcompralin_6
        '
        Me.txtalcompralin_6.BackColor = System.Drawing.Color.White
        Me.txtalcompralin_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_6.CbBuscarEntidad = Nothing
        Me.txtalcompralin_6.CbBuscarPosicion = 0
        Me.txtalcompralin_6.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_6.CbEsRequerido = False
        Me.txtalcompralin_6.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtalcompralin_6.CbTipoTexto = CLPTextBox.TipTexto.sololetrasynumeros
        Me.txtalcompralin_6.CbUserValues = Nothing
        Me.txtalcompralin_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_6.ForeColor = System.Drawing.Color.Black
        Me.txtalcompralin_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_6.Location = New System.Drawing.Point(613, 51)
        Me.txtalcompralin_6.MaxLength = 50
        Me.txtalcompralin_6.Name = "txtalcompralin_6"
        Me.txtalcompralin_6.Size = New System.Drawing.Size(77, 20)
        Me.txtalcompralin_6.TabIndex = 2
        Me.txtalcompralin_6.Tag = "6"
        Me.txtalcompralin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtalcompralin_12
        '
        Me.txtalcompralin_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_12.CbBuscarEntidad = Nothing
        Me.txtalcompralin_12.CbBuscarPosicion = 0
        Me.txtalcompralin_12.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_12.CbEsRequerido = False
        Me.txtalcompralin_12.CbFormat = CLPTextBox.tbFormats.Moneda2Dec
        Me.txtalcompralin_12.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_12.CbUserValues = Nothing
        Me.txtalcompralin_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_12.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_12.Location = New System.Drawing.Point(293, 73)
        Me.txtalcompralin_12.MaxLength = 50
        Me.txtalcompralin_12.Name = "txtalcompralin_12"
        Me.txtalcompralin_12.ReadOnly = True
        Me.txtalcompralin_12.Size = New System.Drawing.Size(95, 20)
        Me.txtalcompralin_12.TabIndex = 10321
        Me.txtalcompralin_12.Tag = "12"
        Me.txtalcompralin_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbalcompralin_11
        '
        Me.cmbalcompralin_11.BackColor = System.Drawing.Color.White
        Me.cmbalcompralin_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbalcompralin_11.CbBuscarEntidad = "tipiva"
        Me.cmbalcompralin_11.CbBuscarPosicion = 0
        Me.cmbalcompralin_11.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.sololetrasynumeros
        Me.cmbalcompralin_11.ContextMenuStrip = Me.CMCombo
        Me.cmbalcompralin_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbalcompralin_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbalcompralin_11.ForeColor = System.Drawing.Color.Black
        Me.cmbalcompralin_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbalcompralin_11.FormattingEnabled = True
        Me.cmbalcompralin_11.Location = New System.Drawing.Point(349, 99)
        Me.cmbalcompralin_11.Name = "cmbalcompralin_11"
        Me.cmbalcompralin_11.Size = New System.Drawing.Size(95, 21)
        Me.cmbalcompralin_11.TabIndex = 5
        Me.cmbalcompralin_11.Tag = "11"
        '
        'txtalcompralin_10
        '
        Me.txtalcompralin_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_10.CbBuscarEntidad = Nothing
        Me.txtalcompralin_10.CbBuscarPosicion = 0
        Me.txtalcompralin_10.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_10.CbEsRequerido = False
        Me.txtalcompralin_10.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtalcompralin_10.CbTipoTexto = CLPTextBox.TipTexto.NormalConMinusculas
        Me.txtalcompralin_10.CbUserValues = Nothing
        Me.txtalcompralin_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_10.ForeColor = System.Drawing.Color.Red
        Me.txtalcompralin_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_10.Location = New System.Drawing.Point(613, 120)
        Me.txtalcompralin_10.MaxLength = 50
        Me.txtalcompralin_10.Name = "txtalcompralin_10"
        Me.txtalcompralin_10.ReadOnly = True
        Me.txtalcompralin_10.Size = New System.Drawing.Size(77, 20)
        Me.txtalcompralin_10.TabIndex = 10319
        Me.txtalcompralin_10.Tag = "10"
        Me.txtalcompralin_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx14
        '
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(525, 150)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx14.TabIndex = 10325
        Me.LabelEx14.Text = "Total Línea"
        Me.LabelEx14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtalcompralin_9
        '
        Me.txtalcompralin_9.BackColor = System.Drawing.Color.White
        Me.txtalcompralin_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtalcompralin_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtalcompralin_9.CbBuscarEntidad = Nothing
        Me.txtalcompralin_9.CbBuscarPosicion = 0
        Me.txtalcompralin_9.CbDecimals = CType(2, Byte)
        Me.txtalcompralin_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtalcompralin_9.CbEsRequerido = False
        Me.txtalcompralin_9.CbFormat = CLPTextBox.tbFormats.Moneda
        Me.txtalcompralin_9.CbTipoTexto = CLPTextBox.TipTexto.sololetrasynumeros
        Me.txtalcompralin_9.CbUserValues = Nothing
        Me.txtalcompralin_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalcompralin_9.ForeColor = System.Drawing.Color.Black
        Me.txtalcompralin_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtalcompralin_9.Location = New System.Drawing.Point(561, 121)
        Me.txtalcompralin_9.MaxLength = 50
        Me.txtalcompralin_9.Name = "txtalcompralin_9"
        Me.txtalcompralin_9.Size = New System.Drawing.Size(31, 20)
        Me.txtalcompralin_9.TabIndex = 4
        Me.txtalcompralin_9.Tag = "9"
        Me.txtalcompralin_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelEx17
        '
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(526, 125)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(89, 18)
        Me.LabelEx17.TabIndex = 10324
        Me.LabelEx17.Text = "Desc.            %:"
        '
        'LabelEx15
        '
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(526, 101)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx15.TabIndex = 10323
        Me.LabelEx15.Text = "SubTotal:"
        Me.LabelEx15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx19
        '
        Me.LabelEx19.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx19.Location = New System.Drawing.Point(526, 79)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx19.TabIndex = 10329
        Me.LabelEx19.Text = "Precio Unit.:"
        Me.LabelEx19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEx20
        '
        Me.LabelEx20.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx20.Location = New System.Drawing.Point(526, 55)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(89, 13)
        Me.LabelEx20.TabIndex = 10328
        Me.LabelEx20.Text = "Cantidad:"
        Me.LabelEx20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(8, 98)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(114, 19)
        Me.RadioButConceptosFacturables.TabIndex = 10315
        Me.RadioButConceptosFacturables.Text = "Conceptos Fact."
        Me.RadioButConceptosFacturables.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.UseVisualStyleBackColor = True
        '
        'RadioButMaterial
        '
        Me.RadioButMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.Checked = True
        Me.RadioButMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButMaterial.Location = New System.Drawing.Point(8, 77)
        Me.RadioButMaterial.Name = "RadioButMaterial"
    End Sub
End Class

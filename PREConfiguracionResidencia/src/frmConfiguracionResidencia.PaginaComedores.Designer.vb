Partial Class frmConfiguracionResidencia
   Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracionResidencia))
        Dim Style17 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style18 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style19 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style20 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style21 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style22 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        Dim Style23 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style()
        '
        'TDBGridPlazas
        '
        Me.TDBGridPlazas.FetchRowStyles = True
        Me.TDBGridPlazas.FilterBar = True
        Me.TDBGridPlazas.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridPlazas.Images.Add(CType(resources.GetObject("TDBGridPlazas.Images"), System.Drawing.Image))
        Me.TDBGridPlazas.LinesPerRow = 1
        Me.TDBGridPlazas.Location = New System.Drawing.Point(0, 16)
        Me.TDBGridPlazas.MaintainRowCurrency = True
        Me.TDBGridPlazas.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.FloatingEditor
        Me.TDBGridPlazas.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGridPlazas.Name = "TDBGridPlazas"
        Me.TDBGridPlazas.PictureHeaderRow = CType(resources.GetObject("TDBGridPlazas.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGridPlazas.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridPlazas.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridPlazas.PreviewInfo.ZoomFactor = 75
        Me.TDBGridPlazas.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridPlazas.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridPlazas.RowHeight = 15
        Me.TDBGridPlazas.Size = New System.Drawing.Size(398, 417)
        Me.TDBGridPlazas.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGridPlazas.TabIndex = 1
        Me.TDBGridPlazas.Text = "C1TrueDBGrid1"
        Me.TDBGridPlazas.PropBag = resources.GetString("TDBGridPlazas.PropBag")
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(398, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "3: Configure las plazas que tiene la habitación : "
        '
        'KrPageCfgComedores
        '
        Me.KrPageCfgComedores.Controls.Add(Me.SplitContainer2)
        Me.KrPageCfgComedores.ImageSmall = CType(resources.GetObject("KrPageCfgComedores.ImageSmall"), System.Drawing.Image)
        Me.KrPageCfgComedores.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KrPageCfgComedores.Name = "KrPageCfgComedores"
        Me.KrPageCfgComedores.Size = New System.Drawing.Size(963, 754)
        Me.KrPageCfgComedores.Text = "Config. Comedores"
        Me.KrPageCfgComedores.UniqueName = "41402B88CCAC495B41402B88CCAC495B"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer2.Size = New System.Drawing.Size(963, 754)
        Me.SplitContainer2.SplitterDistance = 313
        Me.SplitContainer2.TabIndex = 1
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TDBGridComedores)
        Me.SplitContainer3.Panel1.Controls.Add(Me.KryptonPanel1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.JTabComedores)
        Me.SplitContainer3.Panel2Collapsed = True
        Me.SplitContainer3.Size = New System.Drawing.Size(963, 313)
        Me.SplitContainer3.SplitterDistance = 537
        Me.SplitContainer3.TabIndex = 3
        '
        'TDBGridComedores
        '
        Me.TDBGridComedores.AllowArrows = False
        Me.TDBGridComedores.AllowColMove = False
        Me.TDBGridComedores.AllowColSelect = False
        Me.TDBGridComedores.AllowUpdate = False
        Me.TDBGridComedores.AllowUpdateOnBlur = False
        Me.TDBGridComedores.CaptionHeight = 17
        Me.TDBGridComedores.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridComedores.CellTipsDelay = 5
        Me.TDBGridComedores.ColumnFooters = True
        Me.TDBGridComedores.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.TDBGridComedores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridComedores.ExtendRightColumn = True
        Me.TDBGridComedores.FetchRowStyles = True
        Me.TDBGridComedores.FilterBar = True
        Me.TDBGridComedores.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridComedores.Images.Add(CType(resources.GetObject("TDBGridComedores.Images"), System.Drawing.Image))
        Me.TDBGridComedores.LinesPerRow = 1
        Me.TDBGridComedores.Location = New System.Drawing.Point(0, 25)
        Me.TDBGridComedores.MaintainRowCurrency = True
        Me.TDBGridComedores.Margin = New System.Windows.Forms.Padding(50)
        Me.TDBGridComedores.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.FloatingEditor
        Me.TDBGridComedores.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGridComedores.Name = "TDBGridComedores"
        Me.TDBGridComedores.PictureHeaderRow = CType(resources.GetObject("TDBGridComedores.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGridComedores.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridComedores.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridComedores.PreviewInfo.ZoomFactor = 75
        Me.TDBGridComedores.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridComedores.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridComedores.RecordSelectors = False
        Me.TDBGridComedores.RowHeight = 15
        Me.TDBGridComedores.Size = New System.Drawing.Size(963, 288)
        Me.TDBGridComedores.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGridComedores.TabIndex = 12
        Me.TDBGridComedores.Text = "C1TrueDBGrid1"
        Me.TDBGridComedores.PropBag = resources.GetString("TDBGridComedores.PropBag")
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.TBtnCancelarComedores)
        Me.KryptonPanel1.Controls.Add(Me.TBtnAceptarComedores)
        Me.KryptonPanel1.Controls.Add(Me.TBtnEliminarComedores)
        Me.KryptonPanel1.Controls.Add(Me.TBtnEditarComedores)
        Me.KryptonPanel1.Controls.Add(Me.TBtnNuevoComedores)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom1
        Me.KryptonPanel1.Size = New System.Drawing.Size(963, 25)
        Me.KryptonPanel1.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel1.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanel1.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanel1.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanel1.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanel1.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassNormalFull
        Me.KryptonPanel1.TabIndex = 10
        '
        'TBtnCancelarComedores
        '
        Me.TBtnCancelarComedores.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCancelarComedores.Location = New System.Drawing.Point(67, 3)
        Me.TBtnCancelarComedores.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCancelarComedores.Name = "TBtnCancelarComedores"
        Me.TBtnCancelarComedores.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCancelarComedores.Size = New System.Drawing.Size(56, 21)
        Me.TBtnCancelarComedores.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelarComedores.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelarComedores.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelarComedores.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelarComedores.StateCommon.Back.Image = CType(resources.GetObject("TBtnCancelarComedores.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCancelarComedores.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelarComedores.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCancelarComedores.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelarComedores.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCancelarComedores.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelarComedores.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelarComedores.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelarComedores.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelarComedores.StateNormal.Back.Image = CType(resources.GetObject("TBtnCancelarComedores.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCancelarComedores.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelarComedores.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCancelarComedores.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCancelarComedores.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelarComedores.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCancelarComedores.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCancelarComedores.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCancelarComedores.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCancelarComedores.StatePressed.Back.Image = CType(resources.GetObject("TBtnCancelarComedores.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCancelarComedores.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCancelarComedores.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCancelarComedores.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCancelarComedores.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCancelarComedores.TabIndex = 11
        Me.TBtnCancelarComedores.Values.Text = "Cerrar"
        '
        'TBtnAceptarComedores
        '
        Me.TBtnAceptarComedores.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptarComedores.Location = New System.Drawing.Point(3, 3)
        Me.TBtnAceptarComedores.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptarComedores.Name = "TBtnAceptarComedores"
        Me.TBtnAceptarComedores.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnAceptarComedores.Size = New System.Drawing.Size(64, 21)
        Me.TBtnAceptarComedores.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptarComedores.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptarComedores.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptarComedores.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptarComedores.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptarComedores.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptarComedores.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptarComedores.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptarComedores.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptarComedores.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptarComedores.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptarComedores.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptarComedores.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptarComedores.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptarComedores.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptarComedores.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptarComedores.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptarComedores.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptarComedores.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptarComedores.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptarComedores.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptarComedores.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptarComedores.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptarComedores.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptarComedores.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptarComedores.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptarComedores.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptarComedores.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptarComedores.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptarComedores.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptarComedores.TabIndex = 10
        Me.TBtnAceptarComedores.Values.Text = "Aceptar"
        '
        'TBtnEliminarComedores
        '
        Me.TBtnEliminarComedores.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEliminarComedores.Location = New System.Drawing.Point(256, 3)
        Me.TBtnEliminarComedores.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEliminarComedores.Name = "TBtnEliminarComedores"
        Me.TBtnEliminarComedores.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnEliminarComedores.Size = New System.Drawing.Size(64, 21)
        Me.TBtnEliminarComedores.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarComedores.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarComedores.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarComedores.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarComedores.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminarComedores.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminarComedores.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarComedores.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminarComedores.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminarComedores.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminarComedores.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarComedores.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarComedores.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarComedores.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarComedores.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminarComedores.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminarComedores.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarComedores.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminarComedores.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminarComedores.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminarComedores.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminarComedores.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarComedores.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarComedores.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarComedores.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarComedores.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminarComedores.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminarComedores.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarComedores.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminarComedores.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminarComedores.TabIndex = 9
        Me.TBtnEliminarComedores.Values.Text = "Eliminar"
        '
        'TBtnEditarComedores
        '
        Me.TBtnEditarComedores.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEditarComedores.Location = New System.Drawing.Point(184, 3)
        Me.TBtnEditarComedores.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEditarComedores.Name = "TBtnEditarComedores"
        Me.TBtnEditarComedores.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnEditarComedores.Size = New System.Drawing.Size(70, 21)
        Me.TBtnEditarComedores.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditarComedores.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditarComedores.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditarComedores.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditarComedores.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditarComedores.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditarComedores.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditarComedores.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEditarComedores.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditarComedores.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditarComedores.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditarComedores.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditarComedores.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditarComedores.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditarComedores.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditarComedores.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditarComedores.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditarComedores.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEditarComedores.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditarComedores.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditarComedores.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditarComedores.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditarComedores.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditarComedores.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditarComedores.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditarComedores.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditarComedores.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditarComedores.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditarComedores.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEditarComedores.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditarComedores.TabIndex = 8
        Me.TBtnEditarComedores.Values.Text = "Modificar"
        '
        'TBtnNuevoComedores
        '
        Me.TBtnNuevoComedores.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnNuevoComedores.Location = New System.Drawing.Point(126, 3)
        Me.TBtnNuevoComedores.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnNuevoComedores.Name = "TBtnNuevoComedores"
        Me.TBtnNuevoComedores.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnNuevoComedores.Size = New System.Drawing.Size(58, 21)
        Me.TBtnNuevoComedores.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevoComedores.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevoComedores.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevoComedores.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevoComedores.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevoComedores.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevoComedores.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevoComedores.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnNuevoComedores.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevoComedores.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevoComedores.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevoComedores.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevoComedores.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevoComedores.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevoComedores.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevoComedores.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevoComedores.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevoComedores.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnNuevoComedores.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevoComedores.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevoComedores.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevoComedores.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevoComedores.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevoComedores.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevoComedores.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevoComedores.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevoComedores.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevoComedores.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevoComedores.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnNuevoComedores.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevoComedores.TabIndex = 7
        Me.TBtnNuevoComedores.Values.Text = "Nuevo"
        '
        'JTabComedores
        '
        Me.JTabComedores.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.JTabComedores.Controls.Add(Me.UiTabPage2)
        Me.JTabComedores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JTabComedores.Location = New System.Drawing.Point(0, 0)
        Me.JTabComedores.Name = "JTabComedores"
        Me.JTabComedores.Size = New System.Drawing.Size(422, 313)
        Me.JTabComedores.TabIndex = 5
        Me.JTabComedores.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage2})
        Me.JTabComedores.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTabComedores.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTabComedores.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTabComedores.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTabComedores.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTabComedores.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTabComedores.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTabComedores.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.JTabComedores.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VisualStudio2005
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.btnCancelarComedores)
        Me.UiTabPage2.Controls.Add(Me.btnAceptarComedores)
        Me.UiTabPage2.Controls.Add(Me.LabelEx31)
        Me.UiTabPage2.Controls.Add(Me.cmbPlanta)
        Me.UiTabPage2.Controls.Add(Me.LabelEx32)
        Me.UiTabPage2.Controls.Add(Me.GroupBoxComedores)
        Me.UiTabPage2.Controls.Add(Me.cmbtipcomedor)
        Me.UiTabPage2.Controls.Add(Me.chkGenerarComedores)
        Me.UiTabPage2.Controls.Add(Me.txtNumeroMesas)
        Me.UiTabPage2.Controls.Add(Me.LabelEx34)
        Me.UiTabPage2.Controls.Add(Me.txtDescripcionComedor)
        Me.UiTabPage2.Controls.Add(Me.LabelEx35)
        Me.UiTabPage2.Key = "plantas"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage2.Margin = New System.Windows.Forms.Padding(8)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(420, 291)
        Me.UiTabPage2.TabIndex = 6
        Me.UiTabPage2.Text = "Comedores"
        '
        'btnCancelarComedores
        '
        Me.btnCancelarComedores.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelarComedores.AutoSize = True
        Me.btnCancelarComedores.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancelarComedores.Location = New System.Drawing.Point(347, 267)
        Me.btnCancelarComedores.Name = "btnCancelarComedores"
        Me.btnCancelarComedores.Size = New System.Drawing.Size(70, 21)
        Me.btnCancelarComedores.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnCancelarComedores.StateNormal.Border.Rounding = 4
        Me.btnCancelarComedores.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelarComedores.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelarComedores.TabIndex = 8
        Me.btnCancelarComedores.Values.Text = "Cancelar"
        '
        'btnAceptarComedores
        '
        Me.btnAceptarComedores.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptarComedores.AutoSize = True
        Me.btnAceptarComedores.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAceptarComedores.Location = New System.Drawing.Point(278, 267)
        Me.btnAceptarComedores.Name = "btnAceptarComedores"
        Me.btnAceptarComedores.Size = New System.Drawing.Size(69, 21)
        Me.btnAceptarComedores.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptarComedores.StateNormal.Border.Rounding = 4
        Me.btnAceptarComedores.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptarComedores.TabIndex = 7
        Me.btnAceptarComedores.Values.Text = "Aceptar"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx31.Location = New System.Drawing.Point(173, 88)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(43, 13)
        Me.LabelEx31.TabIndex = 122
        Me.LabelEx31.Text = "Planta"
        '
        'cmbPlanta
        '
        Me.cmbPlanta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPlanta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPlanta.BackColor = System.Drawing.Color.White
        Me.cmbPlanta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbPlanta.CbBuscarEntidad = CType(Nothing, String)
        Me.cmbPlanta.CbBuscarPosicion = CType(0, Short)
        Me.cmbPlanta.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.AyudaEscritura
        Me.cmbPlanta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPlanta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbPlanta.ForeColor = System.Drawing.Color.Black
        Me.cmbPlanta.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbPlanta.FormattingEnabled = True
        Me.cmbPlanta.Location = New System.Drawing.Point(176, 104)
        Me.cmbPlanta.Name = "cmbPlanta"
        Me.cmbPlanta.Size = New System.Drawing.Size(167, 21)
        Me.cmbPlanta.TabIndex = 121
        Me.cmbPlanta.Tag = "2"
        '
        'LabelEx32
        '
        Me.LabelEx32.AutoSize = True
        Me.LabelEx32.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx32.Location = New System.Drawing.Point(4, 88)
        Me.LabelEx32.Name = "LabelEx32"
        Me.LabelEx32.Size = New System.Drawing.Size(84, 13)
        Me.LabelEx32.TabIndex = 120
        Me.LabelEx32.Text = "Tipo comedor"
        '
        'GroupBoxComedores
        '
        Me.GroupBoxComedores.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxComedores.Controls.Add(Me.txtNumPuestosPredefinidos)
        Me.GroupBoxComedores.Controls.Add(Me.LabelEx33)
        Me.GroupBoxComedores.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxComedores.Location = New System.Drawing.Point(7, 136)
        Me.GroupBoxComedores.Name = "GroupBoxComedores"
        Me.GroupBoxComedores.Size = New System.Drawing.Size(301, 76)
        Me.GroupBoxComedores.TabIndex = 118
        Me.GroupBoxComedores.TabStop = False
        Me.GroupBoxComedores.Text = "Configuración habitaciones"
        '
        'txtNumPuestosPredefinidos
        '
        Me.txtNumPuestosPredefinidos.BackColor = System.Drawing.Color.White
        Me.txtNumPuestosPredefinidos.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNumPuestosPredefinidos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumPuestosPredefinidos.CbBuscarEntidad = CType(Nothing, String)
        Me.txtNumPuestosPredefinidos.CbBuscarPosicion = CType(0, Short)
        Me.txtNumPuestosPredefinidos.CbDecimals = CType(2, Byte)
        Me.txtNumPuestosPredefinidos.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNumPuestosPredefinidos.CbEsRequerido = False
        Me.txtNumPuestosPredefinidos.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtNumPuestosPredefinidos.CbTipoTexto = CLPTextBox.TipTexto.AyudaEscritura
        Me.txtNumPuestosPredefinidos.CbUserValues = CType(Nothing, String)
        Me.txtNumPuestosPredefinidos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNumPuestosPredefinidos.ForeColor = System.Drawing.Color.Black
        Me.txtNumPuestosPredefinidos.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNumPuestosPredefinidos.Location = New System.Drawing.Point(9, 34)
        Me.txtNumPuestosPredefinidos.Name = "txtNumPuestosPredefinidos"
        Me.txtNumPuestosPredefinidos.Size = New System.Drawing.Size(52, 20)
        Me.txtNumPuestosPredefinidos.TabIndex = 117
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx33.Location = New System.Drawing.Point(6, 18)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(189, 13)
        Me.LabelEx33.TabIndex = 118
        Me.LabelEx33.Text = "Número de puestos predefinidas"
        '
        'cmbtipcomedor
        '
        Me.cmbtipcomedor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtipcomedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtipcomedor.BackColor = System.Drawing.Color.White
        Me.cmbtipcomedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbtipcomedor.CbBuscarEntidad = CType(Nothing, String)
        Me.cmbtipcomedor.CbBuscarPosicion = CType(0, Short)
        Me.cmbtipcomedor.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.AyudaEscritura
        Me.cmbtipcomedor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbtipcomedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbtipcomedor.ForeColor = System.Drawing.Color.Black
        Me.cmbtipcomedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbtipcomedor.FormattingEnabled = True
        Me.cmbtipcomedor.Location = New System.Drawing.Point(7, 104)
        Me.cmbtipcomedor.Name = "cmbtipcomedor"
        Me.cmbtipcomedor.Size = New System.Drawing.Size(155, 21)
        Me.cmbtipcomedor.TabIndex = 119
        Me.cmbtipcomedor.Tag = "2"
        '
        'chkGenerarComedores
        '
        Me.chkGenerarComedores.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkGenerarComedores.Location = New System.Drawing.Point(166, 57)
        Me.chkGenerarComedores.Name = "chkGenerarComedores"
        Me.chkGenerarComedores.Size = New System.Drawing.Size(142, 26)
        Me.chkGenerarComedores.TabIndex = 117
        Me.chkGenerarComedores.Tag = "15"
        Me.chkGenerarComedores.Text = "Generar comedores"
        Me.chkGenerarComedores.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtNumeroMesas
        '
        Me.txtNumeroMesas.BackColor = System.Drawing.Color.White
        Me.txtNumeroMesas.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNumeroMesas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumeroMesas.CbBuscarEntidad = CType(Nothing, String)
        Me.txtNumeroMesas.CbBuscarPosicion = CType(0, Short)
        Me.txtNumeroMesas.CbDecimals = CType(2, Byte)
        Me.txtNumeroMesas.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNumeroMesas.CbEsRequerido = False
        Me.txtNumeroMesas.CbFormat = CLPTextBox.tbFormats.Numerico
        Me.txtNumeroMesas.CbTipoTexto = CLPTextBox.TipTexto.AyudaEscritura
        Me.txtNumeroMesas.CbUserValues = CType(Nothing, String)
        Me.txtNumeroMesas.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNumeroMesas.ForeColor = System.Drawing.Color.Black
        Me.txtNumeroMesas.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNumeroMesas.Location = New System.Drawing.Point(7, 63)
        Me.txtNumeroMesas.Name = "txtNumeroMesas"
        Me.txtNumeroMesas.Size = New System.Drawing.Size(105, 20)
        Me.txtNumeroMesas.TabIndex = 109
        '
        'LabelEx34
        '
        Me.LabelEx34.AutoSize = True
        Me.LabelEx34.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx34.Location = New System.Drawing.Point(4, 47)
        Me.LabelEx34.Name = "LabelEx34"
        Me.LabelEx34.Size = New System.Drawing.Size(108, 13)
        Me.LabelEx34.TabIndex = 110
        Me.LabelEx34.Text = "Número de mesas"
        '
        'txtDescripcionComedor
        '
        Me.txtDescripcionComedor.BackColor = System.Drawing.Color.White
        Me.txtDescripcionComedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtDescripcionComedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescripcionComedor.CbBuscarEntidad = CType(Nothing, String)
        Me.txtDescripcionComedor.CbBuscarPosicion = CType(0, Short)
        Me.txtDescripcionComedor.CbDecimals = CType(2, Byte)
        Me.txtDescripcionComedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtDescripcionComedor.CbEsRequerido = False
        Me.txtDescripcionComedor.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.txtDescripcionComedor.CbTipoTexto = CLPTextBox.TipTexto.AyudaEscritura
        Me.txtDescripcionComedor.CbUserValues = CType(Nothing, String)
        Me.txtDescripcionComedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDescripcionComedor.ForeColor = System.Drawing.Color.Black
        Me.txtDescripcionComedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtDescripcionComedor.Location = New System.Drawing.Point(7, 20)
        Me.txtDescripcionComedor.Name = "txtDescripcionComedor"
        Me.txtDescripcionComedor.Size = New System.Drawing.Size(171, 20)
        Me.txtDescripcionComedor.TabIndex = 107
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx35.Location = New System.Drawing.Point(4, 4)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx35.TabIndex = 108
        Me.LabelEx35.Text = "Descripcion"
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.TrueDBDropdownTipEstadoMesaPuesto)
        Me.SplitContainer6.Panel1.Controls.Add(Me.TDBGridMesas)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.TDBGridPuestos)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer6.Size = New System.Drawing.Size(963, 437)
        Me.SplitContainer6.SplitterDistance = 647
        Me.SplitContainer6.TabIndex = 3
        '
        'TrueDBDropdownTipEstadoMesaPuesto
        '
        Me.TrueDBDropdownTipEstadoMesaPuesto.AllowColMove = True
        Me.TrueDBDropdownTipEstadoMesaPuesto.AllowColSelect = True
        Me.TrueDBDropdownTipEstadoMesaPuesto.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.AllRows
        Me.TrueDBDropdownTipEstadoMesaPuesto.AlternatingRows = False
        Me.TrueDBDropdownTipEstadoMesaPuesto.CaptionHeight = 17
        Me.TrueDBDropdownTipEstadoMesaPuesto.CaptionStyle = Style17
        Me.TrueDBDropdownTipEstadoMesaPuesto.ColumnCaptionHeight = 17
        Me.TrueDBDropdownTipEstadoMesaPuesto.ColumnFooterHeight = 17
        Me.TrueDBDropdownTipEstadoMesaPuesto.EvenRowStyle = Style18
        Me.TrueDBDropdownTipEstadoMesaPuesto.FetchRowStyles = False
        Me.TrueDBDropdownTipEstadoMesaPuesto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrueDBDropdownTipEstadoMesaPuesto.FooterStyle = Style19
        Me.TrueDBDropdownTipEstadoMesaPuesto.HeadingStyle = Style20
        Me.TrueDBDropdownTipEstadoMesaPuesto.HighLightRowStyle = Style21
        Me.TrueDBDropdownTipEstadoMesaPuesto.Images.Add(CType(resources.GetObject("TrueDBDropdownTipEstadoMesaPuesto.Images"), System.Drawing.Image))
        Me.TrueDBDropdownTipEstadoMesaPuesto.Location = New System.Drawing.Point(268, 144)
        Me.TrueDBDropdownTipEstadoMesaPuesto.Name = "TrueDBDropdownTipEstadoMesaPuesto"
        Me.TrueDBDropdownTipEstadoMesaPuesto.OddRowStyle = Style22
        Me.TrueDBDropdownTipEstadoMesaPuesto.RecordSelectorStyle = Style23
        Me.TrueDBDropdownTipEstadoMesaPuesto.RowDivider.Color = System.Drawing.Color.DarkGray
    End Sub
End Class

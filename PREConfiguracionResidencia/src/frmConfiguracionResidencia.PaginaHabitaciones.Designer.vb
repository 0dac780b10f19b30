Partial Class frmConfiguracionResidencia
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracionResidencia))
        Dim Style1 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style2 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style3 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style4 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style5 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style6 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style7 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style8 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style9 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style10 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style11 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style12 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style13 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style14 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style15 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Dim Style16 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Me.SplitContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.TDBGridPlantas)
        Me.SplitContainer4.Panel1.Controls.Add(Me.KryptonPanelToolBarFicha)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.JTab)
        Me.SplitContainer4.Panel2Collapsed = True
        Me.SplitContainer4.Size = New System.Drawing.Size(963, 317)
        Me.SplitContainer4.SplitterDistance = 604
        Me.SplitContainer4.TabIndex = 3
        '
        'TDBGridPlantas
        '
        Me.TDBGridPlantas.AllowAddNew = True
        Me.TDBGridPlantas.AllowArrows = False
        Me.TDBGridPlantas.AllowColMove = False
        Me.TDBGridPlantas.AllowColSelect = False
        Me.TDBGridPlantas.AllowDelete = True
        Me.TDBGridPlantas.AllowSort = False
        Me.TDBGridPlantas.AllowUpdate = False
        Me.TDBGridPlantas.AllowUpdateOnBlur = False
        Me.TDBGridPlantas.CaptionHeight = 17
        Me.TDBGridPlantas.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridPlantas.CellTipsDelay = 5
        Me.TDBGridPlantas.ColumnFooters = True
        Me.TDBGridPlantas.Cursor = System.Windows.Forms.Cursors.Default
        Me.TDBGridPlantas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridPlantas.ExtendRightColumn = True
        Me.TDBGridPlantas.FetchRowStyles = True
        Me.TDBGridPlantas.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridPlantas.Images.Add(CType(resources.GetObject("TDBGridPlantas.Images"), System.Drawing.Image))
        Me.TDBGridPlantas.LinesPerRow = 1
        Me.TDBGridPlantas.Location = New System.Drawing.Point(0, 25)
        Me.TDBGridPlantas.MaintainRowCurrency = True
        Me.TDBGridPlantas.Margin = New System.Windows.Forms.Padding(50)
        Me.TDBGridPlantas.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridPlantas.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGridPlantas.Name = "TDBGridPlantas"
        Me.TDBGridPlantas.PictureHeaderRow = CType(resources.GetObject("TDBGridPlantas.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGridPlantas.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridPlantas.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridPlantas.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGridPlantas.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridPlantas.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridPlantas.RecordSelectors = False
        Me.TDBGridPlantas.RowHeight = 15
        Me.TDBGridPlantas.Size = New System.Drawing.Size(963, 292)
        Me.TDBGridPlantas.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGridPlantas.TabIndex = 12
        Me.TDBGridPlantas.Text = "C1TrueDBGrid1"
        Me.TDBGridPlantas.PropBag = resources.GetString("TDBGridPlantas.PropBag")
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCerrar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnAceptar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEliminar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEditar)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnNuevo)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonCustom3
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(963, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        Me.KryptonPanelToolBarFicha.TabIndex = 10
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCerrar.Location = New System.Drawing.Point(67, 3)
        Me.TBtnCerrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCerrar.Name = "TBtnCerrar"
        Me.TBtnCerrar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnCerrar.Size = New System.Drawing.Size(56, 21)
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.TabIndex = 11
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnAceptar.Location = New System.Drawing.Point(3, 3)
        Me.TBtnAceptar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnAceptar.Name = "TBtnAceptar"
        Me.TBtnAceptar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnAceptar.Size = New System.Drawing.Size(64, 21)
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.TabIndex = 10
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEliminar.Location = New System.Drawing.Point(256, 3)
        Me.TBtnEliminar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEliminar.Name = "TBtnEliminar"
        Me.TBtnEliminar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnEliminar.Size = New System.Drawing.Size(64, 21)
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.TabIndex = 9
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEditar.Location = New System.Drawing.Point(184, 3)
        Me.TBtnEditar.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEditar.Name = "TBtnEditar"
        Me.TBtnEditar.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnEditar.Size = New System.Drawing.Size(70, 21)
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.TabIndex = 8
        Me.TBtnEditar.Values.Text = "Modificar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnNuevo.Location = New System.Drawing.Point(126, 3)
        Me.TBtnNuevo.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnNuevo.Name = "TBtnNuevo"
        Me.TBtnNuevo.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.TBtnNuevo.Size = New System.Drawing.Size(58, 21)
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.TabIndex = 7
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'JTab
        '
        Me.JTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JTab.Location = New System.Drawing.Point(0, 0)
        Me.JTab.Name = "JTab"
        Me.JTab.Size = New System.Drawing.Size(355, 317)
        Me.JTab.TabIndex = 5
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.BackwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.JTab.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.btnCancelar)
        Me.UiTabPage1.Controls.Add(Me.btnAceptar)
        Me.UiTabPage1.Controls.Add(Me.chkGenerarAutomaticamente)
        Me.UiTabPage1.Controls.Add(Me.txtNumHabitaciones)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.txtDescripcion)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.GrupoHabitaciones)
        Me.UiTabPage1.Key = "plantas"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage1.Margin = New System.Windows.Forms.Padding(8)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(353, 295)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Text = "Plantas"
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.AutoSize = True
        Me.btnCancelar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancelar.Location = New System.Drawing.Point(280, 271)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(70, 21)
        Me.btnCancelar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnCancelar.StateNormal.Border.Rounding = 4
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.TabIndex = 8
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.AutoSize = True
        Me.btnAceptar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAceptar.Location = New System.Drawing.Point(211, 271)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(69, 21)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.TabIndex = 7
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'chkGenerarAutomaticamente
        '
        Me.chkGenerarAutomaticamente.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkGenerarAutomaticamente.Location = New System.Drawing.Point(166, 50)
        Me.chkGenerarAutomaticamente.Name = "chkGenerarAutomaticamente"
        Me.chkGenerarAutomaticamente.Size = New System.Drawing.Size(142, 26)
        Me.chkGenerarAutomaticamente.TabIndex = 117
        Me.chkGenerarAutomaticamente.Tag = "15"
        Me.chkGenerarAutomaticamente.Text = "Generar habitaciones"
        Me.chkGenerarAutomaticamente.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtNumHabitaciones
        '
        Me.txtNumHabitaciones.BackColor = System.Drawing.Color.White
        Me.txtNumHabitaciones.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNumHabitaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumHabitaciones.CbBuscarEntidad = Nothing
        Me.txtNumHabitaciones.CbBuscarPosicion = 0
        Me.txtNumHabitaciones.CbDecimals = CType(2, Byte)
        Me.txtNumHabitaciones.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNumHabitaciones.CbEsRequerido = False
        Me.txtNumHabitaciones.CbFormat = CLPTextBox.tbFormats.Binario
        Me.txtNumHabitaciones.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtNumHabitaciones.CbUserValues = Nothing
        Me.txtNumHabitaciones.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNumHabitaciones.ForeColor = System.Drawing.Color.Black
        Me.txtNumHabitaciones.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNumHabitaciones.Location = New System.Drawing.Point(6, 56)
        Me.txtNumHabitaciones.Name = "txtNumHabitaciones"
        Me.txtNumHabitaciones.Size = New System.Drawing.Size(69, 20)
        Me.txtNumHabitaciones.TabIndex = 109
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(3, 40)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(143, 13)
        Me.LabelEx1.TabIndex = 110
        Me.LabelEx1.Text = "Número de habitaciones"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtDescripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescripcion.CbBuscarEntidad = Nothing
        Me.txtDescripcion.CbBuscarPosicion = 0
        Me.txtDescripcion.CbDecimals = CType(2, Byte)
        Me.txtDescripcion.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtDescripcion.CbEsRequerido = False
        Me.txtDescripcion.CbFormat = CLPTextBox.tbFormats.Manual
        Me.txtDescripcion.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtDescripcion.CbUserValues = Nothing
        Me.txtDescripcion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDescripcion.ForeColor = System.Drawing.Color.Black
        Me.txtDescripcion.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtDescripcion.Location = New System.Drawing.Point(6, 16)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(302, 20)
        Me.txtDescripcion.TabIndex = 107
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(3, 1)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx2.TabIndex = 108
        Me.LabelEx2.Text = "Descripcion"
        '
        'GrupoHabitaciones
        '
        Me.GrupoHabitaciones.BackColor = System.Drawing.Color.Transparent
        Me.GrupoHabitaciones.Controls.Add(Me.LabelEx5)
        Me.GrupoHabitaciones.Controls.Add(Me.cmbTipPlazaPredefinida)
        Me.GrupoHabitaciones.Controls.Add(Me.LabelEx4)
        Me.GrupoHabitaciones.Controls.Add(Me.cmbTipHabitacionPredefinida)
        Me.GrupoHabitaciones.Controls.Add(Me.txtNumPlazasPredefinidas)
        Me.GrupoHabitaciones.Controls.Add(Me.LabelEx3)
        Me.GrupoHabitaciones.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrupoHabitaciones.Location = New System.Drawing.Point(7, 79)
        Me.GrupoHabitaciones.Name = "GrupoHabitaciones"
        Me.GrupoHabitaciones.Size = New System.Drawing.Size(301, 142)
        Me.GrupoHabitaciones.TabIndex = 118
        Me.GrupoHabitaciones.TabStop = False
        Me.GrupoHabitaciones.Text = "Configuración habitaciones"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(6, 97)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(131, 13)
        Me.LabelEx5.TabIndex = 122
        Me.LabelEx5.Text = "Tipo plaza predefinida"
        '
        'cmbTipPlazaPredefinida
        '
        Me.cmbTipPlazaPredefinida.BackColor = System.Drawing.Color.White
        Me.cmbTipPlazaPredefinida.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipPlazaPredefinida.CbBuscarEntidad = Nothing
        Me.cmbTipPlazaPredefinida.CbBuscarPosicion = 0
        Me.cmbTipPlazaPredefinida.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.cmbTipPlazaPredefinida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipPlazaPredefinida.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipPlazaPredefinida.ForeColor = System.Drawing.Color.Black
        Me.cmbTipPlazaPredefinida.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipPlazaPredefinida.FormattingEnabled = True
        Me.cmbTipPlazaPredefinida.Location = New System.Drawing.Point(9, 113)
        Me.cmbTipPlazaPredefinida.Name = "cmbTipPlazaPredefinida"
        Me.cmbTipPlazaPredefinida.Size = New System.Drawing.Size(276, 21)
        Me.cmbTipPlazaPredefinida.TabIndex = 121
        Me.cmbTipPlazaPredefinida.Tag = "2"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(6, 56)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(160, 13)
        Me.LabelEx4.TabIndex = 120
        Me.LabelEx4.Text = "Tipo habitacion predefinida"
        '
        'cmbTipHabitacionPredefinida
        '
        Me.cmbTipHabitacionPredefinida.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipHabitacionPredefinida.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTipHabitacionPredefinida.BackColor = System.Drawing.Color.White
        Me.cmbTipHabitacionPredefinida.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbTipHabitacionPredefinida.CbBuscarEntidad = Nothing
        Me.cmbTipHabitacionPredefinida.CbBuscarPosicion = 0
        Me.cmbTipHabitacionPredefinida.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Alfanumerico
        Me.cmbTipHabitacionPredefinida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipHabitacionPredefinida.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipHabitacionPredefinida.ForeColor = System.Drawing.Color.Black
        Me.cmbTipHabitacionPredefinida.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbTipHabitacionPredefinida.FormattingEnabled = True
        Me.cmbTipHabitacionPredefinida.Location = New System.Drawing.Point(9, 72)
        Me.cmbTipHabitacionPredefinida.Name = "cmbTipHabitacionPredefinida"
        Me.cmbTipHabitacionPredefinida.Size = New System.Drawing.Size(276, 21)
        Me.cmbTipHabitacionPredefinida.TabIndex = 119
        Me.cmbTipHabitacionPredefinida.Tag = "2"
        '
        'txtNumPlazasPredefinidas
        '
        Me.txtNumPlazasPredefinidas.BackColor = System.Drawing.Color.White
        Me.txtNumPlazasPredefinidas.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtNumPlazasPredefinidas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumPlazasPredefinidas.CbBuscarEntidad = Nothing
        Me.txtNumPlazasPredefinidas.CbBuscarPosicion = 0
        Me.txtNumPlazasPredefinidas.CbDecimals = CType(2, Byte)
        Me.txtNumPlazasPredefinidas.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtNumPlazasPredefinidas.CbEsRequerido = False
        Me.txtNumPlazasPredefinidas.CbFormat = CLPTextBox.tbFormats.Binario
        Me.txtNumPlazasPredefinidas.CbTipoTexto = CLPTextBox.TipTexto.Alfanumerico
        Me.txtNumPlazasPredefinidas.CbUserValues = Nothing
        Me.txtNumPlazasPredefinidas.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtNumPlazasPredefinidas.ForeColor = System.Drawing.Color.Black
        Me.txtNumPlazasPredefinidas.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtNumPlazasPredefinidas.Location = New System.Drawing.Point(9, 34)
        Me.txtNumPlazasPredefinidas.Name = "txtNumPlazasPredefinidas"
        Me.txtNumPlazasPredefinidas.Size = New System.Drawing.Size(52, 20)
        Me.txtNumPlazasPredefinidas.TabIndex = 117
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(6, 18)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(180, 13)
        Me.LabelEx3.TabIndex = 118
        Me.LabelEx3.Text = "Número de plazas predefinidas"
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.TrueDBDropdownTipHabitacion)
        Me.SplitContainer5.Panel1.Controls.Add(Me.TDBGridHabitaciones)
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.TrueDBDropdownTipPlaza)
        Me.SplitContainer5.Panel2.Controls.Add(Me.TDBGridPlazas)
        Me.SplitContainer5.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer5.Size = New System.Drawing.Size(963, 433)
        Me.SplitContainer5.SplitterDistance = 561
        Me.SplitContainer5.TabIndex = 3
        '
        'TrueDBDropdownTipHabitacion
        '
        Me.TrueDBDropdownTipHabitacion.AllowColMove = True
        Me.TrueDBDropdownTipHabitacion.AllowColSelect = True
        Me.TrueDBDropdownTipHabitacion.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.AllRows
        Me.TrueDBDropdownTipHabitacion.AlternatingRows = False
        Me.TrueDBDropdownTipHabitacion.CaptionHeight = 17
        Me.TrueDBDropdownTipHabitacion.CaptionStyle = Style1
        Me.TrueDBDropdownTipHabitacion.ColumnCaptionHeight = 17
        Me.TrueDBDropdownTipHabitacion.ColumnFooterHeight = 17
        Me.TrueDBDropdownTipHabitacion.EvenRowStyle = Style2
        Me.TrueDBDropdownTipHabitacion.FetchRowStyles = False
        Me.TrueDBDropdownTipHabitacion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrueDBDropdownTipHabitacion.FooterStyle = Style3
        Me.TrueDBDropdownTipHabitacion.HeadingStyle = Style4
        Me.TrueDBDropdownTipHabitacion.HighLightRowStyle = Style5
        Me.TrueDBDropdownTipHabitacion.Images.Add(CType(resources.GetObject("TrueDBDropdownTipHabitacion.Images"), System.Drawing.Image))
        Me.TrueDBDropdownTipHabitacion.Location = New System.Drawing.Point(268, 144)
        Me.TrueDBDropdownTipHabitacion.Name = "TrueDBDropdownTipHabitacion"
        Me.TrueDBDropdownTipHabitacion.OddRowStyle = Style6
        Me.TrueDBDropdownTipHabitacion.RecordSelectorStyle = Style7
        Me.TrueDBDropdownTipHabitacion.RowDivider.Color = System.Drawing.Color.DarkGray
        Me.TrueDBDropdownTipHabitacion.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.Single
        Me.TrueDBDropdownTipHabitacion.RowHeight = 15
        Me.TrueDBDropdownTipHabitacion.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.TrueDBDropdownTipHabitacion.ScrollTips = False
        Me.TrueDBDropdownTipHabitacion.Size = New System.Drawing.Size(211, 232)
        Me.TrueDBDropdownTipHabitacion.Style = Style8
        Me.TrueDBDropdownTipHabitacion.TabIndex = 11
        Me.TrueDBDropdownTipHabitacion.Text = "TrueDBDropdownTipHabitacion"
        Me.TrueDBDropdownTipHabitacion.Visible = False
        Me.TrueDBDropdownTipHabitacion.PropBag = resources.GetString("TrueDBDropdownTipHabitacion.PropBag")
        '
        'TDBGridHabitaciones
        '
        Me.TDBGridHabitaciones.AllowAddNew = True
        Me.TDBGridHabitaciones.AllowArrows = False
        Me.TDBGridHabitaciones.AllowColMove = False
        Me.TDBGridHabitaciones.AllowColSelect = False
        Me.TDBGridHabitaciones.AllowDelete = True
        Me.TDBGridHabitaciones.AllowSort = False
        Me.TDBGridHabitaciones.CaptionHeight = 17
        Me.TDBGridHabitaciones.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridHabitaciones.CellTipsDelay = 5
        Me.TDBGridHabitaciones.ColumnFooters = True
        Me.TDBGridHabitaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridHabitaciones.ExtendRightColumn = True
        Me.TDBGridHabitaciones.FetchRowStyles = True
        Me.TDBGridHabitaciones.FilterBar = True
        Me.TDBGridHabitaciones.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridHabitaciones.Images.Add(CType(resources.GetObject("TDBGridHabitaciones.Images"), System.Drawing.Image))
        Me.TDBGridHabitaciones.LinesPerRow = 1
        Me.TDBGridHabitaciones.Location = New System.Drawing.Point(0, 16)
        Me.TDBGridHabitaciones.MaintainRowCurrency = True
        Me.TDBGridHabitaciones.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridHabitaciones.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGridHabitaciones.Name = "TDBGridHabitaciones"
        Me.TDBGridHabitaciones.PictureHeaderRow = CType(resources.GetObject("TDBGridHabitaciones.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGridHabitaciones.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridHabitaciones.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridHabitaciones.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGridHabitaciones.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridHabitaciones.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridHabitaciones.RowHeight = 15
        Me.TDBGridHabitaciones.Size = New System.Drawing.Size(561, 417)
        Me.TDBGridHabitaciones.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGridHabitaciones.TabIndex = 2
        Me.TDBGridHabitaciones.Text = "C1TrueDBGrid1"
        Me.TDBGridHabitaciones.PropBag = resources.GetString("TDBGridHabitaciones.PropBag")
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(561, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "2: Configure las habitaciones que tiene la planta : "
        '
        'TrueDBDropdownTipPlaza
        '
        Me.TrueDBDropdownTipPlaza.AllowColMove = True
        Me.TrueDBDropdownTipPlaza.AllowColSelect = True
        Me.TrueDBDropdownTipPlaza.AllowRowSizing = C1.Win.C1TrueDBGrid.RowSizingEnum.AllRows
        Me.TrueDBDropdownTipPlaza.AlternatingRows = False
        Me.TrueDBDropdownTipPlaza.CaptionHeight = 17
        Me.TrueDBDropdownTipPlaza.CaptionStyle = Style9
        Me.TrueDBDropdownTipPlaza.ColumnCaptionHeight = 17
        Me.TrueDBDropdownTipPlaza.ColumnFooterHeight = 17
        Me.TrueDBDropdownTipPlaza.EvenRowStyle = Style10
        Me.TrueDBDropdownTipPlaza.FetchRowStyles = False
        Me.TrueDBDropdownTipPlaza.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrueDBDropdownTipPlaza.FooterStyle = Style11
        Me.TrueDBDropdownTipPlaza.HeadingStyle = Style12
        Me.TrueDBDropdownTipPlaza.HighLightRowStyle = Style13
        Me.TrueDBDropdownTipPlaza.Images.Add(CType(resources.GetObject("TrueDBDropdownTipPlaza.Images"), System.Drawing.Image))
        Me.TrueDBDropdownTipPlaza.Location = New System.Drawing.Point(44, 119)
        Me.TrueDBDropdownTipPlaza.Name = "TrueDBDropdownTipPlaza"
        Me.TrueDBDropdownTipPlaza.OddRowStyle = Style14
        Me.TrueDBDropdownTipPlaza.RecordSelectorStyle = Style15
        Me.TrueDBDropdownTipPlaza.RowDivider.Color = System.Drawing.Color.DarkGray
        Me.TrueDBDropdownTipPlaza.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.Single
        Me.TrueDBDropdownTipPlaza.RowHeight = 15
        Me.TrueDBDropdownTipPlaza.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.TrueDBDropdownTipPlaza.ScrollTips = False
        Me.TrueDBDropdownTipPlaza.Size = New System.Drawing.Size(211, 232)
        Me.TrueDBDropdownTipPlaza.Style = Style16
        Me.TrueDBDropdownTipPlaza.TabIndex = 12
        Me.TrueDBDropdownTipPlaza.Visible = False
        Me.TrueDBDropdownTipPlaza.PropBag = resources.GetString("TrueDBDropdownTipPlaza.PropBag")
        '
        'TDBGridPlazas
        '
        Me.TDBGridPlazas.AllowAddNew = True
        Me.TDBGridPlazas.AllowArrows = False
        Me.TDBGridPlazas.AllowColMove = False
        Me.TDBGridPlazas.AllowColSelect = False
        Me.TDBGridPlazas.AllowDelete = True
        Me.TDBGridPlazas.AllowSort = False
        Me.TDBGridPlazas.AllowUpdateOnBlur = False
        Me.TDBGridPlazas.CaptionHeight = 17
        Me.TDBGridPlazas.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridPlazas.CellTipsDelay = 5
        Me.TDBGridPlazas.ColumnFooters = True
        Me.TDBGridPlazas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridPlazas.ExtendRightColumn = True
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuMDI
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuMDI))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.NavBar = New DevExpress.XtraNavBar.NavBarControl
        Me.CMVentana = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.VentanasRecientesTStripMItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarMenus = New DevExpress.XtraBars.Bar
        Me.BarAccion = New DevExpress.XtraBars.Bar
        Me.btnCerrar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnNuevo = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnModificar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnEliminar = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnMisDocumentos = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnCambiarUsuario = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnFavoritos = New DevExpress.XtraBars.BarLargeButtonItem
        Me.PopupMenuFavoritos = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarLargeButtonItem2 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.BarLargeButtonItem3 = New DevExpress.XtraBars.BarLargeButtonItem
        Me.btnBuscarPantalla = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemBuscar = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.BarLinkContainerItem1 = New DevExpress.XtraBars.BarLinkContainerItem
        Me.RepositoryItemTextEditBuscar = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemPopupContainerBuscar = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PopupMenuBuscar = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl
        Me.krHorizontal = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.krBotonesMDI = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        Me.PCerrar = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.PNuevo = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.PModificar = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.PEliminar = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.PMisDoc = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.PCambiarUsuario = New ComponentFactory.Krypton.Navigator.KryptonPage
        Me.S = New ComponentFactory.Krypton.Navigator.KryptonPage
        CType(Me.NavBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMVentana.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuFavoritos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEditBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavBar
        '
        Me.NavBar.ActiveGroup = Nothing
        Me.NavBar.Appearance.Background.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.Background.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.Background.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.Background.Options.UseBackColor = True
        Me.NavBar.Appearance.Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.Button.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.Button.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.Button.Options.UseBackColor = True
        Me.NavBar.Appearance.ButtonDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.ButtonDisabled.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.ButtonDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.ButtonDisabled.Options.UseBackColor = True
        Me.NavBar.Appearance.ButtonHotTracked.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.ButtonHotTracked.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.ButtonHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.ButtonHotTracked.Options.UseBackColor = True
        Me.NavBar.Appearance.ButtonPressed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.ButtonPressed.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.ButtonPressed.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.ButtonPressed.Options.UseBackColor = True
        Me.NavBar.Appearance.GroupBackground.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.GroupBackground.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.GroupBackground.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.GroupBackground.Options.UseBackColor = True
        Me.NavBar.Appearance.GroupHeader.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.GroupHeader.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.GroupHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.GroupHeader.Options.UseBackColor = True
        Me.NavBar.Appearance.GroupHeaderActive.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.GroupHeaderActive.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.GroupHeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.GroupHeaderActive.Options.UseBackColor = True
        Me.NavBar.Appearance.GroupHeaderHotTracked.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.GroupHeaderHotTracked.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.GroupHeaderHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.GroupHeaderHotTracked.Options.UseBackColor = True
        Me.NavBar.Appearance.GroupHeaderPressed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.GroupHeaderPressed.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.GroupHeaderPressed.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.GroupHeaderPressed.Options.UseBackColor = True
        Me.NavBar.Appearance.Hint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.Hint.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.Hint.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.Hint.Options.UseBackColor = True
        Me.NavBar.Appearance.Item.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.Item.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.Item.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.Item.Options.UseBackColor = True
        Me.NavBar.Appearance.ItemActive.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.ItemActive.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.ItemActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.ItemActive.Options.UseBackColor = True
        Me.NavBar.Appearance.ItemDisabled.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.ItemDisabled.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.ItemDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.ItemDisabled.Options.UseBackColor = True
        Me.NavBar.Appearance.ItemHotTracked.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.ItemHotTracked.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.ItemHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.ItemHotTracked.Options.UseBackColor = True
        Me.NavBar.Appearance.ItemPressed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.ItemPressed.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.ItemPressed.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.ItemPressed.Options.UseBackColor = True
        Me.NavBar.Appearance.LinkDropTarget.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.LinkDropTarget.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.LinkDropTarget.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.LinkDropTarget.Options.UseBackColor = True
        Me.NavBar.Appearance.NavigationPaneHeader.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NavBar.Appearance.NavigationPaneHeader.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.NavBar.Appearance.NavigationPaneHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.NavBar.Appearance.NavigationPaneHeader.Options.UseBackColor = True
        Me.NavBar.ContentButtonHint = Nothing
        Me.NavBar.Dock = System.Windows.Forms.DockStyle.Right
        Me.NavBar.Location = New System.Drawing.Point(901, 49)
        Me.NavBar.Name = "NavBar"
        Me.NavBar.OptionsNavPane.ExpandedWidth = 115
        Me.NavBar.Size = New System.Drawing.Size(120, 559)
        Me.NavBar.TabIndex = 21
        Me.NavBar.Text = "NavBarControl1"
        Me.NavBar.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Blue")
        '
        'CMVentana
        '
        Me.CMVentana.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMVentana.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.VentanasRecientesTStripMItem})
        Me.CMVentana.Name = "CMVentana"
        Me.CMVentana.Size = New System.Drawing.Size(169, 38)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(3)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(165, 6)
        '
        'VentanasRecientesTStripMItem
        '
        Me.VentanasRecientesTStripMItem.Name = "VentanasRecientesTStripMItem"
        Me.VentanasRecientesTStripMItem.Size = New System.Drawing.Size(168, 22)
        Me.VentanasRecientesTStripMItem.Text = "Ventanas recientes"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowMoveBarOnToolbar = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.AllowShowToolbarsPopup = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.BarMenus, Me.BarAccion})
        Me.BarManager1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("BarraMenus", New System.Guid("5b85f375-765f-4883-9549-b7950e34db90")), New DevExpress.XtraBars.BarManagerCategory("BarraAccion", New System.Guid("fb9536a8-4dc7-4d62-8bdd-871041d67cc7")), New DevExpress.XtraBars.BarManagerCategory("Herramientas", New System.Guid("def745ee-50a1-4b73-8833-499ce471d1dd"))})
        Me.BarManager1.CloseButtonAffectAllTabs = False
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.btnCerrar, Me.btnNuevo, Me.btnModificar, Me.btnEliminar, Me.btnMisDocumentos, Me.btnCambiarUsuario, Me.btnBuscarPantalla, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarSubItem1, Me.BarLinkContainerItem1, Me.btnFavoritos, Me.BarLargeButtonItem1, Me.BarLargeButtonItem2, Me.BarLargeButtonItem3})
        Me.BarManager1.MaxItemId = 49
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEditBuscar, Me.RepositoryItemBuscar, Me.RepositoryItemPopupContainerBuscar, Me.RepositoryItemButtonEdit1, Me.RepositoryItemTextEdit1})
        Me.BarManager1.ShowFullMenus = True
        '
        'BarMenus
        '
        Me.BarMenus.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarMenus.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.BarMenus.Appearance.Options.UseFont = True
        Me.BarMenus.Appearance.Options.UseForeColor = True
        Me.BarMenus.BarItemHorzIndent = 3
        Me.BarMenus.BarItemVertIndent = 8
        Me.BarMenus.BarName = "Barra menu superior"
        Me.BarMenus.DockCol = 0
        Me.BarMenus.DockRow = 0
        Me.BarMenus.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.BarMenus.OptionsBar.AllowQuickCustomization = False
        Me.BarMenus.OptionsBar.DrawDragBorder = False
        Me.BarMenus.OptionsBar.RotateWhenVertical = False
        Me.BarMenus.Text = "Barra de menus"
        '
        'BarAccion
        '
        Me.BarAccion.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.BarAccion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarAccion.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.BarAccion.Appearance.Options.UseFont = True
        Me.BarAccion.Appearance.Options.UseForeColor = True
        Me.BarAccion.BarItemHorzIndent = 1
        Me.BarAccion.BarItemVertIndent = 1
        Me.BarAccion.BarName = "Barra de Accion"
        Me.BarAccion.DockCol = 0
        Me.BarAccion.DockRow = 1
        Me.BarAccion.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.BarAccion.FloatSize = New System.Drawing.Size(560, 24)
        Me.BarAccion.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCerrar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNuevo, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnModificar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnEliminar, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMisDocumentos, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCambiarUsuario, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFavoritos, True), New DevExpress.XtraBars.LinkPersistInfo(CType((DevExpress.XtraBars.BarLinkUserDefines.PaintStyle Or DevExpress.XtraBars.BarLinkUserDefines.Width), DevExpress.XtraBars.BarLinkUserDefines), Me.btnBuscarPantalla, "", True, True, True, 184, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.BarAccion.OptionsBar.AllowQuickCustomization = False
        Me.BarAccion.OptionsBar.DrawDragBorder = False
        Me.BarAccion.OptionsBar.RotateWhenVertical = False
        Me.BarAccion.OptionsBar.UseWholeRow = True
        Me.BarAccion.Text = "Barra de accion"
        '
        'btnCerrar
        '
        Me.btnCerrar.Caption = "Cerrar"
        Me.btnCerrar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnCerrar.CategoryGuid = New System.Guid("fb9536a8-4dc7-4d62-8bdd-871041d67cc7")
        Me.btnCerrar.Id = 14
        Me.btnCerrar.LargeGlyph = CType(resources.GetObject("btnCerrar.LargeGlyph"), System.Drawing.Image)
        Me.btnCerrar.Name = "btnCerrar"
        '
        'btnNuevo
        '
        Me.btnNuevo.Caption = "Nuevo"
        Me.btnNuevo.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnNuevo.CategoryGuid = New System.Guid("fb9536a8-4dc7-4d62-8bdd-871041d67cc7")
        Me.btnNuevo.Id = 11
        Me.btnNuevo.LargeGlyph = CType(resources.GetObject("btnNuevo.LargeGlyph"), System.Drawing.Image)
        Me.btnNuevo.Name = "btnNuevo"
        '
        'btnModificar
        '
        Me.btnModificar.Caption = "Modificar"
        Me.btnModificar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnModificar.CategoryGuid = New System.Guid("fb9536a8-4dc7-4d62-8bdd-871041d67cc7")
        Me.btnModificar.Id = 15
        Me.btnModificar.LargeGlyph = CType(resources.GetObject("btnModificar.LargeGlyph"), System.Drawing.Image)
        Me.btnModificar.Name = "btnModificar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Caption = "Eliminar"
        Me.btnEliminar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnEliminar.CategoryGuid = New System.Guid("fb9536a8-4dc7-4d62-8bdd-871041d67cc7")
        Me.btnEliminar.Id = 19
        Me.btnEliminar.LargeGlyph = CType(resources.GetObject("btnEliminar.LargeGlyph"), System.Drawing.Image)
        Me.btnEliminar.Name = "btnEliminar"
        '
        'btnMisDocumentos
        '
        Me.btnMisDocumentos.Caption = "Mis Documentos"
        Me.btnMisDocumentos.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnMisDocumentos.CategoryGuid = New System.Guid("fb9536a8-4dc7-4d62-8bdd-871041d67cc7")
        Me.btnMisDocumentos.Id = 17
        Me.btnMisDocumentos.LargeGlyph = CType(resources.GetObject("btnMisDocumentos.LargeGlyph"), System.Drawing.Image)
        Me.btnMisDocumentos.Name = "btnMisDocumentos"
        '
        'btnCambiarUsuario
        '
        Me.btnCambiarUsuario.Caption = "Cambiar usuario"
        Me.btnCambiarUsuario.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnCambiarUsuario.CategoryGuid = New System.Guid("fb9536a8-4dc7-4d62-8bdd-871041d67cc7")
        Me.btnCambiarUsuario.Id = 18
        Me.btnCambiarUsuario.LargeGlyph = CType(resources.GetObject("btnCambiarUsuario.LargeGlyph"), System.Drawing.Image)
        Me.btnCambiarUsuario.Name = "btnCambiarUsuario"
        Me.btnCambiarUsuario.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'btnFavoritos
        '
        Me.btnFavoritos.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnFavoritos.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnFavoritos.Caption = "Favoritos"
        Me.btnFavoritos.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Right
        Me.btnFavoritos.CategoryGuid = New System.Guid("def745ee-50a1-4b73-8833-499ce471d1dd")
        Me.btnFavoritos.DropDownControl = Me.PopupMenuFavoritos
        Me.btnFavoritos.Glyph = CType(resources.GetObject("btnFavoritos.Glyph"), System.Drawing.Image)
        Me.btnFavoritos.Id = 45
        Me.btnFavoritos.Name = "btnFavoritos"
        Me.btnFavoritos.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'PopupMenuFavoritos
        '
        Me.PopupMenuFavoritos.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarLargeButtonItem3)})
        Me.PopupMenuFavoritos.Manager = Me.BarManager1
        Me.PopupMenuFavoritos.Name = "PopupMenuFavoritos"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "Ver favoritos"
        Me.BarLargeButtonItem1.Glyph = CType(resources.GetObject("BarLargeButtonItem1.Glyph"), System.Drawing.Image)
        Me.BarLargeButtonItem1.Id = 46
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarLargeButtonItem2
        '
        Me.BarLargeButtonItem2.Caption = "Añadir a favoritos"
        Me.BarLargeButtonItem2.Glyph = CType(resources.GetObject("BarLargeButtonItem2.Glyph"), System.Drawing.Image)
        Me.BarLargeButtonItem2.Id = 47
        Me.BarLargeButtonItem2.Name = "BarLargeButtonItem2"
        '
        'BarLargeButtonItem3
        '
        Me.BarLargeButtonItem3.Caption = "Eliminar de favoritos"
        Me.BarLargeButtonItem3.Glyph = CType(resources.GetObject("BarLargeButtonItem3.Glyph"), System.Drawing.Image)
        Me.BarLargeButtonItem3.Id = 48
        Me.BarLargeButtonItem3.Name = "BarLargeButtonItem3"
        '
        'btnBuscarPantalla
        '
        Me.btnBuscarPantalla.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.btnBuscarPantalla.Caption = "Buscar"
        Me.btnBuscarPantalla.CategoryGuid = New System.Guid("def745ee-50a1-4b73-8833-499ce471d1dd")
        Me.btnBuscarPantalla.Description = "Buscar"
        Me.btnBuscarPantalla.Edit = Me.RepositoryItemBuscar
        Me.btnBuscarPantalla.Glyph = CType(resources.GetObject("btnBuscarPantalla.Glyph"), System.Drawing.Image)
        Me.btnBuscarPantalla.Id = 30
        Me.btnBuscarPantalla.IEBehavior = True
        Me.btnBuscarPantalla.Name = "btnBuscarPantalla"
        Me.btnBuscarPantalla.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        ToolTipTitleItem1.Text = "Buscar pantallas"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Escriba una palabra que describa la opción que esta buscando."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnBuscarPantalla.SuperTip = SuperToolTip1
        '
        'RepositoryItemBuscar
        '
        Me.RepositoryItemBuscar.AppearanceFocused.BackColor = System.Drawing.Color.LightYellow
        Me.RepositoryItemBuscar.AppearanceFocused.Options.UseBackColor = True
        Me.RepositoryItemBuscar.AutoHeight = False
        Me.RepositoryItemBuscar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemBuscar.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.RepositoryItemBuscar.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.RepositoryItemBuscar.LookAndFeel.SkinName = "Blue"
        Me.RepositoryItemBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemBuscar.Name = "RepositoryItemBuscar"
        Me.RepositoryItemBuscar.ValidateOnEnterKey = True
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BarAndDockingController1.AppearancesBar.Bar.BackColor2 = System.Drawing.Color.AliceBlue
        Me.BarAndDockingController1.AppearancesBar.Bar.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.BarAndDockingController1.AppearancesBar.Bar.Options.UseBackColor = True
        Me.BarAndDockingController1.AppearancesBar.Dock.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BarAndDockingController1.AppearancesBar.Dock.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarAndDockingController1.AppearancesBar.Dock.Options.UseBackColor = True
        Me.BarAndDockingController1.AppearancesBar.MainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarAndDockingController1.AppearancesBar.MainMenu.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BarAndDockingController1.AppearancesBar.MainMenu.Options.UseBackColor = True
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Blue"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.LookAndFeel.UseWindowsXPTheme = True
        Me.BarAndDockingController1.PaintStyleName = "Skin"
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.MenuAnimationType = DevExpress.XtraBars.AnimationType.Unfold
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Appearance.BackColor = System.Drawing.Color.CornflowerBlue
        Me.barDockControlTop.Appearance.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.barDockControlTop.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.barDockControlTop.Appearance.Options.UseBackColor = True
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Mantenimiento"
        Me.BarButtonItem6.CategoryGuid = New System.Guid("5b85f375-765f-4883-9549-b7950e34db90")
        Me.BarButtonItem6.Id = 5
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Agenda"
        Me.BarButtonItem7.CategoryGuid = New System.Guid("5b85f375-765f-4883-9549-b7950e34db90")
        Me.BarButtonItem7.Id = 6
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Ventas"
        Me.BarButtonItem8.CategoryGuid = New System.Guid("5b85f375-765f-4883-9549-b7950e34db90")
        Me.BarButtonItem8.Id = 7
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Compras"
        Me.BarButtonItem9.CategoryGuid = New System.Guid("5b85f375-765f-4883-9549-b7950e34db90")
        Me.BarButtonItem9.Id = 8
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "df"
        Me.BarButtonItem1.Glyph = CType(resources.GetObject("BarButtonItem1.Glyph"), System.Drawing.Image)
        Me.BarButtonItem1.Id = 40
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "fsdfsdf"
        Me.BarButtonItem2.Id = 41
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "dfgdfg"
        Me.BarSubItem1.Id = 42
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarLinkContainerItem1
        '
        Me.BarLinkContainerItem1.Caption = "jkol"
        Me.BarLinkContainerItem1.Id = 43
        Me.BarLinkContainerItem1.Name = "BarLinkContainerItem1"
        '
        'RepositoryItemTextEditBuscar
        '
        Me.RepositoryItemTextEditBuscar.AutoHeight = False
        Me.RepositoryItemTextEditBuscar.Name = "RepositoryItemTextEditBuscar"
        '
        'RepositoryItemPopupContainerBuscar
        '
        Me.RepositoryItemPopupContainerBuscar.AutoHeight = False
        Me.RepositoryItemPopupContainerBuscar.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerBuscar.Name = "RepositoryItemPopupContainerBuscar"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'PopupMenuBuscar
        '
        Me.PopupMenuBuscar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.PopupMenuBuscar.Manager = Me.BarManager1
        Me.PopupMenuBuscar.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.PopupMenuBuscar.Name = "PopupMenuBuscar"
        '
        'BarDockControl1
        '
        Me.BarDockControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.BarDockControl1.Appearance.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.BarDockControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.BarDockControl1.Appearance.Options.UseBackColor = True
        Me.BarDockControl1.Appearance.Options.UseForeColor = True
        Me.BarDockControl1.Appearance.Options.UseTextOptions = True
        '
        'krHorizontal
        '
        Me.krHorizontal.Dock = System.Windows.Forms.DockStyle.Top
        Me.krHorizontal.Name = "krHorizontal"
        Me.krHorizontal.Size = New System.Drawing.Size(1021, 24)
        '
        'krBotonesMDI
        '
        Me.krBotonesMDI.Dock = System.Windows.Forms.DockStyle.Top
        Me.krBotonesMDI.Name = "krBotonesMDI"
        Me.krBotonesMDI.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.PCerrar, Me.PNuevo, Me.PModificar, Me.PEliminar, Me.PMisDoc, Me.PCambiarUsuario, Me.S})
        Me.krBotonesMDI.Size = New System.Drawing.Size(1021, 24)
        Me.PCerrar.Name = "PCerrar"
        Me.PCerrar.Text = "Cerrar"
        Me.PNuevo.Name = "PNuevo"
        Me.PNuevo.Text = "Nuevo"
        Me.PModificar.Name = "PModificar"
        Me.PModificar.Text = "Modificar"
        Me.PEliminar.Name = "PEliminar"
        Me.PEliminar.Text = "Eliminar"
        Me.PMisDoc.Name = "PMisDoc"
        Me.PMisDoc.Text = "Mis Documentos"
        Me.PCambiarUsuario.Name = "PCambiarUsuario"
        Me.PCambiarUsuario.Text = "Cambiar usuario"
        Me.S.Name = "S"
        Me.S.Text = " "
        '
        'MenuMDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1021, 608)
        Me.Controls.Add(Me.NavBar)
        Me.Controls.Add(Me.krBotonesMDI)
        Me.Controls.Add(Me.krHorizontal)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IsMdiContainer = True
        Me.Name = "MenuMDI"
        Me.Text = "Form1"
        CType(Me.NavBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMVentana.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuFavoritos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEditBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents NavBar As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents CMVentana As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents BarMenus As DevExpress.XtraBars.Bar
    Friend WithEvents BarAccion As DevExpress.XtraBars.Bar
    Friend WithEvents btnCerrar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnNuevo As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnModificar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnMisDocumentos As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnCambiarUsuario As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents VentanasRecientesTStripMItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnBuscarPantalla As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemBuscar As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemTextEditBuscar As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemPopupContainerBuscar As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents PopupMenuBuscar As DevExpress.XtraBars.PopupMenu
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarLinkContainerItem1 As DevExpress.XtraBars.BarLinkContainerItem
    Friend WithEvents btnFavoritos As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PopupMenuFavoritos As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem2 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarLargeButtonItem3 As DevExpress.XtraBars.BarLargeButtonItem
    Public WithEvents krHorizontal As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Public WithEvents krBotonesMDI As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Protected WithEvents PCerrar As ComponentFactory.Krypton.Navigator.KryptonPage
    Protected WithEvents PNuevo As ComponentFactory.Krypton.Navigator.KryptonPage
    Protected WithEvents PModificar As ComponentFactory.Krypton.Navigator.KryptonPage
    Protected WithEvents PEliminar As ComponentFactory.Krypton.Navigator.KryptonPage
    Protected WithEvents PMisDoc As ComponentFactory.Krypton.Navigator.KryptonPage
    Protected WithEvents PCambiarUsuario As ComponentFactory.Krypton.Navigator.KryptonPage
    Protected WithEvents S As ComponentFactory.Krypton.Navigator.KryptonPage
End Class

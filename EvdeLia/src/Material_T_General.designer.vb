<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Material_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try


    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento 
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Material_T_General))
        Me.btnCopMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnGenerarMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CmBtnHerraMat = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMGenerarMat = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMCopiarMat = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMGenKitVenta = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMGenPartida = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnHerrMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.mnuHerramientas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuHerramientas.SuspendLayout()
        CType(Me.mnuImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuImprimir.SuspendLayout()
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCopMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnGenerarMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CmBtnHerraMat.SuspendLayout()
        CType(Me.BtnHerrMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuHerramientas
        '
        Me.mnuHerramientas.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.mnuHerramientas.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Opaque
        Me.mnuHerramientas.FormatStyle.BackColorGradient = System.Drawing.Color.LightSteelBlue
        Me.mnuHerramientas.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.mnuHerramientas.FormatStyle.Blend = 0
        Me.mnuHerramientas.FormatStyle.BlendGradient = 1
        Me.mnuHerramientas.FormatStyle.ForeColor = System.Drawing.Color.White
        '
        'btnExcel
        '
        Me.btnExcel.FlatAppearance.BorderSize = 0
        Me.btnExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnPdf
        '
        Me.btnPdf.FlatAppearance.BorderSize = 0
        Me.btnPdf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnPdf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnWord
        '
        Me.btnWord.FlatAppearance.BorderSize = 0
        Me.btnWord.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnWord.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'mnuImprimir
        '
        Me.mnuImprimir.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.mnuImprimir.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Opaque
        Me.mnuImprimir.FormatStyle.BackColorGradient = System.Drawing.Color.LightSteelBlue
        Me.mnuImprimir.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.mnuImprimir.FormatStyle.Blend = 0
        Me.mnuImprimir.FormatStyle.BlendGradient = 1
        Me.mnuImprimir.FormatStyle.ForeColor = System.Drawing.Color.White
        '
        'btnImpGrid
        '
        Me.btnImpGrid.FlatAppearance.BorderSize = 0
        Me.btnImpGrid.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImpGrid.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnAvisos
        '
        Me.btnAvisos.FlatAppearance.BorderSize = 0
        Me.btnAvisos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnAvisos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnAvisos.Location = New System.Drawing.Point(433, -1)
        '
        'btnActualizar
        '
        Me.btnActualizar.FlatAppearance.BorderSize = 0
        Me.btnActualizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnActualizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnActualizar.Location = New System.Drawing.Point(334, -1)
        '
        'btnBusqueda
        '
        Me.btnBusqueda.FlatAppearance.BorderSize = 0
        Me.btnBusqueda.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnBusqueda.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnBusqueda.Location = New System.Drawing.Point(206, -1)
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnImprimir.Location = New System.Drawing.Point(11, -1)
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.btnHerramientas.Location = New System.Drawing.Point(95, -1)
        '
        'TlbTabla
        '
        Me.TlbTabla.Controls.Add(Me.BtnHerrMaterial)
        Me.TlbTabla.Controls.Add(Me.BtnGenerarMaterial)
        Me.TlbTabla.Controls.Add(Me.btnCopMaterial)
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Upward
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Controls.SetChildIndex(Me.btnCopMaterial, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.BtnGenerarMaterial, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.BtnHerrMaterial, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnHerramientas, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnImprimir, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnBusqueda, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnActualizar, 0)
        Me.TlbTabla.Controls.SetChildIndex(Me.btnAvisos, 0)
        '
        'GC
        '
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.LookAndFeel.SkinName = "Coffee"
        '
        'GV
        '
        Me.GV.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GV.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GV.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GV.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GV.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.Empty.Options.UseBackColor = True
        Me.GV.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.EvenRow.Options.UseBackColor = True
        Me.GV.Appearance.EvenRow.Options.UseForeColor = True
        Me.GV.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GV.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GV.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GV.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GV.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GV.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GV.Appearance.FixedLine.Options.UseBackColor = True
        Me.GV.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GV.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GV.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GV.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GV.Appearance.FocusedRow.Options.UseFont = True
        Me.GV.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GV.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GV.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GV.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GV.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GV.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupButton.Options.UseBackColor = True
        Me.GV.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GV.Appearance.GroupButton.Options.UseForeColor = True
        Me.GV.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GV.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GV.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GV.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GV.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GV.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GV.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GV.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GV.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.GroupRow.Options.UseBackColor = True
        Me.GV.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GV.Appearance.GroupRow.Options.UseFont = True
        Me.GV.Appearance.GroupRow.Options.UseForeColor = True
        Me.GV.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GV.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GV.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GV.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GV.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GV.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GV.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GV.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GV.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GV.Appearance.HorzLine.Options.UseBackColor = True
        Me.GV.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.OddRow.Options.UseBackColor = True
        Me.GV.Appearance.OddRow.Options.UseForeColor = True
        Me.GV.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GV.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GV.Appearance.Preview.Options.UseBackColor = True
        Me.GV.Appearance.Preview.Options.UseForeColor = True
        Me.GV.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.Row.Options.UseBackColor = True
        Me.GV.Appearance.Row.Options.UseForeColor = True
        Me.GV.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GV.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GV.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GV.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GV.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GV.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GV.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GV.Appearance.SelectedRow.Options.UseFont = True
        Me.GV.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GV.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GV.Appearance.VertLine.Options.UseBackColor = True
        Me.GV.OptionsBehavior.AllowIncrementalSearch = True
        Me.GV.OptionsBehavior.Editable = False
        Me.GV.OptionsCustomization.AllowRowSizing = True
        Me.GV.OptionsNavigation.EnterMoveNextColumn = True
        Me.GV.OptionsPrint.AutoWidth = False
        Me.GV.OptionsPrint.ExpandAllGroups = False
        Me.GV.OptionsPrint.PrintDetails = True
        Me.GV.OptionsPrint.PrintFilterInfo = True
        Me.GV.OptionsPrint.UsePrintStyles = True
        Me.GV.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GV.OptionsSelection.MultiSelect = True
        Me.GV.OptionsView.ColumnAutoWidth = False
        Me.GV.OptionsView.EnableAppearanceEvenRow = True
        Me.GV.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowChildrenInGroupPanel = True
        Me.GV.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GV.OptionsView.ShowFooter = True
        Me.GV.OptionsView.ShowGroupedColumns = True
        Me.GV.OptionsView.ShowGroupPanel = False
        '
        'btnCopMaterial
        '
        Me.btnCopMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.btnCopMaterial.Location = New System.Drawing.Point(639, 1)
        Me.btnCopMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCopMaterial.Name = "btnCopMaterial"
        Me.btnCopMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnCopMaterial.Size = New System.Drawing.Size(105, 21)
        Me.btnCopMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCopMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopMaterial.StateCommon.Back.Image = CType(resources.GetObject("btnCopMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.btnCopMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCopMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.btnCopMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCopMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnCopMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCopMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopMaterial.StateNormal.Back.Image = CType(resources.GetObject("btnCopMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.btnCopMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCopMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.btnCopMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.btnCopMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCopMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.btnCopMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnCopMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.btnCopMaterial.StatePressed.Back.Image = CType(resources.GetObject("btnCopMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.btnCopMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnCopMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.btnCopMaterial.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnCopMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.btnCopMaterial.TabIndex = 1000033
        Me.btnCopMaterial.Values.Text = "Copiar Material"
        Me.btnCopMaterial.Visible = False
        '
        'BtnGenerarMaterial
        '
        Me.BtnGenerarMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnGenerarMaterial.Location = New System.Drawing.Point(521, 1)
        Me.BtnGenerarMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnGenerarMaterial.Name = "BtnGenerarMaterial"
        Me.BtnGenerarMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnGenerarMaterial.Size = New System.Drawing.Size(113, 21)
        Me.BtnGenerarMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarMaterial.StateCommon.Back.Image = CType(resources.GetObject("BtnGenerarMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnGenerarMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnGenerarMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnGenerarMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnGenerarMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnGenerarMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnGenerarMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnGenerarMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnGenerarMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnGenerarMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnGenerarMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnGenerarMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnGenerarMaterial.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnGenerarMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnGenerarMaterial.TabIndex = 1000033
        Me.BtnGenerarMaterial.Values.Text = "Generar Material"
        Me.BtnGenerarMaterial.Visible = False
        '
        'CmBtnHerraMat
        '
        Me.CmBtnHerraMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CmBtnHerraMat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMGenerarMat, Me.TSMCopiarMat, Me.TSMGenKitVenta, Me.TSMGenPartida})
        Me.CmBtnHerraMat.Name = "CmBtnHerraMat"
        Me.CmBtnHerraMat.Size = New System.Drawing.Size(178, 114)
        '
        'TSMGenerarMat
        '
        Me.TSMGenerarMat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSMGenerarMat.Image = CType(resources.GetObject("TSMGenerarMat.Image"), System.Drawing.Image)
        Me.TSMGenerarMat.Name = "TSMGenerarMat"
        Me.TSMGenerarMat.Size = New System.Drawing.Size(177, 22)
        Me.TSMGenerarMat.Text = "Generar Material"
        '
        'TSMCopiarMat
        '
        Me.TSMCopiarMat.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMCopiarMat.Image = CType(resources.GetObject("TSMCopiarMat.Image"), System.Drawing.Image)
        Me.TSMCopiarMat.Name = "TSMCopiarMat"
        Me.TSMCopiarMat.Size = New System.Drawing.Size(177, 22)
        Me.TSMCopiarMat.Text = "Copiar Material"
        '
        'TSMGenKitVenta
        '
        Me.TSMGenKitVenta.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMGenKitVenta.Image = CType(resources.GetObject("TSMGenKitVenta.Image"), System.Drawing.Image)
        Me.TSMGenKitVenta.Name = "TSMGenKitVenta"
        Me.TSMGenKitVenta.Size = New System.Drawing.Size(177, 22)
        Me.TSMGenKitVenta.Text = "Generar Kit de Venta"
        '
        'TSMGenPartida
        '
        Me.TSMGenPartida.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TSMGenPartida.Image = CType(resources.GetObject("TSMGenPartida.Image"), System.Drawing.Image)
        Me.TSMGenPartida.Name = "TSMGenPartida"
        Me.TSMGenPartida.Size = New System.Drawing.Size(177, 22)
        Me.TSMGenPartida.Text = "Generar Partida"
        '
        'BtnHerrMaterial
        '
        Me.BtnHerrMaterial.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.BtnHerrMaterial.ContextMenuStrip = Me.CmBtnHerraMat
        Me.BtnHerrMaterial.Location = New System.Drawing.Point(521, 1)
        Me.BtnHerrMaterial.Margin = New System.Windows.Forms.Padding(1)
        Me.BtnHerrMaterial.Name = "BtnHerrMaterial"
        Me.BtnHerrMaterial.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.BtnHerrMaterial.Size = New System.Drawing.Size(144, 21)
        Me.BtnHerrMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnHerrMaterial.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnHerrMaterial.StateCommon.Back.Image = CType(resources.GetObject("BtnHerrMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnHerrMaterial.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnHerrMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnHerrMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnHerrMaterial.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.BtnHerrMaterial.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnHerrMaterial.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnHerrMaterial.StateNormal.Back.Image = CType(resources.GetObject("BtnHerrMaterial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnHerrMaterial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnHerrMaterial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnHerrMaterial.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.BtnHerrMaterial.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnHerrMaterial.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.BtnHerrMaterial.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.BtnHerrMaterial.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.BtnHerrMaterial.StatePressed.Back.Image = CType(resources.GetObject("BtnHerrMaterial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnHerrMaterial.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.BtnHerrMaterial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnHerrMaterial.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BtnHerrMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.BtnHerrMaterial.TabIndex = 1000033
        Me.BtnHerrMaterial.Values.Text = "   Herramientas Material"
        '
        'Material_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 758)
        Me.Name = "Material_T_General"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Material_T_General"
        Me.Controls.SetChildIndex(Me.TlbTabla, 0)
        Me.Controls.SetChildIndex(Me.mnuHerramientas, 0)
        Me.Controls.SetChildIndex(Me.mnuImprimir, 0)
        Me.Controls.SetChildIndex(Me.GC, 0)
        CType(Me.mnuHerramientas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuHerramientas.ResumeLayout(False)
        CType(Me.mnuImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuImprimir.ResumeLayout(False)
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTabla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSeguridad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCopMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnGenerarMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmBtnHerraMat.ResumeLayout(False)
        CType(Me.BtnHerrMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents btnCopMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents BtnGenerarMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CmBtnHerraMat As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMGenerarMat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMCopiarMat As System.Windows.Forms.ToolStripMenuItem
    Protected WithEvents BtnHerrMaterial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TSMGenKitVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMGenPartida As System.Windows.Forms.ToolStripMenuItem
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_TraspasoAlmacen2Direcciones_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_TraspasoAlmacen2Direcciones_T_General))
        Me.GBConexionOrigen = New System.Windows.Forms.GroupBox
        Me.cmbOrigen = New CLPComboBox.ComboBoxEx
        Me.BtnConectarOrigen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmbDestinos = New CLPComboBox.ComboBoxEx
        Me.GBAlmacenOrigen = New System.Windows.Forms.GroupBox
        Me.cmbAlmacenOrigen = New CLPComboBox.ComboBoxEx
        Me.BtnDesconectarOrigen = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.GBConexionDestino = New System.Windows.Forms.GroupBox
        Me.BtnConectarDestino = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.GBAlmacenDestino = New System.Windows.Forms.GroupBox
        Me.BtnDesconectarDestino = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmbAlmacenDestino = New CLPComboBox.ComboBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlbTabla.SuspendLayout()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBConexionOrigen.SuspendLayout()
        CType(Me.BtnConectarOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBAlmacenOrigen.SuspendLayout()
        CType(Me.BtnDesconectarOrigen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBConexionDestino.SuspendLayout()
        CType(Me.BtnConectarDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBAlmacenDestino.SuspendLayout()
        CType(Me.BtnDesconectarDestino, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Transparent
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        '
        'btnVerTodos
        '
        Me.btnVerTodos.FlatAppearance.BorderSize = 0
        Me.btnVerTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnVerSeleccionados
        '
        Me.btnVerSeleccionados.FlatAppearance.BorderSize = 0
        Me.btnVerSeleccionados.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerSeleccionados.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnDesMarcarTodos
        '
        Me.btnDesMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnDesMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnDesMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnMarcarTodos
        '
        Me.btnMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnEjecutarProceso
        '
        Me.btnEjecutarProceso.FlatAppearance.BorderSize = 0
        Me.btnEjecutarProceso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnEjecutarProceso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        '
        'GC
        '
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.Size = New System.Drawing.Size(933, 326)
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
        Me.GV.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office2003
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowChildrenInGroupPanel = True
        Me.GV.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GV.OptionsView.ShowFooter = True
        Me.GV.OptionsView.ShowGroupedColumns = True
        Me.GV.OptionsView.ShowGroupPanel = False
        '
        'JTab
        '
        Me.JTab.Size = New System.Drawing.Size(933, 323)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.LabelEx6)
        Me.UiTabPage1.Controls.Add(Me.GBAlmacenDestino)
        Me.UiTabPage1.Controls.Add(Me.LabelEx5)
        Me.UiTabPage1.Controls.Add(Me.GBConexionDestino)
        Me.UiTabPage1.Controls.Add(Me.GBConexionOrigen)
        Me.UiTabPage1.Controls.Add(Me.GBAlmacenOrigen)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 301)
        Me.UiTabPage1.Text = "Traspaso de Almacens en 2º Direcciones"
        Me.UiTabPage1.Controls.SetChildIndex(Me.ShapeContainer1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBAlmacenOrigen, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBConexionOrigen, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBConexionDestino, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx5, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBAlmacenDestino, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx6, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(784, 27)
        Me.GroupBox1.Size = New System.Drawing.Size(19, 17)
        Me.GroupBox1.Visible = False
        '
        'GBConexionOrigen
        '
        Me.GBConexionOrigen.BackColor = System.Drawing.Color.Transparent
        Me.GBConexionOrigen.Controls.Add(Me.cmbOrigen)
        Me.GBConexionOrigen.Controls.Add(Me.BtnConectarOrigen)
        Me.GBConexionOrigen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GBConexionOrigen.Location = New System.Drawing.Point(14, 26)
        Me.GBConexionOrigen.Name = "GBConexionOrigen"
        Me.GBConexionOrigen.Size = New System.Drawing.Size(332, 52)
        Me.GBConexionOrigen.TabIndex = 4324385
        Me.GBConexionOrigen.TabStop = False
        Me.GBConexionOrigen.Text = "Tienda"
        '
        'cmbOrigen
        '
        Me.cmbOrigen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbOrigen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbOrigen.BackColor = System.Drawing.Color.White
        Me.cmbOrigen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbOrigen.CbBuscarEntidad = Nothing
        Me.cmbOrigen.CbBuscarPosicion = 0
        Me.cmbOrigen.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbOrigen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOrigen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbOrigen.ForeColor = System.Drawing.Color.Black
        Me.cmbOrigen.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbOrigen.FormattingEnabled = True
        Me.cmbOrigen.Location = New System.Drawing.Point(7, 23)
        Me.cmbOrigen.Name = "cmbOrigen"
        Me.cmbOrigen.Size = New System.Drawing.Size(150, 21)
        Me.cmbOrigen.TabIndex = 4324362
        '
        'BtnConectarOrigen
        '
        Me.BtnConectarOrigen.Location = New System.Drawing.Point(159, 23)
        Me.BtnConectarOrigen.Name = "BtnConectarOrigen"
        Me.BtnConectarOrigen.Size = New System.Drawing.Size(157, 22)
        Me.BtnConectarOrigen.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnConectarOrigen.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnConectarOrigen.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnConectarOrigen.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnConectarOrigen.TabIndex = 4324352
        Me.BtnConectarOrigen.Tag = My.Resources.Resources.cadena
        Me.BtnConectarOrigen.Values.Text = "Establecer Conexión Tienda"
        '
        'cmbDestinos
        '
        Me.cmbDestinos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbDestinos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbDestinos.BackColor = System.Drawing.Color.White
        Me.cmbDestinos.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbDestinos.CbBuscarEntidad = Nothing
        Me.cmbDestinos.CbBuscarPosicion = 0
        Me.cmbDestinos.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbDestinos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDestinos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDestinos.ForeColor = System.Drawing.Color.Black
        Me.cmbDestinos.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbDestinos.FormattingEnabled = True
        Me.cmbDestinos.Location = New System.Drawing.Point(6, 21)
        Me.cmbDestinos.Name = "cmbDestinos"
        Me.cmbDestinos.Size = New System.Drawing.Size(150, 21)
        Me.cmbDestinos.TabIndex = 4324362
        '
        'GBAlmacenOrigen
        '
        Me.GBAlmacenOrigen.BackColor = System.Drawing.Color.Transparent
        Me.GBAlmacenOrigen.Controls.Add(Me.cmbAlmacenOrigen)
        Me.GBAlmacenOrigen.Controls.Add(Me.BtnDesconectarOrigen)
        Me.GBAlmacenOrigen.Controls.Add(Me.LabelEx3)
        Me.GBAlmacenOrigen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBAlmacenOrigen.Location = New System.Drawing.Point(14, 84)
        Me.GBAlmacenOrigen.Name = "GBAlmacenOrigen"
        Me.GBAlmacenOrigen.Size = New System.Drawing.Size(331, 56)
        Me.GBAlmacenOrigen.TabIndex = 4324384
        Me.GBAlmacenOrigen.TabStop = False
        Me.GBAlmacenOrigen.Text = "Almacén Tienda"
        '
        'cmbAlmacenOrigen
        '
        Me.cmbAlmacenOrigen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbAlmacenOrigen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbAlmacenOrigen.BackColor = System.Drawing.Color.White
        Me.cmbAlmacenOrigen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbAlmacenOrigen.CbBuscarEntidad = Nothing
        Me.cmbAlmacenOrigen.CbBuscarPosicion = 0
        Me.cmbAlmacenOrigen.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbAlmacenOrigen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAlmacenOrigen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbAlmacenOrigen.ForeColor = System.Drawing.Color.Black
        Me.cmbAlmacenOrigen.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbAlmacenOrigen.FormattingEnabled = True
        Me.cmbAlmacenOrigen.Location = New System.Drawing.Point(6, 26)
        Me.cmbAlmacenOrigen.Name = "cmbAlmacenOrigen"
        Me.cmbAlmacenOrigen.Size = New System.Drawing.Size(150, 21)
        Me.cmbAlmacenOrigen.TabIndex = 4324377
        '
        'BtnDesconectarOrigen
        '
        Me.BtnDesconectarOrigen.Location = New System.Drawing.Point(159, 26)
        Me.BtnDesconectarOrigen.Name = "BtnDesconectarOrigen"
        Me.BtnDesconectarOrigen.Size = New System.Drawing.Size(157, 22)
        Me.BtnDesconectarOrigen.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnDesconectarOrigen.TabIndex = 4324380
        Me.BtnDesconectarOrigen.Tag = My.Resources.Resources.cadena
        Me.BtnDesconectarOrigen.Values.Text = "Finalizar Conexión Tienda"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(-63, 42)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx3.TabIndex = 4324372
        Me.LabelEx3.Text = "Almacén"
        Me.LabelEx3.Visible = False
        '
        'GBConexionDestino
        '
        Me.GBConexionDestino.BackColor = System.Drawing.Color.Transparent
        Me.GBConexionDestino.Controls.Add(Me.cmbDestinos)
        Me.GBConexionDestino.Controls.Add(Me.BtnConectarDestino)
        Me.GBConexionDestino.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GBConexionDestino.Location = New System.Drawing.Point(379, 27)
        Me.GBConexionDestino.Name = "GBConexionDestino"
        Me.GBConexionDestino.Size = New System.Drawing.Size(333, 56)
        Me.GBConexionDestino.TabIndex = 4324385
        Me.GBConexionDestino.TabStop = False
        Me.GBConexionDestino.Text = "Tienda"
        '
        'BtnConectarDestino
        '
        Me.BtnConectarDestino.Location = New System.Drawing.Point(167, 21)
        Me.BtnConectarDestino.Name = "BtnConectarDestino"
        Me.BtnConectarDestino.Size = New System.Drawing.Size(157, 22)
        Me.BtnConectarDestino.TabIndex = 4324352
        Me.BtnConectarDestino.Tag = My.Resources.Resources.cadena
        Me.BtnConectarDestino.Values.Text = "Establecer Conexión Tienda"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(931, 301)
        Me.ShapeContainer1.TabIndex = 4324387
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(370, 14)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(349, 134)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(5, 12)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(348, 136)
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(11, 3)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(126, 17)
        Me.LabelEx5.TabIndex = 4324355
        Me.LabelEx5.Text = "TIENDA ORIGEN"
        '
        'GBAlmacenDestino
        '
        Me.GBAlmacenDestino.BackColor = System.Drawing.Color.Transparent
        Me.GBAlmacenDestino.Controls.Add(Me.BtnDesconectarDestino)
        Me.GBAlmacenDestino.Controls.Add(Me.cmbAlmacenDestino)
        Me.GBAlmacenDestino.Controls.Add(Me.LabelEx7)
        Me.GBAlmacenDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBAlmacenDestino.Location = New System.Drawing.Point(379, 87)
        Me.GBAlmacenDestino.Name = "GBAlmacenDestino"
        Me.GBAlmacenDestino.Size = New System.Drawing.Size(333, 58)
        Me.GBAlmacenDestino.TabIndex = 4324385
        Me.GBAlmacenDestino.TabStop = False
        Me.GBAlmacenDestino.Text = "Almacén Tienda"
        '
        'BtnDesconectarDestino
        '
        Me.BtnDesconectarDestino.Location = New System.Drawing.Point(167, 26)
        Me.BtnDesconectarDestino.Name = "BtnDesconectarDestino"
        Me.BtnDesconectarDestino.Size = New System.Drawing.Size(157, 22)
        Me.BtnDesconectarDestino.TabIndex = 4324380
        Me.BtnDesconectarDestino.Tag = My.Resources.Resources.cadena
        Me.BtnDesconectarDestino.Values.Text = "Finalizar Conexión Tienda"
        '
        'cmbAlmacenDestino
        '
        Me.cmbAlmacenDestino.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbAlmacenDestino.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbAlmacenDestino.BackColor = System.Drawing.Color.White
        Me.cmbAlmacenDestino.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbAlmacenDestino.CbBuscarEntidad = Nothing
        Me.cmbAlmacenDestino.CbBuscarPosicion = 0
        Me.cmbAlmacenDestino.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Normal
        Me.cmbAlmacenDestino.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAlmacenDestino.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbAlmacenDestino.ForeColor = System.Drawing.Color.Black
        Me.cmbAlmacenDestino.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbAlmacenDestino.FormattingEnabled = True
        Me.cmbAlmacenDestino.Location = New System.Drawing.Point(6, 26)
        Me.cmbAlmacenDestino.Name = "cmbAlmacenDestino"
        Me.cmbAlmacenDestino.Size = New System.Drawing.Size(150, 21)
        Me.cmbAlmacenDestino.TabIndex = 4324377
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(-63, 42)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx7.TabIndex = 4324372
        Me.LabelEx7.Text = "Almacén"
        Me.LabelEx7.Visible = False
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(376, 3)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(134, 17)
        Me.LabelEx6.TabIndex = 4324355
        Me.LabelEx6.Text = "TIENDA DESTINO"
        '
        'EA_TraspasoAlmacen2Direcciones_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.EspacioTab
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_TraspasoAlmacen2Direcciones_T_General"
        Me.Text = "EA_TraspasoAlmacen2Direcciones_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBConexionOrigen.ResumeLayout(False)
        CType(Me.BtnConectarOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBAlmacenOrigen.ResumeLayout(False)
        Me.GBAlmacenOrigen.PerformLayout()
        CType(Me.BtnDesconectarOrigen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBConexionDestino.ResumeLayout(False)
        CType(Me.BtnConectarDestino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBAlmacenDestino.ResumeLayout(False)
        Me.GBAlmacenDestino.PerformLayout()
        CType(Me.BtnDesconectarDestino, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBConexionOrigen As System.Windows.Forms.GroupBox
    Friend WithEvents cmbDestinos As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnConectarOrigen As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBAlmacenOrigen As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAlmacenOrigen As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents GBAlmacenDestino As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAlmacenDestino As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents GBConexionDestino As System.Windows.Forms.GroupBox
    Friend WithEvents cmbOrigen As CLPComboBox.ComboBoxEx
    Friend WithEvents BtnConectarDestino As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BtnDesconectarDestino As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnDesconectarOrigen As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class

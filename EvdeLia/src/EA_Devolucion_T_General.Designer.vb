<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_Devolucion_T_General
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_Devolucion_T_General))
        Me.rbAlbaran = New System.Windows.Forms.RadioButton
        Me.rbTraspaso = New System.Windows.Forms.RadioButton
        Me.rbDevolver = New System.Windows.Forms.RadioButton
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.cliente_1 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarProveedor_AlCompraCab = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cliente_0 = New CLPTextBox.TextBoxEx
        Me.ToolTip = New DevExpress.Utils.ToolTipController(Me.components)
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
        CType(Me.BtnBuscarProveedor_AlCompraCab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.Fixed
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.TlbTabla.FormatStyle.ForeColor = System.Drawing.Color.Transparent
        Me.TlbTabla.Size = New System.Drawing.Size(946, 24)
        Me.ToolTip.SetSuperTip(Me.TlbTabla, Nothing)
        '
        'btnVerTodos
        '
        Me.btnVerTodos.FlatAppearance.BorderSize = 0
        Me.btnVerTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.SetSuperTip(Me.btnVerTodos, Nothing)
        '
        'btnVerSeleccionados
        '
        Me.btnVerSeleccionados.FlatAppearance.BorderSize = 0
        Me.btnVerSeleccionados.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnVerSeleccionados.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.SetSuperTip(Me.btnVerSeleccionados, Nothing)
        '
        'btnDesMarcarTodos
        '
        Me.btnDesMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnDesMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnDesMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.SetSuperTip(Me.btnDesMarcarTodos, Nothing)
        '
        'btnMarcarTodos
        '
        Me.btnMarcarTodos.FlatAppearance.BorderSize = 0
        Me.btnMarcarTodos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnMarcarTodos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.SetSuperTip(Me.btnMarcarTodos, Nothing)
        '
        'btnEjecutarProceso
        '
        Me.btnEjecutarProceso.FlatAppearance.BorderSize = 0
        Me.btnEjecutarProceso.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnEjecutarProceso.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.SetSuperTip(Me.btnEjecutarProceso, Nothing)
        '
        'btnImprimir
        '
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.SetSuperTip(Me.btnImprimir, Nothing)
        '
        'btnHerramientas
        '
        Me.btnHerramientas.FlatAppearance.BorderSize = 0
        Me.btnHerramientas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnHerramientas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.SetSuperTip(Me.btnHerramientas, Nothing)
        '
        'GC
        '
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.Size = New System.Drawing.Size(946, 641)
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
        Me.GV.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Standard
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
        Me.JTab.Size = New System.Drawing.Size(946, 135)
        Me.ToolTip.SetSuperTip(Me.JTab, Nothing)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Upwards
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.cliente_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx1)
        Me.UiTabPage1.Controls.Add(Me.cliente_0)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarProveedor_AlCompraCab)
        Me.UiTabPage1.Key = "devolucion"
        Me.UiTabPage1.Size = New System.Drawing.Size(944, 113)
        Me.ToolTip.SetSuperTip(Me.UiTabPage1, Nothing)
        Me.UiTabPage1.Text = "Gestión devoluciones"
        Me.UiTabPage1.Controls.SetChildIndex(Me.BtnBuscarProveedor_AlCompraCab, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.cliente_0, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.LabelEx1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.cliente_1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbAlbaran)
        Me.GroupBox1.Controls.Add(Me.rbTraspaso)
        Me.GroupBox1.Controls.Add(Me.rbDevolver)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 7)
        Me.GroupBox1.Size = New System.Drawing.Size(209, 98)
        Me.ToolTip.SetSuperTip(Me.GroupBox1, Nothing)
        Me.GroupBox1.Text = "Enviar Prestamo a :"
        Me.GroupBox1.Controls.SetChildIndex(Me.rbDevolver, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.rbTraspaso, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.rbAlbaran, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.rbDefecto, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.rbCliente, 0)
        Me.GroupBox1.Controls.SetChildIndex(Me.rbFinanciero, 0)
        '
        'rbCliente
        '
        Me.rbCliente.Location = New System.Drawing.Point(790, 112)
        Me.ToolTip.SetSuperTip(Me.rbCliente, Nothing)
        Me.rbCliente.Visible = False
        '
        'rbFinanciero
        '
        Me.rbFinanciero.Location = New System.Drawing.Point(791, 112)
        Me.ToolTip.SetSuperTip(Me.rbFinanciero, Nothing)
        Me.rbFinanciero.Visible = False
        '
        'rbDefecto
        '
        Me.rbDefecto.Location = New System.Drawing.Point(791, 112)
        Me.ToolTip.SetSuperTip(Me.rbDefecto, Nothing)
        Me.rbDefecto.Visible = False
        '
        'rbAlbaran
        '
        Me.rbAlbaran.AutoSize = True
        Me.rbAlbaran.Location = New System.Drawing.Point(26, 20)
        Me.rbAlbaran.Name = "rbAlbaran"
        Me.rbAlbaran.Size = New System.Drawing.Size(105, 17)
        Me.ToolTip.SetSuperTip(Me.rbAlbaran, Nothing)
        Me.rbAlbaran.TabIndex = 3
        Me.rbAlbaran.TabStop = True
        Me.rbAlbaran.Text = "Albarán venta"
        Me.rbAlbaran.UseVisualStyleBackColor = True
        '
        'rbTraspaso
        '
        Me.rbTraspaso.AutoSize = True
        Me.rbTraspaso.Location = New System.Drawing.Point(26, 46)
        Me.rbTraspaso.Name = "rbTraspaso"
        Me.rbTraspaso.Size = New System.Drawing.Size(150, 17)
        Me.ToolTip.SetSuperTip(Me.rbTraspaso, Nothing)
        Me.rbTraspaso.TabIndex = 3
        Me.rbTraspaso.TabStop = True
        Me.rbTraspaso.Text = "Traspasar otro cliente"
        Me.rbTraspaso.UseVisualStyleBackColor = True
        '
        'rbDevolver
        '
        Me.rbDevolver.AutoSize = True
        Me.rbDevolver.Location = New System.Drawing.Point(26, 72)
        Me.rbDevolver.Name = "rbDevolver"
        Me.rbDevolver.Size = New System.Drawing.Size(123, 17)
        Me.ToolTip.SetSuperTip(Me.rbDevolver, Nothing)
        Me.rbDevolver.TabIndex = 3
        Me.rbDevolver.TabStop = True
        Me.rbDevolver.Text = "Devolver IXRELOR"
        Me.rbDevolver.UseVisualStyleBackColor = True
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(271, 37)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(46, 13)
        Me.ToolTip.SetSuperTip(Me.LabelEx1, Nothing)
        Me.LabelEx1.TabIndex = 10237
        Me.LabelEx1.Text = "Cliente"
        Me.LabelEx1.Visible = False
        '
        'cliente_1
        '
        Me.cliente_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cliente_1.CbBuscarEntidad = "Cliente"
        Me.cliente_1.CbBuscarPosicion = 2
        Me.cliente_1.CbDecimals = CType(2, Byte)
        Me.cliente_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cliente_1.CbEsRequerido = False
        Me.cliente_1.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.cliente_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cliente_1.CbUserValues = Nothing
        Me.cliente_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cliente_1.ForeColor = System.Drawing.Color.Red
        Me.cliente_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.cliente_1.Location = New System.Drawing.Point(274, 50)
        Me.cliente_1.Name = "cliente_1"
        Me.cliente_1.ReadOnly = True
        Me.cliente_1.Size = New System.Drawing.Size(404, 20)
        Me.ToolTip.SetSuperTip(Me.cliente_1, Nothing)
        Me.cliente_1.TabIndex = 10236
        Me.cliente_1.Tag = "5"
        Me.cliente_1.Visible = False
        '
        'BtnBuscarProveedor_AlCompraCab
        '
        Me.BtnBuscarProveedor_AlCompraCab.Location = New System.Drawing.Point(244, 49)
        Me.BtnBuscarProveedor_AlCompraCab.Name = "BtnBuscarProveedor_AlCompraCab"
        Me.BtnBuscarProveedor_AlCompraCab.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor_AlCompraCab.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBuscarProveedor_AlCompraCab.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor_AlCompraCab.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBuscarProveedor_AlCompraCab.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor_AlCompraCab.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBuscarProveedor_AlCompraCab.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.BtnBuscarProveedor_AlCompraCab.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor_AlCompraCab.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor_AlCompraCab.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.ToolTip.SetSuperTip(Me.BtnBuscarProveedor_AlCompraCab, Nothing)
        Me.BtnBuscarProveedor_AlCompraCab.TabIndex = 10235
        Me.BtnBuscarProveedor_AlCompraCab.Tag = "Cliente"
        Me.ToolTip.SetTitle(Me.BtnBuscarProveedor_AlCompraCab, "Cuadro de búsqueda")
        Me.ToolTip.SetToolTip(Me.BtnBuscarProveedor_AlCompraCab, "Busca un cliente para realizar el traspaso del prestamo")
        Me.ToolTip.SetToolTipIconType(Me.BtnBuscarProveedor_AlCompraCab, DevExpress.Utils.ToolTipIconType.Hand)
        Me.BtnBuscarProveedor_AlCompraCab.Values.Text = My.Resources.Resources.cadena
        Me.BtnBuscarProveedor_AlCompraCab.Visible = False
        '
        'cliente_0
        '
        Me.cliente_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cliente_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cliente_0.CbBuscarEntidad = "Cliente"
        Me.cliente_0.CbBuscarPosicion = 0
        Me.cliente_0.CbDecimals = CType(2, Byte)
        Me.cliente_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cliente_0.CbEsRequerido = False
        Me.cliente_0.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.cliente_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.cliente_0.CbUserValues = Nothing
        Me.cliente_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cliente_0.ForeColor = System.Drawing.Color.Red
        Me.cliente_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.cliente_0.Location = New System.Drawing.Point(274, 50)
        Me.cliente_0.Name = "cliente_0"
        Me.cliente_0.ReadOnly = True
        Me.cliente_0.Size = New System.Drawing.Size(58, 20)
        Me.ToolTip.SetSuperTip(Me.cliente_0, Nothing)
        Me.cliente_0.TabIndex = 10236
        Me.cliente_0.Tag = "5"
        Me.cliente_0.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.Rounded = True
        Me.ToolTip.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'EA_Devolucion_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 804)
        Me.Name = "EA_Devolucion_T_General"
        Me.ToolTip.SetSuperTip(Me, Nothing)
        Me.Text = "EA_Devolucion_T_General"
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
        CType(Me.BtnBuscarProveedor_AlCompraCab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbAlbaran As System.Windows.Forms.RadioButton
    Friend WithEvents rbTraspaso As System.Windows.Forms.RadioButton
    Friend WithEvents rbDevolver As System.Windows.Forms.RadioButton
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents cliente_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarProveedor_AlCompraCab As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cliente_0 As CLPTextBox.TextBoxEx
    Friend WithEvents ToolTip As DevExpress.Utils.ToolTipController
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_TraspasoAlmacen_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_TraspasoAlmacen_T_General))
        Me.BtnConectar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmbDestinos = New CLPComboBox.ComboBoxEx
        Me.TxTrbnom = New CLPTextBox.TextBoxEx
        Me.TxTrbid = New CLPTextBox.TextBoxEx
        Me.RB_StockNegativo = New System.Windows.Forms.RadioButton
        Me.RB_Material = New System.Windows.Forms.RadioButton
        Me.RB_Almacen = New System.Windows.Forms.RadioButton
        Me.BtnOpcionRB = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblopcionbusqueda = New CLPLabel.LabelEx
        Me.BtnDesconectar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GBFiltro = New System.Windows.Forms.GroupBox
        Me.cmbAlmacen = New CLPComboBox.ComboBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BusquedaId = New CLPTextBox.TextBoxEx
        Me.BusquedaNom = New CLPTextBox.TextBoxEx
        Me.GBConexion = New System.Windows.Forms.GroupBox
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
        CType(Me.BtnConectar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnOpcionRB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnDesconectar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBFiltro.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GBConexion.SuspendLayout()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.UseAlpha
        Me.TlbTabla.FormatStyle.BackColorGradient = System.Drawing.Color.Bisque
        Me.TlbTabla.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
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
        Me.JTab.Size = New System.Drawing.Size(933, 323)
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.GBConexion)
        Me.UiTabPage1.Controls.Add(Me.GroupBox2)
        Me.UiTabPage1.Controls.Add(Me.GBFiltro)
        Me.UiTabPage1.Controls.Add(Me.TxTrbnom)
        Me.UiTabPage1.Controls.Add(Me.TxTrbid)
        Me.UiTabPage1.Key = "Traspaso"
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 301)
        Me.UiTabPage1.Text = "Traspaso Entre Almacenes"
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxTrbid, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.TxTrbnom, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBFiltro, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBConexion, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(273, 128)
        Me.GroupBox1.Size = New System.Drawing.Size(14, 18)
        Me.GroupBox1.Visible = False
        '
        'BtnConectar
        '
        Me.BtnConectar.Location = New System.Drawing.Point(214, 25)
        Me.BtnConectar.Name = "BtnConectar"
        Me.BtnConectar.Size = New System.Drawing.Size(115, 22)
        Me.BtnConectar.TabIndex = 4324352
        Me.BtnConectar.Tag = My.Resources.Resources.cadena
        Me.BtnConectar.Values.Text = "Establecer Conexión"
        '
        'cmbDestinos
        '
        Me.cmbDestinos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbDestinos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbDestinos.BackColor = System.Drawing.Color.White
        Me.cmbDestinos.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbDestinos.CbBuscarEntidad = Nothing
        Me.cmbDestinos.CbBuscarPosicion = 0
        Me.cmbDestinos.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoLibre
        Me.cmbDestinos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDestinos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDestinos.ForeColor = System.Drawing.Color.Black
        Me.cmbDestinos.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbDestinos.FormattingEnabled = True
        Me.cmbDestinos.Location = New System.Drawing.Point(10, 27)
        Me.cmbDestinos.Name = "cmbDestinos"
        Me.cmbDestinos.Size = New System.Drawing.Size(194, 21)
        Me.cmbDestinos.TabIndex = 4324362
        '
        'TxTrbnom
        '
        Me.TxTrbnom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTrbnom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTrbnom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTrbnom.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.TxTrbnom.CbBuscarPosicion = 2
        Me.TxTrbnom.CbDecimals = CType(2, Byte)
        Me.TxTrbnom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTrbnom.CbEsRequerido = False
        Me.TxTrbnom.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxTrbnom.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.TxTrbnom.CbUserValues = Nothing
        Me.TxTrbnom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTrbnom.ForeColor = System.Drawing.Color.Red
        Me.TxTrbnom.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTrbnom.Location = New System.Drawing.Point(552, 15)
        Me.TxTrbnom.Name = "TxTrbnom"
        Me.TxTrbnom.ReadOnly = True
        Me.TxTrbnom.Size = New System.Drawing.Size(10, 20)
        Me.TxTrbnom.TabIndex = 4324353
        Me.TxTrbnom.Tag = "5"
        Me.TxTrbnom.Visible = False
        '
        'TxTrbid
        '
        Me.TxTrbid.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTrbid.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxTrbid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxTrbid.CbBuscarEntidad = My.Resources.Resources.cadena
        Me.TxTrbid.CbBuscarPosicion = 1
        Me.TxTrbid.CbDecimals = CType(2, Byte)
        Me.TxTrbid.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxTrbid.CbEsRequerido = False
        Me.TxTrbid.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxTrbid.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.TxTrbid.CbUserValues = Nothing
        Me.TxTrbid.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxTrbid.ForeColor = System.Drawing.Color.Red
        Me.TxTrbid.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxTrbid.Location = New System.Drawing.Point(614, 15)
        Me.TxTrbid.Name = "TxTrbid"
        Me.TxTrbid.ReadOnly = True
        Me.TxTrbid.Size = New System.Drawing.Size(39, 20)
        Me.TxTrbid.TabIndex = 4324351
        Me.TxTrbid.Tag = "5"
        Me.TxTrbid.Visible = False
        '
        'RB_StockNegativo
        '
        Me.RB_StockNegativo.AutoSize = True
        Me.RB_StockNegativo.Location = New System.Drawing.Point(12, 80)
        Me.RB_StockNegativo.Name = "RB_StockNegativo"
        Me.RB_StockNegativo.Size = New System.Drawing.Size(488, 20)
        Me.RB_StockNegativo.TabIndex = 4324361
        Me.RB_StockNegativo.TabStop = True
        Me.RB_StockNegativo.Tag = "STOCKMENORSTOCKSEGURIDAD"
        Me.RB_StockNegativo.Text = "Ver Materiales cuyo Stock este por debajo del Stock de Seguridad"
        Me.RB_StockNegativo.UseVisualStyleBackColor = True
        '
        'RB_Material
        '
        Me.RB_Material.AutoSize = True
        Me.RB_Material.Location = New System.Drawing.Point(12, 54)
        Me.RB_Material.Name = "RB_Material"
        Me.RB_Material.Size = New System.Drawing.Size(82, 20)
        Me.RB_Material.TabIndex = 4324360
        Me.RB_Material.TabStop = True
        Me.RB_Material.Tag = "material"
        Me.RB_Material.Text = "Material"
        Me.RB_Material.UseVisualStyleBackColor = True
        '
        'RB_Almacen
        '
        Me.RB_Almacen.AutoSize = True
        Me.RB_Almacen.Location = New System.Drawing.Point(12, 28)
        Me.RB_Almacen.Name = "RB_Almacen"
        Me.RB_Almacen.Size = New System.Drawing.Size(86, 20)
        Me.RB_Almacen.TabIndex = 4324359
        Me.RB_Almacen.TabStop = True
        Me.RB_Almacen.Tag = "almacen"
        Me.RB_Almacen.Text = "Almacén"
        Me.RB_Almacen.UseVisualStyleBackColor = True
        '
        'BtnOpcionRB
        '
        Me.BtnOpcionRB.Location = New System.Drawing.Point(107, 45)
        Me.BtnOpcionRB.Name = "BtnOpcionRB"
        Me.BtnOpcionRB.Size = New System.Drawing.Size(26, 21)
        Me.BtnOpcionRB.StateDisabled.Back.Image = CType(resources.GetObject("BtnOpcionRB.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnOpcionRB.StateNormal.Back.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnOpcionRB.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnOpcionRB.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnOpcionRB.StateNormal.Border.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnOpcionRB.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StatePressed.Back.Image = CType(resources.GetObject("BtnOpcionRB.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnOpcionRB.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnOpcionRB.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnOpcionRB.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateTracking.Back.Image = CType(resources.GetObject("BtnOpcionRB.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnOpcionRB.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnOpcionRB.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnOpcionRB.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnOpcionRB.TabIndex = 4324354
        Me.BtnOpcionRB.Tag = "almacen"
        Me.BtnOpcionRB.Values.Text = My.Resources.Resources.cadena
        Me.BtnOpcionRB.Visible = False
        '
        'lblopcionbusqueda
        '
        Me.lblopcionbusqueda.AutoSize = True
        Me.lblopcionbusqueda.BackColor = System.Drawing.Color.Transparent
        Me.lblopcionbusqueda.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblopcionbusqueda.Location = New System.Drawing.Point(136, 29)
        Me.lblopcionbusqueda.Name = "lblopcionbusqueda"
        Me.lblopcionbusqueda.Size = New System.Drawing.Size(54, 13)
        Me.lblopcionbusqueda.TabIndex = 4324356
        Me.lblopcionbusqueda.Text = "Material"
        Me.lblopcionbusqueda.Visible = False
        '
        'BtnDesconectar
        '
        Me.BtnDesconectar.Location = New System.Drawing.Point(214, 25)
        Me.BtnDesconectar.Name = "BtnDesconectar"
        Me.BtnDesconectar.Size = New System.Drawing.Size(115, 22)
        Me.BtnDesconectar.TabIndex = 4324379
        Me.BtnDesconectar.Tag = My.Resources.Resources.cadena
        Me.BtnDesconectar.Values.Text = "Finalizar Conexión"
        '
        'GBFiltro
        '
        Me.GBFiltro.BackColor = System.Drawing.Color.Transparent
        Me.GBFiltro.Controls.Add(Me.BtnDesconectar)
        Me.GBFiltro.Controls.Add(Me.cmbAlmacen)
        Me.GBFiltro.Controls.Add(Me.LabelEx3)
        Me.GBFiltro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GBFiltro.Location = New System.Drawing.Point(527, 88)
        Me.GBFiltro.Name = "GBFiltro"
        Me.GBFiltro.Size = New System.Drawing.Size(338, 58)
        Me.GBFiltro.TabIndex = 4324380
        Me.GBFiltro.TabStop = False
        Me.GBFiltro.Text = "Almacén Tienda Destino"
        '
        'cmbAlmacen
        '
        Me.cmbAlmacen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbAlmacen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbAlmacen.BackColor = System.Drawing.Color.White
        Me.cmbAlmacen.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmbAlmacen.CbBuscarEntidad = Nothing
        Me.cmbAlmacen.CbBuscarPosicion = 0
        Me.cmbAlmacen.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.TextoLibre
        Me.cmbAlmacen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAlmacen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbAlmacen.ForeColor = System.Drawing.Color.Black
        Me.cmbAlmacen.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbAlmacen.FormattingEnabled = True
        Me.cmbAlmacen.Location = New System.Drawing.Point(10, 26)
        Me.cmbAlmacen.Name = "cmbAlmacen"
        Me.cmbAlmacen.Size = New System.Drawing.Size(194, 21)
        Me.cmbAlmacen.TabIndex = 4324377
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
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.BusquedaId)
        Me.GroupBox2.Controls.Add(Me.BusquedaNom)
        Me.GroupBox2.Controls.Add(Me.RB_Almacen)
        Me.GroupBox2.Controls.Add(Me.lblopcionbusqueda)
        Me.GroupBox2.Controls.Add(Me.BtnOpcionRB)
        Me.GroupBox2.Controls.Add(Me.RB_Material)
        Me.GroupBox2.Controls.Add(Me.RB_StockNegativo)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(11, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(510, 133)
        Me.GroupBox2.TabIndex = 4324382
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Buscar Tienda Origen : "
        '
        'BusquedaId
        '
        Me.BusquedaId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BusquedaId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BusquedaId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusquedaId.CbBuscarEntidad = Nothing
        Me.BusquedaId.CbBuscarPosicion = 0
        Me.BusquedaId.CbDecimals = CType(2, Byte)
        Me.BusquedaId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.BusquedaId.CbEsRequerido = False
        Me.BusquedaId.CbFormat = CLPTextBox.tbFormats.Normal
        Me.BusquedaId.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.BusquedaId.CbUserValues = Nothing
        Me.BusquedaId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BusquedaId.ForeColor = System.Drawing.Color.Red
        Me.BusquedaId.ForeColorDisabled = System.Drawing.Color.Red
        Me.BusquedaId.Location = New System.Drawing.Point(262, 45)
        Me.BusquedaId.Name = "BusquedaId"
        Me.BusquedaId.ReadOnly = True
        Me.BusquedaId.Size = New System.Drawing.Size(100, 20)
        Me.BusquedaId.TabIndex = 4324362
        Me.BusquedaId.Visible = False
        '
        'BusquedaNom
        '
        Me.BusquedaNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BusquedaNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.BusquedaNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusquedaNom.CbBuscarEntidad = Nothing
        Me.BusquedaNom.CbBuscarPosicion = 0
        Me.BusquedaNom.CbDecimals = CType(2, Byte)
        Me.BusquedaNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.BusquedaNom.CbEsRequerido = False
        Me.BusquedaNom.CbFormat = CLPTextBox.tbFormats.Normal
        Me.BusquedaNom.CbTipoTexto = CLPTextBox.TipTexto.TextoLibre
        Me.BusquedaNom.CbUserValues = Nothing
        Me.BusquedaNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BusquedaNom.ForeColor = System.Drawing.Color.Red
        Me.BusquedaNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.BusquedaNom.Location = New System.Drawing.Point(139, 45)
        Me.BusquedaNom.Name = "BusquedaNom"
        Me.BusquedaNom.ReadOnly = True
        Me.BusquedaNom.Size = New System.Drawing.Size(361, 20)
        Me.BusquedaNom.TabIndex = 4324362
        Me.BusquedaNom.Visible = False
        '
        'GBConexion
        '
        Me.GBConexion.BackColor = System.Drawing.Color.Transparent
        Me.GBConexion.Controls.Add(Me.BtnConectar)
        Me.GBConexion.Controls.Add(Me.cmbDestinos)
        Me.GBConexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBConexion.Location = New System.Drawing.Point(526, 14)
        Me.GBConexion.Name = "GBConexion"
        Me.GBConexion.Size = New System.Drawing.Size(339, 69)
        Me.GBConexion.TabIndex = 4324383
        Me.GBConexion.TabStop = False
        Me.GBConexion.Text = "Tienda Destino"
        '
        'EA_TraspasoAlmacen_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.Generico
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_TraspasoAlmacen_T_General"
        Me.Text = "EA_TraspasoAlmacen_T_General"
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
        CType(Me.BtnConectar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnOpcionRB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnDesconectar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBFiltro.ResumeLayout(False)
        Me.GBFiltro.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GBConexion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnConectar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmbDestinos As CLPComboBox.ComboBoxEx
    Friend WithEvents TxTrbnom As CLPTextBox.TextBoxEx
    Friend WithEvents TxTrbid As CLPTextBox.TextBoxEx
    Friend WithEvents RB_StockNegativo As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Material As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Almacen As System.Windows.Forms.RadioButton
    Friend WithEvents BtnOpcionRB As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblopcionbusqueda As CLPLabel.LabelEx
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnDesconectar As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GBFiltro As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAlmacen As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents GBConexion As System.Windows.Forms.GroupBox
    Friend WithEvents BusquedaId As CLPTextBox.TextBoxEx
    Friend WithEvents BusquedaNom As CLPTextBox.TextBoxEx

End Class

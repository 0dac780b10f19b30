<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EA_ControlStockSeguridad_T_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EA_ControlStockSeguridad_T_General))
        Me.GBDatosPedido = New System.Windows.Forms.GroupBox
        Me.FechaPedido = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx51 = New CLPLabel.LabelEx
        Me.CfgNom = New CLPTextBox.TextBoxEx
        Me.ProNom = New CLPTextBox.TextBoxEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.BtnBuscarProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ProId = New CLPTextBox.TextBoxEx
        Me.CfgId = New CLPTextBox.TextBoxEx
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx46 = New CLPLabel.LabelEx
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
        Me.GBDatosPedido.SuspendLayout()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TlbTabla
        '
        '
        '
        '
        Me.TlbTabla.FormatStyle.BackColor = System.Drawing.Color.White
        Me.TlbTabla.FormatStyle.BackColorAlphaMode = Janus.Windows.UI.AlphaMode.UseAlpha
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
        '
        '
        '
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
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
        Me.GV.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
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
        Me.UiTabPage1.Controls.Add(Me.GBDatosPedido)
        Me.UiTabPage1.Size = New System.Drawing.Size(931, 301)
        Me.UiTabPage1.Text = "Crear Pedido"
        Me.UiTabPage1.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.UiTabPage1.Controls.SetChildIndex(Me.GBDatosPedido, 0)
        '
        'GBDatosPedido
        '
        Me.GBDatosPedido.Controls.Add(Me.FechaPedido)
        Me.GBDatosPedido.Controls.Add(Me.LabelEx51)
        Me.GBDatosPedido.Controls.Add(Me.CfgNom)
        Me.GBDatosPedido.Controls.Add(Me.ProNom)
        Me.GBDatosPedido.Controls.Add(Me.LabelEx1)
        Me.GBDatosPedido.Controls.Add(Me.BtnBuscarProveedor)
        Me.GBDatosPedido.Controls.Add(Me.ProId)
        Me.GBDatosPedido.Controls.Add(Me.CfgId)
        Me.GBDatosPedido.Controls.Add(Me.BtnBuscarCfgContador)
        Me.GBDatosPedido.Controls.Add(Me.LabelEx46)
        Me.GBDatosPedido.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBDatosPedido.Location = New System.Drawing.Point(23, 12)
        Me.GBDatosPedido.Name = "GBDatosPedido"
        Me.GBDatosPedido.Size = New System.Drawing.Size(424, 112)
        Me.GBDatosPedido.TabIndex = 107
        Me.GBDatosPedido.TabStop = False
        Me.GBDatosPedido.Text = "Datos Necesarios Para la Generación del Pedido"
        '
        'FechaPedido
        '
        Me.FechaPedido.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.FechaPedido.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FechaPedido.ForeColorDisabled = System.Drawing.Color.Red
        Me.FechaPedido.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaPedido.Location = New System.Drawing.Point(316, 32)
        Me.FechaPedido.Name = "FechaPedido"
        Me.FechaPedido.Size = New System.Drawing.Size(98, 20)
        Me.FechaPedido.TabIndex = 4324303
        Me.FechaPedido.Tag = "3"
        '
        'LabelEx51
        '
        Me.LabelEx51.AutoSize = True
        Me.LabelEx51.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx51.Location = New System.Drawing.Point(313, 16)
        Me.LabelEx51.Name = "LabelEx51"
        Me.LabelEx51.Size = New System.Drawing.Size(81, 13)
        Me.LabelEx51.TabIndex = 4324304
        Me.LabelEx51.Text = "Fecha Pedido"
        '
        'CfgNom
        '
        Me.CfgNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CfgNom.CbBuscarEntidad = "CfgContador"
        Me.CfgNom.CbBuscarPosicion = 1
        Me.CfgNom.CbDecimals = CType(2, Byte)
        Me.CfgNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.CfgNom.CbEsRequerido = False
        Me.CfgNom.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.CfgNom.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.CfgNom.CbUserValues = Nothing
        Me.CfgNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CfgNom.ForeColor = System.Drawing.Color.Red
        Me.CfgNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.CfgNom.Location = New System.Drawing.Point(41, 33)
        Me.CfgNom.Name = "CfgNom"
        Me.CfgNom.ReadOnly = True
        Me.CfgNom.Size = New System.Drawing.Size(270, 20)
        Me.CfgNom.TabIndex = 4324295
        '
        'ProNom
        '
        Me.ProNom.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProNom.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProNom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProNom.CbBuscarEntidad = "proveedor"
        Me.ProNom.CbBuscarPosicion = 2
        Me.ProNom.CbDecimals = CType(2, Byte)
        Me.ProNom.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProNom.CbEsRequerido = False
        Me.ProNom.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.ProNom.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.ProNom.CbUserValues = Nothing
        Me.ProNom.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProNom.ForeColor = System.Drawing.Color.Red
        Me.ProNom.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProNom.Location = New System.Drawing.Point(41, 74)
        Me.ProNom.Name = "ProNom"
        Me.ProNom.ReadOnly = True
        Me.ProNom.Size = New System.Drawing.Size(373, 20)
        Me.ProNom.TabIndex = 4324302
        Me.ProNom.Tag = "5"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(38, 58)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(66, 13)
        Me.LabelEx1.TabIndex = 4324301
        Me.LabelEx1.Text = "Proveedor"
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(8, 74)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.CenterMiddle
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 4324299
        Me.BtnBuscarProveedor.Tag = "proveedor"
        Me.BtnBuscarProveedor.Values.Text = My.Resources.Resources.cadena
        '
        'ProId
        '
        Me.ProId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ProId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProId.CbBuscarEntidad = "proveedor"
        Me.ProId.CbBuscarPosicion = 0
        Me.ProId.CbDecimals = CType(2, Byte)
        Me.ProId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.ProId.CbEsRequerido = False
        Me.ProId.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.ProId.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.ProId.CbUserValues = Nothing
        Me.ProId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ProId.ForeColor = System.Drawing.Color.Red
        Me.ProId.ForeColorDisabled = System.Drawing.Color.Red
        Me.ProId.Location = New System.Drawing.Point(102, 74)
        Me.ProId.Name = "ProId"
        Me.ProId.ReadOnly = True
        Me.ProId.Size = New System.Drawing.Size(19, 20)
        Me.ProId.TabIndex = 4324298
        Me.ProId.Tag = "3"
        '
        'CfgId
        '
        Me.CfgId.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgId.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.CfgId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CfgId.CbBuscarEntidad = "CfgContador"
        Me.CfgId.CbBuscarPosicion = 0
        Me.CfgId.CbDecimals = CType(2, Byte)
        Me.CfgId.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.CfgId.CbEsRequerido = False
        Me.CfgId.CbFormat = CLPTextBox.tbFormats.Ninguno
        Me.CfgId.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.CfgId.CbUserValues = Nothing
        Me.CfgId.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CfgId.ForeColor = System.Drawing.Color.Red
        Me.CfgId.ForeColorDisabled = System.Drawing.Color.Red
        Me.CfgId.Location = New System.Drawing.Point(197, 33)
        Me.CfgId.Name = "CfgId"
        Me.CfgId.ReadOnly = True
        Me.CfgId.Size = New System.Drawing.Size(20, 20)
        Me.CfgId.TabIndex = 4324296
        Me.CfgId.Tag = "11"
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(9, 32)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.CenterMiddle
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.StretchedFill
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324294
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.BtnBuscarCfgContador.Values.Text = My.Resources.Resources.cadena
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(39, 19)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx46.TabIndex = 4324293
        Me.LabelEx46.Text = "Contador"
        '
        'EA_ControlStockSeguridad_T_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitTabPage = PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid.TipoEspacio.PestañaCompleta
        Me.ClientSize = New System.Drawing.Size(933, 677)
        Me.Name = "EA_ControlStockSeguridad_T_General"
        Me.Text = "EA_ControlStockSeguridad_T_General"
        CType(Me.TlbTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlbTabla.ResumeLayout(False)
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dtFilasSeleccionadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBDatosPedido.ResumeLayout(False)
        Me.GBDatosPedido.PerformLayout()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBDatosPedido As System.Windows.Forms.GroupBox
    Friend WithEvents FechaPedido As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents CfgNom As CLPTextBox.TextBoxEx
    Friend WithEvents ProNom As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ProId As CLPTextBox.TextBoxEx
    Friend WithEvents CfgId As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCfgContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
End Class

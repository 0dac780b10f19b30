<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRMFacturas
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
        Me.GCFacturas = New DevExpress.XtraGrid.GridControl
        Me.GVFacturas = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutView2 = New DevExpress.XtraGrid.Views.Layout.LayoutView
        CType(Me.GCFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVFacturas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCFacturas
        '
        Me.GCFacturas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCFacturas.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GCFacturas.EmbeddedNavigator.Name = ""
        Me.GCFacturas.Location = New System.Drawing.Point(0, 0)
        Me.GCFacturas.LookAndFeel.SkinName = "Coffee"
        Me.GCFacturas.MainView = Me.GVFacturas
        Me.GCFacturas.Name = "GCFacturas"
        Me.GCFacturas.Size = New System.Drawing.Size(469, 521)
        Me.GCFacturas.TabIndex = 10187
        Me.GCFacturas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVFacturas, Me.LayoutView2})
        '
        'GVFacturas
        '
        Me.GVFacturas.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVFacturas.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVFacturas.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVFacturas.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GVFacturas.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GVFacturas.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GVFacturas.Appearance.Empty.Options.UseBackColor = True
        Me.GVFacturas.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVFacturas.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.EvenRow.Options.UseBackColor = True
        Me.GVFacturas.Appearance.EvenRow.Options.UseForeColor = True
        Me.GVFacturas.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVFacturas.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GVFacturas.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVFacturas.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GVFacturas.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GVFacturas.Appearance.FilterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVFacturas.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GVFacturas.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GVFacturas.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GVFacturas.Appearance.FixedLine.Options.UseBackColor = True
        Me.GVFacturas.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GVFacturas.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GVFacturas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GVFacturas.Appearance.FocusedRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVFacturas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVFacturas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GVFacturas.Appearance.FocusedRow.Options.UseFont = True
        Me.GVFacturas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GVFacturas.Appearance.FooterPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVFacturas.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GVFacturas.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GVFacturas.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GVFacturas.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVFacturas.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVFacturas.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.GroupButton.Options.UseBackColor = True
        Me.GVFacturas.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.GroupButton.Options.UseForeColor = True
        Me.GVFacturas.Appearance.GroupFooter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVFacturas.Appearance.GroupFooter.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVFacturas.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.GroupFooter.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GVFacturas.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GVFacturas.Appearance.GroupPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVFacturas.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GVFacturas.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GVFacturas.Appearance.GroupRow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GVFacturas.Appearance.GroupRow.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GVFacturas.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GVFacturas.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.GroupRow.Options.UseBackColor = True
        Me.GVFacturas.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.GroupRow.Options.UseFont = True
        Me.GVFacturas.Appearance.GroupRow.Options.UseForeColor = True
        Me.GVFacturas.Appearance.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GVFacturas.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.AliceBlue
        Me.GVFacturas.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GVFacturas.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GVFacturas.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GVFacturas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.NavajoWhite
        Me.GVFacturas.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVFacturas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GVFacturas.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GVFacturas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GVFacturas.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVFacturas.Appearance.HorzLine.Options.UseBackColor = True
        Me.GVFacturas.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GVFacturas.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.OddRow.Options.UseBackColor = True
        Me.GVFacturas.Appearance.OddRow.Options.UseForeColor = True
        Me.GVFacturas.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GVFacturas.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GVFacturas.Appearance.Preview.Options.UseBackColor = True
        Me.GVFacturas.Appearance.Preview.Options.UseForeColor = True
        Me.GVFacturas.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GVFacturas.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.Row.Options.UseBackColor = True
        Me.GVFacturas.Appearance.Row.Options.UseForeColor = True
        Me.GVFacturas.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GVFacturas.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GVFacturas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GVFacturas.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.GVFacturas.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GVFacturas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GVFacturas.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GVFacturas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GVFacturas.Appearance.SelectedRow.Options.UseFont = True
        Me.GVFacturas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GVFacturas.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.GVFacturas.Appearance.VertLine.Options.UseBackColor = True
        Me.GVFacturas.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GVFacturas.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVFacturas.GridControl = Me.GCFacturas
        Me.GVFacturas.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GVFacturas.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GVFacturas.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GVFacturas.Name = "GVFacturas"
        Me.GVFacturas.OptionsBehavior.AllowIncrementalSearch = True
        Me.GVFacturas.OptionsBehavior.Editable = False
        Me.GVFacturas.OptionsCustomization.AllowRowSizing = True
        Me.GVFacturas.OptionsNavigation.EnterMoveNextColumn = True
        Me.GVFacturas.OptionsPrint.AutoWidth = False
        Me.GVFacturas.OptionsPrint.ExpandAllGroups = False
        Me.GVFacturas.OptionsPrint.PrintDetails = True
        Me.GVFacturas.OptionsPrint.PrintFilterInfo = True
        Me.GVFacturas.OptionsPrint.UsePrintStyles = True
        Me.GVFacturas.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GVFacturas.OptionsSelection.MultiSelect = True
        Me.GVFacturas.OptionsView.ColumnAutoWidth = False
        Me.GVFacturas.OptionsView.EnableAppearanceEvenRow = True
        Me.GVFacturas.OptionsView.GroupDrawMode = DevExpress.XtraGrid.Views.Grid.GroupDrawMode.Office
        Me.GVFacturas.OptionsView.RowAutoHeight = True
        Me.GVFacturas.OptionsView.ShowAutoFilterRow = True
        Me.GVFacturas.OptionsView.ShowChildrenInGroupPanel = True
        Me.GVFacturas.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GVFacturas.OptionsView.ShowFooter = True
        Me.GVFacturas.OptionsView.ShowGroupedColumns = True
        Me.GVFacturas.OptionsView.ShowGroupPanel = False
        Me.GVFacturas.PaintStyleName = "MixedXP"
        Me.GVFacturas.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GVFacturas.ViewCaption = "Personal"
        '
        'LayoutView2
        '
        Me.LayoutView2.GridControl = Me.GCFacturas
        Me.LayoutView2.Name = "LayoutView2"
        Me.LayoutView2.TemplateCard = Nothing
        '
        'FRMFacturas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(469, 521)
        Me.Controls.Add(Me.GCFacturas)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMFacturas"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Facturas"
        CType(Me.GCFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVFacturas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents GCFacturas As DevExpress.XtraGrid.GridControl
    Public WithEvents GVFacturas As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LayoutView2 As DevExpress.XtraGrid.Views.Layout.LayoutView
End Class

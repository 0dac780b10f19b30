<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PREPartesTrabajo2
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PREPartesTrabajo2))
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LV = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.DateTimePickerEx1 = New CLPDateTimePicker.DateTimePickerEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.RB1 = New System.Windows.Forms.RadioButton
        Me.RB2 = New System.Windows.Forms.RadioButton
        Me.RB3 = New System.Windows.Forms.RadioButton
        Me.RB4 = New System.Windows.Forms.RadioButton
        Me.Btn_NewTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_NewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.GBTT = New System.Windows.Forms.GroupBox
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.Btn_noNewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_okNewTipTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TextBoxEx2 = New CLPTextBox.TextBoxEx
        Me.TextBoxEx1 = New CLPTextBox.TextBoxEx
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.KryptonPanelToolBarFicha = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.TBtnEliminarLineaTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCrearTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnCrearTipoTarea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TBtnNuevaLinea = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_NewTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_NewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBTT.SuspendLayout()
        CType(Me.Btn_noNewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_okNewTipTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnEliminarLineaTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCrearTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCrearTipoTarea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevaLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GC
        '
        Me.GC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GC.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GC.EmbeddedNavigator.Name = ""
        Me.GC.Location = New System.Drawing.Point(0, 3)
        Me.GC.LookAndFeel.SkinName = "Coffee"
        Me.GC.MainView = Me.GV
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(851, 482)
        Me.GC.TabIndex = 34
        Me.GC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV, Me.LV})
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
        Me.GV.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GV.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GV.GridControl = Me.GC
        Me.GV.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GV.GroupPanelText = "Arrastre aqui la columna que desee agrupar"
        Me.GV.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GV.Name = "GV"
        Me.GV.NewItemRowText = " "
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
        Me.GV.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.GV.OptionsView.RowAutoHeight = True
        Me.GV.OptionsView.ShowAutoFilterRow = True
        Me.GV.OptionsView.ShowChildrenInGroupPanel = True
        Me.GV.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GV.OptionsView.ShowFooter = True
        Me.GV.OptionsView.ShowGroupedColumns = True
        Me.GV.OptionsView.ShowGroupPanel = False
        Me.GV.PaintStyleName = "MixedXP"
        Me.GV.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GV.ViewCaption = "Personal"
        '
        'LV
        '
        Me.LV.GridControl = Me.GC
        Me.LV.Name = "LV"
        Me.LV.TemplateCard = Nothing
        '
        'DateTimePickerEx1
        '
        Me.DateTimePickerEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DateTimePickerEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePickerEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.DateTimePickerEx1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerEx1.Location = New System.Drawing.Point(208, 100)
        Me.DateTimePickerEx1.Name = "DateTimePickerEx1"
        Me.DateTimePickerEx1.Size = New System.Drawing.Size(102, 20)
        Me.DateTimePickerEx1.TabIndex = 2
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = "personal"
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.CARACTERES
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Red
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(238, 53)
        Me.text_1.Name = "text_1"
        Me.text_1.ReadOnly = True
        Me.text_1.Size = New System.Drawing.Size(47, 20)
        Me.text_1.TabIndex = 36
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = "personal"
        Me.text_2.CbBuscarPosicion = 1
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.ENTERO
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.CARACTERES
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Red
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(289, 53)
        Me.text_2.Name = "text_2"
        Me.text_2.ReadOnly = True
        Me.text_2.Size = New System.Drawing.Size(196, 20)
        Me.text_2.TabIndex = 37
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(208, 53)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 1
        Me.BtnBuscarPersonal.Tag = "personal"
        Me.BtnBuscarPersonal.Values.Text = ""
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Location = New System.Drawing.Point(12, 100)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(150, 17)
        Me.RB1.TabIndex = 10204
        Me.RB1.Text = "Filtar por Fecha y Personal"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Location = New System.Drawing.Point(12, 79)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(112, 17)
        Me.RB2.TabIndex = 10205
        Me.RB2.Text = "Filtrar por Personal"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB3
        '
        Me.RB3.AutoSize = True
        Me.RB3.Location = New System.Drawing.Point(12, 56)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(101, 17)
        Me.RB3.TabIndex = 10206
        Me.RB3.Text = "Filtrar por Fecha"
        Me.RB3.UseVisualStyleBackColor = True
        '
        'RB4
        '
        Me.RB4.AutoSize = True
        Me.RB4.Checked = True
        Me.RB4.Location = New System.Drawing.Point(12, 35)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(65, 17)
        Me.RB4.TabIndex = 0
        Me.RB4.TabStop = True
        Me.RB4.Text = "Sin Filtro"
        Me.RB4.UseVisualStyleBackColor = True
        '
        'Btn_NewTarea
        '
        Me.Btn_NewTarea.Location = New System.Drawing.Point(609, 66)
        Me.Btn_NewTarea.Name = "Btn_NewTarea"
        Me.Btn_NewTarea.Size = New System.Drawing.Size(26, 21)
        Me.Btn_NewTarea.StateDisabled.Back.Image = CType(resources.GetObject("Btn_NewTarea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTarea.StateNormal.Back.Image = CType(resources.GetObject("Btn_NewTarea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_NewTarea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTarea.StatePressed.Back.Image = CType(resources.GetObject("Btn_NewTarea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTarea.StateTracking.Back.Image = CType(resources.GetObject("Btn_NewTarea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTarea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTarea.TabIndex = 4324322
        Me.Btn_NewTarea.Tag = "CfgContador"
        Me.Btn_NewTarea.Values.Text = ""
        Me.Btn_NewTarea.Visible = False
        '
        'Btn_NewTipTarea
        '
        Me.Btn_NewTipTarea.Location = New System.Drawing.Point(609, 39)
        Me.Btn_NewTipTarea.Name = "Btn_NewTipTarea"
        Me.Btn_NewTipTarea.Size = New System.Drawing.Size(26, 21)
        Me.Btn_NewTipTarea.StateDisabled.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTipTarea.StateNormal.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateNormal.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_NewTipTarea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTipTarea.StatePressed.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StatePressed.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTipTarea.StateTracking.Back.Image = CType(resources.GetObject("Btn_NewTipTarea.StateTracking.Back.Image"), System.Drawing.Image)
        Me.Btn_NewTipTarea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_NewTipTarea.TabIndex = 4324321
        Me.Btn_NewTipTarea.Tag = "CfgContador"
        Me.Btn_NewTipTarea.Values.Text = ""
        Me.Btn_NewTipTarea.Visible = False
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(205, 36)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(56, 13)
        Me.LabelEx1.TabIndex = 4324323
        Me.LabelEx1.Text = "Personal"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(208, 84)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx2.TabIndex = 4324324
        Me.LabelEx2.Text = "Fecha"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(447, 39)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(156, 13)
        Me.LabelEx3.TabIndex = 4324325
        Me.LabelEx3.Text = "Crear Nuevo Tipo de Tarea"
        Me.LabelEx3.Visible = False
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(447, 74)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(112, 13)
        Me.LabelEx4.TabIndex = 4324326
        Me.LabelEx4.Text = "Crear Nueva Tarea"
        Me.LabelEx4.Visible = False
        '
        'GBTT
        '
        Me.GBTT.Controls.Add(Me.LabelEx5)
        Me.GBTT.Controls.Add(Me.Btn_noNewTipTarea)
        Me.GBTT.Controls.Add(Me.Btn_okNewTipTarea)
        Me.GBTT.Controls.Add(Me.TextBoxEx2)
        Me.GBTT.Controls.Add(Me.TextBoxEx1)
        Me.GBTT.Location = New System.Drawing.Point(227, 244)
        Me.GBTT.Name = "GBTT"
        Me.GBTT.Size = New System.Drawing.Size(376, 102)
        Me.GBTT.TabIndex = 4324327
        Me.GBTT.TabStop = False
        Me.GBTT.Text = "Crear nuevo tipo de tarea"
        Me.GBTT.Visible = False
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(8, 20)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(82, 13)
        Me.LabelEx5.TabIndex = 4324323
        Me.LabelEx5.Text = "Tipo de tarea"
        '
        'Btn_noNewTipTarea
        '
        Me.Btn_noNewTipTarea.Location = New System.Drawing.Point(191, 75)
        Me.Btn_noNewTipTarea.Name = "Btn_noNewTipTarea"
        Me.Btn_noNewTipTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_noNewTipTarea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_noNewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_noNewTipTarea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_noNewTipTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_noNewTipTarea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_noNewTipTarea.TabIndex = 4324322
        Me.Btn_noNewTipTarea.Tag = "CfgContador"
        Me.Btn_noNewTipTarea.Values.Text = "Cancelar"
        '
        'Btn_okNewTipTarea
        '
        Me.Btn_okNewTipTarea.Location = New System.Drawing.Point(122, 75)
        Me.Btn_okNewTipTarea.Name = "Btn_okNewTipTarea"
        Me.Btn_okNewTipTarea.Size = New System.Drawing.Size(64, 21)
        Me.Btn_okNewTipTarea.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_okNewTipTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.Btn_okNewTipTarea.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_okNewTipTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_okNewTipTarea.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.Btn_okNewTipTarea.TabIndex = 4324321
        Me.Btn_okNewTipTarea.Tag = "CfgContador"
        Me.Btn_okNewTipTarea.Values.Text = "Aceptar"
        '
        'TextBoxEx2
        '
        Me.TextBoxEx2.BackColor = System.Drawing.Color.White
        Me.TextBoxEx2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx2.CbBuscarEntidad = Nothing
        Me.TextBoxEx2.CbBuscarPosicion = 0
        Me.TextBoxEx2.CbDecimals = CType(2, Byte)
        Me.TextBoxEx2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx2.CbEsRequerido = False
        Me.TextBoxEx2.CbFormat = Nothing
        Me.TextBoxEx2.CbTipoTexto = CLPTextBox.TipTexto.MAYUSCULAS
        Me.TextBoxEx2.CbUserValues = Nothing
        Me.TextBoxEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxEx2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxEx2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx2.Location = New System.Drawing.Point(11, 36)
        Me.TextBoxEx2.Name = "TextBoxEx2"
        Me.TextBoxEx2.Size = New System.Drawing.Size(354, 20)
        Me.TextBoxEx2.TabIndex = 1
        '
        'TextBoxEx1
        '
        Me.TextBoxEx1.BackColor = System.Drawing.Color.White
        Me.TextBoxEx1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBoxEx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxEx1.CbBuscarEntidad = Nothing
        Me.TextBoxEx1.CbBuscarPosicion = 0
        Me.TextBoxEx1.CbDecimals = CType(2, Byte)
        Me.TextBoxEx1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TextBoxEx1.CbEsRequerido = False
        Me.TextBoxEx1.CbFormat = Nothing
        Me.TextBoxEx1.CbTipoTexto = CLPTextBox.TipTexto.MAYUSCULAS
        Me.TextBoxEx1.CbUserValues = Nothing
        Me.TextBoxEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxEx1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxEx1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TextBoxEx1.Location = New System.Drawing.Point(36, 36)
        Me.TextBoxEx1.Name = "TextBoxEx1"
        Me.TextBoxEx1.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxEx1.TabIndex = 0
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(174, 21)
        Me.KryptonButton1.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.KryptonButton1.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.KryptonButton1.TabIndex = 4324328
        Me.KryptonButton1.Tag = "CfgContador"
        Me.KryptonButton1.Values.Text = "Añadir una linea de tarea nueva"
        Me.KryptonButton1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.KryptonButton1)
        Me.Panel1.Controls.Add(Me.GC)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 126)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(851, 485)
        Me.Panel1.TabIndex = 4324329
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnEliminarLineaTarea)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCrearTarea)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnCrearTipoTarea)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TBtnNuevaLinea)
        Me.KryptonPanelToolBarFicha.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanelToolBarFicha.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanelToolBarFicha.Name = "KryptonPanelToolBarFicha"
        Me.KryptonPanelToolBarFicha.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlPopupFormLow
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(851, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.KryptonPanelToolBarFicha.TabIndex = 4324415
        '
        'TBtnEliminarLineaTarea
        '
        Me.TBtnEliminarLineaTarea.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnEliminarLineaTarea.Location = New System.Drawing.Point(142, 2)
        Me.TBtnEliminarLineaTarea.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnEliminarLineaTarea.Name = "TBtnEliminarLineaTarea"
        Me.TBtnEliminarLineaTarea.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnEliminarLineaTarea.Size = New System.Drawing.Size(128, 21)
        Me.TBtnEliminarLineaTarea.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarLineaTarea.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarLineaTarea.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarLineaTarea.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarLineaTarea.StateCommon.Back.Image = Global.PREPartesTrabajo2.My.Resources.Resources.document_delete2
        Me.TBtnEliminarLineaTarea.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarLineaTarea.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEliminarLineaTarea.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnEliminarLineaTarea.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnEliminarLineaTarea.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminarLineaTarea.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminarLineaTarea.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarLineaTarea.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarLineaTarea.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarLineaTarea.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarLineaTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarLineaTarea.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminarLineaTarea.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminarLineaTarea.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminarLineaTarea.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminarLineaTarea.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminarLineaTarea.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminarLineaTarea.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminarLineaTarea.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminarLineaTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEliminarLineaTarea.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminarLineaTarea.TabIndex = 8
        Me.TBtnEliminarLineaTarea.Tag = "ENTRADA CAJA"
        Me.TBtnEliminarLineaTarea.Values.Text = "Eliminar Linea Tarea"
        '
        'TBtnCrearTarea
        '
        Me.TBtnCrearTarea.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCrearTarea.Location = New System.Drawing.Point(398, 2)
        Me.TBtnCrearTarea.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCrearTarea.Name = "TBtnCrearTarea"
        Me.TBtnCrearTarea.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCrearTarea.Size = New System.Drawing.Size(86, 21)
        Me.TBtnCrearTarea.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTarea.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTarea.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTarea.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTarea.StateCommon.Back.Image = Global.PREPartesTrabajo2.My.Resources.Resources.ToolBox
        Me.TBtnCrearTarea.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrearTarea.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrearTarea.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnCrearTarea.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnCrearTarea.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrearTarea.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrearTarea.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTarea.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTarea.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTarea.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrearTarea.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCrearTarea.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrearTarea.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrearTarea.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTarea.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTarea.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTarea.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTarea.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrearTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrearTarea.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCrearTarea.TabIndex = 7
        Me.TBtnCrearTarea.Tag = "ENTRADA CAJA"
        Me.TBtnCrearTarea.Values.Text = "Crear Tarea"
        '
        'TBtnCrearTipoTarea
        '
        Me.TBtnCrearTipoTarea.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnCrearTipoTarea.Location = New System.Drawing.Point(269, 2)
        Me.TBtnCrearTipoTarea.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnCrearTipoTarea.Name = "TBtnCrearTipoTarea"
        Me.TBtnCrearTipoTarea.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnCrearTipoTarea.Size = New System.Drawing.Size(127, 21)
        Me.TBtnCrearTipoTarea.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTipoTarea.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTipoTarea.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTipoTarea.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTipoTarea.StateCommon.Back.Image = Global.PREPartesTrabajo2.My.Resources.Resources.ToolBox
        Me.TBtnCrearTipoTarea.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrearTipoTarea.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrearTipoTarea.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnCrearTipoTarea.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnCrearTipoTarea.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrearTipoTarea.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrearTipoTarea.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTipoTarea.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTipoTarea.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTipoTarea.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTipoTarea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrearTipoTarea.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCrearTipoTarea.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCrearTipoTarea.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCrearTipoTarea.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCrearTipoTarea.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCrearTipoTarea.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCrearTipoTarea.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCrearTipoTarea.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCrearTipoTarea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCrearTipoTarea.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCrearTipoTarea.TabIndex = 6
        Me.TBtnCrearTipoTarea.Tag = "ENTRADA CAJA"
        Me.TBtnCrearTipoTarea.Values.Text = "Crear Tipo de Tarea"
        '
        'TBtnNuevaLinea
        '
        Me.TBtnNuevaLinea.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.TBtnNuevaLinea.Location = New System.Drawing.Point(7, 2)
        Me.TBtnNuevaLinea.Margin = New System.Windows.Forms.Padding(1)
        Me.TBtnNuevaLinea.Name = "TBtnNuevaLinea"
        Me.TBtnNuevaLinea.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.TBtnNuevaLinea.Size = New System.Drawing.Size(134, 21)
        Me.TBtnNuevaLinea.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevaLinea.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevaLinea.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevaLinea.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevaLinea.StateCommon.Back.Image = Global.PREPartesTrabajo2.My.Resources.Resources.document_new2
        Me.TBtnNuevaLinea.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevaLinea.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnNuevaLinea.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TBtnNuevaLinea.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.TBtnNuevaLinea.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevaLinea.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevaLinea.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevaLinea.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevaLinea.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevaLinea.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevaLinea.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevaLinea.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevaLinea.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevaLinea.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevaLinea.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevaLinea.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevaLinea.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevaLinea.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevaLinea.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevaLinea.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnNuevaLinea.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevaLinea.TabIndex = 5
        Me.TBtnNuevaLinea.Tag = "ENTRADA CAJA"
        Me.TBtnNuevaLinea.Values.Text = "Nueva Linea de Tarea"
        '
        'PREPartesTrabajo2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(851, 611)
        Me.Controls.Add(Me.KryptonPanelToolBarFicha)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GBTT)
        Me.Controls.Add(Me.LabelEx4)
        Me.Controls.Add(Me.LabelEx3)
        Me.Controls.Add(Me.LabelEx2)
        Me.Controls.Add(Me.LabelEx1)
        Me.Controls.Add(Me.Btn_NewTarea)
        Me.Controls.Add(Me.Btn_NewTipTarea)
        Me.Controls.Add(Me.RB4)
        Me.Controls.Add(Me.RB3)
        Me.Controls.Add(Me.RB2)
        Me.Controls.Add(Me.RB1)
        Me.Controls.Add(Me.BtnBuscarPersonal)
        Me.Controls.Add(Me.text_2)
        Me.Controls.Add(Me.text_1)
        Me.Controls.Add(Me.DateTimePickerEx1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PREPartesTrabajo2"
        Me.ShowIcon = False
        Me.Text = "PREPartesTrabajo2"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_NewTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_NewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBTT.ResumeLayout(False)
        Me.GBTT.PerformLayout()
        CType(Me.Btn_noNewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_okNewTipTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnEliminarLineaTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCrearTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCrearTipoTarea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevaLinea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents GC As DevExpress.XtraGrid.GridControl
    Public WithEvents GV As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LV As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents DateTimePickerEx1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB4 As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_NewTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_NewTipTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents GBTT As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents Btn_noNewTipTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Btn_okNewTipTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TextBoxEx2 As CLPTextBox.TextBoxEx
    Friend WithEvents TextBoxEx1 As CLPTextBox.TextBoxEx
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Protected WithEvents KryptonPanelToolBarFicha As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Protected WithEvents TBtnNuevaLinea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnCrearTipoTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnCrearTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
    Protected WithEvents TBtnEliminarLineaTarea As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EquiMedic_F_General
    Inherits PREFormFicha.FormFicha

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EquiMedic_F_General))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarInmovlizado = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.personal_1 = New CLPTextBox.TextBoxEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.txtequcomprobacion_6 = New CLPTextBox.TextBoxEx()
        Me.txtequcomprobacion_5 = New CLPTextBox.TextBoxEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.chkequcomprobacion_3 = New CLPCheckBox.CheckBoxEx()
        Me.txtequcomprobacion_4 = New CLPTextBox.TextBoxEx()
        Me.txtequcomprobacion_2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.txtequcomprobacion_1 = New CLPTextBox.TextBoxEx()
        Me.txtequcomprobacion_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.text_6 = New CLPTextBox.TextBoxEx()
        Me.text_1 = New CLPTextBox.TextBoxEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.text_2 = New CLPTextBox.TextBoxEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.text_3 = New CLPComboBox.ComboBoxEx()
        Me.text_4 = New CLPTextBox.TextBoxEx()
        Me.text_5 = New CLPTextBox.TextBoxEx()
        Me.text_0 = New CLPTextBox.TextBoxEx()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarInmovlizado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnBuscarInmovlizado)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx8)
        Me.SplitContainer2.SplitterDistance = 120
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 613)
        Me.SplitContainer3.SplitterDistance = 220
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 220)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.AllowColSelect = True
        Me.TDBGrid1.FetchRowStyles = False
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRowRaiseCell
        Me.TDBGrid1.PictureHeaderRow = CType(resources.GetObject("TDBGrid1.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(768, 220)
        Me.TDBGrid1.SpringMode = True
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Size = New System.Drawing.Size(972, 389)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(887, 362)
        Me.btnCancelar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnCancelar.StateNormal.Border.Rounding = 4
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(814, 362)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(727, 362)
        Me.btnNuevaRela.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNuevaRela.StateNormal.Border.Rounding = 4
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.Values.Text = "Modificar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnImprimirCuadricula
        '
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 220)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'bntBarFicha
        '
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.bntBarFicha.GroupsBackgroundFormatStyle.BackColorGradient = System.Drawing.Color.Transparent
        Me.bntBarFicha.GroupsBackgroundFormatStyle.ForeColorAlphaMode = CType(2, Janus.Windows.ButtonBar.AlphaMode)
        Me.bntBarFicha.HoverGroupFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverGroupFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.HoverItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.SelectedItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.bntBarFicha.SelectedItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.bntBarFicha.SelectedItemFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.SelectedItemFormatStyle.FontItalic = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.Size = New System.Drawing.Size(200, 220)
        Me.bntBarFicha.VisualStyleAreas.BackgroundStyle = Janus.Windows.ButtonBar.VisualStyle.[Default]
        Me.bntBarFicha.VisualStyleAreas.ControlBorderStyle = Janus.Windows.ButtonBar.VisualStyle.[Default]
        Me.bntBarFicha.VisualStyleAreas.GroupsStyle = Janus.Windows.ButtonBar.VisualStyle.[Default]
        Me.bntBarFicha.VisualStyleAreas.ItemsStyle = Janus.Windows.ButtonBar.VisualStyle.[Default]
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'BtnBuscarInmovlizado
        '
        Me.BtnBuscarInmovlizado.Location = New System.Drawing.Point(205, 12)
        Me.BtnBuscarInmovlizado.Name = "BtnBuscarInmovlizado"
        Me.BtnBuscarInmovlizado.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarInmovlizado.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarInmovlizado.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarInmovlizado.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarInmovlizado.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarInmovlizado.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarInmovlizado.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarInmovlizado.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarInmovlizado.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarInmovlizado.TabIndex = 10207
        Me.BtnBuscarInmovlizado.Tag = "Inmovilizado"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarInmovlizado, "Buscar Inmovilizado")
        Me.BtnBuscarInmovlizado.Values.Text = My.Resources.Resources.cadena
        '
        'BtnBuscarPersonal
        '
        Me.BtnBuscarPersonal.Location = New System.Drawing.Point(80, 101)
        Me.BtnBuscarPersonal.Name = "BtnBuscarPersonal"
        Me.BtnBuscarPersonal.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPersonal.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPersonal.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPersonal.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarPersonal.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarPersonal.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPersonal.TabIndex = 10217
        Me.BtnBuscarPersonal.Tag = "Personal"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPersonal, "Buscar Personal")
        Me.BtnBuscarPersonal.Values.Text = My.Resources.Resources.cadena
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(151, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Image = My.Resources.Resources.add2
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.personal_1)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarPersonal)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.txtequcomprobacion_6)
        Me.UiTabPage1.Controls.Add(Me.txtequcomprobacion_5)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.chkequcomprobacion_3)
        Me.UiTabPage1.Controls.Add(Me.txtequcomprobacion_4)
        Me.UiTabPage1.Controls.Add(Me.txtequcomprobacion_2)
        Me.UiTabPage1.Controls.Add(Me.txtequcomprobacion_1)
        Me.UiTabPage1.Controls.Add(Me.txtequcomprobacion_0)
        Me.UiTabPage1.Controls.Add(Me.LabelEx7)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Key = "equcomprobacion"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 366)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "205"
        Me.UiTabPage1.Text = "Comprobación Equipo"
        '
        'personal_1
        '
        Me.personal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.personal_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.personal_1.CbBuscarEntidad = "Personal"
        Me.personal_1.CbBuscarPosicion = 1
        Me.personal_1.CbDecimals = CType(2, Byte)
        Me.personal_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.personal_1.CbEsRequerido = False
        Me.personal_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.personal_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.personal_1.CbUserValues = Nothing
        Me.personal_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.personal_1.ForeColor = System.Drawing.Color.Red
        Me.personal_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.personal_1.Location = New System.Drawing.Point(111, 102)
        Me.personal_1.Name = "personal_1"
        Me.personal_1.ReadOnly = True
        Me.personal_1.Size = New System.Drawing.Size(736, 20)
        Me.personal_1.TabIndex = 10218
        Me.personal_1.Tag = "7"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(78, 125)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx4.TabIndex = 10216
        Me.LabelEx4.Text = "Observaciones"
        '
        'txtequcomprobacion_6
        '
        Me.txtequcomprobacion_6.BackColor = System.Drawing.Color.White
        Me.txtequcomprobacion_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtequcomprobacion_6.CbBuscarEntidad = Nothing
        Me.txtequcomprobacion_6.CbBuscarPosicion = 0
        Me.txtequcomprobacion_6.CbDecimals = CType(2, Byte)
        Me.txtequcomprobacion_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtequcomprobacion_6.CbEsRequerido = False
        Me.txtequcomprobacion_6.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtequcomprobacion_6.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtequcomprobacion_6.CbUserValues = Nothing
        Me.txtequcomprobacion_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtequcomprobacion_6.ForeColor = System.Drawing.Color.Black
        Me.txtequcomprobacion_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtequcomprobacion_6.Location = New System.Drawing.Point(80, 140)
        Me.txtequcomprobacion_6.Multiline = True
        Me.txtequcomprobacion_6.Name = "txtequcomprobacion_6"
        Me.txtequcomprobacion_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtequcomprobacion_6.Size = New System.Drawing.Size(767, 82)
        Me.txtequcomprobacion_6.TabIndex = 3
        Me.txtequcomprobacion_6.Tag = "6"
        '
        'txtequcomprobacion_5
        '
        Me.txtequcomprobacion_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtequcomprobacion_5.CbBuscarEntidad = "Personal"
        Me.txtequcomprobacion_5.CbBuscarPosicion = 0
        Me.txtequcomprobacion_5.CbDecimals = CType(2, Byte)
        Me.txtequcomprobacion_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtequcomprobacion_5.CbEsRequerido = False
        Me.txtequcomprobacion_5.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtequcomprobacion_5.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtequcomprobacion_5.CbUserValues = Nothing
        Me.txtequcomprobacion_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtequcomprobacion_5.ForeColor = System.Drawing.Color.Red
        Me.txtequcomprobacion_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtequcomprobacion_5.Location = New System.Drawing.Point(203, 102)
        Me.txtequcomprobacion_5.Name = "txtequcomprobacion_5"
        Me.txtequcomprobacion_5.ReadOnly = True
        Me.txtequcomprobacion_5.Size = New System.Drawing.Size(176, 20)
        Me.txtequcomprobacion_5.TabIndex = 2
        Me.txtequcomprobacion_5.Tag = "5"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(111, 86)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(199, 13)
        Me.LabelEx3.TabIndex = 10214
        Me.LabelEx3.Text = "Responsable Aceptación/Rechazo"
        '
        'chkequcomprobacion_3
        '
        Me.chkequcomprobacion_3.BackColor = System.Drawing.Color.Transparent
        Me.chkequcomprobacion_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.chkequcomprobacion_3.Location = New System.Drawing.Point(771, 25)
        Me.chkequcomprobacion_3.Name = "chkequcomprobacion_3"
        Me.chkequcomprobacion_3.Size = New System.Drawing.Size(76, 23)
        Me.chkequcomprobacion_3.TabIndex = 4
        Me.chkequcomprobacion_3.Tag = "3"
        Me.chkequcomprobacion_3.Text = "Aceptado"
        Me.chkequcomprobacion_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtequcomprobacion_4
        '
        Me.txtequcomprobacion_4.BackColor = System.Drawing.Color.White
        Me.txtequcomprobacion_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtequcomprobacion_4.CbBuscarEntidad = Nothing
        Me.txtequcomprobacion_4.CbBuscarPosicion = 0
        Me.txtequcomprobacion_4.CbDecimals = CType(2, Byte)
        Me.txtequcomprobacion_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtequcomprobacion_4.CbEsRequerido = False
        Me.txtequcomprobacion_4.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtequcomprobacion_4.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.txtequcomprobacion_4.CbUserValues = Nothing
        Me.txtequcomprobacion_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtequcomprobacion_4.ForeColor = System.Drawing.Color.Black
        Me.txtequcomprobacion_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtequcomprobacion_4.Location = New System.Drawing.Point(81, 63)
        Me.txtequcomprobacion_4.Name = "txtequcomprobacion_4"
        Me.txtequcomprobacion_4.Size = New System.Drawing.Size(767, 20)
        Me.txtequcomprobacion_4.TabIndex = 1
        Me.txtequcomprobacion_4.Tag = "4"
        '
        'txtequcomprobacion_2
        '
        Me.txtequcomprobacion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtequcomprobacion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtequcomprobacion_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtequcomprobacion_2.Location = New System.Drawing.Point(71, 6)
        Me.txtequcomprobacion_2.Name = "txtequcomprobacion_2"
        Me.txtequcomprobacion_2.Size = New System.Drawing.Size(95, 20)
        Me.txtequcomprobacion_2.TabIndex = 0
        Me.txtequcomprobacion_2.Tag = "2"
        '
        'txtequcomprobacion_1
        '
        Me.txtequcomprobacion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtequcomprobacion_1.CbBuscarEntidad = Nothing
        Me.txtequcomprobacion_1.CbBuscarPosicion = 0
        Me.txtequcomprobacion_1.CbDecimals = CType(2, Byte)
        Me.txtequcomprobacion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtequcomprobacion_1.CbEsRequerido = False
        Me.txtequcomprobacion_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtequcomprobacion_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtequcomprobacion_1.CbUserValues = Nothing
        Me.txtequcomprobacion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtequcomprobacion_1.ForeColor = System.Drawing.Color.Red
        Me.txtequcomprobacion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtequcomprobacion_1.Location = New System.Drawing.Point(515, 163)
        Me.txtequcomprobacion_1.Name = "txtequcomprobacion_1"
        Me.txtequcomprobacion_1.ReadOnly = True
        Me.txtequcomprobacion_1.Size = New System.Drawing.Size(18, 20)
        Me.txtequcomprobacion_1.TabIndex = 10212
        Me.txtequcomprobacion_1.Tag = "1"
        '
        'txtequcomprobacion_0
        '
        Me.txtequcomprobacion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtequcomprobacion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtequcomprobacion_0.CbBuscarEntidad = Nothing
        Me.txtequcomprobacion_0.CbBuscarPosicion = 0
        Me.txtequcomprobacion_0.CbDecimals = CType(2, Byte)
        Me.txtequcomprobacion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtequcomprobacion_0.CbEsRequerido = False
        Me.txtequcomprobacion_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.txtequcomprobacion_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.txtequcomprobacion_0.CbUserValues = Nothing
        Me.txtequcomprobacion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtequcomprobacion_0.ForeColor = System.Drawing.Color.Red
        Me.txtequcomprobacion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtequcomprobacion_0.Location = New System.Drawing.Point(463, 163)
        Me.txtequcomprobacion_0.Name = "txtequcomprobacion_0"
        Me.txtequcomprobacion_0.ReadOnly = True
        Me.txtequcomprobacion_0.Size = New System.Drawing.Size(19, 20)
        Me.txtequcomprobacion_0.TabIndex = 10211
        Me.txtequcomprobacion_0.Tag = "0"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(78, 47)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(117, 13)
        Me.LabelEx7.TabIndex = 10210
        Me.LabelEx7.Text = "Resultado Medición"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(16, 10)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(49, 13)
        Me.LabelEx9.TabIndex = 10209
        Me.LabelEx9.Text = "Fecha : "
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = "Inmovilizado"
        Me.text_6.CbBuscarPosicion = 2
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.Nada
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(237, 13)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(316, 20)
        Me.text_6.TabIndex = 10209
        Me.text_6.Tag = "6"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = "Inmovilizado"
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.Nada
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Red
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(331, 13)
        Me.text_1.Name = "text_1"
        Me.text_1.ReadOnly = True
        Me.text_1.Size = New System.Drawing.Size(28, 20)
        Me.text_1.TabIndex = 10212
        Me.text_1.Tag = "1"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(232, -3)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(127, 13)
        Me.LabelEx8.TabIndex = 10208
        Me.LabelEx8.Text = "Nombre Inmovilizado"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(11, 72)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(210, 13)
        Me.LabelEx1.TabIndex = 10213
        Me.LabelEx1.Text = "Frecuencia Verificación / Calibración"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(559, 0)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(92, 13)
        Me.LabelEx2.TabIndex = 10214
        Me.LabelEx2.Text = "Características"
        '
        'text_2
        '
        Me.text_2.BackColor = System.Drawing.Color.White
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_2.CbBuscarEntidad = Nothing
        Me.text_2.CbBuscarPosicion = 0
        Me.text_2.CbDecimals = CType(2, Byte)
        Me.text_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_2.CbEsRequerido = False
        Me.text_2.CbFormat = CLPTextBox.tbFormats.Nada
        Me.text_2.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.text_2.CbUserValues = Nothing
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColor = System.Drawing.Color.Black
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Location = New System.Drawing.Point(557, 14)
        Me.text_2.Multiline = True
        Me.text_2.Name = "text_2"
        Me.text_2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_2.Size = New System.Drawing.Size(346, 93)
        Me.text_2.TabIndex = 4
        Me.text_2.Tag = "2"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(11, 35)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(242, 13)
        Me.LabelEx5.TabIndex = 10217
        Me.LabelEx5.Text = "Criterio Aceptación / Desviación Admitida"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(8, -2)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(146, 13)
        Me.LabelEx6.TabIndex = 10218
        Me.LabelEx6.Text = "Verificación / Calibración"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.CbBuscarEntidad = "tipverificacion"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Mayuscula
        Me.text_3.ContextMenuStrip = Me.CMCombo
        Me.text_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.FormattingEnabled = True
        Me.text_3.Location = New System.Drawing.Point(9, 13)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(190, 21)
        Me.text_3.TabIndex = 1
        Me.text_3.Tag = "3"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.White
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = Nothing
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CLPTextBox.tbFormats.Nada
        Me.text_4.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(9, 49)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(542, 20)
        Me.text_4.TabIndex = 2
        Me.text_4.Tag = "4"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = Nothing
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CLPTextBox.tbFormats.Nada
        Me.text_5.CbTipoTexto = CLPTextBox.TipTexto.Mayuscula
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(9, 87)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(542, 20)
        Me.text_5.TabIndex = 3
        Me.text_5.Tag = "5"
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CLPTextBox.tbFormats.Nada
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.Normal
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(9, 14)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(26, 20)
        Me.text_0.TabIndex = 10297
        Me.text_0.Tag = "0"
        '
        'EquiMedic_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.Alto
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.idTablaRel = My.Resources.Resources.cadena
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "EquiMedic_F_General"
        Me.Text = "EquiMedic_F_General"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.JTab.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarInmovlizado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents text_6 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarInmovlizado As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents text_5 As CLPTextBox.TextBoxEx
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents chkequcomprobacion_3 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtequcomprobacion_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtequcomprobacion_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtequcomprobacion_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtequcomprobacion_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtequcomprobacion_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtequcomprobacion_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents personal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton

End Class

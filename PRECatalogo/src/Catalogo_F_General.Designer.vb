<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Catalogo_F_General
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Catalogo_F_General))
        Me.Text_0 = New CLPTextBox.TextBoxEx()
        Me.Text_1 = New CLPTextBox.TextBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.BtnTipEstanteria = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscarEstanteria = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.estanteria_1 = New CLPTextBox.TextBoxEx()
        Me.txtcatanexo_2 = New CLPTextBox.TextBoxEx()
        Me.TxtCatAnexo_1 = New CLPTextBox.TextBoxEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.TxtCatAnexo_3 = New CLPTextBox.TextBoxEx()
        Me.TxtCatAnexo_0 = New CLPTextBox.TextBoxEx()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        Me.BtnBuscarCliente_PerCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Cliente_1 = New CLPTextBox.TextBoxEx()
        Me.TxtRlCatCli_2 = New CLPTextBox.TextBoxEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.TxtRlCatCli_1 = New CLPTextBox.TextBoxEx()
        Me.TxtRlCatCli_0 = New CLPTextBox.TextBoxEx()
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage()
        Me.Text_2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.BtnTipEstanteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarEstanteria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.BtnBuscarCliente_PerCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Text_0)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.WindowsXP
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(892, 160)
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
        Me.btnAceptar.Location = New System.Drawing.Point(823, 160)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(741, 160)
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
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear90
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnEditar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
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
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnAvisos
        '
        Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateCommon.Back.Image = CType(resources.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateNormal.Back.Image = CType(resources.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StatePressed.Back.Image = CType(resources.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipY
        Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAvisos.Values.Text = "Avisos"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images1"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images2"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images3"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images4"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images5"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images6"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images7"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images8"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images9"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images10"), System.Drawing.Image))
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images11"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'Text_0
        '
        Me.Text_0.BackColor = System.Drawing.Color.White
        Me.Text_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_0.CbBuscarEntidad = Nothing
        Me.Text_0.CbBuscarPosicion = 0
        Me.Text_0.CbDecimals = CType(2, Byte)
        Me.Text_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_0.CbEsRequerido = False
        Me.Text_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Text_0.CbUserValues = Nothing
        Me.Text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_0.ForeColor = System.Drawing.Color.Black
        Me.Text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_0.Location = New System.Drawing.Point(12, 17)
        Me.Text_0.Name = "Text_0"
        Me.Text_0.Size = New System.Drawing.Size(24, 20)
        Me.Text_0.TabIndex = 0
        Me.Text_0.Tag = "0"
        '
        'Text_1
        '
        Me.Text_1.BackColor = System.Drawing.Color.White
        Me.Text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text_1.CbBuscarEntidad = Nothing
        Me.Text_1.CbBuscarPosicion = 0
        Me.Text_1.CbDecimals = CType(2, Byte)
        Me.Text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Text_1.CbEsRequerido = False
        Me.Text_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Text_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Text_1.CbUserValues = Nothing
        Me.Text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_1.ForeColor = System.Drawing.Color.Black
        Me.Text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_1.Location = New System.Drawing.Point(42, 17)
        Me.Text_1.Name = "Text_1"
        Me.Text_1.Size = New System.Drawing.Size(600, 20)
        Me.Text_1.TabIndex = 1
        Me.Text_1.Tag = "1"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(12, 1)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx1.TabIndex = 2
        Me.LabelEx1.Text = "Catálogo"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.BtnTipEstanteria)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarEstanteria)
        Me.UiTabPage1.Controls.Add(Me.estanteria_1)
        Me.UiTabPage1.Controls.Add(Me.txtcatanexo_2)
        Me.UiTabPage1.Controls.Add(Me.TxtCatAnexo_1)
        Me.UiTabPage1.Controls.Add(Me.LabelEx4)
        Me.UiTabPage1.Controls.Add(Me.LabelEx3)
        Me.UiTabPage1.Controls.Add(Me.TxtCatAnexo_3)
        Me.UiTabPage1.Controls.Add(Me.TxtCatAnexo_0)
        Me.UiTabPage1.Key = "catanexo"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 166)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "350"
        Me.UiTabPage1.Text = "Anexo"
        '
        'BtnTipEstanteria
        '
        Me.BtnTipEstanteria.Location = New System.Drawing.Point(365, 17)
        Me.BtnTipEstanteria.Name = "BtnTipEstanteria"
        Me.BtnTipEstanteria.Size = New System.Drawing.Size(26, 22)
        Me.BtnTipEstanteria.StateDisabled.Back.Image = CType(resources.GetObject("BtnTipEstanteria.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipEstanteria.StateNormal.Back.Image = CType(resources.GetObject("BtnTipEstanteria.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnTipEstanteria.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipEstanteria.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnTipEstanteria.StateNormal.Border.Image = CType(resources.GetObject("BtnTipEstanteria.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnTipEstanteria.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnTipEstanteria.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StatePressed.Back.Image = CType(resources.GetObject("BtnTipEstanteria.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipEstanteria.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnTipEstanteria.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnTipEstanteria.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StateTracking.Back.Image = CType(resources.GetObject("BtnTipEstanteria.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnTipEstanteria.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnTipEstanteria.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnTipEstanteria.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnTipEstanteria.TabIndex = 10
        Me.BtnTipEstanteria.Tag = "tipestanteria"
        Me.ToolTip1.SetToolTip(Me.BtnTipEstanteria, "Crear nuevas estanterias")
        Me.BtnTipEstanteria.Values.Text = ""
        '
        'BtnBuscarEstanteria
        '
        Me.BtnBuscarEstanteria.Location = New System.Drawing.Point(9, 17)
        Me.BtnBuscarEstanteria.Name = "BtnBuscarEstanteria"
        Me.BtnBuscarEstanteria.Size = New System.Drawing.Size(26, 22)
        Me.BtnBuscarEstanteria.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarEstanteria.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarEstanteria.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarEstanteria.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarEstanteria.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarEstanteria.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarEstanteria.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEstanteria.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEstanteria.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarEstanteria.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarEstanteria.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarEstanteria.TabIndex = 9
        Me.BtnBuscarEstanteria.Tag = "tipestanteria"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarEstanteria, "Buscar estanterías activas")
        Me.BtnBuscarEstanteria.Values.Text = ""
        '
        'estanteria_1
        '
        Me.estanteria_1.BackColor = System.Drawing.Color.White
        Me.estanteria_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.estanteria_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.estanteria_1.CbBuscarEntidad = "tipestanteria"
        Me.estanteria_1.CbBuscarPosicion = 1
        Me.estanteria_1.CbDecimals = CType(2, Byte)
        Me.estanteria_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.estanteria_1.CbEsRequerido = False
        Me.estanteria_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.estanteria_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.estanteria_1.CbUserValues = Nothing
        Me.estanteria_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.estanteria_1.ForeColor = System.Drawing.Color.Black
        Me.estanteria_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.estanteria_1.Location = New System.Drawing.Point(38, 17)
        Me.estanteria_1.Name = "estanteria_1"
        Me.estanteria_1.Size = New System.Drawing.Size(325, 20)
        Me.estanteria_1.TabIndex = 8
        Me.estanteria_1.Tag = "4"
        '
        'txtcatanexo_2
        '
        Me.txtcatanexo_2.BackColor = System.Drawing.Color.White
        Me.txtcatanexo_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtcatanexo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcatanexo_2.CbBuscarEntidad = "tipestanteria"
        Me.txtcatanexo_2.CbBuscarPosicion = 0
        Me.txtcatanexo_2.CbDecimals = CType(2, Byte)
        Me.txtcatanexo_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtcatanexo_2.CbEsRequerido = False
        Me.txtcatanexo_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.txtcatanexo_2.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.txtcatanexo_2.CbUserValues = Nothing
        Me.txtcatanexo_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtcatanexo_2.ForeColor = System.Drawing.Color.Black
        Me.txtcatanexo_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtcatanexo_2.Location = New System.Drawing.Point(112, 17)
        Me.txtcatanexo_2.Name = "txtcatanexo_2"
        Me.txtcatanexo_2.Size = New System.Drawing.Size(27, 20)
        Me.txtcatanexo_2.TabIndex = 7
        Me.txtcatanexo_2.Tag = "2"
        '
        'TxtCatAnexo_1
        '
        Me.TxtCatAnexo_1.BackColor = System.Drawing.Color.White
        Me.TxtCatAnexo_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCatAnexo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCatAnexo_1.CbBuscarEntidad = Nothing
        Me.TxtCatAnexo_1.CbBuscarPosicion = 0
        Me.TxtCatAnexo_1.CbDecimals = CType(2, Byte)
        Me.TxtCatAnexo_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCatAnexo_1.CbEsRequerido = False
        Me.TxtCatAnexo_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxtCatAnexo_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.TxtCatAnexo_1.CbUserValues = Nothing
        Me.TxtCatAnexo_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCatAnexo_1.ForeColor = System.Drawing.Color.Black
        Me.TxtCatAnexo_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCatAnexo_1.Location = New System.Drawing.Point(79, 17)
        Me.TxtCatAnexo_1.Name = "TxtCatAnexo_1"
        Me.TxtCatAnexo_1.Size = New System.Drawing.Size(27, 20)
        Me.TxtCatAnexo_1.TabIndex = 1
        Me.TxtCatAnexo_1.Tag = "1"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(8, 40)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx4.TabIndex = 6
        Me.LabelEx4.Text = "Observaciones"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(8, 1)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(130, 13)
        Me.LabelEx3.TabIndex = 5
        Me.LabelEx3.Text = "Estantería / Expositor"
        '
        'TxtCatAnexo_3
        '
        Me.TxtCatAnexo_3.BackColor = System.Drawing.Color.White
        Me.TxtCatAnexo_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCatAnexo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCatAnexo_3.CbBuscarEntidad = Nothing
        Me.TxtCatAnexo_3.CbBuscarPosicion = 0
        Me.TxtCatAnexo_3.CbDecimals = CType(2, Byte)
        Me.TxtCatAnexo_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCatAnexo_3.CbEsRequerido = False
        Me.TxtCatAnexo_3.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxtCatAnexo_3.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.TxtCatAnexo_3.CbUserValues = Nothing
        Me.TxtCatAnexo_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCatAnexo_3.ForeColor = System.Drawing.Color.Black
        Me.TxtCatAnexo_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCatAnexo_3.Location = New System.Drawing.Point(8, 55)
        Me.TxtCatAnexo_3.Multiline = True
        Me.TxtCatAnexo_3.Name = "TxtCatAnexo_3"
        Me.TxtCatAnexo_3.Size = New System.Drawing.Size(499, 101)
        Me.TxtCatAnexo_3.TabIndex = 3
        Me.TxtCatAnexo_3.Tag = "3"
        '
        'TxtCatAnexo_0
        '
        Me.TxtCatAnexo_0.BackColor = System.Drawing.Color.White
        Me.TxtCatAnexo_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtCatAnexo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCatAnexo_0.CbBuscarEntidad = Nothing
        Me.TxtCatAnexo_0.CbBuscarPosicion = 0
        Me.TxtCatAnexo_0.CbDecimals = CType(2, Byte)
        Me.TxtCatAnexo_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtCatAnexo_0.CbEsRequerido = False
        Me.TxtCatAnexo_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxtCatAnexo_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.TxtCatAnexo_0.CbUserValues = Nothing
        Me.TxtCatAnexo_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCatAnexo_0.ForeColor = System.Drawing.Color.Black
        Me.TxtCatAnexo_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtCatAnexo_0.Location = New System.Drawing.Point(45, 17)
        Me.TxtCatAnexo_0.Name = "TxtCatAnexo_0"
        Me.TxtCatAnexo_0.Size = New System.Drawing.Size(27, 20)
        Me.TxtCatAnexo_0.TabIndex = 0
        Me.TxtCatAnexo_0.Tag = "0"
        '
        'CMCombo
        '
        Me.CMCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMCombo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoMenuItem})
        Me.CMCombo.Name = "CMCombo"
        Me.CMCombo.Size = New System.Drawing.Size(154, 26)
        '
        'NuevoMenuItem
        '
        Me.NuevoMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarCliente_PerCliente)
        Me.UiTabPage2.Controls.Add(Me.Cliente_1)
        Me.UiTabPage2.Controls.Add(Me.TxtRlCatCli_2)
        Me.UiTabPage2.Controls.Add(Me.LabelEx5)
        Me.UiTabPage2.Controls.Add(Me.TxtRlCatCli_1)
        Me.UiTabPage2.Controls.Add(Me.TxtRlCatCli_0)
        Me.UiTabPage2.Key = "rlcatcli"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 166)
        Me.UiTabPage2.TabIndex = 1
        Me.UiTabPage2.Tag = "450"
        Me.UiTabPage2.Text = "Clientes con catálogo"
        '
        'BtnBuscarCliente_PerCliente
        '
        Me.BtnBuscarCliente_PerCliente.Location = New System.Drawing.Point(8, 21)
        Me.BtnBuscarCliente_PerCliente.Name = "BtnBuscarCliente_PerCliente"
        Me.BtnBuscarCliente_PerCliente.Size = New System.Drawing.Size(26, 22)
        Me.BtnBuscarCliente_PerCliente.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_PerCliente.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente_PerCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_PerCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_PerCliente.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.BtnBuscarCliente_PerCliente.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCliente_PerCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente_PerCliente.TabIndex = 0
        Me.BtnBuscarCliente_PerCliente.Tag = "Cliente"
        Me.BtnBuscarCliente_PerCliente.Values.Text = ""
        '
        'Cliente_1
        '
        Me.Cliente_1.BackColor = System.Drawing.Color.White
        Me.Cliente_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Cliente_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cliente_1.CbBuscarEntidad = "cliente"
        Me.Cliente_1.CbBuscarPosicion = 1
        Me.Cliente_1.CbDecimals = CType(2, Byte)
        Me.Cliente_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cliente_1.CbEsRequerido = False
        Me.Cliente_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.Cliente_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.Cliente_1.CbUserValues = Nothing
        Me.Cliente_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Cliente_1.ForeColor = System.Drawing.Color.Black
        Me.Cliente_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Cliente_1.Location = New System.Drawing.Point(41, 21)
        Me.Cliente_1.Name = "Cliente_1"
        Me.Cliente_1.Size = New System.Drawing.Size(314, 20)
        Me.Cliente_1.TabIndex = 2
        Me.Cliente_1.Tag = "3"
        '
        'TxtRlCatCli_2
        '
        Me.TxtRlCatCli_2.BackColor = System.Drawing.Color.White
        Me.TxtRlCatCli_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtRlCatCli_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRlCatCli_2.CbBuscarEntidad = "cliente"
        Me.TxtRlCatCli_2.CbBuscarPosicion = 0
        Me.TxtRlCatCli_2.CbDecimals = CType(2, Byte)
        Me.TxtRlCatCli_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtRlCatCli_2.CbEsRequerido = False
        Me.TxtRlCatCli_2.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxtRlCatCli_2.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.TxtRlCatCli_2.CbUserValues = Nothing
        Me.TxtRlCatCli_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRlCatCli_2.ForeColor = System.Drawing.Color.Black
        Me.TxtRlCatCli_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtRlCatCli_2.Location = New System.Drawing.Point(134, 21)
        Me.TxtRlCatCli_2.Name = "TxtRlCatCli_2"
        Me.TxtRlCatCli_2.Size = New System.Drawing.Size(24, 20)
        Me.TxtRlCatCli_2.TabIndex = 2
        Me.TxtRlCatCli_2.Tag = "2"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(16, 4)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(46, 13)
        Me.LabelEx5.TabIndex = 6
        Me.LabelEx5.Text = "Cliente"
        '
        'TxtRlCatCli_1
        '
        Me.TxtRlCatCli_1.BackColor = System.Drawing.Color.White
        Me.TxtRlCatCli_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtRlCatCli_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRlCatCli_1.CbBuscarEntidad = Nothing
        Me.TxtRlCatCli_1.CbBuscarPosicion = 0
        Me.TxtRlCatCli_1.CbDecimals = CType(2, Byte)
        Me.TxtRlCatCli_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtRlCatCli_1.CbEsRequerido = False
        Me.TxtRlCatCli_1.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxtRlCatCli_1.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.TxtRlCatCli_1.CbUserValues = Nothing
        Me.TxtRlCatCli_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRlCatCli_1.ForeColor = System.Drawing.Color.Black
        Me.TxtRlCatCli_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtRlCatCli_1.Location = New System.Drawing.Point(102, 21)
        Me.TxtRlCatCli_1.Name = "TxtRlCatCli_1"
        Me.TxtRlCatCli_1.Size = New System.Drawing.Size(24, 20)
        Me.TxtRlCatCli_1.TabIndex = 1
        Me.TxtRlCatCli_1.Tag = "1"
        '
        'TxtRlCatCli_0
        '
        Me.TxtRlCatCli_0.BackColor = System.Drawing.Color.White
        Me.TxtRlCatCli_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TxtRlCatCli_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtRlCatCli_0.CbBuscarEntidad = Nothing
        Me.TxtRlCatCli_0.CbBuscarPosicion = 0
        Me.TxtRlCatCli_0.CbDecimals = CType(2, Byte)
        Me.TxtRlCatCli_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.TxtRlCatCli_0.CbEsRequerido = False
        Me.TxtRlCatCli_0.CbFormat = CLPTextBox.tbFormats.Normal
        Me.TxtRlCatCli_0.CbTipoTexto = CLPTextBox.TipTexto.Entero
        Me.TxtRlCatCli_0.CbUserValues = Nothing
        Me.TxtRlCatCli_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRlCatCli_0.ForeColor = System.Drawing.Color.Black
        Me.TxtRlCatCli_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.TxtRlCatCli_0.Location = New System.Drawing.Point(72, 21)
        Me.TxtRlCatCli_0.Name = "TxtRlCatCli_0"
        Me.TxtRlCatCli_0.Size = New System.Drawing.Size(24, 20)
        Me.TxtRlCatCli_0.TabIndex = 0
        Me.TxtRlCatCli_0.Tag = "0"
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Key = "norlcatclli"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 166)
        Me.UiTabPage3.TabIndex = 2
        Me.UiTabPage3.Tag = "-1"
        Me.UiTabPage3.Text = "Clientes sin catálogo"
        '
        'Text_2
        '
        Me.Text_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Text_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Text_2.Location = New System.Drawing.Point(655, 17)
        Me.Text_2.Name = "Text_2"
        Me.Text_2.Size = New System.Drawing.Size(97, 20)
        Me.Text_2.TabIndex = 2
        Me.Text_2.Tag = "2"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(655, 1)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx2.TabIndex = 4
        Me.LabelEx2.Text = "Fecha"
        '
        'Catalogo_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Catalogo_F_General"
        Me.Text = "Catalogo_F_General"
        Me.TopMost = False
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
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAvisos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.BtnTipEstanteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarEstanteria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.BtnBuscarCliente_PerCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents Text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents Text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents Text_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents TxtCatAnexo_3 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtCatAnexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents Cliente_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtRlCatCli_1 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtRlCatCli_0 As CLPTextBox.TextBoxEx
    Friend WithEvents TxtRlCatCli_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarCliente_PerCliente As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtCatAnexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarEstanteria As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents estanteria_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtcatanexo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnTipEstanteria As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class

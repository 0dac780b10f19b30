Partial Class PeticionOf_F_General
    Inherits PREFormFicha.FormFicha

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PeticionOf_F_General))
        Me.text_0 = New CLPTextBox.TextBoxEx()
        Me.text_1 = New CLPDateTimePicker.DateTimePickerEx()
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.text_3 = New CLPTextBox.TextBoxEx()
        Me.text_4 = New CLPTextBox.TextBoxEx()
        Me.text_5 = New CLPTextBox.TextBoxEx()
        Me.text_6 = New CLPTextBox.TextBoxEx()
        Me.text_7 = New CLPTextBox.TextBoxEx()
        Me.text_8 = New CLPTextBox.TextBoxEx()
        Me.text_9 = New CLPTextBox.TextBoxEx()
        Me.text_10 = New CLPTextBox.TextBoxEx()
        Me.text_11 = New CLPTextBox.TextBoxEx()
        Me.BtnProveedor1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnProveedor2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnProveedor3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnProveedor4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnProveedorG = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.RadioButConceptosFacturables = New System.Windows.Forms.RadioButton()
        Me.RadioButMaterial = New System.Windows.Forms.RadioButton()
        Me.LabelEx16 = New CLPLabel.LabelEx()
        Me.LabelEx15 = New CLPLabel.LabelEx()
        Me.LabelEx14 = New CLPLabel.LabelEx()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.txtpeticionoflin_11 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_10 = New CLPTextBox.TextBoxEx()
        Me.cmbpeticionoflin_9 = New CLPComboBox.ComboBoxEx()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtpeticionoflin_8 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_7 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_6 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_5 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_4 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_2 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_1 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_0 = New CLPTextBox.TextBoxEx()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.txtpeticionoflin_3 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_13 = New CLPTextBox.TextBoxEx()
        Me.txtpeticionoflin_12 = New CLPTextBox.TextBoxEx()
        Me.Contador1 = New CLPTextBox.TextBoxEx()
        Me.text_12 = New CLPTextBox.TextBoxEx()
        Me.LabelEx46 = New CLPLabel.LabelEx()
        Me.txtpeticionoflin_14 = New CLPTextBox.TextBoxEx()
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
        CType(Me.BtnProveedor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnProveedor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnProveedor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnProveedor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnProveedorG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage1.SuspendLayout()
        Me.CMCombo.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Contador1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnBuscarCfgContador)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_12)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx46)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnProveedor4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnProveedor3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnProveedor2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BtnProveedor1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        '
        'SplitContainer2
        '
        Me.SplitContainer2.SplitterDistance = 80
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 653)
        Me.SplitContainer3.SplitterDistance = 400
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 400)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(768, 400)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Size = New System.Drawing.Size(972, 249)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(892, 220)
        Me.btnCancelar.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnCancelar.StateNormal.Border.Rounding = 4
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(823, 220)
        Me.btnAceptar.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(741, 220)
        Me.btnNuevaRela.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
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
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.Values.Text = "Modificar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnCerrar.Values.Text = "Cerrar"
        '
        'TBtnImprimirCuadricula
        '
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnAvisos
        '
        Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAvisos.StateCommon.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAvisos.StateCommon.Back.Image = CType(resources.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAvisos.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAvisos.StateNormal.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAvisos.StateNormal.Back.Image = CType(resources.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAvisos.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAvisos.StatePressed.Back.Draw = CType(1, ComponentFactory.Krypton.Toolkit.InheritBool)
        Me.TBtnAvisos.StatePressed.Back.Image = CType(resources.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAvisos.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        Me.TDBGridBTN.RowDivider.Style = CType(0, C1.Win.C1TrueDBGrid.LineStyleEnum)
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 400)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'text_0
        '
        Me.text_0.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_0.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_0.CbBuscarEntidad = Nothing
        Me.text_0.CbBuscarPosicion = 0
        Me.text_0.CbDecimals = CType(2, Byte)
        Me.text_0.CbDecSeparator = ","c
        Me.text_0.CbEsRequerido = False
        Me.text_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(168, 52)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(20, 20)
        Me.text_0.TabIndex = 0
        Me.text_0.Tag = "0"
        '
        'text_1
        '
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.text_1.Location = New System.Drawing.Point(8, 52)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(100, 20)
        Me.text_1.TabIndex = 1
        Me.text_1.Tag = "1"
        '
        'text_2
        '
        Me.text_2.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_2.Checked = False
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.text_2.Location = New System.Drawing.Point(114, 52)
        Me.text_2.Name = "text_2"
        Me.text_2.ShowCheckBox = True
        Me.text_2.Size = New System.Drawing.Size(110, 20)
        Me.text_2.TabIndex = 2
        Me.text_2.Tag = "2"
        '
        'text_3
        '
        Me.text_3.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_3.CbBuscarEntidad = "proveedor"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbDecimals = CType(2, Byte)
        Me.text_3.CbDecSeparator = ","c
        Me.text_3.CbEsRequerido = False
        Me.text_3.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_3.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_3.CbUserValues = Nothing
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Red
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.Location = New System.Drawing.Point(424, 13)
        Me.text_3.Name = "text_3"
        Me.text_3.ReadOnly = True
        Me.text_3.Size = New System.Drawing.Size(20, 20)
        Me.text_3.TabIndex = 3
        Me.text_3.Tag = "3"
        '
        'text_4
        '
        Me.text_4.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_4.CbBuscarEntidad = "proveedor"
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbDecimals = CType(2, Byte)
        Me.text_4.CbDecSeparator = ","c
        Me.text_4.CbEsRequerido = False
        Me.text_4.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_4.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_4.CbUserValues = Nothing
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Red
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.Location = New System.Drawing.Point(424, 54)
        Me.text_4.Name = "text_4"
        Me.text_4.ReadOnly = True
        Me.text_4.Size = New System.Drawing.Size(20, 20)
        Me.text_4.TabIndex = 4
        Me.text_4.Tag = "4"
        '
        'text_5
        '
        Me.text_5.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_5.CbBuscarEntidad = "proveedor"
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbDecimals = CType(2, Byte)
        Me.text_5.CbDecSeparator = ","c
        Me.text_5.CbEsRequerido = False
        Me.text_5.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_5.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_5.CbUserValues = Nothing
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Red
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.Location = New System.Drawing.Point(665, 13)
        Me.text_5.Name = "text_5"
        Me.text_5.ReadOnly = True
        Me.text_5.Size = New System.Drawing.Size(20, 20)
        Me.text_5.TabIndex = 5
        Me.text_5.Tag = "5"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = "proveedor"
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = ","c
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_6.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Red
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(665, 54)
        Me.text_6.Name = "text_6"
        Me.text_6.ReadOnly = True
        Me.text_6.Size = New System.Drawing.Size(20, 20)
        Me.text_6.TabIndex = 6
        Me.text_6.Tag = "6"
        '
        'text_7
        '
        Me.text_7.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_7.CbBuscarEntidad = Nothing
        Me.text_7.CbBuscarPosicion = 0
        Me.text_7.CbDecimals = CType(2, Byte)
        Me.text_7.CbDecSeparator = ","c
        Me.text_7.CbEsRequerido = False
        Me.text_7.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_7.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_7.CbUserValues = Nothing
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColor = System.Drawing.Color.Red
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Location = New System.Drawing.Point(232, 13)
        Me.text_7.Name = "text_7"
        Me.text_7.ReadOnly = True
        Me.text_7.Size = New System.Drawing.Size(151, 20)
        Me.text_7.TabIndex = 7
        Me.text_7.Tag = "7"
        '
        'text_8
        '
        Me.text_8.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_8.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_8.CbBuscarEntidad = "proveedor"
        Me.text_8.CbBuscarPosicion = 1
        Me.text_8.CbDecimals = CType(2, Byte)
        Me.text_8.CbDecSeparator = ","c
        Me.text_8.CbEsRequerido = False
        Me.text_8.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_8.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_8.CbUserValues = Nothing
        Me.text_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_8.ForeColor = System.Drawing.Color.Red
        Me.text_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_8.Location = New System.Drawing.Point(424, 13)
        Me.text_8.Name = "text_8"
        Me.text_8.ReadOnly = True
        Me.text_8.Size = New System.Drawing.Size(200, 20)
        Me.text_8.TabIndex = 8
        Me.text_8.Tag = "8"
        '
        'text_9
        '
        Me.text_9.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_9.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_9.CbBuscarEntidad = "proveedor"
        Me.text_9.CbBuscarPosicion = 1
        Me.text_9.CbDecimals = CType(2, Byte)
        Me.text_9.CbDecSeparator = ","c
        Me.text_9.CbEsRequerido = False
        Me.text_9.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_9.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_9.CbUserValues = Nothing
        Me.text_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_9.ForeColor = System.Drawing.Color.Red
        Me.text_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_9.Location = New System.Drawing.Point(424, 54)
        Me.text_9.Name = "text_9"
        Me.text_9.ReadOnly = True
        Me.text_9.Size = New System.Drawing.Size(200, 20)
        Me.text_9.TabIndex = 9
        Me.text_9.Tag = "9"
        '
        'text_10
        '
        Me.text_10.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_10.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_10.CbBuscarEntidad = "proveedor"
        Me.text_10.CbBuscarPosicion = 1
        Me.text_10.CbDecimals = CType(2, Byte)
        Me.text_10.CbDecSeparator = ","c
        Me.text_10.CbEsRequerido = False
        Me.text_10.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_10.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_10.CbUserValues = Nothing
        Me.text_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_10.ForeColor = System.Drawing.Color.Red
        Me.text_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_10.Location = New System.Drawing.Point(665, 13)
        Me.text_10.Name = "text_10"
        Me.text_10.ReadOnly = True
        Me.text_10.Size = New System.Drawing.Size(200, 20)
        Me.text_10.TabIndex = 10
        Me.text_10.Tag = "10"
        '
        'text_11
        '
        Me.text_11.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_11.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_11.CbBuscarEntidad = "proveedor"
        Me.text_11.CbBuscarPosicion = 1
        Me.text_11.CbDecimals = CType(2, Byte)
        Me.text_11.CbDecSeparator = ","c
        Me.text_11.CbEsRequerido = False
        Me.text_11.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_11.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_11.CbUserValues = Nothing
        Me.text_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_11.ForeColor = System.Drawing.Color.Red
        Me.text_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_11.Location = New System.Drawing.Point(665, 54)
        Me.text_11.Name = "text_11"
        Me.text_11.ReadOnly = True
        Me.text_11.Size = New System.Drawing.Size(200, 20)
        Me.text_11.TabIndex = 11
        Me.text_11.Tag = "11"
        '
        'BtnProveedor1
        '
        Me.BtnProveedor1.Location = New System.Drawing.Point(389, 8)
        Me.BtnProveedor1.Name = "BtnProveedor1"
        Me.BtnProveedor1.Size = New System.Drawing.Size(29, 25)
        Me.BtnProveedor1.StateCommon.Back.Image = CType(resources.GetObject("BtnProveedor1.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor1.StateCommon.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor1.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedor1.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor1.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedor1.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor1.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor1.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedor1.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor1.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor1.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedor1.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor1.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor1.TabIndex = 3432459
        Me.BtnProveedor1.Tag = "proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnProveedor1, "Buscar Proveedor")
        Me.BtnProveedor1.Values.Text = ""
        '
        'BtnProveedor2
        '
        Me.BtnProveedor2.Location = New System.Drawing.Point(389, 49)
        Me.BtnProveedor2.Name = "BtnProveedor2"
        Me.BtnProveedor2.Size = New System.Drawing.Size(29, 25)
        Me.BtnProveedor2.StateCommon.Back.Image = CType(resources.GetObject("BtnProveedor2.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor2.StateCommon.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor2.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedor2.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor2.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedor2.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor2.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor2.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedor2.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor2.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor2.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedor2.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor2.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor2.TabIndex = 3432460
        Me.BtnProveedor2.Tag = "proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnProveedor2, "Buscar Proveedor")
        Me.BtnProveedor2.Values.Text = ""
        '
        'BtnProveedor3
        '
        Me.BtnProveedor3.Location = New System.Drawing.Point(630, 8)
        Me.BtnProveedor3.Name = "BtnProveedor3"
        Me.BtnProveedor3.Size = New System.Drawing.Size(29, 25)
        Me.BtnProveedor3.StateCommon.Back.Image = CType(resources.GetObject("BtnProveedor3.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor3.StateCommon.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor3.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedor3.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor3.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedor3.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor3.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor3.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedor3.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor3.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor3.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedor3.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor3.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor3.TabIndex = 3432461
        Me.BtnProveedor3.Tag = "proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnProveedor3, "Buscar Proveedor")
        Me.BtnProveedor3.Values.Text = ""
        '
        'BtnProveedor4
        '
        Me.BtnProveedor4.Location = New System.Drawing.Point(630, 50)
        Me.BtnProveedor4.Name = "BtnProveedor4"
        Me.BtnProveedor4.Size = New System.Drawing.Size(29, 25)
        Me.BtnProveedor4.StateCommon.Back.Image = CType(resources.GetObject("BtnProveedor4.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor4.StateCommon.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor4.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedor4.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor4.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedor4.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor4.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor4.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedor4.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor4.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor4.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedor4.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedor4.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedor4.TabIndex = 3432462
        Me.BtnProveedor4.Tag = "proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnProveedor4, "Buscar Proveedor")
        Me.BtnProveedor4.Values.Text = ""
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(111, 36)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(87, 13)
        Me.LabelEx1.TabIndex = 3432463
        Me.LabelEx1.Text = "Fecha Entrega"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(229, -3)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx2.TabIndex = 3432464
        Me.LabelEx2.Text = "Nº Oficial"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(423, -3)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx3.TabIndex = 3432465
        Me.LabelEx3.Text = "Proveedor 1"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(421, 38)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx4.TabIndex = 3432466
        Me.LabelEx4.Text = "Proveedor 2"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(662, -3)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx5.TabIndex = 3432467
        Me.LabelEx5.Text = "Proveedor 3"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(662, 38)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(76, 13)
        Me.LabelEx6.TabIndex = 3432468
        Me.LabelEx6.Text = "Proveedor 4"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(5, 36)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(88, 13)
        Me.LabelEx7.TabIndex = 3432463
        Me.LabelEx7.Text = "Fecha Petición"
        '
        'BtnProveedorG
        '
        Me.BtnProveedorG.Location = New System.Drawing.Point(14, 23)
        Me.BtnProveedorG.Name = "BtnProveedorG"
        Me.BtnProveedorG.Size = New System.Drawing.Size(29, 25)
        Me.BtnProveedorG.StateCommon.Back.Image = CType(resources.GetObject("BtnProveedorG.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnProveedorG.StateCommon.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedorG.StateDisabled.Back.Image = CType(resources.GetObject("BtnProveedorG.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnProveedorG.StateNormal.Back.Image = CType(resources.GetObject("BtnProveedorG.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnProveedorG.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedorG.StatePressed.Back.Image = CType(resources.GetObject("BtnProveedorG.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnProveedorG.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedorG.StateTracking.Back.Image = CType(resources.GetObject("BtnProveedorG.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnProveedorG.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnProveedorG.TabIndex = 3432466
        Me.BtnProveedorG.Tag = "proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnProveedorG, "Buscar Proveedor")
        Me.BtnProveedorG.Values.Text = ""
        '
        'BtnBuscarCfgContador
        '
        Me.BtnBuscarCfgContador.Location = New System.Drawing.Point(3, 8)
        Me.BtnBuscarCfgContador.Name = "BtnBuscarCfgContador"
        Me.BtnBuscarCfgContador.Size = New System.Drawing.Size(29, 25)
        Me.BtnBuscarCfgContador.StateDisabled.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateDisabled.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateNormal.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageAlign = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.BtnBuscarCfgContador.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.BtnBuscarCfgContador.StateNormal.Border.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateNormal.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StatePressed.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StatePressed.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnBuscarCfgContador.StateTracking.Content.LongText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.StateTracking.Content.ShortText.Image = CType(resources.GetObject("BtnBuscarCfgContador.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCfgContador.TabIndex = 4324261
        Me.BtnBuscarCfgContador.Tag = "CfgContador"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCfgContador, "Buscar Contador ")
        Me.BtnBuscarCfgContador.Values.Text = ""
        '
        'BtnEspecial
        '
        Me.BtnEspecial.Location = New System.Drawing.Point(106, 123)
        Me.BtnEspecial.Name = "BtnEspecial"
        Me.BtnEspecial.Size = New System.Drawing.Size(29, 25)
        Me.BtnEspecial.StateCommon.Back.Image = CType(resources.GetObject("BtnEspecial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.BtnEspecial.StateCommon.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnEspecial.StateDisabled.Back.Image = CType(resources.GetObject("BtnEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnEspecial.StateNormal.Back.Image = CType(resources.GetObject("BtnEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnEspecial.StateNormal.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnEspecial.StatePressed.Back.Image = CType(resources.GetObject("BtnEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnEspecial.StatePressed.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnEspecial.StateTracking.Back.Image = CType(resources.GetObject("BtnEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnEspecial.StateTracking.Back.ImageStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.BtnEspecial.TabIndex = 3432463
        Me.BtnEspecial.Tag = ""
        Me.BtnEspecial.Values.Text = ""
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage1.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage1.Controls.Add(Me.LabelEx16)
        Me.UiTabPage1.Controls.Add(Me.LabelEx15)
        Me.UiTabPage1.Controls.Add(Me.LabelEx14)
        Me.UiTabPage1.Controls.Add(Me.LabelEx13)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.BtnProveedorG)
        Me.UiTabPage1.Controls.Add(Me.BtnEspecial)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_11)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_10)
        Me.UiTabPage1.Controls.Add(Me.cmbpeticionoflin_9)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_8)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_7)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_6)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_5)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_4)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_2)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_1)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_0)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_3)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_13)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_12)
        Me.UiTabPage1.Controls.Add(Me.txtpeticionoflin_14)
        Me.UiTabPage1.Key = "peticionoflin"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 226)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "275"
        Me.UiTabPage1.Text = "Lineas"
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.BackColor = System.Drawing.Color.Transparent
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(16, 98)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(116, 19)
        Me.RadioButConceptosFacturables.TabIndex = 10259
        Me.RadioButConceptosFacturables.Text = "Conceptos Fact."
        Me.RadioButConceptosFacturables.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.UseVisualStyleBackColor = False
        '
        'RadioButMaterial
        '
        Me.RadioButMaterial.BackColor = System.Drawing.Color.Transparent
        Me.RadioButMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.Checked = True
        Me.RadioButMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButMaterial.Location = New System.Drawing.Point(16, 77)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(116, 19)
        Me.RadioButMaterial.TabIndex = 10260
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = False
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(12, 157)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx16.TabIndex = 3432475
        Me.LabelEx16.Text = "Observaciones"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(138, 59)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(72, 13)
        Me.LabelEx15.TabIndex = 3432474
        Me.LabelEx15.Text = "Descripción"
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(368, 12)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx14.TabIndex = 3432473
        Me.LabelEx14.Text = "Unidad Medida"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(445, 142)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx13.TabIndex = 3432472
        Me.LabelEx13.Text = "Precio 4"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(445, 116)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx12.TabIndex = 3432471
        Me.LabelEx12.Text = "Precio 3"
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(445, 90)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx11.TabIndex = 3432470
        Me.LabelEx11.Text = "Precio 2"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(445, 64)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(52, 13)
        Me.LabelEx10.TabIndex = 3432469
        Me.LabelEx10.Text = "Precio 1"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(46, 12)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(117, 13)
        Me.LabelEx9.TabIndex = 3432468
        Me.LabelEx9.Text = "Proveedor Ganador"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(302, 12)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(57, 13)
        Me.LabelEx8.TabIndex = 3432467
        Me.LabelEx8.Text = "Cantidad"
        '
        'txtpeticionoflin_11
        '
        Me.txtpeticionoflin_11.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_11.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_11.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_11.CbBuscarPosicion = 0
        Me.txtpeticionoflin_11.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_11.CbDecSeparator = ","c
        Me.txtpeticionoflin_11.CbEsRequerido = False
        Me.txtpeticionoflin_11.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_11.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_11.CbUserValues = Nothing
        Me.txtpeticionoflin_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_11.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_11.Location = New System.Drawing.Point(15, 173)
        Me.txtpeticionoflin_11.Multiline = True
        Me.txtpeticionoflin_11.Name = "txtpeticionoflin_11"
        Me.txtpeticionoflin_11.Size = New System.Drawing.Size(568, 40)
        Me.txtpeticionoflin_11.TabIndex = 11
        Me.txtpeticionoflin_11.Tag = "11"
        '
        'txtpeticionoflin_10
        '
        Me.txtpeticionoflin_10.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_10.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_10.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_10.CbBuscarPosicion = 0
        Me.txtpeticionoflin_10.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_10.CbDecSeparator = ","c
        Me.txtpeticionoflin_10.CbEsRequerido = False
        Me.txtpeticionoflin_10.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_10.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_10.CbUserValues = Nothing
        Me.txtpeticionoflin_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_10.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_10.Location = New System.Drawing.Point(141, 75)
        Me.txtpeticionoflin_10.Multiline = True
        Me.txtpeticionoflin_10.Name = "txtpeticionoflin_10"
        Me.txtpeticionoflin_10.Size = New System.Drawing.Size(283, 80)
        Me.txtpeticionoflin_10.TabIndex = 10
        Me.txtpeticionoflin_10.Tag = "10"
        '
        'cmbpeticionoflin_9
        '
        Me.cmbpeticionoflin_9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpeticionoflin_9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpeticionoflin_9.BackColor = System.Drawing.Color.White
        Me.cmbpeticionoflin_9.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.cmbpeticionoflin_9.CbBuscarEntidad = "tipunidadmedida"
        Me.cmbpeticionoflin_9.CbBuscarPosicion = 0
        Me.cmbpeticionoflin_9.CbTipoTexto = CType(2, CLPComboBox.ComboBoxEx.TipTexto)
        Me.cmbpeticionoflin_9.ContextMenuStrip = Me.CMCombo
        Me.cmbpeticionoflin_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbpeticionoflin_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cmbpeticionoflin_9.ForeColor = System.Drawing.Color.Black
        Me.cmbpeticionoflin_9.ForeColorDisabled = System.Drawing.Color.Red
        Me.cmbpeticionoflin_9.FormattingEnabled = True
        Me.cmbpeticionoflin_9.Location = New System.Drawing.Point(371, 28)
        Me.cmbpeticionoflin_9.Name = "cmbpeticionoflin_9"
        Me.cmbpeticionoflin_9.Size = New System.Drawing.Size(136, 21)
        Me.cmbpeticionoflin_9.TabIndex = 9
        Me.cmbpeticionoflin_9.Tag = "9"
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
        Me.NuevoMenuItem.Image = CType(resources.GetObject("NuevoMenuItem.Image"), System.Drawing.Image)
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'txtpeticionoflin_8
        '
        Me.txtpeticionoflin_8.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_8.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_8.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_8.CbBuscarPosicion = 0
        Me.txtpeticionoflin_8.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_8.CbDecSeparator = ","c
        Me.txtpeticionoflin_8.CbEsRequerido = False
        Me.txtpeticionoflin_8.CbFormat = CType(6, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_8.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_8.CbUserValues = Nothing
        Me.txtpeticionoflin_8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_8.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_8.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_8.Location = New System.Drawing.Point(503, 140)
        Me.txtpeticionoflin_8.Name = "txtpeticionoflin_8"
        Me.txtpeticionoflin_8.Size = New System.Drawing.Size(80, 20)
        Me.txtpeticionoflin_8.TabIndex = 8
        Me.txtpeticionoflin_8.Tag = "8"
        Me.txtpeticionoflin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpeticionoflin_7
        '
        Me.txtpeticionoflin_7.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_7.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_7.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_7.CbBuscarPosicion = 0
        Me.txtpeticionoflin_7.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_7.CbDecSeparator = ","c
        Me.txtpeticionoflin_7.CbEsRequerido = False
        Me.txtpeticionoflin_7.CbFormat = CType(6, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_7.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_7.CbUserValues = Nothing
        Me.txtpeticionoflin_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_7.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_7.Location = New System.Drawing.Point(503, 114)
        Me.txtpeticionoflin_7.Name = "txtpeticionoflin_7"
        Me.txtpeticionoflin_7.Size = New System.Drawing.Size(80, 20)
        Me.txtpeticionoflin_7.TabIndex = 7
        Me.txtpeticionoflin_7.Tag = "7"
        Me.txtpeticionoflin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpeticionoflin_6
        '
        Me.txtpeticionoflin_6.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_6.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_6.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_6.CbBuscarPosicion = 0
        Me.txtpeticionoflin_6.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_6.CbDecSeparator = ","c
        Me.txtpeticionoflin_6.CbEsRequerido = False
        Me.txtpeticionoflin_6.CbFormat = CType(6, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_6.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_6.CbUserValues = Nothing
        Me.txtpeticionoflin_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_6.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_6.Location = New System.Drawing.Point(503, 88)
        Me.txtpeticionoflin_6.Name = "txtpeticionoflin_6"
        Me.txtpeticionoflin_6.Size = New System.Drawing.Size(80, 20)
        Me.txtpeticionoflin_6.TabIndex = 6
        Me.txtpeticionoflin_6.Tag = "6"
        Me.txtpeticionoflin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpeticionoflin_5
        '
        Me.txtpeticionoflin_5.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_5.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_5.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_5.CbBuscarPosicion = 0
        Me.txtpeticionoflin_5.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_5.CbDecSeparator = ","c
        Me.txtpeticionoflin_5.CbEsRequerido = False
        Me.txtpeticionoflin_5.CbFormat = CType(6, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_5.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_5.CbUserValues = Nothing
        Me.txtpeticionoflin_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_5.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_5.Location = New System.Drawing.Point(503, 62)
        Me.txtpeticionoflin_5.Name = "txtpeticionoflin_5"
        Me.txtpeticionoflin_5.Size = New System.Drawing.Size(80, 20)
        Me.txtpeticionoflin_5.TabIndex = 5
        Me.txtpeticionoflin_5.Tag = "5"
        Me.txtpeticionoflin_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpeticionoflin_4
        '
        Me.txtpeticionoflin_4.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_4.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_4.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_4.CbBuscarPosicion = 0
        Me.txtpeticionoflin_4.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_4.CbDecSeparator = ","c
        Me.txtpeticionoflin_4.CbEsRequerido = False
        Me.txtpeticionoflin_4.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_4.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_4.CbUserValues = Nothing
        Me.txtpeticionoflin_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_4.ForeColor = System.Drawing.Color.Red
        Me.txtpeticionoflin_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_4.Location = New System.Drawing.Point(49, 28)
        Me.txtpeticionoflin_4.Name = "txtpeticionoflin_4"
        Me.txtpeticionoflin_4.ReadOnly = True
        Me.txtpeticionoflin_4.Size = New System.Drawing.Size(250, 20)
        Me.txtpeticionoflin_4.TabIndex = 4
        Me.txtpeticionoflin_4.Tag = "4"
        '
        'txtpeticionoflin_2
        '
        Me.txtpeticionoflin_2.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_2.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_2.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_2.CbBuscarPosicion = 0
        Me.txtpeticionoflin_2.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_2.CbDecSeparator = ","c
        Me.txtpeticionoflin_2.CbEsRequerido = False
        Me.txtpeticionoflin_2.CbFormat = CType(4, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_2.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_2.CbUserValues = Nothing
        Me.txtpeticionoflin_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_2.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_2.Location = New System.Drawing.Point(305, 28)
        Me.txtpeticionoflin_2.Name = "txtpeticionoflin_2"
        Me.txtpeticionoflin_2.Size = New System.Drawing.Size(60, 20)
        Me.txtpeticionoflin_2.TabIndex = 2
        Me.txtpeticionoflin_2.Tag = "2"
        Me.txtpeticionoflin_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtpeticionoflin_1
        '
        Me.txtpeticionoflin_1.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_1.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_1.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_1.CbBuscarPosicion = 0
        Me.txtpeticionoflin_1.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_1.CbDecSeparator = ","c
        Me.txtpeticionoflin_1.CbEsRequerido = False
        Me.txtpeticionoflin_1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_1.CbUserValues = Nothing
        Me.txtpeticionoflin_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_1.ForeColor = System.Drawing.Color.Red
        Me.txtpeticionoflin_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_1.Location = New System.Drawing.Point(79, 28)
        Me.txtpeticionoflin_1.Name = "txtpeticionoflin_1"
        Me.txtpeticionoflin_1.ReadOnly = True
        Me.txtpeticionoflin_1.Size = New System.Drawing.Size(20, 20)
        Me.txtpeticionoflin_1.TabIndex = 1
        Me.txtpeticionoflin_1.Tag = "1"
        '
        'txtpeticionoflin_0
        '
        Me.txtpeticionoflin_0.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_0.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_0.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_0.CbBuscarPosicion = 0
        Me.txtpeticionoflin_0.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_0.CbDecSeparator = ","c
        Me.txtpeticionoflin_0.CbEsRequerido = False
        Me.txtpeticionoflin_0.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_0.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_0.CbUserValues = Nothing
        Me.txtpeticionoflin_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_0.ForeColor = System.Drawing.Color.Red
        Me.txtpeticionoflin_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_0.Location = New System.Drawing.Point(53, 28)
        Me.txtpeticionoflin_0.Name = "txtpeticionoflin_0"
        Me.txtpeticionoflin_0.ReadOnly = True
        Me.txtpeticionoflin_0.Size = New System.Drawing.Size(20, 20)
        Me.txtpeticionoflin_0.TabIndex = 0
        Me.txtpeticionoflin_0.Tag = "0"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(970, 226)
        Me.ShapeContainer1.TabIndex = 3432476
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(15, 75)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(119, 42)
        '
        'txtpeticionoflin_3
        '
        Me.txtpeticionoflin_3.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_3.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_3.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_3.CbBuscarPosicion = 0
        Me.txtpeticionoflin_3.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_3.CbDecSeparator = ","c
        Me.txtpeticionoflin_3.CbEsRequerido = False
        Me.txtpeticionoflin_3.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_3.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_3.CbUserValues = Nothing
        Me.txtpeticionoflin_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_3.ForeColor = System.Drawing.Color.Red
        Me.txtpeticionoflin_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_3.Location = New System.Drawing.Point(49, 28)
        Me.txtpeticionoflin_3.Name = "txtpeticionoflin_3"
        Me.txtpeticionoflin_3.ReadOnly = True
        Me.txtpeticionoflin_3.Size = New System.Drawing.Size(20, 20)
        Me.txtpeticionoflin_3.TabIndex = 3432465
        Me.txtpeticionoflin_3.Tag = "3"
        '
        'txtpeticionoflin_13
        '
        Me.txtpeticionoflin_13.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_13.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_13.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_13.CbBuscarPosicion = 0
        Me.txtpeticionoflin_13.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_13.CbDecSeparator = ","c
        Me.txtpeticionoflin_13.CbEsRequerido = False
        Me.txtpeticionoflin_13.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_13.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_13.CbUserValues = Nothing
        Me.txtpeticionoflin_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_13.ForeColor = System.Drawing.Color.Red
        Me.txtpeticionoflin_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_13.Location = New System.Drawing.Point(178, 123)
        Me.txtpeticionoflin_13.Name = "txtpeticionoflin_13"
        Me.txtpeticionoflin_13.ReadOnly = True
        Me.txtpeticionoflin_13.Size = New System.Drawing.Size(20, 20)
        Me.txtpeticionoflin_13.TabIndex = 14
        Me.txtpeticionoflin_13.Tag = "13"
        '
        'txtpeticionoflin_12
        '
        Me.txtpeticionoflin_12.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_12.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_12.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_12.CbBuscarPosicion = 0
        Me.txtpeticionoflin_12.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_12.CbDecSeparator = ","c
        Me.txtpeticionoflin_12.CbEsRequerido = False
        Me.txtpeticionoflin_12.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_12.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_12.CbUserValues = Nothing
        Me.txtpeticionoflin_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_12.ForeColor = System.Drawing.Color.Red
        Me.txtpeticionoflin_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_12.Location = New System.Drawing.Point(152, 123)
        Me.txtpeticionoflin_12.Name = "txtpeticionoflin_12"
        Me.txtpeticionoflin_12.ReadOnly = True
        Me.txtpeticionoflin_12.Size = New System.Drawing.Size(20, 20)
        Me.txtpeticionoflin_12.TabIndex = 12
        Me.txtpeticionoflin_12.Tag = "12"
        '
        'Contador1
        '
        Me.Contador1.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.Contador1.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.Contador1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Contador1.CbBuscarEntidad = "CfgContador"
        Me.Contador1.CbBuscarPosicion = 1
        Me.Contador1.CbDecimals = CType(2, Byte)
        Me.Contador1.CbDecSeparator = ","c
        Me.Contador1.CbEsRequerido = False
        Me.Contador1.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.Contador1.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.Contador1.CbUserValues = Nothing
        Me.Contador1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Contador1.ForeColor = System.Drawing.Color.Red
        Me.Contador1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Contador1.Location = New System.Drawing.Point(36, 13)
        Me.Contador1.Name = "Contador1"
        Me.Contador1.ReadOnly = True
        Me.Contador1.Size = New System.Drawing.Size(190, 20)
        Me.Contador1.TabIndex = 4324262
        Me.Contador1.Tag = ""
        '
        'text_12
        '
        Me.text_12.BackColor = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_12.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.text_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_12.CbBuscarEntidad = "CfgContador"
        Me.text_12.CbBuscarPosicion = 0
        Me.text_12.CbDecimals = CType(2, Byte)
        Me.text_12.CbDecSeparator = ","c
        Me.text_12.CbEsRequerido = False
        Me.text_12.CbFormat = CType(0, CLPTextBox.tbFormats)
        Me.text_12.CbTipoTexto = CType(0, CLPTextBox.TipTexto)
        Me.text_12.CbUserValues = Nothing
        Me.text_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_12.ForeColor = System.Drawing.Color.Red
        Me.text_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_12.Location = New System.Drawing.Point(71, 13)
        Me.text_12.Name = "text_12"
        Me.text_12.ReadOnly = True
        Me.text_12.Size = New System.Drawing.Size(40, 20)
        Me.text_12.TabIndex = 4324260
        Me.text_12.Tag = "12"
        '
        'LabelEx46
        '
        Me.LabelEx46.AutoSize = True
        Me.LabelEx46.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx46.Location = New System.Drawing.Point(34, -1)
        Me.LabelEx46.Name = "LabelEx46"
        Me.LabelEx46.Size = New System.Drawing.Size(59, 13)
        Me.LabelEx46.TabIndex = 4324259
        Me.LabelEx46.Text = "Contador"
        '
        'txtpeticionoflin_14
        '
        Me.txtpeticionoflin_14.BackColor = System.Drawing.Color.White
        Me.txtpeticionoflin_14.BackColorDisabled = System.Drawing.Color.FromArgb(223, 228, 244)
        Me.txtpeticionoflin_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpeticionoflin_14.CbBuscarEntidad = Nothing
        Me.txtpeticionoflin_14.CbBuscarPosicion = 0
        Me.txtpeticionoflin_14.CbDecimals = CType(2, Byte)
        Me.txtpeticionoflin_14.CbDecSeparator = ","c
        Me.txtpeticionoflin_14.CbEsRequerido = False
        Me.txtpeticionoflin_14.CbFormat = CType(6, CLPTextBox.tbFormats)
        Me.txtpeticionoflin_14.CbTipoTexto = CType(2, CLPTextBox.TipTexto)
        Me.txtpeticionoflin_14.CbUserValues = Nothing
        Me.txtpeticionoflin_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtpeticionoflin_14.ForeColor = System.Drawing.Color.Black
        Me.txtpeticionoflin_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtpeticionoflin_14.Location = New System.Drawing.Point(448, 173)
        Me.txtpeticionoflin_14.Name = "txtpeticionoflin_14"
        Me.txtpeticionoflin_14.Size = New System.Drawing.Size(13, 20)
        Me.txtpeticionoflin_14.TabIndex = 3432477
        Me.txtpeticionoflin_14.Tag = "14"
        Me.txtpeticionoflin_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PeticionOf_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = CType(3, PREFormFicha.FormFicha.TipoEspacio)
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "PeticionOf_F_General"
        Me.Text = "PeticionOf_F_General"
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
        CType(Me.BtnProveedor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnProveedor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnProveedor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnProveedor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnProveedorG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.CMCombo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

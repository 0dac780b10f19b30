<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inmovilizado_F_General
  Inherits PREFormFicha.FormFicha

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inmovilizado_F_General))
    Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
    Me.txtinmanexo_9 = New CLPTextBox.TextBoxEx
    Me.txtinmanexo_5 = New CLPTextBox.TextBoxEx
    Me.alcompracab_1 = New CLPTextBox.TextBoxEx
    Me.facompra_1 = New CLPTextBox.TextBoxEx
    Me.BtnBuscarFaCompra_Inm = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.BtnBuscarAlCompra = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.BtnBuscarProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.txtinmanexo_10 = New CLPTextBox.TextBoxEx
    Me.LabelEx26 = New CLPLabel.LabelEx
    Me.LabelEx73 = New CLPLabel.LabelEx
    Me.proveedor_1 = New CLPTextBox.TextBoxEx
    Me.txtinmanexo_2 = New CLPTextBox.TextBoxEx
    Me.txtinmanexo_3 = New CLPDateTimePicker.DateTimePickerEx
    Me.txtinmanexo_1 = New CLPTextBox.TextBoxEx
    Me.LabelEx6 = New CLPLabel.LabelEx
    Me.txtinmanexo_6 = New CLPTextBox.TextBoxEx
    Me.cmbinmanexo_8 = New CLPComboBox.ComboBoxEx
    Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.chkinmanexo_4 = New CLPCheckBox.CheckBoxEx
    Me.txtinmanexo_7 = New CLPTextBox.TextBoxEx
    Me.LabelEx4 = New CLPLabel.LabelEx
    Me.LabelEx3 = New CLPLabel.LabelEx
    Me.LabelEx2 = New CLPLabel.LabelEx
    Me.LabelEx1 = New CLPLabel.LabelEx
    Me.txtinmanexo_0 = New CLPTextBox.TextBoxEx
    Me.LabelEx90 = New CLPLabel.LabelEx
    Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
    Me.LabelEx34 = New CLPLabel.LabelEx
    Me.LabelEx8 = New CLPLabel.LabelEx
    Me.txtinmgarantia_2 = New CLPTextBox.TextBoxEx
    Me.txtinmgarantia_5 = New CLPTextBox.TextBoxEx
    Me.txtinmgarantia_9 = New CLPDateTimePicker.DateTimePickerEx
    Me.LabelEx19 = New CLPLabel.LabelEx
    Me.txtinmgarantia_8 = New CLPTextBox.TextBoxEx
    Me.LabelEx15 = New CLPLabel.LabelEx
    Me.txtinmgarantia_10 = New CLPDateTimePicker.DateTimePickerEx
    Me.txtinmgarantia_3 = New CLPTextBox.TextBoxEx
    Me.txtinmgarantia_1 = New CLPTextBox.TextBoxEx
    Me.LabelEx9 = New CLPLabel.LabelEx
    Me.txtinmgarantia_6 = New CLPTextBox.TextBoxEx
    Me.txtinmgarantia_4 = New CLPTextBox.TextBoxEx
    Me.txtinmgarantia_7 = New CLPTextBox.TextBoxEx
    Me.LabelEx10 = New CLPLabel.LabelEx
    Me.LabelEx11 = New CLPLabel.LabelEx
    Me.LabelEx31 = New CLPLabel.LabelEx
    Me.LabelEx12 = New CLPLabel.LabelEx
    Me.LabelEx13 = New CLPLabel.LabelEx
    Me.txtinmgarantia_0 = New CLPTextBox.TextBoxEx
    Me.LabelEx14 = New CLPLabel.LabelEx
    Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
    Me.txtinmcontrolaveria_2 = New CLPTextBox.TextBoxEx
    Me.personal_1 = New CLPTextBox.TextBoxEx
    Me.proveedor2_1 = New CLPTextBox.TextBoxEx
    Me.BtnBuscarProveedorCA = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.cmbinmcontrolaveria_3 = New CLPComboBox.ComboBoxEx
    Me.LblEstadoProv = New CLPLabel.LabelEx
    Me.lblEstadoPer = New CLPLabel.LabelEx
    Me.txtinmcontrolaveria_8 = New CLPTextBox.TextBoxEx
    Me.txtinmcontrolaveria_4 = New CLPDateTimePicker.DateTimePickerEx
    Me.txtinmcontrolaveria_5 = New CLPDateTimePicker.DateTimePickerEx
    Me.txtinmcontrolaveria_1 = New CLPTextBox.TextBoxEx
    Me.txtinmcontrolaveria_7 = New CLPTextBox.TextBoxEx
    Me.LabelEx22 = New CLPLabel.LabelEx
    Me.LabelEx24 = New CLPLabel.LabelEx
    Me.LabelEx32 = New CLPLabel.LabelEx
    Me.LabelEx25 = New CLPLabel.LabelEx
    Me.txtinmcontrolaveria_0 = New CLPTextBox.TextBoxEx
    Me.LabelEx27 = New CLPLabel.LabelEx
    Me.cmbinmcontrolaveria_6 = New CLPComboBox.ComboBoxEx
    Me.LabelEx17 = New CLPLabel.LabelEx
    Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
    Me.LabelEx30 = New CLPLabel.LabelEx
    Me.LabelEx33 = New CLPLabel.LabelEx
    Me.LabelEx16 = New CLPLabel.LabelEx
    Me.txtinmmantenimiento_3 = New CLPDateTimePicker.DateTimePickerEx
    Me.txtinmmantenimiento_2 = New CLPDateTimePicker.DateTimePickerEx
    Me.lbl = New CLPLabel.LabelEx
    Me.txtinmmantenimiento_5 = New CLPTextBox.TextBoxEx
    Me.txtinmmantenimiento_8 = New CLPTextBox.TextBoxEx
    Me.BtnBuscarProveedor2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.BtnBucarPersonal2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.proveedor3_1 = New CLPTextBox.TextBoxEx
    Me.lblenlazador3 = New CLPLabel.LabelEx
    Me.lblEnlazador2 = New CLPLabel.LabelEx
    Me.LabelEx23 = New CLPLabel.LabelEx
    Me.cmbinmmantenimiento_4 = New CLPComboBox.ComboBoxEx
    Me.personal2_1 = New CLPTextBox.TextBoxEx
    Me.LabelEx21 = New CLPLabel.LabelEx
    Me.txtinmmantenimiento_7 = New CLPTextBox.TextBoxEx
    Me.txtinmmantenimiento_0 = New CLPTextBox.TextBoxEx
    Me.txtinmmantenimiento_6 = New CLPTextBox.TextBoxEx
    Me.txtinmmantenimiento_1 = New CLPTextBox.TextBoxEx
    Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me.text_2 = New CLPTextBox.TextBoxEx
    Me.text_1 = New CLPTextBox.TextBoxEx
    Me.text_0 = New CLPTextBox.TextBoxEx
    Me.LabelEx60 = New CLPLabel.LabelEx
    Me.LabelEx5 = New CLPLabel.LabelEx
    Me.LabelEx7 = New CLPLabel.LabelEx
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.BtnBuscarInmMantenimiento = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.BtnBuscarProveedor_InmReal = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.BtnBuscarPersonal_InmReal = New ComponentFactory.Krypton.Toolkit.KryptonButton
    Me.text_3 = New CLPComboBox.ComboBoxEx
    Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
    Me.personal_2 = New CLPTextBox.TextBoxEx
    Me.lblinmreal1 = New CLPLabel.LabelEx
    Me.lblinmreal = New CLPLabel.LabelEx
    Me.LabelEx29 = New CLPLabel.LabelEx
    Me.cmbinmrealmantenimiento_4 = New CLPComboBox.ComboBoxEx
    Me.proveedor_2 = New CLPTextBox.TextBoxEx
    Me.txtinmrealmantenimiento_6 = New CLPTextBox.TextBoxEx
    Me.txtinmrealmantenimiento_5 = New CLPTextBox.TextBoxEx
    Me.inmmantenimiento_2 = New CLPTextBox.TextBoxEx
    Me.txtinmrealmantenimiento_3 = New CLPTextBox.TextBoxEx
    Me.inmmantenimiento_1 = New CLPTextBox.TextBoxEx
    Me.txtinmrealmantenimiento_1 = New CLPTextBox.TextBoxEx
    Me.txtinmrealmantenimiento_0 = New CLPTextBox.TextBoxEx
    Me.LabelEx28 = New CLPLabel.LabelEx
    Me.LabelEx18 = New CLPLabel.LabelEx
    Me.LabelEx20 = New CLPLabel.LabelEx
    Me.txtinmrealmantenimiento_2 = New CLPDateTimePicker.DateTimePickerEx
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
    CType(Me.BtnBuscarFaCompra_Inm, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BtnBuscarAlCompra, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.CMCombo.SuspendLayout()
    Me.UiTabPage2.SuspendLayout()
    Me.UiTabPage3.SuspendLayout()
    CType(Me.BtnBuscarProveedorCA, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UiTabPage4.SuspendLayout()
    CType(Me.BtnBuscarProveedor2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BtnBucarPersonal2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BtnBuscarInmMantenimiento, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BtnBuscarProveedor_InmReal, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BtnBuscarPersonal_InmReal, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.UiTabPage5.SuspendLayout()
    Me.SuspendLayout()
    '
    'SplitContainer2
    '
    Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
    Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx7)
    Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
    Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx60)
    Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
    Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
    Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
    '
    'SplitContainer3
    '
    Me.SplitContainer3.SplitterDistance = 220
    '
    'SplitContainer4
    '
    Me.SplitContainer4.Size = New System.Drawing.Size(972, 220)
    '
    'TDBGrid1
    '
    Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
    Me.TDBGrid1.PictureHeaderRow = CType(resources.GetObject("TDBGrid1.PictureHeaderRow"), System.Drawing.Image)
    Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
    Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
    Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
    Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
    Me.TDBGrid1.Size = New System.Drawing.Size(768, 220)
    Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
    '
    'JTab
    '
    Me.JTab.Controls.Add(Me.UiTabPage1)
    Me.JTab.Controls.Add(Me.UiTabPage2)
    Me.JTab.Controls.Add(Me.UiTabPage3)
    Me.JTab.Controls.Add(Me.UiTabPage4)
    Me.JTab.Controls.Add(Me.UiTabPage5)
    Me.JTab.Size = New System.Drawing.Size(972, 469)
    Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage4, Me.UiTabPage5})
    Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
    Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
    Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
    Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
    Me.JTab.Visible = False
    Me.JTab.Controls.SetChildIndex(Me.UiTabPage5, 0)
    Me.JTab.Controls.SetChildIndex(Me.UiTabPage4, 0)
    Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
    Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
    Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
    Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
    Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
    Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
    '
    'btnCancelar
    '
    Me.btnCancelar.Location = New System.Drawing.Point(896, 442)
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
    Me.btnAceptar.Location = New System.Drawing.Point(820, 442)
    Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
    Me.btnAceptar.StateNormal.Border.Rounding = 4
    Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAceptar.Values.Text = "Aceptar"
    '
    'btnNuevaRela
    '
    Me.btnNuevaRela.Location = New System.Drawing.Point(734, 442)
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
    Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearDiagonal
    '
    'TBtnAceptar
    '
    Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnAceptar.Values.Text = "Aceptar"
    '
    'TBtnEliminar
    '
    Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnEliminar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnEliminar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnEliminar.Values.Text = "Eliminar"
    '
    'TBtnEditar
    '
    Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnEditar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnEditar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnEditar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnEditar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnEditar.Values.Text = "Modificar"
    '
    'TBtnNuevo
    '
    Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnNuevo.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnNuevo.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnNuevo.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnNuevo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnNuevo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnNuevo.Values.Text = "Nuevo"
    '
    'TBtnCerrar
    '
    Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnCerrar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnCerrar.Values.Text = "Cerrar"
    '
    'TBtnImprimirCuadricula
    '
    Me.TBtnImprimirCuadricula.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnImprimirCuadricula.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnImprimirCuadricula.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
    '
    'TBtnImprimir
    '
    Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnImprimir.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnImprimir.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnImprimir.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnImprimir.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
    Me.TBtnImprimir.Values.Text = "Imprimir"
    '
    'TBtnGuardar
    '
    Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnGuardar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnGuardar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnGuardar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
    Me.TBtnGuardar.Values.Text = "Guardar"
    '
    'TBtnAvisos
    '
    Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnAvisos.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnAvisos.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnAvisos.StateCommon.Back.Image = CType(resources.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
    Me.TBtnAvisos.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnAvisos.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
    Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnAvisos.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnAvisos.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnAvisos.StateNormal.Back.Image = CType(resources.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
    Me.TBtnAvisos.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnAvisos.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
    Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
    Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
    Me.TBtnAvisos.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
    Me.TBtnAvisos.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
    Me.TBtnAvisos.StatePressed.Back.Image = CType(resources.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
    Me.TBtnAvisos.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
    Me.TBtnAvisos.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
    Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    Me.TBtnAvisos.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
    Me.TBtnAvisos.Values.Text = "Avisos"
    '
    'TDBGridBTN
    '
    Me.TDBGridBTN.FetchRowStyles = False
    Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
    Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
    Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
    Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75
    Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
    Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
    Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
    Me.TDBGridBTN.Size = New System.Drawing.Size(200, 220)
    Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
    '
    'UiTabPage1
    '
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_9)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_5)
    Me.UiTabPage1.Controls.Add(Me.alcompracab_1)
    Me.UiTabPage1.Controls.Add(Me.facompra_1)
    Me.UiTabPage1.Controls.Add(Me.BtnBuscarFaCompra_Inm)
    Me.UiTabPage1.Controls.Add(Me.BtnBuscarAlCompra)
    Me.UiTabPage1.Controls.Add(Me.BtnBuscarProveedor)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_10)
    Me.UiTabPage1.Controls.Add(Me.LabelEx26)
    Me.UiTabPage1.Controls.Add(Me.LabelEx73)
    Me.UiTabPage1.Controls.Add(Me.proveedor_1)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_2)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_3)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_1)
    Me.UiTabPage1.Controls.Add(Me.LabelEx6)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_6)
    Me.UiTabPage1.Controls.Add(Me.cmbinmanexo_8)
    Me.UiTabPage1.Controls.Add(Me.chkinmanexo_4)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_7)
    Me.UiTabPage1.Controls.Add(Me.LabelEx4)
    Me.UiTabPage1.Controls.Add(Me.LabelEx3)
    Me.UiTabPage1.Controls.Add(Me.LabelEx2)
    Me.UiTabPage1.Controls.Add(Me.LabelEx1)
    Me.UiTabPage1.Controls.Add(Me.txtinmanexo_0)
    Me.UiTabPage1.Controls.Add(Me.LabelEx90)
    Me.UiTabPage1.Controls.Add(Me.ShapeContainer1)
    Me.UiTabPage1.Key = "inmanexo"
    Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
    Me.UiTabPage1.Name = "UiTabPage1"
    Me.UiTabPage1.Size = New System.Drawing.Size(970, 446)
    Me.UiTabPage1.TabIndex = 6
    Me.UiTabPage1.Tag = "185"
    Me.UiTabPage1.Text = "Anexo"
    '
    'txtinmanexo_9
    '
    Me.txtinmanexo_9.BackColor = System.Drawing.Color.White
    Me.txtinmanexo_9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    Me.txtinmanexo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtinmanexo_9.CbBuscarEntidad = Nothing
    Me.txtinmanexo_9.CbBuscarPosicion = 0
    Me.txtinmanexo_9.CbDecimals = CType(2, Byte)
    Me.txtinmanexo_9.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
    Me.txtinmanexo_9.CbEsRequerido = False
    Me.txtinmanexo_9.CbFormat = CLPTextBox.tbFormats.text_libre
    Me.txtinmanexo_9.CbTipoTexto = CLPTextBox.TipTexto.Todos
    Me.txtinmanexo_9.CbUserValues = Nothing
    Me.txtinmanexo_9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.txtinmanexo_9.ForeColor = System.Drawing.Color.Black
    Me.txtinmanexo_9.ForeColorDisabled = System.Drawing.Color.Red
    Me.txtinmanexo_9.Location = New System.Drawing.Point(71, 133)
    Me.txtinmanexo_9.Multiline = True
    Me.txtinmanexo_9.Name = "txtinmanexo_9"
    Me.txtinmanexo_9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtinmanexo_9.Size = New System.Drawing.Size(666, 117)
    Me.txtinmanexo_9.TabIndex = 1
    Me.txtinmanexo_9.Tag = "9"
    '
    'txtinmanexo_5
    '
    Me.txtinmanexo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    Me.txtinmanexo_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    Me.txtinmanexo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtinmanexo_5.CbBuscarEntidad = "alcompracabproveedor"
    Me.txtinmanexo_5.CbBuscarPosicion = 0
    Me.txtinmanexo_5.CbDecimals = CType(2, Byte)
    Me.txtinmanexo_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
    Me.txtinmanexo_5.CbEsRequerido = False
    Me.txtinmanexo_5.CbFormat = CLPTextBox.tbFormats.text_libre
    Me.txtinmanexo_5.CbTipoTexto = CLPTextBox.TipTexto.Texto
    Me.txtinmanexo_5.CbUserValues = Nothing
    Me.txtinmanexo_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.txtinmanexo_5.ForeColor = System.Drawing.Color.Red
    Me.txtinmanexo_5.ForeColorDisabled = System.Drawing.Color.Red
    Me.txtinmanexo_5.Location = New System.Drawing.Point(404, 166)
    Me.txtinmanexo_5.Name = "txtinmanexo_5"
    Me.txtinmanexo_5.ReadOnly = True
    Me.txtinmanexo_5.Size = New System.Drawing.Size(24, 20)
    Me.txtinmanexo_5.TabIndex = 10176
    Me.txtinmanexo_5.Tag = "5"
    '
    'alcompracab_1
    '
    Me.alcompracab_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    Me.alcompracab_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    Me.alcompracab_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.alcompracab_1.CbBuscarEntidad = "alcompracabproveedor"
    Me.alcompracab_1.CbBuscarPosicion = 1
    Me.alcompracab_1.CbDecimals = CType(2, Byte)
    Me.alcompracab_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
    Me.alcompracab_1.CbEsRequerido = False
    Me.alcompracab_1.CbFormat = CLPTextBox.tbFormats.text_libre
    Me.alcompracab_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
    Me.alcompracab_1.CbUserValues = Nothing
    Me.alcompracab_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.alcompracab_1.ForeColor = System.Drawing.Color.Red
    Me.alcompracab_1.ForeColorDisabled = System.Drawing.Color.Red
    Me.alcompracab_1.Location = New System.Drawing.Point(508, 59)
    Me.alcompracab_1.Name = "alcompracab_1"
    Me.alcompracab_1.ReadOnly = True
    Me.alcompracab_1.Size = New System.Drawing.Size(227, 20)
    Me.alcompracab_1.TabIndex = 10175
    Me.alcompracab_1.Tag = "14"
    '
    'facompra_1
    '
    Me.facompra_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    Me.facompra_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
    Me.facompra_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.facompra_1.CbBuscarEntidad = "facompraprov"
    Me.facompra_1.CbBuscarPosicion = 1
    Me.facompra_1.CbDecimals = CType(2, Byte)
    Me.facompra_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
    Me.facompra_1.CbEsRequerido = False
    Me.facompra_1.CbFormat = CLPTextBox.tbFormats.text_libre
    Me.facompra_1.CbTipoTexto = CLPTextBox.TipTexto.Texto
    Me.facompra_1.CbUserValues = Nothing
    Me.facompra_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
    Me.facompra_1.ForeColor = System.Drawing.Color.Red
    Me.facompra_1.ForeColorDisabled = System.Drawing.Color.Red
    Me.facompra_1.Location = New System.Drawing.Point(508, 23)
    Me.facompra_1.Name = "facompra_1"
    Me.facompra_1.ReadOnly = True
    Me.facompra_1.Size = New System.Drawing.Size(227, 20)
    Me.facompra_1.TabIndex = 10173
    Me.facompra_1.Tag = "13"
    '
    'BtnBuscarFaCompra_Inm
    '
    Me.BtnBuscarFaCompra_Inm.Location = New System.Drawing.Point(478, 22)
    Me.BtnBuscarFaCompra_Inm.Name = "BtnBuscarFaCompra_Inm"
    InitializeComponentPart2()
    InitializeComponentPart3()
    InitializeComponentPart4()
    InitializeComponentPart5()
  End Sub

End Class

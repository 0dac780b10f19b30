Partial Class Tarifa_F_General
    Inherits PREFormFicha.FormFicha

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tarifa_F_General))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarProveedor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarPry = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TbtnAllMaterial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMSMaterial = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMIALLMAT = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMISELMAT = New System.Windows.Forms.ToolStripMenuItem
        Me.TbtnAllClientes = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMSClientes = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMIALL = New System.Windows.Forms.ToolStripMenuItem
        Me.TSMISELECCION = New System.Windows.Forms.ToolStripMenuItem
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.txttarlineas_15 = New CLPTextBox.TextBoxEx
        Me.lbldescsigno = New CLPLabel.LabelEx
        Me.lbldesc = New CLPLabel.LabelEx
        Me.txttarlineas_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.txttarlineas_14 = New CLPDateTimePicker.DateTimePickerEx
        Me.txttarlineas_13 = New CLPTextBox.TextBoxEx
        Me.txttarlineas_12 = New CLPTextBox.TextBoxEx
        Me.txttarlineas_11 = New CLPTextBox.TextBoxEx
        Me.GbCajasPrecios = New System.Windows.Forms.GroupBox
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.LabelEx55 = New CLPLabel.LabelEx
        Me.txtTotalVenta = New CLPTextBox.TextBoxEx
        Me.txtPrecioVenta = New CLPTextBox.TextBoxEx
        Me.txtTotalGenerico = New CLPTextBox.TextBoxEx
        Me.txtTotalProveedor = New CLPTextBox.TextBoxEx
        Me.txtPrecioGenerico = New CLPTextBox.TextBoxEx
        Me.txtPrecioProveedor = New CLPTextBox.TextBoxEx
        Me.RbtnVenta = New System.Windows.Forms.RadioButton
        Me.RbtnProveedor = New System.Windows.Forms.RadioButton
        Me.tIncProveedor = New CLPTextBox.TextBoxEx
        Me.tIncVenta = New CLPTextBox.TextBoxEx
        Me.RbtnGenerico = New System.Windows.Forms.RadioButton
        Me.tIncGenerico = New CLPTextBox.TextBoxEx
        Me.proveedor_1 = New CLPTextBox.TextBoxEx
        Me.txttarlineas_10 = New CLPTextBox.TextBoxEx
        Me.txttarlineas_6 = New CLPTextBox.TextBoxEx
        Me.lblProveedor = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.txttarlineas_4 = New CLPTextBox.TextBoxEx
        Me.RadioButConceptosFacturables = New System.Windows.Forms.RadioButton
        Me.RadioButMaterial = New System.Windows.Forms.RadioButton
        Me.txttarlineas_5 = New CLPTextBox.TextBoxEx
        Me.txttarlineas_2 = New CLPTextBox.TextBoxEx
        Me.txttarlineas_1 = New CLPTextBox.TextBoxEx
        Me.txttarlineas_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.txttarclientes_4 = New CLPTextBox.TextBoxEx
        Me.txttarclientes_3 = New CLPTextBox.TextBoxEx
        Me.txttarclientes_1 = New CLPTextBox.TextBoxEx
        Me.txttarclientes_2 = New CLPTextBox.TextBoxEx
        Me.txttarclientes_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_3 = New CLPComboBox.ComboBoxEx
        Me.text_4 = New CLPComboBox.ComboBoxEx
        Me.text_5 = New CLPComboBox.ComboBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.text_7 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.text_2 = New CLPCheckBox.CheckBoxEx
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.Pry_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.txttarprygestion_1 = New CLPTextBox.TextBoxEx
        Me.txttarprygestion_0 = New CLPTextBox.TextBoxEx
        Me.Pry_2 = New CLPTextBox.TextBoxEx
        Me.txttarprygestion_2 = New CLPTextBox.TextBoxEx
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
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbtnAllMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSMaterial.SuspendLayout()
        CType(Me.TbtnAllClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSClientes.SuspendLayout()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.GbCajasPrecios.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx13)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.SplitContainer2.SplitterDistance = 160
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 573)
        Me.SplitContainer3.SplitterDistance = 199
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 199)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources1.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources1.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(768, 199)
        Me.TDBGrid1.PropBag = resources1.GetString("TDBGrid1.PropBag")
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.Size = New System.Drawing.Size(972, 370)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Upward
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(892, 340)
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
        Me.btnAceptar.Location = New System.Drawing.Point(820, 340)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(734, 340)
        Me.btnNuevaRela.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNuevaRela.StateNormal.Border.Rounding = 4
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TbtnAllClientes)
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.TbtnAllMaterial)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TbtnAllMaterial, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnAceptar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnCerrar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnNuevo, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEditar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEliminar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimirCuadricula, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimir, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnGuardar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnAvisos, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TbtnAllClientes, 0)
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources1.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources1.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources1.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources1.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources1.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources1.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources1.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources1.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources1.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnEditar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEditar.Values.Text = "Modificar"
        '
        'TBtnNuevo
        '
        Me.TBtnNuevo.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources1.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources1.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources1.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnNuevo.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnNuevo.Values.Text = "Nuevo"
        '
        'TBtnCerrar
        '
        Me.TBtnCerrar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources1.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources1.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources1.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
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
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources1.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources1.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources1.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.StateTracking.Back.Image = CType(resources1.GetObject("TBtnImprimirCuadricula.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources1.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources1.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources1.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources1.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources1.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources1.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources1.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources1.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnAvisos
        '
        Me.TBtnAvisos.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateCommon.Back.Image = CType(resources1.GetObject("TBtnAvisos.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAvisos.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StateNormal.Back.Image = CType(resources1.GetObject("TBtnAvisos.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnAvisos.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAvisos.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAvisos.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAvisos.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAvisos.StatePressed.Back.Image = CType(resources1.GetObject("TBtnAvisos.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAvisos.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAvisos.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TBtnAvisos.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAvisos.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAvisos.Values.Text = "Avisos"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.FetchRowStyles = False
        Me.TDBGridBTN.Images.Add(CType(resources1.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources1.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 199)
        Me.TDBGridBTN.PropBag = resources1.GetString("TDBGridBTN.PropBag")
        '
        'BtnBusquedaEspecial
        '
        Me.BtnBusquedaEspecial.Location = New System.Drawing.Point(109, 22)
        Me.BtnBusquedaEspecial.Name = "BtnBusquedaEspecial"
        Me.BtnBusquedaEspecial.Size = New System.Drawing.Size(26, 21)
        Me.BtnBusquedaEspecial.StateDisabled.Back.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBusquedaEspecial.StateNormal.Back.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBusquedaEspecial.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBusquedaEspecial.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBusquedaEspecial.StateNormal.Border.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.LongText.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateNormal.Content.ShortText.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBusquedaEspecial.StatePressed.Content.LongText.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StatePressed.Content.ShortText.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBusquedaEspecial.StateTracking.Content.LongText.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.StateTracking.Content.ShortText.Image = CType(resources1.GetObject("BtnBusquedaEspecial.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBusquedaEspecial.TabIndex = 10165
        Me.BtnBusquedaEspecial.Tag = "material"
        Me.ToolTip1.SetToolTip(Me.BtnBusquedaEspecial, "Buscar Material")
        Me.BtnBusquedaEspecial.Values.Text = ""
        '
        'BtnBuscarCliente
        '
        Me.BtnBuscarCliente.Location = New System.Drawing.Point(88, 28)
        Me.BtnBuscarCliente.Name = "BtnBuscarCliente"
        Me.BtnBuscarCliente.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarCliente.StateDisabled.Back.Image = CType(resources1.GetObject("BtnBuscarCliente.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarCliente.StateNormal.Back.Image = CType(resources1.GetObject("BtnBuscarCliente.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarCliente.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarCliente.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarCliente.StateNormal.Border.Image = CType(resources1.GetObject("BtnBuscarCliente.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarCliente.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateNormal.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarCliente.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.Image = CType(resources1.GetObject("BtnBuscarCliente.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarCliente.StatePressed.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarCliente.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StatePressed.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarCliente.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.Image = CType(resources1.GetObject("BtnBuscarCliente.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarCliente.StateTracking.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarCliente.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.StateTracking.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarCliente.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarCliente.TabIndex = 10167
        Me.BtnBuscarCliente.Tag = "Cliente"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarCliente, "Buscar Cliente")
        Me.BtnBuscarCliente.Values.Text = ""
        '
        'BtnBuscarProveedor
        '
        Me.BtnBuscarProveedor.Location = New System.Drawing.Point(396, 137)
        Me.BtnBuscarProveedor.Name = "BtnBuscarProveedor"
        Me.BtnBuscarProveedor.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarProveedor.StateDisabled.Back.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarProveedor.StateNormal.Back.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarProveedor.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarProveedor.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarProveedor.StateNormal.Border.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateNormal.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.Image = CType(resources1.GetObject("BtnBuscarProveedor.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarProveedor.StatePressed.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarProveedor.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StatePressed.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarProveedor.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarProveedor.StateTracking.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.StateTracking.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarProveedor.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarProveedor.TabIndex = 10165
        Me.BtnBuscarProveedor.Tag = "Proveedor"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarProveedor, "Buscar Proveedor")
        Me.BtnBuscarProveedor.Values.Text = ""
        Me.BtnBuscarProveedor.Visible = False
        '
        'BtnBuscarPry
        '
        Me.BtnBuscarPry.Location = New System.Drawing.Point(23, 28)
        Me.BtnBuscarPry.Name = "BtnBuscarPry"
        Me.BtnBuscarPry.Size = New System.Drawing.Size(26, 21)
        Me.BtnBuscarPry.StateDisabled.Back.Image = CType(resources1.GetObject("BtnBuscarPry.StateDisabled.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateDisabled.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarPry.StateNormal.Back.Image = CType(resources1.GetObject("BtnBuscarPry.StateNormal.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
        Me.BtnBuscarPry.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarPry.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnBuscarPry.StateNormal.Border.Image = CType(resources1.GetObject("BtnBuscarPry.StateNormal.Border.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateNormal.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarPry.StateNormal.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateNormal.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarPry.StateNormal.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StatePressed.Back.Image = CType(resources1.GetObject("BtnBuscarPry.StatePressed.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarPry.StatePressed.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarPry.StatePressed.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StatePressed.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarPry.StatePressed.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateTracking.Back.Image = CType(resources1.GetObject("BtnBuscarPry.StateTracking.Back.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopRight
        Me.BtnBuscarPry.StateTracking.Content.LongText.Image = CType(resources1.GetObject("BtnBuscarPry.StateTracking.Content.LongText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.StateTracking.Content.ShortText.Image = CType(resources1.GetObject("BtnBuscarPry.StateTracking.Content.ShortText.Image"), System.Drawing.Image)
        Me.BtnBuscarPry.TabIndex = 10326
        Me.BtnBuscarPry.Tag = "prygestion"
        Me.ToolTip1.SetToolTip(Me.BtnBuscarPry, "Buscar Obra / Proyecto")
        Me.BtnBuscarPry.Values.Text = ""
        '
        'TbtnAllMaterial
        '
        Me.TbtnAllMaterial.ContextMenuStrip = Me.CMSMaterial
        Me.TbtnAllMaterial.Location = New System.Drawing.Point(647, 2)
        Me.TbtnAllMaterial.Name = "TbtnAllMaterial"
        Me.TbtnAllMaterial.OverrideDefault.Back.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAllMaterial.OverrideFocus.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TbtnAllMaterial.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.TbtnAllMaterial.OverrideFocus.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAllMaterial.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAllMaterial.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TbtnAllMaterial.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TbtnAllMaterial.Size = New System.Drawing.Size(114, 21)
        Me.TbtnAllMaterial.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAllMaterial.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TbtnAllMaterial.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAllMaterial.StateCommon.Back.Image = CType(resources1.GetObject("TbtnAllMaterial.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TbtnAllMaterial.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TbtnAllMaterial.StateCommon.Border.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAllMaterial.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.TbtnAllMaterial.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAllMaterial.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TbtnAllMaterial.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.RoyalBlue
        Me.TbtnAllMaterial.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TbtnAllMaterial.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TbtnAllMaterial.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TbtnAllMaterial.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.TbtnAllMaterial.StateTracking.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAllMaterial.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAllMaterial.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TbtnAllMaterial.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbtnAllMaterial.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TbtnAllMaterial, "Agrega a la tarifa todos los materiales activos de venta")
        Me.TbtnAllMaterial.Values.Text = "Añadir materiales"
        '
        'CMSMaterial
        '
        Me.CMSMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSMaterial.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMIALLMAT, Me.TSMISELMAT})
        Me.CMSMaterial.Name = "CMSMaterial"
        Me.CMSMaterial.Size = New System.Drawing.Size(225, 70)
        '
        'TSMIALLMAT
        '
        Me.TSMIALLMAT.Name = "TSMIALLMAT"
        Me.TSMIALLMAT.Size = New System.Drawing.Size(224, 22)
        Me.TSMIALLMAT.Text = "Añadir todos los materiales"
        '
        'TSMISELMAT
        '
        Me.TSMISELMAT.Name = "TSMISELMAT"
        Me.TSMISELMAT.Size = New System.Drawing.Size(224, 22)
        Me.TSMISELMAT.Text = "Seleccionar materiales a añadir"
        '
        'TbtnAllClientes
        '
        Me.TbtnAllClientes.ContextMenuStrip = Me.CMSClientes
        Me.TbtnAllClientes.Location = New System.Drawing.Point(766, 2)
        Me.TbtnAllClientes.Name = "TbtnAllClientes"
        Me.TbtnAllClientes.OverrideDefault.Back.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAllClientes.OverrideFocus.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TbtnAllClientes.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.TbtnAllClientes.OverrideFocus.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAllClientes.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAllClientes.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TbtnAllClientes.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TbtnAllClientes.Size = New System.Drawing.Size(100, 21)
        Me.TbtnAllClientes.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAllClientes.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TbtnAllClientes.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAllClientes.StateCommon.Back.Image = CType(resources1.GetObject("TbtnAllClientes.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TbtnAllClientes.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopMiddle
        Me.TbtnAllClientes.StateCommon.Border.Color1 = System.Drawing.Color.Transparent
        Me.TbtnAllClientes.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.TbtnAllClientes.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAllClientes.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Blue
        Me.TbtnAllClientes.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.RoyalBlue
        Me.TbtnAllClientes.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TbtnAllClientes.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TbtnAllClientes.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TbtnAllClientes.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.TbtnAllClientes.StateTracking.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TbtnAllClientes.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.TbtnAllClientes.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.TbtnAllClientes.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbtnAllClientes.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TbtnAllClientes, "Agrega a la tarifa todos los clientes activos")
        Me.TbtnAllClientes.Values.Text = "Añadir clientes"
        '
        'CMSClientes
        '
        Me.CMSClientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CMSClientes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMIALL, Me.TSMISELECCION})
        Me.CMSClientes.Name = "CMSClientes"
        Me.CMSClientes.Size = New System.Drawing.Size(214, 48)
        '
        'TSMIALL
        '
        Me.TSMIALL.Name = "TSMIALL"
        Me.TSMIALL.Size = New System.Drawing.Size(213, 22)
        Me.TSMIALL.Text = "Añadir todos los clientes"
        '
        'TSMISELECCION
        '
        Me.TSMISELECCION.Name = "TSMISELECCION"
        Me.TSMISELECCION.Size = New System.Drawing.Size(213, 22)
        Me.TSMISELECCION.Text = "Seleccionar clientes a añadir"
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
        Me.NuevoMenuItem.Name = "NuevoMenuItem"
        Me.NuevoMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.NuevoMenuItem.Text = "Configurar Lista"
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_15)
        Me.UiTabPage1.Controls.Add(Me.lbldescsigno)
        Me.UiTabPage1.Controls.Add(Me.lbldesc)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_3)
        Me.UiTabPage1.Controls.Add(Me.LabelEx12)
        Me.UiTabPage1.Controls.Add(Me.LabelEx2)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_14)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_13)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_12)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_11)
        Me.UiTabPage1.Controls.Add(Me.GbCajasPrecios)
        Me.UiTabPage1.Controls.Add(Me.proveedor_1)
        Me.UiTabPage1.Controls.Add(Me.BtnBuscarProveedor)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_10)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_6)
        Me.UiTabPage1.Controls.Add(Me.lblProveedor)
        Me.UiTabPage1.Controls.Add(Me.LabelEx11)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_4)
        Me.UiTabPage1.Controls.Add(Me.RadioButConceptosFacturables)
        Me.UiTabPage1.Controls.Add(Me.RadioButMaterial)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_5)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_2)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_1)
        Me.UiTabPage1.Controls.Add(Me.txttarlineas_0)
        Me.UiTabPage1.Controls.Add(Me.BtnBusquedaEspecial)
        Me.UiTabPage1.Controls.Add(Me.LabelEx10)
        Me.UiTabPage1.Controls.Add(Me.LabelEx8)
        Me.UiTabPage1.Controls.Add(Me.LabelEx9)
        Me.UiTabPage1.Controls.Add(Me.ShapeContainer2)
        Me.UiTabPage1.Key = "tarlineas"
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(970, 347)
        Me.UiTabPage1.TabIndex = 6
        Me.UiTabPage1.Tag = "200"
        Me.UiTabPage1.Text = "Líneas"
        '
        'txttarlineas_15
        '
        Me.txttarlineas_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_15.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_15.CbBuscarEntidad = "RLMatPro"
        Me.txttarlineas_15.CbBuscarPosicion = 4
        Me.txttarlineas_15.CbDecimals = CType(2, Byte)
        Me.txttarlineas_15.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_15.CbEsRequerido = False
        Me.txttarlineas_15.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txttarlineas_15.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_15.CbUserValues = Nothing
        Me.txttarlineas_15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_15.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_15.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_15.Location = New System.Drawing.Point(744, 138)
        Me.txttarlineas_15.Name = "txttarlineas_15"
        Me.txttarlineas_15.ReadOnly = True
        Me.txttarlineas_15.Size = New System.Drawing.Size(59, 20)
        Me.txttarlineas_15.TabIndex = 10318
        Me.txttarlineas_15.Tag = "15"
        Me.txttarlineas_15.Text = "0"
        Me.txttarlineas_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txttarlineas_15.Visible = False
        '
        'lbldescsigno
        '
        Me.lbldescsigno.AutoSize = True
        Me.lbldescsigno.BackColor = System.Drawing.Color.Transparent
        Me.lbldescsigno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldescsigno.Location = New System.Drawing.Point(769, 141)
        Me.lbldescsigno.Name = "lbldescsigno"
        Me.lbldescsigno.Size = New System.Drawing.Size(53, 13)
        Me.lbldescsigno.TabIndex = 10320
        Me.lbldescsigno.Text = "Desc. %"
        Me.lbldescsigno.Visible = False
        '
        'lbldesc
        '
        Me.lbldesc.AutoSize = True
        Me.lbldesc.BackColor = System.Drawing.Color.Transparent
        Me.lbldesc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbldesc.Location = New System.Drawing.Point(738, 121)
        Me.lbldesc.Name = "lbldesc"
        Me.lbldesc.Size = New System.Drawing.Size(80, 13)
        Me.lbldesc.TabIndex = 10319
        Me.lbldesc.Text = "Dto. Material"
        Me.lbldesc.Visible = False
        '
        'txttarlineas_3
        '
        Me.txttarlineas_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_3.CbBuscarEntidad = ""
        Me.txttarlineas_3.CbBuscarPosicion = 0
        Me.txttarlineas_3.CbDecimals = CType(2, Byte)
        Me.txttarlineas_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_3.CbEsRequerido = False
        Me.txttarlineas_3.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_3.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_3.CbUserValues = Nothing
        Me.txttarlineas_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_3.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_3.Location = New System.Drawing.Point(138, 23)
        Me.txttarlineas_3.Multiline = True
        Me.txttarlineas_3.Name = "txttarlineas_3"
        Me.txttarlineas_3.ReadOnly = True
        Me.txttarlineas_3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txttarlineas_3.Size = New System.Drawing.Size(367, 68)
        Me.txttarlineas_3.TabIndex = 10168
        Me.txttarlineas_3.Tag = "3"
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx12.Location = New System.Drawing.Point(14, 7)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(40, 13)
        Me.LabelEx12.TabIndex = 10312
        Me.LabelEx12.Text = "Fecha"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx2.Location = New System.Drawing.Point(188, 98)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx2.TabIndex = 10311
        Me.LabelEx2.Text = "Incremento %"
        '
        'txttarlineas_14
        '
        Me.txttarlineas_14.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_14.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_14.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txttarlineas_14.Location = New System.Drawing.Point(10, 23)
        Me.txttarlineas_14.Name = "txttarlineas_14"
        Me.txttarlineas_14.Size = New System.Drawing.Size(96, 20)
        Me.txttarlineas_14.TabIndex = 10310
        Me.txttarlineas_14.Tag = "14"
        '
        'txttarlineas_13
        '
        Me.txttarlineas_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_13.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_13.CbBuscarEntidad = ""
        Me.txttarlineas_13.CbBuscarPosicion = 0
        Me.txttarlineas_13.CbDecimals = CType(2, Byte)
        Me.txttarlineas_13.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_13.CbEsRequerido = False
        Me.txttarlineas_13.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_13.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_13.CbUserValues = Nothing
        Me.txttarlineas_13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_13.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_13.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_13.Location = New System.Drawing.Point(313, 60)
        Me.txttarlineas_13.Name = "txttarlineas_13"
        Me.txttarlineas_13.ReadOnly = True
        Me.txttarlineas_13.Size = New System.Drawing.Size(125, 20)
        Me.txttarlineas_13.TabIndex = 10309
        Me.txttarlineas_13.Tag = "13"
        Me.txttarlineas_13.Visible = False
        '
        'txttarlineas_12
        '
        Me.txttarlineas_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_12.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_12.CbBuscarEntidad = ""
        Me.txttarlineas_12.CbBuscarPosicion = 0
        Me.txttarlineas_12.CbDecimals = CType(2, Byte)
        Me.txttarlineas_12.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_12.CbEsRequerido = False
        Me.txttarlineas_12.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_12.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_12.CbUserValues = Nothing
        Me.txttarlineas_12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_12.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_12.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_12.Location = New System.Drawing.Point(319, 34)
        Me.txttarlineas_12.Name = "txttarlineas_12"
        Me.txttarlineas_12.ReadOnly = True
        Me.txttarlineas_12.Size = New System.Drawing.Size(125, 20)
        Me.txttarlineas_12.TabIndex = 10308
        Me.txttarlineas_12.Tag = "12"
        Me.txttarlineas_12.Visible = False
        '
        'txttarlineas_11
        '
        Me.txttarlineas_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_11.CbBuscarEntidad = ""
        Me.txttarlineas_11.CbBuscarPosicion = 0
        Me.txttarlineas_11.CbDecimals = CType(2, Byte)
        Me.txttarlineas_11.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_11.CbEsRequerido = False
        Me.txttarlineas_11.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_11.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_11.CbUserValues = Nothing
        Me.txttarlineas_11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_11.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_11.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_11.Location = New System.Drawing.Point(319, 36)
        Me.txttarlineas_11.Name = "txttarlineas_11"
        Me.txttarlineas_11.ReadOnly = True
        Me.txttarlineas_11.Size = New System.Drawing.Size(125, 20)
        Me.txttarlineas_11.TabIndex = 10307
        Me.txttarlineas_11.Tag = "11"
        Me.txttarlineas_11.Text = "RBTNGENERICO"
        Me.txttarlineas_11.Visible = False
        '
        'GbCajasPrecios
        '
        Me.GbCajasPrecios.BackColor = System.Drawing.Color.Transparent
        Me.GbCajasPrecios.Controls.Add(Me.LabelEx15)
        Me.GbCajasPrecios.Controls.Add(Me.LabelEx16)
        Me.GbCajasPrecios.Controls.Add(Me.LabelEx55)
        Me.GbCajasPrecios.Controls.Add(Me.txtTotalVenta)
        Me.GbCajasPrecios.Controls.Add(Me.txtPrecioVenta)
        Me.GbCajasPrecios.Controls.Add(Me.txtTotalGenerico)
        Me.GbCajasPrecios.Controls.Add(Me.txtTotalProveedor)
        Me.GbCajasPrecios.Controls.Add(Me.txtPrecioGenerico)
        Me.GbCajasPrecios.Controls.Add(Me.txtPrecioProveedor)
        Me.GbCajasPrecios.Controls.Add(Me.RbtnVenta)
        Me.GbCajasPrecios.Controls.Add(Me.RbtnProveedor)
        Me.GbCajasPrecios.Controls.Add(Me.tIncProveedor)
        Me.GbCajasPrecios.Controls.Add(Me.tIncVenta)
        Me.GbCajasPrecios.Controls.Add(Me.RbtnGenerico)
        Me.GbCajasPrecios.Controls.Add(Me.tIncGenerico)
        Me.GbCajasPrecios.Location = New System.Drawing.Point(10, 98)
        Me.GbCajasPrecios.Name = "GbCajasPrecios"
        Me.GbCajasPrecios.Size = New System.Drawing.Size(382, 87)
        Me.GbCajasPrecios.TabIndex = 10306
        Me.GbCajasPrecios.TabStop = False
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx15.Location = New System.Drawing.Point(110, -1)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx15.TabIndex = 10311
        Me.LabelEx15.Text = "Precio"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx16.Location = New System.Drawing.Point(21, -1)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(31, 13)
        Me.LabelEx16.TabIndex = 10311
        Me.LabelEx16.Text = "Tipo"
        '
        'LabelEx55
        '
        Me.LabelEx55.AutoSize = True
        Me.LabelEx55.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx55.Location = New System.Drawing.Point(292, -1)
        Me.LabelEx55.Name = "LabelEx55"
        Me.LabelEx55.Size = New System.Drawing.Size(36, 13)
        Me.LabelEx55.TabIndex = 10321
        Me.LabelEx55.Text = "Total"
        '
        'txtTotalVenta
        '
        Me.txtTotalVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalVenta.CbBuscarEntidad = "Proveedor"
        Me.txtTotalVenta.CbBuscarPosicion = 2
        Me.txtTotalVenta.CbDecimals = CType(2, Byte)
        Me.txtTotalVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalVenta.CbEsRequerido = False
        Me.txtTotalVenta.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txtTotalVenta.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txtTotalVenta.CbUserValues = Nothing
        Me.txtTotalVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalVenta.ForeColor = System.Drawing.Color.Red
        Me.txtTotalVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalVenta.Location = New System.Drawing.Point(289, 61)
        Me.txtTotalVenta.Name = "txtTotalVenta"
        Me.txtTotalVenta.ReadOnly = True
        Me.txtTotalVenta.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalVenta.TabIndex = 10311
        Me.txtTotalVenta.Tag = "3"
        Me.txtTotalVenta.Text = "0"
        Me.txtTotalVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalVenta.Visible = False
        '
        'txtPrecioVenta
        '
        Me.txtPrecioVenta.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioVenta.CbBuscarEntidad = "Proveedor"
        Me.txtPrecioVenta.CbBuscarPosicion = 2
        Me.txtPrecioVenta.CbDecimals = CType(2, Byte)
        Me.txtPrecioVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioVenta.CbEsRequerido = False
        Me.txtPrecioVenta.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txtPrecioVenta.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txtPrecioVenta.CbUserValues = Nothing
        Me.txtPrecioVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioVenta.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioVenta.Location = New System.Drawing.Point(107, 61)
        Me.txtPrecioVenta.Name = "txtPrecioVenta"
        Me.txtPrecioVenta.ReadOnly = True
        Me.txtPrecioVenta.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioVenta.TabIndex = 10311
        Me.txtPrecioVenta.Tag = "3"
        Me.txtPrecioVenta.Text = "0"
        Me.txtPrecioVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioVenta.Visible = False
        '
        'txtTotalGenerico
        '
        Me.txtTotalGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalGenerico.CbBuscarEntidad = "Proveedor"
        Me.txtTotalGenerico.CbBuscarPosicion = 2
        Me.txtTotalGenerico.CbDecimals = CType(2, Byte)
        Me.txtTotalGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalGenerico.CbEsRequerido = False
        Me.txtTotalGenerico.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txtTotalGenerico.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txtTotalGenerico.CbUserValues = Nothing
        Me.txtTotalGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtTotalGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalGenerico.Location = New System.Drawing.Point(289, 15)
        Me.txtTotalGenerico.Name = "txtTotalGenerico"
        Me.txtTotalGenerico.ReadOnly = True
        Me.txtTotalGenerico.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalGenerico.TabIndex = 10309
        Me.txtTotalGenerico.Tag = "1"
        Me.txtTotalGenerico.Text = "0"
        Me.txtTotalGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalProveedor
        '
        Me.txtTotalProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtTotalProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalProveedor.CbBuscarEntidad = "RLMatPro"
        Me.txtTotalProveedor.CbBuscarPosicion = 4
        Me.txtTotalProveedor.CbDecimals = CType(2, Byte)
        Me.txtTotalProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtTotalProveedor.CbEsRequerido = False
        Me.txtTotalProveedor.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txtTotalProveedor.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txtTotalProveedor.CbUserValues = Nothing
        Me.txtTotalProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtTotalProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtTotalProveedor.Location = New System.Drawing.Point(289, 38)
        Me.txtTotalProveedor.Name = "txtTotalProveedor"
        Me.txtTotalProveedor.ReadOnly = True
        Me.txtTotalProveedor.Size = New System.Drawing.Size(59, 20)
        Me.txtTotalProveedor.TabIndex = 10310
        Me.txtTotalProveedor.Tag = "2"
        Me.txtTotalProveedor.Text = "0"
        Me.txtTotalProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalProveedor.Visible = False
        '
        'txtPrecioGenerico
        '
        Me.txtPrecioGenerico.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioGenerico.CbBuscarEntidad = "Proveedor"
        Me.txtPrecioGenerico.CbBuscarPosicion = 2
        Me.txtPrecioGenerico.CbDecimals = CType(2, Byte)
        Me.txtPrecioGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioGenerico.CbEsRequerido = False
        Me.txtPrecioGenerico.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txtPrecioGenerico.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txtPrecioGenerico.CbUserValues = Nothing
        Me.txtPrecioGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioGenerico.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioGenerico.Location = New System.Drawing.Point(107, 15)
        Me.txtPrecioGenerico.Name = "txtPrecioGenerico"
        Me.txtPrecioGenerico.ReadOnly = True
        Me.txtPrecioGenerico.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioGenerico.TabIndex = 10309
        Me.txtPrecioGenerico.Tag = "1"
        Me.txtPrecioGenerico.Text = "0"
        Me.txtPrecioGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecioProveedor
        '
        Me.txtPrecioProveedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txtPrecioProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrecioProveedor.CbBuscarEntidad = "RLMatPro"
        Me.txtPrecioProveedor.CbBuscarPosicion = 4
        Me.txtPrecioProveedor.CbDecimals = CType(2, Byte)
        Me.txtPrecioProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txtPrecioProveedor.CbEsRequerido = False
        Me.txtPrecioProveedor.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txtPrecioProveedor.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txtPrecioProveedor.CbUserValues = Nothing
        Me.txtPrecioProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioProveedor.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.txtPrecioProveedor.Location = New System.Drawing.Point(107, 38)
        Me.txtPrecioProveedor.Name = "txtPrecioProveedor"
        Me.txtPrecioProveedor.ReadOnly = True
        Me.txtPrecioProveedor.Size = New System.Drawing.Size(59, 20)
        Me.txtPrecioProveedor.TabIndex = 10310
        Me.txtPrecioProveedor.Tag = "2"
        Me.txtPrecioProveedor.Text = "0"
        Me.txtPrecioProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrecioProveedor.Visible = False
        '
        'RbtnVenta
        '
        Me.RbtnVenta.AutoSize = True
        Me.RbtnVenta.Enabled = False
        Me.RbtnVenta.Location = New System.Drawing.Point(21, 64)
        Me.RbtnVenta.Name = "RbtnVenta"
        Me.RbtnVenta.Size = New System.Drawing.Size(53, 17)
        Me.RbtnVenta.TabIndex = 10305
        Me.RbtnVenta.TabStop = True
        Me.RbtnVenta.Tag = "3"
        Me.RbtnVenta.Text = "Venta"
        Me.RbtnVenta.UseVisualStyleBackColor = True
        '
        'RbtnProveedor
        '
        Me.RbtnProveedor.AutoSize = True
        Me.RbtnProveedor.Enabled = False
        Me.RbtnProveedor.Location = New System.Drawing.Point(21, 41)
        Me.RbtnProveedor.Name = "RbtnProveedor"
        Me.RbtnProveedor.Size = New System.Drawing.Size(75, 17)
        Me.RbtnProveedor.TabIndex = 10304
        Me.RbtnProveedor.TabStop = True
        Me.RbtnProveedor.Tag = "2"
        Me.RbtnProveedor.Text = "Proveedor"
        Me.RbtnProveedor.UseVisualStyleBackColor = True
        '
        'tIncProveedor
        '
        Me.tIncProveedor.BackColor = System.Drawing.Color.White
        Me.tIncProveedor.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncProveedor.CbBuscarEntidad = ""
        Me.tIncProveedor.CbBuscarPosicion = 0
        Me.tIncProveedor.CbDecimals = CType(2, Byte)
        Me.tIncProveedor.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncProveedor.CbEsRequerido = False
        Me.tIncProveedor.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.tIncProveedor.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.tIncProveedor.CbUserValues = Nothing
        Me.tIncProveedor.Enabled = False
        Me.tIncProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncProveedor.ForeColor = System.Drawing.Color.Black
        Me.tIncProveedor.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncProveedor.Location = New System.Drawing.Point(190, 38)
        Me.tIncProveedor.Name = "tIncProveedor"
        Me.tIncProveedor.Size = New System.Drawing.Size(64, 20)
        Me.tIncProveedor.TabIndex = 10308
        Me.tIncProveedor.Tag = "2"
        Me.tIncProveedor.Text = "0"
        Me.tIncProveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tIncProveedor.Visible = False
        '
        'tIncVenta
        '
        Me.tIncVenta.BackColor = System.Drawing.Color.White
        Me.tIncVenta.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncVenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncVenta.CbBuscarEntidad = ""
        Me.tIncVenta.CbBuscarPosicion = 0
        Me.tIncVenta.CbDecimals = CType(2, Byte)
        Me.tIncVenta.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncVenta.CbEsRequerido = False
        Me.tIncVenta.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.tIncVenta.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.tIncVenta.CbUserValues = Nothing
        Me.tIncVenta.Enabled = False
        Me.tIncVenta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncVenta.ForeColor = System.Drawing.Color.Black
        Me.tIncVenta.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncVenta.Location = New System.Drawing.Point(190, 61)
        Me.tIncVenta.Name = "tIncVenta"
        Me.tIncVenta.Size = New System.Drawing.Size(64, 20)
        Me.tIncVenta.TabIndex = 10307
        Me.tIncVenta.Tag = "3"
        Me.tIncVenta.Text = "0"
        Me.tIncVenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tIncVenta.Visible = False
        '
        'RbtnGenerico
        '
        Me.RbtnGenerico.AutoSize = True
        Me.RbtnGenerico.Checked = True
        Me.RbtnGenerico.Enabled = False
        Me.RbtnGenerico.Location = New System.Drawing.Point(21, 18)
        Me.RbtnGenerico.Name = "RbtnGenerico"
        Me.RbtnGenerico.Size = New System.Drawing.Size(67, 17)
        Me.RbtnGenerico.TabIndex = 10303
        Me.RbtnGenerico.TabStop = True
        Me.RbtnGenerico.Tag = "1"
        Me.RbtnGenerico.Text = "Generico"
        Me.RbtnGenerico.UseVisualStyleBackColor = True
        '
        'tIncGenerico
        '
        Me.tIncGenerico.BackColor = System.Drawing.Color.White
        Me.tIncGenerico.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.tIncGenerico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tIncGenerico.CbBuscarEntidad = ""
        Me.tIncGenerico.CbBuscarPosicion = 0
        Me.tIncGenerico.CbDecimals = CType(2, Byte)
        Me.tIncGenerico.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.tIncGenerico.CbEsRequerido = False
        Me.tIncGenerico.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.tIncGenerico.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.tIncGenerico.CbUserValues = Nothing
        Me.tIncGenerico.Enabled = False
        Me.tIncGenerico.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tIncGenerico.ForeColor = System.Drawing.Color.Black
        Me.tIncGenerico.ForeColorDisabled = System.Drawing.Color.Red
        Me.tIncGenerico.Location = New System.Drawing.Point(190, 15)
        Me.tIncGenerico.Name = "tIncGenerico"
        Me.tIncGenerico.Size = New System.Drawing.Size(64, 20)
        Me.tIncGenerico.TabIndex = 10306
        Me.tIncGenerico.Tag = "1"
        Me.tIncGenerico.Text = "0"
        Me.tIncGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'proveedor_1
        '
        Me.proveedor_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.proveedor_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proveedor_1.CbBuscarEntidad = "RLMatPro"
        Me.proveedor_1.CbBuscarPosicion = 2
        Me.proveedor_1.CbDecimals = CType(2, Byte)
        Me.proveedor_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.proveedor_1.CbEsRequerido = False
        Me.proveedor_1.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.proveedor_1.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.proveedor_1.CbUserValues = Nothing
        Me.proveedor_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.proveedor_1.ForeColor = System.Drawing.Color.Red
        Me.proveedor_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.proveedor_1.Location = New System.Drawing.Point(425, 138)
        Me.proveedor_1.Name = "proveedor_1"
        Me.proveedor_1.ReadOnly = True
        Me.proveedor_1.Size = New System.Drawing.Size(315, 20)
        Me.proveedor_1.TabIndex = 10299
        Me.proveedor_1.Tag = "17"
        Me.proveedor_1.Visible = False
        '
        'txttarlineas_10
        '
        Me.txttarlineas_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_10.CbBuscarEntidad = "RLMatPro"
        Me.txttarlineas_10.CbBuscarPosicion = 1
        Me.txttarlineas_10.CbDecimals = CType(2, Byte)
        Me.txttarlineas_10.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_10.CbEsRequerido = False
        Me.txttarlineas_10.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_10.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_10.CbUserValues = Nothing
        Me.txttarlineas_10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_10.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_10.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_10.Location = New System.Drawing.Point(487, 138)
        Me.txttarlineas_10.Name = "txttarlineas_10"
        Me.txttarlineas_10.ReadOnly = True
        Me.txttarlineas_10.Size = New System.Drawing.Size(25, 20)
        Me.txttarlineas_10.TabIndex = 10298
        Me.txttarlineas_10.Tag = "10"
        '
        'txttarlineas_6
        '
        Me.txttarlineas_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_6.CbBuscarEntidad = "CntFacturable"
        Me.txttarlineas_6.CbBuscarPosicion = 0
        Me.txttarlineas_6.CbDecimals = CType(2, Byte)
        Me.txttarlineas_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_6.CbEsRequerido = False
        Me.txttarlineas_6.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_6.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_6.CbUserValues = Nothing
        Me.txttarlineas_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_6.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_6.Location = New System.Drawing.Point(338, 45)
        Me.txttarlineas_6.Name = "txttarlineas_6"
        Me.txttarlineas_6.ReadOnly = True
        Me.txttarlineas_6.Size = New System.Drawing.Size(40, 20)
        Me.txttarlineas_6.TabIndex = 10170
        Me.txttarlineas_6.Tag = "6"
        '
        'lblProveedor
        '
        Me.lblProveedor.AutoSize = True
        Me.lblProveedor.BackColor = System.Drawing.Color.Transparent
        Me.lblProveedor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblProveedor.Location = New System.Drawing.Point(422, 122)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(66, 13)
        Me.lblProveedor.TabIndex = 10291
        Me.lblProveedor.Text = "Proveedor"
        Me.lblProveedor.Visible = False
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx11.Location = New System.Drawing.Point(668, 27)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(20, 13)
        Me.LabelEx11.TabIndex = 10291
        Me.LabelEx11.Text = "%"
        '
        'txttarlineas_4
        '
        Me.txttarlineas_4.BackColor = System.Drawing.Color.White
        Me.txttarlineas_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_4.CbBuscarEntidad = Nothing
        Me.txttarlineas_4.CbBuscarPosicion = 0
        Me.txttarlineas_4.CbDecimals = CType(4, Byte)
        Me.txttarlineas_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_4.CbEsRequerido = False
        Me.txttarlineas_4.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txttarlineas_4.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.txttarlineas_4.CbUserValues = Nothing
        Me.txttarlineas_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_4.ForeColor = System.Drawing.Color.Black
        Me.txttarlineas_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_4.Location = New System.Drawing.Point(509, 23)
        Me.txttarlineas_4.MaxLength = 50
        Me.txttarlineas_4.Name = "txttarlineas_4"
        Me.txttarlineas_4.Size = New System.Drawing.Size(87, 20)
        Me.txttarlineas_4.TabIndex = 10290
        Me.txttarlineas_4.Tag = "4"
        Me.txttarlineas_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButConceptosFacturables
        '
        Me.RadioButConceptosFacturables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButConceptosFacturables.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButConceptosFacturables.Location = New System.Drawing.Point(15, 70)
        Me.RadioButConceptosFacturables.Name = "RadioButConceptosFacturables"
        Me.RadioButConceptosFacturables.Size = New System.Drawing.Size(113, 19)
        Me.RadioButConceptosFacturables.TabIndex = 10288
        Me.RadioButConceptosFacturables.Text = "Conceptos Fact."
        Me.RadioButConceptosFacturables.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButConceptosFacturables.UseVisualStyleBackColor = True
        '
        'RadioButMaterial
        '
        Me.RadioButMaterial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.Checked = True
        Me.RadioButMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RadioButMaterial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButMaterial.Location = New System.Drawing.Point(18, 49)
        Me.RadioButMaterial.Name = "RadioButMaterial"
        Me.RadioButMaterial.Size = New System.Drawing.Size(110, 19)
        Me.RadioButMaterial.TabIndex = 10289
        Me.RadioButMaterial.TabStop = True
        Me.RadioButMaterial.Text = "Materiales"
        Me.RadioButMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButMaterial.UseVisualStyleBackColor = True
        '
        'txttarlineas_5
        '
        Me.txttarlineas_5.BackColor = System.Drawing.Color.White
        Me.txttarlineas_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_5.CbBuscarEntidad = Nothing
        Me.txttarlineas_5.CbBuscarPosicion = 0
        Me.txttarlineas_5.CbDecimals = CType(2, Byte)
        Me.txttarlineas_5.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_5.CbEsRequerido = False
        Me.txttarlineas_5.CbFormat = CLPTextBox.tbFormats.dec2enteros
        Me.txttarlineas_5.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.txttarlineas_5.CbUserValues = Nothing
        Me.txttarlineas_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_5.ForeColor = System.Drawing.Color.Black
        Me.txttarlineas_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_5.Location = New System.Drawing.Point(602, 23)
        Me.txttarlineas_5.Name = "txttarlineas_5"
        Me.txttarlineas_5.Size = New System.Drawing.Size(64, 20)
        Me.txttarlineas_5.TabIndex = 0
        Me.txttarlineas_5.Tag = "5"
        '
        'txttarlineas_2
        '
        Me.txttarlineas_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_2.CbBuscarEntidad = "mattar"
        Me.txttarlineas_2.CbBuscarPosicion = 0
        Me.txttarlineas_2.CbDecimals = CType(2, Byte)
        Me.txttarlineas_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_2.CbEsRequerido = False
        Me.txttarlineas_2.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_2.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_2.CbUserValues = Nothing
        Me.txttarlineas_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_2.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_2.Location = New System.Drawing.Point(292, 54)
        Me.txttarlineas_2.Name = "txttarlineas_2"
        Me.txttarlineas_2.ReadOnly = True
        Me.txttarlineas_2.Size = New System.Drawing.Size(40, 20)
        Me.txttarlineas_2.TabIndex = 10167
        Me.txttarlineas_2.Tag = "2"
        '
        'txttarlineas_1
        '
        Me.txttarlineas_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_1.CbBuscarEntidad = Nothing
        Me.txttarlineas_1.CbBuscarPosicion = 0
        Me.txttarlineas_1.CbDecimals = CType(2, Byte)
        Me.txttarlineas_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_1.CbEsRequerido = False
        Me.txttarlineas_1.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_1.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_1.CbUserValues = Nothing
        Me.txttarlineas_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_1.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_1.Location = New System.Drawing.Point(176, 29)
        Me.txttarlineas_1.Name = "txttarlineas_1"
        Me.txttarlineas_1.ReadOnly = True
        Me.txttarlineas_1.Size = New System.Drawing.Size(18, 20)
        Me.txttarlineas_1.TabIndex = 10166
        Me.txttarlineas_1.Tag = "1"
        '
        'txttarlineas_0
        '
        Me.txttarlineas_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarlineas_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarlineas_0.CbBuscarEntidad = Nothing
        Me.txttarlineas_0.CbBuscarPosicion = 0
        Me.txttarlineas_0.CbDecimals = CType(2, Byte)
        Me.txttarlineas_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarlineas_0.CbEsRequerido = False
        Me.txttarlineas_0.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarlineas_0.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarlineas_0.CbUserValues = Nothing
        Me.txttarlineas_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarlineas_0.ForeColor = System.Drawing.Color.Red
        Me.txttarlineas_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarlineas_0.Location = New System.Drawing.Point(152, 29)
        Me.txttarlineas_0.Name = "txttarlineas_0"
        Me.txttarlineas_0.ReadOnly = True
        Me.txttarlineas_0.Size = New System.Drawing.Size(18, 20)
        Me.txttarlineas_0.TabIndex = 10166
        Me.txttarlineas_0.Tag = "0"
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx10.Location = New System.Drawing.Point(599, 8)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx10.TabIndex = 10164
        Me.LabelEx10.Text = "Descuento"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx8.Location = New System.Drawing.Point(506, 8)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(42, 13)
        Me.LabelEx8.TabIndex = 10164
        Me.LabelEx8.Text = "Precio"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx9.Location = New System.Drawing.Point(141, 6)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(75, 13)
        Me.LabelEx9.TabIndex = 10164
        Me.LabelEx9.Text = "Descripción "
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(970, 347)
        Me.ShapeContainer2.TabIndex = 10321
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.FillColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(10, 48)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(124, 42)
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.txttarclientes_4)
        Me.UiTabPage2.Controls.Add(Me.txttarclientes_3)
        Me.UiTabPage2.Controls.Add(Me.txttarclientes_1)
        Me.UiTabPage2.Controls.Add(Me.txttarclientes_2)
        Me.UiTabPage2.Controls.Add(Me.txttarclientes_0)
        Me.UiTabPage2.Controls.Add(Me.BtnBuscarCliente)
        Me.UiTabPage2.Controls.Add(Me.LabelEx3)
        Me.UiTabPage2.Controls.Add(Me.LabelEx14)
        Me.UiTabPage2.Key = "tarclientes"
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(970, 347)
        Me.UiTabPage2.TabIndex = 7
        Me.UiTabPage2.Tag = "325"
        Me.UiTabPage2.Text = "Clientes"
        '
        'txttarclientes_4
        '
        Me.txttarclientes_4.BackColor = System.Drawing.Color.White
        Me.txttarclientes_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarclientes_4.CbBuscarEntidad = Nothing
        Me.txttarclientes_4.CbBuscarPosicion = 0
        Me.txttarclientes_4.CbDecimals = CType(2, Byte)
        Me.txttarclientes_4.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarclientes_4.CbEsRequerido = False
        Me.txttarclientes_4.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarclientes_4.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.txttarclientes_4.CbUserValues = Nothing
        Me.txttarclientes_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarclientes_4.ForeColor = System.Drawing.Color.Black
        Me.txttarclientes_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarclientes_4.Location = New System.Drawing.Point(10, 29)
        Me.txttarclientes_4.Name = "txttarclientes_4"
        Me.txttarclientes_4.Size = New System.Drawing.Size(72, 20)
        Me.txttarclientes_4.TabIndex = 0
        Me.txttarclientes_4.Tag = "4"
        Me.txttarclientes_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttarclientes_3
        '
        Me.txttarclientes_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarclientes_3.CbBuscarEntidad = "Cliente"
        Me.txttarclientes_3.CbBuscarPosicion = 1
        Me.txttarclientes_3.CbDecimals = CType(2, Byte)
        Me.txttarclientes_3.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarclientes_3.CbEsRequerido = False
        Me.txttarclientes_3.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarclientes_3.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarclientes_3.CbUserValues = Nothing
        Me.txttarclientes_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarclientes_3.ForeColor = System.Drawing.Color.Red
        Me.txttarclientes_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarclientes_3.Location = New System.Drawing.Point(118, 29)
        Me.txttarclientes_3.Name = "txttarclientes_3"
        Me.txttarclientes_3.ReadOnly = True
        Me.txttarclientes_3.Size = New System.Drawing.Size(380, 20)
        Me.txttarclientes_3.TabIndex = 10170
        Me.txttarclientes_3.Tag = "3"
        '
        'txttarclientes_1
        '
        Me.txttarclientes_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarclientes_1.CbBuscarEntidad = ""
        Me.txttarclientes_1.CbBuscarPosicion = 0
        Me.txttarclientes_1.CbDecimals = CType(2, Byte)
        Me.txttarclientes_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarclientes_1.CbEsRequerido = False
        Me.txttarclientes_1.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarclientes_1.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarclientes_1.CbUserValues = Nothing
        Me.txttarclientes_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarclientes_1.ForeColor = System.Drawing.Color.Red
        Me.txttarclientes_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarclientes_1.Location = New System.Drawing.Point(216, 29)
        Me.txttarclientes_1.Name = "txttarclientes_1"
        Me.txttarclientes_1.ReadOnly = True
        Me.txttarclientes_1.Size = New System.Drawing.Size(100, 20)
        Me.txttarclientes_1.TabIndex = 10169
        Me.txttarclientes_1.Tag = "1"
        '
        'txttarclientes_2
        '
        Me.txttarclientes_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarclientes_2.CbBuscarEntidad = "Cliente"
        Me.txttarclientes_2.CbBuscarPosicion = 0
        Me.txttarclientes_2.CbDecimals = CType(2, Byte)
        Me.txttarclientes_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarclientes_2.CbEsRequerido = False
        Me.txttarclientes_2.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarclientes_2.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarclientes_2.CbUserValues = Nothing
        Me.txttarclientes_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarclientes_2.ForeColor = System.Drawing.Color.Red
        Me.txttarclientes_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarclientes_2.Location = New System.Drawing.Point(176, 29)
        Me.txttarclientes_2.Name = "txttarclientes_2"
        Me.txttarclientes_2.ReadOnly = True
        Me.txttarclientes_2.Size = New System.Drawing.Size(34, 20)
        Me.txttarclientes_2.TabIndex = 10168
        Me.txttarclientes_2.Tag = "2"
        '
        'txttarclientes_0
        '
        Me.txttarclientes_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarclientes_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarclientes_0.CbBuscarEntidad = Nothing
        Me.txttarclientes_0.CbBuscarPosicion = 0
        Me.txttarclientes_0.CbDecimals = CType(2, Byte)
        Me.txttarclientes_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarclientes_0.CbEsRequerido = False
        Me.txttarclientes_0.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarclientes_0.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarclientes_0.CbUserValues = Nothing
        Me.txttarclientes_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarclientes_0.ForeColor = System.Drawing.Color.Red
        Me.txttarclientes_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarclientes_0.Location = New System.Drawing.Point(136, 29)
        Me.txttarclientes_0.Name = "txttarclientes_0"
        Me.txttarclientes_0.ReadOnly = True
        Me.txttarclientes_0.Size = New System.Drawing.Size(34, 20)
        Me.txttarclientes_0.TabIndex = 10168
        Me.txttarclientes_0.Tag = "0"
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx3.Location = New System.Drawing.Point(9, 13)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(50, 13)
        Me.LabelEx3.TabIndex = 10165
        Me.LabelEx3.Text = "Orden : "
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx14.Location = New System.Drawing.Point(117, 13)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(93, 13)
        Me.LabelEx14.TabIndex = 10165
        Me.LabelEx14.Text = "Nombre Cliente"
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
        Me.text_0.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.text_0.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.text_0.CbUserValues = Nothing
        Me.text_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_0.ForeColor = System.Drawing.Color.Red
        Me.text_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_0.Location = New System.Drawing.Point(103, 43)
        Me.text_0.Name = "text_0"
        Me.text_0.ReadOnly = True
        Me.text_0.Size = New System.Drawing.Size(44, 20)
        Me.text_0.TabIndex = 0
        Me.text_0.Tag = "0"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx4.Location = New System.Drawing.Point(467, 88)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(67, 13)
        Me.LabelEx4.TabIndex = 10165
        Me.LabelEx4.Text = "Firma Real"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx5.Location = New System.Drawing.Point(428, 135)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(106, 13)
        Me.LabelEx5.TabIndex = 10165
        Me.LabelEx5.Text = "Firma Aprobación"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx6.Location = New System.Drawing.Point(444, 111)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx6.TabIndex = 10165
        Me.LabelEx6.Text = "Firma Revisión"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx7.Location = New System.Drawing.Point(8, 66)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(90, 13)
        Me.LabelEx7.TabIndex = 10165
        Me.LabelEx7.Text = "Observaciones"
        '
        'text_1
        '
        Me.text_1.BackColor = System.Drawing.Color.White
        Me.text_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_1.CbBuscarEntidad = Nothing
        Me.text_1.CbBuscarPosicion = 0
        Me.text_1.CbDecimals = CType(2, Byte)
        Me.text_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_1.CbEsRequerido = False
        Me.text_1.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.text_1.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.text_1.CbUserValues = Nothing
        Me.text_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_1.ForeColor = System.Drawing.Color.Black
        Me.text_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_1.Location = New System.Drawing.Point(11, 43)
        Me.text_1.Name = "text_1"
        Me.text_1.Size = New System.Drawing.Size(696, 20)
        Me.text_1.TabIndex = 1
        Me.text_1.Tag = "1"
        '
        'text_3
        '
        Me.text_3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_3.BackColor = System.Drawing.Color.White
        Me.text_3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_3.CbBuscarEntidad = "tipfirmreal"
        Me.text_3.CbBuscarPosicion = 0
        Me.text_3.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numeros_enteros
        Me.text_3.ContextMenuStrip = Me.CMCombo
        Me.text_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_3.ForeColor = System.Drawing.Color.Black
        Me.text_3.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_3.FormattingEnabled = True
        Me.text_3.Location = New System.Drawing.Point(537, 83)
        Me.text_3.Name = "text_3"
        Me.text_3.Size = New System.Drawing.Size(165, 21)
        Me.text_3.TabIndex = 4
        Me.text_3.Tag = "3"
        '
        'text_4
        '
        Me.text_4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_4.BackColor = System.Drawing.Color.White
        Me.text_4.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_4.CbBuscarEntidad = "tipfirmrev"
        Me.text_4.CbBuscarPosicion = 0
        Me.text_4.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numeros_enteros
        Me.text_4.ContextMenuStrip = Me.CMCombo
        Me.text_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_4.ForeColor = System.Drawing.Color.Black
        Me.text_4.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_4.FormattingEnabled = True
        Me.text_4.Location = New System.Drawing.Point(537, 108)
        Me.text_4.Name = "text_4"
        Me.text_4.Size = New System.Drawing.Size(165, 21)
        Me.text_4.TabIndex = 5
        Me.text_4.Tag = "4"
        '
        'text_5
        '
        Me.text_5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.text_5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.text_5.BackColor = System.Drawing.Color.White
        Me.text_5.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_5.CbBuscarEntidad = "tipfirmaprob"
        Me.text_5.CbBuscarPosicion = 0
        Me.text_5.CbTipoTexto = CLPComboBox.ComboBoxEx.TipTexto.Numeros_enteros
        Me.text_5.ContextMenuStrip = Me.CMCombo
        Me.text_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.text_5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_5.ForeColor = System.Drawing.Color.Black
        Me.text_5.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_5.FormattingEnabled = True
        Me.text_5.Location = New System.Drawing.Point(537, 132)
        Me.text_5.Name = "text_5"
        Me.text_5.Size = New System.Drawing.Size(165, 21)
        Me.text_5.TabIndex = 6
        Me.text_5.Tag = "5"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx13.Location = New System.Drawing.Point(8, 28)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(51, 13)
        Me.LabelEx13.TabIndex = 10165
        Me.LabelEx13.Text = "Nombre"
        '
        'text_6
        '
        Me.text_6.BackColor = System.Drawing.Color.White
        Me.text_6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_6.CbBuscarEntidad = Nothing
        Me.text_6.CbBuscarPosicion = 0
        Me.text_6.CbDecimals = CType(2, Byte)
        Me.text_6.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.text_6.CbEsRequerido = False
        Me.text_6.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.text_6.CbTipoTexto = CLPTextBox.TipTexto.Numeros_enteros
        Me.text_6.CbUserValues = Nothing
        Me.text_6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_6.ForeColor = System.Drawing.Color.Black
        Me.text_6.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_6.Location = New System.Drawing.Point(11, 82)
        Me.text_6.Multiline = True
        Me.text_6.Name = "text_6"
        Me.text_6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_6.Size = New System.Drawing.Size(400, 75)
        Me.text_6.TabIndex = 2
        Me.text_6.Tag = "6"
        '
        'text_7
        '
        Me.text_7.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.text_7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_7.ForeColorDisabled = System.Drawing.Color.Red
        Me.text_7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.text_7.Location = New System.Drawing.Point(125, 7)
        Me.text_7.Name = "text_7"
        Me.text_7.Size = New System.Drawing.Size(96, 20)
        Me.text_7.TabIndex = 0
        Me.text_7.Tag = "7"
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx1.Location = New System.Drawing.Point(9, 10)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(116, 13)
        Me.LabelEx1.TabIndex = 10165
        Me.LabelEx1.Text = "Fecha Realización : "
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(972, 160)
        Me.ShapeContainer1.TabIndex = 10168
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(426, 79)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(280, 78)
        '
        'text_2
        '
        Me.text_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.text_2.Location = New System.Drawing.Point(623, 7)
        Me.text_2.Name = "text_2"
        Me.text_2.Size = New System.Drawing.Size(82, 23)
        Me.text_2.TabIndex = 10169
        Me.text_2.Tag = "2"
        Me.text_2.Text = "BAJA"
        Me.text_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.Pry_1)
        Me.UiTabPage3.Controls.Add(Me.LabelEx18)
        Me.UiTabPage3.Controls.Add(Me.LabelEx17)
        Me.UiTabPage3.Controls.Add(Me.txttarprygestion_1)
        Me.UiTabPage3.Controls.Add(Me.txttarprygestion_0)
        Me.UiTabPage3.Controls.Add(Me.Pry_2)
        Me.UiTabPage3.Controls.Add(Me.txttarprygestion_2)
        Me.UiTabPage3.Controls.Add(Me.BtnBuscarPry)
        Me.UiTabPage3.Key = "tarprygestion"
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 22)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(970, 347)
        Me.UiTabPage3.TabIndex = 8
        Me.UiTabPage3.Tag = "325"
        Me.UiTabPage3.Text = "Obras / Proyectos"
        '
        'Pry_1
        '
        Me.Pry_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pry_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pry_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pry_1.CbBuscarEntidad = "prygestion"
        Me.Pry_1.CbBuscarPosicion = 1
        Me.Pry_1.CbDecimals = CType(2, Byte)
        Me.Pry_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Pry_1.CbEsRequerido = False
        Me.Pry_1.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.Pry_1.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.Pry_1.CbUserValues = Nothing
        Me.Pry_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Pry_1.ForeColor = System.Drawing.Color.Red
        Me.Pry_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.Pry_1.Location = New System.Drawing.Point(53, 29)
        Me.Pry_1.Name = "Pry_1"
        Me.Pry_1.ReadOnly = True
        Me.Pry_1.Size = New System.Drawing.Size(161, 20)
        Me.Pry_1.TabIndex = 10328
        Me.Pry_1.Tag = "3"
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx18.Location = New System.Drawing.Point(220, 13)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(144, 13)
        Me.LabelEx18.TabIndex = 10333
        Me.LabelEx18.Text = "Nombre Obra / Proyecto"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.BackColor = System.Drawing.Color.Transparent
        Me.LabelEx17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelEx17.Location = New System.Drawing.Point(56, 13)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(113, 13)
        Me.LabelEx17.TabIndex = 10332
        Me.LabelEx17.Text = "Nº Obra / Proyecto"
        '
        'txttarprygestion_1
        '
        Me.txttarprygestion_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarprygestion_1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarprygestion_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarprygestion_1.CbBuscarEntidad = ""
        Me.txttarprygestion_1.CbBuscarPosicion = 0
        Me.txttarprygestion_1.CbDecimals = CType(2, Byte)
        Me.txttarprygestion_1.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarprygestion_1.CbEsRequerido = False
        Me.txttarprygestion_1.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarprygestion_1.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarprygestion_1.CbUserValues = Nothing
        Me.txttarprygestion_1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarprygestion_1.ForeColor = System.Drawing.Color.Red
        Me.txttarprygestion_1.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarprygestion_1.Location = New System.Drawing.Point(78, 29)
        Me.txttarprygestion_1.Name = "txttarprygestion_1"
        Me.txttarprygestion_1.ReadOnly = True
        Me.txttarprygestion_1.Size = New System.Drawing.Size(19, 20)
        Me.txttarprygestion_1.TabIndex = 10331
        Me.txttarprygestion_1.Tag = "1"
        '
        'txttarprygestion_0
        '
        Me.txttarprygestion_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarprygestion_0.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarprygestion_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarprygestion_0.CbBuscarEntidad = ""
        Me.txttarprygestion_0.CbBuscarPosicion = 0
        Me.txttarprygestion_0.CbDecimals = CType(2, Byte)
        Me.txttarprygestion_0.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarprygestion_0.CbEsRequerido = False
        Me.txttarprygestion_0.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarprygestion_0.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarprygestion_0.CbUserValues = Nothing
        Me.txttarprygestion_0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarprygestion_0.ForeColor = System.Drawing.Color.Red
        Me.txttarprygestion_0.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarprygestion_0.Location = New System.Drawing.Point(53, 29)
        Me.txttarprygestion_0.Name = "txttarprygestion_0"
        Me.txttarprygestion_0.ReadOnly = True
        Me.txttarprygestion_0.Size = New System.Drawing.Size(19, 20)
        Me.txttarprygestion_0.TabIndex = 10330
        Me.txttarprygestion_0.Tag = "0"
        '
        'Pry_2
        '
        Me.Pry_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pry_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pry_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pry_2.CbBuscarEntidad = "prygestion"
        Me.Pry_2.CbBuscarPosicion = 2
        Me.Pry_2.CbDecimals = CType(2, Byte)
        Me.Pry_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Pry_2.CbEsRequerido = False
        Me.Pry_2.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.Pry_2.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.Pry_2.CbUserValues = Nothing
        Me.Pry_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Pry_2.ForeColor = System.Drawing.Color.Red
        Me.Pry_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.Pry_2.Location = New System.Drawing.Point(217, 29)
        Me.Pry_2.Name = "Pry_2"
        Me.Pry_2.ReadOnly = True
        Me.Pry_2.Size = New System.Drawing.Size(262, 20)
        Me.Pry_2.TabIndex = 10329
        Me.Pry_2.Tag = "4"
        '
        'txttarprygestion_2
        '
        Me.txttarprygestion_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarprygestion_2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.txttarprygestion_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttarprygestion_2.CbBuscarEntidad = "prygestion"
        Me.txttarprygestion_2.CbBuscarPosicion = 0
        Me.txttarprygestion_2.CbDecimals = CType(2, Byte)
        Me.txttarprygestion_2.CbDecSeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.txttarprygestion_2.CbEsRequerido = False
        Me.txttarprygestion_2.CbFormat = CLPTextBox.tbFormats.sin_formato
        Me.txttarprygestion_2.CbTipoTexto = CLPTextBox.TipTexto.sin_tipo
        Me.txttarprygestion_2.CbUserValues = Nothing
        Me.txttarprygestion_2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttarprygestion_2.ForeColor = System.Drawing.Color.Red
        Me.txttarprygestion_2.ForeColorDisabled = System.Drawing.Color.Red
        Me.txttarprygestion_2.Location = New System.Drawing.Point(105, 29)
        Me.txttarprygestion_2.Name = "txttarprygestion_2"
        Me.txttarprygestion_2.ReadOnly = True
        Me.txttarprygestion_2.Size = New System.Drawing.Size(19, 20)
        Me.txttarprygestion_2.TabIndex = 10327
        Me.txttarprygestion_2.Tag = "2"
        '
        'Tarifa_F_General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CbAjustarSplitCabecera = PREFormFicha.FormFicha.TipoEspacio.tres_pts
        Me.ClientSize = New System.Drawing.Size(972, 772)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Tarifa_F_General"
        Me.Text = "Tarifa_F_General"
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
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnBuscarPry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbtnAllMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSMaterial.ResumeLayout(False)
        CType(Me.TbtnAllClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSClientes.ResumeLayout(False)
        Me.CMCombo.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        Me.GbCajasPrecios.ResumeLayout(False)
        Me.GbCajasPrecios.PerformLayout()
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        Me.UiTabPage3.ResumeLayout(False)
        Me.UiTabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

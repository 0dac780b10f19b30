Partial Class PedVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PedVenta_F_General))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnCnPago = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscarCliBanco = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscarclidomiciliofact = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnbuscarpersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnBuscarPry = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnUnidades = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnVerContador = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnbuscarpersonal_1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx71 = New CLPLabel.LabelEx()
        Me.BtnFactor = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_Pry = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Btn_VerNSeries = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnNIFCliVarios = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        Me.LabelEx66 = New CLPLabel.LabelEx()
        Me.personal_3 = New CLPTextBox.TextBoxEx()
        Me.txtpedventaanexo_9 = New CLPTextBox.TextBoxEx()
        Me.chkpedventaanexo_10 = New CLPCheckBox.CheckBoxEx()
        Me.chkpedventaanexo_8 = New CLPCheckBox.CheckBoxEx()
        Me.txtpedventaanexo_7 = New CLPTextBox.TextBoxEx()
        Me.LabelEx65 = New CLPLabel.LabelEx()
        Me.LabelEx63 = New CLPLabel.LabelEx()
        Me.personal_1 = New CLPTextBox.TextBoxEx()
        Me.txtpedventaanexo_6 = New CLPTextBox.TextBoxEx()
        Me.cmbpedventaanexo_4 = New CLPComboBox.ComboBoxEx()
        Me.cmbpedventaanexo_3 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx27 = New CLPLabel.LabelEx()
        Me.LabelEx28 = New CLPLabel.LabelEx()
        Me.cmbpedventaanexo_2 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx29 = New CLPLabel.LabelEx()
        Me.txtpedventaanexo_0 = New CLPTextBox.TextBoxEx()
        Me.txtpedventaanexo_1 = New CLPTextBox.TextBoxEx()
        Me.txtpedventaanexo_5 = New CLPTextBox.TextBoxEx()
        Me.LabelEx18 = New CLPLabel.LabelEx()
        Me.F_3 = New CLPTextBox.TextBoxEx()
        Me.F_2 = New CLPTextBox.TextBoxEx()
        Me.F_1 = New CLPTextBox.TextBoxEx()
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage()
        Me.txtpedventalinea_6 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_25 = New CLPTextBox.TextBoxEx()
        Me.LabelEx91 = New CLPLabel.LabelEx()
        Me.LabelEx88 = New CLPLabel.LabelEx()
        Me.PedCompra_1 = New CLPTextBox.TextBoxEx()
        Me.cmbpedventalinea_22 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx82 = New CLPLabel.LabelEx()
        Me.Talla_3 = New CLPTextBox.TextBoxEx()
        Me.CMTalla = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddCalibreItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelEx83 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_23 = New CLPTextBox.TextBoxEx()
        Me.BtnBuscarTalla = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx53 = New CLPLabel.LabelEx()
        Me.LabelEx62 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_21 = New CLPTextBox.TextBoxEx()
        Me.LabelEx61 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_20 = New CLPTextBox.TextBoxEx()
        Me.LabelEx13 = New CLPLabel.LabelEx()
        Me.LabelEx57 = New CLPLabel.LabelEx()
        Me.LabelEx26 = New CLPLabel.LabelEx()
        Me.LabelEx31 = New CLPLabel.LabelEx()
        Me.LabelEx34 = New CLPLabel.LabelEx()
        Me.LabelEx48 = New CLPLabel.LabelEx()
        Me.LabelEx21 = New CLPLabel.LabelEx()
        Me.LabelEx20 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_18 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_19 = New CLPTextBox.TextBoxEx()
        Me.chkpedventalinea_17 = New CLPCheckBox.CheckBoxEx()
        Me.txtpedventalinea_7 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_8 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_13 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_9 = New CLPTextBox.TextBoxEx()
        Me.cmbpedventalinea_16 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx15 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_5 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_15 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_4 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_12 = New CLPTextBox.TextBoxEx()
        Me.cmbpedventalinea_11 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx3 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_10 = New CLPTextBox.TextBoxEx()
        Me.LabelEx24 = New CLPLabel.LabelEx()
        Me.LabelEx6 = New CLPLabel.LabelEx()
        Me.LabelEx12 = New CLPLabel.LabelEx()
        Me.LabelEx19 = New CLPLabel.LabelEx()
        Me.LabelEx22 = New CLPLabel.LabelEx()
        Me.RadioButConceptosFacturables = New System.Windows.Forms.RadioButton()
        Me.RadioButMaterial = New System.Windows.Forms.RadioButton()
        Me.BtnBuscarPreLinea = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LabelEx33 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_3 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_14 = New CLPTextBox.TextBoxEx()
        Me.LabelEx35 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_2 = New CLPTextBox.TextBoxEx()
        Me.LabelEx36 = New CLPLabel.LabelEx()
        Me.txtpedventalinea_1 = New CLPTextBox.TextBoxEx()
        Me.txtpedventalinea_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx25 = New CLPLabel.LabelEx()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.txtpedventalinea_24 = New CLPTextBox.TextBoxEx()
        Me.GBFactor = New System.Windows.Forms.GroupBox()
        Me.LabelEx90 = New CLPLabel.LabelEx()
        Me.LabelEx89 = New CLPLabel.LabelEx()
        Me.LabelEx87 = New CLPLabel.LabelEx()
        Me.LabelEx86 = New CLPLabel.LabelEx()
        Me.LabelEx85 = New CLPLabel.LabelEx()
        Me.LabelEx84 = New CLPLabel.LabelEx()
        Me.FactorB_2 = New CLPTextBox.TextBoxEx()
        Me.FactorA_2 = New CLPTextBox.TextBoxEx()
        Me.FactorB_1 = New CLPTextBox.TextBoxEx()
        Me.FactorA_1 = New CLPTextBox.TextBoxEx()
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage()
        Me.txtpedventatransporte_10 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_9 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_8 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_7 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_6 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_5 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_4 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_3 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_2 = New CLPTextBox.TextBoxEx()
        Me.txtpedventatransporte_1 = New CLPTextBox.TextBoxEx()
        Me.LabelEx39 = New CLPLabel.LabelEx()
        Me.txtpedventatransporte_0 = New CLPTextBox.TextBoxEx()
        Me.LabelEx40 = New CLPLabel.LabelEx()
        Me.LabelEx41 = New CLPLabel.LabelEx()
        Me.LabelEx42 = New CLPLabel.LabelEx()
        Me.LabelEx43 = New CLPLabel.LabelEx()
        Me.LabelEx44 = New CLPLabel.LabelEx()
        Me.LabelEx45 = New CLPLabel.LabelEx()
        Me.LabelEx46 = New CLPLabel.LabelEx()
        Me.LabelEx47 = New CLPLabel.LabelEx()
        Me.text_6 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx2 = New CLPLabel.LabelEx()
        Me.text_3 = New CLPTextBox.TextBoxEx()
        Me.text_5 = New CLPTextBox.TextBoxEx()
        Me.LabelEx1 = New CLPLabel.LabelEx()
        Me.text_1 = New CLPTextBox.TextBoxEx()
        Me.text_0 = New CLPTextBox.TextBoxEx()
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx()
        Me.LabelEx8 = New CLPLabel.LabelEx()
        Me.LabelEx4 = New CLPLabel.LabelEx()
        Me.text_16 = New CLPTextBox.TextBoxEx()
        Me.text_19 = New CLPTextBox.TextBoxEx()
        Me.text_17 = New CLPTextBox.TextBoxEx()
        Me.text_14 = New CLPTextBox.TextBoxEx()
        Me.LabelEx16 = New CLPLabel.LabelEx()
        Me.LabelEx5 = New CLPLabel.LabelEx()
        Me.LabelEx9 = New CLPLabel.LabelEx()
        Me.text_12 = New CLPTextBox.TextBoxEx()
        Me.text_11 = New CLPTextBox.TextBoxEx()
        Me.text_9 = New CLPTextBox.TextBoxEx()
        Me.text_13 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx7 = New CLPLabel.LabelEx()
        Me.LabelEx32 = New CLPLabel.LabelEx()
        Me.LabelEx37 = New CLPLabel.LabelEx()
        Me.LabelEx10 = New CLPLabel.LabelEx()
        Me.text_8 = New CLPComboBox.ComboBoxEx()
        Me.LabelEx14 = New CLPLabel.LabelEx()
        Me.LabelEx11 = New CLPLabel.LabelEx()
        Me.text_18 = New CLPTextBox.TextBoxEx()
        Me.text_32 = New CLPTextBox.TextBoxEx()
        Me.text_20 = New CLPTextBox.TextBoxEx()
        Me.text_10 = New CLPTextBox.TextBoxEx()
        Me.text_15 = New CLPTextBox.TextBoxEx()
        Me.text_7 = New CLPTextBox.TextBoxEx()
        Me.text_33 = New CLPTextBox.TextBoxEx()
        Me.text_21 = New CLPTextBox.TextBoxEx()
        Me.text_31 = New CLPTextBox.TextBoxEx()
        Me.LabelEx17 = New CLPLabel.LabelEx()
        Me.text_22 = New CLPTextBox.TextBoxEx()
        Me.text_23 = New CLPTextBox.TextBoxEx()
        Me.LabelEx38 = New CLPLabel.LabelEx()
        Me.LabelEx23 = New CLPLabel.LabelEx()
        Me.LabelEx50 = New CLPLabel.LabelEx()
        Me.LabelEx51 = New CLPLabel.LabelEx()
        Me.LabelEx52 = New CLPLabel.LabelEx()
        Me.LabelEx49 = New CLPLabel.LabelEx()
        Me.LabelEx54 = New CLPLabel.LabelEx()
        Me.LabelEx55 = New CLPLabel.LabelEx()
        Me.LabelEx56 = New CLPLabel.LabelEx()
        Me.LabelEx58 = New CLPLabel.LabelEx()
        Me.LabelEx59 = New CLPLabel.LabelEx()
        Me.LabelEx60 = New CLPLabel.LabelEx()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.text_24 = New CLPTextBox.TextBoxEx()
        Me.text_26 = New CLPTextBox.TextBoxEx()
        Me.text_25 = New CLPTextBox.TextBoxEx()
        Me.text_27 = New CLPTextBox.TextBoxEx()
        Me.LabelEx68 = New CLPLabel.LabelEx()
        Me.text_28 = New CLPTextBox.TextBoxEx()
        Me.LabelEx69 = New CLPLabel.LabelEx()
        Me.LabelEx70 = New CLPLabel.LabelEx()
        Me.text_4 = New CLPTextBox.TextBoxEx()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Personal_2 = New CLPTextBox.TextBoxEx()
        Me.LabelEx81 = New CLPLabel.LabelEx()
        Me.text_34 = New CLPTextBox.TextBoxEx()
        Me.text_29 = New CLPTextBox.TextBoxEx()
        Me.LabelEx64 = New CLPLabel.LabelEx()
        Me.LabelEx67 = New CLPLabel.LabelEx()
        Me.LabelEx30 = New CLPLabel.LabelEx()
        Me.text_30 = New CLPDateTimePicker.DateTimePickerEx()
        Me.BtnMasUtilidades = New System.Windows.Forms.Button()
        Me.CMSMasUtilidades = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IEnviarEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.IAsignarAllPry = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanelToolBarFicha.SuspendLayout()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimirCuadricula, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.TDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bntBarFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JTab.SuspendLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNuevaRela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnImprimir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TDBGridBTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnGuardar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBtnTrazabilidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSeguridadUsuarioFicha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtParametro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarclidomiciliofact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnbuscarpersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnbuscarpersonal_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_VerNSeries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNIFCliVarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        Me.CMTalla.SuspendLayout()
        CType(Me.BtnBuscarTalla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPreLinea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBFactor.SuspendLayout()
        Me.UiTabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.CMSMasUtilidades.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.SplitterDistance = 30
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Size = New System.Drawing.Size(972, 738)
        Me.SplitContainer2.SplitterDistance = 160
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 574)
        Me.SplitContainer3.SplitterDistance = 220
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Controls.Add(Me.BtnMasUtilidades)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnTrazabilidad, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnAceptar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnCerrar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnNuevo, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEditar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEliminar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimirCuadricula, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimir, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnGuardar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.BtnMasUtilidades, 0)
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnAceptar.Values.Text = "Aceptar"
        '
        'TBtnEliminar
        '
        Me.TBtnEliminar.Location = New System.Drawing.Point(260, 2)
        Me.TBtnEliminar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEliminar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnEliminar.Values.Text = "Eliminar"
        '
        'TBtnEditar
        '
        Me.TBtnEditar.Size = New System.Drawing.Size(69, 21)
        Me.TBtnEditar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateCommon.Back.Image = CType(resources.GetObject("TBtnEditar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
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
        Me.TBtnNuevo.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateCommon.Back.Image = CType(resources.GetObject("TBtnNuevo.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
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
        Me.TBtnCerrar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateCommon.Back.Image = CType(resources.GetObject("TBtnCerrar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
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
        Me.TBtnImprimirCuadricula.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnNIFCliVarios)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_30)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx30)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnVerContador)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx64)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx81)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_34)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarPry)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_29)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarclidomiciliofact)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_26)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_25)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_27)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx68)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_28)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx69)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx70)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx17)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_31)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_21)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliBanco)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_33)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnCnPago)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCfgContador)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx14)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx10)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_0)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliente)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_24)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_20)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_32)
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 160)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PictureHeaderRow = CType(resources.GetObject("TDBGrid1.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(972, 220)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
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
        Me.bntBarFicha.Size = New System.Drawing.Size(200, 120)
        Me.bntBarFicha.VisualStyleAreas.BackgroundStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.ControlBorderStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.GroupsStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.ItemsStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelEx67)
        Me.Panel1.Controls.Add(Me.text_10)
        Me.Panel1.Controls.Add(Me.LabelEx60)
        Me.Panel1.Controls.Add(Me.LabelEx59)
        Me.Panel1.Controls.Add(Me.LabelEx58)
        Me.Panel1.Controls.Add(Me.LabelEx56)
        Me.Panel1.Controls.Add(Me.LabelEx55)
        Me.Panel1.Controls.Add(Me.LabelEx49)
        Me.Panel1.Controls.Add(Me.LabelEx54)
        Me.Panel1.Controls.Add(Me.LabelEx50)
        Me.Panel1.Controls.Add(Me.LabelEx51)
        Me.Panel1.Controls.Add(Me.LabelEx52)
        Me.Panel1.Controls.Add(Me.text_22)
        Me.Panel1.Controls.Add(Me.text_23)
        Me.Panel1.Controls.Add(Me.LabelEx38)
        Me.Panel1.Controls.Add(Me.text_9)
        Me.Panel1.Controls.Add(Me.text_15)
        Me.Panel1.Controls.Add(Me.text_18)
        Me.Panel1.Controls.Add(Me.text_17)
        Me.Panel1.Controls.Add(Me.LabelEx11)
        Me.Panel1.Controls.Add(Me.text_16)
        Me.Panel1.Controls.Add(Me.text_19)
        Me.Panel1.Controls.Add(Me.text_14)
        Me.Panel1.Controls.Add(Me.LabelEx16)
        Me.Panel1.Controls.Add(Me.LabelEx5)
        Me.Panel1.Controls.Add(Me.LabelEx9)
        Me.Panel1.Controls.Add(Me.text_12)
        Me.Panel1.Controls.Add(Me.text_11)
        Me.Panel1.Controls.Add(Me.text_13)
        Me.Panel1.Controls.Add(Me.LabelEx7)
        Me.Panel1.Controls.Add(Me.LabelEx32)
        Me.Panel1.Controls.Add(Me.LabelEx37)
        Me.Panel1.Controls.Add(Me.LabelEx23)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Size = New System.Drawing.Size(173, 350)
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage4)
        Me.JTab.Size = New System.Drawing.Size(799, 350)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage3, Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage4})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage4, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(731, 325)
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(676, 325)
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(603, 325)
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
        '
        'TBtnImprimir
        '
        Me.TBtnImprimir.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateCommon.Back.Image = CType(resources.GetObject("TBtnImprimir.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnImprimir.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimir.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnImprimir.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimir.StateTracking.Back.Image = CType(resources.GetObject("TBtnImprimir.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.Values.Text = "Imprimir"
        '
        'TDBGridBTN
        '
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 160)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
        '
        'TBtnGuardar
        '
        Me.TBtnGuardar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateCommon.Back.Image = CType(resources.GetObject("TBtnGuardar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateCommon.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateCommon.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StatePressed.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnGuardar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnGuardar.StatePressed.Back.Image = CType(resources.GetObject("TBtnGuardar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StatePressed.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.TBtnGuardar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnGuardar.StateTracking.Back.Image = CType(resources.GetObject("TBtnGuardar.StateTracking.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.Values.Text = "Guardar"
        '
        'TBtnTrazabilidad
        '
        Me.TBtnTrazabilidad.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnTrazabilidad.StateCommon.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.TBtnTrazabilidad.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnTrazabilidad.StateCommon.Back.Image = CType(resources.GetObject("TBtnTrazabilidad.StateCommon.Back.Image"), System.Drawing.Image)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
    End Sub

End Class

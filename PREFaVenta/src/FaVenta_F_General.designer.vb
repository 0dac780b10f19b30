Partial Public Class FaVenta_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaVenta_F_General))
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnCnPago = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnDiaPago = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMTHerramientaBuscar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMTNuevo = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnBuscarCliBanco = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarclidomiciliofact = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnbuscarpersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarPry = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnUnidades = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnComercial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PBAlarmComercial = New System.Windows.Forms.PictureBox
        Me.BtnVerContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnFactor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNIFCliVarios = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx91 = New CLPLabel.LabelEx
        Me.txtfaventalin_21 = New CLPTextBox.TextBoxEx
        Me.LabelEx88 = New CLPLabel.LabelEx
        Me.cmbfaventalin_19 = New CLPComboBox.ComboBoxEx
        Me.LabelEx82 = New CLPLabel.LabelEx
        Me.Talla_3 = New CLPTextBox.TextBoxEx
        Me.CMTalla = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddCalibreItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelEx83 = New CLPLabel.LabelEx
        Me.txtfaventalin_20 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarTalla = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Btn_Pry = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx53 = New CLPLabel.LabelEx
        Me.LabelEx54 = New CLPLabel.LabelEx
        Me.LabelEx55 = New CLPLabel.LabelEx
        Me.LabelEx56 = New CLPLabel.LabelEx
        Me.LabelEx57 = New CLPLabel.LabelEx
        Me.LabelEx48 = New CLPLabel.LabelEx
        Me.LabelEx52 = New CLPLabel.LabelEx
        Me.txtfaventalin_17 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_18 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_7 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_6 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_9 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_5 = New CLPTextBox.TextBoxEx
        Me.BtnBuscarAlVenta = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.txtfaventalin_15 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_4 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_13 = New CLPTextBox.TextBoxEx
        Me.cmbfaventalin_11 = New CLPComboBox.ComboBoxEx
        Me.txtfaventalin_8 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx24 = New CLPLabel.LabelEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.RadioButConceptosFacturables = New System.Windows.Forms.RadioButton
        Me.RadioButMaterial = New System.Windows.Forms.RadioButton
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx33 = New CLPLabel.LabelEx
        Me.txtfaventalin_3 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_14 = New CLPTextBox.TextBoxEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.txtfaventalin_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx36 = New CLPLabel.LabelEx
        Me.txtfaventalin_1 = New CLPTextBox.TextBoxEx
        Me.txtfaventalin_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.cmbfaventalin_16 = New CLPComboBox.ComboBoxEx
        Me.txtfaventalin_12 = New CLPTextBox.TextBoxEx
        Me.LabelEx30 = New CLPLabel.LabelEx
        Me.GBFactor = New System.Windows.Forms.GroupBox
        Me.LabelEx90 = New CLPLabel.LabelEx
        Me.LabelEx89 = New CLPLabel.LabelEx
        Me.LabelEx87 = New CLPLabel.LabelEx
        Me.LabelEx86 = New CLPLabel.LabelEx
        Me.LabelEx85 = New CLPLabel.LabelEx
        Me.LabelEx84 = New CLPLabel.LabelEx
        Me.FactorB_2 = New CLPTextBox.TextBoxEx
        Me.FactorA_2 = New CLPTextBox.TextBoxEx
        Me.FactorB_1 = New CLPTextBox.TextBoxEx
        Me.FactorA_1 = New CLPTextBox.TextBoxEx
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtfaventatransporte_10 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_9 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_8 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_7 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_6 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_5 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_4 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_3 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_2 = New CLPTextBox.TextBoxEx
        Me.txtfaventatransporte_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx28 = New CLPLabel.LabelEx
        Me.txtfaventatransporte_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx29 = New CLPLabel.LabelEx
        Me.LabelEx31 = New CLPLabel.LabelEx
        Me.LabelEx39 = New CLPLabel.LabelEx
        Me.LabelEx40 = New CLPLabel.LabelEx
        Me.LabelEx41 = New CLPLabel.LabelEx
        Me.LabelEx42 = New CLPLabel.LabelEx
        Me.LabelEx43 = New CLPLabel.LabelEx
        Me.LabelEx44 = New CLPLabel.LabelEx
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx80 = New CLPLabel.LabelEx
        Me.personal_1 = New CLPTextBox.TextBoxEx
        Me.txtfaventaanexo_7 = New CLPTextBox.TextBoxEx
        Me.txtfaventaanexo_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.txtfaventaanexo_5 = New CLPTextBox.TextBoxEx
        Me.txtfaventaanexo_1 = New CLPTextBox.TextBoxEx
        Me.txtfaventaanexo_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.cmbfaventaanexo_4 = New CLPComboBox.ComboBoxEx
        Me.cmbfaventaanexo_3 = New CLPComboBox.ComboBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.cmbfaventaanexo_2 = New CLPComboBox.ComboBoxEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.text_22 = New CLPTextBox.TextBoxEx
        Me.text_25 = New CLPTextBox.TextBoxEx
        Me.text_23 = New CLPTextBox.TextBoxEx
        Me.text_20 = New CLPTextBox.TextBoxEx
        Me.text_18 = New CLPTextBox.TextBoxEx
        Me.text_17 = New CLPTextBox.TextBoxEx
        Me.text_15 = New CLPTextBox.TextBoxEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.text_19 = New CLPComboBox.ComboBoxEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.text_7 = New CLPTextBox.TextBoxEx
        Me.text_9 = New CLPTextBox.TextBoxEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx38 = New CLPLabel.LabelEx
        Me.text_8 = New CLPTextBox.TextBoxEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.LabelEx37 = New CLPLabel.LabelEx
        Me.LabelEx49 = New CLPLabel.LabelEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx51 = New CLPLabel.LabelEx
        Me.text_13 = New CLPComboBox.ComboBoxEx
        Me.LabelEx34 = New CLPLabel.LabelEx
        Me.text_12 = New CLPComboBox.ComboBoxEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.txtclidomiciliofact_0 = New CLPTextBox.TextBoxEx
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.text_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.text_24 = New CLPTextBox.TextBoxEx
        Me.text_37 = New CLPTextBox.TextBoxEx
        Me.text_16 = New CLPTextBox.TextBoxEx
        Me.text_21 = New CLPTextBox.TextBoxEx
        Me.text_14 = New CLPTextBox.TextBoxEx
        Me.text_38 = New CLPTextBox.TextBoxEx
        Me.text_26 = New CLPTextBox.TextBoxEx
        Me.text_39 = New CLPTextBox.TextBoxEx
        Me.LabelEx45 = New CLPLabel.LabelEx
        Me.LabelEx47 = New CLPLabel.LabelEx
        Me.text_40 = New CLPTextBox.TextBoxEx
        Me.text_28 = New CLPTextBox.TextBoxEx
        Me.text_27 = New CLPTextBox.TextBoxEx
        Me.LabelEx26 = New CLPLabel.LabelEx
        Me.text_29 = New CLPTextBox.TextBoxEx
        Me.text_30 = New CLPTextBox.TextBoxEx
        Me.LabelEx27 = New CLPLabel.LabelEx
        Me.text_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx50 = New CLPLabel.LabelEx
        Me.LabelEx59 = New CLPLabel.LabelEx
        Me.LabelEx60 = New CLPLabel.LabelEx
        Me.LabelEx61 = New CLPLabel.LabelEx
        Me.LabelEx62 = New CLPLabel.LabelEx
        Me.LabelEx58 = New CLPLabel.LabelEx
        Me.LabelEx63 = New CLPLabel.LabelEx
        Me.LabelEx64 = New CLPLabel.LabelEx
        Me.LabelEx65 = New CLPLabel.LabelEx
        Me.LabelEx71 = New CLPLabel.LabelEx
        Me.text_32 = New CLPTextBox.TextBoxEx
        Me.LabelEx72 = New CLPLabel.LabelEx
        Me.LabelEx66 = New CLPLabel.LabelEx
        Me.LabelEx67 = New CLPLabel.LabelEx
        Me.LabelEx68 = New CLPLabel.LabelEx
        Me.LabelEx69 = New CLPLabel.LabelEx
        Me.text_33 = New CLPTextBox.TextBoxEx
        Me.LabelEx70 = New CLPLabel.LabelEx
        Me.LabelEx73 = New CLPLabel.LabelEx
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.text_34 = New CLPCheckBox.CheckBoxEx
        Me.text_31 = New CLPComboBox.ComboBoxEx
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx79 = New CLPLabel.LabelEx
        Me.LabelEx78 = New CLPLabel.LabelEx
        Me.LabelEx77 = New CLPLabel.LabelEx
        Me.LabelEx76 = New CLPLabel.LabelEx
        Me.LabelEx75 = New CLPLabel.LabelEx
        Me.LabelEx74 = New CLPLabel.LabelEx
        Me.txtfaventaretencion_5 = New CLPDateTimePicker.DateTimePickerEx
        Me.cmbfaventaretencion_2 = New CLPComboBox.ComboBoxEx
        Me.txtfaventaretencion_4 = New CLPTextBox.TextBoxEx
        Me.txtfaventaretencion_3 = New CLPTextBox.TextBoxEx
        Me.txtfaventaretencion_1 = New CLPTextBox.TextBoxEx
        Me.txtfaventaretencion_0 = New CLPTextBox.TextBoxEx
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Personal_2 = New CLPTextBox.TextBoxEx
        Me.text_41 = New CLPTextBox.TextBoxEx
        Me.text_35 = New CLPTextBox.TextBoxEx
        Me.LabelEx81 = New CLPLabel.LabelEx
        Me.LabelEx46 = New CLPLabel.LabelEx
        Me.text_36 = New CLPDateTimePicker.DateTimePickerEx
        Me.BtnMasUtilidades = New System.Windows.Forms.Button
        Me.CMSMasUtilidades = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IEnviarEmail = New System.Windows.Forms.ToolStripMenuItem
        Me.IAsignarAllPry = New System.Windows.Forms.ToolStripMenuItem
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
        Me.CMCombo.SuspendLayout()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnDiaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMTHerramientaBuscar.SuspendLayout()
        CType(Me.BtnBuscarCliBanco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarclidomiciliofact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnbuscarpersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarPry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnComercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAlarmComercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNIFCliVarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        Me.CMTalla.SuspendLayout()
        CType(Me.BtnBuscarTalla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Pry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarAlVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBFactor.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        Me.UiTabPage4.SuspendLayout()
        Me.UiTabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.CMSMasUtilidades.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx13)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtclidomiciliofact_0)
        Me.SplitContainer2.SplitterDistance = 160
        '
        'SplitContainer3
        '
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.CrystalReportViewer1)
        Me.SplitContainer3.Size = New System.Drawing.Size(972, 573)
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
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = CType(18, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.BtnMasUtilidades, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnAceptar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnCerrar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnNuevo, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEditar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnEliminar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimirCuadricula, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnImprimir, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnGuardar, 0)
        Me.KryptonPanelToolBarFicha.Controls.SetChildIndex(Me.TBtnTrazabilidad, 0)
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
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnCerrar.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimirCuadricula.StateTracking.Back.Color1 = System.Drawing.Color.PaleTurquoise
        Me.TBtnImprimirCuadricula.Values.Text = "Herramientas"
        '
        'SplitContainer4
        '
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnNIFCliVarios)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx46)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_36)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnVerContador)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx81)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_41)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarPry)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarclidomiciliofact)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx47)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_40)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_28)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliBanco)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx45)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_39)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnDiaPago)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_26)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_38)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnCnPago)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_14)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCfgContador)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_0)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx21)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliente)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx20)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_9)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx12)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_10)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx38)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx37)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx49)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx51)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_13)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx34)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_12)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx32)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_35)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx26)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_27)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_37)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_11)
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
        Me.bntBarFicha.GroupsBackgroundFormatStyle.ForeColorAlphaMode = Janus.Windows.ButtonBar.AlphaMode.UseAlpha
        Me.bntBarFicha.HoverGroupFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverGroupFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.HoverItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.bntBarFicha.HoverItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bntBarFicha.SelectedItemFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.bntBarFicha.SelectedItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.bntBarFicha.SelectedItemFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.True
        Me.bntBarFicha.SelectedItemFormatStyle.FontItalic = Janus.Windows.ButtonBar.TriState.True
        Me.bntBarFicha.Size = New System.Drawing.Size(200, 160)
        Me.bntBarFicha.VisualStyleAreas.BackgroundStyle = Janus.Windows.ButtonBar.VisualStyle.Office2007
        Me.bntBarFicha.VisualStyleAreas.ControlBorderStyle = Janus.Windows.ButtonBar.VisualStyle.Office2007
        Me.bntBarFicha.VisualStyleAreas.GroupsStyle = Janus.Windows.ButtonBar.VisualStyle.Office2007
        Me.bntBarFicha.VisualStyleAreas.ItemsStyle = Janus.Windows.ButtonBar.VisualStyle.Office2007
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.text_31)
        Me.Panel1.Controls.Add(Me.text_34)
        Me.Panel1.Controls.Add(Me.LabelEx73)
        Me.Panel1.Controls.Add(Me.text_33)
        Me.Panel1.Controls.Add(Me.LabelEx70)
        Me.Panel1.Controls.Add(Me.LabelEx68)
        Me.Panel1.Controls.Add(Me.LabelEx69)
        Me.Panel1.Controls.Add(Me.LabelEx67)
        Me.Panel1.Controls.Add(Me.LabelEx66)
        Me.Panel1.Controls.Add(Me.LabelEx71)
        Me.Panel1.Controls.Add(Me.text_32)
        Me.Panel1.Controls.Add(Me.LabelEx72)
        Me.Panel1.Controls.Add(Me.LabelEx65)
        Me.Panel1.Controls.Add(Me.LabelEx64)
        Me.Panel1.Controls.Add(Me.LabelEx58)
        Me.Panel1.Controls.Add(Me.LabelEx63)
        Me.Panel1.Controls.Add(Me.LabelEx59)
        Me.Panel1.Controls.Add(Me.LabelEx60)
        Me.Panel1.Controls.Add(Me.LabelEx61)
        Me.Panel1.Controls.Add(Me.LabelEx62)
        Me.Panel1.Controls.Add(Me.text_29)
        Me.Panel1.Controls.Add(Me.text_30)
        Me.Panel1.Controls.Add(Me.text_21)
        Me.Panel1.Controls.Add(Me.text_16)
        Me.Panel1.Controls.Add(Me.text_24)
        Me.Panel1.Controls.Add(Me.text_22)
        Me.Panel1.Controls.Add(Me.text_25)
        Me.Panel1.Controls.Add(Me.text_23)
        Me.Panel1.Controls.Add(Me.text_20)
        Me.Panel1.Controls.Add(Me.text_18)
        Me.Panel1.Controls.Add(Me.text_17)
        Me.Panel1.Controls.Add(Me.text_15)
        Me.Panel1.Controls.Add(Me.LabelEx16)
        Me.Panel1.Controls.Add(Me.LabelEx1)
        Me.Panel1.Controls.Add(Me.LabelEx2)
        Me.Panel1.Controls.Add(Me.LabelEx4)
        Me.Panel1.Controls.Add(Me.text_19)
        Me.Panel1.Controls.Add(Me.LabelEx9)
        Me.Panel1.Controls.Add(Me.LabelEx11)
        Me.Panel1.Controls.Add(Me.LabelEx19)
        Me.Panel1.Controls.Add(Me.LabelEx27)
        Me.Panel1.Controls.Add(Me.LabelEx50)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Size = New System.Drawing.Size(173, 349)
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.Controls.Add(Me.UiTabPage4)
        Me.JTab.Controls.Add(Me.UiTabPage5)
        Me.JTab.Size = New System.Drawing.Size(799, 349)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage4, Me.UiTabPage5})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = CType(4, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = CType(2, Janus.Windows.UI.BackgroundGradientMode)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage5, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage4, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(731, 322)
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(676, 322)
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(603, 322)
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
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
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimir.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimir.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimir.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimir.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimir.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimir.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnImprimir.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnImprimir.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        'TDBGridBTN
        '
        Me.TDBGridBTN.Images.Add(CType(resources.GetObject("TDBGridBTN.Images"), System.Drawing.Image))
        Me.TDBGridBTN.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridBTN.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75
        Me.TDBGridBTN.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridBTN.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridBTN.RowDivider.Color = System.Drawing.Color.Transparent
        Me.TDBGridBTN.RowDivider.Style = CType(0, C1.Win.C1TrueDBGrid.LineStyleEnum)
        Me.TDBGridBTN.Size = New System.Drawing.Size(200, 160)
        Me.TDBGridBTN.PropBag = resources.GetString("TDBGridBTN.PropBag")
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
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateCommon.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnGuardar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnGuardar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class

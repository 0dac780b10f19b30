Imports CLPTextBox.TextBoxEx
Imports System.Windows.Forms
Imports CLPLabel.LabelEx
Imports CLPComboBox.ComboBoxEx
Imports CLPDateTimePicker.DateTimePickerEx
Imports CLPCheckBox.CheckBoxEx
Imports Microsoft.VisualBasic.PowerPacks
Imports PREFormTablaAdvGrid.FormTablaAdvGrid
Imports PREHerramientaBuscarAG

Namespace PREPresupuesto
Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Private WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents BtnBuscarCliente As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents BtnBuscarCfgContador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents BtnCnPago As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents BtnBuscarCliDomicilio As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents BtnBuscarDomicilioEnvio As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents BtnBusquedaEspecial As ComponentFactory.Krypton.Toolkit.KryptonButton


    Friend WithEvents BtnMasUtilidades As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMSMasUtilidades As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ICopiarPresupuesto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INuevaVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IEnviarEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnBuscarPersonalRealizador As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents BtnUnidades As ComponentFactory.Krypton.Toolkit.KryptonButton


    Friend WithEvents BtnVerContador As ComponentFactory.Krypton.Toolkit.KryptonButton

    Friend WithEvents BtnFactor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnAsignarProyecto As ComponentFactory.Krypton.Toolkit.KryptonButton

    Friend WithEvents BtnNIFCliVarios As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx82 As CLPLabel.LabelEx
    Friend WithEvents PersonalRea_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpreanexo_12 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    Friend WithEvents txtpreanexo_11 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpreanexo_10 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbpreanexo_9 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbpreanexo_8 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    Friend WithEvents cmbpreanexo_7 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx29 As CLPLabel.LabelEx
    Friend WithEvents txtpreanexo_2 As DateTimePickerEx
    Friend WithEvents txtpreanexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpreanexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents txtpreanexo_6 As DateTimePickerEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents txtpreanexo_5 As DateTimePickerEx
    Friend WithEvents txtpreanexo_4 As DateTimePickerEx
    Friend WithEvents txtpreanexo_3 As DateTimePickerEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx91 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_20 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx88 As CLPLabel.LabelEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_6 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx72 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_19 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_18 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx71 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx55 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
    Friend WithEvents LabelEx57 As CLPLabel.LabelEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx52 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_16 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_17 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_13 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx31 As CLPLabel.LabelEx
    Friend WithEvents LabelEx25 As CLPLabel.LabelEx
    Friend WithEvents cmbprelinea_15 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtprelinea_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_12 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbprelinea_11 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx24 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_9 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents RadioButConceptosFacturables As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButMaterial As System.Windows.Forms.RadioButton
    Friend WithEvents lblBusqEsp As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_14 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx35 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx36 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_0 As CLPTextBox.TextBoxEx
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GBFactor As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents LabelEx89 As CLPLabel.LabelEx
    Friend WithEvents LabelEx87 As CLPLabel.LabelEx
    Friend WithEvents LabelEx86 As CLPLabel.LabelEx
    Friend WithEvents LabelEx85 As CLPLabel.LabelEx
    Friend WithEvents LabelEx92 As CLPLabel.LabelEx
    Friend WithEvents FactorB_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_2 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorB_1 As CLPTextBox.TextBoxEx
    Friend WithEvents FactorA_1 As CLPTextBox.TextBoxEx
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx76 As CLPLabel.LabelEx
    Friend WithEvents LabelEx73 As CLPLabel.LabelEx
    Friend WithEvents txtpretransporte_12 As DateTimePickerEx
    Friend WithEvents direccionenvio_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_11 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_10 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_9 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_7 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_5 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpretransporte_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx32 As CLPLabel.LabelEx
    Friend WithEvents txtpretransporte_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx34 As CLPLabel.LabelEx
    Friend WithEvents LabelEx43 As CLPLabel.LabelEx
    Friend WithEvents LabelEx44 As CLPLabel.LabelEx
    Friend WithEvents LabelEx45 As CLPLabel.LabelEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents LabelEx50 As CLPLabel.LabelEx
    Friend WithEvents LabelEx51 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents chkprepersonal_3 As CLPCheckBox.CheckBoxEx
    Friend WithEvents personal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprepersonal_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprepersonal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_2 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprepersonal_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx79 As CLPLabel.LabelEx
    Friend WithEvents LabelEx81 As CLPLabel.LabelEx
    Friend WithEvents LabelEx80 As CLPLabel.LabelEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents text_3 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_8 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents text_4 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx40 As CLPLabel.LabelEx
    Friend WithEvents LabelEx38 As CLPLabel.LabelEx
    Friend WithEvents text_6 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents text_5 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_20 As CLPTextBox.TextBoxEx
    Friend WithEvents text_21 As DateTimePickerEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents text_7 As CLPTextBox.TextBoxEx
    Friend WithEvents text_23 As CLPTextBox.TextBoxEx
    Friend WithEvents text_22 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx39 As CLPLabel.LabelEx
    Friend WithEvents text_25 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx41 As CLPLabel.LabelEx
    Friend WithEvents text_24 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx42 As CLPLabel.LabelEx
    Friend WithEvents text_26 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx61 As CLPLabel.LabelEx
    Friend WithEvents LabelEx62 As CLPLabel.LabelEx
    Friend WithEvents LabelEx63 As CLPLabel.LabelEx
    Friend WithEvents LabelEx64 As CLPLabel.LabelEx
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents LabelEx65 As CLPLabel.LabelEx
    Friend WithEvents LabelEx66 As CLPLabel.LabelEx
    Friend WithEvents LabelEx67 As CLPLabel.LabelEx
    Friend WithEvents text_30 As DateTimePickerEx
    Friend WithEvents LabelEx74 As CLPLabel.LabelEx
    Friend WithEvents LabelEx75 As CLPLabel.LabelEx
    Friend WithEvents text_29 As CLPTextBox.TextBoxEx
    Friend WithEvents text_32 As CLPTextBox.TextBoxEx
    Friend WithEvents text_33 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx48 As CLPLabel.LabelEx
    Friend WithEvents text_9 As CLPTextBox.TextBoxEx
    Friend WithEvents text_10 As CLPTextBox.TextBoxEx
    Friend WithEvents text_11 As CLPTextBox.TextBoxEx
    Friend WithEvents text_13 As CLPComboBox.ComboBoxEx
    Friend WithEvents text_14 As CLPTextBox.TextBoxEx
    Friend WithEvents text_15 As CLPTextBox.TextBoxEx
    Friend WithEvents text_16 As CLPTextBox.TextBoxEx
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
    Friend WithEvents text_18 As CLPTextBox.TextBoxEx
    Friend WithEvents text_19 As CLPTextBox.TextBoxEx
    Friend WithEvents text_27 As CLPTextBox.TextBoxEx
    Friend WithEvents text_28 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents LabelEx37 As CLPLabel.LabelEx
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx68 As CLPLabel.LabelEx
    Friend WithEvents LabelEx69 As CLPLabel.LabelEx
    Friend WithEvents LabelEx70 As CLPLabel.LabelEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx77 As CLPLabel.LabelEx
    Friend WithEvents LabelEx78 As CLPLabel.LabelEx
    Friend WithEvents text_12 As CLPTextBox.TextBoxEx
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PersonalRea_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx26 As CLPLabel.LabelEx
    Friend WithEvents LabelEx83 As CLPLabel.LabelEx
    Friend WithEvents LabelEx84 As CLPLabel.LabelEx
    Friend WithEvents text_31 As DateTimePickerEx
    Friend WithEvents IAsignarAllPry As System.Windows.Forms.ToolStripMenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Presupuesto_F_General))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnBuscarPersonal = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCliente = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCfgContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnCnPago = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarCliDomicilio = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBuscarDomicilioEnvio = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnBusquedaEspecial = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnMasUtilidades = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMSMasUtilidades = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ICopiarPresupuesto = New System.Windows.Forms.ToolStripMenuItem
        Me.INuevaVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.IEnviarEmail = New System.Windows.Forms.ToolStripMenuItem
        Me.BtnBuscarPersonalRealizador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.BtnUnidades = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnVerContador = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnFactor = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnAsignarProyecto = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnNIFCliVarios = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx82 = New CLPLabel.LabelEx
        Me.PersonalRea_1 = New CLPTextBox.TextBoxEx
        Me.txtpreanexo_12 = New CLPTextBox.TextBoxEx
        Me.LabelEx33 = New CLPLabel.LabelEx
        Me.txtpreanexo_11 = New CLPTextBox.TextBoxEx
        Me.txtpreanexo_10 = New CLPTextBox.TextBoxEx
        Me.cmbpreanexo_9 = New CLPComboBox.ComboBoxEx
        Me.cmbpreanexo_8 = New CLPComboBox.ComboBoxEx
        Me.LabelEx27 = New CLPLabel.LabelEx
        Me.LabelEx28 = New CLPLabel.LabelEx
        Me.cmbpreanexo_7 = New CLPComboBox.ComboBoxEx
        Me.LabelEx29 = New CLPLabel.LabelEx
        Me.txtpreanexo_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtpreanexo_0 = New CLPTextBox.TextBoxEx
        Me.txtpreanexo_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.txtpreanexo_6 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.txtpreanexo_5 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtpreanexo_4 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtpreanexo_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx91 = New CLPLabel.LabelEx
        Me.txtprelinea_20 = New CLPTextBox.TextBoxEx
        Me.LabelEx88 = New CLPLabel.LabelEx
        Me.LabelEx53 = New CLPLabel.LabelEx
        Me.txtprelinea_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx72 = New CLPLabel.LabelEx
        Me.txtprelinea_19 = New CLPTextBox.TextBoxEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.txtprelinea_18 = New CLPTextBox.TextBoxEx
        Me.LabelEx71 = New CLPLabel.LabelEx
        Me.txtprelinea_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx55 = New CLPLabel.LabelEx
        Me.LabelEx56 = New CLPLabel.LabelEx
        Me.LabelEx57 = New CLPLabel.LabelEx
        Me.LabelEx58 = New CLPLabel.LabelEx
        Me.LabelEx59 = New CLPLabel.LabelEx
        Me.LabelEx49 = New CLPLabel.LabelEx
        Me.LabelEx52 = New CLPLabel.LabelEx
        Me.txtprelinea_16 = New CLPTextBox.TextBoxEx
        Me.txtprelinea_17 = New CLPTextBox.TextBoxEx
        Me.txtprelinea_7 = New CLPTextBox.TextBoxEx
        Me.txtprelinea_8 = New CLPTextBox.TextBoxEx
        Me.txtprelinea_13 = New CLPTextBox.TextBoxEx
        Me.LabelEx31 = New CLPLabel.LabelEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.cmbprelinea_15 = New CLPComboBox.ComboBoxEx
        Me.txtprelinea_4 = New CLPTextBox.TextBoxEx
        Me.txtprelinea_12 = New CLPTextBox.TextBoxEx
        Me.cmbprelinea_11 = New CLPComboBox.ComboBoxEx
        Me.LabelEx30 = New CLPLabel.LabelEx
        Me.txtprelinea_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx24 = New CLPLabel.LabelEx
        Me.txtprelinea_9 = New CLPTextBox.TextBoxEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.RadioButConceptosFacturables = New System.Windows.Forms.RadioButton
        Me.RadioButMaterial = New System.Windows.Forms.RadioButton
        Me.lblBusqEsp = New CLPLabel.LabelEx
        Me.txtprelinea_3 = New CLPTextBox.TextBoxEx
        Me.txtprelinea_14 = New CLPTextBox.TextBoxEx
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.txtprelinea_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx36 = New CLPLabel.LabelEx
        Me.txtprelinea_1 = New CLPTextBox.TextBoxEx
        Me.txtprelinea_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GBFactor = New System.Windows.Forms.GroupBox
        Me.LabelEx90 = New CLPLabel.LabelEx
        Me.LabelEx89 = New CLPLabel.LabelEx
        Me.LabelEx87 = New CLPLabel.LabelEx
        Me.LabelEx86 = New CLPLabel.LabelEx
        Me.LabelEx85 = New CLPLabel.LabelEx
        Me.LabelEx92 = New CLPLabel.LabelEx
        Me.FactorB_2 = New CLPTextBox.TextBoxEx
        Me.FactorA_2 = New CLPTextBox.TextBoxEx
        Me.FactorB_1 = New CLPTextBox.TextBoxEx
        Me.FactorA_1 = New CLPTextBox.TextBoxEx
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx76 = New CLPLabel.LabelEx
        Me.LabelEx73 = New CLPLabel.LabelEx
        Me.txtpretransporte_12 = New CLPDateTimePicker.DateTimePickerEx
        Me.direccionenvio_0 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_11 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_10 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_9 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_8 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_7 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_6 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_5 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_4 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_3 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_2 = New CLPTextBox.TextBoxEx
        Me.txtpretransporte_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.txtpretransporte_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx34 = New CLPLabel.LabelEx
        Me.LabelEx43 = New CLPLabel.LabelEx
        Me.LabelEx44 = New CLPLabel.LabelEx
        Me.LabelEx45 = New CLPLabel.LabelEx
        Me.LabelEx46 = New CLPLabel.LabelEx
        Me.LabelEx47 = New CLPLabel.LabelEx
        Me.LabelEx50 = New CLPLabel.LabelEx
        Me.LabelEx51 = New CLPLabel.LabelEx
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.chkprepersonal_3 = New CLPCheckBox.CheckBoxEx
        Me.personal_1 = New CLPTextBox.TextBoxEx
        Me.txtprepersonal_0 = New CLPTextBox.TextBoxEx
        Me.txtprepersonal_1 = New CLPTextBox.TextBoxEx
        Me.personal_2 = New CLPTextBox.TextBoxEx
        Me.personal_3 = New CLPTextBox.TextBoxEx
        Me.txtprepersonal_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx79 = New CLPLabel.LabelEx
        Me.LabelEx81 = New CLPLabel.LabelEx
        Me.LabelEx80 = New CLPLabel.LabelEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.text_8 = New CLPTextBox.TextBoxEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.text_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx40 = New CLPLabel.LabelEx
        Me.LabelEx38 = New CLPLabel.LabelEx
        Me.text_6 = New CLPComboBox.ComboBoxEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.text_5 = New CLPComboBox.ComboBoxEx
        Me.text_20 = New CLPTextBox.TextBoxEx
        Me.text_21 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.text_7 = New CLPTextBox.TextBoxEx
        Me.text_23 = New CLPTextBox.TextBoxEx
        Me.text_22 = New CLPTextBox.TextBoxEx
        Me.LabelEx39 = New CLPLabel.LabelEx
        Me.text_25 = New CLPTextBox.TextBoxEx
        Me.LabelEx41 = New CLPLabel.LabelEx
        Me.text_24 = New CLPTextBox.TextBoxEx
        Me.LabelEx42 = New CLPLabel.LabelEx
        Me.text_26 = New CLPTextBox.TextBoxEx
        Me.LabelEx61 = New CLPLabel.LabelEx
        Me.LabelEx62 = New CLPLabel.LabelEx
        Me.LabelEx63 = New CLPLabel.LabelEx
        Me.LabelEx64 = New CLPLabel.LabelEx
        Me.LabelEx60 = New CLPLabel.LabelEx
        Me.LabelEx65 = New CLPLabel.LabelEx
        Me.LabelEx66 = New CLPLabel.LabelEx
        Me.LabelEx67 = New CLPLabel.LabelEx
        Me.text_30 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx74 = New CLPLabel.LabelEx
        Me.LabelEx75 = New CLPLabel.LabelEx
        Me.text_29 = New CLPTextBox.TextBoxEx
        Me.text_32 = New CLPTextBox.TextBoxEx
        Me.text_33 = New CLPTextBox.TextBoxEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.LabelEx48 = New CLPLabel.LabelEx
        Me.text_9 = New CLPTextBox.TextBoxEx
        Me.text_10 = New CLPTextBox.TextBoxEx
        Me.text_11 = New CLPTextBox.TextBoxEx
        Me.text_13 = New CLPComboBox.ComboBoxEx
        Me.text_14 = New CLPTextBox.TextBoxEx
        Me.text_15 = New CLPTextBox.TextBoxEx
        Me.text_16 = New CLPTextBox.TextBoxEx
        Me.text_17 = New CLPTextBox.TextBoxEx
        Me.text_18 = New CLPTextBox.TextBoxEx
        Me.text_19 = New CLPTextBox.TextBoxEx
        Me.text_27 = New CLPTextBox.TextBoxEx
        Me.text_28 = New CLPTextBox.TextBoxEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.LabelEx37 = New CLPLabel.LabelEx
        Me.LabelEx54 = New CLPLabel.LabelEx
        Me.LabelEx68 = New CLPLabel.LabelEx
        Me.LabelEx69 = New CLPLabel.LabelEx
        Me.LabelEx70 = New CLPLabel.LabelEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LabelEx77 = New CLPLabel.LabelEx
        Me.LabelEx78 = New CLPLabel.LabelEx
        Me.text_12 = New CLPTextBox.TextBoxEx
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PersonalRea_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx26 = New CLPLabel.LabelEx
        Me.LabelEx83 = New CLPLabel.LabelEx
        Me.LabelEx84 = New CLPLabel.LabelEx
        Me.text_31 = New CLPDateTimePicker.DateTimePickerEx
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
        CType(Me.BtnBuscarPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCfgContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnCnPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarCliDomicilio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBuscarDomicilioEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnBusquedaEspecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnMasUtilidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSMasUtilidades.SuspendLayout()
        CType(Me.BtnBuscarPersonalRealizador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnVerContador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnAsignarProyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnNIFCliVarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMCombo.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        Me.GBFactor.SuspendLayout()
        Me.UiTabPage4.SuspendLayout()
        Me.UiTabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx41)
        Me.SplitContainer2.SplitterDistance = 160
        '
        'SplitContainer3
        '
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
        Me.TBtnEliminar.Location = New System.Drawing.Point(253, 2)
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
        Me.TBtnEditar.Size = New System.Drawing.Size(66, 21)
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
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnNIFCliVarios)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx84)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_31)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx13)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx83)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx26)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_29)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnVerContador)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_24)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_25)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_32)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx42)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_23)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_22)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliDomicilio)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx39)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnCnPago)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_7)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_21)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCfgContador)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx40)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx38)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_6)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_5)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_4)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx6)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_1)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_3)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.BtnBuscarCliente)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx7)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_30)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx75)
        Me.SplitContainer4.Panel2.Controls.Add(Me.LabelEx74)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_20)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_26)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_33)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_8)
        Me.SplitContainer4.Panel2.Controls.Add(Me.text_0)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(972, 160)
        '
        'TDBGrid1
        '
        Me.TDBGrid1.AllowColSelect = True
        Me.TDBGrid1.FetchRowStyles = False
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.MarqueeStyle = CType(4, C1.Win.C1TrueDBGrid.MarqueeEnum)
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(972, 220)
        Me.TDBGrid1.SpringMode = True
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
        Me.bntBarFicha.SelectedItemFormatStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.bntBarFicha.SelectedItemFormatStyle.FontBold = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.SelectedItemFormatStyle.FontItalic = Janus.Windows.ButtonBar.TriState.[True]
        Me.bntBarFicha.Size = New System.Drawing.Size(200, 160)
        Me.bntBarFicha.VisualStyleAreas.BackgroundStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.ControlBorderStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.GroupsStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        Me.bntBarFicha.VisualStyleAreas.ItemsStyle = CType(2, Janus.Windows.ButtonBar.VisualStyle)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.text_12)
        Me.Panel1.Controls.Add(Me.LabelEx78)
        Me.Panel1.Controls.Add(Me.LabelEx77)
        Me.Panel1.Controls.Add(Me.text_9)
        Me.Panel1.Controls.Add(Me.text_10)
        Me.Panel1.Controls.Add(Me.text_11)
        Me.Panel1.Controls.Add(Me.text_13)
        Me.Panel1.Controls.Add(Me.text_14)
        Me.Panel1.Controls.Add(Me.text_15)
        Me.Panel1.Controls.Add(Me.text_16)
        Me.Panel1.Controls.Add(Me.text_17)
        Me.Panel1.Controls.Add(Me.text_18)
        Me.Panel1.Controls.Add(Me.text_19)
        Me.Panel1.Controls.Add(Me.text_27)
        Me.Panel1.Controls.Add(Me.text_28)
        Me.Panel1.Controls.Add(Me.LabelEx16)
        Me.Panel1.Controls.Add(Me.LabelEx19)
        Me.Panel1.Controls.Add(Me.LabelEx20)
        Me.Panel1.Controls.Add(Me.LabelEx22)
        Me.Panel1.Controls.Add(Me.LabelEx23)
        Me.Panel1.Controls.Add(Me.LabelEx37)
        Me.Panel1.Controls.Add(Me.LabelEx54)
        Me.Panel1.Controls.Add(Me.LabelEx68)
        Me.Panel1.Controls.Add(Me.LabelEx69)
        Me.Panel1.Controls.Add(Me.LabelEx70)
        Me.Panel1.Controls.Add(Me.LabelEx18)
        Me.Panel1.Controls.Add(Me.LabelEx48)
        Me.Panel1.Controls.Add(Me.LabelEx60)
        Me.Panel1.Controls.Add(Me.LabelEx61)
        Me.Panel1.Controls.Add(Me.LabelEx62)
        Me.Panel1.Controls.Add(Me.LabelEx63)
        Me.Panel1.Controls.Add(Me.LabelEx64)
        Me.Panel1.Controls.Add(Me.LabelEx65)
        Me.Panel1.Controls.Add(Me.LabelEx66)
        Me.Panel1.Controls.Add(Me.LabelEx67)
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
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage2, Me.UiTabPage1, Me.UiTabPage3, Me.UiTabPage4, Me.UiTabPage5})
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
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(731, 321)
        Me.btnCancelar.StateNormal.Content.LongText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Values.Text = "Cancelar"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(676, 321)
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(603, 321)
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
        Me.TDBGridBTN.PreviewInfo.ZoomFactor = 75.0R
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
        Me.TBtnGuardar.StateNormal.Back.Image = CType(resources.GetObject("TBtnGuardar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnGuardar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnGuardar.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.TBtnGuardar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.TBtnGuardar.StateNormal.Content.ShortText.TextV = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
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
        'TBtnTrazabilidad
        '
        Me.TBtnTrazabilidad.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
End Namespace

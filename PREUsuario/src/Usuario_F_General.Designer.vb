Partial Class Usuario_F_General
    Inherits PREFormFicha.FormFicha


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Usuario_F_General))
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx135 = New CLPLabel.LabelEx
        Me.txtusuanexo_28 = New CLPTextBox.TextBoxEx
        Me.LabelEx132 = New CLPLabel.LabelEx
        Me.txtusuanexo_27 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtusuanexo_25 = New CLPTextBox.TextBoxEx
        Me.cmbusuanexo_26 = New CLPComboBox.ComboBoxEx
        Me.CMCombo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NuevoMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelEx130 = New CLPLabel.LabelEx
        Me.LabelEx131 = New CLPLabel.LabelEx
        Me.LabelEx125 = New CLPLabel.LabelEx
        Me.txtusuanexo_24 = New CLPTextBox.TextBoxEx
        Me.cmbusuanexo_23 = New CLPComboBox.ComboBoxEx
        Me.LabelEx124 = New CLPLabel.LabelEx
        Me.chkusuanexo_22 = New CLPCheckBox.CheckBoxEx
        Me.chkusuanexo_21 = New CLPCheckBox.CheckBoxEx
        Me.LabelEx123 = New CLPLabel.LabelEx
        Me.LabelEx122 = New CLPLabel.LabelEx
        Me.cmbusuanexo_20 = New CLPComboBox.ComboBoxEx
        Me.LabelEx121 = New CLPLabel.LabelEx
        Me.cmbusuanexo_19 = New CLPComboBox.ComboBoxEx
        Me.txtusuanexo_18 = New CLPTextBox.TextBoxEx
        Me.txtusuanexo_17 = New CLPTextBox.TextBoxEx
        Me.txtusuanexo_16 = New CLPTextBox.TextBoxEx
        Me.txtusuanexo_15 = New CLPComboBox.ComboBoxEx
        Me.cmbusuanexo_14 = New CLPComboBox.ComboBoxEx
        Me.cmbusuanexo_13 = New CLPComboBox.ComboBoxEx
        Me.cmbusuanexo_12 = New CLPComboBox.ComboBoxEx
        Me.txtusuanexo_11 = New CLPTextBox.TextBoxEx
        Me.txtusuanexo_10 = New CLPDateTimePicker.DateTimePickerEx
        Me.cmbusuanexo_9 = New CLPComboBox.ComboBoxEx
        Me.cmbusuanexo_8 = New CLPComboBox.ComboBoxEx
        Me.cmbusuanexo_7 = New CLPComboBox.ComboBoxEx
        Me.txtusuanexo_6 = New CLPTextBox.TextBoxEx
        Me.txtusuanexo_5 = New CLPDateTimePicker.DateTimePickerEx
        Me.cmbusuanexo_4 = New CLPComboBox.ComboBoxEx
        Me.txtusuanexo_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx65 = New CLPLabel.LabelEx
        Me.txtusuanexo_2 = New CLPTextBox.TextBoxEx
        Me.LabelEx54 = New CLPLabel.LabelEx
        Me.txtusuanexo_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx53 = New CLPLabel.LabelEx
        Me.LabelEx51 = New CLPLabel.LabelEx
        Me.LabelEx18 = New CLPLabel.LabelEx
        Me.LabelEx50 = New CLPLabel.LabelEx
        Me.LabelEx6 = New CLPLabel.LabelEx
        Me.LabelEx48 = New CLPLabel.LabelEx
        Me.LabelEx35 = New CLPLabel.LabelEx
        Me.LabelEx47 = New CLPLabel.LabelEx
        Me.LabelEx45 = New CLPLabel.LabelEx
        Me.LabelEx40 = New CLPLabel.LabelEx
        Me.LabelEx28 = New CLPLabel.LabelEx
        Me.LabelEx27 = New CLPLabel.LabelEx
        Me.LabelEx5 = New CLPLabel.LabelEx
        Me.LabelEx4 = New CLPLabel.LabelEx
        Me.txtusuanexo_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx2 = New CLPLabel.LabelEx
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.text_7 = New CLPCheckBox.CheckBoxEx
        Me.CMTHerramientaBuscar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMTNuevo = New System.Windows.Forms.ToolStripMenuItem
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbusudomicilio_6 = New CLPComboBox.ComboBoxEx
        Me.txtusudomicilio_2 = New CLPTextBox.TextBoxEx
        Me.cmbusudomicilio_4 = New CLPComboBox.ComboBoxEx
        Me.txtusudomicilio_5 = New CLPTextBox.TextBoxEx
        Me.txtusudomicilio_3 = New CLPTextBox.TextBoxEx
        Me.txtusudomicilio_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx11 = New CLPLabel.LabelEx
        Me.LabelEx7 = New CLPLabel.LabelEx
        Me.LabelEx8 = New CLPLabel.LabelEx
        Me.LabelEx9 = New CLPLabel.LabelEx
        Me.txtusudomicilio_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx10 = New CLPLabel.LabelEx
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbusucontacto_2 = New CLPComboBox.ComboBoxEx
        Me.txtusucontacto_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx19 = New CLPLabel.LabelEx
        Me.txtusucontacto_3 = New CLPTextBox.TextBoxEx
        Me.txtusucontacto_0 = New CLPTextBox.TextBoxEx
        Me.lblEnlazar = New CLPLabel.LabelEx
        Me.LabelEx13 = New CLPLabel.LabelEx
        Me.txtusucontacto_1 = New CLPTextBox.TextBoxEx
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtTipAcogida_1 = New CLPTextBox.TextBoxEx
        Me.TxtTipAcogida_0 = New CLPTextBox.TextBoxEx
        Me.BtnDelTipAcogida = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnAddTipAcogida = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.GC = New DevExpress.XtraGrid.GridControl
        Me.GV = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView
        Me.txtusuacogida_7 = New CLPTextBox.TextBoxEx
        Me.txtusuacogida_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx136 = New CLPLabel.LabelEx
        Me.LabelEx137 = New CLPLabel.LabelEx
        Me.LabelEx105 = New CLPLabel.LabelEx
        Me.txtusuacogida_5 = New CLPTextBox.TextBoxEx
        Me.txtusuacogida_4 = New CLPTextBox.TextBoxEx
        Me.lblacogida = New CLPLabel.LabelEx
        Me.txtusuacogida_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtusuacogida_3 = New CLPTextBox.TextBoxEx
        Me.txtusuacogida_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx15 = New CLPLabel.LabelEx
        Me.txtusuacogida_1 = New CLPTextBox.TextBoxEx
        Me.UiTabPage6 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtusuayuacogida_6 = New CLPTextBox.TextBoxEx
        Me.txtusuayuacogida_5 = New CLPTextBox.TextBoxEx
        Me.txtusuayuacogida_4 = New CLPTextBox.TextBoxEx
        Me.cmbusuayuacogida_3 = New CLPComboBox.ComboBoxEx
        Me.txtusuayuacogida_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtusuayuacogida_1 = New CLPTextBox.TextBoxEx
        Me.txtusuayuacogida_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx71 = New CLPLabel.LabelEx
        Me.LabelEx52 = New CLPLabel.LabelEx
        Me.LabelEx73 = New CLPLabel.LabelEx
        Me.LabelEx36 = New CLPLabel.LabelEx
        Me.LabelEx30 = New CLPLabel.LabelEx
        Me.UiTabPage7 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbusumedintercultural_5 = New CLPComboBox.ComboBoxEx
        Me.cmbusumedintercultural_6 = New CLPComboBox.ComboBoxEx
        Me.cmbusumedintercultural_3 = New CLPComboBox.ComboBoxEx
        Me.txtusumedintercultural_4 = New CLPTextBox.TextBoxEx
        Me.txtusumedintercultural_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtusumedintercultural_1 = New CLPTextBox.TextBoxEx
        Me.txtusumedintercultural_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx76 = New CLPLabel.LabelEx
        Me.LabelEx118 = New CLPLabel.LabelEx
        Me.LabelEx75 = New CLPLabel.LabelEx
        Me.LabelEx74 = New CLPLabel.LabelEx
        Me.LabelEx72 = New CLPLabel.LabelEx
        Me.UiTabPage8 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx139 = New CLPLabel.LabelEx
        Me.txtusuempleo_3 = New CLPTextBox.TextBoxEx
        Me.txtusuempleo_4 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx117 = New CLPLabel.LabelEx
        Me.LabelEx116 = New CLPLabel.LabelEx
        Me.txtusuempleo_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx78 = New CLPLabel.LabelEx
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage9 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtusucurso_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx94 = New CLPLabel.LabelEx
        Me.txtusucurso_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx92 = New CLPLabel.LabelEx
        Me.txtusucurso_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx90 = New CLPLabel.LabelEx
        Me.cmbusucurso_2 = New CLPComboBox.ComboBoxEx
        Me.txtusucurso_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx87 = New CLPLabel.LabelEx
        Me.LabelEx86 = New CLPLabel.LabelEx
        Me.txtusucurso_1 = New CLPTextBox.TextBoxEx
        Me.txtusucurso_0 = New CLPTextBox.TextBoxEx
        Me.UiTabPage10 = New Janus.Windows.UI.Tab.UITabPage
        Me.LabelEx134 = New CLPLabel.LabelEx
        Me.txtusuformacion_9 = New CLPTextBox.TextBoxEx
        Me.txtusuformacion_6 = New CLPTextBox.TextBoxEx
        Me.txtusuformacion_8 = New CLPTextBox.TextBoxEx
        Me.cmbusuformacion_7 = New CLPComboBox.ComboBoxEx
        Me.cmbusuformacion_5 = New CLPComboBox.ComboBoxEx
        Me.LabelEx38 = New CLPLabel.LabelEx
        Me.LabelEx56 = New CLPLabel.LabelEx
        Me.LabelEx101 = New CLPLabel.LabelEx
        Me.LabelEx100 = New CLPLabel.LabelEx
        Me.cmbusuformacion_4 = New CLPComboBox.ComboBoxEx
        Me.cmbusuformacion_3 = New CLPComboBox.ComboBoxEx
        Me.LabelEx99 = New CLPLabel.LabelEx
        Me.txtusuformacion_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx98 = New CLPLabel.LabelEx
        Me.LabelEx97 = New CLPLabel.LabelEx
        Me.txtusuformacion_1 = New CLPTextBox.TextBoxEx
        Me.txtusuformacion_0 = New CLPTextBox.TextBoxEx
        Me.UiTabPage11 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbusuidioma_3 = New CLPComboBox.ComboBoxEx
        Me.LabelEx102 = New CLPLabel.LabelEx
        Me.cmbusuidioma_2 = New CLPComboBox.ComboBoxEx
        Me.LabelEx46 = New CLPLabel.LabelEx
        Me.txtusuidioma_0 = New CLPTextBox.TextBoxEx
        Me.txtusuidioma_1 = New CLPTextBox.TextBoxEx
        Me.text_2 = New CLPTextBox.TextBoxEx
        Me.text_1 = New CLPTextBox.TextBoxEx
        Me.text_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx33 = New CLPLabel.LabelEx
        Me.LabelEx34 = New CLPLabel.LabelEx
        Me.LabelEx37 = New CLPLabel.LabelEx
        Me.UiTabPage12 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtusuaccion_5 = New CLPTextBox.TextBoxEx
        Me.txtusuaccion_4 = New CLPTextBox.TextBoxEx
        Me.txtusuaccion_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx61 = New CLPLabel.LabelEx
        Me.cmbusuaccion_3 = New CLPComboBox.ComboBoxEx
        Me.txtusuaccion_0 = New CLPTextBox.TextBoxEx
        Me.txtusuaccion_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx64 = New CLPLabel.LabelEx
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnUsuario = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.UiTabPage16 = New Janus.Windows.UI.Tab.UITabPage
        Me.chkusucontrato_7 = New CLPCheckBox.CheckBoxEx
        Me.txtusucontrato_4 = New CLPTextBox.TextBoxEx
        Me.LabelEx14 = New CLPLabel.LabelEx
        Me.cmbusucontrato_6 = New CLPComboBox.ComboBoxEx
        Me.cmbusucontrato_5 = New CLPComboBox.ComboBoxEx
        Me.LabelEx16 = New CLPLabel.LabelEx
        Me.LabelEx20 = New CLPLabel.LabelEx
        Me.txtusucontrato_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx3 = New CLPLabel.LabelEx
        Me.txtusucontrato_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx12 = New CLPLabel.LabelEx
        Me.LabelEx1 = New CLPLabel.LabelEx
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.txtusucontrato_1 = New CLPTextBox.TextBoxEx
        Me.txtusucontrato_0 = New CLPTextBox.TextBoxEx
        Me.UiTabPage17 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbusuasesoriapsicologica_9 = New CLPComboBox.ComboBoxEx
        Me.LabelEx62 = New CLPLabel.LabelEx
        Me.cmbusuasesoriapsicologica_7 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriapsicologica_5 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriapsicologica_3 = New CLPComboBox.ComboBoxEx
        Me.LabelEx43 = New CLPLabel.LabelEx
        Me.LabelEx29 = New CLPLabel.LabelEx
        Me.cmbusuasesoriapsicologica_8 = New CLPComboBox.ComboBoxEx
        Me.chkusuasesoriapsicologica_4 = New CLPCheckBox.CheckBoxEx
        Me.LabelEx26 = New CLPLabel.LabelEx
        Me.txtusuasesoriapsicologica_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx22 = New CLPLabel.LabelEx
        Me.LabelEx21 = New CLPLabel.LabelEx
        Me.txtusuasesoriapsicologica_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx17 = New CLPLabel.LabelEx
        Me.txtusuasesoriapsicologica_1 = New CLPTextBox.TextBoxEx
        Me.txtusuasesoriapsicologica_0 = New CLPTextBox.TextBoxEx
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage18 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtusuasesoriajuridica_15 = New CLPTextBox.TextBoxEx
        Me.txtusuasesoriajuridica_14 = New CLPTextBox.TextBoxEx
        Me.cmbusuasesoriajuridica_12 = New CLPComboBox.ComboBoxEx
        Me.LabelEx69 = New CLPLabel.LabelEx
        Me.LabelEx49 = New CLPLabel.LabelEx
        Me.LabelEx119 = New CLPLabel.LabelEx
        Me.LabelEx77 = New CLPLabel.LabelEx
        Me.cmbusuasesoriajuridica_16 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_13 = New CLPComboBox.ComboBoxEx
        Me.LabelEx79 = New CLPLabel.LabelEx
        Me.txtusuasesoriajuridica_2 = New CLPDateTimePicker.DateTimePickerEx
        Me.txtusuasesoriajuridica_1 = New CLPTextBox.TextBoxEx
        Me.txtusuasesoriajuridica_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx55 = New CLPLabel.LabelEx
        Me.cmbusuasesoriajuridica_11 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_8 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_17 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_5 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_10 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_7 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_9 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_6 = New CLPComboBox.ComboBoxEx
        Me.cmbusuasesoriajuridica_4 = New CLPComboBox.ComboBoxEx
        Me.LabelEx44 = New CLPLabel.LabelEx
        Me.cmbusuasesoriajuridica_3 = New CLPComboBox.ComboBoxEx
        Me.LabelEx23 = New CLPLabel.LabelEx
        Me.LabelEx127 = New CLPLabel.LabelEx
        Me.LabelEx42 = New CLPLabel.LabelEx
        Me.LabelEx24 = New CLPLabel.LabelEx
        Me.LabelEx41 = New CLPLabel.LabelEx
        Me.LabelEx25 = New CLPLabel.LabelEx
        Me.LabelEx31 = New CLPLabel.LabelEx
        Me.LabelEx32 = New CLPLabel.LabelEx
        Me.LabelEx39 = New CLPLabel.LabelEx
        Me.UiTabPage19 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtusumediacionvivienda_6 = New CLPTextBox.TextBoxEx
        Me.LabelEx104 = New CLPLabel.LabelEx
        Me.cmbusumediacionvivienda_5 = New CLPComboBox.ComboBoxEx
        Me.cmbusumediacionvivienda_4 = New CLPComboBox.ComboBoxEx
        Me.cmbusumediacionvivienda_3 = New CLPComboBox.ComboBoxEx
        Me.cmbusumediacionvivienda_2 = New CLPComboBox.ComboBoxEx
        Me.LabelEx103 = New CLPLabel.LabelEx
        Me.txtusumediacionvivienda_1 = New CLPTextBox.TextBoxEx
        Me.LabelEx95 = New CLPLabel.LabelEx
        Me.LabelEx96 = New CLPLabel.LabelEx
        Me.txtusumediacionvivienda_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx63 = New CLPLabel.LabelEx
        Me.text_3 = New CLPTextBox.TextBoxEx
        Me.LabelEx60 = New CLPLabel.LabelEx
        Me.text_4 = New CLPTextBox.TextBoxEx
        Me.text_5 = New CLPTextBox.TextBoxEx
        Me.LabelEx57 = New CLPLabel.LabelEx
        Me.text_6 = New CLPTextBox.TextBoxEx
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage
        Me.txtusurelausuario_4 = New CLPTextBox.TextBoxEx
        Me.txtusurelausuario_3 = New CLPTextBox.TextBoxEx
        Me.cmbusurelausuario_2 = New CLPComboBox.ComboBoxEx
        Me.txtusurelausuario_1 = New CLPTextBox.TextBoxEx
        Me.txtusurelausuario_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx70 = New CLPLabel.LabelEx
        Me.LabelEx58 = New CLPLabel.LabelEx
        Me.LabelEx59 = New CLPLabel.LabelEx
        Me.UiTabPage13 = New Janus.Windows.UI.Tab.UITabPage
        Me.chkusuvivienda_13 = New CLPCheckBox.CheckBoxEx
        Me.chkusuvivienda_12 = New CLPCheckBox.CheckBoxEx
        Me.LabelEx112 = New CLPLabel.LabelEx
        Me.txtusuvivienda_11 = New CLPTextBox.TextBoxEx
        Me.LabelEx111 = New CLPLabel.LabelEx
        Me.txtusuvivienda_10 = New CLPTextBox.TextBoxEx
        Me.LabelEx110 = New CLPLabel.LabelEx
        Me.txtusuvivienda_9 = New CLPTextBox.TextBoxEx
        Me.LabelEx109 = New CLPLabel.LabelEx
        Me.cmbusuvivienda_8 = New CLPComboBox.ComboBoxEx
        Me.LabelEx108 = New CLPLabel.LabelEx
        Me.chkusuvivienda_3 = New CLPCheckBox.CheckBoxEx
        Me.chkusuvivienda_6 = New CLPCheckBox.CheckBoxEx
        Me.txtusuvivienda_7 = New CLPTextBox.TextBoxEx
        Me.txtusuvivienda_4 = New CLPTextBox.TextBoxEx
        Me.txtusuvivienda_5 = New CLPTextBox.TextBoxEx
        Me.txtusuvivienda_2 = New CLPTextBox.TextBoxEx
        Me.txtusuvivienda_1 = New CLPTextBox.TextBoxEx
        Me.txtusuvivienda_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx89 = New CLPLabel.LabelEx
        Me.LabelEx107 = New CLPLabel.LabelEx
        Me.LabelEx106 = New CLPLabel.LabelEx
        Me.LabelEx93 = New CLPLabel.LabelEx
        Me.LabelEx91 = New CLPLabel.LabelEx
        Me.LabelEx88 = New CLPLabel.LabelEx
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage14 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbusuasistencia_5 = New CLPComboBox.ComboBoxEx
        Me.LabelEx115 = New CLPLabel.LabelEx
        Me.txtusuasistencia_4 = New CLPTextBox.TextBoxEx
        Me.txtusuasistencia_3 = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx120 = New CLPLabel.LabelEx
        Me.LabelEx114 = New CLPLabel.LabelEx
        Me.txtusuasistencia_2 = New CLPTextBox.TextBoxEx
        Me.txtusuasistencia_1 = New CLPTextBox.TextBoxEx
        Me.txtusuasistencia_0 = New CLPTextBox.TextBoxEx
        Me.LabelEx113 = New CLPLabel.LabelEx
        Me.text_8 = New CLPTextBox.TextBoxEx
        Me.LabelEx126 = New CLPLabel.LabelEx
        Me.GBFechasExcel = New System.Windows.Forms.GroupBox
        Me.BtnGBCancelar = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnGBSiguiente = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.FechaGBFin = New CLPDateTimePicker.DateTimePickerEx
        Me.FechaGBInicio = New CLPDateTimePicker.DateTimePickerEx
        Me.LabelEx129 = New CLPLabel.LabelEx
        Me.LabelEx128 = New CLPLabel.LabelEx
        Me.text_9 = New CLPCheckBox.CheckBoxEx
        Me.text_10 = New CLPComboBox.ComboBoxEx
        Me.LabelEx133 = New CLPLabel.LabelEx
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.UiTabPage15 = New Janus.Windows.UI.Tab.UITabPage
        Me.cmbusuempleoanexo_17 = New CLPComboBox.ComboBoxEx
        Me.cmbusuempleoanexo_14 = New CLPComboBox.ComboBoxEx
        Me.cmbusuempleoanexo_16 = New CLPComboBox.ComboBoxEx
        Me.cmbusuempleoanexo_15 = New CLPComboBox.ComboBoxEx
        Me.cmbusuempleoanexo_13 = New CLPComboBox.ComboBoxEx
        Me.cmbusuempleoanexo_12 = New CLPComboBox.ComboBoxEx
        Me.txtusuempleo_7 = New CLPTextBox.TextBoxEx
        Me.LabelEx85 = New CLPLabel.LabelEx
        Me.LabelEx82 = New CLPLabel.LabelEx
        Me.LabelEx84 = New CLPLabel.LabelEx
        Me.LabelEx83 = New CLPLabel.LabelEx
        Me.LabelEx81 = New CLPLabel.LabelEx
        Me.LabelEx80 = New CLPLabel.LabelEx
        Me.txtusuempleo_1 = New CLPTextBox.TextBoxEx
        Me.txtusuempleo_0 = New CLPTextBox.TextBoxEx
        Me.chkusuempleoanexo_18 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_10 = New CLPCheckBox.CheckBoxEx
        Me.txtusuempleoanexo_11 = New CLPTextBox.TextBoxEx
        Me.chkusuempleoanexo_7 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_4 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_9 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_8 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_6 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_3 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_5 = New CLPCheckBox.CheckBoxEx
        Me.chkusuempleoanexo_2 = New CLPCheckBox.CheckBoxEx
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.txtusuempleoanexo_1 = New CLPTextBox.TextBoxEx
        Me.txtusuempleoanexo_0 = New CLPTextBox.TextBoxEx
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
        Me.CMCombo.SuspendLayout()
        Me.CMTHerramientaBuscar.SuspendLayout()
        Me.UiTabPage2.SuspendLayout()
        Me.UiTabPage3.SuspendLayout()
        Me.UiTabPage5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.BtnDelTipAcogida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnAddTipAcogida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage6.SuspendLayout()
        Me.UiTabPage7.SuspendLayout()
        Me.UiTabPage8.SuspendLayout()
        Me.UiTabPage9.SuspendLayout()
        Me.UiTabPage10.SuspendLayout()
        Me.UiTabPage11.SuspendLayout()
        Me.UiTabPage12.SuspendLayout()
        CType(Me.BtnUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage16.SuspendLayout()
        Me.UiTabPage17.SuspendLayout()
        Me.UiTabPage18.SuspendLayout()
        Me.UiTabPage19.SuspendLayout()
        Me.UiTabPage4.SuspendLayout()
        Me.UiTabPage13.SuspendLayout()
        Me.UiTabPage14.SuspendLayout()
        Me.GBFechasExcel.SuspendLayout()
        CType(Me.BtnGBCancelar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnGBSiguiente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage15.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Size = New System.Drawing.Size(1024, 768)
        Me.SplitContainer1.SplitterDistance = 30
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_10)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GBFechasExcel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_9)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_7)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_6)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx57)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx60)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx37)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx59)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx133)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx126)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx34)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LabelEx33)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_8)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.text_0)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ShapeContainer4)
        Me.SplitContainer2.Size = New System.Drawing.Size(1024, 734)
        Me.SplitContainer2.SplitterDistance = 80
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Size = New System.Drawing.Size(1024, 650)
        Me.SplitContainer3.SplitterDistance = 168
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Size = New System.Drawing.Size(1024, 168)
        Me.SplitContainer4.SplitterDistance = 209
        '
        'TDBGrid1
        '
        Me.TDBGrid1.Images.Add(CType(resources.GetObject("TDBGrid1.Images"), System.Drawing.Image))
        Me.TDBGrid1.PictureHeaderRow = CType(resources.GetObject("TDBGrid1.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGrid1.PreviewInfo.ZoomFactor = 75
        Me.TDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("TDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGrid1.Size = New System.Drawing.Size(811, 168)
        Me.TDBGrid1.PropBag = resources.GetString("TDBGrid1.PropBag")
        '
        'JTab
        '
        Me.JTab.Controls.Add(Me.UiTabPage5)
        Me.JTab.Controls.Add(Me.UiTabPage6)
        Me.JTab.Controls.Add(Me.UiTabPage15)
        Me.JTab.Controls.Add(Me.UiTabPage12)
        Me.JTab.Controls.Add(Me.UiTabPage18)
        Me.JTab.Controls.Add(Me.UiTabPage1)
        Me.JTab.Controls.Add(Me.UiTabPage2)
        Me.JTab.Controls.Add(Me.UiTabPage3)
        Me.JTab.Controls.Add(Me.UiTabPage7)
        Me.JTab.Controls.Add(Me.UiTabPage8)
        Me.JTab.Controls.Add(Me.UiTabPage9)
        Me.JTab.Controls.Add(Me.UiTabPage10)
        Me.JTab.Controls.Add(Me.UiTabPage11)
        Me.JTab.Controls.Add(Me.UiTabPage16)
        Me.JTab.Controls.Add(Me.UiTabPage17)
        Me.JTab.Controls.Add(Me.UiTabPage19)
        Me.JTab.Controls.Add(Me.UiTabPage4)
        Me.JTab.Controls.Add(Me.UiTabPage13)
        Me.JTab.Controls.Add(Me.UiTabPage14)
        Me.JTab.Size = New System.Drawing.Size(1024, 478)
        Me.JTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage5, Me.UiTabPage6, Me.UiTabPage15, Me.UiTabPage12, Me.UiTabPage18, Me.UiTabPage1, Me.UiTabPage2, Me.UiTabPage3, Me.UiTabPage7, Me.UiTabPage8, Me.UiTabPage9, Me.UiTabPage10, Me.UiTabPage11, Me.UiTabPage16, Me.UiTabPage17, Me.UiTabPage19, Me.UiTabPage4, Me.UiTabPage13, Me.UiTabPage14})
        Me.JTab.TabsStateStyles.HotFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColor = System.Drawing.Color.Yellow
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JTab.TabsStateStyles.PressedFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.JTab.TabsStateStyles.PressedFormatStyle.ForeColor = System.Drawing.Color.Black
        Me.JTab.TabStripFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.JTab.TabStripFormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Horizontal
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage14, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage13, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage4, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage19, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage17, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage16, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage11, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage10, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage9, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage8, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage7, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage3, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage2, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage1, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage18, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage12, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage15, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage6, 0)
        Me.JTab.Controls.SetChildIndex(Me.UiTabPage5, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnAceptar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnCancelar, 0)
        Me.JTab.Controls.SetChildIndex(Me.btnNuevaRela, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(948, 451)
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
        Me.btnAceptar.Location = New System.Drawing.Point(872, 451)
        Me.btnAceptar.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAceptar.StateNormal.Border.Rounding = 4
        Me.btnAceptar.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAceptar.Values.Text = "Aceptar"
        '
        'btnNuevaRela
        '
        Me.btnNuevaRela.Location = New System.Drawing.Point(784, 451)
        Me.btnNuevaRela.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNuevaRela.StateNormal.Border.Rounding = 4
        Me.btnNuevaRela.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevaRela.Values.Text = "Nuevo reg."
        '
        'KryptonPanelToolBarFicha
        '
        Me.KryptonPanelToolBarFicha.Size = New System.Drawing.Size(1024, 25)
        Me.KryptonPanelToolBarFicha.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateCommon.Color2 = System.Drawing.Color.Transparent
        Me.KryptonPanelToolBarFicha.StateDisabled.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonPanelToolBarFicha.StateNormal.Color1 = System.Drawing.Color.Orange
        Me.KryptonPanelToolBarFicha.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanelToolBarFicha.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        '
        'TBtnAceptar
        '
        Me.TBtnAceptar.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateCommon.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateCommon.Back.Image = CType(resources.GetObject("TBtnAceptar.StateCommon.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StateNormal.Back.Image = CType(resources.GetObject("TBtnAceptar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnAceptar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnAceptar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnAceptar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnAceptar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnAceptar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnAceptar.StatePressed.Back.Image = CType(resources.GetObject("TBtnAceptar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnAceptar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnAceptar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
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
        Me.TBtnEliminar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEliminar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEliminar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEliminar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEliminar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEliminar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEliminar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEliminar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEliminar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEliminar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEliminar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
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
        Me.TBtnEditar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEditar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StateNormal.Back.Image = CType(resources.GetObject("TBtnEditar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnEditar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnEditar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnEditar.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnEditar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnEditar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnEditar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnEditar.StatePressed.Back.Image = CType(resources.GetObject("TBtnEditar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnEditar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnEditar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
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
        Me.TBtnNuevo.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StateNormal.Back.Image = CType(resources.GetObject("TBtnNuevo.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnNuevo.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnNuevo.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnNuevo.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnNuevo.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnNuevo.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnNuevo.StatePressed.Back.Image = CType(resources.GetObject("TBtnNuevo.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnNuevo.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnNuevo.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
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
        Me.TBtnCerrar.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnCerrar.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StateNormal.Back.Image = CType(resources.GetObject("TBtnCerrar.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnCerrar.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnCerrar.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnCerrar.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnCerrar.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnCerrar.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnCerrar.StatePressed.Back.Image = CType(resources.GetObject("TBtnCerrar.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnCerrar.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnCerrar.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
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
        Me.TBtnImprimirCuadricula.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StateNormal.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StateNormal.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StateNormal.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.MediumBlue
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TBtnImprimirCuadricula.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color1 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.Color2 = System.Drawing.Color.Transparent
        Me.TBtnImprimirCuadricula.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.TBtnImprimirCuadricula.StatePressed.Back.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.TBtnImprimirCuadricula.StatePressed.Back.Image = CType(resources.GetObject("TBtnImprimirCuadricula.StatePressed.Back.Image"), System.Drawing.Image)
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.TBtnImprimirCuadricula.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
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
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
    End Sub

End Class

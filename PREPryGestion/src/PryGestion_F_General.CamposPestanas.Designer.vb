Imports CLPLabel
Imports CLPTextBox
Imports CLPComboBox
Imports CLPCheckBox
Imports CLPDateTimePicker

Partial Public Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage6 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage7 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents text_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_1 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents txtprycontratomantenimiento_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents txtprycontratomantenimiento_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents cmbprycontratomantenimiento_2 As CLPComboBox.ComboBoxEx
    Friend WithEvents txtprycontratomantenimiento_8 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtprycontratomantenimiento_7 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents text_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx47 As CLPLabel.LabelEx
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents UiTabPage11 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage12 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage13 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents txtrlprycli_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlprycli_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlprycli_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCliente As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents cliente_1 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlpryper_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlpryper_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlpryper_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarPersonal1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents proveedor_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlprypro_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlprypro_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtrlprypro_2 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarProveedor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx55 As CLPLabel.LabelEx
    Friend WithEvents txtprycontratomantenimiento_9 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnBuscarCliente_Mantenimiento As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents UiTabPage14 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents personal_6 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_5 As CLPTextBox.TextBoxEx
    Friend WithEvents cliente_2 As CLPTextBox.TextBoxEx
    Friend WithEvents proveedor_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprycontratomantenimiento_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprycontratomantenimiento_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprycontratomantenimiento_4 As CLPTextBox.TextBoxEx
    Friend WithEvents cliente_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprycontratomantenimiento_5 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage15 As Janus.Windows.UI.Tab.UITabPage
End Class

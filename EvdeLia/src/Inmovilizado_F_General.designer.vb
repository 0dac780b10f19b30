#Region "Librerías"
Imports CLPTextBox
Imports DevExpress.XtraEditors
	
#End Region
Partial Public Class Inmovilizado_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents txtinmanexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents txtinmanexo_6 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbinmanexo_8 As CLPComboBox.ComboBoxEx
    Friend WithEvents chkinmanexo_4 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtinmanexo_9 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmanexo_7 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents txtinmanexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents txtinmanexo_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents proveedor_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmanexo_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_0 As CLPTextBox.TextBoxEx
    Friend WithEvents text_2 As CLPTextBox.TextBoxEx
    Friend WithEvents text_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtinmgarantia_10 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtinmgarantia_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmgarantia_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents txtinmgarantia_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmgarantia_4 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmgarantia_7 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents txtinmgarantia_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents txtinmgarantia_9 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents txtinmgarantia_8 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents txtinmgarantia_5 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbinmcontrolaveria_6 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents txtinmcontrolaveria_4 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtinmcontrolaveria_5 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtinmcontrolaveria_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents txtinmcontrolaveria_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx24 As CLPLabel.LabelEx
    Friend WithEvents LabelEx25 As CLPLabel.LabelEx
    Friend WithEvents txtinmcontrolaveria_0 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents personal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmcontrolaveria_8 As CLPTextBox.TextBoxEx
    Friend WithEvents proveedor2_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmcontrolaveria_7 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents cmbinmmantenimiento_4 As CLPComboBox.ComboBoxEx
    Friend WithEvents personal2_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents txtinmmantenimiento_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmmantenimiento_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmmantenimiento_6 As CLPTextBox.TextBoxEx
    Friend WithEvents txtinmmantenimiento_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx73 As CLPLabel.LabelEx
    Friend WithEvents lblEstadoPer As CLPLabel.LabelEx
    Friend WithEvents lblEnlazador2 As CLPLabel.LabelEx
End Class

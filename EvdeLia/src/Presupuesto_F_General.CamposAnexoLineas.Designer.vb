Partial Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CMCombo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents cmbpreanexo_8 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    Friend WithEvents cmbpreanexo_7 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx29 As CLPLabel.LabelEx
    Friend WithEvents txtpreanexo_2 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtpreanexo_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpreanexo_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpreanexo_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents txtpreanexo_6 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents txtpreanexo_5 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtpreanexo_4 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents txtpreanexo_3 As CLPDateTimePicker.DateTimePickerEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents BtnBuscarPersonal As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents RadioButConceptosFacturables As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButMaterial As System.Windows.Forms.RadioButton
    Friend WithEvents BtnBusquedaEspecial As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtprelinea_5 As CLPTextBox.TextBoxEx
    Friend WithEvents lblBusqEsp As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_3 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_14 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx35 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_2 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx36 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_1 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprelinea_12 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbprelinea_11 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_10 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx24 As CLPLabel.LabelEx
    Friend WithEvents txtprelinea_9 As CLPTextBox.TextBoxEx
End Class

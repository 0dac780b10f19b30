Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents cmbmatanexo_11 As CLPComboBox.ComboBoxEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx90 As CLPLabel.LabelEx
    Friend WithEvents txtmatanexo_8 As CLPTextBox.TextBoxEx
    Friend WithEvents txtmatanexo_19 As CLPTextBox.TextBoxEx
    Friend WithEvents cmbmatanexo_6 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbmatanexo_5 As CLPComboBox.ComboBoxEx
    Friend WithEvents cmbmatanexo_4 As CLPComboBox.ComboBoxEx

End Class

Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents chkmatanexo_23 As CLPCheckBox.CheckBoxEx
    Friend WithEvents txtmatanexo_21 As CLPTextBox.TextBoxEx
End Class

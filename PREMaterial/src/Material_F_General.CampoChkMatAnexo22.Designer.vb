Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents chkmatanexo_22 As CLPCheckBox.CheckBoxEx

End Class

Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton

End Class

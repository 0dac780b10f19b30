Partial Class Material_F_General
    Inherits PREFormFicha.FormFicha

    Friend WithEvents LabelEx82 As CLPLabel.LabelEx
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtmatanexo_20 As CLPTextBox.TextBoxEx
End Class

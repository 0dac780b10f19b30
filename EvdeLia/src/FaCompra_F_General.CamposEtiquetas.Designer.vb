Partial Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents LabelEx11 As CLPLabel.LabelEx
    Friend WithEvents LabelEx16 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents LabelEx24 As CLPLabel.LabelEx
    Friend WithEvents LabelEx26 As CLPLabel.LabelEx
    Friend WithEvents LabelEx37 As CLPLabel.LabelEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents LabelEx17 As CLPLabel.LabelEx
    Friend WithEvents LabelEx22 As CLPLabel.LabelEx
    Friend WithEvents LabelEx3 As CLPLabel.LabelEx
    Friend WithEvents LabelEx45 As CLPLabel.LabelEx
    Friend WithEvents CMTNuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelEx25 As CLPLabel.LabelEx
    Friend WithEvents LabelEx49 As CLPLabel.LabelEx
    Friend WithEvents LabelEx52 As CLPLabel.LabelEx
    Friend WithEvents LabelEx27 As CLPLabel.LabelEx
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelEx60 As CLPLabel.LabelEx
    Friend WithEvents LabelEx58 As CLPLabel.LabelEx
    Friend WithEvents LabelEx59 As CLPLabel.LabelEx
    Friend WithEvents LabelEx53 As CLPLabel.LabelEx
    Friend WithEvents LabelEx54 As CLPLabel.LabelEx
    Friend WithEvents LabelEx55 As CLPLabel.LabelEx
    Friend WithEvents LabelEx56 As CLPLabel.LabelEx
End Class

Partial Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NuevoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx28 As CLPLabel.LabelEx
    Friend WithEvents LabelEx29 As CLPLabel.LabelEx
    Friend WithEvents LabelEx31 As CLPLabel.LabelEx
    Friend WithEvents LabelEx39 As CLPLabel.LabelEx
    Friend WithEvents LabelEx40 As CLPLabel.LabelEx
    Friend WithEvents LabelEx41 As CLPLabel.LabelEx
    Friend WithEvents LabelEx42 As CLPLabel.LabelEx
    Friend WithEvents LabelEx43 As CLPLabel.LabelEx
    Friend WithEvents LabelEx44 As CLPLabel.LabelEx
    Friend WithEvents LabelEx14 As CLPLabel.LabelEx
    Friend WithEvents LabelEx15 As CLPLabel.LabelEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents LabelEx30 As CLPLabel.LabelEx
    Friend WithEvents LabelEx32 As CLPLabel.LabelEx
    Friend WithEvents LabelEx33 As CLPLabel.LabelEx
    Friend WithEvents LabelEx34 As CLPLabel.LabelEx
    Friend WithEvents LabelEx36 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage4 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents LabelEx6 As CLPLabel.LabelEx
    Friend WithEvents LabelEx12 As CLPLabel.LabelEx
    Friend WithEvents LabelEx18 As CLPLabel.LabelEx
    Friend WithEvents LabelEx5 As CLPLabel.LabelEx
    Friend WithEvents LabelEx2 As CLPLabel.LabelEx
    Friend WithEvents LabelEx1 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx4 As CLPLabel.LabelEx
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CfgTelmeTo
    Inherits PREFormTablaTipo.FormTablaTipo

    Friend WithEvents rbDatosSTI As System.Windows.Forms.RadioButton
End Class

''' <summary>
''' Adds only the rbDatosSTI radio button, declared in the designer part, to FrmTablaTipo.
''' </summary>
Public Class CfgTelmeTo
    Inherits PREFormTablaTipo.FrmTablaTipo

End Class

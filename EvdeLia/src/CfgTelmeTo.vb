''' <summary>
''' Adds only the rbDatosSTI radio button, declared in the designer part, to FormTablaTipo.
''' </summary>
Public Class CfgTelmeTo
    Inherits PREFormTablaTipo.FormTablaTipo

End Class

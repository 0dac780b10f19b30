''' <summary>
''' Etiqueta de las fichas: una Label, sin nada más que los formularios usen.
''' </summary>
Public Class LabelEx
    Inherits System.Windows.Forms.Label

End Class

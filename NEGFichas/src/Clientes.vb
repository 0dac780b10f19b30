''' <summary>
''' Declares a public class with no members, fields or behaviour.
''' </summary>
Public Class Clientes

End Class

' Databases of these tests (EAPRUEBA_CD / _CS, the data one filled with Esquema.sql): ../Comun/BaseDatos.vb.
Public Class BaseDatosEA
    Inherits BaseDatosPruebas

    Public Const BaseDatos As String = "EAPRUEBA_CD"

    Public Sub New()
        MyBase.New(BaseDatos, "EAPRUEBA_CS", "EA.Tests.Esquema.sql")
    End Sub

    Public Shared Overloads Function Valor(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Return Valor(BaseDatos, sql, valores)
    End Function
End Class

<CollectionDefinition("BaseDatosEA")>
Public Class ColeccionBaseDatosEA
    Implements ICollectionFixture(Of BaseDatosEA)
End Class

' Databases PERSONALPRUEBA_CD / _CS loaded with the real scripts of database/ (../Comun/BaseDatosScripts.vb).
Public Class BaseDatosPersonal
    Inherits BaseDatosScripts

    ''' <summary>
    ''' The test database's name is shared, so Dato and the tests that call
    ''' BaseDatosPruebas.Ejecutar directly reach the same database this fixture builds.
    ''' </summary>
    Public Const BaseDatos As String = "PERSONALPRUEBA_CD"

    Public Sub New()
        MyBase.New(BaseDatos, "PERSONALPRUEBA_CS", "SegPersonal")
    End Sub

    Public Shared Function Dato(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Return Valor(BaseDatos, sql, valores)
    End Function
End Class

<CollectionDefinition("BaseDatosPersonal")>
Public Class ColeccionBaseDatosPersonal
    Implements ICollectionFixture(Of BaseDatosPersonal)
End Class

' Databases RESIDENCIATEST_CD / RESIDENCIATEST_CS (../Comun/BaseDatos.vb) with the program's own scripts
' database/CODE_DESARROLLO_CD/005_Maestros.sql and 090_Residencia.sql, and the tables of 001_Empresa.sql they read.
Public Class BaseDatosResidencia
    Inherits BaseDatosPruebas

    Public Const BaseDatos As String = "RESIDENCIATEST_CD"

    Public Sub New()
        MyBase.New(BaseDatos, "RESIDENCIATEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Ejecutar("CREATE TABLE Consulta (idConsulta int NOT NULL PRIMARY KEY, idUsuario int NULL, NombreForm nvarchar(200) NULL, NombreConsulta nvarchar(200) NULL, Predefinida bit NULL)")
        Ejecutar("CREATE TABLE CfgInforme (idCfgInforme int NOT NULL PRIMARY KEY, idCfgCampo int NULL, NombreInterno nvarchar(100) NULL, NombreExterno nvarchar(100) NULL, RutaInforme nvarchar(200) NULL, SQLValido nvarchar(200) NULL, NCopias int NULL, VistaPrevia bit NULL, idCfgTipInforme int NULL)")
        For Each guion As String In {"005_Maestros.sql", "090_Residencia.sql"}
            Using s As Stream = GetType(BaseDatosResidencia).Assembly.GetManifestResourceStream(guion)
                EjecutarScript(BDDatos, New StreamReader(s).ReadToEnd)
            End Using
        Next
    End Sub

    Public Shared Function Leer(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Return Valor(BaseDatos, sql, valores)
    End Function
End Class

<CollectionDefinition("BaseDatosResidencia")>
Public Class ColeccionBaseDatosResidencia
    Implements ICollectionFixture(Of BaseDatosResidencia)
End Class

' Databases PROYECTOSPRUEBA_CD / _CS (../Comun/BaseDatos.vb) loaded with the real scripts of database/ (every
' CODE_DESARROLLO_CD and _CS script in name order), and the administrators' permission table built from the menu
' rows as the main window hands it to the record forms.
Public Class BaseDatosProyectos
    Inherits BaseDatosPruebas

    Public Const BaseDatos As String = "PROYECTOSPRUEBA_CD"
    Public Const TablaSeguridad As String = "SegProyectos"

    Public Sub New()
        MyBase.New(BaseDatos, "PROYECTOSPRUEBA_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Dim raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "database"))
        For Each par In {({"CODE_DESARROLLO_CD", BDDatos}), ({"CODE_DESARROLLO_CS", BDSeguridad})}
            For Each f As String In Directory.GetFiles(Path.Combine(raiz, par(0)), "*.sql").OrderBy(Function(n) n, StringComparer.Ordinal)
                ' Batch by batch as up.sh loads them: a batch that fails (another area's table made twice) leaves the rest.
                For Each lote As String In Text.RegularExpressions.Regex.Split(File.ReadAllText(f), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                    Try
                        If lote.Trim <> "" Then Ejecutar(par(1), lote)
                    Catch ex As SqlClient.SqlException
                    End Try
                Next
            Next
        Next
        Ejecutar("SELECT CfgCampo.idCfgCampo, NombreInterno, NombreExterno, idCfgCampoPadre, idCfgTipoCampo, Orden, idCfgTipoFicha, " &
                 "Ver, Crear, Modificar, Eliminar, Imprimir, Exportar INTO " & TablaSeguridad & " FROM " & BDSeguridad & ".dbo.CfgCampo CfgCampo " &
                 "INNER JOIN " & BDSeguridad & ".dbo.CfgRGruCam CfgRGruCam ON CfgCampo.idCfgCampo = CfgRGruCam.idCfgCampo WHERE CfgRGruCam.idCfgGrupo = 1")
    End Sub

    ''' <summary>The permission table as the main window hands it to CargaFormulario.</summary>
    Public Function Seguridad() As DataTable
        Dim dt As DataTable = Consultar("SELECT * FROM " & TablaSeguridad)
        dt.TableName = TablaSeguridad
        Return dt
    End Function

    Public Shared Function Dato(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Return Valor(BaseDatos, sql, valores)
    End Function
End Class

<CollectionDefinition("BaseDatosProyectos")>
Public Class ColeccionBaseDatosProyectos
    Implements ICollectionFixture(Of BaseDatosProyectos)
End Class

' Databases STOCKPRUEBA_CD / _CS (../Comun/BaseDatos.vb) loaded with the real scripts of database/, and the second
' shop's STOCKPRUEBA_TIENDA2_CD from database/CODE_TIENDA2_CD, the shops' CfgEmpSede rows pointing at them here; the
' administrator's permission table that the main window hands to a record form, made from the menu rows.
Public Class BaseDatosStock
    Inherits BaseDatosPruebas

    Public Const BaseDatos As String = "STOCKPRUEBA_CD"
    Public Const BaseDatosTienda As String = "STOCKPRUEBA_TIENDA2_CD"
    Public Const TablaSeguridad As String = "SegStockTest"

    Public Sub New()
        MyBase.New(BaseDatos, "STOCKPRUEBA_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Dim raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "database"))
        Ejecutar("master", "IF DB_ID('" & BaseDatosTienda & "') IS NOT NULL DROP DATABASE " & BaseDatosTienda)
        Ejecutar("master", "CREATE DATABASE " & BaseDatosTienda)
        For Each par In {({"CODE_DESARROLLO_CD", BDDatos}), ({"CODE_DESARROLLO_CS", BDSeguridad}), ({"CODE_TIENDA2_CD", BaseDatosTienda})}
            For Each f As String In Directory.GetFiles(Path.Combine(raiz, par(0)), "*.sql").OrderBy(Function(n) n, StringComparer.Ordinal)
                EjecutarScript(par(1), File.ReadAllText(f))
            Next
        Next
        Ejecutar("SELECT *, CAST(1 AS BIT) AS Ver, CAST(1 AS BIT) AS Crear, CAST(1 AS BIT) AS Modificar, CAST(1 AS BIT) AS Eliminar, " &
                 "CAST(1 AS BIT) AS Imprimir, CAST(1 AS BIT) AS Exportar INTO " & TablaSeguridad & " FROM " & BDSeguridad & ".dbo.CfgCampo")
        Ejecutar(BDDatos, "UPDATE CfgEmpSede SET IP = @p0, BBDDDatos = CASE idCfgEmpSede WHEN 1 THEN @p1 ELSE @p2 END", Servidor, BDDatos, BaseDatosTienda)
    End Sub
End Class

<CollectionDefinition("BaseDatosStock")>
Public Class ColeccionBaseDatosStock
    Implements ICollectionFixture(Of BaseDatosStock)
End Class

' Databases COBROSPRUEBA_CD / _CS (../Comun/BaseDatos.vb) loaded with the real scripts of database/ (every
' CODE_DESARROLLO_CD and _CS script in name order), and the administrators' permission table built from the menu
' rows as the main window hands it to the record forms.
Imports System.Text.RegularExpressions

Public Class BaseDatosCobros
    Inherits BaseDatosPruebas

    Public Const BaseDatos As String = "COBROSPRUEBA_CD"
    Public Const TablaSeguridad As String = "SegCobros"
    Public Const BaseDatosTienda As String = "COBROSPRUEBA_TIENDA2_CD"

    Public Sub New()
        MyBase.New(BaseDatos, "COBROSPRUEBA_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Dim raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "database"))
        For Each par In {({"CODE_DESARROLLO_CD", BDDatos}), ({"CODE_DESARROLLO_CS", BDSeguridad})}
            For Each f As String In Directory.GetFiles(Path.Combine(raiz, par(0)), "*.sql").OrderBy(Function(n) n, StringComparer.Ordinal)
                EjecutarScript(par(1), File.ReadAllText(f))
            Next
        Next
        ' The second shop: its database from database/CODE_TIENDA2_CD, its CfgEmpSede row pointing at it here.
        Ejecutar("master", "IF DB_ID('" & BaseDatosTienda & "') IS NOT NULL DROP DATABASE " & BaseDatosTienda)
        Ejecutar("master", "CREATE DATABASE " & BaseDatosTienda)
        For Each f As String In Directory.GetFiles(Path.Combine(raiz, "CODE_TIENDA2_CD"), "*.sql")
            EjecutarScript(BaseDatosTienda, File.ReadAllText(f))
        Next
        Ejecutar("UPDATE CfgEmpSede SET IP = '" & Servidor & "', BBDDDatos = CASE idCfgEmpSede WHEN 1 THEN '" & BDDatos & "' ELSE '" & BaseDatosTienda & "' END")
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

    ''' <summary>The rows a query reads from the data database.</summary>
    Public Shared Function Tabla(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(sql, "Data Source=" & Servidor & ";Initial Catalog=" & BaseDatos & ";User ID=sa;Password=desarrollo")
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Public Shared Overloads Function Valor(ByVal sql As String) As Object
        Return Valor(BaseDatos, sql)
    End Function
End Class

<CollectionDefinition("BaseDatosCobros")>
Public Class ColeccionBaseDatosCobros
    Implements ICollectionFixture(Of BaseDatosCobros)
End Class

' Databases COBROSPRUEBA_CD / _CS loaded with the real scripts of database/ (../Comun/BaseDatosScripts.vb), and the
' second shop's.
Imports System.Text.RegularExpressions

Public Class BaseDatosCobros
    Inherits BaseDatosScripts

    Public Const BaseDatos As String = "COBROSPRUEBA_CD"
    Public Const BaseDatosTienda As String = "COBROSPRUEBA_TIENDA2_CD"

    Public Sub New()
        MyBase.New(BaseDatos, "COBROSPRUEBA_CS", "SegCobros")
    End Sub

    Protected Overrides Sub Preparar()
        MyBase.Preparar()
        ' The second shop: its database from database/CODE_TIENDA2_CD, its CfgEmpSede row pointing at it here.
        Ejecutar("master", "IF DB_ID('" & BaseDatosTienda & "') IS NOT NULL DROP DATABASE " & BaseDatosTienda)
        Ejecutar("master", "CREATE DATABASE " & BaseDatosTienda)
        For Each f As String In Directory.GetFiles(Path.Combine(Raiz, "CODE_TIENDA2_CD"), "*.sql")
            EjecutarScript(BaseDatosTienda, File.ReadAllText(f))
        Next
        Ejecutar("UPDATE CfgEmpSede SET IP = '" & Servidor & "', BBDDDatos = CASE idCfgEmpSede WHEN 1 THEN '" & BDDatos & "' ELSE '" & BaseDatosTienda & "' END")
    End Sub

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

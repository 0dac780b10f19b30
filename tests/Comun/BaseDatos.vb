' Test databases on the SQL Server stand-in (stubs/SqlServer/up.sh; 127.0.0.1, port STANDIN_PORT or 14330), made
' anew for each test project, and gest_bd.cfg beside the assemblies pointing at them while the tests run; the
' previous gest_bd.cfg is put back afterwards. Each project's fixture inherits this one with its database names,
' its schema (an embedded GO-separated script) and what it adds in Preparar.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class BaseDatosPruebas
    Implements IDisposable

    Public Shared ReadOnly Servidor As String = "127.0.0.1," & If(Environment.GetEnvironmentVariable("STANDIN_PORT"), "14330")
    Public ReadOnly BDDatos As String
    Public ReadOnly BDSeguridad As String

    Private ReadOnly mRutaCfg As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gest_bd.cfg")
    Private ReadOnly mCfgAnterior As String

    Protected Sub New(ByVal bdDatos As String, ByVal bdSeguridad As String, Optional ByVal esquema As String = Nothing)
        Me.BDDatos = bdDatos
        Me.BDSeguridad = bdSeguridad
        mCfgAnterior = If(File.Exists(mRutaCfg), File.ReadAllText(mRutaCfg), Nothing)
        File.WriteAllLines(mRutaCfg, {Servidor, bdDatos, bdSeguridad})
        Try
            For Each bd As String In {bdDatos, bdSeguridad}
                Ejecutar("master", "IF DB_ID('" & bd & "') IS NOT NULL DROP DATABASE " & bd)
                Ejecutar("master", "CREATE DATABASE " & bd)
            Next
            If esquema IsNot Nothing Then
                Using s As Stream = GetType(BaseDatosPruebas).Assembly.GetManifestResourceStream(esquema)
                    EjecutarScript(bdDatos, New StreamReader(s).ReadToEnd)
                End Using
            End If
            Preparar()
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    ''' <summary>What the project adds to the new databases.</summary>
    Protected Overridable Sub Preparar()
    End Sub

    ''' <summary>Runs a script batch by batch, split on its GO lines.</summary>
    Public Shared Sub EjecutarScript(ByVal bd As String, ByVal script As String)
        For Each lote As String In Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            If lote.Trim <> "" Then Ejecutar(bd, lote)
        Next
    End Sub

    Public Shared Sub Ejecutar(ByVal bd As String, ByVal sql As String, ByVal ParamArray valores() As Object)
        Using cn As New SqlConnection(CadenaConexion(bd)), cmd As New SqlCommand(sql, cn)
            Parametros(cmd, valores)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Function Valor(ByVal bd As String, ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(CadenaConexion(bd)), cmd As New SqlCommand(sql, cn)
            Parametros(cmd, valores)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs a statement on the data database.</summary>
    Public Sub Ejecutar(ByVal sql As String)
        Ejecutar(BDDatos, sql)
    End Sub

    ''' <summary>The rows a query reads from the data database.</summary>
    Public Function Consultar(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(sql, CadenaConexion(BDDatos))
            Parametros(da.SelectCommand, valores)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>The values of @p0, @p1 ... of a statement, as parameters.</summary>
    Private Shared Sub Parametros(ByVal cmd As SqlCommand, ByVal valores() As Object)
        For i As Integer = 0 To valores.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, valores(i))
        Next
    End Sub

    Private Shared Function CadenaConexion(ByVal bd As String) As String
        Return "Data Source=" & Servidor & ";Initial Catalog=" & bd & ";User ID=sa;Password=desarrollo"
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        If mCfgAnterior Is Nothing Then File.Delete(mRutaCfg) Else File.WriteAllText(mRutaCfg, mCfgAnterior)
    End Sub
End Class

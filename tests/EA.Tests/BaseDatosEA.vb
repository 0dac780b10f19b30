Imports System.Data.SqlClient

''' <summary>
''' Databases of these tests on the SQL Server stand-in (127.0.0.1, port STANDIN_PORT or 14330):
''' EAPRUEBA_CD / _CS, created when missing and filled with Esquema.sql. gest_bd.cfg beside the
''' program points the data layer at them while the tests run and is put back afterwards.
''' </summary>
Public Class BaseDatosEA
    Implements IDisposable

    Public Const BaseDatos As String = "EAPRUEBA_CD"
    Public Const BaseSeguridad As String = "EAPRUEBA_CS"

    Private ReadOnly rutaCfg As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gest_bd.cfg")
    Private ReadOnly cfgAnterior As String

    Public Shared ReadOnly Property Servidor() As String
        Get
            Dim puerto As String = Environment.GetEnvironmentVariable("STANDIN_PORT")
            If String.IsNullOrEmpty(puerto) Then puerto = "14330"
            Return "127.0.0.1," & puerto
        End Get
    End Property

    Public Sub New()
        cfgAnterior = If(File.Exists(rutaCfg), File.ReadAllText(rutaCfg), Nothing)
        File.WriteAllLines(rutaCfg, {Servidor, BaseDatos, BaseSeguridad})
        For Each bd As String In {BaseDatos, BaseSeguridad}
            Try
                Ejecutar("master", "CREATE DATABASE " & bd)
            Catch ex As SqlException When ex.Message.Contains("already exists")
            End Try
        Next
        Dim esquema As String
        Using s As Stream = GetType(BaseDatosEA).Assembly.GetManifestResourceStream("EA.Tests.Esquema.sql")
            esquema = New StreamReader(s).ReadToEnd
        End Using
        For Each lote As String In Text.RegularExpressions.Regex.Split(esquema, "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
            If lote.Trim <> "" Then Ejecutar(BaseDatos, lote)
        Next
    End Sub

    Public Shared Sub Ejecutar(ByVal bd As String, ByVal sql As String)
        Using cn As New SqlConnection("Data Source=" & Servidor & ";Initial Catalog=" & bd & ";User ID=sa;Password=desarrollo"), cmd As New SqlCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Function Valor(ByVal sql As String) As Object
        Using cn As New SqlConnection("Data Source=" & Servidor & ";Initial Catalog=" & BaseDatos & ";User ID=sa;Password=desarrollo"), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If cfgAnterior Is Nothing Then File.Delete(rutaCfg) Else File.WriteAllText(rutaCfg, cfgAnterior)
    End Sub
End Class

<CollectionDefinition("BaseDatosEA")>
Public Class ColeccionBaseDatosEA
    Implements ICollectionFixture(Of BaseDatosEA)
End Class

''' <summary>
''' Closes every message box the code under test shows while it is alive and keeps their texts, so
''' a failing path ends the test instead of waiting for a click.
''' </summary>
Public Class Mensajes
    Implements IDisposable

    Public ReadOnly Textos As New List(Of String)
    Private ReadOnly reloj As New Timer With {.Interval = 100}

    Public Sub New()
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If f.GetType.Name.Contains("MessageBox") Then
                                           Textos.Add(f.Text & ": " & String.Join(" ", (From c As Control In f.Controls Select c.Text)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        reloj.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Stop()
        reloj.Dispose()
    End Sub
End Class

Imports System.Data.SqlClient

''' <summary>
''' Databases of these tests on the SQL Server stand-in (127.0.0.1, port STANDIN_PORT or 14330):
''' TABLAPRUEBA_CD / _CS, created when missing and filled with Esquema.sql. gest_bd.cfg beside the
''' program points the data layer at them while the tests run and is put back afterwards.
''' </summary>
Public Class BaseDatosPrueba
    Implements IDisposable

    Public Const BaseDatos As String = "TABLAPRUEBA_CD"
    Public Const BaseSeguridad As String = "TABLAPRUEBA_CS"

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
        Using s As Stream = GetType(BaseDatosPrueba).Assembly.GetManifestResourceStream("Tabla.Tests.Esquema.sql")
            esquema = New StreamReader(s).ReadToEnd
        End Using
        For Each lote As String In Text.RegularExpressions.Regex.Split(esquema, "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
            If lote.Trim <> "" Then Ejecutar(BaseDatos, lote)
        Next
    End Sub

    Public Shared Function CadenaConexion(ByVal bd As String) As String
        Return "Data Source=" & Servidor & ";Initial Catalog=" & bd & ";User ID=sa;Password=desarrollo"
    End Function

    Public Shared Sub Ejecutar(ByVal bd As String, ByVal sql As String)
        Using cn As New SqlConnection(CadenaConexion(bd)), cmd As New SqlCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Function Valor(ByVal sql As String) As Object
        Using cn As New SqlConnection(CadenaConexion(BaseDatos)), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If cfgAnterior Is Nothing Then File.Delete(rutaCfg) Else File.WriteAllText(rutaCfg, cfgAnterior)
    End Sub
End Class

<CollectionDefinition("BaseDatos")>
Public Class ColeccionBaseDatos
    Implements ICollectionFixture(Of BaseDatosPrueba)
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
                                           Textos.Add(f.Text & ": " & String.Join(" ", (From c As System.Windows.Forms.Control In f.Controls Select c.Text)))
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

''' <summary>Helpers to work a form as the user does.</summary>
Public Module Pantalla

    Public Function Control(Of T As System.Windows.Forms.Control)(ByVal formulario As Form, ByVal nombre As String) As T
        Return CType(formulario.Controls.Find(nombre, True)(0), T)
    End Function

    Public Function Vista(ByVal formulario As Form, Optional ByVal nombreGrid As String = "GC") As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(Control(Of DevExpress.XtraGrid.GridControl)(formulario, nombreGrid).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>Row handle of the grid row whose column has the given value; -1 when none.</summary>
    Public Function Fila(ByVal vista As DevExpress.XtraGrid.Views.Grid.GridView, ByVal columna As String, ByVal valor As Object) As Integer
        For h As Integer = 0 To vista.RowCount - 1
            If Object.Equals(Convert.ToString(vista.GetRowCellValue(h, columna)), Convert.ToString(valor)) Then Return h
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Runs accion (which opens a modal dialog of type T) and, once the dialog shows, hands it to
    ''' responder on the dialog's own message loop.
    ''' </summary>
    Public Sub ResponderDialogo(Of T As Form)(ByVal accion As Action, ByVal responder As Action(Of T))
        Dim reloj As New Timer With {.Interval = 100}
        Dim visto As Boolean = False
        AddHandler reloj.Tick, Sub()
                                   Dim dlg As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                   If dlg Is Nothing Then Exit Sub
                                   reloj.Stop()
                                   visto = True
                                   responder(dlg)
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
            reloj.Dispose()
        End Try
        Assert.True(visto, "No se abrió el diálogo " & GetType(T).Name)
    End Sub
End Module

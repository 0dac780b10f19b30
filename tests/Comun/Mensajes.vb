' The code under test answers a failure with a MessageBox, which would wait for a click forever under the test
' runner. While a Mensajes is alive, every message box (with todas, every window) that opens on its thread is
' closed and its text kept, so a failing path ends the test instead of hanging.
Imports System.Threading

Public Class Mensajes
    Implements IDisposable

    Public ReadOnly Textos As New List(Of String)
    Private ReadOnly reloj As New System.Windows.Forms.Timer With {.Interval = 100}

    Public Sub New(Optional ByVal todas As Boolean = False)
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If todas OrElse f.GetType.Name.Contains("MessageBox") Then
                                           Textos.Add(f.Text & ": " & Texto(f))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        reloj.Start()
    End Sub

    ''' <summary>The window's controls' texts and, as Mono's message box draws its message itself, its own strings.</summary>
    Private Shared Function Texto(ByVal f As Form) As String
        Dim campos = f.GetType.GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(c) c.FieldType Is GetType(String))
        Return String.Join(" ", f.Controls.Cast(Of System.Windows.Forms.Control).Select(Function(c) c.Text).Concat(campos.Select(Function(c) CStr(c.GetValue(f)))))
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        reloj.Stop()
        reloj.Dispose()
    End Sub
End Class

''' <summary>Closes every window that opens while it is alive and fails the test if any did.</summary>
Public Class SinMensajes
    Inherits Mensajes

    Public Sub New()
        MyBase.New(True)
    End Sub

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Assert.Empty(Textos)
    End Sub
End Class

Public Module HiloUI
    ''' <summary>
    ''' Runs the body on its own STA thread; message boxes it leaves open are closed and fail the test, but for those
    ''' whose caption is among admitidos.
    ''' </summary>
    Public Sub EnHiloUI(ByVal cuerpo As Action, ParamArray admitidos() As String)
        Dim textos As New List(Of String)
        EnHiloUI(cuerpo, textos)
        Assert.True(textos.All(Function(t) admitidos.Any(Function(a) t.StartsWith(a & ":"))), "Mensajes: " & String.Join(" | ", textos))
    End Sub

    ''' <summary>Runs the body on its own STA thread; the message boxes it leaves open are closed and handed back in avisos.</summary>
    Public Sub EnHiloUI(ByVal cuerpo As Action, ByVal avisos As List(Of String))
        Dim fallo As Exception = Nothing
        Dim textos As List(Of String) = Nothing
        Dim hilo As New Thread(Sub()
                                   Using vigia As New Mensajes
                                       textos = vigia.Textos
                                       Try
                                           cuerpo()
                                       Catch ex As Exception
                                           fallo = ex
                                       End Try
                                   End Using
                               End Sub)
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.Start()
        hilo.Join()
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message & " Mensajes: " & String.Join(" | ", textos), fallo)
        avisos.AddRange(textos)
    End Sub

    ''' <summary>Types the texto into the box key by key, as the keyboard does (WM_CHAR to the text box).</summary>
    Public Sub Teclear(ByVal caja As Control, ByVal texto As String)
        For Each c As Char In texto
            GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(caja, {Message.Create(caja.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub
End Module

' The business libraries answer a failure with a MessageBox, which would wait for a click forever under
' the test runner. While one of these is alive, any window that opens on the test's thread is closed
' within a second and its text kept, so the test fails with it instead of hanging.
Public Class SinMensajes
    Implements IDisposable

    Private WithEvents mReloj As New Timer With {.Interval = 1000}
    Public ReadOnly Mensajes As New List(Of String)

    Public Sub New()
        mReloj.Start()
    End Sub

    Private Sub mReloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mReloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Mensajes.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
            f.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mReloj.Stop()
        mReloj.Dispose()
        Assert.Empty(Mensajes)
    End Sub
End Class

' A question the code asks (a message box with a Yes button) is answered Yes, as the user does, and any other
' message box is closed; their titles are kept.
Public Class Respuestas
    Implements IDisposable

    Public ReadOnly Textos As New List(Of String)
    Private ReadOnly reloj As New Timer With {.Interval = 100}

    Public Sub New()
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(v) v.GetType.Name.Contains("MessageBox")).ToList()
                                       Textos.Add(f.Text)
                                       Dim si = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text = "Yes" OrElse b.Text = "Sí")
                                       If si IsNot Nothing Then si.PerformClick() Else f.Close()
                                   Next
                               End Sub
        reloj.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
    End Sub

    ''' <summary>The record form's Eliminar on its selected line, answered Yes, then Aceptar, and the form closed: the titles of the boxes shown.</summary>
    Public Shared Function EliminarLineaYAceptar(ByVal ficha As PREFormFicha.FormFicha) As List(Of String)
        Using respuestas As New Respuestas
            ficha.TBtnEliminar.PerformClick()
            ficha.MetodoBotonAceptar()
            ficha.Close()
            Return respuestas.Textos
        End Using
    End Function
End Class

Partial Public Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha

    'Descripción: Libera los recursos que utiliza el formulario.
    Private components As System.ComponentModel.IContainer

#Region "MÉTODOS DE LA CLASE"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso (Not components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

End Class

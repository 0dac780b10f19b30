''' <summary>
''' Closes this client-data form when the DNI box holds nine characters or fewer; longer input shows
''' a warning and keeps the form open.
''' </summary>
Public Class frmDatosClienteVale
    Private Sub BtnContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnContinuar.Click
        Try
            ' Only length is checked, so "11111111A" (9) passes, "111111111A" (10) is rejected,
            ' and empty or badly formed text passes.
            If txt_dni.Text.Length > 9 Then
                MessageBox.Show("El DNI se excede en número de caracteres. " & vbCrLf & "Estructura del DNI: 8 números y una letra Ej.: 11111111A.", "DNI INCORRECTO.", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Exit Sub
            Else : Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnContinuar_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
End Class

' Checks that the work-order form has its required fields, then on Aceptar saves and closes, while
' Cerrar closes without saving. guardarOrdenAnexo writes the fault description and two other anexo
' texts as a row tied to a given order id.
Partial Public Class frmCrearOrdenTrabajo
    Inherits System.Windows.Forms.Form

    Private Sub guardarOrdenAnexo(ByVal pidOrdenTrabajo As Integer)
        Dim lidOrdenTrabajoAnexo As Integer
        Try
            lidOrdenTrabajoAnexo = NegFicha.CalcularIdMaximo("OrdenTrabajoAnexo", NEGGeneral.General.tipoAcceso.Normal)
            ' The values are positional, so they must match the table's column order: new id,
            ' order id, three texts, then nine zeros. Each single quote is doubled, so it's
            ' becomes it''s inside the literal.
            SQL = "INSERT INTO OrdenTrabajoAnexo VALUES(" & lidOrdenTrabajoAnexo & "," & pidOrdenTrabajo & ", '" & Replace(txtOrdenTrabajoAnexo_2.Text, "'", "''") & "', '" & Replace(txtOrdenTrabajoAnexo_3.Text, "'", "''") & "', '" & Replace(txtOrdenTrabajoAnexo_4.Text, "'", "''") & "',0,0,0,0,0,0,0,0,0)"
            NegFicha.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.Normal)
        Catch ex As Exception
            ' A failure is passed on to guardarOrdenTrabajo, which shows it and returns False.
            Throw
        End Try
    End Sub

    Private Function validarDatos() As Boolean
        Dim llTodoOK As Boolean
        Dim lsMensaje As String
        llTodoOK = True
        lsMensaje = "Para poder continuar debe completar la siguiente información: " & vbCrLf & vbCrLf
        ' Every check runs, so the message lists all missing fields at once. Contador needs both
        ' boxes filled, and a box holding only spaces passes.
        If text_1.Text = "" Or text_24.Text = "" Then
            llTodoOK = False
            lsMensaje += "   - Contador." & vbCrLf
        End If
        If text_3.Text = "" Then
            llTodoOK = False
            lsMensaje += "   - Cliente." & vbCrLf
        End If
        If text_6.Text = "" Then
            llTodoOK = False
            lsMensaje += "   - Forma de contacto." & vbCrLf
        End If
        If txtOrdenTrabajoAnexo_2.Text = "" Then
            llTodoOK = False
            lsMensaje += "   - Avería." & vbCrLf
        End If

        If Not llTodoOK Then
            MessageBox.Show(lsMensaje, "Validar infromación", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return llTodoOK
    End Function

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' The form stays open with its input when validation or the save fails.
        If validarDatos() Then
            If guardarOrdenTrabajo() Then Me.Close()
        End If
    End Sub

    Private Sub TBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        ' Closes without validating or saving, so any unsaved input is lost.
        Me.Close()
    End Sub
End Class

' Checks the bank account fields of a form and compares the two-digit control field with control
' digits worked out from the other fields. comprobacionDatosBancarios checks the lengths of the
' four parts in order: bank 4, office 4, control 2 and account 10. It shows a message at the first
' part that fails and calls DC only when all of them pass. DC rejects bank, office or account text
' that holds anything but digits, computes both control digits with a weighted modulo-11 sum, and
' colours the control field green on a match or red otherwise. Leaving the account field runs the
' full check, while grid row changes, the edit button and grid double-clicks pass "M", which lets
' a fully blank bank section pass without messages.
Partial Public Class Proveedor_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' dnd matters only when all four fields are empty: "M" skips the check, and any other value,
    ''' including the default, still runs it, so four blanks give the bank-length message.
    ''' </summary>
    Private Sub comprobacionDatosBancarios(Optional ByVal dnd As String = "")
        If txtprobanco_2.Text = "" And txtprobanco_3.Text = "" And txtprobanco_4.Text = "" And txtprobanco_5.Text = "" Then
            Select Case dnd
                Case "M"
                Case Else
                    If txtprobanco_2.Text.Length < 4 Or txtprobanco_2.Text.Length > 4 Then
                        MsgBox("El numero de banco, ha de ser de 4 cifras.")
                    ElseIf txtprobanco_3.Text.Length < 4 Or txtprobanco_3.Text.Length > 4 Or txtprobanco_3.Text = "" Then
                        MsgBox("El numero de oficina, ha de ser de 4 cifras.")
                    ElseIf txtprobanco_4.Text.Length < 2 Or txtprobanco_4.Text.Length > 2 Or txtprobanco_4.Text = "" Then
                        MsgBox("El numero de oficina, ha de ser de 2 cifras.")
                    ElseIf txtprobanco_5.Text.Length < 10 Or txtprobanco_5.Text.Length > 10 Or txtprobanco_5.Text = "" Then
                        MsgBox("El numero de oficina, ha de ser de 10 cifras.")
                    Else
                        DC()
                    End If
            End Select
        Else
            If txtprobanco_2.Text.Length < 4 Or txtprobanco_2.Text.Length > 4 Then
                MsgBox("El numero de banco, ha de ser de 4 cifras.")
            ElseIf txtprobanco_3.Text.Length < 4 Or txtprobanco_3.Text.Length > 4 Or txtprobanco_3.Text = "" Then
                MsgBox("El numero de oficina, ha de ser de 4 cifras.")
            ElseIf txtprobanco_4.Text.Length < 2 Or txtprobanco_4.Text.Length > 2 Or txtprobanco_4.Text = "" Then
                MsgBox("El numero de oficina, ha de ser de 2 cifras.")
            ElseIf txtprobanco_5.Text.Length < 10 Or txtprobanco_5.Text.Length > 10 Or txtprobanco_5.Text = "" Then
                MsgBox("El numero de oficina, ha de ser de 10 cifras.")
            Else
                DC()
            End If
        End If
    End Sub
    Private Sub DC()
        Dim tabla As New DataTable
        Dim Numero As Object
        Dim fila As DataRow
        For i As Integer = 0 To 9
            tabla.Columns.Add(i)
        Next i
        fila = tabla.NewRow
        Dim suma As Object = 0
        Dim suma2 As Object = 0
        Dim Cadena As String
        Cadena = txtprobanco_2.Text & txtprobanco_3.Text
        Dim numeros2 As String
        numeros2 = txtprobanco_4.Text
        Dim numeros As String
        numeros = txtprobanco_5.Text
        ' The lengths were already checked by the caller, so these patterns only need to rule out
        ' characters that are not digits; an early exit leaves the control field's colour as it
        ' was.
        If Not System.Text.RegularExpressions.Regex.IsMatch(Cadena, "^[0-9]+$") Then
            MsgBox("Los numeros de banco y oficina, han de contener solo cifras.")
            Exit Sub
        End If
        If Not System.Text.RegularExpressions.Regex.IsMatch(numeros, "^[0-9]+$") Then
            MsgBox("El numero de cuenta, ha de contener solo cifras.")
            Exit Sub
        End If
        For j As Integer = 0 To 9
            Select Case j
                Case 0
                    fila(j) = 6
                Case 1
                    fila(j) = 3
                Case 2
                    fila(j) = 7
                Case 3
                    fila(j) = 9
                Case 4
                    fila(j) = 10
                Case 5
                    fila(j) = 5
                Case 6
                    fila(j) = 8
                Case 7
                    fila(j) = 4
                Case 8
                    fila(j) = 2
                Case 9
                    fila(j) = 1
            End Select
        Next j
        tabla.Rows.Add(fila)
        For i As Integer = 0 To 7
            ' The eight bank and office digits are read from the right, so the last digit takes
            ' weight 6 and the first takes weight 4, and only the first eight weights are used;
            ' each one-character substring becomes a number in the late-bound multiplication.
            suma = suma + ((Cadena.Substring((7 - i), 1)) * fila(i))
        Next
        ' Example: bank and office 00000001 give a sum of 1*6=6, so the digit is 11-6=5.
        Numero = 11 - (suma Mod 11)
        If Numero > 9 Then
            ' A result of 10 becomes 1 and a result of 11 becomes 0, so the digit stays in 0..9.
            Numero = 1 - (Numero Mod 10)
        End If
        For k As Integer = 0 To 9
            ' All ten weights apply to the account digits, again read from the right; account
            ' 0000000001 also gives 5.
            suma2 = suma2 + ((numeros.Substring(9 - k, 1)) * (fila(k)))
        Next
        suma2 = 11 - (suma2 Mod 11)
        If suma2 > 9 Then
            suma2 = 1 - (suma2 Mod 10)
        End If
        ' The two digits make one number, for example 5 and 5 give 55, which is then compared with
        ' the control field's text.
        Numero = (Numero * 10) + suma2

        txtprobanco_2.Text = Left(Cadena, 4)
        txtprobanco_3.Text = Right(Cadena, 4)
        txtprobanco_4.Text = numeros2
        txtprobanco_5.Text = numeros
        If Numero = numeros2 Then
            txtprobanco_4.BackColor = Color.GreenYellow
        Else
            txtprobanco_4.BackColor = Color.Red
        End If
    End Sub
    Private Sub txtprobanco_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprobanco_5.LostFocus
        comprobacionDatosBancarios()
    End Sub
    Private Sub TDBGrid1_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Dim modo As String = "M"
        ' Passing "M" means that moving through records with no bank data shows no messages.
        comprobacionDatosBancarios(modo)
    End Sub
    Private Sub TDBGrid1_RowColChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click, TDBGrid1.DoubleClick
        Dim modo As String = "M"
        comprobacionDatosBancarios(modo)
    End Sub
End Class

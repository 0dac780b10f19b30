' Handles the bank and contract fields on this form. A search dialog fills in the payroll bank's
' id and name, and a query then fills in its account number. The four account boxes are checked
' for length in a fixed order. When all lengths fit, DC recomputes the two control digits and
' colours the control box green or red. The check runs in full when the account box loses focus,
' and in a lenient "M" mode on grid row changes, the edit button and grid double-click. A change
' of contract type recomputes a month count.
Imports System.Windows.Forms
Imports NEGGeneralAdvGrid
Partial Public Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' These hold the chosen bank's description, its id and its account number, and the search
    ''' handler below fills them in.
    ''' </summary>
    Friend WithEvents BancoP_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtpernominas_10 As CLPTextBox.TextBoxEx
    Friend WithEvents BancoP_1 As CLPTextBox.TextBoxEx

    ''' <summary>
    ''' Opens a modal search over configured banks with their type description, keyed on idCfgBanco.
    ''' When a row is picked, its id and description are copied into the boxes. The account lookup
    ''' that follows runs either way, using whatever id the id box then holds.
    ''' </summary>
    Private Sub Btn_buscar_bancop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim cfg As String = "CfgBanco"
        Dim des As String = "DesTipBanco"

        Dim sql As String = "SELECT CfgBanco.idCfgBanco, TipBanco.DesTipBanco " & _
            "FROM CfgBanco LEFT OUTER JOIN " & _
            "TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco "

        Dim buscar As New PREHerramientaBuscar.FRMBuscar("id" & cfg, des, sql, "", "", Nothing)
        buscar.ShowDialog(Me)


        If Not buscar.DevolverColID = "" Then
            txtpernominas_10.Text = buscar.DevolverColID
            BancoP_0.Text = buscar.DevolverColDesc
        End If

        ' The id goes through Val and CLng, so only a whole number is placed in the query text.
        ' The account number is only shown when the id matches a configured bank.
        Dim tabla As DataTable = NGSQL.EjecutarSelect("SELECT entidad + ' ' + sucursal + ' ' + dc + ' ' + cuenta as ncuenta " & _
                                                      "FROM cfgBanco " & _
                                                      "WHERE idcfgBanco=" & CLng(Val(txtpernominas_10.Text)), NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        ' Only the first row is used, with the four parts joined by single spaces. An empty result
        ' leaves the previous account text in place.
        If tabla.Rows.Count > 0 Then
            BancoP_1.Text = tabla.Rows(0).Item(0)
        End If
    End Sub
    ''' <summary>
    ''' Checks the four bank boxes by exact length only (4, 4, 2 and 10 characters), in that order.
    ''' It shows just the first failure and calls DC only when all four pass. With dnd = "M" and all
    ''' four boxes empty, nothing is checked. Any other call checks even empty boxes, which fail the
    ''' first test.
    ''' </summary>
    Private Sub comprobacionDatosBancarios(Optional ByVal dnd As String = "")

        If txtperbanco_2.Text = "" And txtperbanco_3.Text = "" And txtperbanco_4.Text = "" And txtperbanco_5.Text = "" Then
            Select Case dnd
                Case Is = "M"

                Case Else
                    If txtperbanco_2.Text.Length < 4 Or txtperbanco_2.Text.Length > 4 Then
                        MsgBox("El numero de banco, ha de ser de 4 cifras.")
                    ElseIf txtperbanco_3.Text.Length < 4 Or txtperbanco_3.Text.Length > 4 Or txtperbanco_3.Text = "" Then
                        MsgBox("El numero de oficina, ha de ser de 4 cifras.")
                    ElseIf txtperbanco_4.Text.Length < 2 Or txtperbanco_4.Text.Length > 2 Or txtperbanco_4.Text = "" Then
                        MsgBox("El numero de oficina, ha de ser de 2 cifras.")
                    ElseIf txtperbanco_5.Text.Length < 10 Or txtperbanco_5.Text.Length > 10 Or txtperbanco_5.Text = "" Then
                        MsgBox("El numero de oficina, ha de ser de 10 cifras.")
                    Else
                        DC()
                    End If
            End Select

        Else
            If txtperbanco_2.Text.Length < 4 Or txtperbanco_2.Text.Length > 4 Then
                MsgBox("El numero de banco, ha de ser de 4 cifras.")
            ElseIf txtperbanco_3.Text.Length < 4 Or txtperbanco_3.Text.Length > 4 Or txtperbanco_3.Text = "" Then
                MsgBox("El numero de oficina, ha de ser de 4 cifras.")
            ElseIf txtperbanco_4.Text.Length < 2 Or txtperbanco_4.Text.Length > 2 Or txtperbanco_4.Text = "" Then
                MsgBox("El numero de oficina, ha de ser de 2 cifras.")
            ElseIf txtperbanco_5.Text.Length < 10 Or txtperbanco_5.Text.Length > 10 Or txtperbanco_5.Text = "" Then
                MsgBox("El numero de oficina, ha de ser de 10 cifras.")
            Else
                DC()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Builds a one-row table of ten weights and applies them from the rightmost digit leftwards to
    ''' get two digits, each taken modulo 11.
    ''' </summary>
    Private Sub DC()
        Dim tabla As New DataTable
        For i As Integer = 0 To 9
            tabla.Columns.Add(i)
        Next i
        Dim row As DataRow = tabla.NewRow()
        Dim n As Object = 0
        Dim dato As String
        Dim bbooff As String
        Dim digito As Object
        Dim cta As String
        dato = txtperbanco_2.Text & txtperbanco_3.Text
        bbooff = txtperbanco_4.Text
        cta = txtperbanco_5.Text
        For i As Integer = 0 To 9
            Select Case i
                Case 0
                    row(i) = 6
                Case 1
                    row(i) = 3
                Case 2
                    row(i) = 7
                Case 3
                    row(i) = 9
                Case 4
                    row(i) = 10
                Case 5
                    row(i) = 5
                Case 6
                    row(i) = 8
                Case 7
                    row(i) = 4
                Case 8
                    row(i) = 2
                Case 9
                    row(i) = 1
            End Select
        Next i
        tabla.Rows.Add(row)
        For j As Integer = 0 To 7
            ' The eight bank and office digits, read right to left, take the first eight weights.
            ' Each character becomes a number through late binding.
            n = n + (dato.Substring(7 - j, 1) * row(j))
        Next j
        ' This maps the sum to one digit: a result of 11 becomes 1 - 1 = 0, and 10 becomes 1 - 0 =
        ' 1. For example, a sum of 22 gives 11 - 0 = 11, which then becomes 0.
        digito = 11 - (n Mod 11)
        If digito > 9 Then
            digito = 1 - (digito Mod 10)
        End If
        n = 0
        For k As Integer = 0 To 9
            ' All ten account digits, read right to left, take all ten weights and are reduced the
            ' same way.
            n = n + (cta.Substring(9 - k, 1) * row(k))
        Next k
        n = 11 - (n Mod 11)
        If n > 9 Then
            n = 1 - (n Mod 10)
        End If
        ' Joins the two digits into one number, so 4 and 7 give 47.
        digito = (digito * 10) + n
        ' Each part passed its length check, so splitting dato four and four restores the original
        ' text.
        txtperbanco_2.Text = Strings.Left(dato, 4)
        txtperbanco_3.Text = Strings.Right(dato, 4)
        txtperbanco_4.Text = bbooff
        txtperbanco_5.Text = cta

        ' The control box's string is converted for a numeric comparison, so "05" matches a
        ' computed 5. A match colours the box green, otherwise red.
        If digito = bbooff Then
            txtperbanco_4.BackColor = Color.GreenYellow
        Else
            txtperbanco_4.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Leaving the account box runs the full check, including the message for empty boxes.
    ''' </summary>
    Private Sub txtprobanco_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtperbanco_5.LostFocus
        comprobacionDatosBancarios()
    End Sub
    ''' <summary>
    ''' Row changes in the grid use the lenient "M" mode.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Dim dnd As String = "M"
        comprobacionDatosBancarios(dnd)
    End Sub
    ''' <summary>
    ''' Runs the same lenient check after the edit button or a grid double-click. This overload
    ''' shares its name but takes plain EventArgs.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click, TDBGrid1.DoubleClick
        Dim dnd As String = "M"
        comprobacionDatosBancarios(dnd)
    End Sub

    ''' <summary>
    ''' On accept, the grid is refreshed only when the related table is PERCONTACTO, in any letter
    ''' case.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Select Case tablaRel.ToUpper
            Case Is = "PERCONTACTO"
                RefrescarGrid()
        End Select
    End Sub
    ''' <summary>
    ''' Index 2 clears the end date's check box and counts months from the start date to today. Any
    ''' other index sets the check box and counts months to the end date. The first cell of the
    ''' result goes into txtpercontrato_5 unless it is DBNull.
    ''' </summary>
    Private Sub cmbpercontrato_2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpercontrato_2.SelectedValueChanged
        If cmbpercontrato_2.SelectedIndex = 2 Then
            txtpercontrato_4.Checked = False
            Dim fechaHasta As DataTable = CalculoDiferencialFechas("month", txtpercontrato_3.Value.ToShortDateString, Now.Date, tablaRel, tabla, idTabla)
            If fechaHasta.Rows.Count > 0 Then
                If fechaHasta.Rows(0).Item(0) IsNot DBNull.Value Then
                    txtpercontrato_5.Text = fechaHasta.Rows(0).Item(0)
                End If
            End If
        Else
            txtpercontrato_4.Checked = True
            Dim diferencia As DataTable = CalculoDiferencialFechas("month", txtpercontrato_3.Value.ToShortDateString, txtpercontrato_4.Value.ToShortDateString, tablaRel, tabla, idTabla)
            If diferencia.Rows.Count > 0 Then
                If diferencia.Rows(0).Item(0) IsNot DBNull.Value Then
                    txtpercontrato_5.Text = diferencia.Rows(0).Item(0)
                End If
            End If
        End If
    End Sub
End Class

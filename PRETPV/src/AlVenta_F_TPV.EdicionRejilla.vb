Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Locations
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports NEGGeneral

Partial Public Class AlVenta_F_TPV
    Inherits System.Windows.Forms.Form

    'Evento que se acciona al modificar el codigo de barras de un articulo o al modificar el articulo.
    'El procedimiento es el mismo partiendo de unos valores distintos.
    Private Sub GV_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanged

        Select Case e.Column.Name.ToUpper
            'Se ha introducido el id del material en la grid
            Case "COLIDMATERIAL"
                Try
                    sender.SetRowCellValue(sender.FocusedRowHandle, "DesLinea", ngMaterial.DescripcionMaterial(sender.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")).Rows(0)(0).ToString)

                    'Seleccionamos el precio del material
                    Dim senT As DataTable = Me.ngficha.EjecutarSelect("SELECT MatAnexo.PrecioVentaIva FROM MatAnexo WHERE idMaterial=" & sender.GetRowCellValue(sender.FocusedRowHandle, "idMaterial"), General.tipoAcceso.Consulta)
                    ' If the item has no MatAnexo row, Rows(0) throws, the price stays unchanged
                    ' and the error is shown by the Catch.
                    Dim preuniVal As Double = senT.Rows(0)("PrecioVentaIva")
                    sender.SetRowCellValue(sender.FocusedRowHandle, "PreUni", preuniVal)
                    '  ACTUALIZAR TEXTO TOTAL
                    CalcularTotal(sender.FocusedRowHandle)
                    GV.UpdateTotalSummary()
                    txtTotal.Text = GV.Columns(6).SummaryText
                    ' The summary text is converted to a number using the current culture; an
                    ' empty or non-numeric total throws and is reported by the Catch below.
                    txtTotalPta.Text = Format(txtTotal.Text * euro, "##,##0.00")
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GV_CellValueChanged - COLIDMATERIAL", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try


                'Se ha introducido el codigo de barras del material en la grid
            Case "COLCODIGOBARRA"
                Try
                    Dim codigoBarra As String = sender.GetRowCellValue(sender.FocusedRowHandle, "CodigoBarra").ToString
                    ' Doubling apostrophes keeps a barcode that contains one inside the SQL
                    ' literal.
                    Dim dtMaterial As DataTable = ngficha.EjecutarSelect("SELECT idMaterial FROM Material WHERE CodigoBarra='" & codigoBarra.Replace("'", "''") & "'", General.tipoAcceso.Consulta)
                    If dtMaterial.Rows.Count < 1 Then
                        MsgBox("El código de barras introducido no está asociado a ningún artículo.", MsgBoxStyle.Information, "ERROR AL SELECCIONAR ARTICULO")
                        ' The row keeps the typed barcode and no other cell is changed.
                        GoTo Sincambios
                    End If
                    ' If several items share the barcode, the first row returned is used.
                    Dim idMaterial As Integer = dtMaterial.Rows(0)("idMaterial")
                    ' Setting idMaterial raises CellValueChanged again for COLIDMATERIAL, which
                    ' runs the description and price lookup once more for the same item.
                    sender.SetRowCellValue(sender.FocusedRowHandle, "idMaterial", idMaterial)
                    sender.SetRowCellValue(sender.FocusedRowHandle, "DesLinea", ngMaterial.DescripcionMaterial(sender.GetRowCellValue(sender.FocusedRowHandle, ("idMaterial"))).Rows(0)(0).ToString)

                    'Seleccionamos el precio del material
                    Dim senT As DataTable = Me.ngficha.EjecutarSelect("SELECT MatAnexo.PrecioVentaIva FROM MatAnexo WHERE idMaterial=" & sender.GetRowCellValue(sender.FocusedRowHandle, "idMaterial"), General.tipoAcceso.Consulta)
                    Dim preuniVal As Double = senT.Rows(0)("PrecioVentaIva")
                    sender.SetRowCellValue(sender.FocusedRowHandle, "PreUni", preuniVal)

                    '  ACTUALIZAR TEXTO TOTAL
                    CalcularTotal(sender.FocusedRowHandle)
                    GV.UpdateTotalSummary()
                    txtTotal.Text = GV.Columns(6).SummaryText
                    txtTotalPta.Text = Format(txtTotal.Text * euro, "##,##0.00")

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GV_CellValueChanged - COLCODIGOBARRA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

                'Se ha modificado la cantidad del material en la grid
            Case "COLCANTIDAD"
                Try
                    ActualizarTotal()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GV_CellValueChanged - COLCANTIDAD", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

                'Se ha modificado el descuento aplicado al material en la grid
            Case "COLDESCPOR"
                Try
                    Dim descPor As Double = sender.GetRowCellValue(sender.FocusedRowHandle, "DescPor")
                    ' Only values above 100 are rejected; exactly 100 and negative values are
                    ' accepted.
                    If descPor > 100 Then
                        MessageBox.Show("No se permiten descuentos mayores del 100 %", "Descuento", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Writing the cell raises this handler again for COLDESCPOR with zero,
                        ' which passes the check and recalculates the line.
                        sender.SetRowCellValue(sender.FocusedRowHandle, "DescPor", "0,00")
                        GV.SelectCell(sender.FocusedRowHandle, GV.Columns("DescPor"))
                        GoTo Sincambios
                    End If
                    CalcularTotal(sender.FocusedRowHandle)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GV_CellValueChanged - COLDESCPOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

        End Select
Sincambios:
        ' Reached after every cell change, including the early exits for an unknown barcode or a
        ' discount over 100.
        filaAnterior = sender.FocusedRowHandle
    End Sub

    Private Sub GV_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GV.CellValueChanging
        '***********************************
        '  EVENTO CellValueChanging
        'Se produce antes de que escriba en la celda. Capturamos el cambio y lo analizamos
        '*****************************************************
        Try
            Select Case e.Column.Name.ToUpper
                Case "COLDESCPOR"
                    Exit Sub
                Case "COLCANTIDAD"
                    Exit Sub  'Ya lo hacemos en el CellValueChanged
                Case "COLPREUNI"
                    'Tenemos que cancelar si se ha puesto un punto.
                    'No dejamos tener decimales
                    If e.Value.ToString.Contains(".") Then
                        ' This discards every pending change in the row, not only the price cell.
                        GV.CancelUpdateCurrentRow()
                        Exit Sub
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_CellValueChanging", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub GV_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow
        'Si hay datos cambiados en la fila se valida aqui. _
        '   Pero si no hay cambios disparar el evento.
        '----------------------------------------------------
        Try
            'Comprobamos si el Enter es el boton cobrar
            'Si es el boton no nos hacen caso los comandos 
            If btnCobrar.Focused Then GV.CancelUpdateCurrentRow() : Exit Sub

            ' A DBNull idMaterial gives "", so a blank line is discarded instead of being flagged
            ' as invalid.
            If GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial").ToString = "" Then
                GV.CancelUpdateCurrentRow()
                Exit Sub
            End If

            ' Column 1 of the description result holds "-1" when the item does not exist; column 0
            ' is the text used as the line description.
            If ngMaterial.DescripcionMaterial(GV.GetRowCellValue(sender.FocusedRowHandle, "idMaterial")).Rows(0)(1).ToString = "-1" Then

                MessageBox.Show("El artículo no existe", "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Leaving e.Valid False keeps the user in the row until column 7 is corrected.
                e.Valid = False
                sender.SetColumnError(GV.Columns.Item(7), "El artículo no existe")
                GV.FocusedColumn = GV.Columns.Item(7)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub GV_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GV.KeyDown
        'Si pulsamos el Enter debe llevarnos a la primera fila de la grid
        '------------------------------------------------------------------------
        Select Case e.KeyCode
            Case Keys.Enter
                'Volvemos a la primera fila
                Try
                    ' -2147483647 is the grid's new-item row handle
                    ' (GridControl.NewItemRowHandle), so this branch runs only while the blank
                    ' entry row is focused.
                    If GV.FocusedRowHandle = -2147483647 Then
                        'Lo ponemos en la primera columna para que editable
                        GV.FocusedColumn = GV.Columns(2)
                        GV.AddNewRow()
                        GC.Focus()
                        GV.Focus()
                        GV.FocusedRowHandle = -2147483647

                        'Vuelve a la primera columna nuevamente
                        GV.FocusedColumn = GV.Columns(7)
                        GV.FocusedColumn = GV.Columns(0)
                        GV.SelectCell(-2147483647, GV.Columns("CodigoBarra"))
                        Exit Sub
                    ElseIf GV.RowCount - 1 = sender.FocusedRowHandle And GV.FocusedColumn.Caption = "Cantidad" Then
                        'Lo ponemos en la primera columna para que sea editable
                        GV.FocusedColumn = GV.Columns(2)
                        GV.AddNewRow()
                        GV.FocusedColumn = GV.Columns(7)
                        Exit Sub
                    End If

                Catch ex As DevExpress.Utils.HideException
                    MessageBox.Show(ex.Message, "GV_KeyDown - Enter", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            Case Keys.F11
                Try
                    Buscar()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GV_KeyDown - F11", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
        End Select
    End Sub

    Private Sub GV_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles GV.InvalidRowException
        ' NoAction stops the grid from showing its own error dialog after ValidateRow has already
        ' shown one, and focus stays on the invalid row.
        e.ExceptionMode = ExceptionMode.NoAction
    End Sub

End Class

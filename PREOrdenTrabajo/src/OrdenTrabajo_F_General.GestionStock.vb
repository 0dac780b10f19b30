' Backs the work-order form's totals, its copying of sales-order lines and its stock handling, all
' by calling the business layer and writing results into the form's text boxes. Header totals come
' from the sum of the saved lines for idTabla, and line totals come from the line's own boxes,
' both through negFichaFinanciero. crearLineas copies the lines of a sales order into
' OrdenTrabajoLin and marks the order and its lines with new states. gestionNSerie and
' gestionStock work on the current line (idTablaRel): the first checks serial-number assignment,
' and the second lowers MatAlmacen.Stock through actualizarStock and gestionStockNegativo. Errors
' are caught and shown in message boxes, never passed to the caller.
Imports CLPTextBox
Imports CLPLabel
Imports CLPDateTimePicker
Imports CLPComboBox
Imports NEGFichas
Imports NEGGeneral
Imports CLPCheckBox
Partial Public Class OrdenTrabajo_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero



#Region "Metodos Propios"

    ''' <summary>
    ''' Recomputes the header totals from the saved lines and writes them back. The subtotal of the
    ''' lines for idTabla goes to CalcularCabeceraFinanciero together with text_18 and the third
    ''' column of text_21's selected item. The first row of the returned table fills text_17, 19,
    ''' 20, 22 and 23.
    ''' </summary>
    Private Sub CalculoDatosCabecera()
        Dim subtotal As Double
        Try
            ' Nothing is calculated until FormularioCargado is set, so boxes filled during loading
            ' do not trigger business-layer calls.
            If FormularioCargado = True Then
                subtotal = negFichaFinanciero.CalcularSubTotalFactura("OrdenTrabajo", "OrdenTrabajoLin", idTabla)
                ' Blank boxes are set to 0 first, so text_18 never reaches the calculation as an
                ' empty string.
                AsignarValorCajasCabecera()
                Try
                    Dim dt As New DataTable
                    ' The last three arguments are always passed as zero here, and the inner Catch
                    ' keeps a failed calculation from reaching the outer handler.
                    dt = negFichaFinanciero.CalcularCabeceraFinanciero(subtotal, text_18.Text, text_21.SelectedItem(2), 0, 0, 0)
                    text_17.Text = dt.Rows(0)("SUBTOTAL")
                    text_19.Text = dt.Rows(0)("DESCEUROS")
                    text_20.Text = dt.Rows(0)("BASEIMPONIBLE")
                    text_22.Text = dt.Rows(0)("IVAEUROS")
                    text_23.Text = dt.Rows(0)("TOTALCAB")
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Puts "0" into each blank header box so later numeric use of their text does not fail on an
    ''' empty string. text_21 is not checked here.
    ''' </summary>
    Private Sub AsignarValorCajasCabecera()
        Try
            If text_17.Text = "" Then
                text_17.Text = 0
            End If
            If text_18.Text = "" Then
                text_18.Text = 0
            End If
            If text_19.Text = "" Then
                text_19.Text = 0
            End If
            If text_20.Text = "" Then
                text_20.Text = 0
            End If
            If text_22.Text = "" Then
                text_22.Text = 0
            End If
            If text_23.Text = "" Then
                text_23.Text = 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "AsignarValorCajasCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Recomputes one line's totals from the values of txtOrdenTrabajoLin_8, _9 and _11. The first
    ''' row of the result fills the subtotal, discount amount and line total boxes (_10, _12 and
    ''' _13).
    ''' </summary>
    Private Sub CalcularDatosLinea()

        Try
            Dim dt As New DataTable

            ValorInicialDatosLinea()
            dt = negFichaFinanciero.CalcularLineaFinanciero(txtOrdenTrabajoLin_8.Text, txtOrdenTrabajoLin_9.Text, txtOrdenTrabajoLin_11.Text, 0)
            txtOrdenTrabajoLin_10.Text = dt.Rows(0)("SUBTOTAL")
            txtOrdenTrabajoLin_12.Text = dt.Rows(0)("DESCEUROS")
            txtOrdenTrabajoLin_13.Text = dt.Rows(0)("TOTALLINEA")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every line of sales order pidPedVenta into the current work order, then sets the
    ''' order state to 5 and its lines' state to 4. One confirmation message is shown at the end.
    ''' </summary>
    Private Sub crearLineas(ByVal pidPedVenta As Integer)
        Dim dt As DataTable
        Dim sql As String = ""
        Dim n As Integer = 1
        dt = New DataTable
        ' Only the line ids are read here. Each id drives one INSERT ... SELECT, so the column
        ' values are copied by the database and never pass through the form.
        dt = NegFicha.EjecutarSelect("SELECT idPedVentaLinea FROM PedVentaLinea WHERE IDPedVenta=" & pidPedVenta & "", Global.NEGGeneral.General.tipoAcceso.Select)
        Dim row As DataRow
        Try
            For Each row In dt.Rows
                ' The new idOrdenTrabajoLin is the table's current maximum plus n, worked out
                ' again for each insert. For example, with a maximum of 10 the first row gets 11.
                ' On the next pass the maximum is 11 and n is 2, so that row gets 13.
                ' idOrdenTrabajo is fixed to idTabla, and every other column is copied from the
                ' matching PedVentaLinea row.
                sql = "INSERT INTO OrdenTrabajoLin " & _
                     vbTab & "(idOrdenTrabajoLin,idOrdenTrabajo, " & _
                     vbTab & "idMaterial,idCntFacturable, " & _
                     vbTab & "DesLinea,Cantidad, " & _
                     vbTab & "PreUni,Subtotal, " & _
                     vbTab & "DescPor,DescEur, " & _
                     vbTab & "Total,NombreTarifa, " & _
                     vbTab & "SeguimientoPrecio,idPedVentaLinea,Orden) " & _
                   "SELECT " & _
                    vbTab & "(select ISNULL(MAX(idordentrabajolin),0) + " & n & " from ordentrabajolin) as idOrdenTrabajoLin, " & _
                    vbTab & idTabla & " as idOrdenTrabajo, " & _
                    vbTab & "idMaterial,  " & _
                    vbTab & "idCntFacturable,  " & _
                    vbTab & "DesLinea,  " & _
                    vbTab & "Cantidad,  " & _
                    vbTab & "PreUni,  " & _
                    vbTab & "Subtotal,  " & _
                    vbTab & "DescPor,  " & _
                    vbTab & "DescEur,  " & _
                    vbTab & "Total,  " & _
                    vbTab & "NombreTarifa,  " & _
                    vbTab & "SeguimientoPrecio, " & _
                    vbTab & "idPedVentaLinea,Orden " & _
                    "FROM  PedVentaLinea " & _
                    "WHERE idPedVentaLinea = " & _
                    row(0)
                ' An exception here jumps to the outer Catch. The remaining rows, both state
                ' updates and the success message are then skipped.
                NegFicha.EjecutarSQL(sql, Global.NEGGeneral.General.tipoAcceso.Select)
                ' n grows by one per copied row and feeds the id expression above.
                n = n + 1
            Next
            ' Each state update has its own Try, so a failure only shows a warning and the
            ' following steps still run.
            Try
                sql = "UPDATE PEDVENTA SET idTipEstadoPedVenta=5 WHERE idPedVenta=" & pidPedVenta
                NegFicha.EjecutarSQL(sql, Global.NEGGeneral.General.tipoAcceso.Select)

            Catch ex As Exception
                MessageBox.Show("Error al actualizar el estado del pedido de venta", "Actualzar estado pedido", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Try
            Try
                ' All lines of the order get state 4, whichever lines were copied.
                sql = "UPDATE PEDVENTALINEA SET idTipEstadoPedVentaLinea=4 WHERE idPedVenta=" & pidPedVenta
                NegFicha.EjecutarSQL(sql, Global.NEGGeneral.General.tipoAcceso.Select)

            Catch ex As Exception
                MessageBox.Show("Error al actualizar el estado del pedido de venta", "Actualzar estado pedido linea", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End Try

            ' The message is shown even if one or both state updates failed, because those
            ' failures are caught above.
            MessageBox.Show("La líneas del pedido se han añadido correctamente", "Añadir pedido de venta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarMaterial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether the current line has as many serial numbers assigned as its quantity, and
    ''' offers to open FrmNSerie to fix a mismatch. It needs a material id other than blank, 0 or
    ''' -1, a warehouse in _22, and a MatAlmacen row for that pair with GestionNumSerie=1. Otherwise
    ''' it does nothing.
    ''' </summary>
    Private Sub gestionNSerie()
        Try
            If txtOrdenTrabajoLin_5.Text <> "" Then
                ' Comparing the text with numbers makes VB convert it, so non-numeric text throws
                ' and ends up in the Catch at the end.
                If txtOrdenTrabajoLin_5.Text <> 0 And txtOrdenTrabajoLin_5.Text <> -1 Then 'o -1...hay materiales en la cabera, no cambiar
                    If txtOrdenTrabajoLin_22.Text <> "" Then
                        Dim idMaterial As Integer = txtOrdenTrabajoLin_5.Text
                        Dim idAlm As Integer = txtOrdenTrabajoLin_22.Text
                        Dim dt As New DataTable
                        dt = NegFicha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMaterial & " AND idAlmacen=" & idAlm & " AND GestionNumSerie=1", Global.NEGGeneral.General.tipoAcceso.Select)
                        If dt.Rows.Count > 0 Then
                            'Tiene el material gestión de stock por numserie
                            Dim dtAlmNserie As New DataTable
                            Dim cant As Integer = 0
                            ' The line quantity is converted to Integer, so only whole units are
                            ' compared with the assigned serial numbers.
                            Dim cantInLin As Integer = txtOrdenTrabajoLin_8.Text
                            ' Only rows with Cantidad=1 are read, so the sum below equals the
                            ' number of assigned serial rows for idTablaRel.
                            dtAlmNserie = NegFicha.EjecutarSelect("SELECT * FROM AlVentaLinNSerie WHERE idOrdenTrabajoLin=" & idTablaRel & " AND Cantidad=1", Global.NEGGeneral.General.tipoAcceso.Select)
                            If dtAlmNserie.Rows.Count > 0 Then
                                For i As Integer = 0 To dtAlmNserie.Rows.Count - 1
                                    If Not IsDBNull(dtAlmNserie.Rows(i)("Cantidad")) Then
                                        cant = cant + dtAlmNserie.Rows(i)("Cantidad")
                                    End If
                                Next
                            End If
                            ' Example: quantity 5 with 3 assigned gives 2 and asks to assign more.
                            ' Quantity 2 with 3 assigned gives -1 and asks to unassign. Equal
                            ' counts show nothing.
                            If cantInLin - cant > 0 Then
                                'someterlo
                                If MessageBox.Show("El material " & txtOrdenTrabajoLin_7.Text & " no tiene asignado todos los números de serie. " & Chr(13) & Chr(10) & "¿Desea asignarlos en este momento?", " Orden de Trabajo - NSerie", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                                    'abrir el formulario
                                    Dim f As New PRENSerie.FrmNSerie(idMaterial, txtOrdenTrabajoLin_7.Text, idAlm, Almacen_1.Text, cantInLin, cant, idTablaRel)
                                    ' The dialog is modal and gets both counts and idTablaRel, so
                                    ' the form works out how many numbers to handle. No result is
                                    ' read back here.
                                    f.ShowDialog()
                                End If
                            ElseIf cantInLin - cant < 0 Then
                                'someterlo
                                If MessageBox.Show("El material " & txtOrdenTrabajoLin_7.Text & " tiene asignados números de serie de más. " & Chr(13) & Chr(10) & "¿Desea desasignarlos en este momento?", " Orden de Trabajo - NSerie", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                                    'abrir el formulario (Como tiene + en cantInLin-cant se pondrán en negativo esos números cogidos antes *)
                                    Dim f As New PRENSerie.FrmNSerie(idMaterial, txtOrdenTrabajoLin_7.Text, idAlm, Almacen_1.Text, cantInLin, cant, idTablaRel)
                                    ' The same constructor arguments are used as in the shortage
                                    ' case. Only the sign of cantInLin - cant differs.
                                    f.ShowDialog()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "gestionNSerie", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Lowers warehouse stock for the current line when its material has GestionStock=1. Serial
    ''' rows of the line not yet stocked are discounted first, each from its own warehouse. With no
    ''' such rows, the change from CantInicial is applied through actualizarStock to the line's
    ''' warehouse, or else to the material's default warehouse.
    ''' </summary>
    Private Sub gestionStock()
        Try
            If txtOrdenTrabajoLin_5.Text <> "" Then
                If txtOrdenTrabajoLin_5.Text <> 0 And txtOrdenTrabajoLin_5.Text <> -1 Then 'o -1...hay materiales en la cabera, no cambiar
                    Dim idMaterial As Integer = txtOrdenTrabajoLin_5.Text
                    Dim dt As New DataTable
                    dt = NegFicha.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & idMaterial & " AND GestionStock=1", Global.NEGGeneral.General.tipoAcceso.Select) 'Tendrá gestion
                    If dt.Rows.Count > 0 Then
                        Dim dt2 As New DataTable
                        Dim cantNuevLin As Double = txtOrdenTrabajoLin_8.Text
                        ' The serial rows are only read when the quantity did not go down.
                        ' Otherwise dt2 stays an empty table, so the else branch runs and
                        ' actualizarStock gets a negative difference.
                        If cantNuevLin >= CantInicial Then
                            dt2 = NegFicha.EjecutarSelect("SELECT " & _
                                                      vbTab & "MatNSerie.idAlmacen, " & _
                                                      vbTab & "MatNSerie.idMaterial, " & _
                                                      vbTab & "AlVentaLinNSerie.Cantidad, " & _
                                                      vbTab & "AlVentaLinNSerie.idAlVentaLinNSerie " & _
                                                   "FROM " & _
                                                      vbTab & "MatNSerie " & _
                                                      vbTab & "INNER JOIN " & _
                                                      vbTab & "AlVentaLinNSerie " & _
                                                      "ON MatNSerie.idMatNSerie = AlVentaLinNSerie.idMatNSerie " & _
                                                   "WHERE " & _
                                                      vbTab & "(AlVentaLinNSerie.idOrdenTrabajoLin =" & idTablaRel & ") AND (AlVentaLinNSerie.STOCKADO=0) ", Global.NEGGeneral.General.tipoAcceso.Select)
                        End If
                        Dim canttotal As Integer
                        Dim idAlm As Integer
                        ' Each unstocked serial row takes its Cantidad off that row's warehouse,
                        ' and a row with a null Cantidad takes off 0.
                        If dt2.Rows.Count > 0 Then
                            For i As Integer = 0 To dt2.Rows.Count - 1
                                If Not IsDBNull(dt2.Rows(i)("idAlmacen")) Then
                                    idAlm = dt2.Rows(i)("idAlmacen")
                                    If Not IsDBNull(dt2.Rows(i)("Cantidad")) Then
                                        canttotal = dt2.Rows(i)("Cantidad")
                                    Else
                                        canttotal = 0
                                    End If
                                    Dim id As Integer = dt2.Rows(i)("idAlVentaLinNSerie") 'tabla alventalinnserie

                                    NegFicha.EjecutarSQL("UPDATE MatAlmacen SET Stock=Stock-" & canttotal & "WHERE idAlmacen=" & idAlm & " AND idMaterial=" & idMaterial, Global.NEGGeneral.General.tipoAcceso.Select)
                                    ' Setting Stockado=1 after the stock update keeps the same
                                    ' serial row from being discounted again on a later call.
                                    NegFicha.EjecutarSQL("UPDATE AlVentaLinNSerie SET Stockado=1 WHERE idAlVentaLinNSerie=" & id, Global.NEGGeneral.General.tipoAcceso.Select)

                                End If
                            Next
                        Else

                            ' Used when there are no unstocked serial rows: the line's own
                            ' warehouse comes first.
                            If txtOrdenTrabajoLin_22.Text <> "" Then 'Tiene almacén
                                idAlm = txtOrdenTrabajoLin_22.Text
                                actualizarStock(idMaterial, idAlm)
                            Else 'Se actualizará el almacén predeterminado del material
                                Dim dtAlm As New DataTable
                                ' TOP 1 picks a single default warehouse even if several rows are
                                ' marked Predeterminado.
                                dtAlm = NegFicha.EjecutarSelect("SELECT TOP 1 * FROM MatAlmacen WHERE idMaterial=" & idMaterial & " AND Predeterminado=1", Global.NEGGeneral.General.tipoAcceso.Select)
                                If dtAlm.Rows.Count > 0 Then
                                    idAlm = dtAlm.Rows(0)("idAlmacen")
                                    actualizarStock(idMaterial, idAlm)
                                Else
                                    ' Without a warehouse the stock is left untouched and only
                                    ' this notice is shown.
                                    MessageBox.Show("La línea no tiene seleccionado un almacén, y el material no tiene un almacén predeterminado. No se actualizará el stock.", "Actualizar stock - Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End If

                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "gestionStock", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Applies the difference between the line quantity and CantInicial to one warehouse. Example:
    ''' CantInicial 2 and a new quantity 7 give 5. With stock 4 and negative stock not allowed, 4 -
    ''' 5 = -1, so a message is shown and nothing is updated.
    ''' </summary>
    Private Sub actualizarStock(ByVal idMaterial As Integer, ByVal idAlm As Integer)
        ' This conversion is outside the Try, so non-numeric text throws to the caller, which is
        ' caught in gestionStock.
        Dim cantNuevLin As Double = txtOrdenTrabajoLin_8.Text
        Try
            Dim gestNeg As Boolean = gestionStockNegativo(idMaterial, idAlm)
            cantNuevLin = cantNuevLin - CantInicial
            ' When negative stock is allowed, the update runs without reading the current stock.
            If gestNeg = True Then
                NegFicha.EjecutarSQL("UPDATE MatAlmacen SET Stock=Stock-" & cantNuevLin & "WHERE idAlmacen=" & idAlm & " AND idMaterial=" & idMaterial, Global.NEGGeneral.General.tipoAcceso.Select)
            Else
                Dim dt As New DataTable
                ' The left join brings in NomAlmacen, so the message can name the warehouse.
                dt = NegFicha.EjecutarSelect("SELECT * FROM MatAlmacen LEFT OUTER JOIN Almacen ON MatAlmacen.idAlmacen=Almacen.idAlmacen WHERE MatAlmacen.idAlmacen=" & idAlm & " AND MatAlmacen.idMaterial=" & idMaterial, Global.NEGGeneral.General.tipoAcceso.Select)
                Dim stockAnterior As Double
                Dim nAlm As String
                If dt.Rows.Count > 0 Then
                    stockAnterior = dt.Rows(0)("Stock")
                    nAlm = dt.Rows(0)("NomAlmacen")
                Else
                    ' With no MatAlmacen row the stock counts as 0, so any positive difference is
                    ' refused.
                    stockAnterior = 0
                    nAlm = "NO DEFINIDO"
                End If
                If stockAnterior - cantNuevLin < 0 Then
                    MessageBox.Show("El resultado de la operación del movimiento de stock sería negativa, pero el material: " & Chr(13) & Chr(10) & txtOrdenTrabajoLin_7.Text & Chr(13) & Chr(10) & "en el almacén: " & nAlm & ", no tiene marcada la opción 'Permitir stock negativo'.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    NegFicha.EjecutarSQL("UPDATE MatAlmacen SET Stock=Stock-" & cantNuevLin & "WHERE idAlmacen=" & idAlm & " AND idMaterial=" & idMaterial, Global.NEGGeneral.General.tipoAcceso.Select)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "actualizarStock", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only if the MatAlmacen row for this material and warehouse has StockNegativo=1.
    ''' On a query error it returns False, so actualizarStock takes the checked path.
    ''' </summary>
    Private Function gestionStockNegativo(ByVal idMat As Integer, ByVal idAlm As Integer)
        Dim dt As New DataTable
        Try

            dt = NegFicha.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm & " AND StockNegativo=1 ", Global.NEGGeneral.General.tipoAcceso.Select)
            If dt.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "gestionStockNegativo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Decides whether the current line may go ahead. It returns True when there is no material id,
    ''' the id is 0 or -1, the material has GestionStock=1, or it has a default warehouse. It
    ''' returns False only for a material with none of these, or on an error.
    ''' </summary>
    Private Function comprobarAlmPre()


        Dim dt As New DataTable
        Try

            If Not txtOrdenTrabajoLin_5.Text = "" Then
                If txtOrdenTrabajoLin_5.Text <> -1 And txtOrdenTrabajoLin_5.Text <> 0 Then
                    Dim idMat As Integer = txtOrdenTrabajoLin_5.Text
                    Dim dt3 As New DataTable
                    dt3 = NegFicha.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & idMat & " AND GestionStock=1", Global.NEGGeneral.General.tipoAcceso.Select)
                    If dt3.Rows.Count > 0 Then
                        ' A stock-managed material passes here without any default-warehouse
                        ' check.
                        Return True
                    Else
                        dt = NegFicha.EjecutarSelect("SELECT TOP 1 * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND Predeterminado=1", Global.NEGGeneral.General.tipoAcceso.Select)
                        If dt.Rows.Count > 0 Then
                            Return True
                        Else
                            Return False 'fundamental en caso de añadir la línea...por el momento
                        End If
                    End If

                Else
                    Return True
                End If
            Else

                Return True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarAlmPre", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

#End Region
End Class

' Loads and saves the price option of a price list line, and the order of a customer row,
' depending on which related table (tablaRel) the form is showing. For TARLINEAS, a row change in
' either grid reads the line from TARLINEAS, checks the radio button named by its Opcion and fills
' that option's price, increment and total boxes. Accept later copies the checked option's price
' and increment back into txttarlineas_12 and txttarlineas_13. For TARCLIENTES, accept gives the
' current customer row an ORDEN one past the newest other row's ORDEN. The Edit button and a
' double-click unlock the increment boxes and option buttons; Accept locks them again, while
' Cancel locks only the option buttons.
Imports NEGFichas.General

Partial Public Class Tarifa_F_General
    Inherits PREFormFicha.FormFicha

#Region "Atrubutos"

#End Region

#Region "Propiedades"

#End Region
  
#Region "Metodos Modificados"


    ''' <summary>
    ''' Reads the TARLINEAS row whose IDTARLINEAS equals idTablaRel, using its columns by position:
    ''' 0 Opcion, 1 PrecioOpcion, 2 IncrementoOpcion, 3 DescuentoProveedor. It does nothing when
    ''' idTablaRel is empty or no row comes back, and it shows errors in a message box instead of
    ''' raising them.
    ''' </summary>
    Private Sub RecuperarDatosPrecios()
        ''Recuperar Datos

        Dim MesageDefault As String
        Dim vControl As Object
        Dim dtPrecio As New DataTable
        Try
            If idTablaRel <> "" Then

                dtPrecio = negFicha.EjecutarSelect(" SELECT Opcion, PrecioOpcion, IncrementoOpcion,DescuentoProveedor FROM TARLINEAS " & _
                                                   " WHERE TARLINEAS.IDTARLINEAS= " & idTablaRel.ToString & "", General.tipoAcceso.SinBaseDatos)

                If dtPrecio.Rows.Count > 0 Then
                    ' Price and increment are written to these boxes even when no radio button
                    ' matches Opcion.
                    txttarlineas_12.Text = dtPrecio.Rows(0).Item(1).ToString
                    txttarlineas_13.Text = dtPrecio.Rows(0).Item(2).ToString

                    ' Opcion is compared, ignoring case, with each radio button's name. The first
                    ' match sets that option's boxes and leaves the sub at once.
                    For Each vControl In GbCajasPrecios.Controls
                        If TypeOf (vControl) Is RadioButton Then
                            If vControl.Name.ToUpper = dtPrecio.Rows(0).Item(0).ToString.ToUpper Then
                                vControl.Checked = True
                                MesageDefault = vControl.Name.ToString.ToUpper

                                Select Case MesageDefault
                                    Case "RBTNVENTA"

                                        ' CDbl raises an error on a null or non-numeric column,
                                        ' and the Catch below reports it. For the sale and generic
                                        ' options, the total is the stored price unchanged.
                                        tIncVenta.Text = CDbl(dtPrecio.Rows(0).Item(2))
                                        txtPrecioVenta.Text = CDbl(dtPrecio.Rows(0).Item(1))
                                        txtTotalVenta.Text = CDbl(dtPrecio.Rows(0).Item(1))
                                        'Habilitar las cajas de Precios.
                                        OcultarCajasPrecios(CInt(CType(vControl, System.Windows.Forms.RadioButton).Tag), False)
                                        Exit Sub

                                    Case "RBTNGENERICO"

                                        tIncGenerico.Text = CDbl(dtPrecio.Rows(0).Item(2))
                                        txtPrecioGenerico.Text = CDbl(dtPrecio.Rows(0).Item(1))
                                        txtTotalGenerico.Text = CDbl(dtPrecio.Rows(0).Item(1))
                                        ' The radio button's Tag must hold a whole number for
                                        ' CInt. It picks which price boxes OcultarCajasPrecios
                                        ' shows.
                                        OcultarCajasPrecios(CInt(CType(vControl, System.Windows.Forms.RadioButton).Tag), False)
                                        Exit Sub
                                    Case "RBTNPROVEEDOR"
                                        tIncProveedor.Text = CDbl(dtPrecio.Rows(0).Item(2))
                                        txtPrecioProveedor.Text = CDbl(dtPrecio.Rows(0).Item(1))
                                        txttarlineas_15.Text = CDbl(dtPrecio.Rows(0).Item(3))
                                        ' The supplier total is the price less the discount
                                        ' percent. For example, price 200 with discount 15 gives
                                        ' 200 - 200*15/100 = 170.
                                        txtTotalProveedor.Text = CDbl(dtPrecio.Rows(0).Item(1)) - ((CDbl(dtPrecio.Rows(0).Item(1)) * CDbl(dtPrecio.Rows(0).Item(3))) / 100)
                                        OcultarCajasPrecios(CInt(CType(vControl, System.Windows.Forms.RadioButton).Tag), False)
                                        Exit Sub

                                End Select
                            End If


                        End If
                    Next
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecuperarDatosPrecios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the three price option buttons on or off together.
    ''' </summary>
    Private Sub EstadoRadioButton(ByVal estado As Boolean)
        Me.RbtnVenta.Enabled = estado
        Me.RbtnProveedor.Enabled = estado
        Me.RbtnGenerico.Enabled = estado
    End Sub
#End Region
    
#Region "Metodos Propios"
    ''' <summary>
    ''' Returns the ORDEN of the most recently created customer row of this price list (highest
    ''' IDTARCLIENTES), leaving out the current row; any failure reaches the caller. It takes the newest
    ''' row, not the highest ORDEN.
    ''' </summary>
    Private Function OrdenUltimaFila() As DataTable
        Dim dtOrden As New DataTable
        Try
            ' The row being ordered (idTablaRel) is left out so it does not count itself. An empty
            ' table comes back when it is the only customer row of the price list (idTabla).
            dtOrden = negFicha.EjecutarSelect(" SELECT TOP 1 ORDEN  FROM TARCLIENTES  WHERE (IDTARIFA = " & idTabla & ") AND " & _
                                              " NOT (IDTARCLIENTES = " & idTablaRel & ")" & _
                                              " ORDER BY idTarClientes DESC", General.tipoAcceso.SinBaseDatos)
            Return dtOrden
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Writes vOrden into ORDEN of the current customer row, then refreshes the grid so the new
    ''' order shows. If the update fails, the error is shown and the grid is not refreshed.
    ''' </summary>
    Private Sub CadenaUpdate(ByVal vOrden As Integer)
        Try
            negFicha.EjecutarSQL(" UPDATE TARCLIENTES SET ORDEN = " & vOrden & "" & _
                                 " WHERE (IDTARCLIENTES = " & idTablaRel & ")", General.tipoAcceso.SinBaseDatos)

            Me.RefrescarGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CadenaUpdate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ActualizarTarClientes()
        Dim dtOrden As New DataTable
        Dim vOrden As Int32
        Try
            ' Only a row whose txttarclientes_4 reads 0 gets a new order; any other value leaves
            ' ORDEN as it is. The string is compared with the number through conversion, so
            ' non-numeric text raises an error that the Catch reports.
            If txttarclientes_4.Text = 0 Then
                dtOrden = OrdenUltimaFila()

                If dtOrden.Rows.Count > 0 Then
                    ' Example: if the newest other row has ORDEN 4, this row gets 5.
                    vOrden = CInt(dtOrden.Rows(0).Item(0)) + 1
                    CadenaUpdate(vOrden)
                Else
                    ' With no other customer rows, the order starts at 0.
                    vOrden = 0
                    CadenaUpdate(vOrden)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "AztualizarTarClientes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

  
#End Region

#Region "Eventos"

    ''' <summary>
    ''' Every key released in any of the three increment boxes recalculates the price through
    ''' CalcularPrecioTarifa.
    ''' </summary>
    Private Sub txtIncGenerico_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tIncProveedor.KeyUp, tIncVenta.KeyUp, tIncGenerico.KeyUp
        CalcularPrecioTarifa()
    End Sub

    ''' <summary>
    ''' The New button acts only when the form shows TARLINEAS.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        Select Case tablaRel.ToUpper
            Case "TARLINEAS"
                AsignarYEstadoPrecioInicial()
        End Select
    End Sub

    ''' <summary>
    ''' Edit unlocks the increment boxes and option buttons only for TARLINEAS.
    ''' </summary>
    Private Sub TBtnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click
        Select Case tablaRel.ToUpper
            Case "TARLINEAS"
                tIncGenerico.Enabled = True
                tIncProveedor.Enabled = True
                tIncVenta.Enabled = True
                EstadoRadioButton(True)
        End Select
    End Sub
    ''' <summary>
    ''' A row change in this grid reloads the price boxes for TARLINEAS, the same as TDBGrid1.
    ''' </summary>
    Private Sub TDBGridBTN_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridBTN.RowColChange
        If tablaRel.ToUpper = "TARLINEAS" Then
            RecuperarDatosPrecios()
        End If
    End Sub


    Private Sub TDBGrid1_RowColChange_1(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Dim vControl As Object
        Dim controlActual As String

        If tablaRel.ToUpper = "TARLINEAS" Then
            RecuperarDatosPrecios()
        End If

        ' After loading, the supplier boxes are enabled only when the supplier option is checked.
        ' If no option is checked, their state is left unchanged.
        For Each vControl In GbCajasPrecios.Controls
            If TypeOf (vControl) Is RadioButton Then
                If CType(vControl, System.Windows.Forms.RadioButton).Checked = True Then
                    controlActual = vControl.Name.ToString.ToUpper
                    Select Case controlActual
                        Case "RBTNVENTA"
                            ' Deshabilita las cajas de Proveedor e Incremento.
                            EstadoCajasProveedor(False)
                        Case "RBTNGENERICO"
                            ' Deshabilita las cajas de Proveedor e Incremento.
                            EstadoCajasProveedor(False)

                        Case "RBTNPROVEEDOR"
                            ' Habilita las cajas de Proveedor e Incremento.
                            EstadoCajasProveedor(True)

                    End Select
                End If
            End If
        Next

    End Sub

    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Me.tIncGenerico.Enabled = True
        Me.tIncProveedor.Enabled = True
        Me.tIncVenta.Enabled = True
        Me.EstadoRadioButton(True)
    End Sub

    ''' <summary>
    ''' Accept assigns the customer order for TARCLIENTES. For TARLINEAS, it stores the checked
    ''' option's base price (not its total) and its increment, then locks the inputs and refreshes
    ''' the grid.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Select Case Me.tablaRel.ToUpper
            Case "TARCLIENTES"
                ActualizarTarClientes()
            Case "TARLINEAS"
                ' If no option is checked, txttarlineas_12 and txttarlineas_13 keep their current
                ' values.
                If RbtnGenerico.Checked = True Then
                    txttarlineas_12.Text = txtPrecioGenerico.Text
                    txttarlineas_13.Text = tIncGenerico.Text
                ElseIf RbtnProveedor.Checked = True Then
                    ' Only the supplier price goes through CDbl, so non-numeric text raises an
                    ' error here, and stored text takes the number's string form.
                    txttarlineas_12.Text = CDbl(txtPrecioProveedor.Text)
                    txttarlineas_13.Text = tIncProveedor.Text
                ElseIf RbtnVenta.Checked = True Then
                    txttarlineas_12.Text = txtPrecioVenta.Text
                    txttarlineas_13.Text = tIncVenta.Text
                End If
                Me.tIncGenerico.Enabled = False
                Me.tIncProveedor.Enabled = False
                Me.tIncVenta.Enabled = False
                EstadoRadioButton(False)
                RefrescarGrid()
        End Select
    End Sub

    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Select Case Me.tablaRel.ToUpper
            Case "TARLINEAS"
                AsignarYEstadoPrecioInicial()
        End Select
    End Sub

    ''' <summary>
    ''' Cancel locks only the option buttons; the increment boxes keep whatever state they had.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.EstadoRadioButton(False)
    End Sub


#End Region
End Class

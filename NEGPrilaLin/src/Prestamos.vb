' Copies selected source lines into new documents in the destination tables, grouped by customer.
' EjecutarProceso runs three steps in order: RecorrerLineas, then a query listing each customer
' behind the lines in cadenaidLineas with its grouping mode, then a loop that copies each
' customer's lines. In mode 0 a new header is opened for each source header, and in mode 1 one
' header is opened per customer. Each copied line has its quantities and amounts set, reduces what
' is pending on its source line, gets a "PRESTAMO" tracking entry and updates stock. The steps
' pass their values through inherited fields, and most errors are shown in a message box before
' processing goes on.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports NEGFichas

''' <summary>
''' The table names, cadenaSQL, idCabOri, idLinOri, idCabeceraNuevo, idLineaNuevo,
''' InsertarCabeceraOk and the line id lists are inherited from PrilaLin and carry state from one
''' method to the next.
''' </summary>
Public Class Prestamos
    Inherits PrilaLin
    ''' <summary>
    ''' The customer given to the constructor. Every header's name, address, payment day and bank
    ''' are read for this id, whichever customer the grouping loop is on.
    ''' </summary>
    Private idCliente As Integer
    ''' <summary>
    ''' The quantity of the line being copied. EAPedidoAlbaran sets it, and InsertarLineas passes it
    ''' to InsertarSeguimiento right after, so it holds the value for the latest line only.
    ''' </summary>
    Private cantPrestamo As Double = 0
#Region "Sobrecarga Constructor"
    ''' <summary>
    ''' This overload leaves tipoAgrupacion as PrilaLin sets it. Any exception during the
    ''' assignments is shown in a message box and the object is still built.
    ''' </summary>
    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, _
                   ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, _
                   ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, _
                   ByVal pidCfgCampoDest As Integer, ByVal pStockNegativo As Boolean, ByVal pidCliente As Integer)
        Try
            tablaPrincipalOri = ptablaPrincipalOri
            tablaLinOri = ptablaLinOri
            tablaAnexoOri = ptablaAnexoOri
            tablaPrincipalDest = ptablaPrincipalDest
            tablaLinDest = ptablaLinDest
            tablaAnexoDest = ptablaAnexoDest
            tablaTipAgrupacionCli = ptablaTipAgrupacionCli
            dtFilasSeleccionadas = pdtFilaseleccionadas
            idCfgCampoDest = pidCfgCampoDest
            StockNegativo = pStockNegativo
            idCliente = pidCliente
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Adds ptipoAgrupacion. Any value other than -1 forces that grouping mode for every customer.
    ''' With -1 each customer's mode is read from CliAnexo.
    ''' </summary>
    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, _
                   ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, _
                   ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, _
                   ByVal pidCfgCampoDest As Integer, ByVal ptipoAgrupacion As Integer, ByVal pStockNegativo As Boolean, ByVal pidCliente As Integer)
        Try
            tablaPrincipalOri = ptablaPrincipalOri
            tablaLinOri = ptablaLinOri
            tablaAnexoOri = ptablaAnexoOri
            tablaPrincipalDest = ptablaPrincipalDest
            tablaLinDest = ptablaLinDest
            tablaAnexoDest = ptablaAnexoDest
            tablaTipAgrupacionCli = ptablaTipAgrupacionCli
            dtFilasSeleccionadas = pdtFilaseleccionadas
            idCfgCampoDest = pidCfgCampoDest
            tipoAgrupacion = ptipoAgrupacion
            StockNegativo = pStockNegativo
            idCliente = pidCliente
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The steps read the same shared fields. cadenaidLineas must be set before the two later steps
    ''' run, because both place it inside SQL "IN (...)" lists.
    ''' </summary>
    Public Sub EjecutarProceso()

        RecorrerLineas()
        RegistrosPortipoAgrupacion()
        RecorrerRegistrosPortipoAgrupacion()

    End Sub
    ''' <summary>
    ''' Fills dtRegistrosPorAgrupacion with one row for each distinct grouping id, customer and name
    ''' pair found among the selected lines. It is ordered by grouping id, so customers in the same
    ''' mode are processed together.
    ''' </summary>
    Private Sub RegistrosPortipoAgrupacion()
        Try

            ' CliAnexo is joined with LEFT OUTER JOIN, so a customer with no CliAnexo row still
            ' appears, with an empty grouping id. A customer with several CliAnexo rows can appear
            ' more than once.
            cadenaSQL = "SELECT CliAnexo.id" & tablaTipAgrupacionCli & ", Cliente.idCliente, Cliente.RazonSocial" & _
                        " FROM " & tablaLinOri & " INNER JOIN " & _
                        " " & tablaPrincipalOri & " ON " & tablaLinOri & ".id" & tablaPrincipalOri & " = " & tablaPrincipalOri & ".id" & tablaPrincipalOri & _
                        " INNER JOIN  Cliente ON " & tablaPrincipalOri & ".idCliente = Cliente.idCliente" & _
                        " LEFT OUTER JOIN  CliAnexo ON Cliente.idCliente = CliAnexo.idCliente" & _
                        " WHERE     (" & tablaLinOri & ".id" & tablaLinOri & " IN (" & cadenaidLineas & "))" & _
                        " GROUP BY CliAnexo.id" & tablaTipAgrupacionCli & ", Cliente.idCliente,Cliente.RazonSocial" & _
                        " ORDER BY CliAnexo.id" & tablaTipAgrupacionCli & ""
            ' If the query fails, the message is shown and dtRegistrosPorAgrupacion keeps its
            ' previous contents. The loop that follows reads it anyway.
            dtRegistrosPorAgrupacion = NegFichas.EjecutarSelect(cadenaSQL)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' For each customer row, it reads that customer's selected lines together with their headers.
    ''' It then passes the rows one at a time, by index, to the insert method of the chosen mode.
    ''' Both insert methods treat index 0 and the last index as the start and end of a batch, so
    ''' each call must cover the whole table in order.
    ''' </summary>
    Private Sub RecorrerRegistrosPortipoAgrupacion()
        Dim dtLineasPortipoAgrupacion As New DataTable
        Dim wOrderBy As String
        Try
            Dim tipoAgruaux As Integer

            ' An exception from InsertarPorCliente or InsertarCabeceras propagates to the Catch
            ' below. That ends the loop, and any remaining customers are not processed.
            For i As Integer = 0 To dtRegistrosPorAgrupacion.Rows.Count - 1
                ' When the grouping id is empty and no fixed mode was given, tipoAgruaux keeps the
                ' value from the previous customer. The check at the Select stops that value from
                ' being used.
                If tipoAgrupacion <> -1 Then
                    tipoAgruaux = tipoAgrupacion
                Else
                    If dtRegistrosPorAgrupacion.Rows(i)("id" & tablaTipAgrupacionCli).ToString <> "" Then
                        tipoAgruaux = dtRegistrosPorAgrupacion.Rows(i)("id" & tablaTipAgrupacionCli)
                    End If
                End If

                ' ALVENTA sources are read in date order, then header id, and all others in header id order.
                ' InsertaPorPresupuesto opens a new document whenever the header id differs from
                ' the previous row, so each header's lines must arrive together.
                If tablaPrincipalOri.ToUpper = "ALVENTA" Then
                    wOrderBy = " ORDER BY " & tablaPrincipalOri & ".Fecha, " & tablaPrincipalOri & ".id" & tablaPrincipalOri & ""
                Else
                    wOrderBy = " ORDER BY " & tablaPrincipalOri & ".id" & tablaPrincipalOri & ""
                End If

                ' Both tables are read with "*". Rows are later read by the column names "id" plus
                ' a table name, and by idMaterial, idAlmacen, CantidadValida and the other
                ' quantity and price columns.
                cadenaSQL = " SELECT " & tablaPrincipalOri & ".*," & tablaLinOri & ".*  " & _
                            " FROM  " & tablaLinOri & " INNER JOIN " & _
                            " " & tablaPrincipalOri & " ON " & tablaLinOri & ".id" & tablaPrincipalOri & " = " & tablaPrincipalOri & ".id" & tablaPrincipalOri & " " & _
                            " WHERE (" & tablaLinOri & ".id" & tablaLinOri & " IN (" & cadenaidLineas & ")) AND " & _
                            " (" & tablaPrincipalOri & ".idCliente =" & dtRegistrosPorAgrupacion.Rows(i)("idCliente") & ") "
                cadenaSQL = cadenaSQL & wOrderBy

                dtLineasPortipoAgrupacion = NegFichas.EjecutarSelect(cadenaSQL)
                ' The check is on the customer's own grouping id, even when a fixed mode was
                ' given. A customer without CliAnexo data is reported and skipped in every case.
                If dtRegistrosPorAgrupacion.Rows(i)("id" & tablaTipAgrupacionCli).ToString <> "" Then
                    ' Only modes 0 and 1 are handled. Any other grouping value copies nothing and
                    ' shows no message.
                    Select Case tipoAgruaux
                        ' Mode 0: a new destination header each time the source header id changes
                        ' between consecutive rows.
                        Case 0
                            For h As Integer = 0 To dtLineasPortipoAgrupacion.Rows.Count - 1
                                InsertaPorPresupuesto(h, dtLineasPortipoAgrupacion)
                            Next
                        ' Mode 1: one destination header, taken from the first row's source
                        ' header, holds all of this customer's lines.
                        Case 1
                            For h As Integer = 0 To dtLineasPortipoAgrupacion.Rows.Count - 1
                                InsertarPorCliente(h, dtLineasPortipoAgrupacion)
                            Next
                    End Select
                Else
                    MessageBox.Show("El Cliente : " & dtRegistrosPorAgrupacion.Rows(i)("RazonSocial") & ", no tiene asignado una forma de agrupación", "Comprobar Agrupación Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Next
            ' Removes the final character of the list of inserted line ids, once, after all
            ' customers have been processed.
            If cadenaidLineasInsertadas <> "" Then
                cadenaidLineasInsertadas = Left(cadenaidLineasInsertadas, cadenaidLineasInsertadas.Length - 1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerRegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    ''' <summary>
    ''' Works on row pnFila of a header-ordered table. Example with header ids A, A, B: row 0 opens
    ''' header A and copies its line. Row 1 adds a line under A. Row 2 sees the id change, totals
    ''' A's document up to row 1, opens header B and copies its line. Because it is the last row, it
    ''' then totals B's document.
    ''' </summary>
    Private Sub InsertaPorPresupuesto(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)
        Try


            idCabOri = pdtFilasSeleccionadas.Rows(pnFila)("id" & tablaPrincipalOri)
            idLinOri = pdtFilasSeleccionadas.Rows(pnFila)("id" & tablaLinOri)

            ' This closes the previous document before a new header overwrites idCabeceraNuevo. By
            ' this point idCabOri already holds the new row's source header.
            If pnFila > 0 AndAlso pdtFilasSeleccionadas.Rows(pnFila - 1)("id" & tablaPrincipalOri) <> idCabOri Then

                RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila - 1, "NORMAL")
                EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)

            End If

            ' When the table has a single row, the inner block and the final block both run, so
            ' RecalcularTotal and EstadoCabecera are called twice for the same document.
            If pnFila = 0 Then

                InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)

                If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then

                    RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
                    EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)
                End If
            ElseIf pnFila > 0 And pdtFilasSeleccionadas.Rows(pnFila - 1)("id" & tablaPrincipalOri) <> idCabOri Then
                ' The header changed, so a fresh destination header is created, and this row's
                ' line goes under the new idCabeceraNuevo.
                InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            Else
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            End If

            ' The last row closes the current document. RecalcularTotal receives this row's index.
            If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then

                RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila, "NORMAL")
                EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertaPorPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Opens a header only at row 0, from that row's source header. Every later row is attached to
    ''' the same idCabeceraNuevo, even when it comes from a different source header. It has no Try,
    ''' so its exceptions reach the caller's loop.
    ''' </summary>
    Private Sub InsertarPorCliente(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)
        idCabOri = pdtFilasSeleccionadas.Rows(pnFila)("id" & tablaPrincipalOri)
        idLinOri = pdtFilasSeleccionadas.Rows(pnFila)("id" & tablaLinOri)
        If pnFila = 0 Then

            InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)

        Else
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)

        End If
        ' The document is closed once, at the last row. RecalcularTotal receives index 0, and
        ' EstadoCabecera receives the last row's source header.
        If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
            RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
            EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)
        End If
    End Sub

    ''' <summary>
    ''' Creates one destination header and sets InsertarCabeceraOk. InsertarLineas reads that flag,
    ''' so a header that was not written causes that document's lines to be skipped without a
    ''' message.
    ''' </summary>
    Private Sub InsertarCabeceras(ByVal pidCabOri As Integer, ByVal ptablaCabOri As String, ByVal ptablaCabDest As String)
        Dim dtCliente As New DataTable
        Dim NumOficialAux, cadenaInsertar As String
        ' Contador runs outside the Try, so its exceptions reach the caller. When it returns
        ' "ERROR", no header is written and InsertarCabeceraOk stays False.
        InsertarCabeceraOk = False
        NumOficialAux = Contador(ptablaCabDest)
        Try
            If NumOficialAux <> "ERROR" Then
                ' If the customer is not found, nothing is inserted and the flag stays False.
                cadenaSQL = "SELECT IDCLIENTE, Nombre, RazonSocial FROM Cliente WHERE idCliente= " & idCliente & ""
                dtCliente = NegFichas.EjecutarSelect(cadenaSQL)
                If dtCliente.Rows.Count > 0 Then
                    ' The new id is kept in the shared idCabeceraNuevo. The line inserts, totals
                    ' and address update that follow all use it.
                    idCabeceraNuevo = NegFichas.CalcularIdMaximo(ptablaCabDest)
                    ' The customer name comes from idCliente given to the constructor, not from
                    ' the source header. The state is always 0, and the date is written as yyyyMMdd
                    ' text. Quotes are doubled to keep the literals valid.
                    cadenaInsertar = "INSERT INTO " & ptablaCabDest & " ( " & _
                                " id" & ptablaCabDest & ", NumOficial, Fecha,  " & _
                                " idCliente, Nombre, " & _
                                " RazonSocial, " & _
                                " idCnPago,idTipFormaPago,idTipEstado" & ptablaCabDest & ", " & _
                                " SubTotal, DescPor, DescEur, " & _
                                " BaseImponible, idTipIva, IvaEuros, " & _
                                " RecargEquivPor,RecargEquivEur, RecargFinanPor, " & _
                                " RecargFinanEur, Total, idCfgContador, " & _
                                " DescProPagoPor, DescProPagoEur " & _
                                " )   " & _
                                " SELECT " & _
                                " " & idCabeceraNuevo & ", '" & NumOficialAux & "', '" & Date.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'," & _
                                " " & idCliente & " , '" & Replace(dtCliente.Rows(0)("Nombre").ToString, "'", "''") & "', '" & Replace(dtCliente.Rows(0)("RazonSocial").ToString, "'", "''") & "' ," & _
                                " idCnPago, idTipFormaPago, " & _
                                " 0, " & _
                                " SubTotal, DescPor, DescEur, " & _
                                " BaseImponible, idTipIva, IvaEuros,  " & _
                                " RecargEquivPor, RecargEquivEur, RecargFinanPor, " & _
                                " RecargFinanEur, Total," & idCfgContador & ", " & _
                                " DescProPagoPor, DescProPagoEur " & _
                                " FROM " & ptablaCabOri & " " & _
                                " WHERE id" & ptablaCabOri & "= " & pidCabOri & " "

                    ' The payment terms, VAT, discounts and totals are copied from the source
                    ' header in the same statement. There is one SELECT row per matching source
                    ' header id.
                    NegFichas.EjecutarSQL(cadenaInsertar)
                    InsertarCabeceraOk = True
                    ' ActualizarDomicilio catches only SqlException. Any other error there reaches
                    ' the Catch below, which sets InsertarCabeceraOk back to False even though the
                    ' header was already written.
                    ActualizarDomicilio()
                End If

            End If
        Catch ex As Exception
            InsertarCabeceraOk = False
            MessageBox.Show(ex.Message, "InsertarCabeceras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Inserta El anexo de el tipo de elemeneto de origen al nuevo
    ''' </summary>
    ''' <param name="pidCabecera">Id de cabecera origen</param>
    ''' <param name="pidCabNuevo">Id de cabecera destino</param>
    ''' <param name="ptablaAnexoOri">Tabla de anexo de la tabla origen</param>
    ''' <param name="ptablaAnexoDest">Tabla de anexo de la tabla destino</param>
    Private Sub InsertarAnexo(ByVal pidCabecera As Integer, ByVal pidCabNuevo As Integer, _
                              ByVal ptablaPrincipalOri As String, ByVal ptablaAnexoOri As String, _
                              ByVal ptablaPrincipalDest As String, ByVal ptablaAnexoDest As String)

        Dim idAnexoNuevo As Integer
        Dim sqlAnexo As String
        Try
            ' The source table name is formed by putting "Pre" in front of ptablaAnexoOri. The
            ' success box is shown only when EjecutarSQL returns without throwing.
            idAnexoNuevo = NegFichas.CalcularIdMaximo(ptablaAnexoDest)
            sqlAnexo = "INSERT INTO " & ptablaAnexoDest & _
                        " ( " & _
                        " id" & ptablaAnexoDest & ", id" & ptablaPrincipalDest & "," & _
                        "  Observaciones )" & _
                        " VALUES ( " & _
                        " SELECT  " & idAnexoNuevo & ", " & pidCabNuevo & "," & _
                        "  Observaciones " & _
                        " FROM Pre" & ptablaAnexoOri & _
                        "  WHERE id" & ptablaPrincipalOri & "= " & pidCabecera & " )"
            NegFichas.EjecutarSQL(sqlAnexo)
            MessageBox.Show("Acción Realizada Correctamente", "Generar Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Copies the customer's default address onto the header at idCabeceraNuevo, so it must run
    ''' after that header exists.
    ''' </summary>
    Private Sub ActualizarDomicilio()
        Dim dtDomicilio As New DataTable
        Try
            'Selecionamos el domicilio predterminado del cliente
            cadenaSQL = " SELECT CliDomicilio.IDCliDomicilio," & _
                        "        CliDomicilio.Direccion, " & _
                        "		CliDomicilio.Poblacion, " & _
                        " 		TipProvincia.DesTipProvincia, " & _
                        " 		CliDomicilio.CP " & _
                        " FROM  " & _
                        " 	   CliDomicilio INNER JOIN" & _
                        "        TipDomicilioCliente ON CliDomicilio.idTipDomicilioCliente = TipDomicilioCliente.idTipDomicilioCliente LEFT OUTER JOIN" & _
                        "        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
                        " WHERE        (CliDomicilio.Predeterminado = 1) AND         (CliDomicilio.idCliente=" & idCliente & ")"
            ' The INNER JOIN on TipDomicilioCliente drops addresses whose type has no match. The
            ' LEFT JOIN keeps an address without a province, and its province is written as empty
            ' text.
            dtDomicilio = NegFichas.EjecutarSelect(cadenaSQL)
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "Seleccionar domicilio facturacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' If the select failed, dtDomicilio is still the empty table created above, so no update
        ' is made.
        If dtDomicilio.Rows.Count > 0 Then
            Try
                ' The values are read by position, 0 to 4, so this must match the column order of
                ' the SELECT above. Only the first default address is used.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & " " & _
                            " SET  " & _
                            "IDCliDomicilio=" & dtDomicilio.Rows(0)(0) & ", " & _
                            "      Direccion='" & Replace(dtDomicilio.Rows(0)(1).ToString, "'", "''") & "', " & _
                            "      Poblacion='" & Replace(dtDomicilio.Rows(0)(2).ToString, "'", "''") & "', " & _
                            "      Provincia='" & Replace(dtDomicilio.Rows(0)(3).ToString, "'", "''") & "', " & _
                            "      CP='" & Replace(dtDomicilio.Rows(0)(4).ToString, "'", "''") & "' " & _
                            " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL)
            Catch ex As SqlException
                MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Copies the customer's payment day from the first CliAnexo row onto the new header.
    ''' </summary>
    Private Sub ActualizarDiaPago()
        'Actualizamos el día de pago de el cliente
        Dim dtDiaPago As New DataTable
        Try
            cadenaSQL = " SELECT idTipDiaPago " & _
                        " FROM CliAnexo " & _
                        " WHERE idCliente=" & idCliente & " "
            dtDiaPago = NegFichas.EjecutarSelect(cadenaSQL)
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "Seleccionar dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtDiaPago.Rows.Count > 0 Then
            ' A NULL or empty idTipDiaPago leaves the header unchanged.
            If dtDiaPago.Rows(0)(0).ToString <> "" Then
                Try
                    cadenaSQL = " UPDATE " & tablaPrincipalDest & " " & _
                                " SET  " & _
                                "idTipDiaPago=" & dtDiaPago.Rows(0)(0) & " " & _
                                " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                    NegFichas.EjecutarSQL(cadenaSQL)
                Catch ex As SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets the new header's bank from one of two places: the customer's CliBanco row when the
    ''' destination is PEDVENTA, or the source header's bank otherwise.
    ''' </summary>
    Private Sub ActualizarBancoCliente(ByVal PidCabOri As Integer, ByVal tablaCabDestino As String)
        Dim fin As NEGFichas.Financiero
        Try
            fin = New NEGFichas.Financiero
            'Actualizamos el banco de pago por defecto del cliente

            If tablaCabDestino.ToUpper = "PEDVENTA" Then
                ' The WHERE uses the column idPEDVENTA, so this branch assumes tablaPrincipalDest
                ' is PEDVENTA. If CliBanco has no row, the subquery yields NULL, not -1. If it has
                ' more than one row, the UPDATE fails.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & "  " & _
                            "SET idCliBanco=( " & _
                                            "SELECT ISNULL(idCliBanco,-1) " & _
                                            "FROM CliBanco " & _
                                            " WHERE idCliente= " & idCliente & ")" & _
                            " WHERE idPEDVENTA =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL)
            Else

                ' The source header's idCliBanco is copied, and NULL becomes -1.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & "  " & _
                            "SET idCliBanco=( " & _
                                            "SELECT ISNULL(idCliBanco,-1) " & _
                                            "FROM " & tablaPrincipalOri & " " & _
                                            " WHERE id" & tablaPrincipalOri & "= " & PidCabOri & ")" & _
                            " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarBancoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies one source line under pidCabecera with state 0, then runs its follow-up steps. The
    ''' follow-up steps receive the shared idLinOri, which the callers set to the same value as
    ''' pidLinOri.
    ''' </summary>
    Private Sub InsertarLineas(ByVal pidCabecera As Integer, ByVal pidLinOri As Integer, ByVal ptablaLinOri As String, ByVal ptablaCabDest As String, ByVal ptablaLinDest As String)
        Dim sqlLineas As String
        Try
            If InsertarCabeceraOk Then
                ' The new line id is stored in idLineaNuevo. EAPedidoAlbaran updates that line and
                ' InsertarSeguimiento records it, so neither may run before this step.
                idLineaNuevo = NegFichas.CalcularIdMaximo(ptablaLinDest)
                sqlLineas = "INSERT INTO " & ptablaLinDest & " ( " & _
                            " id" & ptablaLinDest & ", id" & ptablaCabDest & ", " & _
                            " Orden, idMaterial, " & _
                            " DesLinea, Cantidad, PreUni, " & _
                            " idTipEstado" & tablaLinDest & " , " & _
                            " SubTotal, DescPor, DescEur, " & _
                            " idTipIva, IVAEuros, Total, " & _
                            " Observaciones , " & _
                            " NombreTarifa, SeguimientoPrecio )   " & _
                            " SELECT " & _
                            " " & idLineaNuevo & " , " & pidCabecera & ", " & _
                            " Orden, idMaterial, " & _
                            " DesLinea,Cantidad, PreUni, 0, " & _
                            " Subtotal, DescPor, DescEur, " & _
                            " idTipIva, IvaEuros, Total, " & _
                            " Observaciones, " & _
                            " NombreTarifa, SeguimientoPrecio " & _
                            " FROM " & ptablaLinOri & " " & _
                            " WHERE id" & ptablaLinOri & "=" & pidLinOri & ""
                NegFichas.EjecutarSelect(sqlLineas)
                RegistroLineasInsertadas(pidLinOri)
                ' Must run before InsertarSeguimiento, because it sets cantPrestamo to the
                ' quantity of this line.
                EAPedidoAlbaran(idLinOri, tablaLinOri, tablaLinDest)
                ' Records the move as "PRESTAMO", from the source line to the new line, with the
                ' quantity copied.
                InsertarSeguimiento("PRESTAMO", idLinOri, idLineaNuevo, -1, cantPrestamo)
                Try
                Catch ex As SqlException
                    MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & ex.Message, "Actualizar Estado Lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        Catch ex As SqlException
            MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & ex.Message, "Insertar lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Receives the source header, its line table and the destination line table. Each caller
    ''' invokes it right after RecalcularTotal.
    ''' </summary>
    Private Sub EstadoCabecera(ByVal pTablaOrigen As String, ByVal pTablaOrigenLin As String, ByVal pidTablaOrigen As Integer, ByVal pTablaDestinoLin As String)
        Dim dtLineas As New DataTable
        Try


        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the quantities and amounts of the new line, reduces the pending quantity on the source
    ''' line, adds that quantity to the source line's CantTrasDev and updates stock. If any step
    ''' throws, the rest are skipped, but the line copied by InsertarLineas remains.
    ''' </summary>
    Private Sub EAPedidoAlbaran(ByVal pidLinOri As Integer, ByVal pTablaLinOri As String, ByVal pTablaLinDes As String)
        Dim cantidad, cantidadServida, cantidadPteServir, Cantidadlinea, impdescLin, cantidadDevuelta As Double
        Dim dtLineasEApFin As New DataTable("CANTIDAD")
        Dim dtCantidadesPre As DataTable
        Dim filaSeleccionada() As DataRow
        Dim idAlmacenAfectado As String
        Dim NEGAlmacen As NEGFichas.Almacen
        Dim NEGFinanciero As NEGFichas.Financiero
        Dim PreUni As Double = Nothing
        Dim idEstadoLinea As Integer
        impdescLin = 0
        cantidadServida = 0
        cantidadPteServir = 0
        Cantidadlinea = 0
        NEGFinanciero = New NEGFichas.Financiero
        NEGAlmacen = New NEGFichas.Almacen
        dtCantidadesPre = New DataTable
        ' Written as literal text into the UPDATE, so the new line gets a NULL warehouse unless
        ' stock control applies below.
        idAlmacenAfectado = "NULL"
        Try
            dtLineasEApFin = dtFilasSeleccionadas.Clone
            ' The row is looked up in the constructor's selection table. If no row has this line
            ' id, filaSeleccionada(0) throws and nothing in this method is applied.
            filaSeleccionada = dtFilasSeleccionadas.Select("id" & pTablaLinOri & "=" & pidLinOri & "")
            dtLineasEApFin.ImportRow(filaSeleccionada(0))

            'Controlamos el stock del producto seleccionado
            If NEGAlmacen.GestionStock(filaSeleccionada(0)("idMaterial")) AndAlso filaSeleccionada(0)("idAlmacen").ToString <> "" Then
                ' The warehouse is set only for materials that GestionStock reports as managed and
                ' when the row has a warehouse.
                idAlmacenAfectado = CInt(filaSeleccionada(0)("idAlmacen"))

                NEGAlmacen.ComprobarAlmacenMaterial(idAlmacenAfectado, filaSeleccionada(0)("idMaterial"), StockNegativo)
            End If
            'Controlamos la cantidades a to
            cadenaSQL = " SELECT Cantidad " & _
                        " FROM   " & pTablaLinOri & "" & _
                        "  WHERE  (id" & pTablaLinOri & " = " & pidLinOri & ") "
            cantidad = NegFichas.EjecutarSelect(cadenaSQL).Rows(0)(0)

            Try
                ' The text is converted to Double with the current culture, so turning "." into
                ' "," matches a culture whose decimal separator is a comma. For example, "2.5"
                ' becomes "2,5", which is read as 2.5.
                cantidadPteServir = Replace(filaSeleccionada(0)("CantidadValida").ToString, ".", ",")
                cantidadServida = filaSeleccionada(0)("CantServida")
                Cantidadlinea = filaSeleccionada(0)("CantPteServir")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Cantidades vacias", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
            Dim dtPre As New DataTable
            dtPre = NegFichas.EjecutarSelect("SELECT * FROM " & pTablaLinOri & " WHERE id" & pTablaLinOri & "=" & pidLinOri)
            If dtPre.Rows.Count > 0 Then
                ' When the stored CantPteServir is NULL, Cantidadlinea keeps the row's
                ' CantPteServir read above. That value is not reduced.
                If Not IsDBNull(dtPre.Rows(0)("CantPteServir")) Then
                    ' Example: 10 pending on the source line and 4 copied leaves 6. That gives
                    ' state 1, and copying all 10 gives 0 and state 2.
                    Cantidadlinea = dtPre.Rows(0)("CantPteServir") - cantidadPteServir
                End If
            End If
            If Cantidadlinea <> 0 Then
                idEstadoLinea = 1
            Else
                idEstadoLinea = 2
            End If

            impdescLin = filaSeleccionada(0)("DescPor1")
            PreUni = filaSeleccionada(0)("PreUni")
            ' The returned table provides SUBTOTAL, DESCEUROS and TOTALLINEA, calculated from the
            ' copied quantity, the unit price and DescPor1.
            dtCantidadesPre = NEGFinanciero.CalcularLineaFinanciero(cantidadPteServir, PreUni, impdescLin, Financiero.Entidad.VENTAS)
            cantPrestamo = cantidadPteServir


            ' The new line gets the copied quantity as both Cantidad and CantPteServir, with
            ' nothing served yet. The amounts are rounded to two decimals by formatting before
            ' FormatoSql.
            cadenaSQL = " UPDATE " & pTablaLinDes & " " & _
                        "  SET Cantidad=" & NegFichas.FormatoSql(cantidadPteServir) & ", " & _
                        "  CantServida=0 , " & _
                        " CantPteServir=" & NegFichas.FormatoSql(cantidadPteServir) & ", " & _
                        "  SubTotal=" & NegFichas.FormatoSql(CDbl(dtCantidadesPre.Rows(0)("SUBTOTAL")).ToString("#,##0.00")) & ", " & _
                        "  DescEur=" & NegFichas.FormatoSql(CDbl(dtCantidadesPre.Rows(0)("DESCEUROS")).ToString("#,##0.00")) & ", " & _
                        "  Total=" & NegFichas.FormatoSql(CDbl(dtCantidadesPre.Rows(0)("TOTALLINEA")).ToString("#,##0.00")) & ", " & _
                        "  idAlmacen=" & idAlmacenAfectado & " " & _
                        " WHERE (ID" & pTablaLinDes & "=" & idLineaNuevo & " )"
            NegFichas.EjecutarSQL(cadenaSQL)

            ' The source line is read again for its current CantTrasDev. If it is not found,
            ' cantidadDevuelta stays 0 and the update below writes 0.
            dtPre = NegFichas.EjecutarSelect("SELECT * FROM " & pTablaLinOri & " WHERE id" & pTablaLinOri & "=" & pidLinOri)
            If dtPre.Rows.Count > 0 Then
                If Not IsDBNull(dtPre.Rows(0)("CantTrasDev")) Then
                    ' Accumulates over repeated copies. For example, 3 already recorded plus 4 now
                    ' gives 7, and NULL plus 4 gives 4.
                    cantidadDevuelta = dtPre.Rows(0)("CantTrasDev") + cantidadPteServir
                Else
                    cantidadDevuelta = 0 + cantidadPteServir
                End If
            End If

            ' Writes the remaining pending quantity, the accumulated CantTrasDev and the state 1
            ' or 2 chosen above back to the source line.
            cadenaSQL = " UPDATE " & pTablaLinOri & " " & _
                       "  SET   CantPteServir=" & NegFichas.FormatoSql(Cantidadlinea.ToString("#,##0.00")) & ", " & _
                       "  CantTrasDev=" & NegFichas.FormatoSql(cantidadDevuelta.ToString("#,##0.00")) & ", " & _
                       "  idtipEstado" & pTablaLinOri & "=" & idEstadoLinea & " WHERE (ID" & pTablaLinOri & "=" & pidLinOri & " )"

            NegFichas.EjecutarSQL(cadenaSQL)


            ' Only the destination line table ALVENTALIN uses the sales stock update. Every other
            ' destination uses the purchase one.
            If pTablaLinDes.ToUpper = "ALVENTALIN" Then
                NEGAlmacen.ActualizarStockVentaLinea(idLineaNuevo)
            Else
                NEGAlmacen.ActualizarStockCompraLinea(idLineaNuevo)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EAPedidoAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


End Class

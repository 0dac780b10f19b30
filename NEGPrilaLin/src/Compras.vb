Option Strict Off


Imports NEGGeneral
Imports NEGFichas

''' <summary>
''' One instance holds one run. The constructor fixes the tables and options, and the fields then
''' carry the current origin header, origin line and destination header from one step of
''' EjecutarProceso to the next.
''' </summary>
Public Class Compras
    Inherits PrilaLin


    ''' <summary>
    ''' Holds the supplier id of the origin header behind the most recent destination header, set by
    ''' InsertarCabeceras and InsertarCabecerasFaCompra. ActualizarDiaPago and
    ''' ActualizarDomicilioFacturacion read it, so they only refer to the latest header after one of
    ''' those inserts has run.
    ''' </summary>
    Private idCliente As Integer

    ''' <summary>
    ''' Shorter constructor: it stores the table names, the selected rows and the options, but does
    ''' not assign tipoAgrupacion or Caso, so they keep whatever value the instance already holds.
    ''' Any exception while assigning is shown in a message box, and construction still completes.
    ''' </summary>
    Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal pFecha As Date, ByVal pStockNegativo As Boolean)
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
            a = pFecha
            StockNegativo = pStockNegativo

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal ptipoAgrupacion As Integer, ByVal pFecha As Date, ByVal pStockNegativo As Boolean, Optional ByVal pCaso As String = "NORMAL")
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
            a = pFecha
            StockNegativo = pStockNegativo
            ' An explicit Nothing is turned back into NORMAL, because the Optional default only
            ' applies when the argument is omitted.
            If pCaso Is Nothing Then
                Caso = "NORMAL"
            Else
                Caso = pCaso
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' The order matters. RegistrosPortipoAgrupacion and the loop both splice cadenaidLineas into
    ''' IN clauses, so it must already hold the comma-separated line ids after RecorrerLineas. The
    ''' loop also needs the dtRegistrosPorAgrupacion that the second call fills.
    ''' </summary>
    Public Sub EjecutarProceso()
        RecorrerLineas()
        RegistrosPortipoAgrupacion()
        RecorrerRegistrosPortipoAgrupacion()
    End Sub

    ''' <summary>
    ''' Builds one row per distinct pair of grouping value and supplier among the selected lines,
    ''' with the columns the loop reads by name. The LEFT OUTER JOIN keeps suppliers with no
    ''' ProAnexo row; their grouping column comes back as DBNull, which the loop reports as a
    ''' missing grouping. A supplier with ProAnexo rows of different grouping values yields one row
    ''' per value, and its lines are then processed once for each row.
    ''' </summary>
    Private Sub RegistrosPortipoAgrupacion()
        Try
            cadenaSQL = "SELECT ProAnexo.id" + tablaTipAgrupacionCli + ", Proveedor.idProveedor, Proveedor.RazonSocial" & _
                        " FROM " + tablaLinOri + " INNER JOIN " & _
                        " " + tablaPrincipalOri + " ON " + tablaLinOri + ".id" + tablaPrincipalOri + " = " + tablaPrincipalOri + ".id" + tablaPrincipalOri & _
                        " INNER JOIN " & _
                        " Proveedor ON " + tablaPrincipalOri + ".idProveedor = Proveedor.idProveedor LEFT OUTER JOIN " & _
                        " ProAnexo ON Proveedor.idProveedor = ProAnexo.idProveedor" & _
                        " WHERE     (" + tablaLinOri + ".id" + tablaLinOri + " IN (" + cadenaidLineas + "))" & _
                        " GROUP BY ProAnexo.id" + tablaTipAgrupacionCli + ", Proveedor.idProveedor,Proveedor.RazonSocial" & _
                        " ORDER BY ProAnexo.id" + tablaTipAgrupacionCli
            ' If cadenaidLineas is empty, the IN () clause is not valid SQL. The error lands in
            ' the Catch below, and dtRegistrosPorAgrupacion keeps its previous content.
            dtRegistrosPorAgrupacion = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Walks dtRegistrosPorAgrupacion one supplier row at a time. For each, it reads that
    ''' supplier's selected lines joined to their headers into dtRegistros and hands each row index
    ''' to InsertaPorPresupuesto or InsertarPorCliente. Those methods treat index 0 as the start and
    ''' the last index as the end of a destination document, so each supplier is a separate batch.
    ''' Any exception, including one from InsertarPorCliente (which has no Try of its own), ends the
    ''' loop and skips the remaining suppliers.
    ''' </summary>
    Private Sub RecorrerRegistrosPortipoAgrupacion()
        Dim nFila, nFila2, nTotalFilas As Integer

        Dim cadenaOrden As String
        Dim dtRegistros As New DataTable
        Dim vTipoAgrupacion As Integer

        Try
            ' With no group rows, nTotalFilas is -1 and the loop body never runs.
            nTotalFilas = dtRegistrosPorAgrupacion.Rows.Count - 1

            For nFila = 0 To nTotalFilas
                ' Example: constructed with ptipoAgrupacion 1, every supplier is grouped by client
                ' whatever its ProAnexo row says; with -1, a supplier whose row holds 0 is grouped
                ' by presupuesto. When the value is -1 and the row's grouping is empty,
                ' vTipoAgrupacion keeps the previous supplier's value, or 0 on the first row.
                If tipoAgrupacion <> -1 Then
                    vTipoAgrupacion = tipoAgrupacion
                ElseIf dtRegistrosPorAgrupacion.Rows(nFila)("id" + tablaTipAgrupacionCli).ToString <> "" Then
                    vTipoAgrupacion = dtRegistrosPorAgrupacion.Rows(nFila)("id" + tablaTipAgrupacionCli)
                End If



                ' InsertaPorPresupuesto opens a new header whenever a row's header id differs from
                ' the previous row's, so the order must keep one header's lines together: by Fecha
                ' then header id, or by id.
                If tablaPrincipalOri.ToUpper = "ALCOMPRACAB" Then
                    cadenaOrden = " ORDER BY " + tablaPrincipalOri + ".Fecha, " + tablaPrincipalOri + ".id" + tablaPrincipalOri
                Else
                    cadenaOrden = " ORDER BY " + tablaPrincipalOri + ".id" + tablaPrincipalOri
                End If


                ' The supplier id is appended with &, which Option Strict Off allows for the
                ' object value. All of this supplier's selected lines land in one dtRegistros,
                ' possibly spanning several origin headers.
                cadenaSQL = " SELECT " + tablaPrincipalOri + ".*," + tablaLinOri + ".*  " & _
                            " FROM  " + tablaLinOri + " INNER JOIN " + " " + _
                            tablaPrincipalOri + " ON " + tablaLinOri + ".id" + tablaPrincipalOri + " = " + tablaPrincipalOri + ".id" + tablaPrincipalOri + " " & _
                            " WHERE (" + tablaLinOri + ".id" + tablaLinOri + " IN (" + cadenaidLineas + ")) AND " + " (" + tablaPrincipalOri + ".idProveedor =" & dtRegistrosPorAgrupacion.Rows(nFila)("idProveedor") & ") "


                cadenaSQL += cadenaOrden
                dtRegistros = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)

                ' This test uses the row's own grouping value, not vTipoAgrupacion, so a supplier
                ' without a ProAnexo grouping is only reported, even when the constructor forced a
                ' grouping. Grouping values other than 0 and 1 copy nothing and show no message.
                If dtRegistrosPorAgrupacion.Rows(nFila)("id" + tablaTipAgrupacionCli).ToString <> "" Then
                    'Comprobar si hay ya alguna forma de agrupación
                    Select Case vTipoAgrupacion
                        Case 0 'Por Presupuesto
                            ' Each index is passed with the whole table, because the insert
                            ' methods look at the previous row and at the last index to decide
                            ' when to open and close destination headers.
                            For nFila2 = 0 To dtRegistros.Rows.Count - 1
                                InsertaPorPresupuesto(nFila2, dtRegistros)
                            Next
                        Case 1 'Por Cliente
                            For nFila2 = 0 To dtRegistros.Rows.Count - 1
                                InsertarPorCliente(nFila2, dtRegistros)
                            Next
                    End Select
                Else
                    ' Nothing is copied for this supplier's lines; the loop moves on to the next
                    ' group row.
                    MessageBox.Show("El Cliente : " & dtRegistrosPorAgrupacion.Rows(nFila)("RazonSocial") & ", no tiene asignado una forma de agrupación", "Comprobar Agrupación Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Next

            ' Drops the last character of the inserted-line list, so a list built by appending
            ' each id followed by a separator ends without one. An empty list is left alone, since
            ' Left with a negative length throws.
            If cadenaidLineasInsertadas <> "" Then cadenaidLineasInsertadas = Microsoft.VisualBasic.Left(cadenaidLineasInsertadas, cadenaidLineasInsertadas.Length - 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerRegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Copies one row of pdtFilasSeleccionadas, the current supplier's rows, opening a destination
    ''' header on the first row and whenever the origin header id differs from the previous row's.
    ''' Example with header ids 5, 5, 8: row 0 opens a header for 5 and adds its line, and row 1
    ''' only adds a line. Row 2 closes header 5 with RecalcularTotal from row 1 and EstadoCabecera
    ''' for 5, opens a header for 8 and adds its line. Being last, it then also closes header 8.
    ''' </summary>
    Private Sub InsertaPorPresupuesto(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)

        Dim nFila, nTotalFilas As Integer
        Dim vSuFac As String

        Try

            ' ActualizarTipoProveedor reads idCabOri, so it must be set before any header insert
            ' for this row.
            idCabOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaPrincipalOri)
            idLinOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaLinOri)

            ' The supplier invoice number comes from the constructor's dtFilasSeleccionadas, not
            ' from the parameter table. The loop visits every row, so when several rows share
            ' idCabOri the last one wins; if none matches, vSuFac is never assigned.
            If dtFilasSeleccionadas.Columns("SuFactura") IsNot Nothing Then
                nTotalFilas = dtFilasSeleccionadas.Rows.Count - 1
                For nFila = 0 To nTotalFilas
                    If dtFilasSeleccionadas.Rows(nFila)("id" + tablaPrincipalOri) = idCabOri Then
                        If dtFilasSeleccionadas.Rows(nFila)("SuFactura").ToString <> "" Then
                            vSuFac = dtFilasSeleccionadas.Rows(nFila)("SuFactura").ToString
                        Else
                            vSuFac = ""
                        End If
                    End If
                Next
            Else
                vSuFac = ""
            End If

            ' With a single row, this block and the closing block after the outer If both run.
            ' Totals and EstadoCabecera for that header are then computed twice: first from row 0
            ' with NORMAL, then with the current Caso.
            If pnFila = 0 Then
                If tablaPrincipalOri.ToUpper = "ALCOMPRACAB" And tablaPrincipalDest.ToUpper = "FACOMPRA" Then
                    InsertarCabecerasFaCompra(idCabOri, tablaPrincipalOri, tablaPrincipalDest, vSuFac)
                Else
                    InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                End If

                ' Insertar linea
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)


                ' These table-name tests are case-sensitive, unlike the ToUpper tests that pick
                ' the header insert, so the names must match this casing exactly for the IRPF
                ' variant to run. The same holds for the closing block below and in
                ' InsertarPorCliente.
                If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
                    If (tablaPrincipalOri = "AlVenta" And tablaPrincipalDest = "FaVenta") Or _
                        (tablaPrincipalOri = "AlCompraCab" And tablaPrincipalDest = "FaCompra") Then
                        RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
                    Else
                        RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
                    End If
                    EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)
                End If

            Else
                ' A header change closes the previous header's totals, starting from the row
                ' before this one, and its state, and then opens a new header.
                If pnFila > 0 And pdtFilasSeleccionadas.Rows(pnFila - 1)("id" + tablaPrincipalOri) <> idCabOri Then
                    'Recalcular total de la anterior cabecera
                    RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila - 1, "NORMAL")
                    ' Together with the RecalcularTotal call above, this closes the previous
                    ' header with RecalcularTotal and NORMAL whatever the table pair or Caso. Only
                    ' the table's last header gets the IRPF variant and the Caso chosen in the
                    ' closing block.
                    EstadoCabecera(tablaPrincipalOri, tablaLinOri, pdtFilasSeleccionadas.Rows(pnFila - 1)("id" + tablaPrincipalOri), tablaLinDest)
                    ' Insertar Cabecera
                    If tablaPrincipalOri.ToUpper = "ALCOMPRACAB" And tablaPrincipalDest.ToUpper = "FACOMPRA" Then
                        ' After either insert, idCabeceraNuevo names the header for idCabOri, so
                        ' the line insert below and the later totals target it.
                        InsertarCabecerasFaCompra(idCabOri, tablaPrincipalOri, tablaPrincipalDest, vSuFac)
                    Else
                        InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                    End If

                    ' Insertar linea
                    InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                Else

                    ' Insertar linea
                    InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)

                End If
            End If

            ' The last row closes the current header, with the percentages of its own row.
            If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
                If (tablaPrincipalOri = "AlVenta" And tablaPrincipalDest = "FaVenta") Or _
                    (tablaPrincipalOri = "AlCompraCab" And tablaPrincipalDest = "FaCompra") Then
                    If Caso = "DIFERENTE" Then
                        RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila, Caso)
                    Else
                        RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila, "NORMAL")
                    End If

                Else
                    If Caso = "DIFERENTE" Then
                        RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila, Caso)
                    Else
                        RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila, "NORMAL")
                    End If

                End If
                EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertaPorPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Puts every row of the supplier's table under one destination header, opened on row 0 from
    ''' that row's origin header. Header data of any later origin header in the table is therefore
    ''' not copied, though each origin header still gets EstadoCabecera.
    ''' </summary>
    Private Sub InsertarPorCliente(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)
        Dim dtRegistros As DataTable
        Dim vSuFac As String
        Dim vDescPor As Double
        Dim nFila, nTotalFilas As Integer
        idCabOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaPrincipalOri)
        idLinOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaLinOri)

        ' Reads the origin header's DescPor; if no header matches, Rows(0) throws. In DIFERENTE
        ' mode this percentage goes to each line insert, while the header insert writes DescPor as
        ' 0.
        dtRegistros = NegFichas.EjecutarSelect("SELECT DescPor FROM " & tablaPrincipalOri & " WHERE id" & tablaPrincipalOri & "=" & idCabOri, NEGGeneral.General.tipoAcceso.Datos)
        vDescPor = dtRegistros.Rows(0)("DescPor")

        ' Same lookup as in InsertaPorPresupuesto: the last row of the constructor's table with
        ' this header id supplies the invoice number. Only the row-0 call uses it, to open the
        ' header.
        If dtFilasSeleccionadas.Columns("SuFactura") IsNot Nothing Then
            nTotalFilas = dtFilasSeleccionadas.Rows.Count - 1
            For nFila = 0 To nTotalFilas
                If dtFilasSeleccionadas.Rows(nFila)("id" + tablaPrincipalOri) = idCabOri Then
                    If dtFilasSeleccionadas.Rows(nFila)("SuFactura").ToString <> "" Then
                        vSuFac = dtFilasSeleccionadas.Rows(nFila)("SuFactura").ToString
                    Else
                        vSuFac = ""
                    End If
                End If
            Next
        Else
            vSuFac = ""
        End If

        If pnFila = 0 Then
            If tablaPrincipalOri.ToUpper = "ALCOMPRACAB" And tablaPrincipalDest.ToUpper = "FACOMPRA" Then
                InsertarCabecerasFaCompra(idCabOri, tablaPrincipalOri, tablaPrincipalDest, vSuFac)
            Else
                InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
            End If

            ' Insertar linea

            Select Case Caso
                Case "TODOSIGUALES"

                Case "DIFERENTE"
                    InsertarLineas(idCabeceraNuevo, idLinOri, vDescPor, tablaLinOri, tablaPrincipalDest, tablaLinDest)

                Case "NORMAL"
                    InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            End Select
        Else
            Select Case Caso
                Case "TODOSIGUALES"

                Case "DIFERENTE"
                    InsertarLineas(idCabeceraNuevo, idLinOri, vDescPor, tablaLinOri, tablaPrincipalDest, tablaLinDest)

                Case "NORMAL"
                    InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            End Select

        End If
        ' Each origin header whose line was carried takes its state; the last call per header counts.
        EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)

        ' The single header is totalled once, after the last row, always starting from row 0 and
        ' with NORMAL, whatever Caso is.
        If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
            If (tablaPrincipalOri = "AlVenta" And tablaPrincipalDest = "FaVenta") Or _
                  (tablaPrincipalOri = "AlCompraCab" And tablaPrincipalDest = "FaCompra") Then

                RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
            Else

                RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
            End If
        End If

    End Sub


    ' Inserta la cabecera del documento destino
    Private Sub InsertarCabeceras(ByVal pidCabOri As Integer, ByVal ptablaCabOri As String, ByVal ptablaCabDest As String)
        ' Inserts a destination header by copying the origin header's columns with INSERT ...
        ' SELECT, then fills extra columns through follow-up UPDATEs. On success it sets
        ' idCabeceraNuevo and idCliente, and sets InsertarCabeceraOk to True once the INSERT has
        ' run. An origin header that is not found writes nothing and leaves the flag False.
        Dim blnSalir As Boolean = True
        Dim dtRegistrosProveedor As New DataTable
        Dim cadenaSQLBatch As String
        Dim dtRegistrosCfgContador, dtRegistrosCfgUsuario As DataTable
        Dim vNumOficial As String

        ' Contador runs outside the Try, so its exceptions reach the caller. On "ERROR" nothing is
        ' written, idCabeceraNuevo keeps its previous value and InsertarCabeceraOk stays False.
        InsertarCabeceraOk = False
        vNumOficial = Contador(ptablaCabDest)
        Try
            If vNumOficial <> "ERROR" Then
                ' The origin header is looked up here only for its supplier; the INSERT below
                ' reads the other columns itself.
                cadenaSQL = "SELECT idProveedor FROM " + ptablaCabOri + " WHERE id" + ptablaCabOri + "= " + pidCabOri.ToString + ""
                dtRegistrosProveedor = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)


                If dtRegistrosProveedor.Rows.Count > 0 Then
                    idCliente = dtRegistrosProveedor.Rows(0)(0)
                    ' The new header's id is taken from CalcularIdMaximo on the destination table
                    ' before inserting and written explicitly into the id column. Every later
                    ' UPDATE and line insert uses this value to find the header.
                    idCabeceraNuevo = NegFichas.CalcularIdMaximo(ptablaCabDest, NEGGeneral.General.tipoAcceso.Datos)
                    Select Case Caso
                        Case "TODOSIGUALES"

                        Case "DIFERENTE"
                            ' DIFERENTE copies the origin header but writes DescPor and DescEur as
                            ' 0; NORMAL copies them. Both set state 0, the counter number and the
                            ' process date, as yyyyMMdd text.
                            cadenaSQLBatch = "INSERT INTO " + ptablaCabDest + " (" & _
                                              "  id" + ptablaCabDest + ", NumOficial, Fecha, " & _
                                              "  idProveedor, Nombre, RazonSocial, " & _
                                              " idCnPago,idTipFormaPago,idTipEstado" + ptablaCabDest + ", " & _
                                              " SubTotal, DescPor, DescEur, " & _
                                              " BaseImponible, idTipIva, IvaEuros, " & _
                                              " RecargEquivPor,RecargEquivEur, RecargFinanPor, " & _
                                              " RecargFinanEur, Total, idCfgContador, " & _
                                              " DescProPagoPor, DescProPagoEur " & _
                                              " )    SELECT  " + (idCabeceraNuevo).ToString + ", '" + (vNumOficial) + "', '" + (a.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)) + _
                                              "', idProveedor, Nombre, RazonSocial, idCnPago, idTipFormaPago, " + _
                                              " 0, " & _
                                              " SubTotal, " & _
                                              "0, 0, " & _
                                               " BaseImponible, idTipIva, IvaEuros,  " & _
                                               " RecargEquivPor, RecargEquivEur, RecargFinanPor, " & _
                                               " RecargFinanEur, Total," + idCfgContador.ToString + ", " & _
                                               " DescProPagoPor, DescProPagoEur " & _
                                                " FROM " + ptablaCabOri + " " & _
                                                " WHERE id" + ptablaCabOri + "= " + pidCabOri.ToString + " "

                        Case "NORMAL"
                            cadenaSQLBatch = "INSERT INTO " + ptablaCabDest + " (" & _
                                                "  id" + ptablaCabDest + ", NumOficial, Fecha, " & _
                                                "  idProveedor, Nombre, RazonSocial, " & _
                                                " idCnPago,idTipFormaPago,idTipEstado" + ptablaCabDest + ", " & _
                                                " SubTotal, DescPor, DescEur, " & _
                                                " BaseImponible, idTipIva, IvaEuros, " & _
                                                " RecargEquivPor,RecargEquivEur, RecargFinanPor, " & _
                                                " RecargFinanEur, Total, idCfgContador, " & _
                                                " DescProPagoPor, DescProPagoEur " & _
                                                " )    SELECT  " + (idCabeceraNuevo).ToString + ", '" + (vNumOficial) + "', '" + (a.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)) + _
                                                "', idProveedor, Nombre, RazonSocial, idCnPago, idTipFormaPago, " + _
                                                " 0, " & _
                                                " SubTotal, " & _
                                                "DescPor, DescEur, " & _
                                                 " BaseImponible, idTipIva, IvaEuros,  " & _
                                                 " RecargEquivPor, RecargEquivEur, RecargFinanPor, " & _
                                                 " RecargFinanEur, Total," + idCfgContador.ToString + ", " & _
                                                 " DescProPagoPor, DescProPagoEur " & _
                                                  " FROM " + ptablaCabOri + " " & _
                                                  " WHERE id" + ptablaCabOri + "= " + pidCabOri.ToString + " "

                    End Select

                    NegFichas.EjecutarSQL(cadenaSQLBatch, NEGGeneral.General.tipoAcceso.Datos)
                    InsertarCabeceraOk = True
                    ' The follow-up updates run only after the INSERT succeeds, and each targets
                    ' the row with idCabeceraNuevo. ActualizarTipoProveedor reads the origin
                    ' header through the idCabOri field rather than pidCabOri; the two match
                    ' because both callers pass idCabOri.
                    ActualizarTipoProveedor()
                    ' The test uses ToUpper. For a purchase invoice, the invoice type is set to 0,
                    ' the payment day is copied from the supplier's ProAnexo row, and
                    ' ActualizarDatosIRPF is called for the new header.
                    If ptablaCabDest.ToUpper = "FACOMPRA" Then
                        ActualizarTipFactura()
                        ActualizarDiaPago()
                        ActualizarDatosIRPF(idCabeceraNuevo, ptablaCabDest)
                    End If


                    ' insertar hismovmat
                    If ptablaCabOri.ToUpper = "PEDCOMPRA" Then
                        ' Only headers copied from PEDCOMPRA leave a movement record. HisMovMat is
                        ' created on first use, when SysObjects has no object of that name.
                        Dim dtCfgUsuario As New DataTable
                        Dim dtTabla As New DataTable
                        Dim vIdPersonal As Integer
                        Dim vIdHisMovMat As Integer
                        dtTabla = NegFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='HisMovMat'", NEGGeneral.General.tipoAcceso.Datos)
                        If dtTabla.Rows.Count < 1 Then
                            crearHisMovMat()

                        End If

                        ' The staff id comes from the Acceso database, not Datos; a user with no
                        ' CfgUsuario row is recorded with staff id 0.
                        dtCfgUsuario = NegFichas.EjecutarSelect(" SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" + idUsuario.ToString, NEGGeneral.General.tipoAcceso.Acceso)

                        If dtCfgUsuario.Rows.Count > 0 Then
                            vIdPersonal = dtCfgUsuario.Rows(0)("idPersonal")
                        Else
                            vIdPersonal = 0
                        End If
                        ' Mapped to crearHisMovMat's columns, the VALUES list writes: the id from
                        ' CalcularIdMaximo, today's date and time (not the process date), -1 for
                        ' idTipRegulacion and idAlVenta, the new header id as idAlCompra, the
                        ' staff id, COMPRA as Observaciones, and the official number.
                        vIdHisMovMat = NegFichas.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.Datos)


                        ' A positional VALUES list, so it depends on HisMovMat's column order.
                        NegFichas.EjecutarSQL("INSERT INTO HisMovMat VALUES(" & vIdHisMovMat & ", '" & System.DateTime.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', '" & Format(Now, "HH:mm:ss") & "', -1, -1, " & idCabeceraNuevo & ", " & vIdPersonal & ", 'COMPRA', '" & vNumOficial & "' )", NEGGeneral.General.tipoAcceso.Datos)


                    End If
                End If

            End If

        Catch ex As Exception
            InsertarCabeceraOk = False
            MessageBox.Show(ex.Message, "InsertarCabeceras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Inserta la cabecera de la factura de compra con su número de factura
    Private Sub InsertarCabecerasFaCompra(ByVal pidCabOri As Integer, ByVal ptablaCabOri As String, ByVal ptablaCabDest As String, ByVal pSuFactura As String)
        ' Same steps as InsertarCabeceras with one more column, SuFactura, written from pSuFactura
        ' with each single quote doubled so the text stays a valid SQL string literal. Its Catch
        ' reports under the InsertarCabeceras title.
        Dim blnSalir As Boolean = True
        Dim dtRegistrosProveedor As New DataTable
        Dim cadenaSQLBatch As String
        Dim dtRegistrosCfgContador, dtRegistrosCfgUsuario As DataTable
        Dim vNumOficial As String

        InsertarCabeceraOk = False
        vNumOficial = Contador(ptablaCabDest)
        Try
            If vNumOficial <> "ERROR" Then
                cadenaSQL = "SELECT idProveedor FROM " + ptablaCabOri + " WHERE id" + ptablaCabOri + "= " + pidCabOri.ToString + ""
                dtRegistrosProveedor = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)


                If dtRegistrosProveedor.Rows.Count > 0 Then
                    idCliente = dtRegistrosProveedor.Rows(0)(0)
                    idCabeceraNuevo = NegFichas.CalcularIdMaximo(ptablaCabDest, NEGGeneral.General.tipoAcceso.Datos)
                    Select Case Caso
                        Case "TODOSIGUALES"

                        Case "DIFERENTE"

                            ' As in InsertarCabeceras, DIFERENTE writes DescPor and DescEur as 0,
                            ' and NORMAL copies them from the origin header.
                            cadenaSQLBatch = "INSERT INTO " + ptablaCabDest + " (" & _
                                              "  id" + ptablaCabDest + ", NumOficial, Fecha, " & _
                                              "  idProveedor, Nombre, RazonSocial, " & _
                                              " idCnPago,idTipFormaPago,idTipEstado" + ptablaCabDest + ", " & _
                                              " SubTotal, DescPor, DescEur, " & _
                                              " BaseImponible, idTipIva, IvaEuros, " & _
                                              " RecargEquivPor,RecargEquivEur, RecargFinanPor, " & _
                                              " RecargFinanEur, Total, idCfgContador, " & _
                                              " DescProPagoPor, DescProPagoEur, SuFactura " & _
                                              " )    SELECT  " + (idCabeceraNuevo).ToString + ", '" + (vNumOficial) + "', '" + (a.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)) + _
                                              "', idProveedor, Nombre, RazonSocial, idCnPago, idTipFormaPago, " + _
                                              " 0, " & _
                                              " SubTotal, " & _
                                              "0, 0, " & _
                                               " BaseImponible, idTipIva, IvaEuros,  " & _
                                               " RecargEquivPor, RecargEquivEur, RecargFinanPor, " & _
                                               " RecargFinanEur, Total," + idCfgContador.ToString + ", " & _
                                               " DescProPagoPor, DescProPagoEur, '" + Replace(pSuFactura, "'", "''") + "' " & _
                                                " FROM " + ptablaCabOri + " " & _
                                                " WHERE id" + ptablaCabOri + "= " + pidCabOri.ToString + " "

                        Case "NORMAL"

                            cadenaSQLBatch = "INSERT INTO " + ptablaCabDest + " (" & _
                                              "  id" + ptablaCabDest + ", NumOficial, Fecha, " & _
                                              "  idProveedor, Nombre, RazonSocial, " & _
                                              " idCnPago,idTipFormaPago,idTipEstado" + ptablaCabDest + ", " & _
                                              " SubTotal, DescPor, DescEur, " & _
                                              " BaseImponible, idTipIva, IvaEuros, " & _
                                              " RecargEquivPor,RecargEquivEur, RecargFinanPor, " & _
                                              " RecargFinanEur, Total, idCfgContador, " & _
                                              " DescProPagoPor, DescProPagoEur, SuFactura " & _
                                              " )    SELECT  " + (idCabeceraNuevo).ToString + ", '" + (vNumOficial) + "', '" + (a.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)) + _
                                              "', idProveedor, Nombre, RazonSocial, idCnPago, idTipFormaPago, " + _
                                              " 0, " & _
                                              " SubTotal, " & _
                                              "DescPor, DescEur, " & _
                                               " BaseImponible, idTipIva, IvaEuros,  " & _
                                               " RecargEquivPor, RecargEquivEur, RecargFinanPor, " & _
                                               " RecargFinanEur, Total," + idCfgContador.ToString + ", " & _
                                               " DescProPagoPor, DescProPagoEur, '" + Replace(pSuFactura, "'", "''") + "' " & _
                                                " FROM " + ptablaCabOri + " " & _
                                                " WHERE id" + ptablaCabOri + "= " + pidCabOri.ToString + " "
                    End Select

                    NegFichas.EjecutarSQL(cadenaSQLBatch, NEGGeneral.General.tipoAcceso.Datos)
                    InsertarCabeceraOk = True
                    ActualizarTipoProveedor()
                    If ptablaCabDest.ToUpper = "FACOMPRA" Then
                        ActualizarTipFactura()
                        ActualizarDiaPago()
                        ActualizarDatosIRPF(idCabeceraNuevo, ptablaCabDest)
                    End If


                    ' insertar hismovmat
                    If ptablaCabOri.ToUpper = "PEDCOMPRA" Then
                        Dim dtCfgUsuario As New DataTable
                        Dim dtTabla As New DataTable
                        Dim vIdPersonal As Integer
                        Dim vIdHisMovMat As Integer
                        dtTabla = NegFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='HisMovMat'", NEGGeneral.General.tipoAcceso.Datos)
                        If dtTabla.Rows.Count < 1 Then
                            crearHisMovMat()

                        End If

                        dtCfgUsuario = NegFichas.EjecutarSelect(" SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" + idUsuario.ToString, NEGGeneral.General.tipoAcceso.Acceso)

                        If dtCfgUsuario.Rows.Count > 0 Then
                            vIdPersonal = dtCfgUsuario.Rows(0)("idPersonal")
                        Else
                            vIdPersonal = 0
                        End If
                        vIdHisMovMat = NegFichas.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.Datos)


                        ' Same positional insert as in InsertarCabeceras, so a change to
                        ' HisMovMat's columns has to be matched here, there and in crearHisMovMat.
                        NegFichas.EjecutarSQL("INSERT INTO HisMovMat VALUES(" & vIdHisMovMat & ", '" & System.DateTime.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', '" & Format(Now, "HH:mm:ss") & "', -1, -1, " & idCabeceraNuevo & ", " & vIdPersonal & ", 'COMPRA', '" & vNumOficial & "' )", NEGGeneral.General.tipoAcceso.Datos)


                    End If
                End If

            End If

        Catch ex As Exception
            InsertarCabeceraOk = False
            MessageBox.Show(ex.Message, "InsertarCabeceras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Creates HisMovMat, then creates HisMovMatLinea only if SysObjects shows it missing. The
    ''' clustered primary keys on both tables' id columns are added only in that branch. There is no
    ''' Try, so a failing statement reaches the caller's Catch.
    ''' </summary>
    Private Sub crearHisMovMat()
        NegFichas.EjecutarSQL("CREATE TABLE [dbo].[HisMovMat] ( " & _
                                "	[idHisMovMat] [int] NOT NULL , " & _
                                "	[Fecha] [smalldatetime] NULL , " & _
                                "	[Hora] [nvarchar] (8) NULL , " & _
                                "	[idTipRegulacion] [int] NULL , " & _
                                "	[idAlVenta] [int] NULL , " & _
                                "	[idAlCompra] [int] NULL , " & _
                                "	[idPersonal] [int] NULL , " & _
                                "	[Observaciones] [nvarchar] (4000) NULL , " & _
                                "	[NumOficial] [nvarchar] (50) NULL  " & _
                                ") ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Datos)

        ' Declared As Object, so .Rows below is late-bound, which Option Strict Off permits.
        Dim dtExistTablaHisMovMatLinea As Object

        dtExistTablaHisMovMatLinea = NegFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='HisMovMatLinea'", NEGGeneral.General.tipoAcceso.Datos)
        If dtExistTablaHisMovMatLinea.Rows.Count < 1 Then

            NegFichas.EjecutarSQL("CREATE TABLE [dbo].[HisMovMatLinea] ( " & _
                     "	[idHisMovMatLinea] [int] NOT NULL , " & _
                     "	[idHisMovMat] [int] NULL , " & _
                     "	[idMaterial] [int] NULL , " & _
                     "	[idAlmacen] [int] NULL , " & _
                     "	[StockAnterior] [float] NULL , " & _
                     "	[StockActual] [float] NULL , " & _
                     "	[CantidadDesviacion] [float] NULL , " & _
                     "	[Observaciones] [nvarchar] (4000) NULL " & _
                     ") ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Datos)

            NegFichas.EjecutarSQL("ALTER TABLE [dbo].[HisMovMat] WITH NOCHECK ADD  " & _
                     "	CONSTRAINT [PK_HisMovMat] PRIMARY KEY  CLUSTERED  " & _
                     "	( " & _
                     "		[idHisMovMat] " & _
                     "	)  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Datos)

            NegFichas.EjecutarSQL("ALTER TABLE [dbo].[HisMovMatLinea] WITH NOCHECK ADD " & _
                 "	CONSTRAINT [PK_HisMovMatLinea] PRIMARY KEY  CLUSTERED " & _
                 "	( " & _
                 "		[idHisMovMatLinea] " & _
                 "	)  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Datos)

        End If


    End Sub


    ''' <summary>
    ''' Inserts one annex row for a new header with an id from CalcularIdMaximo. It reads
    ''' Observaciones for the origin header from the table named Pre plus ptablaAnexoOri, then
    ''' reports success in a message box; errors are shown under the InsertarAnexo title.
    ''' </summary>
    Private Sub InsertarAnexo(ByVal pidCabecera As Integer, ByVal pidCabNuevo As Integer, ByVal ptablaPrincipalOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaAnexoDest As String)
        Dim vidMaximo As Integer
        Dim vcadenaSQL As String
        Try
            vidMaximo = NegFichas.CalcularIdMaximo(ptablaAnexoDest, NEGGeneral.General.tipoAcceso.Datos)

            vcadenaSQL = "INSERT INTO " + ptablaAnexoDest + " (" & _
                                        "  id" + ptablaAnexoDest + ", id" + ptablaPrincipalDest + ", " & _
                                        " Observaciones )" & _
                                        " VALUES ( " & _
                                        " SELECT  " + (vidMaximo).ToString + ", " + pidCabNuevo.ToString + ", " & _
                                        " Observaciones " & _
                                        " FROM Pre" + ptablaAnexoOri + " " & _
                                        " WHERE id" + ptablaPrincipalOri + "= " + pidCabecera.ToString + " )"

            NegFichas.EjecutarSQL(vcadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
            MessageBox.Show("Acción Realizada Correctamente", "Generar Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Reads the CliDomicilio row marked Predeterminado = 1 with domicile type 4 for idCliente. It
    ''' copies that row's id, address, town, province name and postcode onto the header
    ''' idCabeceraNuevo in tablaPrincipalDest. Only SqlException is caught; if the SELECT fails,
    ''' dtrRegistros stays the empty table created above and no UPDATE runs.
    ''' </summary>
    Private Sub ActualizarDomicilioFacturacion()
        Dim dtrRegistros As New DataTable

        Try
            cadenaSQL = " SELECT CliDomicilio.IDCliDomicilio, " & _
                      "       CliDomicilio.Direccion, " & _
                      "		CliDomicilio.Poblacion,  " & _
                      "		TipProvincia.DesTipProvincia,  " & _
                      "		CliDomicilio.CP " & _
                      " FROM   " & _
                      "	   CliDomicilio INNER JOIN " & _
                      "       TipDomicilioCliente ON CliDomicilio.idTipDomicilioCliente = TipDomicilioCliente.idTipDomicilioCliente LEFT OUTER JOIN " & _
                      "       TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia  " & _
                      "WHERE        (TipDomicilioCliente.idTipDomicilioCliente = 4) AND (CliDomicilio.Predeterminado = 1) AND   " & _
                      "      (CliDomicilio.idCliente=" + idCliente.ToString + ")"
            dtrRegistros = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "Seleccionar domicilio facturacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' With several matching rows only the first is used, and each text value has its single
        ' quotes doubled for the SQL literal.
        If dtrRegistros.Rows.Count > 0 Then
            Try
                cadenaSQL = " UPDATE " + tablaPrincipalDest + " " & _
                        " SET  IDCliDomicilio=" & dtrRegistros.Rows(0)(0) & ", " & _
                              "      Direccion='" & Replace(dtrRegistros.Rows(0)(1).ToString, "'", "''") & "', " & _
                              "      Poblacion='" & Replace(dtrRegistros.Rows(0)(2).ToString, "'", "''") & "', " & _
                              "      Provincia='" & Replace(dtrRegistros.Rows(0)(3).ToString, "'", "''") & "', " & _
                              "      CP='" & Replace(dtrRegistros.Rows(0)(4).ToString, "'", "''") & "' " & _
                          " WHERE id" + tablaPrincipalDest + " =" + idCabeceraNuevo.ToString + " "

                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
            Catch ex As SqlClient.SqlException
                MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies idTipProveedor from the origin header idCabOri onto the new header. The SELECT sits
    ''' outside the Try, so its errors reach the calling insert method's Catch, which resets
    ''' InsertarCabeceraOk to False.
    ''' </summary>
    Private Sub ActualizarTipoProveedor()
        Dim dtrRegistros As New DataTable

        cadenaSQL = " SELECT idTipProveedor FROM   " + tablaPrincipalOri + "  WHERE  (id" + tablaPrincipalOri + " = " + idCabOri.ToString + ")"
        dtrRegistros = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)

        If dtrRegistros.Rows.Count > 0 Then
            Try
                cadenaSQL = " UPDATE " + tablaPrincipalDest + " " & _
                        " SET  idTipProveedor=" & dtrRegistros.Rows(0)(0) & " " & _
                          " WHERE id" + tablaPrincipalDest + " =" + idCabeceraNuevo.ToString + " "

                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
            Catch ex As SqlClient.SqlException
                MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sets the new header's invoice type to 0 unconditionally; within this class it is called for
    ''' FACOMPRA destinations.
    ''' </summary>
    Private Sub ActualizarTipFactura()
        Try
            cadenaSQL = " UPDATE " + tablaPrincipalDest + "  SET  idTipFactura=0  WHERE id" + tablaPrincipalDest + " =" + idCabeceraNuevo.ToString + " "

            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the supplier's ProAnexo row by idCliente and copies its idTipDiaPago onto the new
    ''' header. With several ProAnexo rows, the first returned is used. When there is no row, or the
    ''' value is DBNull (whose ToString is empty), the header is left unchanged.
    ''' </summary>
    Private Sub ActualizarDiaPago()
        Dim dtrRegistros As New DataTable

        Try
            cadenaSQL = " SELECT idTipDiaPago  FROM ProAnexo  WHERE idProveedor=" + idCliente.ToString + " "
            dtrRegistros = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "Seleccionar dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtrRegistros.Rows.Count > 0 Then
            If dtrRegistros.Rows(0)(0).ToString <> "" Then

                Try
                    cadenaSQL = " UPDATE " + tablaPrincipalDest + " " & _
                            " SET  idTipDiaPago=" & dtrRegistros.Rows(0)(0) & " " & _
                            " WHERE id" + tablaPrincipalDest + " =" + idCabeceraNuevo.ToString + " "

                    NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Datos)
                Catch ex As SqlClient.SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        End If
    End Sub


End Class

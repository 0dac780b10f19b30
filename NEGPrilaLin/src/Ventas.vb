' Copies the selected lines of a source document table into newly created destination documents,
' splitting them into destination headers per client according to a grouping mode. EjecutarProceso
' drives the flow: after RecorrerLineas, RegistrosPortipoAgrupacion lists the clients behind the
' selected lines, and RecorrerRegistrosPortipoAgrupacion fetches each client's lines in header
' order and hands them row by row to InsertaPorPresupuesto or InsertarPorCliente. Those call
' InsertarCabeceras, InsertarAnexo, InsertarLineas, the totals recalculation and EstadoCabecera.
' The new header id is kept in idCabeceraNuevo and its client in idCliente, so InsertarCabeceras
' must run before any annex, line, address, payment-day or bank step for that header. Most methods
' catch their own exceptions and show them in a message box instead of rethrowing, so callers
' carry on with whatever state the failed step left.
Imports NEGFichas
''' <summary>
''' Sales variant of PrilaLin. It turns the selected source lines into new destination documents
''' and groups them per client by that client's grouping setting.
''' </summary>
Public Class Ventas
    Inherits PrilaLin

    ''' <summary>
    ''' Client of the source header last handled by InsertarCabeceras; the address, payment-day and
    ''' bank updates read it, so they only refer to the right client when they run right after that
    ''' call.
    ''' </summary>
    Private idCliente As Integer
    ''' <summary>
    ''' Document date written into every new destination header as yyyyMMdd; the HisMovMat entry
    ''' written for ALVENTA uses the current date instead.
    ''' </summary>
    Private fecha As Date

    ''' <summary>
    ''' Leaves tipoAgrupacion as PrilaLin holds it, so each client's own grouping value is used only
    ''' while that field is -1.
    ''' </summary>
    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal pStockNegativo As Boolean, ByVal pIdUsuario As Integer, ByVal pFecha As Date)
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
            idUsuario = pIdUsuario
            fecha = pFecha
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Also sets tipoAgrupacion; any value other than -1 replaces every client's own grouping value
    ''' in RecorrerRegistrosPortipoAgrupacion, though clients with no grouping value are still
    ''' skipped there.
    ''' </summary>
    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal ptipoAgrupacion As Integer, ByVal pStockNegativo As Boolean, ByVal pIdUsuario As Integer, ByVal pFecha As Date)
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
            idUsuario = pIdUsuario
            fecha = pFecha
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' The two grouping steps must run in this order: RegistrosPortipoAgrupacion fills
    ''' dtRegistrosPorAgrupacion, which RecorrerRegistrosPortipoAgrupacion then walks. Both build
    ''' their IN clause from cadenaidLineas, so it has to hold a comma-separated id list by the time
    ''' they run.
    ''' </summary>
    Public Sub EjecutarProceso()
        RecorrerLineas()
        ' The comparison ignores letter case, so any spelling of PRESUPUESTO ends the process
        ' after RecorrerLineas with no destination rows created here.
        If tablaPrincipalOri.ToUpper = "PRESUPUESTO" Then
        Else
            RegistrosPortipoAgrupacion()
            RecorrerRegistrosPortipoAgrupacion()
        End If
    End Sub
    Private Sub PresupuestoPedido()

    End Sub

    Private Sub RegistrosPortipoAgrupacion()

        Try
            ' Gives one row per distinct grouping value, client id and RazonSocial among the
            ' clients owning the selected lines. The grouping column is "id" plus
            ' tablaTipAgrupacionCli on CliAnexo. The LEFT JOIN keeps clients with no CliAnexo row,
            ' whose grouping value comes back null. A client with several CliAnexo rows holding
            ' different values yields one row per value, and its lines are then processed once per
            ' row.
            cadenaSQL = "SELECT CliAnexo.id" & tablaTipAgrupacionCli & ", Cliente.idCliente, Cliente.RazonSocial" & _
                   " FROM " & tablaLinOri & " INNER JOIN  " & _
                      tablaPrincipalOri & " ON " & tablaLinOri & ".id" & tablaPrincipalOri & " = " & _
                      tablaPrincipalOri & ".id" & tablaPrincipalOri & " INNER JOIN  Cliente ON " & _
                      tablaPrincipalOri & ".idCliente = Cliente.idCliente LEFT OUTER JOIN  CliAnexo ON Cliente.idCliente = CliAnexo.idCliente" & _
                   " WHERE     (" & tablaLinOri & ".id" & tablaLinOri & " IN (" & cadenaidLineas & ")) GROUP BY CliAnexo.id" & tablaTipAgrupacionCli & ", " & _
                   "Cliente.idCliente,Cliente.RazonSocial ORDER BY CliAnexo.id" & tablaTipAgrupacionCli & ""
            dtRegistrosPorAgrupacion = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    Private Sub RecorrerRegistrosPortipoAgrupacion()
        Dim cadenaOrden As String
        Dim dtlineasxtipoagrupa As New DataTable
        Dim i As Integer
        Dim x As Integer
        Dim tipoagrupa As Integer

        Try
            ' tipoagrupa is declared outside the loop, so a row that sets neither branch keeps the
            ' previous row's value; such rows have an empty grouping value and end in the message
            ' below anyway.
            For i = 0 To dtRegistrosPorAgrupacion.Rows.Count - 1
                If tipoAgrupacion <> -1 Then
                    tipoagrupa = tipoAgrupacion
                ElseIf dtRegistrosPorAgrupacion.Rows(i).Item("id" & tablaTipAgrupacionCli).ToString <> "" Then
                    tipoagrupa = dtRegistrosPorAgrupacion.Rows(i).Item("id" & tablaTipAgrupacionCli)
                End If
                ' Lines of one source header must be adjacent because InsertaPorPresupuesto
                ' detects a new header by comparing with the previous row. ALVENTA sources sort by
                ' header Fecha first, then header id; lines of the same header share that Fecha,
                ' so they still stay together.
                If tablaPrincipalOri.ToUpper = "ALVENTA" Then
                    cadenaOrden = " ORDER BY " & tablaPrincipalOri & ".Fecha, " & tablaPrincipalOri & ".id" & tablaPrincipalOri & ""
                Else
                    cadenaOrden = " ORDER BY " & tablaPrincipalOri & ".id" & tablaPrincipalOri & ""
                End If


                ' Fetches the selected lines of this client only, with all header and line
                ' columns, so the insert methods can read both the header id and the line id from
                ' each row.
                cadenaSQL = " SELECT " & tablaPrincipalOri & ".*," & tablaLinOri & ".*  " & _
                                " FROM  " & tablaLinOri & " INNER JOIN " & _
                                 " " & tablaPrincipalOri & " ON " & tablaLinOri & ".id" & tablaPrincipalOri & " = " & _
                                tablaPrincipalOri & ".id" & tablaPrincipalOri & " " & _
                                " WHERE (" & tablaLinOri & ".id" & tablaLinOri & " IN (" & cadenaidLineas & ")) AND " & _
                                " (" & tablaPrincipalOri & ".idCliente =" & dtRegistrosPorAgrupacion.Rows(i).Item("idCliente") & ") "
                cadenaSQL = cadenaSQL & " " & cadenaOrden
                dtlineasxtipoagrupa = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
                ' The check uses the row's own grouping value even when tipoAgrupacion forces the
                ' mode, so a client without one gets the message and none of its lines are
                ' carried.
                If dtRegistrosPorAgrupacion.Rows(i).Item("id" & tablaTipAgrupacionCli).ToString <> "" Then
                    ' Mode 0 makes one destination document per source header; mode 1 makes a
                    ' single destination document for all of the client's lines. Any other value
                    ' carries nothing and shows no message.
                    Select Case tipoagrupa
                        Case 0
                            For x = 0 To dtlineasxtipoagrupa.Rows.Count - 1
                                InsertaPorPresupuesto(x, dtlineasxtipoagrupa)
                            Next
                        Case 1
                            For x = 0 To dtlineasxtipoagrupa.Rows.Count - 1
                                InsertarPorCliente(x, dtlineasxtipoagrupa)
                            Next
                    End Select
                Else
                    MessageBox.Show("El Cliente : " & dtRegistrosPorAgrupacion.Rows(i).Item("RazonSocial") & ", no tiene asignado una forma de agrupación", "Comprobar Agrupación Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Next
            ' Runs once, after every client is processed, and removes only the last character of
            ' cadenaidLineasInsertadas.
            If cadenaidLineasInsertadas <> "" Then
                cadenaidLineasInsertadas = Left(cadenaidLineasInsertadas, cadenaidLineasInsertadas.Length - 1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerRegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' Called once per row of one client's line table, in order; it closes the previous destination
    ''' document when the source header changes. Trace for headers A, A, B: row 0 creates document 1
    ''' with line A1; row 1 adds A2 to it; row 2 sees B, recalculates document 1 with row 1 and sets
    ''' A's state, then creates document 2 with B1; as the last row it recalculates document 2 and
    ''' sets B's state.
    ''' </summary>
    Private Sub InsertaPorPresupuesto(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)
        Try
            idCabOri = pdtFilasSeleccionadas.Rows(pnFila).Item("id" & tablaPrincipalOri)
            idLinOri = pdtFilasSeleccionadas.Rows(pnFila).Item("id" & tablaLinOri)
            If pnFila > 0 Then
                If pdtFilasSeleccionadas.Rows(pnFila - 1).Item("id" & tablaPrincipalOri) <> idCabOri Then
                    ' And binds tighter than Or, so this reads (AlVenta to FaVenta) or
                    ' (AlCompraCab to FaCompra). These comparisons are case-sensitive, unlike the
                    ' ToUpper checks elsewhere, so another spelling falls through to
                    ' RecalcularTotal.
                    If tablaPrincipalOri = "AlVenta" And tablaPrincipalDest = "FaVenta" _
                        Or tablaPrincipalOri = "AlCompraCab" And tablaPrincipalDest = "FaCompra" Then
                        ' Passes the index of the previous row, which belongs to the source header
                        ' being closed, not the current one.
                        RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila - 1, "NORMAL")

                    Else
                        RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila - 1, "NORMAL")

                    End If
                    EstadoCabecera(tablaPrincipalOri, tablaLinOri, pdtFilasSeleccionadas.Rows(pnFila - 1).Item("id" & tablaPrincipalOri), tablaLinDest)
                End If
            End If
            ' A single-row table is both first and last, so it opens the document and finishes it
            ' in the same call.
            If pnFila = 0 Then
                InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                InsertarAnexo(idCabOri, idCabeceraNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
                    If tablaPrincipalOri = "AlVenta" And tablaPrincipalDest = "FaVenta" _
                       Or tablaPrincipalOri = "AlCompraCab" And tablaPrincipalDest = "FaCompra" Then
                        RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")

                    Else
                        RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")

                    End If
                    EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)
                End If
            Else
                ' This branch is reached only when pnFila is above zero, so the non-short-circuit
                ' And never reads row -1.
                If pnFila > 0 And pdtFilasSeleccionadas.Rows(pnFila - 1).Item("id" & tablaPrincipalOri) <> idCabOri Then
                    InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                    InsertarAnexo(idCabOri, idCabeceraNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                    InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                Else
                    InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                End If
                If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
                    If tablaPrincipalOri = "AlVenta" And tablaPrincipalDest = "FaVenta" _
                        Or tablaPrincipalOri = "AlCompraCab" And tablaPrincipalDest = "FaCompra" Then
                        RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila, "NORMAL")

                    Else
                        RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, pnFila, "NORMAL")

                    End If

                    EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertaPorPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' One destination header is built from the first row's source header only, and every later
    ''' line of the client is appended to it. There is no Try here, so an exception reaches the
    ''' catch in RecorrerRegistrosPortipoAgrupacion and ends processing of all remaining clients.
    ''' </summary>
    Private Sub InsertarPorCliente(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)

        idCabOri = pdtFilasSeleccionadas.Rows(pnFila).Item("id" & tablaPrincipalOri)
        idLinOri = pdtFilasSeleccionadas.Rows(pnFila).Item("id" & tablaLinOri)
        If pnFila = 0 Then
            InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
            InsertarAnexo(idCabOri, idCabeceraNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
        Else
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
        End If
        ' Each source header whose line was carried takes its state; the last call per header counts.
        EstadoCabecera(tablaPrincipalOri, tablaLinOri, idCabOri, tablaLinDest)

        ' Totals are recalculated once, after the last line, passing row 0 as the reference row.
        If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
            If tablaPrincipalOri = "AlVenta" And tablaPrincipalDest = "FaVenta" _
               Or tablaPrincipalOri = "AlCompraCab" And tablaPrincipalDest = "FaCompra" Then
                RecalcularTotalconIRPF(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
            Else
                RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, "NORMAL")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates the destination header for one source header and sets idCabeceraNuevo and idCliente,
    ''' which InsertarAnexo, InsertarLineas and the update methods below rely on. After the insert
    ''' it fills bank, address, payment day, IRPF data or the HisMovMat entry according to the
    ''' destination table.
    ''' </summary>
    Private Sub InsertarCabeceras(ByVal pidCabOri As Integer, ByVal ptablaCabOri As String, ByVal ptablaCabDest As String)

        Dim dtCliente As New DataTable
        Dim nuevaCadenaSQL As String
        ' Contador runs at declaration, outside the Try, so an exception from it reaches the
        ' caller instead of the catch below. An "ERROR" result skips the whole insert and
        ' leaves InsertarCabeceraOk False.
        InsertarCabeceraOk = False
        Dim NumOficial As String = Contador(ptablaCabDest)
        Dim dtCliDatos As DataTable
        Dim dtComprobar As DataTable
        Dim dtPersonal As DataTable
        Dim idPersonal, idHisMovMat As Integer

        Try
            If NumOficial <> "ERROR" Then
                ' Seleccionamos el cliente
                cadenaSQL = "SELECT IDCLIENTE FROM " & ptablaCabOri & " WHERE id" & ptablaCabOri & "= " & pidCabOri & ""
                dtCliente = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
                If dtCliente.Rows.Count > 0 Then
                    ' Stored in the field so the address, payment-day and bank methods called
                    ' below use this client.
                    idCliente = dtCliente.Rows(0).Item(0)
                    'Seleccionamos los datos del cliente y decidimos la forma de insertar la cabecera
                    dtCliDatos = New DataTable
                    dtCliDatos = NegFichas.EjecutarSelect("SELECT * FROM Cliente WHERE idCliente=" & idCliente & "", NEGGeneral.General.tipoAcceso.Empresa)
                    If dtCliDatos.Rows.Count > 0 Then
                        ' The new id is calculated before the insert and kept in the field; every
                        ' later step for this document addresses the header through it.
                        idCabeceraNuevo = NegFichas.CalcularIdMaximo(ptablaCabDest, NEGGeneral.General.tipoAcceso.Empresa)
                        ' With TextoEditable the address columns are copied from the source
                        ' header; otherwise they are left out here and filled from the client's
                        ' default domicile further down.
                        If dtCliDatos.Rows(0).Item("TextoEditable") = True Then
                            nuevaCadenaSQL = "INSERT INTO " & ptablaCabDest & " (  id" & ptablaCabDest & _
                                      ", NumOficial, Fecha,   idCliente, Nombre, RazonSocial,  idCnPago,idTipFormaPago,idTipEstado" & ptablaCabDest & ",  SubTotal, " & _
                                      "DescPor, DescEur,  BaseImponible, idTipIva, IvaEuros,  RecargEquivPor,RecargEquivEur, " & _
                                      "RecargFinanPor,  RecargFinanEur, Total, idCfgContador,  DescProPagoPor, DescProPagoEur, " & _
                                      "idPryGestion, Hora,  Direccion, Poblacion, Provincia, CP  )    SELECT  " & idCabeceraNuevo & ", '" & NumOficial & _
                                      "', '" & fecha.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', idCliente, Nombre, RazonSocial, idCnPago, idTipFormaPago,  0,  " & _
                                      "SubTotal, DescPor, DescEur,  BaseImponible, idTipIva, IvaEuros,   RecargEquivPor, RecargEquivEur, " & _
                                      "RecargFinanPor,  RecargFinanEur, Total," & idCfgContador & ",  DescProPagoPor, DescProPagoEur, " & _
                                      "idPryGestion, '" & Format(Now, "HH:mm:ss") & "',  Direccion, Poblacion, Provincia, CP " & _
                                      " FROM " & ptablaCabOri & "  WHERE id" & ptablaCabOri & "= " & pidCabOri & " "
                        Else
                            nuevaCadenaSQL = "INSERT INTO " & ptablaCabDest & " (  id" & ptablaCabDest & _
                                    ", NumOficial, Fecha,   idCliente, Nombre, RazonSocial,  idCnPago,idTipFormaPago,idTipEstado" & ptablaCabDest & ",  SubTotal, " & _
                                    "DescPor, DescEur,  BaseImponible, idTipIva, IvaEuros,  RecargEquivPor,RecargEquivEur, " & _
                                    "RecargFinanPor,  RecargFinanEur, Total, idCfgContador,  DescProPagoPor, DescProPagoEur, " & _
                                    "idPryGestion, Hora  )    SELECT  " & idCabeceraNuevo & ", '" & NumOficial & _
                                    "', '" & fecha.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', idCliente, Nombre, RazonSocial, idCnPago, idTipFormaPago,  0,  " & _
                                    "SubTotal, DescPor, DescEur,  BaseImponible, idTipIva, IvaEuros,   RecargEquivPor, RecargEquivEur, " & _
                                    "RecargFinanPor,  RecargFinanEur, Total," & idCfgContador & ",  DescProPagoPor, DescProPagoEur, " & _
                                    "idPryGestion, '" & Format(Now, "HH:mm:ss") & "' " & _
                                    " FROM " & ptablaCabOri & "  WHERE id" & ptablaCabOri & "= " & pidCabOri & " "
                        End If
                    End If
                    NegFichas.EjecutarSQL(nuevaCadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
                    ' Set only after the insert returns; any exception from this point on resets
                    ' it to False in the catch, even though the header row already exists.
                    InsertarCabeceraOk = True
                    ' Every destination except PRESUPUESTO gets a bank.
                    If ptablaCabDest.ToUpper <> "PRESUPUESTO" Then
                        'Insertamos el idCliBanco
                        ActualizarBancoCliente(pidCabOri, ptablaCabDest)
                    End If


                    ' FAVENTA headers take the invoicing domicile, all others the delivery
                    ' domicile; both are skipped when TextoEditable already copied the address.
                    If ptablaCabDest.ToUpper <> "FAVENTA" Then
                        If dtCliDatos.Rows(0).Item("TextoEditable") = False Then
                            ActualizarDomicilioEnvio()
                        End If
                    End If
                    If ptablaCabDest.ToUpper = "FAVENTA" Then
                        If dtCliDatos.Rows(0).Item("TextoEditable") = False Then
                            ActualizarDomicilioFacturacion()
                        End If
                        ActualizarDiaPago()
                        ActualizarDatosIRPF(idCabeceraNuevo, ptablaCabDest)

                    End If
                    ' The HisMovMat table is created on first use if SysObjects has no object with
                    ' that name.
                    If ptablaCabDest.ToUpper = "ALVENTA" Then
                        dtPersonal = New DataTable
                        dtComprobar = New DataTable
                        dtComprobar = NegFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='HisMovMat'", NEGGeneral.General.tipoAcceso.Empresa)
                        If dtComprobar.Rows.Count < 1 Then
                            crearHisMovMat()
                        End If

                        ' Reads from the configuration database, not the company one; a user with
                        ' no CfgUsuario row is recorded with idPersonal 0.
                        dtPersonal = NegFichas.EjecutarSelect(" SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario & "", NEGGeneral.General.tipoAcceso.Configuracion)
                        If dtPersonal.Rows.Count > 0 Then
                            idPersonal = dtPersonal.Rows(0).Item("idPersonal")
                        Else
                            idPersonal = 0
                        End If
                        idHisMovMat = NegFichas.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.Empresa)
                        ' VALUES is positional, so it depends on the column order created by
                        ' crearHisMovMat: id, date, time, idTipRegulacion -1, the new idAlVenta,
                        ' idAlCompra -1, idPersonal, 'VENTA' and NumOficial.
                        NegFichas.EjecutarSQL("INSERT INTO HisMovMat VALUES(" & idHisMovMat & ", '" & Date.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & _
                                              "', '" & Format(Now, "HH:mm:ss") & "', -1, " & idCabeceraNuevo & ", -1, " & idPersonal & _
                                              ", 'VENTA', '" & NumOficial & "' )", NEGGeneral.General.tipoAcceso.Empresa)
                    End If
                End If



            End If

        Catch ex As Exception
            InsertarCabeceraOk = False
            MessageBox.Show(ex.Message, "InsertarCabeceras", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    ''' <summary>
    ''' There is no Try here, so an exception reaches InsertarCabeceras' catch after the header row
    ''' was already inserted.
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
                    "	[NumOficial] [nvarchar] (50) NULL " & _
                    " ) ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)
        Dim dtcomprobarhis
        dtcomprobarhis = NegFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='HisMovMatLinea'", NEGGeneral.General.tipoAcceso.Empresa)
        ' HisMovMatLinea and both primary keys are created only when HisMovMatLinea does not exist
        ' yet; if it does, HisMovMat is created without a primary key.
        If dtcomprobarhis.Rows.Count < 1 Then
            NegFichas.EjecutarSQL("CREATE TABLE [dbo].[HisMovMatLinea] ( " & _
                        "	[idHisMovMatLinea] [int] NOT NULL , " & _
                        "	[idHisMovMat] [int] NULL , " & _
                        "	[idMaterial] [int] NULL , " & _
                        "	[idAlmacen] [int] NULL , " & _
                        "	[StockAnterior] [float] NULL , " & _
                        "	[StockActual] [float] NULL , " & _
                        "	[CantidadDesviacion] [float] NULL , " & _
                        "	[Observaciones] [nvarchar] (4000) NULL " & _
                        ") ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)
            NegFichas.EjecutarSQL("ALTER TABLE [dbo].[HisMovMat] WITH NOCHECK ADD " & _
                        " 	CONSTRAINT [PK_HisMovMat] PRIMARY KEY  CLUSTERED " & _
                        " 	( " & _
                        "		[idHisMovMat] " & _
                        "	)  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)
            NegFichas.EjecutarSQL("ALTER TABLE [dbo].[HisMovMatLinea] WITH NOCHECK ADD " & _
                        "	CONSTRAINT [PK_HisMovMatLinea] PRIMARY KEY  CLUSTERED " & _
                        "	( " & _
                        "		[idHisMovMatLinea] " & _
                        "	)  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)
        End If
    End Sub

    ''' <summary>
    ''' Adds the annex row for the new header, holding only its new id, the new header id and the
    ''' current user's idPersonal (0 when the user has no CfgUsuario row). Must run after
    ''' InsertarCabeceras, whose idCabeceraNuevo the callers pass in as pidCabNuevo.
    ''' </summary>
    Private Sub InsertarAnexo(ByVal pidCabecera As Integer, ByVal pidCabNuevo As Integer, ByVal ptablaPrincipalOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaAnexoDest As String)
        Dim idAnexoNuevo As Integer
        Dim nuevaCadenaSQL As String
        Dim dtPersonal As DataTable
        Dim idPersonal As Integer

        Try
            idAnexoNuevo = NegFichas.CalcularIdMaximo(ptablaAnexoDest, NEGGeneral.General.tipoAcceso.Empresa)
            dtPersonal = New DataTable
            dtPersonal = NegFichas.EjecutarSelect(" SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario & "", NEGGeneral.General.tipoAcceso.Configuracion)
            If dtPersonal.Rows.Count > 0 Then
                idPersonal = dtPersonal.Rows(0).Item("idPersonal")
            Else
                idPersonal = 0
            End If
            ' The columns are named from the destination tables, so for a destination table X the
            ' annex must have idX and the annex's own id column.
            nuevaCadenaSQL = "INSERT INTO " & ptablaAnexoDest & " (  id" & ptablaAnexoDest & ", id" & ptablaPrincipalDest & _
                                     ",  idPersonal ) VALUES ( " & idAnexoNuevo & ", " & pidCabNuevo & ",  " & idPersonal & " )"
            NegFichas.EjecutarSQL(nuevaCadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub
    ''' <summary>
    ''' Copies the client's default domicile of type 5 onto the new header. Only SqlException is
    ''' caught, so other exceptions go to the caller.
    ''' </summary>
    Private Sub ActualizarDomicilioEnvio()
        Dim dtDomicilio As New DataTable
        Try
            ' The LEFT JOIN on TipProvincia keeps a domicile with no province, whose province then
            ' becomes an empty string. With several default rows there is no ORDER BY, so which
            ' row is taken is not fixed.
            cadenaSQL = " SELECT CliDomicilio.IDCliDomicilio,        CliDomicilio.Direccion, 		CliDomicilio.Poblacion,  " & _
                        "		TipProvincia.DesTipProvincia,  		CliDomicilio.CP  FROM  " & _
                        " 	   CliDomicilio INNER JOIN        TipDomicilioCliente ON CliDomicilio.idTipDomicilioCliente = TipDomicilioCliente.idTipDomicilioCliente LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia  " & _
                        "WHERE        (TipDomicilioCliente.idTipDomicilioCliente = 5) AND (CliDomicilio.Predeterminado = 1) AND        " & _
                        " (CliDomicilio.idCliente=" & idCliente & ")"
            dtDomicilio = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "Seleccionar domicilio envio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtDomicilio.Rows.Count > 0 Then
            Try
                ' Columns are read by position 0 to 4, matching the SELECT order above, so
                ' reordering that list changes what goes where. Single quotes are doubled so a
                ' value such as L'Hospitalet stays inside its SQL literal.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & " " & _
                            " SET  IDCliDomicilio=" & dtDomicilio.Rows(0).Item(0) & ", " & _
                                  "      Direccion='" & Replace(dtDomicilio.Rows(0).Item(1).ToString, "'", "''") & "', " & _
                                  "      Poblacion='" & Replace(dtDomicilio.Rows(0).Item(2).ToString, "'", "''") & "', " & _
                                  "      Provincia='" & Replace(dtDomicilio.Rows(0).Item(3).ToString, "'", "''") & "', " & _
                                  "      CP='" & Replace(dtDomicilio.Rows(0).Item(4).ToString, "'", "''") & "' " & _
                            " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            Catch ex As SqlClient.SqlException
                MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same as ActualizarDomicilioEnvio but uses domicile type 4, and is called only for FAVENTA
    ''' headers.
    ''' </summary>
    Private Sub ActualizarDomicilioFacturacion()
        Dim dtDomici As New DataTable
        Try
            cadenaSQL = " SELECT CliDomicilio.IDCliDomicilio,        CliDomicilio.Direccion, 		CliDomicilio.Poblacion,  " & _
                        "		TipProvincia.DesTipProvincia,  		CliDomicilio.CP  FROM  " & _
                        " 	   CliDomicilio INNER JOIN        TipDomicilioCliente ON CliDomicilio.idTipDomicilioCliente = TipDomicilioCliente.idTipDomicilioCliente LEFT OUTER JOIN        TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia  " & _
                        "WHERE        (TipDomicilioCliente.idTipDomicilioCliente = 4) AND (CliDomicilio.Predeterminado = 1) AND        " & _
                        " (CliDomicilio.idCliente=" & idCliente & ")"

            dtDomici = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "Seleccionar domicilio facturacion", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

        If dtDomici.Rows.Count > 0 Then
            Try
                cadenaSQL = " UPDATE " & tablaPrincipalDest & " " & _
                                    " SET  IDCliDomicilio=" & dtDomici.Rows(0).Item(0) & ", " & _
                                          "      Direccion='" & Replace(dtDomici.Rows(0).Item(1).ToString, "'", "''") & "', " & _
                                          "      Poblacion='" & Replace(dtDomici.Rows(0).Item(2).ToString, "'", "''") & "', " & _
                                          "      Provincia='" & Replace(dtDomici.Rows(0).Item(3).ToString, "'", "''") & "', " & _
                                          "      CP='" & Replace(dtDomici.Rows(0).Item(4).ToString, "'", "''") & "' " & _
                                    " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            Catch ex As SqlClient.SqlException
                MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Copies idTipDiaPago from the client's first CliAnexo row onto the new header.
    ''' </summary>
    Private Sub ActualizarDiaPago()
        Dim dtdiapago As New DataTable
        Try
            cadenaSQL = " SELECT idTipDiaPago  " & _
                        "FROM CliAnexo  " & _
                        "WHERE idCliente=" & idCliente & " "
            dtdiapago = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "Seleccionar dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

        If dtdiapago.Rows.Count > 0 Then
            ' A null payment day turns into an empty string here, so the header keeps its value.
            If dtdiapago.Rows(0).Item(0).ToString <> "" Then
                Try
                    cadenaSQL = " UPDATE " & tablaPrincipalDest & " " & _
                                        " SET  idTipDiaPago=" & dtdiapago.Rows(0).Item(0) & " " & _
                                        " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                    NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
                Catch ex As SqlClient.SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets idCliBanco on the new header; it needs idCliente and idCabeceraNuevo from the
    ''' InsertarCabeceras call just made.
    ''' </summary>
    Private Sub ActualizarBancoCliente(ByVal PidCabOri As Integer, ByVal tablaCabDestino As String)
        Dim objCotizarFicha As NEGFichas.Financiero

        Try
            objCotizarFicha = New NEGFichas.Financiero
            'Actualizar el banco del cliente
            If tablaCabDestino.ToUpper = "PEDVENTA" Then
                ' ISNULL only replaces a null column value: if the client has no default bank, the
                ' subquery returns no row and idCliBanco becomes NULL, not -1. More than one
                ' default bank makes SQL Server reject the update, and the error is shown in the
                ' catch.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & _
                            "  SET idCliBanco=( SELECT ISNULL(idCliBanco,-1) FROM CliBanco  WHERE" & _
                            " (idCliente= " & idCliente & ") AND (Predeterminado=1))  WHERE idPEDVENTA =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            Else
                ' Other destinations take idCliBanco from the source header, with -1 where that
                ' column is null.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & _
                                "  SET idCliBanco=( SELECT ISNULL(idCliBanco,-1) FROM " & tablaPrincipalOri & _
                                "  WHERE id" & tablaPrincipalOri & "= " & PidCabOri & _
                                ")  WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarBancoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
End Class

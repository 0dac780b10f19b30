' Turns selected work order lines into delivery-note headers and lines, grouping them per client
' by either a forced grouping mode or the client's own setting in CliAnexo. EjecutarProceso runs
' three passes in order: the inherited RecorrerLineas, a query of client and grouping pairs for
' the selected lines, and a loop that reads each client's lines and hands every line to a
' per-header or per-client insert routine. Header creation fills shared state (idCabeceraNuevo,
' idCliente, the two percentage fields and InsertarCabeceraOk), which the line insert and the
' follow-up updates read afterwards. Each inserted line whose material manages stock also writes a
' HisMovMatLinea movement and updates warehouse stock. Most errors are shown in a message box and
' the run carries on.
Imports NEGFichas
Public Class OrdenTrabajoAlbaran
    Inherits PrilaLin

    ''' <summary>
    ''' Client of the header being created; InsertarCabeceras sets it and ActualizarBancoCliente
    ''' reads it afterwards.
    ''' </summary>
    Dim idCliente As Integer
    Dim cantPrestamo As Double = 0
    ''' <summary>
    ''' Prompt-payment discount percentage of the current client. InsertarCabeceras sets it for each
    ''' header; it is written into that header and later passed to RecalcularTotal.
    ''' </summary>
    Dim descProPagoPor As Double = 0
    ''' <summary>
    ''' Financial surcharge percentage of the current client, with the same lifecycle as
    ''' descProPagoPor.
    ''' </summary>
    Dim RecarFinanPor As Double = 0
    ''' <summary>
    ''' Stores the table names and selected rows in the inherited fields. This overload leaves
    ''' tipoAgrupacion untouched, so the grouping mode is whatever that inherited field already
    ''' holds.
    ''' </summary>
    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, _
                   ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, _
                   ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, _
                   ByVal pStockNegativo As Boolean)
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

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same as the other constructor but also sets tipoAgrupacion. Any value other than -1 forces
    ''' that grouping for every client and ignores CliAnexo.
    ''' </summary>
    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, _
                   ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, _
                   ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, _
                   ByVal ptipoAgrupacion As Integer, ByVal pStockNegativo As Boolean)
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

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The order matters. Both later passes filter on cadenaidLineas, and the loop pass iterates
    ''' dtRegistrosPorAgrupacion, which RegistrosPortipoAgrupacion fills.
    ''' </summary>
    Public Sub EjecutarProceso()
        RecorrerLineas()
        RegistrosPortipoAgrupacion()
        RecorrerRegistrosPortipoAgrupacion()
    End Sub
    ''' <summary>
    ''' Builds one row per distinct client and grouping id among the selected lines by joining line
    ''' to header to Cliente. The LEFT OUTER JOIN keeps clients without a CliAnexo row, whose
    ''' grouping id comes back NULL.
    ''' </summary>
    Private Sub RegistrosPortipoAgrupacion()
        Try
            ' Column names are derived from table names. Example: with tablaPrincipalOri
            ' "OrdenTrabajo" and tablaLinOri "OrdenTrabajoLin", the join is
            ' OrdenTrabajoLin.idOrdenTrabajo = OrdenTrabajo.idOrdenTrabajo and the filter is
            ' OrdenTrabajoLin.idOrdenTrabajoLin IN (cadenaidLineas).
            cadenaSQL = "SELECT CliAnexo.id" + tablaTipAgrupacionCli + ", Cliente.idCliente, " & _
                                "Cliente.RazonSocial " & _
                                "FROM " + tablaLinOri & " INNER JOIN  " + tablaPrincipalOri & _
                                " ON " + tablaLinOri + ".id" + tablaPrincipalOri + " = " & _
                                tablaPrincipalOri + ".id" + tablaPrincipalOri & _
                                " INNER JOIN " & _
                                " Cliente ON " + tablaPrincipalOri + ".idCliente = Cliente.idCliente LEFT OUTER JOIN " & _
                                " CliAnexo ON Cliente.idCliente = CliAnexo.idCliente WHERE     (" + tablaLinOri + _
                                ".id" + tablaLinOri + " IN (" + cadenaidLineas + ")) GROUP BY CliAnexo.id" + tablaTipAgrupacionCli + _
                                ", Cliente.idCliente,Cliente.RazonSocial ORDER BY CliAnexo.id" + tablaTipAgrupacionCli + ""

            dtRegistrosPorAgrupacion = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' For each client row it picks the grouping mode, reads that client's selected lines joined
    ''' with their headers, and dispatches every line to InsertaPorPresupuesto (mode 0) or
    ''' InsertarPorCliente (mode 1). Any other mode inserts nothing. An exception escaping a line
    ''' insert lands in the outer catch and stops all remaining clients.
    ''' </summary>
    Private Sub RecorrerRegistrosPortipoAgrupacion()
        Dim orden As String
        Dim fila As Integer
        Dim dtCantidadX As New DataTable
        Dim lineas As Integer
        Dim tipAgrupacion As Integer
        Try
            For fila = 0 To dtRegistrosPorAgrupacion.Rows.Count - 1
                ' A forced mode from the constructor wins. Otherwise the client's CliAnexo value
                ' is used, with -2 standing for a client without one.
                If tipoAgrupacion <> -1 Then
                    tipAgrupacion = tipoAgrupacion
                Else
                    If dtRegistrosPorAgrupacion.Rows(fila)("id" + tablaTipAgrupacionCli) Is DBNull.Value Then
                        tipAgrupacion = -2
                    Else
                        tipAgrupacion = CInt(dtRegistrosPorAgrupacion.Rows(fila)("id" + tablaTipAgrupacionCli))
                    End If
                End If

                ' ALVENTA lines come in date order, all others in header-id order.
                ' InsertaPorPresupuesto opens a new header whenever the header id changes between
                ' consecutive rows, so lines of one source header need to be adjacent.
                If tablaPrincipalOri.ToUpper = "ALVENTA" Then
                    orden = " ORDER BY " + tablaPrincipalOri + ".Fecha"
                Else
                    orden = " ORDER BY " + tablaPrincipalOri + ".id" + tablaPrincipalOri + ""
                End If

                cadenaSQL = " SELECT " + tablaPrincipalOri + ".*," + tablaLinOri + ".*  " + _
                                            " FROM  " + tablaLinOri + " INNER JOIN " + _
                                            " " + tablaPrincipalOri + " ON " + tablaLinOri + ".id" + _
                                            tablaPrincipalOri + " = " + tablaPrincipalOri + ".id" + _
                                             tablaPrincipalOri + " " + _
                                            " WHERE (" + tablaLinOri + ".id" + tablaLinOri + " IN (" + cadenaidLineas + ")) AND " + _
                                            " (" + tablaPrincipalOri + ".idCliente ="

                ' The client id is concatenated straight from the grouping row. The same
                ' cadenaidLineas filter applies, so only the selected lines of this client come
                ' back.
                cadenaSQL = cadenaSQL & dtRegistrosPorAgrupacion.Rows(fila)("idCliente") & ") "

                cadenaSQL = cadenaSQL & orden
                dtCantidadX = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
                ' The check reads the client's own CliAnexo grouping column, not tipAgrupacion.
                ' Even with a forced mode, a client lacking a grouping value is therefore reported
                ' and skipped.
                If dtRegistrosPorAgrupacion.Rows(fila)("id" + tablaTipAgrupacionCli).ToString <> "" Then
                    Select Case tipAgrupacion
                        Case 0   'Por Presupuesto
                            For lineas = 0 To dtCantidadX.Rows.Count - 1
                                InsertaPorPresupuesto(lineas, dtCantidadX)
                            Next

                        Case 1  'Por Cliente
                            For lineas = 0 To dtCantidadX.Rows.Count - 1
                                InsertarPorCliente(lineas, dtCantidadX)
                            Next
                    End Select
                Else
                    MessageBox.Show("El Cliente : " & dtRegistrosPorAgrupacion.Rows(fila)("RazonSocial") & ", no tiene asignado una forma de agrupación", "Comprobar Agrupación Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Next
            ' Drops the final character of the accumulated inserted-line list. An empty list is
            ' left alone, so Left is never asked for a length of -1.
            If cadenaidLineasInsertadas <> "" Then

                cadenaidLineasInsertadas = Left(cadenaidLineasInsertadas, cadenaidLineasInsertadas.Length - 1)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerRegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Creates one destination header per distinct source header within a client's lines. Rows are
    ''' scanned in order, a header id that differs from the previous row's opens a new header, and
    ''' lines then go under idCabeceraNuevo.
    ''' </summary>
    Private Sub InsertaPorPresupuesto(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)
        Try

            idCabOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaPrincipalOri)
            idLinOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaLinOri)

            ' Example: source header ids 7, 7, 9 create header A at row 0, with rows 0 and 1 under
            ' it, and header B at row 2.
            If pnFila = 0 Then
                InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            ElseIf pnFila > 0 And pdtFilasSeleccionadas.Rows(pnFila - 1)("id" + tablaPrincipalOri) <> idCabOri Then
                InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)

            Else
                InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            End If

            ' Totals are recalculated only once, at the last row, and only for idCabeceraNuevo as
            ' it stands then; with the ids 7, 7, 9 above that is header B. The VAT type always
            ' comes from row 0.
            If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then

                RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, pdtFilasSeleccionadas.Rows(0)("idTipIva"), RecarFinanPor, 0, descProPagoPor, 0)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertaPorPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Puts all of one client's lines under a single header copied from the first row's source
    ''' header. It has no handler of its own, so exceptions not caught inside the called methods
    ''' propagate to the client loop.
    ''' </summary>
    Private Sub InsertarPorCliente(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)
        idCabOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaPrincipalOri)
        idLinOri = pdtFilasSeleccionadas.Rows(pnFila)("id" + tablaLinOri)

        ' Only row 0 creates the header. Every later row, whatever its source header, adds a line
        ' to that header.
        If pnFila = 0 Then

            InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
        Else
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
        End If

        ' As in InsertaPorPresupuesto, totals are recalculated after the last line, using row 0's
        ' VAT type.
        If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
            RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, pdtFilasSeleccionadas.Rows(0)("idTipIva"), RecarFinanPor, 0, descProPagoPor, 0)
        End If

    End Sub
    ''' <summary>
    ''' Copies one source header into the destination table under a fresh id, then fills in the
    ''' client's bank, shipping address and payment data. On success it sets idCliente,
    ''' idCabeceraNuevo and the two percentage fields, and raises InsertarCabeceraOk, which gates
    ''' InsertarLineas.
    ''' </summary>
    Private Sub InsertarCabeceras(ByVal pidCabOri As Integer, ByVal ptablaCabOri As String, ByVal ptablaCabDest As String)
        Dim dtDFcliente As New DataTable
        Dim cadSql As String
        InsertarCabeceraOk = False
        ' Contador runs before the Try, so an exception from it leaves this method without passing
        ' through the catch below.
        Dim numContador As String = Contador(ptablaCabDest)
        Dim dtPersonal As DataTable
        Dim dtHisMovMat As DataTable
        Dim personal As Integer
        Dim hismovmat As Integer
        Try
            ' When Contador returns "ERROR", no header is written and InsertarCabeceraOk stays
            ' False, so InsertarLineas writes nothing.
            If numContador <> "ERROR" Then
                cadenaSQL = "SELECT IDCLIENTE, RazonSocial FROM " & ptablaCabOri & " WHERE id" & ptablaCabOri & "= " & pidCabOri & ""
                dtDFcliente = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
                ' When no row exists for the source header id, nothing is written and the flag
                ' stays False.
                If dtDFcliente.Rows.Count > 0 Then
                    idCliente = dtDFcliente.Rows(0)(0)
                    ' Both percentages come from the client's payment condition and are 0 when the
                    ' client has none.
                    descProPagoPor = devolverDescProntoPagoCliente(idCliente)
                    RecarFinanPor = devolverRecargoFinancieroCliente(idCliente)
                    ' CalcularIdMaximo supplies the new header id. ActualizarBancoCliente,
                    ' ActualizarDiaPago and InsertarLineas all address the header through
                    ' idCabeceraNuevo afterwards.
                    idCabeceraNuevo = NegFichas.CalcularIdMaximo(ptablaCabDest, NEGGeneral.General.tipoAcceso.Empresa)
                    ' INSERT ... SELECT copies the source row. Amounts, VAT and totals come across
                    ' unchanged; the date is today as yyyyMMdd; the number is the counter value.
                    ' Payment fields, state and equivalence surcharge start at 0, and the two
                    ' client percentages are written with euro amounts of 0. The state column is
                    ' named idTipEstado plus the destination table name.
                    cadSql = "INSERT INTO " + ptablaCabDest + " (  id" + ptablaCabDest + ", NumOficial, " & _
                         "Fecha,   idCliente, Nombre, RazonSocial,  idCnPago,idTipFormaPago,idTipEstado" + _
                                ptablaCabDest + ",  SubTotal, DescPor, DescEur,  " & _
                                "BaseImponible, idTipIva, IvaEuros,  RecargEquivPor,RecargEquivEur," & _
                                " RecargFinanPor,  RecargFinanEur, Total, idCfgContador,  DescProPagoPor, DescProPagoEur  )" & _
                                "    SELECT  " & idCabeceraNuevo & ", '" & numContador _
                                & "', '" & Date.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', idCliente, Nombre, RazonSocial, 0, 0, " _
                                & " 0, " & " SubTotal, DescPor, DescEur,  BaseImponible, idTipIva, IvaEuros,   0, 0, " _
                                & RecarFinanPor & ",  0, Total," & idCfgContador & ",  " & descProPagoPor & ", 0  FROM " & ptablaCabOri _
                                & "  WHERE id" & ptablaCabOri & "= " & pidCabOri & " "

                    NegFichas.EjecutarSQL(cadSql, NEGGeneral.General.tipoAcceso.Empresa)
                    ' The flag is set right after the insert. An exception in any later step of
                    ' this method reaches the catch, which clears the flag, so the lines are
                    ' skipped even though the header row already exists.
                    InsertarCabeceraOk = True
                    ' These updates replace placeholders written above. For example,
                    ' ActualizarDiaPago overwrites the 0 payment fields from CliAnexo when the
                    ' client has a payment type there.
                    ActualizarBancoCliente(pidCabOri, ptablaCabDest)
                    ActualizarDomicilioEnvio(idCliente, idCabeceraNuevo, dtDFcliente.Rows(0)(1).ToString)
                    ActualizarDiaPago(idCliente)
                    ' Sales notes also get a HisMovMat entry, and RegistroHisMovMatLinea later
                    ' links its stock movement lines to it.
                    If ptablaCabDest.ToUpper = "ALVENTA" Then
                        dtPersonal = New DataTable
                        dtHisMovMat = New DataTable
                        ' SysObjects is SQL Server's object catalog. No row named HisMovMat means
                        ' the history tables are created before the insert.
                        dtHisMovMat = NegFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='HisMovMat'", NEGGeneral.General.tipoAcceso.Empresa)
                        If dtHisMovMat.Rows.Count < 1 Then
                            crearHisMovMat()
                        End If
                        ' The user's staff id is read from the configuration database; a user
                        ' without a CfgUsuario row is recorded as 0.
                        dtPersonal = NegFichas.EjecutarSelect(" SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario, NEGGeneral.General.tipoAcceso.Configuracion)
                        If dtPersonal.Rows.Count > 0 Then
                            personal = dtPersonal.Rows(0)("idPersonal")
                        Else
                            personal = 0
                        End If
                        hismovmat = NegFichas.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.Empresa)
                        ' The positional VALUES list follows the column order created in
                        ' crearHisMovMat: id, date, time, idTipRegulacion -1, idAlVenta as the new
                        ' header, idAlCompra -1, staff, VENTA as Observaciones, and the counter
                        ' number.
                        NegFichas.EjecutarSQL("INSERT INTO HisMovMat VALUES(" & hismovmat & ", '" & Date.Now.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', '" & Format(Now, "HH:mm:ss") & "', -1, " & idCabeceraNuevo & ", -1, " & personal & ", 'VENTA', '" & numContador & "' )", NEGGeneral.General.tipoAcceso.Empresa)
                    End If
                End If
            End If
        Catch ex As Exception
            InsertarCabeceraOk = False
            MessageBox.Show(ex.Message, "InsertarCabeceras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Creates HisMovMat, then HisMovMatLinea if that table is missing too, with clustered primary
    ''' keys on their id columns.
    ''' </summary>
    Private Sub crearHisMovMat()
        NegFichas.EjecutarSQL("CREATE TABLE [dbo].[HisMovMat] ( " & _
                                        vbTab & "[idHisMovMat] [int] NOT NULL , " & _
                                        vbTab & "[Fecha] [smalldatetime] NULL , " & _
                                        vbTab & "[Hora] [nvarchar] (8) NULL , " & _
                                        vbTab & "[idTipRegulacion] [int] NULL , " & _
                                        vbTab & "[idAlVenta] [int] NULL , " & _
                                        vbTab & "[idAlCompra] [int] NULL , " & _
                                        vbTab & "[idPersonal] [int] NULL , " & _
                                        vbTab & "[Observaciones] [nvarchar] (4000) NULL , " & _
                                        vbTab & "[NumOficial] [nvarchar] (50) NULL " & _
                                        " ) ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)
        Dim dtHisMovMatLinea As DataTable
        ' Both ALTER TABLE statements run only when HisMovMatLinea was also missing.
        dtHisMovMatLinea = NegFichas.EjecutarSelect("SELECT * FROM SysObjects WHERE Name='HisMovMatLinea'", NEGGeneral.General.tipoAcceso.Empresa)
        If dtHisMovMatLinea.Rows.Count < 1 Then
            NegFichas.EjecutarSQL("CREATE TABLE [dbo].[HisMovMatLinea] ( " & _
                                vbTab & "[idHisMovMatLinea] [int] NOT NULL , " & _
                                vbTab & "[idHisMovMat] [int] NULL , " & _
                                vbTab & "[idMaterial] [int] NULL , " & _
                                vbTab & "[idAlmacen] [int] NULL , " & _
                                vbTab & "[StockAnterior] [float] NULL , " & _
                                vbTab & "[StockActual] [float] NULL , " & _
                                vbTab & "[CantidadDesviacion] [float] NULL , " & _
                                vbTab & "[Observaciones] [nvarchar] (4000) NULL " & _
                                ") ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)
            NegFichas.EjecutarSQL("ALTER TABLE [dbo].[HisMovMat] WITH NOCHECK ADD  " & _
                                vbTab & "CONSTRAINT [PK_HisMovMat] PRIMARY KEY  CLUSTERED  " & _
                                vbTab & "( " & _
                                vbTab & vbTab & "[idHisMovMat] " & _
                                vbTab & ")  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)

            NegFichas.EjecutarSQL("ALTER TABLE [dbo].[HisMovMatLinea] WITH NOCHECK ADD " & _
                                vbTab & "CONSTRAINT [PK_HisMovMatLinea] PRIMARY KEY  CLUSTERED " & _
                                vbTab & "( " & _
                                vbTab & vbTab & "[idHisMovMatLinea] " & _
                                vbTab & ")  ON [PRIMARY] ", NEGGeneral.General.tipoAcceso.Empresa)
        End If
    End Sub
    ''' <summary>
    ''' Builds an insert of the source header's Observaciones, read from the table named "Pre" plus
    ''' ptablaAnexoOri, under a new annex id and the new header id. The success message appears only
    ''' when EjecutarSQL returns without an exception.
    ''' </summary>
    Private Sub InsertarAnexo(ByVal pidCabecera As Integer, ByVal pidCabNuevo As Integer, ByVal ptablaPrincipalOri As String, _
                              ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaAnexoDest As String)
        Dim idAnexo As Integer
        Dim cadSql As String
        Try
            idAnexo = NegFichas.CalcularIdMaximo(ptablaAnexoDest, NEGGeneral.General.tipoAcceso.Empresa)

            cadSql = "INSERT INTO " + ptablaAnexoDest + " (  id" + ptablaAnexoDest + ", id" + ptablaPrincipalDest + ",  " & _
                                "Observaciones ) VALUES (  SELECT  " & idAnexo & ", " & pidCabNuevo & ",  Observaciones  " & _
                                "FROM Pre" + ptablaAnexoOri + "  WHERE id" & ptablaPrincipalOri & "= " & pidCabecera & " )"

            NegFichas.EjecutarSQL(cadSql, NEGGeneral.General.tipoAcceso.Empresa)
            MessageBox.Show("Acción Realizada Correctamente", "Generar Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the client's payment type and payment condition from CliAnexo into the new header.
    ''' </summary>
    Private Sub ActualizarDiaPago(ByVal pidCliente As Integer)
        Dim dtDiasPago As New DataTable
        Try
            cadenaSQL = " SELECT idTipFormaPago,idCnPago  FROM CliAnexo " & _
                        " WHERE idCliente=" & pidCliente & " "
            dtDiasPago = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As SqlClient.SqlException

            MessageBox.Show(ex.Message, "Seleccionar dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
        ' A failed select leaves the table empty, so nothing is updated. A NULL payment type (read
        ' as an empty string) also skips the update and keeps the 0s from the header insert.
        If dtDiasPago.Rows.Count > 0 AndAlso (dtDiasPago.Rows(0)(0).ToString = "") = False Then
            Try
                ' The table comes from the field tablaPrincipalDest and the row from
                ' idCabeceraNuevo, so this must run after InsertarCabeceras has set that id.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & " " & _
                                        " SET idTipFormaPago=" & dtDiasPago.Rows(0)(0) & ", " & _
                                        " idCnPago=" & dtDiasPago.Rows(0)(1) & " " & _
                                        " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "

                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            Catch ex As SqlClient.SqlException

                MessageBox.Show(ex.Message, "Actualizar datos dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Sets the new header's client bank by a scalar subquery on CliBanco for the idCliente field.
    ''' </summary>
    Private Sub ActualizarBancoCliente(ByVal PidCabOri As Integer, ByVal tablaCabDestino As String)
        Dim Ndfinanciero As Financiero
        Try
            Ndfinanciero = New Financiero
            ' The subquery must return at most one row. With no CliBanco row for the client it
            ' yields NULL, because ISNULL only applies to the values of rows that are returned.
            cadenaSQL = " UPDATE " + tablaPrincipalDest & _
                                "  SET idCliBanco=( SELECT ISNULL(idCliBanco,-1) FROM CliBanco " & _
                                " WHERE idCliente= " & idCliente & ")" & _
                                " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "

            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarBancoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the client's default shipping address (domicile type 5 with Predeterminado = 1) into
    ''' the new header, or warns by business name when there is none.
    ''' </summary>
    Private Sub ActualizarDomicilioEnvio(ByVal pidCliente As Integer, ByVal pidCabeceraNuevo As Integer, ByVal pRazonSocial As String)
        Dim dtAddrEnvio As New DataTable
        Try
            cadenaSQL = " SELECT CliDomicilio.IDCliDomicilio, " & _
                "       CliDomicilio.Direccion, " & _
                vbTab & vbTab & "CliDomicilio.Poblacion,  " & _
                vbTab & vbTab & "TipProvincia.DesTipProvincia,  " & _
                vbTab & vbTab & "CliDomicilio.CP  " & _
                "FROM   " & _
                vbTab & "   CliDomicilio INNER JOIN " & _
                "       TipDomicilioCliente ON CliDomicilio.idTipDomicilioCliente = TipDomicilioCliente.idTipDomicilioCliente LEFT OUTER JOIN " & _
                "       TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
                " WHERE " & _
                "       (TipDomicilioCliente.idTipDomicilioCliente = 5) AND (CliDomicilio.Predeterminado = 1) AND " & _
                "        (CliDomicilio.idCliente=" & pidCliente & ")"
            dtAddrEnvio = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "Seleccionar domicilio envio", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
        ' A failed select also arrives here with an empty table, so the warning is shown in that
        ' case as well.
        If dtAddrEnvio.Rows.Count > 0 Then
            Try
                ' Single quotes in the text fields are doubled so they stay inside the SQL string
                ' literals; for example, a value a'b is sent as a''b.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & " " & _
                    " SET  IDCliDomicilio=" & dtAddrEnvio.Rows(0)(0) & ", " & _
                    "      Direccion='" & Replace(dtAddrEnvio.Rows(0)(1).ToString, "'", "''") & "', " & _
                    "      Poblacion='" & Replace(dtAddrEnvio.Rows(0)(2).ToString, "'", "''") & "', " & _
                    "      Provincia='" & Replace(dtAddrEnvio.Rows(0)(3).ToString, "'", "''") & "', " & _
                    "      CP='" & Replace(dtAddrEnvio.Rows(0)(4).ToString, "'", "''") & "' " & _
                    " WHERE id" & tablaPrincipalDest & " =" & pidCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            Catch ex As SqlClient.SqlException

                MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Try
        Else
            MessageBox.Show("El cliente: " & pRazonSocial & " no tiene asignado un domicilio de envío o no está como predeterminado.", "Domicilio envío", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>
    ''' Returns the prompt-payment discount of the client's payment condition from the first
    ''' matching CliAnexo row, or 0 when none is found or the query fails.
    ''' </summary>
    Private Function devolverDescProntoPagoCliente(ByVal pidCliente As Integer) As Double

        Dim dtDescPagoPor As New DataTable
        Dim DescProPor As Double = 0

        Try
            cadenaSQL = " SELECT CnPago.DtoProntoPago " & _
                                " FROM  CnPago INNER JOIN " & _
                                "      CliAnexo ON CnPago.idCnPago = CliAnexo.idCnPago " & _
                                " WHERE CliAnexo.idCliente =" & pidCliente
            dtDescPagoPor = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            If dtDescPagoPor.Rows.Count > 0 Then
                DescProPor = dtDescPagoPor.Rows(0)(0)
            End If
            Return DescProPor
        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverDescProntoPagoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Same lookup as devolverDescProntoPagoCliente, returning the financial surcharge percentage
    ''' instead; 0 when none is found or on error.
    ''' </summary>
    Private Function devolverRecargoFinancieroCliente(ByVal pidCliente As Integer) As Double
        Dim dtRecargPor As New DataTable
        Dim RecargoPor As Double = 0
        Try
            cadenaSQL = " SELECT CnPago.RecargoFinanciero " & _
                                " FROM  CnPago INNER JOIN " & _
                                "      CliAnexo ON CnPago.idCnPago = CliAnexo.idCnPago " & _
                                " WHERE CliAnexo.idCliente =" & pidCliente
            dtRecargPor = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.Empresa)
            If dtRecargPor.Rows.Count > 0 Then
                RecargoPor = dtRecargPor.Rows(0)(0)
            End If
            Return RecargoPor
        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverRecargoFinancieroCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Copies one source line under pidCabecera, but only while InsertarCabeceraOk is True. New
    ''' lines get state 0, stock state 0, VAT type and VAT euros 0, no observations, CantidadInterna
    ''' equal to Cantidad, and the carried-over work order line id. Only SqlException is caught
    ''' here; other errors reach the caller.
    ''' </summary>
    Private Sub InsertarLineas(ByVal pidCabecera As Integer, ByVal pidLinOri As Integer, ByVal ptablaLinOri As String, ByVal ptablaCabDest As String, ByVal ptablaLinDest As String)
        Dim cadSql As String
        Dim hayMaterial As Boolean
        Dim valorStockAnterior As Double
        Try
            If InsertarCabeceraOk Then
                idLineaNuevo = NegFichas.CalcularIdMaximo(ptablaLinDest, NEGGeneral.General.tipoAcceso.Empresa)
                cadSql = "INSERT INTO " + ptablaLinDest + " (  id" + ptablaLinDest + ", id" + ptablaCabDest + ",  " & _
                      "Orden, idMaterial,idCntFacturable,  DesLinea, Cantidad, PreUni,  idTipEstado" + _
                             tablaLinDest + " ,  SubTotal, DescPor, DescEur,  idTipIva, IVAEuros, Total,  " & _
                             "Observaciones ,  NombreTarifa, SeguimientoPrecio,  CantidadInterna,idOrdenTrabajoLin,idTipEstadoStock ) " & _
                             "   SELECT  " & idLineaNuevo & " , " & pidCabecera & ",  Orden, idMaterial,idCntFacturable, " & _
                             " DesLinea,Cantidad, PreUni, 0, " & _
                             " Subtotal, DescPor, DescEur,  0, 0, Total,  NULL, " & _
                             " NombreTarifa, SeguimientoPrecio,  Cantidad,idOrdenTrabajoLin,0 " & _
                             " FROM " & ptablaLinOri & "  WHERE id" + ptablaLinOri + "=" & pidLinOri & ""

                NegFichas.EjecutarSelect(cadSql, NEGGeneral.General.tipoAcceso.Empresa)

                RegistroLineasInsertadas(pidLinOri)

                ' The stock steps depend on this order. comprobarMaterial sets idMat,
                ' StockAnterior uses it to set idAlm and CantVal and read the stock,
                ' RegistroHisMovMatLinea writes the movement from those, and EAOrdenTrabajoAlbaran
                ' moves stock for idLineaNuevo.
                hayMaterial = comprobarMaterial(ptablaLinOri, pidLinOri)
                If hayMaterial Then
                    valorStockAnterior = StockAnterior()
                    ' The origin name decides the sign of the movement in RegistroHisMovMatLinea.
                    ' It comes from the tablaLinOri field, not from the ptablaLinOri parameter.
                    RegistroHisMovMatLinea(valorStockAnterior, tablaLinOri.ToUpper)
                    EAOrdenTrabajoAlbaran(pidLinOri, ptablaLinOri, ptablaLinDest)
                End If
            End If
        Catch ex As SqlClient.SqlException
            MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbNewLine & ex.Message, "Insertar lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when the source line has a material other than -1 or 0 and that material's
    ''' GestionStock flag is set; a missing line or material gives False. As a side effect it stores
    ''' the material in idMat.
    ''' </summary>
    Private Function comprobarMaterial(ByVal TablaOri As String, ByVal idLinOri As Integer)
        Dim dtMat As DataTable
        Dim dtGestionStock As DataTable
        Try
            dtMat = New DataTable
            dtMat = NegFichas.EjecutarSelect("SELECT idMaterial FROM " & TablaOri & " WHERE id" & TablaOri & "=" & idLinOri, NEGGeneral.General.tipoAcceso.Empresa)

            If dtMat.Rows.Count > 0 Then
                If dtMat.Rows(0)("idMaterial").ToString = "-1" Or dtMat.Rows(0)("idMaterial").ToString = "0" Then
                    Return False
                Else
                    idMat = dtMat.Rows(0)("idMaterial")
                    dtGestionStock = New DataTable
                    dtGestionStock = NegFichas.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & idMat, NEGGeneral.General.tipoAcceso.Empresa)
                    If dtGestionStock.Rows.Count > 0 Then
                        If dtGestionStock.Rows(0)("GestionStock") = True Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Writes one HisMovMatLinea row for idMat in warehouse idAlm, holding the stock before, the
    ''' stock after and the signed quantity.
    ''' </summary>
    Private Sub RegistroHisMovMatLinea(ByVal pStockAnterior As Double, ByVal pOrigen As String)
        Dim idLinea As Integer
        Dim idCab As Integer
        Dim StockAct As Double
        Try
            idLinea = NegFichas.CalcularIdMaximo("HisMovMatLinea", NEGGeneral.General.tipoAcceso.Empresa)
            ' Links the line to the HisMovMat row with the highest id. This relies on
            ' CalcularIdMaximo handing out one above the highest id; for sales notes that row is
            ' the one InsertarCabeceras just wrote.
            idCab = NegFichas.CalcularIdMaximo("HisMovMat", NEGGeneral.General.tipoAcceso.Empresa) - 1
            ' Purchase-order lines add to stock; any other origin subtracts and stores CantVal
            ' negated. Example: stock 10 and quantity 3 give 7 with a deviation of -3, while a
            ' purchase line gives 13 with +3.
            If pOrigen = "PEDCOMPRALINEA" Then
                StockAct = CDbl(pStockAnterior) + CDbl(CantVal)
            Else
                StockAct = CDbl(pStockAnterior) - CDbl(CantVal)
                CantVal = CantVal * -1
            End If
            NegFichas.EjecutarSQL("INSERT INTO HisMovMatLinea VALUES(" & idLinea & ", " & idCab & ", " & idMat & ", " & idAlm & ", " & NegFichas.FormatoSql(pStockAnterior) & ", " & NegFichas.FormatoSql(Format(StockAct, "#,##0.00")) & ", " & NegFichas.FormatoSql(CantVal) & ", '')", NEGGeneral.General.tipoAcceso.Empresa)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistroHisMovMat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Finds the warehouse and quantity for idMat among the selected rows. It returns that
    ''' warehouse's current stock from MatAlmacen, or 0 when the material has no record there.
    ''' </summary>
    Private Function StockAnterior() As Double
        Dim dtMatAlm As New DataTable
        Dim fila As Integer
        Try
            For fila = 0 To dtFilasSeleccionadas.Rows.Count - 1
                ' Only the first selected row with this material is used, so a material selected
                ' on several lines always takes that row's warehouse and quantity. If no row
                ' matches, the function returns 0 and idAlm and CantVal keep the values from the
                ' previous call. The rows join OrdenTrabajo.* and OrdenTrabajoLin.*: the line's
                ' material is the second idMaterial column (idMaterial1), the first is the header's.
                If dtFilasSeleccionadas.Rows(fila)("idMaterial1").ToString = idMat.ToString Then
                    idAlm = dtFilasSeleccionadas.Rows(fila)("idAlmacen")
                    CantVal = dtFilasSeleccionadas.Rows(fila)("Cantidad")
                    dtMatAlm = NegFichas.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & _
                                                        " AND idAlmacen=" & idAlm, NEGGeneral.General.tipoAcceso.Empresa)
                    If dtMatAlm.Rows.Count > 0 Then
                        StockAnterior = dtMatAlm.Rows(0)("Stock")
                        Exit Function
                    Else
                        StockAnterior = 0
                        Exit Function
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "StockAnterior", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Applies the stock effect of one new destination line. It first stamps the work order line's
    ''' warehouse on the new line when the material manages stock, then calls the sales or purchase
    ''' stock update for idLineaNuevo.
    ''' </summary>
    Private Sub EAOrdenTrabajoAlbaran(ByVal pidLinOri As Integer, ByVal pTablaLinOri As String, ByVal pTablaLinDes As String)
        Dim dtCantidad As New DataTable("CANTIDAD")
        Dim row() As DataRow
        Dim idAlmacen As String = "NULL"
        Dim dfinanciero As Financiero
        Dim Nalmacen As Almacen

        dfinanciero = New Financiero
        Nalmacen = New Almacen
        Try
            dtCantidad = dtFilasSeleccionadas.Clone
            ' The filter is on the source line id. row(0) throws when the line is not among the
            ' selected rows, and the catch reports that.
            row = dtFilasSeleccionadas.Select("id" & pTablaLinOri & "=" & pidLinOri & "")
            dtCantidad.ImportRow(row(0))

            ' The warehouse check and the line update happen only for stock-managed materials with
            ' a warehouse set on the work order line. The stock update below runs in every case.
            If Nalmacen.GestionStock(row(0)("idMaterial1")) Then
                If row(0)("idAlmacen").ToString <> "" Then
                    idAlmacen = CInt(row(0)("idAlmacen"))
                    Nalmacen.ComprobarAlmacenMaterial(idAlmacen, CInt(row(0)("idMaterial1")), StockNegativo)
                    ' The note's line takes the work order line's warehouse, which the stock update reads.
                    Using con As New SqlClient.SqlConnection(NegFichas.DevolverCadenaConexion()), cmd As New SqlClient.SqlCommand("UPDATE " & pTablaLinDes & " SET idAlmacen = @alm WHERE id" & pTablaLinDes & " = @id", con)
                        cmd.Parameters.AddWithValue("@alm", CInt(idAlmacen))
                        cmd.Parameters.AddWithValue("@id", idLineaNuevo)
                        con.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            End If

            ' Sales note lines go through the sales stock update; any other destination line table
            ' is treated as a purchase.
            If pTablaLinDes.ToUpper = "ALVENTALIN" Then
                Nalmacen.ActualizarStockVentaLinea(idLineaNuevo)
            Else
                Nalmacen.ActualizarStockCompraLinea(idLineaNuevo)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EAPedidoAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class

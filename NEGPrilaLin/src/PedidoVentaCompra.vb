Imports NEGGeneral
Imports System.Data.SqlClient
Imports NEGFichas

''' <summary>
''' Turns selected sales-order lines into one purchase order for a chosen supplier. It inserts the
''' header once, then copies each line and reprices it from the supplier price list. Each line is
''' linked back to its sales line, totals are recomputed after the last line, and each source sales
''' order is marked 'PEDIDO FABRICA'.
''' </summary>
Public Class PedidoVentaCompra
    Inherits PrilaLin
    '*************************************
    '* Origen: PEDIDO DE VENTA
    '* Destino: PEDIDO DE COMPRA
    '*************************************
#Region "DECLARACIONES"
    'variables
    Dim negFichaFinan As New Financiero
    ''' <summary>
    ''' Given the supplier id when the header is inserted, and it is the id the billing-address
    ''' query filters on.
    ''' </summary>
    Dim idCliente As Integer
    Dim idProveedor As Integer
    Dim nombrePro As String
    Dim razonSocPro As String
    ''' <summary>
    ''' Counter configuration passed to Contador for the new order number and stored in the header's
    ''' idCfgContador column.
    ''' </summary>
    Dim idCfgContadorPedCompra As Integer
    Dim PrecioMat As Double
    Dim fechaPedido As Date
    Dim SuFechaPedido As Date
    ''' <summary>
    ''' Holds idTipIva, ValorReal and RE of the supplier's tax type. Its first row feeds the header
    ''' insert and the final total, so IvaProveedor must fill it before either runs.
    ''' </summary>
    Dim dtIvaProveedor As New DataTable
    ''' <summary>
    ''' Holds idCnPago, RecargoFinanciero and DtoProntoPago. It may stay empty, in which case the
    ''' total uses 0 for both percentages.
    ''' </summary>
    Dim dtCondicionPago As New DataTable
    ''' <summary>
    ''' Supplier discount, read once per header, written to DescPor and passed on to the total.
    ''' </summary>
    Dim desCuentoPro As Double = 0.0
    Dim Observaciones As String
    Dim SuPedido As String
#End Region
#Region "CONSTRUCTORES"
    Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, _
                             ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, _
                             ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal pidProveedor As Integer, ByVal pnombrePro As String, _
                             ByVal prazonSocPro As String, ByVal pidCfgContador As Integer, ByVal pFechaPedido As Date, ByVal pObservaciones As String, ByVal pSuPedido As String, ByVal pSuFechaPedido As Date)
        ' The constructor only copies arguments into fields. Any exception is shown in a message
        ' box and the object is still created.
        Try
            'Datos Iniciales
            tablaPrincipalOri = ptablaPrincipalOri
            tablaLinOri = ptablaLinOri
            tablaAnexoOri = ptablaAnexoOri
            tablaPrincipalDest = ptablaPrincipalDest
            tablaLinDest = ptablaLinDest
            tablaAnexoDest = ptablaAnexoDest
            tablaTipAgrupacionCli = ptablaTipAgrupacionCli
            dtFilasSeleccionadas = pdtFilaseleccionadas
            idCfgCampoDest = pidCfgCampoDest
            idProveedor = pidProveedor
            nombrePro = pnombrePro
            razonSocPro = prazonSocPro
            idCfgContadorPedCompra = pidCfgContador
            fechaPedido = pFechaPedido
            Observaciones = pObservaciones
            SuPedido = pSuPedido
            SuFechaPedido = pSuFechaPedido

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Grouping variant: it sets tipoAgrupacion but no supplier data. idProveedor and the counter
    ''' stay 0, the strings stay Nothing and both dates stay Date.MinValue.
    ''' </summary>
    Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, _
                         ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, _
                         ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal ptipoAgrupacion As Integer)
        Try
            'Datos Iniciales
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

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
#Region "AGRUPACIONES"
    ''' <summary>
    ''' Entry point. RecorrerLineas runs first because the grouping query reads cadenaidLineas,
    ''' which must by then hold ids usable inside an SQL IN list.
    ''' </summary>
    Public Sub EjecutarProceso()
        RecorrerLineas()
        RecorrerRegistrosPortipoAgrupacion()
    End Sub
    'AGRUPOCION CUANDO SON PEDIDOS 
    Private Sub RecorrerRegistrosPortipoAgrupacion()
        Dim dt As New DataTable
        Dim nFila As Integer
        Dim tipoOperacion As Integer
        Try
            ' Fixed to 1, so only the per-client insert branch below runs.
            tipoOperacion = 1
            ' Joins each selected sales line with its header. Ordering by idPedVenta keeps the
            ' lines of one sales order together. The columns named from tablaPrincipalOri and
            ' tablaLinOri must exist in this result.
            cadenaSQL = " SELECT  PedVenta.*,PedVentaLinea.*  " & _
                        "FROM PedVenta INNER JOIN " & _
                     " PedVentaLinea ON PedVenta.idPedVenta = PedVentaLinea.idPedVenta " & _
                     " WHERE PedVentaLinea.idPedVentaLinea IN (" & cadenaidLineas & ")  " & _
                     " ORDER BY PedVenta.idPedVenta"
            dt = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
            Select Case tipoOperacion
                Case 1
                    ' Rows are handled in order because row 0 creates the header that every later
                    ' row attaches to.
                    For nFila = 0 To dt.Rows.Count - 1
                        InsertarPorCliente(nFila, dt)
                    Next
            End Select
            'comprobar que no velga las columnas de lineas insertadas
            If cadenaidLineasInsertadas <> "" Then cadenaidLineasInsertadas = Left(cadenaidLineasInsertadas, cadenaidLineasInsertadas.Length - 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerRegistrosPortipoAgrupacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'proceso de insertar por cliente
    Private Sub InsertarPorCliente(ByVal pnFila As Integer, ByVal pdtFilasSeleccionadas As DataTable)
        ' The row at pnFila supplies the source header and line ids, stored in shared fields that
        ' the later steps read.
        idCabOri = pdtFilasSeleccionadas.Rows(pnFila).Item("id" & tablaPrincipalOri)
        idLinOri = pdtFilasSeleccionadas.Rows(pnFila).Item("id" & tablaLinOri)
        ' Only the first row creates a header. Every later row appends its line to the same
        ' idCabeceraNuevo, so lines from several sales orders end up in one purchase order.
        If pnFila = 0 Then
            'INSERTAR CABECERA
            InsertarCabeceras(idCabOri, tablaPrincipalOri, tablaPrincipalDest)
            ' If the header failed, InsertarCabeceraOk stays False. The check for later rows then
            ' skips every remaining row, including its state update.
            If Not InsertarCabeceraOk Then Exit Sub
            ' Lines are inserted before repricing because CantidadPedido and ActualizarDatosLinea
            ' update the PEDCOMPRALINEA row found by IDPEDVENTALINEA, which must already exist.
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            'ACTUALIZAR DATOS LINEA
            ActualizarDatosLinea(idLinOri, ReCalcularDatosLinea(idLinOri, pdtFilasSeleccionadas.Select("idPedVentaLinea=" & idLinOri & "")(0)))
            'insertamos el campo idpedVenta
            InsertarSeguimientoVC(idLinOri, idCabeceraNuevo)
        Else
            ' InsertarCabeceraOk and idCabeceraNuevo still hold what the first row left, since in
            ' this class they are set only in InsertarCabeceras.
            If Not InsertarCabeceraOk Then Exit Sub
            'INSERTAR NUEVAS LINEAS
            InsertarLineas(idCabeceraNuevo, idLinOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
            'ACTUALIZAR DATOS LINEA
            ActualizarDatosLinea(idLinOri, ReCalcularDatosLinea(idLinOri, pdtFilasSeleccionadas.Select("idPedVentaLinea=" & idLinOri & "")(0)))
            'insertamos el campo idpedVenta
            InsertarSeguimientoVC(idLinOri, idCabeceraNuevo)
        End If
        'RECALCULAR TOTAL
        If pnFila = pdtFilasSeleccionadas.Rows.Count - 1 Then
            ' After the last row, totals are recomputed from the tax id, RecargoFinanciero (or 0),
            ' the RE rate, DtoProntoPago (or 0) and the supplier discount. dtIvaProveedor must
            ' have a row, which IvaProveedor provides when its query succeeds.
            RecalcularTotal(idCabeceraNuevo, pdtFilasSeleccionadas, 0, dtIvaProveedor.Rows(0).Item(0), If(dtCondicionPago.Rows.Count > 0, dtCondicionPago.Rows(0).Item(1), 0), dtIvaProveedor.Rows(0).Item(2), If(dtCondicionPago.Rows.Count > 0, dtCondicionPago.Rows(0).Item(2), 0), desCuentoPro)
        End If

        ' Runs for every row, so a sales order with several selected lines is set to the same
        ' state more than once.
        ActualizarEstadoPV(idCabOri)
    End Sub
    'INSERTAR CABECERA
    Private Sub InsertarCabeceras(ByVal pidCabOri As Integer, ByVal ptablaCabOri As String, ByVal ptablaCabDest As String)
        Dim bError As Boolean = True
        Dim dt As New DataTable
        Dim cadenaSQL As String
        Dim NumOficial As String
        ' Reset first so that every path that does not reach the insert, including a Contador
        ' result of "ERROR", leaves the flag False.
        InsertarCabeceraOk = False
        ' Called outside the Try, so an exception here reaches the caller instead of a message
        ' box. The string "ERROR" skips the insert without any message from this method.
        NumOficial = Contador(ptablaCabDest, idCfgContadorPedCompra)
        Dim idAnexo As Integer
        Try
            If NumOficial <> "ERROR" Then

                ' Discount, tax data and the new header id are obtained before the INSERT because
                ' the statement embeds all three.
                desCuentoPro = negFichaFinan.DescuentoProveedor(idProveedor)
                idCliente = idProveedor
                'IVA 
                IvaProveedor()
                'calculamos el id maximo que tiene nuestra tabla
                idCabeceraNuevo = NegFichas.CalcularIdMaximo(ptablaCabDest, NEGGeneral.General.tipoAcceso.SqlServer)

                ' INSERT ... SELECT copies SubTotal, BaseImponible, Total and the surcharge
                ' amounts from the sales header. The rest are literals: state 0, DescEur 0, the
                ' supplier discount, the tax id, ValorReal into IvaEuros and RE into
                ' RecargEquivPor. Dates use yyyyMMdd with the invariant culture so SQL Server
                ' parses them the same way under any language setting. Single quotes in text are
                ' doubled.
                cadenaSQL = "INSERT INTO " & ptablaCabDest & " (  id" & ptablaCabDest & ", NumOficial, FechaPedido,  " &
                 " idProveedor, Nombre, RazonSocial,  idTipEstado" & ptablaCabDest & ", " &
                 " SubTotal, DescPor, DescEur,  BaseImponible,   idTipIva, IvaEuros,  RecargEquivPor,RecargEquivEur, RecargFinanPor, " &
                 " RecargFinanEur, Total, idCfgContador, SuPedido, SuFechaPedido  )  " &
                 "  SELECT  " & idCabeceraNuevo & ", '" & NumOficial & "', '" & fechaPedido.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', " & idProveedor & ", '" & Replace(nombrePro, "'", "''") & "', '" & Replace(razonSocPro, "'", "''") & "', 0, " &
                     " SubTotal, " & NegFichas.FormatoSql(desCuentoPro.ToString("#,##0.00")) & ", 0, " &
                     " BaseImponible, " &
                     " " & dtIvaProveedor.Rows(0).Item(0).ToString() & ", " & NegFichas.FormatoSql(dtIvaProveedor.Rows(0).Item(1).ToString()) & ", " &
                     "  " & NegFichas.FormatoSql(dtIvaProveedor.Rows(0).Item(2).ToString()) & ", RecargEquivEur, RecargFinanPor, " &
                     " RecargFinanEur, Total," & idCfgContadorPedCompra & ", '" & Replace(SuPedido, "'", "''") & "', '" & SuFechaPedido.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'" &
                     " FROM " & ptablaCabOri & "  " &
                     " WHERE id" & ptablaCabOri & "= " & pidCabOri & " "


                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
                ' Set as soon as the header row exists. An exception in the follow-up updates
                ' below sets it back to False in the Catch, which makes InsertarPorCliente skip
                ' every row.
                InsertarCabeceraOk = True
                'CondicionPago
                ActualizarCondicionPago()
                'FormaPago
                ActualizarFormaPago()
                'tipo de proveedor
                ActualizarTipoProveedor()
                'tipo de dia pago
                If ptablaCabDest.ToUpper = "FACOMPRA" Then
                    ' Payment day and invoice type apply only when the destination header table is
                    ' FACOMPRA, compared case-insensitively through ToUpper.
                    ActualizarDiaPago()
                    ActualizarTipFactura()
                End If
                'creamos la insercion del anexo
                If Observaciones <> "" Then
                    ' An Observaciones of Nothing compares equal to "" in Visual Basic, so orders
                    ' built with the grouping constructor get no annex row. The annex table name
                    ' is fixed to PedCompraAnexo.
                    idAnexo = NegFichas.CalcularIdMaximo("PedCompraAnexo", NEGGeneral.General.tipoAcceso.SqlServer)
                    NegFichas.EjecutarSQL("INSERT INTO PedCompraAnexo (idPedCompraAnexo, idPedCompra, Observaciones) VALUES (" & idAnexo & ", " & idCabeceraNuevo & ", '" & Replace(Observaciones, "'", "''") & "') ", NEGGeneral.General.tipoAcceso.SqlServer)
                End If

            End If
        Catch ex As Exception
            ' Any exception while building or running the header statements lands here and blocks
            ' every line of this run.
            InsertarCabeceraOk = False
            MessageBox.Show(ex.Message, "InsertarCabeceras", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Copies Observaciones from the origin annex table, whose name gets a Pre prefix, into the
    ''' destination annex under a new id, then reports success in a message box.
    ''' </summary>
    Private Sub InsertarAnexo(ByVal pidCabecera As Integer, ByVal pidCabNuevo As Integer, ByVal ptablaPrincipalOri As String, _
        ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaAnexoDest As String)
        Dim idAnexo As Integer
        Dim cadenaSQL As String
        Try
            idAnexo = NegFichas.CalcularIdMaximo(ptablaAnexoDest, NEGGeneral.General.tipoAcceso.SqlServer)
            cadenaSQL = "INSERT INTO " & ptablaAnexoDest & " (  id" & ptablaAnexoDest & ", id" & ptablaPrincipalDest & ", " & _
            " Observaciones ) VALUES (  SELECT  " & idAnexo & ", " & pidCabNuevo & ", " & _
            " Observaciones  FROM Pre" & ptablaAnexoOri & "  WHERE id" & ptablaPrincipalOri & "= " & pidCabecera & " )"
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
            MessageBox.Show("Acción Realizada Correctamente", "Generar Pedidos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    'ACTUALIZAR DATOS DOMICILIO FACTURACION
    Private Sub ActualizarDomicilioFacturacion()
        ' Stays empty if the select fails, so the update below is skipped.
        Dim dtDomFactura As New DataTable
        Try
            ' Takes the default address (Predeterminado = 1) of domicile type 4 for idCliente.
            ' Only the first returned row is used.
            cadenaSQL = " SELECT CliDomicilio.IDCliDomicilio, " & _
        "       CliDomicilio.Direccion, " & _
        "		CliDomicilio.Poblacion, " & _
        " 		TipProvincia.DesTipProvincia, " & _
        " 		CliDomicilio.CP " & _
        " FROM   	   CliDomicilio INNER JOIN " & _
        "       TipDomicilioCliente ON CliDomicilio.idTipDomicilioCliente = TipDomicilioCliente.idTipDomicilioCliente LEFT OUTER JOIN " & _
        "       TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
        " WHERE        (TipDomicilioCliente.idTipDomicilioCliente = 4) AND (CliDomicilio.Predeterminado = 1) AND  " & _
        "       (CliDomicilio.idCliente=" & idCliente & ")"
            dtDomFactura = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "Seleccionar domicilio facturacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtDomFactura.Rows.Count > 0 Then
            Try
                ' Copies the address id and its text fields into the new header, doubling single
                ' quotes. A missing province comes through the LEFT JOIN as DBNull, which ToString
                ' writes as an empty string.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  IDCliDomicilio=" & dtDomFactura.Rows(0).Item(0).ToString() & ", " & _
                        "      Direccion='" & Replace(dtDomFactura.Rows(0).Item(1).ToString(), "'", "''") & "', " & _
                        "      Poblacion='" & Replace(dtDomFactura.Rows(0).Item(2).ToString(), "'", "''") & "', " & _
                        "      Provincia='" & Replace(dtDomFactura.Rows(0).Item(3).ToString(), "'", "''") & "', " & _
                        "      CP='" & Replace(dtDomFactura.Rows(0).Item(4).ToString(), "'", "''") & "' " & _
                        " WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
            Catch ex As SqlException
                MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub
    'ACTUALIZAR DATOS TIPO PROVEEDOR
    Private Sub ActualizarTipoProveedor()
        Dim dtTipoProveedor As New DataTable
        ' This select sits outside any Try, so its errors reach the handler in InsertarCabeceras.
        cadenaSQL = " SELECT idTipProveedor" & _
                    " FROM   Proveedor " & _
                    " WHERE  (idProveedor = " & idProveedor & ")"
        dtTipoProveedor = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
        If dtTipoProveedor.Rows.Count > 0 Then
            ' Only an Int32 value is written. DBNull or any other type leaves idTipProveedor
            ' unchanged.
            If TypeOf dtTipoProveedor.Rows(0).Item(0) Is Int32 Then
                Try
                    cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  idTipProveedor=" & dtTipoProveedor.Rows(0).Item(0).ToString() & _
                                        "  WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                    NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
                Catch ex As SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        End If
    End Sub

    Private Sub ActualizarTipFactura()
        Try
            ' The invoice type of the new header is set to 0 unconditionally.
            cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  idTipFactura=0  WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "Actualizar datos cabecera domicilio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'ACTUALIZAR DIA DE PAGO
    Private Sub ActualizarDiaPago()
        Dim dtTipoDiaPago As New DataTable
        Try
            ' Reads the supplier's payment day from ProAnexo, and only the first row is used.
            cadenaSQL = " SELECT idTipDiaPago  FROM ProAnexo  WHERE idProveedor=" & idProveedor & " "
            dtTipoDiaPago = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "Seleccionar dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtTipoDiaPago.Rows.Count > 0 Then
            ' DBNull becomes "" through ToString, so a supplier without a payment day leaves the
            ' header column untouched.
            If dtTipoDiaPago.Rows(0).Item(0).ToString() <> "" Then
                Try
                    cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  idTipDiaPago=" & dtTipoDiaPago.Rows(0).Item(0).ToString() & _
                                        "  WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                    NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
                Catch ex As SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos dia de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        End If
    End Sub
    'ACTUALIZAR CONDICION DE PAGO
    Private Sub ActualizarCondicionPago()
        Try
            ' Overwrites the shared dtCondicionPago. On SqlException the previous table stays,
            ' which is empty unless an earlier header filled it.
            cadenaSQL = " SELECT CnPago.idCnPago, CnPago.RecargoFinanciero,CnPago.DtoProntoPago " & _
                        " FROM ProAnexo INNER JOIN" & _
                        "  CnPago ON ProAnexo.idCnPago = CnPago.idCnPago " & _
                        " WHERE idProveedor=" & idProveedor & " "
            dtCondicionPago = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "Seleccionar Condicion Pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtCondicionPago.Rows.Count > 0 Then
            ' A DBNull idCnPago gives "" and skips the update, yet dtCondicionPago still holds the
            ' row that RecalcularTotal reads.
            If dtCondicionPago.Rows(0).Item(0).ToString() <> "" Then
                Try
                    ' Percentages are formatted to two decimals before FormatoSql, and
                    ' DtoProntoPago is stored as DescProPagoPor.
                    cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  idCnPago=" & CInt(dtCondicionPago.Rows(0).Item(0)) & _
                                            ",  RecargFinanPor=" & NegFichas.FormatoSql(CDbl(dtCondicionPago.Rows(0).Item(1)).ToString("#,##0.00")) & _
                                            ",  DescProPagoPor=" & NegFichas.FormatoSql(CDbl(dtCondicionPago.Rows(0).Item(2)).ToString("#,##0.00")) & _
                                        "  WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                    NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
                Catch ex As SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos condicion de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the payment day: the supplier's ProAnexo form of payment is copied only when
    ''' it is not null.
    ''' </summary>
    Private Sub ActualizarFormaPago()
        Dim dtTipoFormaPago As New DataTable
        Try
            cadenaSQL = " SELECT idTipFormaPago " & _
                        " FROM PROANEXO " & _
                        " WHERE IDPROVEEDOR=" & idProveedor & " "
            dtTipoFormaPago = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "Seleccionar Condicion Pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        If dtTipoFormaPago.Rows.Count > 0 Then
            If dtTipoFormaPago.Rows(0).Item(0).ToString() <> "" Then
                Try
                    cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  idTipFormaPago=" & dtTipoFormaPago.Rows(0).Item(0).ToString() & _
                                        "  WHERE id" & tablaPrincipalDest & " =" & idCabeceraNuevo & " "
                    NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
                Catch ex As SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos forma de pago", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        End If
    End Sub
    'RE-CALCULAR DATOS LINEA
    Private Function ReCalcularDatosLinea(ByVal pidLinOri As Integer, ByVal pFila As DataRow) As DataTable
        Dim cantidadServir As Double
        Dim dc As DataColumn
        Dim dcSeg As DataColumn
        Dim dt As DataTable
        Dim dtPedVenta As New DataTable
        Dim dtPrecioProv As New DataTable
        dt = New DataTable
        ' Text columns for the unit cost and the price source, appended after the financial
        ' columns once those are computed.
        dc = New DataColumn("PrecioCoste", Type.GetType("System.String"))
        dcSeg = New DataColumn("SeguimientoPrecio", Type.GetType("System.String"))
        dc.DefaultValue = 1
        dc.Caption = "PrecioCoste"
        Try
            ' Reads the material and stored quantity of the sales line. A missing line throws here
            ' and ends in the Catch.
            cadenaSQL = " SELECT idMaterial,Cantidad " & _
                            " FROM   PedVentaLinea  " & _
                            " WHERE  (idPedVentaLinea = " & pidLinOri & ") "
            dtPedVenta = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)

            ' Supplier price lookup for that material. Its first column is used as the price and
            ' its Seguimiento column is copied into SeguimientoPrecio.
            dtPrecioProv = negFichaFinan.PrecioProveedor(idProveedor, dtPedVenta.Rows(0).Item("idMaterial"))

            ' With a supplier price, that price is used. Otherwise the sale's PreUni is used and
            ' the line is tagged 'PRECIO VENTA'. Both paths pass a discount of 0.
            If dtPrecioProv.Rows.Count > 0 Then
                cantidadServir = CantidadPedido(pidLinOri, dtPedVenta.Rows(0).Item("Cantidad"))
                PrecioMat = dtPrecioProv.Rows(0).Item(0)
                dt = negFichaFinan.CalcularLineaFinanciero(cantidadServir, PrecioMat, 0.0, Financiero.Entidad.Proveedor)

                dt.Columns.Add(dc)
                ' Item(3) and Item(4) address the appended columns only while
                ' CalcularLineaFinanciero returns exactly three columns.
                dt.Rows(0).Item(3) = PrecioMat.ToString("#,##0.00")

                dt.Columns.Add(dcSeg)
                dt.Rows(0).Item(4) = dtPrecioProv.Rows(0).Item("Seguimiento")
            Else

                ' Fallback branch: quantity and price come from the joined row passed in rather
                ' than from the database.
                cantidadServir = CantidadPedido(pidLinOri, pFila.Item("Cantidad"))
                PrecioMat = pFila.Item("PreUni")
                dt = negFichaFinan.CalcularLineaFinanciero(cantidadServir, PrecioMat, 0.0, Financiero.Entidad.Proveedor)

                dt.Columns.Add(dc)
                dt.Rows(0).Item(3) = PrecioMat.ToString("#,##0.00")

                dt.Columns.Add(dcSeg)
                dt.Rows(0).Item(4) = "PRECIO VENTA"
            End If


            Return dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ReCalcularDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Writes the selected quantity to the purchase line (Cantidad and CantPteServir, with
    ''' CantServida 0) and returns it. The selection comes from dtFilasSeleccionadas, which must
    ''' contain a row for this line.
    ''' </summary>
    Private Function CantidadPedido(ByVal pidLinOri As Integer, ByVal pCantidad As Double) As Double
        Dim dt As New DataTable("CANTIDAD")
        Dim row() As DataRow
        Try
            dt = dtFilasSeleccionadas.Clone
            row = dtFilasSeleccionadas.Select("idPedVentaLinea=" & pidLinOri & "")
            dt.ImportRow(row(0))
            ' Decimal commas become dots for SQL. For example, 2,5 under a comma-decimal culture
            ' is written as 2.5.
            cadenaSQL = " UPDATE PEDCOMPRALINEA  " & _
            " SET Cantidad=" & Replace(CDbl(row(0).Item("Cantidad")).ToString(), ",", ".") & ",  " & _
            " CantPteServir=" & Replace(CDbl(row(0).Item("Cantidad")).ToString(), ",", ".") & ",  " & _
            " CantServida=0  " & _
            " WHERE (IDPEDVENTALINEA=" & pidLinOri & " )"
            NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
            ' Both branches return the selected quantity. With 6 selected and 10 stored it returns
            ' 6, and with both at 6 it returns pCantidad, also 6.
            If CDbl(row(0).Item("Cantidad")) <> pCantidad Then
                Return row(0).Item("Cantidad")
            End If
            Return pCantidad
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CantidadPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    'ACTUALIZAR DATOS LINEA
    Private Sub ActualizarDatosLinea(ByVal pidLinOrigen As Integer, ByVal pdtCalculoLinea As DataTable)
        ' Nothing when ReCalcularDatosLinea failed and showed why: the line keeps what InsertarLineas copied.
        If pdtCalculoLinea Is Nothing Then Exit Sub
        ' Values are expected with dots as thousands separators and a comma as decimal. For
        ' example, "1.234,50" loses its dots, then its comma turns into a dot, giving "1234.50"
        ' for SQL.
        Dim PrecioCoste As String = Replace(pdtCalculoLinea.Rows(0).Item("PrecioCoste").ToString, ".", "")
        Dim Subtotal As String = Replace(pdtCalculoLinea.Rows(0).Item("SUBTOTAL").ToString, ".", "")
        Dim DescEuros As String = Replace(pdtCalculoLinea.Rows(0).Item("DESCEUROS").ToString, ".", "")
        Dim TotalLinea As String = Replace(pdtCalculoLinea.Rows(0).Item("TOTALLINEA").ToString, ".", "")
        PrecioCoste = Replace(PrecioCoste, ",", ".")
        Subtotal = Replace(Subtotal, ",", ".")
        DescEuros = Replace(DescEuros, ",", ".")
        TotalLinea = Replace(TotalLinea, ",", ".")
        Try
            If pdtCalculoLinea.Rows.Count > 0 Then
                ' Overwrites the price, subtotal and total of the purchase line, clears the
                ' discount and tariff name, and records the price source.
                cadenaSQL = " UPDATE PEDCOMPRALINEA  " & _
                " SET PREUNI=" & PrecioCoste & ",  " & _
                " SUBTOTAL=" & Subtotal & ",  " & _
                " DESCPOR=0,  " & _
                " DESCEUR=0,  " & _
                " TOTAL=" & TotalLinea & ",  " & _
                " NombreTarifa='',  " & _
                    " SeguimientoPrecio='" & Replace(pdtCalculoLinea.Rows(0).Item("SeguimientoPrecio").ToString(), "'", "''") & "'  " & _
                " WHERE (IDPEDVENTALINEA=" & pidLinOrigen & " )"
                NegFichas.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarDatosLinea", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    'IVA PROVEDOR
    Private Sub IvaProveedor()
        Try
            ' Reads this supplier's tax type id, ValorReal and RE.
            cadenaSQL = " SELECT ProAnexo.idTipIva, TipIva.ValorReal, TipIva.RE " & _
                            " FROM ProAnexo INNER JOIN  " & _
                            " TipIva ON ProAnexo.idTipIva = TipIva.idTipIva " & _
                            " WHERE (ProAnexo.idProveedor = " & idProveedor & ") "
            dtIvaProveedor = NegFichas.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)

            ' Without a tax row the user is warned and a row of zeros is added, so the header
            ' insert and the total still find Rows(0).
            If dtIvaProveedor.Rows.Count = 0 Then
                MessageBox.Show("El proveedor: " & razonSocPro & " no tiene i.v.a. asignado, el pedido se creará sin i.v.a.", "I.V.A. Proveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
                dtIvaProveedor.Rows.Add(dtIvaProveedor.NewRow())
                dtIvaProveedor.Rows(0).Item(0) = "0"
                dtIvaProveedor.Rows(0).Item(1) = "0"
                dtIvaProveedor.Rows(0).Item(2) = "0"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "IvaProveedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub InsertarSeguimientoVC(ByVal pidLinOri As Integer, ByVal pidDest As Integer)
        Dim dt As DataTable = New DataTable
        Dim idPedVenta, idPedCompraSeguimiento As Integer
        ' Looks in the SQL Server catalog for an idPedVentalinea column in pedcompraseguimiento.
        ' Tracking is recorded only when that column exists.
        dt = NegFichas.EjecutarSelect("SELECT sysobjects.name AS Tabla, syscolumns.name AS Columna FROM syscolumns INNER JOIN sysobjects ON syscolumns.id = sysobjects.id WHERE (syscolumns.name = N'idPedVentalinea') AND (sysobjects.name = N'pedcompraseguimiento')", NEGGeneral.General.tipoAcceso.SqlServer)
        If dt.Rows.Count > 0 Then
            Dim dtCab As DataTable = New DataTable
            dtCab = NegFichas.EjecutarSelect("SELECT * FROM PedVentaLinea WHERE idPedVentaLinea=" & pidLinOri, NEGGeneral.General.tipoAcceso.SqlServer)
            If dtCab.Rows.Count > 0 Then
                ' The sales header id is read from the sales line itself.
                idPedVenta = dtCab.Rows(0).Item("idPedVenta")
                idPedCompraSeguimiento = NegFichas.CalcularIdMaximo("PedCompraSeguimiento", NEGGeneral.General.tipoAcceso.SqlServer)
                ' One tracking row per line links the purchase order, the sales order and the
                ' sales line, and the sales line then receives the purchase order id.
                NegFichas.EjecutarSQL("INSERT INTO PedCompraSeguimiento (idPedCompraSeguimiento, idPedCompra, idPedVenta, idPedVentaLinea) VALUES(" & idPedCompraSeguimiento & ", " & pidDest & ", " & idPedVenta & ", " & pidLinOri & ") ", NEGGeneral.General.tipoAcceso.SqlServer)
                NegFichas.EjecutarSelect("UPDATE PedVentaLinea  SET idPedCompra=" & pidDest & " WHERE idPedVentaLinea=" & pidLinOri, NEGGeneral.General.tipoAcceso.SqlServer)
            End If
        End If
    End Sub
    Private Sub ActualizarEstadoPV(ByVal idCabOri As Integer)
        Dim dt As DataTable = New DataTable
        Dim idTipEstado As Integer
        ' Finds the state named 'PEDIDO FABRICA', creating it under a new id if absent, then sets
        ' it on the source sales order.
        dt = NegFichas.EjecutarSelect("SELECT * FROM TipEstadoPedVenta WHERE desTipEstadoPedVenta='PEDIDO FABRICA'", NEGGeneral.General.tipoAcceso.SqlServer)
        If dt.Rows.Count > 0 Then
            idTipEstado = dt.Rows(0).Item("idTipEstadoPedVenta")
        Else
            idTipEstado = NegFichas.CalcularIdMaximo("TipEstadoPedVenta", NEGGeneral.General.tipoAcceso.SqlServer)
            NegFichas.EjecutarSQL("INSERT INTO TipEstadoPedVenta (idTipEstadoPedVenta, desTipEstadoPedVenta) VALUES (" & idTipEstado & ", 'PEDIDO FABRICA') ", NEGGeneral.General.tipoAcceso.SqlServer)
        End If
        NegFichas.EjecutarSQL("UPDATE PedVenta SET idTipEstadoPedVenta=" & idTipEstado & " WHERE idPedVenta=" & idCabOri, NEGGeneral.General.tipoAcceso.SqlServer)
    End Sub

#End Region
End Class

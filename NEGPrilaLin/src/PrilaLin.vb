Imports System.Windows.Forms
Imports NEGGeneral.General
Imports System.Data.SqlClient
Imports NEGFichas

Public Class PrilaLin
    ''' <summary>
    ''' Origin lines chosen for copying, looked up by the column "id" &amp; tablaLinOri. The paths
    ''' below also read idMaterial, idAlmacen, idCntFacturable, DesLinea, NumOficial,
    ''' CantidadValida, CantServida, CantPteServir, CantPedida, CantPtePedir, DescPor1 and PreUni
    ''' from it, so it must carry every column the chosen path reads.
    ''' </summary>
    Protected dtFilasSeleccionadas As New DataTable()
    ''' <summary>
    ''' Id of the destination header. EAPedidoAlbaran reads this header's NumOficial for the
    ''' internal-unit conversion, so the field must be set before lines are copied.
    ''' </summary>
    Protected idCabeceraNuevo As Integer
    ''' <summary>
    ''' Every statement builds key and foreign-key columns as "id" plus the table name, and state
    ''' columns as "idTipEstado" plus the table name, so each table named here must follow that
    ''' pattern. The InsertarLineas overloads build column names from the fields tablaLinOri and
    ''' tablaLinDest even though table parameters are passed, so these fields must name the same
    ''' tables as the parameters.
    ''' </summary>
    Protected tablaPrincipalOri As String
    Protected tablaLinOri As String
    Protected tablaAnexoOri As String
    Protected tablaPrincipalDest As String
    Protected tablaLinDest As String
    Protected tablaAnexoDest As String
    Protected tablaTipAgrupacionCli As String
    ''' <summary>
    ''' Destination field configuration id. Contador passes it to ContadorPorTipo, and
    ''' EAPedidoAlbaran uses it to look up the PPUI parameter in CfgParametro.
    ''' </summary>
    Protected idCfgCampoDest As Integer
    Protected tipoAgrupacion As Integer = -1
    ''' <summary>
    ''' Comma-separated origin line ids built by RecorrerLineas, for example "5,8".
    ''' </summary>
    Protected cadenaidLineas As String
    ''' <summary>
    ''' Origin line ids copied so far, each followed by a comma, for example "5,8,".
    ''' RegistroLineasInsertadas appends to it and nothing in this class clears it, so it grows
    ''' across calls.
    ''' </summary>
    Public cadenaidLineasInsertadas As String
    Protected cadenaSQL As String
    Protected dtRegistrosPorAgrupacion As New DataTable
    Protected NegFichas As New General
    Protected NegFichasFinanciero As New Financiero
    ''' <summary>
    ''' idCabOri is the origin header read by ContadorTablaOrigen. idLinOri is what the
    ''' InsertarLineas overloads pass on to EAPedidoAlbaran and EAPresupuestoPedido to find the
    ''' selected row.
    ''' </summary>
    Protected idCabOri As Integer
    Protected idLinOri As Integer
    ''' <summary>
    ''' Gate for every InsertarLineas overload: while it is False they insert nothing and show
    ''' nothing.
    ''' </summary>
    Protected InsertarCabeceraOk As Boolean = False
    ''' <summary>
    ''' Set by the first Contador overload to the counter configuration it resolves.
    ''' </summary>
    Protected idCfgContador As Integer
    Protected a As Date
    ''' <summary>
    ''' Id given to the line just inserted by the first two InsertarLineas overloads.
    ''' EAPedidoAlbaran, EAPresupuestoPedido and EAPresupuestoPedidoVentas find the destination line
    ''' through this value.
    ''' </summary>
    Protected idLineaNuevo As Integer
    Private negFichaFinanciero As New Financiero
    ''' <summary>
    ''' Passed to NegAlmacen.ComprobarAlmacenMaterial when a stock-managed line has a warehouse.
    ''' </summary>
    Protected StockNegativo As Boolean
    Protected Caso As String
    Protected idUsuario As Integer
    ''' <summary>
    ''' Stock state shared across the copy of one line: comprobarMaterial sets idMat, StockAnterior
    ''' sets idAlm and CantVal, and RegistroHisMovMatLinea reads all three. These steps must
    ''' therefore run in that order for the same line.
    ''' </summary>
    Protected idMat As Integer
    Protected idAlm As Integer
    Protected CantVal As Double


#Region ">Rutinas para generar lineas propias del sistema"

    ''' <summary>
    ''' Builds cadenaidLineas from the origin line id of each selected row, joined by commas.
    ''' </summary>
    Protected Sub RecorrerLineas()

        cadenaidLineas = ""
        Try
            'Recorremos la tabla para obtener las cabeceras

            For x As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1
                ' Each id gets a trailing comma, so ids 5 and 8 give "5,8," before the next step.
                cadenaidLineas = cadenaidLineas & dtFilasSeleccionadas.Rows(x)("id" & tablaLinOri) & ","
            Next

            ' Drops the last comma, turning "5,8," into "5,8". With no selected rows the string is
            ' empty, so Left receives -1 and throws, and the Catch shows the error in a message
            ' box.
            cadenaidLineas = Left(cadenaidLineas, cadenaidLineas.Length - 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Copies one origin line under header pidCabecera, keeping every column, including the origin
    ''' price and discount. It then runs the follow-up for the table pair: quantities, states and
    ''' stock for PedVentaLinea to AlVentaLin or PedCompraLinea to AlCompraLin, and quantities for
    ''' PreLinea to PedVentaLinea.
    ''' </summary>
    Protected Sub InsertarLineas(ByVal pidCabecera As Integer, ByVal pidLinOri As Integer, ByVal ptablaLinOri As String, ByVal ptablaCabDest As String, ByVal ptablaLinDest As String)
        Dim cadenaInsert As String
        Try
            If InsertarCabeceraOk = True Then

                ' Stored in the field rather than a local because the follow-up methods find the
                ' new line through idLineaNuevo. The key comes from CalcularIdMaximo, not from the
                ' database on insert.
                idLineaNuevo = NegFichas.CalcularIdMaximo(ptablaLinDest)
                Dim hayGestionStock As Boolean
                Dim stockAnter As Double
                ' In VB, And binds tighter than Or, so this reads as (PedVentaLinea to AlVentaLin)
                ' or (PedCompraLinea to AlCompraLin). The test uses the fields tablaLinOri and
                ' tablaLinDest, not the parameters.
                If tablaLinOri.ToUpper = "PEDVENTALINEA" And tablaLinDest.ToUpper = "ALVENTALIN" Or tablaLinOri.ToUpper = "PEDCOMPRALINEA" And tablaLinDest.ToUpper = "ALCOMPRALIN" Then
                    hayGestionStock = comprobarMaterial(ptablaLinOri, pidLinOri)
                    ' Stock is read before the insert and before EAPedidoAlbaran calls the stock
                    ' update, so the history line records it as the previous level.
                    If hayGestionStock = True Then stockAnter = StockAnterior()
                End If


                ' The new line receives idLineaNuevo, the new header id, state 0 and a back
                ' reference to the origin line in the column "id" & tablaLinOri. Every other
                ' listed column is copied from the origin row on the server.
                cadenaInsert = "INSERT INTO " & ptablaLinDest & " (  id" & ptablaLinDest & ", id" & ptablaCabDest & ",  Orden, idMaterial, idCntFacturable,  DesLinea, Cantidad, PreUni, " & _
                               " idTipEstado" & tablaLinDest & " ,  SubTotal, DescPor, DescEur,  idTipIva, IVAEuros, Total, " & _
                               " Observaciones, id" & tablaLinOri & " ,  NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna )" & _
                               "    SELECT  " & idLineaNuevo & " , " & pidCabecera & ",  Orden, idMaterial, idCntFacturable,  DesLinea,Cantidad, PreUni," & _
                               " 0,  Subtotal, DescPor, DescEur,  idTipIva, IvaEuros, Total, " & _
                               " Observaciones," & pidLinOri & ",  NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna " & _
                               " FROM " & ptablaLinOri & "  WHERE id" & ptablaLinOri & "=" & pidLinOri & ""
                NegFichas.EjecutarSelect(cadenaInsert)
                ' Records the origin line id, not the id of the new line.
                RegistroLineasInsertadas(pidLinOri)

                If tablaLinOri.ToUpper = "PEDVENTALINEA" And tablaLinDest.ToUpper = "ALVENTALIN" Or tablaLinOri.ToUpper = "PEDCOMPRALINEA" And tablaLinDest.ToUpper = "ALCOMPRALIN" Then
                    ' Passes the field idLinOri, not pidLinOri, so the field must already hold
                    ' this origin line. EAPedidoAlbaran then rewrites quantity and totals on the
                    ' new line and calls the stock update.
                    EAPedidoAlbaran(idLinOri, tablaLinOri, tablaLinDest)
                    ' Runs after EAPedidoAlbaran and uses idMat, idAlm and CantVal as set by
                    ' comprobarMaterial and StockAnterior above.
                    If hayGestionStock = True Then RegistroHisMovMatLinea(stockAnter, tablaLinOri.ToUpper)
                ElseIf tablaLinOri.ToUpper = "PRELINEA" And tablaLinDest.ToUpper = "PEDVENTALINEA" Then
                    EAPresupuestoPedido(idLinOri, tablaLinOri, tablaLinDest)
                    ' Called after EAPresupuestoPedido has set the new order line's Cantidad, so
                    ' CantPteServir starts equal to the quantity actually copied.
                    EAPresupuestoPedidoVentas(idLineaNuevo)
                End If

                Try
                Catch exSQL As SqlException
                    MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & exSQL.Message, "Actualizar Estado Lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        Catch exSQL As SqlException
            MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & exSQL.Message, "Insertar lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the first overload, but the origin discount is replaced by dtoPor and the euro
    ''' discount is recomputed from it.
    ''' </summary>
    Protected Sub InsertarLineas(ByVal pidCabecera As Integer, ByVal pidLinOri As Integer, ByVal dtoPor As Double, ByVal ptablaLinOri As String, ByVal ptablaCabDest As String, ByVal ptablaLinDest As String)


        Dim cadenaInsert As String
        Try
            If InsertarCabeceraOk = True Then
                idLineaNuevo = NegFichas.CalcularIdMaximo(ptablaLinDest)

                Dim hayGestionStock As Boolean
                Dim stockAnter As Double
                If tablaLinOri.ToUpper = "PEDVENTALINEA" And tablaLinDest.ToUpper = "ALVENTALIN" Or tablaLinOri.ToUpper = "PEDCOMPRALINEA" And tablaLinDest.ToUpper = "ALCOMPRALIN" Then
                    hayGestionStock = comprobarMaterial(ptablaLinOri, pidLinOri)
                    If hayGestionStock = True Then stockAnter = StockAnterior()

                End If


                ' DescPor receives dtoPor, and DescEur becomes subtotal × dtoPor / 100. Replace
                ' turns a comma decimal separator into the dot SQL expects, so 12,5 becomes 12.5.
                ' With subtotal 200 and dtoPor 10, DescEur is 20.
                cadenaInsert = "INSERT INTO " & ptablaLinDest & " (  id" & ptablaLinDest & ", id" & ptablaCabDest & ",  Orden, idMaterial, idCntFacturable,  DesLinea, Cantidad, PreUni, " & _
                               " idTipEstado" & tablaLinDest & " ,  SubTotal, DescPor, DescEur,  idTipIva, IVAEuros, Total, " & _
                               " Observaciones, id" & tablaLinOri & " ,  NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna  )" & _
                               "    SELECT  " & idLineaNuevo & " , " & pidCabecera & ",  Orden, idMaterial, idCntFacturable,  DesLinea,Cantidad, PreUni," & _
                               " 0,  Subtotal, " & Replace(dtoPor, ",", ".") & ", subtotal * " & Replace(dtoPor, ",", ".") & "/100 as DescEur,  idTipIva, IvaEuros, Total, " & _
                               " Observaciones," & pidLinOri & ",  NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna  " & _
                               " FROM " & ptablaLinOri & "  WHERE id" & ptablaLinOri & "=" & pidLinOri & ""
                NegFichas.EjecutarSelect(cadenaInsert)
                RegistroLineasInsertadas(pidLinOri)

                If tablaLinOri.ToUpper = "PEDVENTALINEA" And tablaLinDest.ToUpper = "ALVENTALIN" Or tablaLinOri.ToUpper = "PEDCOMPRALINEA" And tablaLinDest.ToUpper = "ALCOMPRALIN" Then
                    ' Passing dtoPor makes EAPedidoAlbaran price the line with this discount
                    ' instead of the row's DescPor1.
                    EAPedidoAlbaran(idLinOri, tablaLinOri, tablaLinDest, dtoPor)
                    If hayGestionStock = True Then RegistroHisMovMatLinea(stockAnter, tablaLinOri.ToUpper)
                ElseIf tablaLinOri.ToUpper = "PRELINEA" And tablaLinDest.ToUpper = "PEDVENTALINEA" Then
                    EAPresupuestoPedido(idLinOri, tablaLinOri, tablaLinDest)
                    EAPresupuestoPedidoVentas(idLineaNuevo)
                End If

                Try
                Catch exSQL As SqlException
                    MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & exSQL.Message, "Actualizar Estado Lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        Catch exSQL As SqlException
            MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & exSQL.Message, "Insertar lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Copies one origin line with PreUni replaced by pPrecioMaterial. It does no stock handling,
    ''' and its only follow-up is for PedVentaLinea to PedCompraLinea.
    ''' </summary>
    Protected Sub InsertarLineas(ByVal pidCabecera As Integer, ByVal pidLinOri As Integer, ByVal ptablaLinOri As String, ByVal ptablaCabDest As String, ByVal ptablaLinDest As String, ByVal pPrecioMaterial As Double)
        'Obtenemos el nuevo id de la linea del pedido
        Dim idLinea As Integer
        Dim cadenaInsert As String
        Try
            If InsertarCabeceraOk = True Then
                Dim dtDatoslinea As New DataTable
                ' Uses a local id, so this overload leaves idLineaNuevo unchanged.
                idLinea = NegFichas.CalcularIdMaximo(ptablaLinDest)

                ' Only PreUni takes the new price. SubTotal, DescEur and Total are copied
                ' unchanged from the origin line.
                cadenaInsert = "INSERT INTO " & ptablaLinDest & " (  id" & ptablaLinDest & ", id" & ptablaCabDest & ",  Orden, idMaterial, idCntFacturable,  DesLinea, Cantidad, PreUni, " & _
                               " idTipEstado" & tablaLinDest & " ,  SubTotal, DescPor, DescEur,  idTipIva, IVAEuros, Total, " & _
                               " Observaciones, id" & tablaLinOri & " ,  NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna )" & _
                               "    SELECT  " & idLinea & " , " & pidCabecera & ",  Orden, idMaterial, idCntFacturable,  DesLinea,Cantidad, " & Replace(pPrecioMaterial, ",", ".") & "," & _
                               " 0,  Subtotal, DescPor, DescEur,  idTipIva, IvaEuros, Total, " & _
                               " Observaciones," & pidLinOri & ",  NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna " & _
                               " FROM " & ptablaLinOri & "  WHERE id" & ptablaLinOri & "=" & pidLinOri & ""
                NegFichas.EjecutarSelect(cadenaInsert)
                RegistroLineasInsertadas(pidLinOri)
                If tablaLinOri.ToUpper = "PEDVENTALINEA" And tablaLinDest.ToUpper = "PEDCOMPRALINEA" Then
                    ' The new purchase line starts with nothing served and its whole quantity
                    ' pending.
                    EAPedidoVentaCompra(idLinea)
                End If
                Try
                Catch exSQL As SqlException
                    MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & exSQL.Message, "Actualizar Estado Lineas de Presupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            End If
        Catch exSQL As SqlException
            MessageBox.Show("LINEA NUMERO: " & pidLinOri & vbCrLf & exSQL.Message, "Insertar lineas de Presupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Appends the id with a trailing comma, so any caller needing a clean list must drop the last
    ''' comma.
    ''' </summary>
    Protected Sub RegistroLineasInsertadas(ByVal pidLineaAlbaran As Integer)
        cadenaidLineasInsertadas &= pidLineaAlbaran.ToString & ","
    End Sub

    'Funcion para recalcular total del documento
    Protected Sub RecalcularTotal(ByVal pidCabCalcular As Integer, ByVal dtPresupuesto As DataTable, ByVal fila As Integer, Optional ByVal Casodto As String = "NORMAL")
        ' Rewrites the destination header totals. The tax type and percentages come from row fila
        ' of dtPresupuesto, and the subtotal comes from CalcularSubTotalFactura for header
        ' pidCabCalcular over tablaPrincipalDest and tablaLinDest; the results are written back to
        ' tablaPrincipalDest.
        Try
            ' The tax type on the given row selects the rate read from TipIva below.
            Dim pidTipIva As Integer = dtPresupuesto.Rows(fila)("idTipIva")
            Dim pRecargFinanPor As Double
            Dim pRecargEquivPor As Double
            Dim pDescProPagoPor As Double
            Dim pDescProveedorPor As Double
            Dim pTotal As Double

            'Obtenemos el descuento según el caso
            If Casodto Is Nothing Then
                Casodto = "NORMAL"
                pDescProveedorPor = dtPresupuesto.Rows(fila)("DescPor")
            ElseIf Casodto = "NORMAL" Then
                pDescProveedorPor = dtPresupuesto.Rows(fila)("DescPor")
            ElseIf Casodto = "DIFERENTE" Then
                ' DIFERENTE sets the header discount to 0. A Casodto that matches none of these
                ' branches also leaves it at the default 0.
                pDescProveedorPor = 0
            End If

            pRecargEquivPor = dtPresupuesto.Rows(fila)("RecargEquivPor")
            pRecargFinanPor = dtPresupuesto.Rows(fila)("RecargFinanPor")
            pDescProPagoPor = dtPresupuesto.Rows(fila)("DescProPagoPor")

            pTotal = dtPresupuesto.Rows(fila)("Total")

            Dim dtIVa As New DataTable
            'Averiguamos el valor real del iva a partir del tipo de IVA elegido
            cadenaSQL = "SELECT ValorReal FROM TipIva WHERE (idTipIva = " & pidTipIva & ") "
            Dim valorReal As Double = NegFichas.EjecutarSelect(cadenaSQL)(0)(0)

            '---------------------------------------------------------------------------------------

            Dim pSumaSubtotal As Double = negFichaFinanciero.CalcularSubTotalFactura(tablaPrincipalDest, tablaLinDest, pidCabCalcular)
            Try
                ' CalcularCabeceraFinanciero returns one row whose named columns (DESCEUROS,
                ' BASEIMPONIBLE, IVAEUROS, REEUROS, RFEUROS, PROPAGOEUROS, TOTALCAB) feed the
                ' header update below.
                dtIVa = negFichaFinanciero.CalcularCabeceraFinanciero(pSumaSubtotal, pDescProveedorPor, valorReal, pRecargEquivPor, pRecargFinanPor, pDescProPagoPor)

                Dim pDescEuros As Double = dtIVa.Rows(0)("DESCEUROS")
                Dim pBaseImponible As Double = dtIVa.Rows(0)("BASEIMPONIBLE")
                Dim pIvaEuros As Double = dtIVa.Rows(0)("IVAEUROS")
                Dim pRecargEquivEuros As Double = dtIVa.Rows(0)("REEUROS")
                Dim pRecargFinanEuros As Double = dtIVa.Rows(0)("RFEUROS")
                Dim pDescProPagoEuros As Double = dtIVa.Rows(0)("PROPAGOEUROS")
                pTotal = dtIVa.Rows(0)("TOTALCAB")

                ' Replace turns a comma decimal separator into a dot so the numbers parse in SQL,
                ' for example 1234,5 becomes 1234.5.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  DescEur = " & Replace(pDescEuros, ",", ".") & ",  BaseImponible = " & Replace(pBaseImponible, ",", ".") & ", RecargEquivEur = " & Replace(pRecargEquivEuros, ",", ".") & _
                            ",  RecargFinanEur = " & Replace(pRecargFinanEuros, ",", ".") & ",  DescProPagoEur = " & Replace(pDescProPagoEuros, ",", ".") & ",  SubTotal = " & Replace(pSumaSubtotal, ",", ".") & ",  Total = " & Replace(pTotal, ",", ".") & ",  IvaEuros = " & Replace(pIvaEuros, ",", ".") & _
                            "  WHERE (id" & tablaPrincipalDest & " = " & pidCabCalcular & ") "

                Try
                    NegFichas.EjecutarSQL(cadenaSQL)
                Catch ex As System.Data.SqlClient.SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos cabecera pedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            Catch exAriDiv0 As ArithmeticException
                MessageBox.Show(exAriDiv0.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Catch exCalculoDtosCab As EvaluateException
            MessageBox.Show(exCalculoDtosCab.Message, "CalculoDatosCabecera acceso datos pedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'Funcion para  Recalcular Total sin pasar DescPor a sqlserver
    Protected Sub RecalcularTotal(ByVal pidCabCalcular As Integer, ByVal dtPresupuesto As DataTable, ByVal fila As Integer, ByVal pidTipIva As Double, ByVal pRecargFinanPor As Double, ByVal pRecargEquivPor As Double, ByVal pDescProPagoPor As Double, ByVal pDescProveedorPor As Double)
        ' Same calculation as the first RecalcularTotal, but the tax type and percentages come
        ' from the arguments; dtPresupuesto and fila are not read.
        Try
            ' Converting the Double tax type to Integer rounds it, with halves going to the even
            ' number.
            Dim iIRPF As Integer = pidTipIva
            Dim pDescProveedorPor1 As Double = pDescProveedorPor
            Dim pRecargFinanPor1 As Double = pRecargFinanPor
            Dim pRecargEquivPor1 As Double = pRecargEquivPor
            Dim pDescProPagoPor1 As Double = pDescProPagoPor
            Dim pTotalCab As Double
            '---------------------------------------------------------------------------------------

            Dim dt As New DataTable
            cadenaSQL = "SELECT ValorReal FROM TipIva WHERE (idTipIva = " & iIRPF & ") "
            Dim valorReal As Double = NegFichas.EjecutarSelect(cadenaSQL)(0)(0)

            '---------------------------------------------------------------------------------------
            Dim SubTotal As Double = negFichaFinanciero.CalcularSubTotalFactura(tablaPrincipalDest, tablaLinDest, pidCabCalcular)

            Try
                dt = negFichaFinanciero.CalcularCabeceraFinanciero(SubTotal, pDescProveedorPor1, valorReal, pRecargEquivPor1, pRecargFinanPor1, pDescProPagoPor)

                Dim pDescEuros As Double = dt.Rows(0)("DESCEUROS")
                Dim pBaseImponible As Double = dt.Rows(0)("BASEIMPONIBLE")
                Dim pIvaEuros As Double = dt.Rows(0)("IVAEUROS")
                Dim pRecargEquivEuros As Double = dt.Rows(0)("REEUROS")
                Dim pRecargFinanEuros As Double = dt.Rows(0)("RFEUROS")
                Dim pDescProPagoEuros As Double = dt.Rows(0)("PROPAGOEUROS")
                pTotalCab = dt.Rows(0)("TOTALCAB")

                cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  DescEur = " & Replace(pDescEuros, ",", ".") & ",  BaseImponible = " & Replace(pBaseImponible, ",", ".") & ", RecargEquivEur = " & Replace(pRecargEquivEuros, ",", ".") & _
                            ",  RecargFinanEur = " & Replace(pRecargFinanEuros, ",", ".") & ",  DescProPagoEur = " & Replace(pDescProPagoEuros, ",", ".") & ",  SubTotal = " & Replace(SubTotal, ",", ".") & ",  Total = " & Replace(pTotalCab, ",", ".") & ",  IvaEuros = " & Replace(pIvaEuros, ",", ".") & _
                            "  WHERE (id" & tablaPrincipalDest & " = " & pidCabCalcular & ") "
                Try
                    NegFichas.EjecutarSQL(cadenaSQL)
                Catch ex As System.Data.SqlClient.SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos cabecera pedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            Catch exAriDiv0 As ArithmeticException
                MessageBox.Show(exAriDiv0.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Catch exCalculoDtosCab As EvaluateException
            MessageBox.Show(exCalculoDtosCab.Message, "CalculoDatosCabecera acceso datos pedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    'Funcion para recalcular total del documento pasándo el parámetro de IVA, en este caso para recalcular total Cob/Pag + RET
    Protected Sub RecalcularTotalconIRPF(ByVal pidCabCalcular As Integer, ByVal dtPresupuesto As DataTable, ByVal fila As Integer, Optional ByVal Casodto As String = "NORMAL")
        ' Like RecalcularTotal, but it calls CalcularCabeceraFinanciero with an extra argument and
        ' also writes TotalSinRetencion to the header.
        Try
            Dim pidTipIva As Integer = dtPresupuesto.Rows(fila)("idTipIva")
            Dim pRecargFinanPor As Double
            Dim pRecargEquivPor As Double
            Dim pDescProPagoPor As Double
            Dim pDescProveedorPor As Double
            Dim pTotal As Double

            'Obtenemos el descuento según el caso
            If Casodto Is Nothing Then
                Casodto = "NORMAL"
                pDescProveedorPor = dtPresupuesto.Rows(fila)("DescPor")
            ElseIf Casodto = "NORMAL" Then
                pDescProveedorPor = dtPresupuesto.Rows(fila)("DescPor")
            ElseIf Casodto = "DIFERENTE" Then
                pDescProveedorPor = 0
            End If

            pRecargEquivPor = dtPresupuesto.Rows(fila)("RecargEquivPor")
            pRecargFinanPor = dtPresupuesto.Rows(fila)("RecargFinanPor")
            pDescProPagoPor = dtPresupuesto.Rows(fila)("DescProPagoPor")

            pTotal = dtPresupuesto.Rows(fila)("Total")

            Dim dtIVa As New DataTable
            'Averiguamos el valor real del iva a partir del tipo de IVA elegido
            cadenaSQL = "SELECT ValorReal FROM TipIva WHERE (idTipIva = " & pidTipIva & ") "
            Dim valorReal As Double = NegFichas.EjecutarSelect(cadenaSQL)(0)(0)

            '---------------------------------------------------------------------------------------

            Dim pSumaSubtotal As Double = negFichaFinanciero.CalcularSubTotalFactura(tablaPrincipalDest, tablaLinDest, pidCabCalcular)
            Try
                ' The trailing 0 is the only argument difference from RecalcularTotal. The
                ' returned row must also carry TOTALSINRETENCION.
                dtIVa = negFichaFinanciero.CalcularCabeceraFinanciero(pSumaSubtotal, pDescProveedorPor, valorReal, pRecargEquivPor, pRecargFinanPor, pDescProPagoPor, 0)

                Dim pDescEuros As Double = dtIVa.Rows(0)("DESCEUROS")
                Dim pBaseImponible As Double = dtIVa.Rows(0)("BASEIMPONIBLE")
                Dim pIvaEuros As Double = dtIVa.Rows(0)("IVAEUROS")
                Dim pRecargEquivEuros As Double = dtIVa.Rows(0)("REEUROS")
                Dim pRecargFinanEuros As Double = dtIVa.Rows(0)("RFEUROS")
                Dim pDescProPagoEuros As Double = dtIVa.Rows(0)("PROPAGOEUROS")
                Dim pTotalSinRetencion As Double = dtIVa.Rows(0)("TOTALSINRETENCION")
                pTotal = dtIVa.Rows(0)("TOTALCAB")

                ' TotalSinRetencion is stored next to Total, both taken from the same calculation
                ' row.
                cadenaSQL = " UPDATE " & tablaPrincipalDest & "  SET  DescEur = " & Replace(pDescEuros, ",", ".") & ",  BaseImponible = " & Replace(pBaseImponible, ",", ".") & ", RecargEquivEur = " & Replace(pRecargEquivEuros, ",", ".") & _
                            ",  RecargFinanEur = " & Replace(pRecargFinanEuros, ",", ".") & ",  DescProPagoEur = " & Replace(pDescProPagoEuros, ",", ".") & ",  SubTotal = " & Replace(pSumaSubtotal, ",", ".") & ",  TotalSinRetencion = " & Replace(pTotalSinRetencion, ",", ".") & ",  Total = " & Replace(pTotal, ",", ".") & ",  IvaEuros = " & Replace(pIvaEuros, ",", ".") & _
                            "  WHERE (id" & tablaPrincipalDest & " = " & pidCabCalcular & ") "

                Try
                    NegFichas.EjecutarSQL(cadenaSQL)
                Catch ex As System.Data.SqlClient.SqlException
                    MessageBox.Show(ex.Message, "Actualizar datos cabecera pedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try

            Catch exAriDiv0 As ArithmeticException
                MessageBox.Show(exAriDiv0.Message, "CalculoDatosCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Catch exCalculoDtosCab As EvaluateException
            MessageBox.Show(exCalculoDtosCab.Message, "CalculoDatosCabecera acceso datos pedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region ">Rutinas para calcular elementos de la cabecera"

    ''' <summary>
    ''' Returns the next counter string for the destination header table, choosing the counter by
    ''' the origin header's counter type and idCfgCampoDest. After showing a message it returns
    ''' "ERROR" when the counter is missing, inactive, exhausted or fails, so callers must test for
    ''' that value.
    ''' </summary>
    Protected Function Contador(ByVal p_tablaCabDest As String) As String
        Dim cadenaContador As String
        ' The table description is fetched outside the Try, so a failure here reaches the caller
        ' instead of a message box.
        Dim tablaDestP As String = NegFichas.EjecutarSelect("SELECT dbo.TABLA_DESC ('" & tablaPrincipalDest & "')")(0)(0).ToString

        Try
            ' A result of -1 from ContadorPorTipo means no counter of that type; -2 means no
            ' active counter of that type.
            idCfgContador = NegFichas.ContadorPorTipo(ContadorTablaOrigen, idCfgCampoDest)
            cadenaContador = NegFichas.Contador(idCfgContador, p_tablaCabDest)
            Select Case idCfgContador
                Case -1 'problema en la consulta
                    MessageBox.Show("La tabla " & tablaDestP & " no tiene ningún contador del tipo " & NegFichas.ContadorTipoDescripcion(ContadorTablaOrigen) & " ", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return "ERROR"
                Case -2
                    MessageBox.Show("La tabla " & tablaDestP & " no tiene ningún contador activo para el tipo " & NegFichas.ContadorTipoDescripcion(ContadorTablaOrigen) & " ", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return "ERROR"
                Case Else
                    ' The counter signals exhaustion with "-1" and a generation error with "-2".
                    ' Any other string is returned as the counter value.
                    Select Case cadenaContador
                        Case "-1"
                            MessageBox.Show("Se han agotado los números del contador " & NegFichas.ContadorDescripcion(idCfgContador) & " de la tabla " & tablaDestP & " ", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Return "ERROR"
                        Case "-2" 'No tendría que llegar nunca es una salvaguarda
                            MessageBox.Show("Ha ocurrido algún error en la generación del contador " & NegFichas.ContadorDescripcion(idCfgContador) & " de la tabla " & tablaDestP & " ", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Return "ERROR"
                    End Select
            End Select
        Catch ex As Exception
            cadenaContador = "ERROR"
            MessageBox.Show(ex.Message, "Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return cadenaContador
    End Function

    'Funcion para obtener el contador, pasándole el id del contador, se utiliza para grupos en las facturas
    Protected Function Contador(ByVal p_tablaCabDest As String, ByVal pidCfgContador As Integer) As String
        ' Overload that takes the counter configuration id directly instead of resolving it from
        ' the origin type. It sets "ERROR" instead of returning at once; because "ERROR" matches
        ' neither case of the second Select, that value passes straight to the Return.
        Dim cadenaContador As String
        Dim tablaDestP As String = NegFichas.EjecutarSelect("SELECT dbo.TABLA_DESC ('" & tablaPrincipalDest & "')")(0)(0).ToString

        Try
            cadenaContador = NegFichas.Contador(pidCfgContador, p_tablaCabDest)
            Select Case pidCfgContador
                Case -1 'problema en la consulta
                    MessageBox.Show("La tabla " & tablaDestP & " no tiene ningún contador del tipo " & NegFichas.ContadorTipoDescripcion(pidCfgContador, True) & " ", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cadenaContador = "ERROR"
                Case -2
                    MessageBox.Show("La tabla " & tablaDestP & " no tiene ningún contador activo para el tipo " & NegFichas.ContadorTipoDescripcion(ContadorTablaOrigen) & "", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cadenaContador = "ERROR"
            End Select

            Select Case cadenaContador
                Case "-1"
                    MessageBox.Show("Se han agotado los números del contador " & NegFichas.ContadorDescripcion(pidCfgContador) & " de la tabla " & tablaDestP & " ", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cadenaContador = "ERROR"
                Case "-2" 'No tendría que llegar nunca es una salvaguarda
                    MessageBox.Show("Ha ocurrido algún error en la generación del contador " & NegFichas.ContadorDescripcion(pidCfgContador) & " de la tabla " & tablaDestP & " ", "Generar contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cadenaContador = "ERROR"
            End Select
            Return cadenaContador
        Catch ex As Exception
            cadenaContador = "ERROR"
            MessageBox.Show(ex.Message, "Contador", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return cadenaContador

    End Function

    ''' <summary>
    ''' Reads the counter type of origin header idCabOri through its CfgContador row. When no row
    ''' matches, the function returns the Integer default 0; on an SQL error it shows a message and
    ''' also returns 0.
    ''' </summary>
    Protected Function ContadorTablaOrigen() As Integer
        Dim dtCnt As New DataTable
        Try
            cadenaSQL = " SELECT idTipContador " & _
                        " FROM " & tablaPrincipalOri & " INNER JOIN " & _
                    " CfgContador ON " & tablaPrincipalOri & ".idCfgContador = CfgContador.idCfgContador " & _
                    " WHERE id" & tablaPrincipalOri & "=" & idCabOri & ""
            dtCnt = NegFichas.EjecutarSelect(cadenaSQL)
            If dtCnt.Rows.Count > 0 Then
                Return CInt(dtCnt.Rows(0)(0))
            End If
        Catch exsql As SqlException
            MessageBox.Show(exsql.Message, "ContadorTablaOrigen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

    ''' <summary>
    ''' Sets the origin header state after lines are copied. PedVentaLinea or PedCompraLinea to
    ''' delivery lines, and PreLinea to PedVentaLinea, use their own rules; any other pair uses the
    ''' generic check below.
    ''' </summary>
    Protected Sub EstadoCabecera(ByVal pTablaOrigen As String, ByVal pTablaOrigenLin As String, ByVal pidTablaOrigen As Integer, ByVal pTablaDestinoLin As String)
        Dim dtEstado As New DataTable
        Try
            If pTablaOrigenLin.ToUpper = "PEDVENTALINEA" And pTablaDestinoLin.ToUpper = "ALVENTALIN" Or pTablaOrigenLin.ToUpper = "PEDCOMPRALINEA" And pTablaDestinoLin.ToUpper = "ALCOMPRALIN" Then
                EstadoPedido(pTablaOrigen, pTablaOrigenLin, pidTablaOrigen)
            ElseIf pTablaOrigenLin.ToUpper = "PRELINEA" And pTablaDestinoLin.ToUpper = "PEDVENTALINEA" Then
                EstadoPresupuesto(pTablaOrigen, pTablaOrigenLin, pidTablaOrigen)
            Else
                ' The left join keeps only this header's origin lines that no destination line
                ' points back to, that is, lines not yet copied.
                cadenaSQL = " SELECT " & pTablaOrigenLin & ".id" & pTablaOrigenLin & ", " & pTablaDestinoLin & ".id" & pTablaDestinoLin & "  FROM " & pTablaOrigenLin & " LEFT OUTER JOIN  " & pTablaDestinoLin & " ON " & pTablaOrigenLin & ".id" & pTablaOrigenLin & " = " & pTablaDestinoLin & ".id" & pTablaOrigenLin & "  WHERE (" & pTablaOrigenLin & ".id" & pTablaOrigen & " = " & pidTablaOrigen & ") AND  " & _
                     "(" & pTablaDestinoLin & ".id" & pTablaDestinoLin & " IS NULL)"
                dtEstado = NegFichas.EjecutarSelect(cadenaSQL)

                ' With no uncopied lines the header state becomes 2; with one or more it becomes
                ' 1.
                If dtEstado.Rows.Count = 0 Then
                    cadenaSQL = " UPDATE " & pTablaOrigen & "  SET idtipestado" & pTablaOrigen & "=2 " & " WHERE  id" & pTablaOrigen & "=" & pidTablaOrigen & ""
                    NegFichas.EjecutarSQL(cadenaSQL)

                ElseIf dtEstado.Rows.Count > 0 Then
                    cadenaSQL = " UPDATE " & pTablaOrigen & "  SET idtipestado" & pTablaOrigen & "=1 " & " WHERE  id" & pTablaOrigen & "=" & pidTablaOrigen & ""
                    NegFichas.EjecutarSQL(cadenaSQL)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoCabecera", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region ">Rutinas para actualizar datos cabecera uno a uno"


    ''' <summary>
    ''' Clears withholding on one document: IDTIPIRPF and IRPFEUR become 0 and TOTALSINRETENCION
    ''' takes the current Total, so the two totals agree. For example, Total 121 leaves
    ''' TOTALSINRETENCION at 121.
    ''' </summary>
    Protected Sub ActualizarDatosIRPF(ByVal pidFactura As Integer, ByVal pTabla As String)
        Try
            Dim pTotal As Double = 0
            cadenaSQL = " SELECT Total " & _
                        " FROM " & pTabla & "  WHERE id" & pTabla & "=" & pidFactura & " "
            pTotal = NegFichas.EjecutarSelect(cadenaSQL)(0)(0)
            'Actualizamos en cada caso lo necesario 
            cadenaSQL = " UPDATE " & pTabla & "  SET IDTIPIRPF=0," & _
                                          "      IRPFEUR=0," & _
                                          "      TOTALSINRETENCION=" & NegFichas.FormatoSql(pTotal) & _
                        "  WHERE id" & pTabla & "=" & pidFactura & " "

            NegFichas.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarDatosIRPF", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region ">Rutinas para Pedido->Albaran->Factura"


    ''' <summary>
    ''' For a copied order line, reprices the new delivery line from the selected quantity and
    ''' discount. It writes served and pending quantities and the line state back to the origin
    ''' line, then updates stock for the new line. Any error shows a message box and skips the
    ''' remaining steps.
    ''' </summary>
    Protected Sub EAPedidoAlbaran(ByVal pidLinOri As Integer, ByVal pTablaLinOri As String, ByVal pTablaLinDes As String, Optional ByVal pDtoPor As Double = 0)
        Dim dtFilasSelec As New DataTable("CANTIDAD")

        Dim igualPrecio As Double = 0

        Dim Matriz() As DataRow
        Dim cantidadPdte As Double
        Dim cantpte As Double = 0
        Dim cantServir As Double = 0
        Dim cantServida As Double = 0
        Dim neueuros As Double = 0

        Dim prFormulas As New Financiero
        Dim NegAlmacen As New Almacen
        Dim dtsubtotal As New DataTable

        ' Kept as a string so it can go straight into the UPDATE as the SQL literal NULL when no
        ' warehouse applies.
        Dim idAlmacen As String = "NULL"

        Try
            dtFilasSelec = dtFilasSeleccionadas.Clone
            ' Finds the selected row for this origin line. If none matches, Matriz(0) throws and
            ' the Catch reports it.
            Matriz = dtFilasSeleccionadas.Select("id" & pTablaLinOri & "=" & pidLinOri & "")
            dtFilasSelec.ImportRow(Matriz(0))
            ' Warehouse checks happen only for materials with stock management.
            If NegAlmacen.GestionStock(CInt(Matriz(0)("idMaterial"))) Then
                If Not Matriz(0)("idAlmacen").ToString = "" Then
                    'Si la linea tiene asignado un almacen se comprueba el material en ese almacen
                    idAlmacen = CInt(Matriz(0)("idAlmacen"))
                    NegAlmacen.ComprobarAlmacenMaterial(CInt(idAlmacen), CInt(Matriz(0)("idMaterial")), Me.StockNegativo)
                ElseIf Matriz(0)("idCntFacturable").ToString = "0" Then
                    idAlmacen = "NULL"
                    MessageBox.Show("El material " & Matriz(0)("DesLinea").ToString & " tiene gestión de stock " & " " _
                             & "y no se ha ningún almacen, en el pedido: " & Matriz(0)("NumOficial") & " ", "Gestión almacen", _
                             MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

            cadenaSQL = " SELECT Cantidad " & _
                        " FROM    " & pTablaLinOri & "  WHERE  (id" & pTablaLinOri & " = " & pidLinOri & ") "
            ' The ordered quantity is read again from the database, not from the selected row.
            cantidadPdte = NegFichas.EjecutarSelect(cadenaSQL)(0)(0)
            Try
                ' cantpte takes CantidadValida, the quantity copied now, and cantServir takes the
                ' already-served CantServida. If a conversion fails, a message is shown and the
                ' values not yet read stay at 0.
                cantpte = CDbl(Matriz(0)("CantidadValida"))
                cantServir = CDbl(Matriz(0)("CantServida"))
                cantServida = CDbl(Matriz(0)("CantPteServir"))
            Catch ex As System.Exception
                MessageBox.Show(ex.Message, "Cantidades vacias", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

            ' Example: Cantidad 10, already served 3, copied now 4. Served becomes 7 and pending
            ' becomes 10 − 7 = 3.
            cantServir = cantServir + cantpte
            cantServida = cantidadPdte - cantServir

            Dim estado As Integer
            ' Any pending quantity other than 0 gives line state 1; exactly 0 gives state 2.
            If cantServida <> 0 Then
                estado = 1
            Else
                estado = 2
            End If

            'Descuento que traemos del pedido o que viene indicado, como en el caso del abono
            If pDtoPor = 0 Then
                ' A discount of 0 means none was given, so the row's DescPor1 is used. A given
                ' discount of exactly 0 therefore cannot override DescPor1.
                pDtoPor = CDbl(Matriz(0)("DescPor1"))
            Else
                Dim dtDtoEur As New DataTable
                ' Reads the euro discount for the given percentage from the new line; for example,
                ' subtotal 200 and 10 give 20.
                dtDtoEur = NegFichas.EjecutarSelect("SELECT subtotal * " & Replace(pDtoPor, ",", ".") & "/100 as DescEur FROM " & pTablaLinDes & " WHERE ID" & pTablaLinDes & "=" & Me.idLineaNuevo)
                igualPrecio = CDbl(dtDtoEur.Rows(0)("DescEur"))
            End If

            neueuros = CDbl(Matriz(0)("PreUni"))
            Dim dtConfig As New DataTable
            ' PPUI with Valor "1" turns on the internal-unit path. A missing parameter or any
            ' other value leaves it off.
            dtConfig = NegFichas.EjecutarSelect("SELECT * FROM CfgParametro WHERE idCfgCampo=" & Me.idCfgCampoDest & " AND RefParametro='PPUI' ")

            Dim InsertarUnidadInterna As Boolean
            If dtConfig.Rows.Count > 0 Then
                If dtConfig.Rows(0)("Valor").ToString = "1" Then
                    InsertarUnidadInterna = True
                Else
                    InsertarUnidadInterna = False
                End If
            Else
                InsertarUnidadInterna = False
            End If

            ' The internal-unit path converts the copied quantity through ConversionVentas or
            ' ConversionCompras, keyed by the destination header's NumOficial, and prices that
            ' converted quantity.
            If InsertarUnidadInterna Then
                Dim dtCabeceraAlbaran As New DataTable
                Dim idMAterial As Integer = CInt(Matriz(0)("idMaterial"))

                dtCabeceraAlbaran = NegFichas.EjecutarSelect("SELECT * FROM " & Me.tablaPrincipalDest & " WHERE id" & Me.tablaPrincipalDest & "=" & Me.idCabeceraNuevo)

                Dim cabNumoficial As String
                If dtCabeceraAlbaran.Rows.Count > 0 Then
                    cabNumoficial = dtCabeceraAlbaran.Rows(0)("NumOficial").ToString
                Else
                    cabNumoficial = ""
                End If

                Dim neCantInternaAs As Double
                ' The origin table name selects the pricing entity: names containing VENTA use
                ' Cliente and names containing COMPRA use Proveedor.
                If tablaLinOri.ToUpper.Contains("VENTA") Then
                    neCantInternaAs = NegFichasFinanciero.ConversionVentas(cabNumoficial, idMAterial, cantpte, "VENTA")
                    dtsubtotal = prFormulas.CalcularLineaFinanciero(neCantInternaAs, neueuros, pDtoPor, Financiero.Entidad.Cliente)
                ElseIf tablaLinOri.ToUpper.Contains("COMPRA") Then
                    neCantInternaAs = NegFichasFinanciero.ConversionCompras(cabNumoficial, idMAterial, cantpte, "COMPRA")
                    dtsubtotal = prFormulas.CalcularLineaFinanciero(neCantInternaAs, neueuros, pDtoPor, Financiero.Entidad.Proveedor)
                End If

                'Actualizamos en cada caso lo necesario str sin formato
                cadenaSQL = " UPDATE " & pTablaLinDes & "   SET Cantidad=" & NegFichas.FormatoSql(cantpte) & _
                                              ",   CantidadInterna=" & NegFichas.FormatoSql(neCantInternaAs) & _
                                              ",   SubTotal=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("SUBTOTAL")).ToString("#,##0.00")) & _
                                              ",   DescEur=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("DESCEUROS")).ToString("#,##0.00")) & _
                                              ",   Total=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("TOTALLINEA")).ToString("#,##0.00")) & _
                                              ",   idAlmacen=" & idAlmacen & _
                                              ",   idTipEstadoStock=" & 0 & _
                            "  WHERE (ID" & pTablaLinDes & "=" & Me.idLineaNuevo & " )"
            Else
                ' The standard path prices the copied quantity itself and leaves CantidadInterna
                ' as copied from the origin line.
                If tablaLinOri.ToUpper.Contains("VENTA") Then

                    dtsubtotal = prFormulas.CalcularLineaFinanciero(cantpte, neueuros, pDtoPor, Financiero.Entidad.Cliente)
                ElseIf tablaLinOri.ToUpper.Contains("COMPRA") Then
                    dtsubtotal = prFormulas.CalcularLineaFinanciero(cantpte, neueuros, pDtoPor, Financiero.Entidad.Proveedor)
                End If
                'Actualizamos en cada caso lo necesario str sin formato
                cadenaSQL = " UPDATE " & pTablaLinDes & "   SET Cantidad=" & NegFichas.FormatoSql(cantpte) & _
                                              ",   SubTotal=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("SUBTOTAL")).ToString("#,##0.00")) & _
                                              ",   DescEur=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("DESCEUROS")).ToString("#,##0.00")) & _
                                              ",   Total=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("TOTALLINEA")).ToString("#,##0.00")) & _
                                              ",   idAlmacen=" & idAlmacen & _
                                              ",   idTipEstadoStock=" & 0 & _
                            "  WHERE (ID" & pTablaLinDes & "=" & Me.idLineaNuevo & " )"
            End If

            ' The order of steps is the new line first, then the origin line, then stock.
            NegFichas.EjecutarSQL(cadenaSQL)

            'Actualizamos en cada caso lo necesario
            cadenaSQL = " UPDATE " & pTablaLinOri & "   SET CantServida=" & NegFichas.FormatoSql(cantServir.ToString("#,##0.00")) & _
                                          ",   CantPteServir=" & NegFichas.FormatoSql(cantServida.ToString("#,##0.00")) & _
                                          ",   idtipEstado" & pTablaLinOri & "=" & estado & _
                        " WHERE (ID" & pTablaLinOri & "=" & pidLinOri & " )"
            ' Writing served and pending quantities back to the origin line makes the next copy of
            ' the same line start from these totals.
            NegFichas.EjecutarSQL(cadenaSQL)

            ' Any destination other than AlVentaLin is treated as a purchase delivery line for the
            ' stock update.
            If pTablaLinDes.ToUpper = "ALVENTALIN" Then
                NegAlmacen.ActualizarStockVentaLinea(Me.idLineaNuevo)
            Else
                NegAlmacen.ActualizarStockCompraLinea(Me.idLineaNuevo)
            End If

        Catch ex2 As Exception
            MessageBox.Show(ex2.Message, "EAPedidoAlbaran", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' For PreLinea copied to PedVentaLinea, prices the copied quantity on the new order line. It
    ''' then writes ordered and still-to-order quantities and the line state back to the origin
    ''' line.
    ''' </summary>
    Private Sub EAPresupuestoPedido(ByVal pidLinOri As Integer, ByVal pTablaLinOri As String, ByVal pTablaLinDes As String)
        Dim dtFilasSelec As New DataTable("CANTIDAD")

        Dim pDtoPor As Double = 0

        Dim Matriz() As DataRow
        Dim cantidadPdte As Double
        Dim cantpte As Double = 0
        Dim cantPedir As Double = 0
        Dim cantPedida As Double = 0
        Dim neueuros As Double = 0

        Dim prFormulas As New Financiero

        Dim dtsubtotal As New DataTable

        Try
            dtFilasSelec = dtFilasSeleccionadas.Clone
            Matriz = dtFilasSeleccionadas.Select("id" & pTablaLinOri & "=" & pidLinOri & "")
            dtFilasSelec.ImportRow(Matriz(0))
            cadenaSQL = " SELECT Cantidad  FROM   " & pTablaLinOri & "  WHERE  (id" & pTablaLinOri & " = " & pidLinOri & ") "
            cantidadPdte = CDbl(NegFichas.EjecutarSelect(cadenaSQL)(0)(0))
            Try
                cantpte = CDbl(Matriz(0)("CantidadValida"))
                cantPedida = CDbl(Matriz(0)("CantPedida"))
                cantPedir = CDbl(Matriz(0)("CantPtePedir"))
            Catch ex As System.Exception
                MessageBox.Show(ex.Message, "Cantidades vacias", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

            ' Example: Cantidad 10, already ordered 0, copied now 6. CantPedida becomes 6 and
            ' CantPtePedir becomes 4, so the state is 3.
            cantPedida = cantPedida + cantpte
            cantPedir = cantidadPdte - cantPedida

            Dim estado As Integer
            ' Any remaining quantity other than 0 gives origin line state 3; 0 gives state 1.
            If cantPedir <> 0 Then
                estado = 3
            Else
                estado = 1
            End If

            pDtoPor = CDbl(Matriz(0)("DescPor1"))
            neueuros = CDbl(Matriz(0)("PreUni"))
            ' In this method pricing uses the customer entity, with the row's DescPor1 as the
            ' discount.
            dtsubtotal = prFormulas.CalcularLineaFinanciero(cantpte, neueuros, pDtoPor, Financiero.Entidad.Cliente)

            'Actualizamos en cada caso lo necesario
            cadenaSQL = " UPDATE " & pTablaLinDes & "   SET Cantidad=" & NegFichas.FormatoSql(cantpte) & _
                                          ",   SubTotal=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("SUBTOTAL")).ToString("#,##0.00")) & _
                                          ",   DescEur=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("DESCEUROS")).ToString("#,##0.00")) & _
                                          ",   Total=" & NegFichas.FormatoSql(CDbl(dtsubtotal.Rows(0)("TOTALLINEA")).ToString("#,##0.00")) & _
                        "  WHERE (ID" & pTablaLinDes & "=" & Me.idLineaNuevo & " )"
            NegFichas.EjecutarSQL(cadenaSQL)
            'Actualizamos en cada caso lo necesario
            cadenaSQL = " UPDATE " & pTablaLinOri & "   SET CantPedida=" & NegFichas.FormatoSql(cantPedida.ToString("#,##0.00")) & _
                                          ",   CantPtePedir=" & NegFichas.FormatoSql(cantPedir.ToString("#,##0.00")) & _
                                          ",   idtipEstado" & pTablaLinOri & "=" & estado & _
                        " WHERE (ID" & pTablaLinOri & "=" & pidLinOri & " )"
            NegFichas.EjecutarSQL(cadenaSQL)

        Catch ex2 As Exception
            MessageBox.Show(ex2.Message, "EAPresupuestoPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the new PedVentaLinea so nothing is served and its whole Cantidad is pending.
    ''' pidLinDest is the new line's id.
    ''' </summary>
    Private Sub EAPresupuestoPedidoVentas(ByVal pidLinDest As Integer)
        Try
            cadenaSQL = " UPDATE PedVentaLinea " & _
                        "  SET CantServida=0, " & _
                        " CantPteServir=Cantidad " & _
                        " WHERE (idPedVentaLinea=" & pidLinDest & " )"
            NegFichas.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EAPresupuestoPedidoVentas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same reset for a new PedCompraLinea, so its whole Cantidad is pending.
    ''' </summary>
    Private Sub EAPedidoVentaCompra(ByVal pidLinDest As Integer)
        Try
            cadenaSQL = " UPDATE PedCompraLinea " & _
                        "  SET CantServida=0, " & _
                        " CantPteServir=Cantidad " & _
                        " WHERE (idPedCompraLinea=" & pidLinDest & " )"
            NegFichas.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EAPedidoVentaCompra", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' The header gets state 1 while any of its lines has state 1, otherwise state 2. These are the
    ''' line states EAPedidoAlbaran writes.
    ''' </summary>
    Private Sub EstadoPedido(ByVal pTablaCabPedido As String, ByVal pTablaLinPedido As String, ByVal pidTablaCab As Integer)
        Try
            'comprobamos si hay lineas pendientes 
            cadenaSQL = " SELECT idTipEstado" & pTablaLinPedido & "  FROM " & pTablaLinPedido & "  WHERE (idTipEstado" & pTablaLinPedido & " =1) AND (id" & pTablaCabPedido & " = " & pidTablaCab & ") "
            If NegFichas.EjecutarSelect(cadenaSQL).Rows.Count > 0 Then
                cadenaSQL = " UPDATE " & pTablaCabPedido & "  SET IDTIPESTADO" & pTablaCabPedido & "=1 " & " WHERE (ID" & pTablaCabPedido & "= " & pidTablaCab & ") "
            Else
                cadenaSQL = " UPDATE " & pTablaCabPedido & "  SET IDTIPESTADO" & pTablaCabPedido & "=2 " & " WHERE (ID" & pTablaCabPedido & "= " & pidTablaCab & ") "
            End If
            NegFichas.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoPedido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The header gets state 4 while any of its lines has state 3, which EAPresupuestoPedido writes
    ''' while quantity remains to order; otherwise it gets state 3.
    ''' </summary>
    Private Sub EstadoPresupuesto(ByVal pTablaCabPedido As String, ByVal pTablaLinPedido As String, ByVal pidTablaCab As Integer)
        Try
            cadenaSQL = " SELECT idTipEstado" & pTablaLinPedido & "  FROM " & pTablaLinPedido & "  WHERE (idTipEstado" & pTablaLinPedido & " =3) AND (id" & pTablaCabPedido & " = " & pidTablaCab & ") "
            If NegFichas.EjecutarSelect(cadenaSQL).Rows.Count > 0 Then
                cadenaSQL = " UPDATE " & pTablaCabPedido & "  SET IDTIPESTADO" & pTablaCabPedido & "=4 " & " WHERE (ID" & pTablaCabPedido & "= " & pidTablaCab & ") "
            Else
                cadenaSQL = " UPDATE " & pTablaCabPedido & "  SET IDTIPESTADO" & pTablaCabPedido & "=3 " & " WHERE (ID" & pTablaCabPedido & "= " & pidTablaCab & ") "
            End If
            NegFichas.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EstadoPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region ">Rutinas para seguimiento"

    ''' <summary>
    ''' Adds one PrsSeguimiento row linking origin and destination lines with a quantity. The VALUES
    ''' list is positional, so it relies on the table's column order.
    ''' </summary>
    Protected Sub InsertarSeguimiento(ByVal pDestino As String, ByVal pidPrsLinOri As Integer, ByVal pidPrsLineaDest As Integer, ByVal pidAlVentaLin As Integer, ByVal pCantidad As Double)
        Dim id As Integer = NegFichas.CalcularIdMaximo("PrsSeguimiento")
        Try
            ' Single quotes in pDestino are doubled so the text stays one SQL string literal.
            cadenaSQL = " INSERT INTO PRSSEGUIMIENTO" & "   VALUES (" & id & ", " & pidPrsLinOri & "," & pidPrsLineaDest & ",  " & pidAlVentaLin & ", '" & Replace(pDestino, "'", "''") & "',  " & NegFichas.FormatoSql(pCantidad) & "  )"
            NegFichas.EjecutarSQL(cadenaSQL)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarSeguimiento", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region


#Region ">Rutinas para trabajar con el stock"

    ''' <summary>
    ''' Returns True when the origin line's material has GestionStock set. An idMaterial of -1 or 0,
    ''' a missing line or a missing material give False. When a real material is found it is stored
    ''' in idMat for StockAnterior and RegistroHisMovMatLinea.
    ''' </summary>
    Private Function comprobarMaterial(ByVal TablaOri As String, ByVal idLinOri As Integer)
        Try
            'Creamos un datatable y le pasamos la sql para reconocer el stock

            Dim dtMat As New DataTable
            dtMat = NegFichas.EjecutarSelect("SELECT idMaterial FROM " & TablaOri & " WHERE id" & TablaOri & "=" & idLinOri)


            If dtMat.Rows.Count > 0 Then

                ' The values -1 and 0 are treated as no material, and idMat is left untouched in
                ' that case.
                If dtMat.Rows(0)("idMaterial").ToString = "-1" Or dtMat.Rows(0)("idMaterial").ToString = "0" Then
                    Return False
                Else
                    idMat = CInt(dtMat.Rows(0)("idMaterial"))
                    Dim dtStock As New DataTable
                    dtStock = NegFichas.EjecutarSelect("SELECT * FROM Material WHERE idMaterial=" & idMat)

                    If dtStock.Rows.Count > 0 Then

                        If dtStock.Rows(0)("GestionStock") = True Then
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
    ''' Finds the first selected row with material idMat and picks its warehouse: the row's own,
    ''' else the MatAlmacen entry flagged Predeterminado, else the first one listed. It stores the
    ''' warehouse in idAlm and the row's CantidadValida in CantVal, then returns that warehouse's
    ''' Stock. It returns 0 when no row matches or no MatAlmacen entry exists.
    ''' </summary>
    Private Function StockAnterior() As Double
        Dim dtMatAlm As New DataTable

        Try

            For cont As Integer = 0 To Me.dtFilasSeleccionadas.Rows.Count - 1
                ' Only the first selected row with this material is used, so two lines of the same
                ' material both take that row's warehouse and quantity.
                If Me.dtFilasSeleccionadas.Rows(cont)("idMaterial") = idMat Then
                    If Me.dtFilasSeleccionadas.Rows(cont)("idAlmacen").ToString <> "" Then
                        idAlm = CInt(Me.dtFilasSeleccionadas.Rows(cont)("idAlmacen"))
                    Else
                        Dim dtAlmacenes As New DataTable
                        dtAlmacenes = NegFichas.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat)
                        If dtAlmacenes.Rows.Count > 0 Then
                            Dim tieneidalm As Integer = 0

                            For contMat As Integer = 0 To dtAlmacenes.Rows.Count - 1
                                If CBool(dtAlmacenes.Rows(contMat)("Predeterminado")) Then
                                    idAlm = CInt(dtAlmacenes.Rows(contMat)("idAlmacen"))
                                    tieneidalm = 1
                                    Exit For
                                End If

                            Next

                            ' When no entry is flagged Predeterminado, the first listed warehouse
                            ' is used.
                            If tieneidalm = 0 Then
                                idAlm = CInt(dtAlmacenes.Rows(0)("idAlmacen"))
                            End If

                        Else
                            ' Returns 0 without setting idAlm or CantVal, so both keep their
                            ' values from an earlier line.
                            Return 0
                        End If


                    End If
                    ' CantVal is the quantity copied now; RegistroHisMovMatLinea later gives it a
                    ' sign.
                    CantVal = CDbl(Me.dtFilasSeleccionadas.Rows(cont)("CantidadValida"))
                    dtMatAlm = NegFichas.EjecutarSelect("SELECT * FROM MatAlmacen WHERE idMaterial=" & idMat & " AND idAlmacen=" & idAlm)
                    If dtMatAlm.Rows.Count > 0 Then
                        Return CDbl(dtMatAlm.Rows(0)("Stock"))

                    Else
                        Return 0
                    End If


                End If

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "StockAnterior", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return 0
        End Try


    End Function

    ''' <summary>
    ''' Writes one HisMovMatLinea row with the previous stock, the new stock and the signed
    ''' quantity, for the material and warehouse held in idMat and idAlm.
    ''' </summary>
    Private Sub RegistroHisMovMatLinea(ByVal pStockAnterior As Double, ByVal pOrigen As String)
        Dim id As Integer
        Dim StockActual As Double

        Try

            Dim contadorHisMov As Integer = NegFichas.CalcularIdMaximo("HisMovMatLinea")
            'Pedimos el id maximo en la Tabla HisMovMat y le restamos uno (ya que se ha insertado el movimiento de material en HisMovMat)
            id = NegFichas.CalcularIdMaximo("HisMovMat") - 1
            ' Purchases add the quantity and any other origin subtracts it. Example: previous
            ' stock 20 and CantVal 5 give 25 for a purchase, or 15 for a sale with CantVal
            ' becoming −5.
            If pOrigen = "PEDCOMPRALINEA" Then
                StockActual = CDbl(pStockAnterior) + CDbl(CantVal)
            Else
                StockActual = CDbl(pStockAnterior) - CDbl(CantVal)
                ' Negates the shared field so the sale is stored as a negative quantity.
                ' StockAnterior sets the field again for the next line.
                CantVal = CantVal * -1
            End If


            ' Positional VALUES: new id, HisMovMat id, material, warehouse, previous stock, new
            ' stock, quantity and an empty string. The statement depends on the table's column
            ' order.
            NegFichas.EjecutarSQL("INSERT INTO HisMovMatLinea VALUES(" & contadorHisMov & ", " & id & ", " & idMat & ", " & idAlm & ", " & _
                                  NegFichas.FormatoSql(pStockAnterior) & ", " & NegFichas.FormatoSql(Format(StockActual, "#,##0.00")) & ", " & NegFichas.FormatoSql(CantVal) & ", ''" & ")")


        Catch ex As Exception
            MessageBox.Show(ex.Message, "RegistroHisMovMat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


#End Region

End Class

' Turns each selected budget row (Presupuesto) into one or two sales orders (PedVenta), each with
' copied lines, an annex row and a PreSeguimiento link back to the budget. For each row, the DGPMA
' parameter picks the path. When it is off, one order is created and every budget line is copied.
' When it is on, the budget's lines are first sorted into in-store and not-in-store lists, and
' those lists decide whether one or two orders are made; the not-in-store order is numbered with
' the counter described 'PEDIDO EN NO ALMACEN' and its totals are recomputed from its lines. A
' header method sets InsertarCabeceraOk, and the line methods that follow read it, so a header
' must be created before its lines; errors are shown in message boxes, not raised.
Imports NEGGeneral
Public Class PresupuestoPedido
    Inherits PrilaLin

#Region "Propiedades"
    ''' <summary>
    ''' Comma-separated ids of every selected budget, for example "12,15". recorrerPresupuestos
    ''' rebuilds it on each run and trims the trailing comma at the end.
    ''' </summary>
    Public cadenaidCabeceras As String
    ''' <summary>
    ''' Comma-separated budget ids, one entry per order header whose insert ran. A budget split into
    ''' two orders appears twice, for example "12,12,15".
    ''' </summary>
    Public cadenaidCabecerasInsertadas As String
    Dim negFichaFinanciero As New NEGFichas.Financiero
    Dim idCliente As Integer
    ''' <summary>
    ''' Date text from the constructor, written as-is into the Fecha column of every new order, with
    ''' single quotes doubled.
    ''' </summary>
    Dim fecha As String
    ''' <summary>
    ''' Set by comprobarParametros for each selected row. If the parameter row is missing, the value
    ''' from the previous row (False at first) stays in force.
    ''' </summary>
    Dim DGPMA As Boolean
    ''' <summary>
    ''' Two text columns, idPresupuesto and idPreLinea, filled by comprobarLineasPresupestoDGPMA.
    ''' Nothing in this class removes rows, so it holds lines from every budget classified so far;
    ''' CrearLineasPedidoEnAlmacen therefore filters by budget id.
    ''' </summary>
    Dim dtLineasEnAlmacen As New DataTable
    ''' <summary>
    ''' Same shape and lifetime as dtLineasEnAlmacen, but it holds lines whose material is flagged
    ''' as not in store; CrearLineasPedidoNoEnAlmacen reads it the same way.
    ''' </summary>
    Dim dtLineasNoEnAlmacen As New DataTable


#End Region

#Region "Constructores"

    'Función: CONSTRUCTOR DE GENERAR PEDIDOS, donde se establecen las tablas y las filas
    'seleccionadas con las que se va a trabajar en el proceso de insertar 
    Public Sub New(ByVal ptablaPrincipalOri As String, _
    ByVal ptablaLinOri As String, _
   ByVal ptablaPrincipalDest As String, _
   ByVal ptablaLinDest As String, _
   ByVal pdtFilaseleccionadas As DataTable, _
   ByVal pidCfgCampoDest As Integer, _
   ByVal pfecha As String, _
   ByVal pidUsuario As Integer, _
   ByVal ptablaAnexoOri As String, _
   ByVal ptablaAnexoDest As String)

        ' Only stores arguments into inherited fields; nothing touches the database until
        ' EjecutarProceso runs.
        Try
            tablaPrincipalOri = ptablaPrincipalOri
            tablaLinOri = ptablaLinOri
            tablaPrincipalDest = ptablaPrincipalDest
            tablaLinDest = ptablaLinDest
            ' Each row must have the column "id" & ptablaPrincipalOri (for example idPresupuesto)
            ' and the column idCliente, both read by recorrerPresupuestos.
            dtFilasSeleccionadas = pdtFilaseleccionadas
            idCfgCampoDest = pidCfgCampoDest
            fecha = pfecha
            ' crearAnexoPedido looks up this user's idPersonal through CfgUsuario.
            idUsuario = pidUsuario
            ' crearAnexoPedido receives these names; only the destination annex table and the
            ' destination main table shape its INSERT.
            tablaAnexoOri = ptablaAnexoOri
            tablaAnexoDest = ptablaAnexoDest

        Catch ex As Exception
            ' A failure here is only shown; the object is still returned with whatever fields were
            ' assigned before the error.
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "Procedimientos"

    'Función: llama a el proceso de recorrer presupuestos, que es el de variar las filas
    'seleccionadas
    Public Sub EjecutarProceso()
        ' Public entry point; call it once after the constructor.
        recorrerPresupuestos()
    End Sub

    'Función: recorre las filas seleccionadas para generar los pedidos
    Private Sub recorrerPresupuestos()
        Dim dtLineasPresupuesto As New DataTable
        ' Cleared so that a new run builds its own id list.
        cadenaidCabeceras = ""
        Dim fila As Integer
        Dim resultadoLineas As String
        Dim idPedidoNuevo As Integer
        Try
            ' Each selected row is handled on its own: classification, header(s), annex and lines.
            For fila = 0 To dtFilasSeleccionadas.Rows.Count - 1
                ' idCabOri is an inherited field holding the budget currently being processed. Its
                ' column name is built from the source table, so "Presupuesto" gives
                ' "idPresupuesto".
                idCabOri = dtFilasSeleccionadas.Rows(fila)("id" & tablaPrincipalOri)
                cadenaidCabeceras = cadenaidCabeceras & dtFilasSeleccionadas.Rows(fila)("id" & tablaPrincipalOri) & ","
                'comprobamos el parametro para la generación de materiales
                comprobarParametros()
                ' The parameter is read again for each row, just before this test, so a change in
                ' cfgParametro takes effect from the next row.
                If DGPMA = True Then
                    'OPCION MATERIALES EN ALMACEN
                    resultadoLineas = comprobarLineasPresupestoDGPMA(idCabOri)
                    ' The four strings are exactly the ones comprobarLineasPresupestoDGPMA can
                    ' return, so every budget reaches one branch.
                    Select Case resultadoLineas
                        Case "2Pedidos"
                            '1.- NORMAL
                            'CREAMOS EL PEDIDO CON LOS MATERIALES DEL ALMACEN Y CREAMOS LAS LINEAS
                            idPedidoNuevo = CrearPedidos(idCabOri, dtFilasSeleccionadas.Rows(fila)("idCliente"))
                            crearAnexoPedido(idCabOri, idPedidoNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                            CrearLineasPedidoEnAlmacen(idPedidoNuevo, idCabOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)

                            '2.- PRESUPUESTEMOS EL MATERIAL DEL ALMACEN PARA CREAR OTRO PEDIDO DIFERENTE PARA PEDIRLO A LOS PROVEEDORES
                            'CREAMOS EL PEDIDO CON LOS MATERIALES NO EN ALMACEN Y CREAMOS LAS LINEAS
                            idPedidoNuevo = CrearPedidosNoEnAlmacen(idCabOri, dtFilasSeleccionadas.Rows(fila)("idCliente"))
                            crearAnexoPedido(idCabOri, idPedidoNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                            CrearLineasPedidoNoEnAlmacen(idPedidoNuevo, idCabOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                        Case "ContadorNormal"
                            '3.- SÓLO MATERIALES CON MARCA EN ALMACEN ( EL WRO DEL CLIENTE )
                            'CREAMOS EL PEDIDO CON LOS MATERIALES DEL ALMACEN Y CREAMOS LAS LINEAS
                            idPedidoNuevo = CrearPedidos(idCabOri, dtFilasSeleccionadas.Rows(fila)("idCliente"))
                            crearAnexoPedido(idCabOri, idPedidoNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                            CrearLineasPedido(idPedidoNuevo, idCabOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                        Case "ContadorPedCompra"
                            '4.- SÓLO SIN MARCA EN ALMACEN ( EL WRO PARA NUESTRO PROVEEDOR )
                            'CREAMOS EL PEDIDO CON LOS MATERIALES NO EN ALMACEN Y CREAMOS LAS LINEAS
                            idPedidoNuevo = CrearPedidosNoEnAlmacen(idCabOri, dtFilasSeleccionadas.Rows(fila)("idCliente"))
                            crearAnexoPedido(idCabOri, idPedidoNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                            CrearLineasPedidoNoEnAlmacen(idPedidoNuevo, idCabOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                        Case "NoLineas"
                            '5.- SIN LINEAS Y CON ENVIO DE MATERIALES DEL PRESUPUESTO CON DESCARGA DE STOCK
                            'CREAMOS EL PEDIDO CON LOS MATERIALES DEL ALMACEN
                            idPedidoNuevo = CrearPedidos(idCabOri, dtFilasSeleccionadas.Rows(fila)("idCliente"))
                            crearAnexoPedido(idCabOri, idPedidoNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                    End Select
                Else
                    'OPCION DE NO UTILZAR PEDIDOS DE COMPRA no puede ser
                    'CREAMOS EL PEDIDO CON LOS MATERIALES DEL ALMACEN Y CREAMOS LAS LINEAS
                    idPedidoNuevo = CrearPedidos(idCabOri, dtFilasSeleccionadas.Rows(fila)("idCliente"))
                    crearAnexoPedido(idCabOri, idPedidoNuevo, tablaPrincipalOri, tablaAnexoOri, tablaPrincipalDest, tablaAnexoDest)
                    CrearLineasPedido(idPedidoNuevo, idCabOri, tablaLinOri, tablaPrincipalDest, tablaLinDest)
                End If
            Next
            ' Removes the trailing comma. With no selected rows the string is empty, so Left gets
            ' -1 and throws; the catch below then shows the error instead of the success message.
            cadenaidCabeceras = Left(cadenaidCabeceras, cadenaidCabeceras.Length - 1)
            ' Checked because the string stays empty when no header insert ran.
            If cadenaidCabecerasInsertadas <> "" Then
                cadenaidCabecerasInsertadas = Left(cadenaidCabecerasInsertadas, cadenaidCabecerasInsertadas.Length - 1)
            End If
            ' Shown once every row has been processed. The helper methods catch and display their
            ' own errors, so this message can follow partial failures.
            MessageBox.Show("Acción Realizada Correctamente", "Generar " & tablaPrincipalDest, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any exception that a helper does not catch ends the loop here, so later selected
            ' rows are not processed.
            MessageBox.Show(ex.Message, "RecorrerLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the idPreLinea values of one budget, read from PreLinea whatever tablaLinOri holds.
    ''' CrearLineasPedido loops over the result. On an error the message is shown and the function
    ''' returns Nothing.
    ''' </summary>
    Private Function devolverLineasPresupesto(ByVal pidPresupuesto As Integer) As DataTable
        Try
            Dim dtLineas As New DataTable
            dtLineas = _
                NegFichas.EjecutarSelect("SELECT idPreLinea FROM PreLinea WHERE IDPRESUPUESTO=" & _
                pidPresupuesto & "", General.tipoAcceso.Escritura)
            Return dtLineas
        Catch ex As Exception
            MessageBox.Show(ex.Message, "devolverLineasPresupesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Function
    'Función: para cada presupuesto crea un nuevo pedido de venta y devuelve su id
    Private Function CrearPedidos(ByVal pidCabOri As Integer, ByVal idCliente As Integer) As Integer
        ' Creates one order header from a budget row and returns its new id, or -1 on error. It
        ' also sets InsertarCabeceraOk, records the budget id and writes the tracking row.
        Dim idPedidoNuevo As Integer
        ' Stays -1 when the client has no default bank, and that -1 is written to idCliBanco.
        Dim idBanco As Integer = -1
        Dim descripBanco As String = ""
        Dim dtBanco As New DataTable
        ' Order number from the inherited Contador for the destination table. It runs before the
        ' Try, so an error here reaches recorrerPresupuestos' handler and stops the loop.
        Dim idContador As String = Contador(tablaPrincipalDest)

        Try
            '1.- COJEMOS EL BANCO CONFIGURADO EN EL CLIENTE
            dtBanco = BancoCliente(idCliente)
            ' BancoCliente only returns default accounts; if several exist, the first row returned
            ' is used.
            If dtBanco.Rows.Count > 0 Then
                idBanco = CInt(dtBanco.Rows(0)("idClibanco"))
                descripBanco = dtBanco.Rows(0)("Banco")
            End If

            '2.- CREAMOS EL PEDIDO
            idPedidoNuevo = NegFichas.CalcularIdMaximo("PedVenta", General.tipoAcceso.Escritura)
            ' INSERT ... SELECT copies the header fields from the budget row on the database side.
            ' Literal values supply the new id, the order number, the date, the current time as
            ' HH:mm:ss, state 0, the counter id and the bank. If no budget matches the id, nothing
            ' is inserted, yet the id is still returned.
            cadenaSQL = ("INSERT INTO PedVenta(" + _
                         "	idPedVenta, " + _
                         " 	NumOficial, " + _
                         " 	Fecha, " + _
                         " 	Hora, " + _
                         " 	idCliente, " + _
                         " 	Nombre, " + _
                         " 	RazonSocial, " + _
                         " 	idTipEstadoPedVenta, " + _
                         " 	idCnPago, " + _
                         " 	idTipFormaPago, " + _
                         " 	SubTotal, " + _
                         " 	DescPor, " + _
                         " 	DescEur, " + _
                         " 	BaseImponible, " + _
                         " 	idTipIva, " + _
                         " 	IvaEuros, " + _
                         " 	RecargEquivPor, " + _
                         " 	RecargEquivEur, " + _
                         " 	RecargFinanPor, " + _
                         " 	RecargFinanEur, " + _
                         " 	Total, " + _
                         " 	idCfgContador, " + _
                         " 	idCliBanco, " + _
                         "    DescProPagoPor, " + _
                         " 	DescProPagoEur, " + _
                         " 	idCliDomicilio, " + _
                         " 	Direccion, " + _
                         " 	Poblacion, " + _
                         " 	Provincia, " + _
                         " 	CP " + _
                         "   ) " + _
                         "   SELECT " + _
                         " " & idPedidoNuevo & ", " + _
                         " " + _
                         " '" & idContador & "', " + _
                         " '" & Replace(fecha, "'", "''") & "', " + _
                         " '" & Format(Now(), "HH:mm:ss") & "', " + _
                         " idCliente, " + _
                         " Nombre, " + _
                         " RazonSocial, " + _
                         " 0, " + _
                         " idCnPago, " + _
                         " idTipFormaPago, " + _
                         " SubTotal, " + _
                         " DescPor, " + _
                         " DescEur, " + _
                         " BaseImponible, " + _
                         " idTipIva, " + _
                         " IvaEuros, " + _
                         " RecargEquivPor, " + _
                         " RecargEquivEur, " + _
                         " RecargFinanPor, " + _
                         " RecargFinanEur, " + _
                         " Total, " + _
                         " " & idCfgContador & " , " + _
                         " " & idBanco & ", " + _
                         " DescProPagoPor, " + _
                         " DescProPagoEur, " + _
                         " idCliDomicilio, " + _
                         " Direccion, " + _
                         " Poblacion, " + _
                         " Provincia, " + _
                         " CP " + _
                         "  FROM " & _
                         " Presupuesto " + _
                         " WHERE idPresupuesto= " & pidCabOri & " " _
                         )
            ' The copied totals stay unless RecalculoCabecerasDGPMA later overwrites them.
            NegFichas.EjecutarSQL(cadenaSQL, General.tipoAcceso.Escritura)

            'registramos las cabeceras insertadas
            RegistroidCabecerasInsertadas(pidCabOri, cadenaidCabecerasInsertadas)

            ' CrearLineasPedido, CrearLineasPedidoEnAlmacen and CrearLineasPedidoNoEnAlmacen
            ' insert nothing unless this is True.
            InsertarCabeceraOk = True
            ' Writes the PreSeguimiento row linking budget and order, so a split budget ends up
            ' with two links.
            seguimiento(pidCabOri, idPedidoNuevo)
            Return idPedidoNuevo
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearCobros", MessageBoxButtons.OK, MessageBoxIcon.Information)
            InsertarCabeceraOk = False
            ' crearAnexoPedido treats -1 as "no header" and does nothing.
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same flow as CrearPedidos, but the order number and idCfgContador come from the counter row
    ''' described 'PEDIDO EN NO ALMACEN'. If that row is missing, the method creates nothing, shows
    ''' a prompt to create it and returns -1.
    ''' </summary>
    Private Function CrearPedidosNoEnAlmacen(ByVal pidCabOri As Integer, ByVal idCliente As Integer) As Integer
        Dim idPedidoNuevo As Integer
        Dim idBanco As Integer = -1
        Dim descripBanco As String = ""
        Dim dtBanco As New DataTable
        Dim dtContador As New DataTable

        Try
            ' 1.-COJEMOS EL CONTADOR PARA LOS PEDIDOS VACIO DE LINEAS EN ALMACEN
            dtContador = NegFichas.EjecutarSelect("SELECT * FROM CfgContador WHERE descripcion='PEDIDO EN NO ALMACEN'", General.tipoAcceso.Escritura)
            ' The counter must exist before any insert; only the first matching row is used.
            If dtContador.Rows.Count > 0 Then
                Dim idContador As Integer = dtContador.Rows(0)("idCfgContador")
                ' Next number for PedVenta taken from that specific counter, instead of the
                ' default one used by CrearPedidos.
                Dim valorSig As String = Contador("PedVenta", idContador)

                '2.- COJEMOS EL BANCO CONFIGURADO EN EL CLIENTE
                dtBanco = BancoCliente(idCliente)
                ' Same default-bank rule as CrearPedidos: first default account, or -1.
                If dtBanco.Rows.Count > 0 Then
                    idBanco = CInt(dtBanco.Rows(0)("idClibanco"))
                    descripBanco = dtBanco.Rows(0)("Banco")
                End If

                '3.- CREAMOS EL PEDIDO
                idPedidoNuevo = NegFichas.CalcularIdMaximo("PedVenta", General.tipoAcceso.Escritura)
                ' Same column mapping as in CrearPedidos; only NumOficial and idCfgContador
                ' differ.
                cadenaSQL = ("INSERT INTO PedVenta(" + _
                            "	idPedVenta, " + _
                            " 	NumOficial, " + _
                            " 	Fecha, " + _
                            " 	Hora, " + _
                            " 	idCliente, " + _
                            " 	Nombre, " + _
                            " 	RazonSocial, " + _
                            " 	idTipEstadoPedVenta, " + _
                            " 	idCnPago, " + _
                            " 	idTipFormaPago, " + _
                            " 	SubTotal, " + _
                            " 	DescPor, " + _
                            " 	DescEur, " + _
                            " 	BaseImponible, " + _
                            " 	idTipIva, " + _
                            " 	IvaEuros, " + _
                            " 	RecargEquivPor, " + _
                            " 	RecargEquivEur, " + _
                            " 	RecargFinanPor, " + _
                            " 	RecargFinanEur, " + _
                            " 	Total, " + _
                            " 	idCfgContador, " + _
                            " 	idCliBanco, " + _
                            "    DescProPagoPor, " + _
                            " 	DescProPagoEur, " + _
                            " 	idCliDomicilio, " + _
                            " 	Direccion, " + _
                            " 	Poblacion, " + _
                            " 	Provincia, " + _
                            " 	CP " + _
                            "   ) " + _
                            "   SELECT " + _
                            " " & idPedidoNuevo & ", " + _
                            " " + _
                            " '" & valorSig & "', " + _
                            " '" & Replace(fecha, "'", "''") & "', " + _
                            " '" & Format(Now(), "HH:mm:ss") & "', " + _
                            " idCliente, " + _
                            " Nombre, " + _
                            " RazonSocial, " + _
                            " 0, " + _
                            " idCnPago, " + _
                            " idTipFormaPago, " + _
                            " SubTotal, " + _
                            " DescPor, " + _
                            " DescEur, " + _
                            " BaseImponible, " + _
                            " idTipIva, " + _
                            " IvaEuros, " + _
                            " RecargEquivPor, " + _
                            " RecargEquivEur, " + _
                            " RecargFinanPor, " + _
                            " RecargFinanEur, " + _
                            " Total, " + _
                            " " & idContador & " , " + _
                            " " & idBanco & ", " + _
                            " DescProPagoPor, " + _
                            " DescProPagoEur, " + _
                            " idCliDomicilio, " + _
                            " Direccion, " + _
                            " Poblacion, " + _
                            " Provincia, " + _
                            " CP " + _
                            "  FROM " & _
                            " Presupuesto " + _
                            " WHERE idPresupuesto= " & pidCabOri & " " _
                            )
                NegFichas.EjecutarSQL(cadenaSQL, General.tipoAcceso.Escritura)

                'registramos las cabeceras insertadas
                RegistroidCabecerasInsertadas(pidCabOri, cadenaidCabecerasInsertadas)

                ' Gates CrearLineasPedidoNoEnAlmacen, which runs right after this in
                ' recorrerPresupuestos.
                InsertarCabeceraOk = True
                seguimiento(pidCabOri, idPedidoNuevo)
                Return idPedidoNuevo
            Else
                MessageBox.Show("No tiene creado un contador para crear el pedido de materiales sin la marca en almacen. Al crearlo llamelo 'PEDIDO EN NO ALMACEN'", "EL CONTADOR NO EXISTE", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Cleared so that the line insertion that follows is skipped.
                InsertarCabeceraOk = False
                Return -1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearCobros", MessageBoxButtons.OK, MessageBoxIcon.Information)
            InsertarCabeceraOk = False
            Return -1
        End Try

    End Function
    'Función: Crear Lineas de pedidos no en almacen del informe a partir de lineas de presupuesto
    Protected Sub CrearLineasPedidoNoEnAlmacen(ByVal idPedidoNuevo As Integer, _
                                 ByVal pidCabecera As Integer, _
                                 ByVal ptablaLinOri As String, _
                                 ByVal ptablaCabDest As String, _
                                 ByVal ptablaLinDest As String)
        ' Kept outside the loop so the error message can name the source line that failed.
        Dim idLineaOri As Integer
        Dim cadenaSQLLinea As String
        Dim dtLinea As DataTable
        Dim fila As Integer
        Dim idLineaNuevo As Integer

        Try
            ' Depends on the header call made just before; without a header, no lines are written
            ' and no totals are recomputed.
            If InsertarCabeceraOk = True Then
                dtLinea = New DataTable
                ' The table holds lines from earlier budgets too, so only rows whose idPresupuesto
                ' matches this budget are copied.
                For fila = 0 To dtLineasNoEnAlmacen.Rows.Count - 1
                    If CInt(dtLineasNoEnAlmacen.Rows(fila)("idPresupuesto")) = pidCabecera Then
                        idLineaOri = CInt(dtLineasNoEnAlmacen.Rows(fila)("idPreLinea"))
                        ' Reads the full budget line again. The code assumes one row; if none
                        ' comes back, Rows(0) throws an error that is not a SqlException, so it
                        ' leaves this method and ends the loop in recorrerPresupuestos.
                        dtLinea = NegFichas.EjecutarSelect("SELECT * FROM PreLinea WHERE idPresupuesto=" & pidCabecera & " AND idPreLinea=" & dtLineasNoEnAlmacen.Rows(fila)("idPreLinea"), General.tipoAcceso.Escritura)

                        'actualizamos los valores de la tabla destino con vistas a a realizar la insercion
                        '1.-calculando el id de las lineas del pedido destino
                        idLineaNuevo = NegFichas.CalcularIdMaximo("PedVentaLinea", General.tipoAcceso.Escritura)

                        '5.- Insertamp la linea
                        cadenaSQLLinea = ("INSERT INTO PedVentaLinea ( " + _
                                                    "	idPedVentaLinea, " + _
                                                     "	idPedVenta, " + _
                                                      "	Orden, " + _
                                                   "	idMaterial, " + _
                                                      "	idCntFacturable, " + _
                                                      "	DesLinea, " + _
                                                      "	Cantidad, " + _
                                                       "    CantidadInterna, " + _
                                                     "	PreUni, " + _
                                                     "	Subtotal, " + _
                                                       "	DescPor, " + _
                                                     "	DescEur, " + _
                                                      "	idTipIva, " + _
                                                      "	IvaEuros, " + _
                                                 "	Total, " + _
                                                   "	Observaciones, " + _
                                                     "	idPreLinea, " + _
                                                    "	idTipEstadoPedVentaLinea, " + _
                                                     "	GeneradoCompra, " + _
                                                      "	NombreTarifa, " + _
                                                     "	SeguimientoPrecio, " + _
                                                     "	CantPteServir, " + _
                                                     "	CantServida " + _
                                                        " ) " + _
                                                        " VALUES " + _
                                                        " ( " & idLineaNuevo & " , " & idPedidoNuevo & ", " & _
                                                               " " & dtLinea.Rows(0)("Orden") & ", " & _
                                                                " " & dtLinea.Rows(0)("idMaterial") & ", " & _
                                                                 " " & dtLinea.Rows(0)("idCntFacturable") & ", " & _
                                                                "'" & Replace(dtLinea.Rows(0)("DesLinea").ToString(), "'", "''") & "', " & _
                                                                 " " & NegFichas.FormatoSql(dtLinea.Rows(0)("Cantidad")) & ", " & _
                                                                    " " & NegFichas.FormatoSql(dtLinea.Rows(0)("CantidadInterna")) & ", " & _
                                                              " " & NegFichas.FormatoSql(dtLinea.Rows(0)("PreUni")) & ", " & _
                                                               " " & NegFichas.FormatoSql(dtLinea.Rows(0)("Subtotal")) & ", " & _
                                                                " " & NegFichas.FormatoSql(dtLinea.Rows(0)("DescPor")) & ", " & _
                                                                " " & NegFichas.FormatoSql(dtLinea.Rows(0)("DescEur")) & ", " & _
                                                               " " & dtLinea.Rows(0)("idTipIva") & ", " & _
                                                               " " & NegFichas.FormatoSql(dtLinea.Rows(0)("IvaEuros")) & ", " & _
                                                               " " & NegFichas.FormatoSql(dtLinea.Rows(0)("Total")) & ", " & _
                                                               "'" & Replace(dtLinea.Rows(0)("Observaciones").ToString(), "'", "''") & "', " & _
                                                             " " & dtLinea.Rows(0)("idPreLinea") & ", " & _
                                                           " 0, " & " 0, " & _
                                                           "'" & Replace(dtLinea.Rows(0)("NombreTarifa").ToString(), "'", "''") & "', " & _
                                                           "'" & Replace(dtLinea.Rows(0)("SeguimientoPrecio").ToString(), "'", "''") & "', " & _
                                                            " " & NegFichas.FormatoSql(dtLinea.Rows(0)("CantPtePedir")) & ", " & _
                                                          " 0) ")

                        ' The INSERT is sent through EjecutarSelect. Numbers go through FormatoSql
                        ' and text has quotes doubled. CantPteServir takes CantPtePedir; state,
                        ' GeneradoCompra and CantServida are set to 0.
                        NegFichas.EjecutarSelect(cadenaSQLLinea, General.tipoAcceso.Escritura)

                        ' Inherited bookkeeping of the source line id, done only after its INSERT
                        ' ran without error.
                        RegistroLineasInsertadas(idLineaOri)

                    End If
                Next
                ' The header copied every total from the budget, but this order holds only part of
                ' its lines, so the totals are recomputed from the lines just inserted.
                RecalculoCabecerasDGPMA(idPedidoNuevo, pidCabecera)
            End If

        Catch ex As SqlClient.SqlException
            ' Only SQL errors are caught here; the message names the source line id being
            ' processed.
            MessageBox.Show("LINEA NUMERO: " & idLineaOri & vbNewLine & ex.Message, "Insertar lineas de financiero no en almacen", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    'Función: Crear Lineas de pedidos en almacen del informe a partir de lineas de presupuesto
    Protected Sub CrearLineasPedidoEnAlmacen(ByVal idPedidoNuevo As Integer, _
                                 ByVal pidCabecera As Integer, _
                                 ByVal ptablaLinOri As String, _
                                 ByVal ptablaCabDest As String, _
                                 ByVal ptablaLinDest As String)
        ' Mirrors CrearLineasPedidoNoEnAlmacen, but reads dtLineasEnAlmacen, so it copies the
        ' lines whose material counts as in store.
        Dim idLineaOri As Integer
        Dim cadenaSQLLinea As String
        Dim dtLinea As DataTable
        Dim fila As Integer
        Dim idLineaNuevo As Integer

        Try
            ' The header from CrearPedidos must have succeeded.
            If InsertarCabeceraOk = True Then
                dtLinea = New DataTable
                ' Filters the accumulated table by budget id, as in the not-in-store version.
                For fila = 0 To dtLineasEnAlmacen.Rows.Count - 1
                    If CInt(dtLineasEnAlmacen.Rows(fila)("idPresupuesto")) = pidCabecera Then
                        idLineaOri = CInt(dtLineasEnAlmacen.Rows(fila)("idPreLinea"))
                        ' Loads the full source line; a missing row behaves as described for the
                        ' not-in-store version.
                        dtLinea = NegFichas.EjecutarSelect("SELECT * FROM PreLinea WHERE idPresupuesto=" & pidCabecera & " AND idPreLinea=" & dtLineasEnAlmacen.Rows(fila)("idPreLinea"), General.tipoAcceso.Escritura)

                        'actualizamos los valores de la tabla destino con vistas a a realizar la insercion
                        '1.-calculando el id de las lineas del pedido destino
                        idLineaNuevo = NegFichas.CalcularIdMaximo("PedVentaLinea", General.tipoAcceso.Escritura)

                        '5.- Insertamp la linea
                        cadenaSQLLinea = ("INSERT INTO PedVentaLinea ( " + _
                                                    "	idPedVentaLinea, " + _
                                                     "	idPedVenta, " + _
                                                      "	Orden, " + _
                                                   "	idMaterial, " + _
                                                      "	idCntFacturable, " + _
                                                      "	DesLinea, " + _
                                                      "	Cantidad, " + _
                                                       "    CantidadInterna, " + _
                                                     "	PreUni, " + _
                                                     "	Subtotal, " + _
                                                       "	DescPor, " + _
                                                     "	DescEur, " + _
                                                      "	idTipIva, " + _
                                                      "	IvaEuros, " + _
                                                 "	Total, " + _
                                                   "	Observaciones, " + _
                                                     "	idPreLinea, " + _
                                                    "	idTipEstadoPedVentaLinea, " + _
                                                     "	GeneradoCompra, " + _
                                                      "	NombreTarifa, " + _
                                                     "	SeguimientoPrecio, " + _
                                                     "	CantPteServir, " + _
                                                     "	CantServida " + _
                                                        " ) " + _
                                                        " VALUES " + _
                                                        " ( " & idLineaNuevo & " , " & idPedidoNuevo & ", " & _
                                                               " " & dtLinea.Rows(0)("Orden") & ", " & _
                                                                " " & dtLinea.Rows(0)("idMaterial") & ", " & _
                                                                 " " & dtLinea.Rows(0)("idCntFacturable") & ", " & _
                                                                "'" & Replace(dtLinea.Rows(0)("DesLinea").ToString(), "'", "''") & "', " & _
                                                                 " " & NegFichas.FormatoSql(dtLinea.Rows(0)("Cantidad")) & ", " & _
                                                                    " " & NegFichas.FormatoSql(dtLinea.Rows(0)("CantidadInterna")) & ", " & _
                                                              " " & NegFichas.FormatoSql(dtLinea.Rows(0)("PreUni")) & ", " & _
                                                               " " & NegFichas.FormatoSql(dtLinea.Rows(0)("Subtotal")) & ", " & _
                                                                " " & NegFichas.FormatoSql(dtLinea.Rows(0)("DescPor")) & ", " & _
                                                                " " & NegFichas.FormatoSql(dtLinea.Rows(0)("DescEur")) & ", " & _
                                                               " " & dtLinea.Rows(0)("idTipIva") & ", " & _
                                                               " " & NegFichas.FormatoSql(dtLinea.Rows(0)("IvaEuros")) & ", " & _
                                                               " " & NegFichas.FormatoSql(dtLinea.Rows(0)("Total")) & ", " & _
                                                               "'" & Replace(dtLinea.Rows(0)("Observaciones").ToString(), "'", "''") & "', " & _
                                                             " " & dtLinea.Rows(0)("idPreLinea") & ", " & _
                                                           " 0, " & " 0," & _
                                                           "'" & Replace(dtLinea.Rows(0)("NombreTarifa").ToString(), "'", "''") & "', " & _
                                                           "'" & Replace(dtLinea.Rows(0)("SeguimientoPrecio").ToString(), "'", "''") & "', " & _
                                                            " " & NegFichas.FormatoSql(dtLinea.Rows(0)("CantPtePedir")) & ", " & _
                                                          " 0) ")

                        ' Same value mapping as the not-in-store version, including CantPtePedir
                        ' copied into CantPteServir.
                        NegFichas.EjecutarSelect(cadenaSQLLinea, General.tipoAcceso.Escritura)

                        RegistroLineasInsertadas(idLineaOri)

                    End If
                Next
                ' Needed in the "2Pedidos" case because this order holds only the in-store part of
                ' the budget.
                RecalculoCabecerasDGPMA(idPedidoNuevo, pidCabecera)
            End If

        Catch ex As SqlClient.SqlException
            ' Reports the source line id; other exception types propagate to the caller.
            MessageBox.Show("LINEA NUMERO: " & idLineaOri & vbNewLine & ex.Message, "Insertar lineas de financiero en almacen", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    'Función: Crear Lineas de pedidos a partir de lineas de presupuesto
    Protected Sub CrearLineasPedido(ByVal idPedidoNuevo As Integer, _
                                 ByVal pidCabecera As Integer, _
                                 ByVal ptablaLinOri As String, _
                                 ByVal ptablaCabDest As String, _
                                 ByVal ptablaLinDest As String)
        ' Copies every line of the budget; it is used when no split is needed.
        Dim idLineaOri As Integer
        Dim cadenaSQLLinea As String
        Dim fila As DataRow

        Try
            ' Skipped when the header insert just before failed.
            If InsertarCabeceraOk = True Then

                ' Iterates over the ids returned by devolverLineasPresupesto for this budget.
                For Each fila In devolverLineasPresupesto(pidCabecera).Rows
                    idLineaOri = fila("idPreLinea")
                    ' New line key requested from the table named by ptablaLinDest, once per line.
                    idLineaNuevo = NegFichas.CalcularIdMaximo(ptablaLinDest, General.tipoAcceso.Escritura)
                    '5.- Insertamp la linea
                    cadenaSQLLinea = ("INSERT INTO PedVentaLinea ( " + _
                                                "	idPedVentaLinea, " + _
                                                 "	idPedVenta, " + _
                                                  "	Orden, " + _
                                               "	idMaterial, " + _
                                                  "	idCntFacturable, " + _
                                                  "	DesLinea, " + _
                                                  "	Cantidad, " + _
                                                   "    CantidadInterna, " + _
                                                 "	PreUni, " + _
                                                 "	Subtotal, " + _
                                                   "	DescPor, " + _
                                                 "	DescEur, " + _
                                                  "	idTipIva, " + _
                                                  "	IvaEuros, " + _
                                             "	Total, " + _
                                               "	Observaciones, " + _
                                                 "	idPreLinea, " + _
                                                "	idTipEstadoPedVentaLinea, " + _
                                                 "	GeneradoCompra, " + _
                                                  "	NombreTarifa, " + _
                                                 "	SeguimientoPrecio, " + _
                                                 "	CantPteServir, " + _
                                                 "	CantServida " + _
                                                    " ) " + _
                                                    " SELECT  " + _
                                                        " " & idLineaNuevo & " , " & idPedidoNuevo & ", " + _
                                                          " 	Orden, " + _
                                          "	idMaterial, " + _
                                             "	idCntFacturable, " + _
                                             "	DesLinea, " + _
                                             "	Cantidad, " + _
                                              "    CantidadInterna, " + _
                                            "	PreUni, " + _
                                            "	Subtotal, " + _
                                              "	DescPor, " + _
                                            "	DescEur, " + _
                                             "	idTipIva, " + _
                                             "	IvaEuros, " + _
                                        "	Total, " + _
                                          "	Observaciones, " + _
                                            "    idPreLinea, " + _
                                          "	0, " + _
                                           "	0, " + _
                                           "	NombreTarifa, " + _
                                            "	SeguimientoPrecio, " + _
                                            "	CantPtePedir, " + _
                                            "	0 " + _
                                     "  FROM " + _
                                    "	PreLinea " + _
                                   " WHERE id" & ptablaLinOri & "=" & idLineaOri & "")
                    ' INSERT ... SELECT copies the line on the database side. The WHERE column is
                    ' built from ptablaLinOri, so "PreLinea" gives idPreLinea. No recalculation
                    ' follows, because all lines are copied and the budget's totals stay valid.
                    NegFichas.EjecutarSelect(cadenaSQLLinea, General.tipoAcceso.Escritura)

                    ' Records the source line as copied, after the insert.
                    RegistroLineasInsertadas(idLineaOri)

                Next

            End If

        Catch ex As SqlClient.SqlException
            ' Names the source line being copied when the SQL error occurred.
            MessageBox.Show("LINEA NUMERO: " & idLineaOri & vbNewLine & ex.Message, "Insertar lineas de financiero", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    'Función: Crea el Anexo del pedido y utiliza como parámetros idDeOrigen, idDeDestino, tablaOrigen, tablaDestino
    Protected Sub crearAnexoPedido(ByVal pidCabecera As Integer, ByVal pidCabNuevo As Integer, _
                    ByVal ptablaPrincipalOri As String, ByVal ptablaAnexoOri As String, _
                    ByVal ptablaPrincipalDest As String, ByVal ptablaAnexoDest As String)
        ' Writes one annex row for a new order, linking it to the person behind the current user.
        Dim idAnexoNuevo As Integer
        Dim cadenaAnexo As String
        Dim dtPersonal As DataTable
        Dim idPersonal As Integer

        Try
            ' -1 is the failure value from the header methods, so no annex is written for an order
            ' that was not created.
            If pidCabNuevo = -1 Then Exit Sub
            ' Key for the destination annex table, computed before the INSERT.
            idAnexoNuevo = NegFichas.CalcularIdMaximo(ptablaAnexoDest, General.tipoAcceso.Escritura)
            dtPersonal = New DataTable
            ' Reads through the configuration connection, unlike the other queries in this class,
            ' which use the writing connection.
            dtPersonal = NegFichas.EjecutarSelect(" SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario, General.tipoAcceso.Configuracion)
            If dtPersonal.Rows.Count > 0 Then
                idPersonal = dtPersonal.Rows(0)("idPersonal")
            Else
                ' A user without a linked person is stored as 0.
                idPersonal = 0
            End If
            ' Column names come from the table names. For example, destination tables
            ' "PedVentaAnexo" and "PedVenta" give the columns idPedVentaAnexo and idPedVenta; only
            ' the id and idPersonal are set.
            cadenaAnexo = "INSERT INTO " & ptablaAnexoDest & " " _
                                        & " (  " & "id" & ptablaAnexoDest & ", " _
                                                & "id" & ptablaPrincipalDest & ", " _
                                                & " idPersonal" _
                                        & " ) VALUES ( " & idAnexoNuevo & ", " _
                                                        & pidCabNuevo & ", " _
                                                        & " " & idPersonal & " )"
            NegFichas.EjecutarSQL(cadenaAnexo, General.tipoAcceso.Escritura)

        Catch ex As Exception
            ' Errors are shown and the run continues with the next step.
            MessageBox.Show(ex.Message, "InsertarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
    'Función: Registra los ids de las cabeceras insertadas es un string
    Private Function RegistroidCabecerasInsertadas(ByVal pidCabOri As Integer, ByRef pcadenaidCabeceras As String)
        ' Appends the id and a comma through ByRef, so "12," becomes "12,15,".
        ' recorrerPresupuestos trims the last comma; the function's return value is not used.
        pcadenaidCabeceras = pcadenaidCabeceras & pidCabOri.ToString & ","
    End Function
    'funcion para sacar la cuenta bancaria del cliente
    Private Function BancoCliente(ByVal pidCliente As Integer) As DataTable
        ' Returns the client's default bank accounts with the bank type description as Banco, or
        ' Nothing after showing an SQL error.
        Dim dtBanco As New DataTable
        Try
            ' LEFT OUTER JOIN keeps an account even when it has no matching TipBanco row, in which
            ' case Banco is null.
            cadenaSQL = " SELECT idCliBanco, TipBanco.DesTipBanco as Banco FROM CliBanco LEFT OUTER JOIN  " + _
                " TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco  " + _
                " WHERE Predeterminado = 1 and CliBanco.idCliente=" & pidCliente & ""
            dtBanco = NegFichas.EjecutarSelect(cadenaSQL, General.tipoAcceso.Escritura)
            Return dtBanco
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message, "BancoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Function

    Private Sub comprobarParametros()
        ' Reads the DGPMA parameter into the field of the same name.
        Dim dt As New DataTable
        Try
            dt = NegFichas.EjecutarSelect("SELECT * FROM cfgParametro WHERE RefParametro='DGPMA'", General.tipoAcceso.Escritura)
            ' When no parameter row exists, DGPMA is left unchanged.
            If dt.Rows.Count > 0 Then
                ' Only a Valor of exactly 1 turns the split on. A value CInt cannot convert
                ' throws, the error is shown and DGPMA keeps its earlier value.
                If CInt(dt.Rows(0)("Valor")) = 1 Then
                    DGPMA = True
                Else
                    DGPMA = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarParametros", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Sorts one budget's lines into the shared in-store and not-in-store tables and returns which
    ''' order layout to build: "2Pedidos", "ContadorNormal", "ContadorPedCompra" or "NoLineas".
    ''' </summary>
    Private Function comprobarLineasPresupestoDGPMA(ByVal idPresupuesto As Integer)
        ' The counts are local and start at zero on each call, so they cover only this budget,
        ' even though the tables accumulate rows.
        Dim numLineasAlmacen, numLineasNoAlmacen As Integer
        Dim dtLineas As New DataTable

        Try
            dtLineas = NegFichas.EjecutarSelect("SELECT * FROM PreLinea WHERE idPresupuesto=" & idPresupuesto, General.tipoAcceso.Escritura)
            Dim i As Integer

            ' A budget with no lines goes straight to "NoLineas" and adds nothing to either table.
            If dtLineas.Rows.Count > 0 Then 'tiene lineas el presupuesto

                ' The tables live as long as the object, so their columns are created only the
                ' first time a budget has lines.
                If dtLineasEnAlmacen.Columns.Count < 1 Then
                    dtLineasEnAlmacen.Columns.Add("idPresupuesto")
                    dtLineasEnAlmacen.Columns.Add("idPreLinea")
                End If

                If dtLineasNoEnAlmacen.Columns.Count < 1 Then
                    dtLineasNoEnAlmacen.Columns.Add("idPresupuesto")
                    dtLineasNoEnAlmacen.Columns.Add("idPreLinea")
                End If


                For i = 0 To dtLineas.Rows.Count - 1
                    Dim idMaterial As Integer = dtLineas.Rows(i)("idMaterial")
                    ' Material id 0 or -1 means no real material, and such a line is treated as in
                    ' store.
                    If idMaterial = 0 Or idMaterial = -1 Then  'Si el id material es 0 o -1 es una linea en almacen asi la creamos
                        numLineasAlmacen = numLineasAlmacen + 1
                        dtLineasEnAlmacen.Rows.Add(New Object() {idPresupuesto, dtLineas.Rows(i)("idPreLinea")})
                    Else
                        'comprobamos si el material tiene marca en almacen
                        Dim dtMatAnexo As New DataTable
                        ' Only the first MatAnexo row for the material is considered.
                        dtMatAnexo = NegFichas.EjecutarSelect("SELECT * FROM MatAnexo WHERE idMaterial=" & idMaterial, General.tipoAcceso.Escritura)
                        If dtMatAnexo.Rows.Count > 0 Then 'existe anexado del material
                            ' Its EnAlmacen flag decides the order the line goes to.
                            Dim enAlmacen As Boolean = dtMatAnexo.Rows(0)("EnAlmacen")
                            If enAlmacen = True Then 'lo añadimos en almacen
                                numLineasAlmacen = numLineasAlmacen + 1
                                dtLineasEnAlmacen.Rows.Add(New Object() {idPresupuesto, dtLineas.Rows(i)("idPreLinea")})
                            Else 'no esta en almacen
                                numLineasNoAlmacen = numLineasNoAlmacen + 1
                                dtLineasNoEnAlmacen.Rows.Add(New Object() {idPresupuesto, dtLineas.Rows(i)("idPreLinea")})
                            End If
                        Else 'no tiene el anexo en almacen es una linea en almacen asi la creamos
                            ' A material without a MatAnexo row counts as in store, the same as a
                            ' line without material.
                            numLineasAlmacen = numLineasAlmacen + 1
                            dtLineasEnAlmacen.Rows.Add(New Object() {idPresupuesto, dtLineas.Rows(i)("idPreLinea")})
                        End If
                    End If
                Next

                ' Example: 3 in-store and 1 not-in-store line give "2Pedidos"; 3 and 0 give
                ' "ContadorNormal"; 0 and 2 give "ContadorPedCompra".
                If numLineasAlmacen > 0 And numLineasNoAlmacen > 0 Then
                    Return "2Pedidos"
                ElseIf numLineasAlmacen > 0 And numLineasNoAlmacen < 1 Then
                    Return "ContadorNormal"
                ElseIf numLineasAlmacen < 1 And numLineasNoAlmacen > 0 Then
                    Return "ContadorPedCompra"
                ElseIf numLineasAlmacen < 1 And numLineasNoAlmacen < 1 Then
                    Return "NoLineas"
                Else
                    Return "NoLineas"
                End If
            Else
                Return "NoLineas"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarLineasPresupestoDGPMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' A failed classification returns "NoLineas", so the caller still creates a header and
            ' annex, but no lines. Lines added to the tables before the error stay there.
            Return "NoLineas"
        End Try
    End Function
    ''' <summary>
    ''' Rebuilds an order's header amounts from its inserted lines, using the budget's percentages
    ''' and VAT type, and overwrites the values copied from the budget.
    ''' </summary>
    Private Sub RecalculoCabecerasDGPMA(ByVal idPedVenta As Integer, ByVal idPresupuesto As Integer)
        Dim descPor, descProPagoPor, recargEquivPor, recargFinanPor As Double
        Dim baseImponible, descEur, descProPagoEur As Double
        Dim subtotal, ivaEuros, recargEquivEur, recargFinanEur, total As Double
        Dim idTipoIva As Integer

        Dim dtPresupuesto As New DataTable
        Try
            ' A missing budget leaves every percentage and the VAT type at 0, so the new total
            ' equals the line sum.
            dtPresupuesto = NegFichas.EjecutarSelect("SELECT * FROM Presupuesto WHERE idPresupuesto=" & idPresupuesto, General.tipoAcceso.Escritura)
            If dtPresupuesto.Rows.Count > 0 Then
                descPor = dtPresupuesto.Rows(0)("DescPor")
                descProPagoPor = dtPresupuesto.Rows(0)("DescProPagoPor")
                recargEquivPor = dtPresupuesto.Rows(0)("RecargEquivPor")
                recargFinanPor = dtPresupuesto.Rows(0)("RecargFinanPor")
                idTipoIva = dtPresupuesto.Rows(0)("idTipIva")
            Else
                descPor = 0
                descProPagoPor = 0
                recargEquivPor = 0
                recargFinanPor = 0
                idTipoIva = 0
            End If

            Dim negFinancieroLocal As New NEGFichas.Financiero
            'calculamos los nuevos totales
            Dim dtMat As New DataTable
            Dim dtLineasPedido As New DataTable
            dtLineasPedido = NegFichas.EjecutarSelect("SELECT * FROM PedVentaLinea WHERE idPedVenta=" & idPedVenta, General.tipoAcceso.Escritura)
            ' Subtotal is the sum of the Total column of this order's lines only, which is why
            ' each split order gets its own figures.
            If dtLineasPedido.Rows.Count > 0 Then   'hay lineas de pedido
                For i As Integer = 0 To dtLineasPedido.Rows.Count - 1
                    subtotal = subtotal + dtLineasPedido.Rows(i)("Total")
                Next
            Else
                subtotal = 0
            End If

            ' Worked example: subtotal 1000 with DescPor 10 gives descEur 100; with DescProPagoPor
            ' 2 the prompt-payment discount is 2% of 900, which is 18, so the base is 882.
            descEur = subtotal * descPor / 100 'calculamos descPor
            descProPagoEur = (subtotal - descEur) * (descProPagoPor / 100)
            baseImponible = subtotal - descEur - descProPagoEur
            ' Both surcharges use the base after discounts. With RecargEquivPor 5.2 the base of
            ' 882 gives 45.864; with RecargFinanPor 0 it gives 0.
            recargEquivEur = baseImponible * recargEquivPor / 100
            recargFinanEur = baseImponible * recargFinanPor / 100

            Dim dtTipIva As New DataTable
            dtTipIva = NegFichas.EjecutarSelect("SELECT * FROM TIPIVA WHERE idTipIva=" & idTipoIva, General.tipoAcceso.Escritura)
            If dtTipIva.Rows.Count > 0 Then
                ' ValorReal is used as a percentage: 21 on a base of 882 gives 185.22. An unknown
                ' VAT type gives 0.
                ivaEuros = (baseImponible * dtTipIva.Rows(0)("ValorReal")) / 100
            Else
                ivaEuros = 0
            End If

            ' Continuing the example: 882 + 185.22 + 45.864 + 0 = 1113.084.
            total = baseImponible + ivaEuros + recargEquivEur + recargFinanEur

            ' Amounts are formatted to two decimals with group separators in the current culture
            ' before FormatoSql, while percentages are passed unrounded. The budget's idTipIva is
            ' written back too.
            NegFichas.EjecutarSQL("UPDATE PedVenta SET SubTotal=" & NegFichas.FormatoSql(subtotal.ToString("#,##0.00")) & "," & _
                                                    " DescPor=" & NegFichas.FormatoSql(descPor) & "," & _
                                                    " DescEur=" & NegFichas.FormatoSql(descEur.ToString("#,##0.00")) & "," & _
                                                    " DescProPagoPor=" & NegFichas.FormatoSql(descProPagoPor) & "," & _
                                                    " DescProPagoEur=" & NegFichas.FormatoSql(descProPagoEur.ToString("#,##0.00")) & "," & _
                                                    " BaseImponible=" & NegFichas.FormatoSql(baseImponible.ToString("#,##0.00")) & "," & _
                                                    " idTipIva=" & idTipoIva & "," & _
                                                    " IvaEuros=" & NegFichas.FormatoSql(ivaEuros.ToString("#,##0.00")) & "," & _
                                                    " RecargEquivPor=" & NegFichas.FormatoSql(recargEquivPor) & "," & _
                                                    " RecargEquivEur=" & NegFichas.FormatoSql(recargEquivEur.ToString("#,##0.00")) & "," & _
                                                    " RecargFinanPor=" & NegFichas.FormatoSql(recargFinanPor) & "," & _
                                                    " RecargFinanEur=" & NegFichas.FormatoSql(recargFinanEur.ToString("#,##0.00")) & "," & _
                                                    " Total=" & NegFichas.FormatoSql(total.ToString("#,##0.00")) & _
                                                    " WHERE idPedVenta=" & idPedVenta, General.tipoAcceso.Escritura)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecalculoCabecerasDGPMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Records which order came from which budget, one row per created order.
    ''' </summary>
    Private Sub seguimiento(ByVal idPresupuesto As Integer, ByVal idPedVenta As Integer)
        Try
            ' New key for PreSeguimiento, computed right before the insert.
            Dim id As Integer = NegFichas.CalcularIdMaximo("PreSeguimiento", General.tipoAcceso.Escritura)
            NegFichas.EjecutarSQL("INSERT INTO PreSeguimiento (idPreSeguimiento, idPresupuesto, idPedVenta) VALUES( " & id & ", " & idPresupuesto & ", " & idPedVenta & " )", General.tipoAcceso.Escritura)
        Catch ex As Exception
            ' A failure is only shown; the order itself stays in place.
            MessageBox.Show(ex.Message, "Seguimiento", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region


End Class

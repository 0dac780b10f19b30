' Builds a new Presupuesto row from the one shown in the form. It is either a copy with a new
' official number or a new version under the same number, and it can be for another client.
' ReplicarPresupuesto reserves the new id and fills its header from the source row, then sets the
' payment and address data for the client. It then calls copiarAnexo, copiarLineas,
' copiarTransporte and copiarPersonal before it recalculates totals from the copied lines.
' copiarAnexo stamps the annex with the staff member from PersonalActivo. When CopMod is set, the
' source and its lines move to a RECHAZADO state, and the form reloads on the new record.
Imports NEGFichas

Namespace PREPresupuesto
Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

#Region "Declaraciones"
    ''' <summary>
    ''' When True, ReplicarPresupuesto also marks the source budget and each of its PreLinea rows
    ''' with the RECHAZADO state after the copy is built.
    ''' </summary>
    Dim CopMod As Boolean
#End Region
#Region "Procedimientos"
    'Procedimiento para replicar un presupuesto
    Private Sub ReplicarPresupuesto(ByVal pesCopia As Boolean, ByVal pEsElMismoCliente As Boolean, ByVal pidCliente As Integer)
        ' MiTotal is only ever True, so the ElseIf below is the plain True branch of
        ' pEsElMismoCliente.
        Dim MiTotal As Boolean = True
        Dim idPresupuestoNuevo As Integer
        Dim idPresupuestoActual As Integer
        Dim tDt As New DataTable
        Dim tDt1 As New DataTable
        Dim tDtDom As New DataTable
        Dim tDtCnFormaPago As New DataTable
        Dim UltimaFecha As String = "NULL"
        Dim UltimaFechaValidez As String = "NULL"
        Dim DomMod As Boolean = False
        Dim FormaPagoMod As Boolean = False
        Dim idCliDom, idTipFormaPago, idCnPago, idTipIva As Integer
        Dim Direccion, Poblacion, Provincia, Cp, numOficial As String
        Dim Version As Integer
        Dim DescProPagoPor As Integer
        Dim DescProPagoEur As Integer
        Dim MiTesPre, MiIdPreProv As Integer
        Dim idReservado As Integer

        ' Defaults used when the new client has no default address or payment terms: idCliDom -1,
        ' blank address fields and zero ids and discounts.
        idCliDom = -1
        Direccion = ""
        Poblacion = ""
        Provincia = ""
        Cp = ""
        idTipFormaPago = 0
        idCnPago = 0
        DescProPagoPor = 0
        DescProPagoEur = 0
        idTipIva = 0

        Try
            ' An empty text_29 is set to 1 before any database work starts.
            If Me.text_29.Text = "" Then
                Me.text_29.Text = CStr(1)
            End If

            ' The new id is computed first but only claimed by insertarId further down, so a
            ' failed read of the source row leaves nothing to delete.
            idPresupuestoNuevo = NegFicha.CalcularIdMaximo("Presupuesto", Global.NEGGeneral.General.tipoAcceso.Financieros)
            idPresupuestoActual = CInt(Me.idTabla)

            'Obtenemos los datos del Presupuesto Actual
            Dim MiFilaPre As DataRow
            ' Rows(0) throws when the source id is missing. The catch then only shows the message,
            ' because idReservado is still 0.
            MiFilaPre = NegFicha.EjecutarSelect(" SELECT * FROM Presupuesto " & _
                " WHERE " & _
                " ( idPresupuesto =" & idPresupuestoActual.ToString & ")", _
                Global.NEGGeneral.General.tipoAcceso.Financieros).Rows(0)

            'Comprobar que es cambio de cliente para no copiar la fecha
            If MiFilaPre.Item(21).ToString IsNot DBNull.Value Then
                ' Fields are read by position: 21 Fecha, 30 FechaValidez and 29 Version. A null
                ' date gives an empty string here, and it ends up in the SQL as ''.
                UltimaFecha = MiFilaPre.Item(21).ToString
            End If

            'Comprobar que es cambio de cliente para no copiar la fecha validez
            If MiFilaPre.Item(30).ToString IsNot DBNull.Value Then
                UltimaFechaValidez = MiFilaPre.Item(30).ToString
            End If

            'Comprobar que es cambio de cliente para no copiar la Versión
            If MiFilaPre.Item(29).ToString IsNot DBNull.Value Then
                Version = CInt(MiFilaPre.Item(29))
            End If


            If pesCopia = True Then
                ' A copy takes the next official number from the form's counter. A new version
                ' keeps the source's NumOficial (column 1).
                numOficial = NegFicha.Contador(idCfgContador, tabla)
            End If

            If pesCopia = False Then
                numOficial = MiFilaPre.Item(1).ToString
            End If

            ' From here the reserved row exists. idReservado remembers it so the catch can delete
            ' it if a later step throws.
            NegFicha.insertarId(tabla, idPresupuestoNuevo)
            idReservado = idPresupuestoNuevo

            'Actualizamos el numero de version
            If pesCopia = False Then
                Dim tDtPre As New DataTable
                ' Rows sharing the number typed in text_1 come back highest Version first, so the
                ' new version is that value plus one. For example, versions 1, 2 and 3 give 4, and
                ' an empty Version gives 1. With no match, Version keeps the value read from the
                ' source row.
                tDtPre = NegFicha.EjecutarSelect("SELECT * FROM Presupuesto WHERE NumOficial='" & Replace(Me.text_1.Text, "'", "''") & "' Order by Version Desc", Global.NEGGeneral.General.tipoAcceso.Financieros)

                If tDtPre.Rows.Count > 0 Then
                    If tDtPre.Rows(0).Item("Version").ToString = "" Then
                        Version = 1
                    Else
                        Version = CInt(tDtPre.Rows(0).Item("Version")) + 1
                    End If
                End If
            End If

            If pesCopia = True Then
                ' A copy under a new number always starts at version 1.
                Version = 1
            End If

            'Replicamos la tabla Presupuesto actual con el nuevo idPresupuesto
            NegFicha.EjecutarSQL("UPDATE Presupuesto SET  " & _
                             " NumOficial = '" & Replace(numOficial, "'", "''") & "', " & _
                             " idCliente = " & pidCliente.ToString & ", " & _
                             " Nombre = '" & Replace(MiFilaPre.Item(3).ToString, "'", "''") & "', " & _
                             " RazonSocial = '" & Replace(MiFilaPre.Item(4).ToString, "'", "''") & "', " & _
                             " idTipEstadoPresupuesto = 0, " & _
                             " Observaciones = '" & Replace(MiFilaPre.Item(8).ToString, "'", "''") & "', " & _
                             " SubTotal = " & NegFicha.FormatoSql(MiFilaPre.Item(9).ToString) & ", " & _
                             " DescPor = " & NegFicha.FormatoSql(MiFilaPre.Item(10).ToString) & ", " & _
                             " DescEur = " & NegFicha.FormatoSql(MiFilaPre.Item(11).ToString) & ", " & _
                             " BaseImponible = " & NegFicha.FormatoSql(MiFilaPre.Item(12).ToString) & ", " & _
                             " idTipIva = " & CInt(MiFilaPre.Item(13)) & ", " & _
                             " IvaEuros = " & NegFicha.FormatoSql(MiFilaPre.Item(14).ToString) & ", " & _
                             " RecargEquivPor = " & NegFicha.FormatoSql(MiFilaPre.Item(15).ToString) & ", " & _
                             " RecargEquivEur = " & NegFicha.FormatoSql(MiFilaPre.Item(16).ToString) & ", " & _
                             " RecargFinanPor = " & NegFicha.FormatoSql(MiFilaPre.Item(17).ToString) & ", " & _
                             " RecargFinanEur = " & NegFicha.FormatoSql(MiFilaPre.Item(18).ToString) & ", " & _
                             " Total = " & NegFicha.FormatoSql(MiFilaPre.Item(19).ToString) & ", " & _
                             " idCfgContador = " & Me.idCfgContador & ", " & _
                             " Fecha = '" & UltimaFecha & "', " & _
                                " idCliDomicilio = " & Val(MiFilaPre.Item(22).ToString) & ", " & _
                                " Direccion = '" & Replace(MiFilaPre.Item(23).ToString, "'", "''") & "', " & _
                                " Poblacion = '" & Replace(MiFilaPre.Item(24).ToString, "'", "''") & "', " & _
                                " Provincia = '" & Replace(MiFilaPre.Item(25).ToString, "'", "''") & "', " & _
                                " CP = '" & Replace(MiFilaPre.Item(26).ToString, "'", "''") & "', " & _
                                " DescProPagoPor =  " & NegFicha.FormatoSql(MiFilaPre.Item(27).ToString) & ", " & _
                                " DescProPagoEur =" & NegFicha.FormatoSql(MiFilaPre.Item(28).ToString) & ", " & _
                                " Version = " & Version.ToString & ", " & _
                                " FechaValidez = '" & UltimaFechaValidez & "' " & _
                             " WHERE (idPresupuesto = " & idPresupuestoNuevo.ToString & ")", Global.NEGGeneral.General.tipoAcceso.Financieros)


            ' For another client, the header takes that client's name, payment terms, default
            ' address and VAT type. The values copied from the source in the first UPDATE are
            ' overwritten.
            If pEsElMismoCliente = False Then
                idCnPago = 0
                tDt = NegFicha.EjecutarSelect(" SELECT NOMBRE,RAZONSOCIAL " & _
                    " FROM CLIENTE " & _
                    " WHERE (IDCLIENTE = " & pidCliente.ToString & ")", _
                    Global.NEGGeneral.General.tipoAcceso.Financieros)

                'Cargamos las condiciones de pago en función del cliente
                tDt1 = negFichaFinanciero.EnlazarFormaCondicionPago(CInt(pidCliente))

                'Consultamos directamente en la BD , el DOMICILIO del CLIENTE-Predeterminado y de TIPO DE FACTURACION
                tDtDom = NegFicha.EjecutarSelect(" SELECT " & _
                    "       CliDomicilio.idCliDomicilio, " & _
                    "       CliDomicilio.Direccion, " & _
                    "       CliDomicilio.Poblacion, " & _
                    "       TipProvincia.DesTipProvincia, " & _
                    "       CliDomicilio.CP" & _
                    " FROM " & _
                    "       CliDomicilio LEFT OUTER JOIN " & _
                    "       TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia " & _
                    " WHERE " & _
                    "       (CliDomicilio.idCliente = " & pidCliente.ToString & ") AND " & _
                    "       (CliDomicilio.Predeterminado = 1) AND " & _
                    "   " & vbTab & "(CliDomicilio.idTipDomicilioCliente= 5 )", _
                Global.NEGGeneral.General.tipoAcceso.Financieros)


                ' With no matching address, the defaults stay: idCliDomicilio -1 and blank address
                ' fields.
                If tDtDom.Rows.Count > 0 Then DomMod = True

                If DomMod = True Then idCliDom = CInt(tDtDom.Rows(0).Item(0))
                If DomMod = True Then Direccion = CStr(tDtDom.Rows(0).Item(1))
                If DomMod = True Then Poblacion = CStr(tDtDom.Rows(0).Item(2))
                If DomMod = True Then Provincia = CStr(tDtDom.Rows(0).Item(3))
                If DomMod = True Then Cp = CStr(tDtDom.Rows(0).Item(4))

                If tDt1.Rows.Count > 0 Then FormaPagoMod = True
                ' EnlazarFormaCondicionPago: 0 idTipFormaPago, 2 DtoProntoPago, 3 RecargoFinanciero,
                ' 4 idTipIva, 5 idCnPago.
                If FormaPagoMod = True Then idCnPago = CInt(tDt1.Rows(0).Item(5))
                ' Both discount fields take the early-payment column (2), converted with CInt,
                ' which rounds, so 2.5 becomes 2. DescProPagoEur is replaced later by the amount
                ' from the recalculated header.
                If FormaPagoMod = True Then DescProPagoPor = CInt(tDt1.Rows(0).Item(2))
                If FormaPagoMod = True Then DescProPagoEur = CInt(tDt1.Rows(0).Item(2))

                If FormaPagoMod = True Then idTipFormaPago = CInt(tDt1.Rows(0).Item(0).ToString)
                If FormaPagoMod = True Then idTipIva = CInt(tDt1.Rows(0).Item(4).ToString)

                ' Without payment terms, the client's ids stay 0 and the copy still goes ahead
                ' after the message.
                If FormaPagoMod = False Then MessageBox.Show("El Cliente que has seleccionado no tiene condición de pago,por la tanto sera no definida", "Comprobar Condicion Pago", MessageBoxButtons.OK, MessageBoxIcon.Information)


                NegFicha.EjecutarSQL("UPDATE Presupuesto SET  " & _
                                " Nombre = '" & Replace(tDt.Rows(0).Item(0).ToString, "'", "''") & "', " & _
                                " RazonSocial = '" & Replace(tDt.Rows(0).Item(1).ToString, "'", "''") & "', " & _
                                " idTipFormaPago = " & CInt(idTipFormaPago) & ", " & _
                                " idCnPago = " & CInt(idCnPago) & ", " & _
                                " idTipIva = " & CInt(idTipIva) & ", " & _
                                " idCliDomicilio = " & CInt(idCliDom) & ", " & _
                                " Direccion = '" & Replace(Direccion, "'", "''") & "', " & _
                                " Poblacion = '" & Replace(Poblacion, "'", "''") & "', " & _
                                " Provincia = '" & Replace(Provincia, "'", "''") & "', " & _
                                " CP = '" & Replace(Cp, "'", "''") & "', " & _
                                " DescProPagoPor =  " & CInt(DescProPagoPor) & ", " & _
                                " DescProPagoEur =" & CInt(DescProPagoEur) & "  WHERE (idPresupuesto = " & idPresupuestoNuevo.ToString & ")", Global.NEGGeneral.General.tipoAcceso.Financieros)
            ElseIf pEsElMismoCliente = MiTotal Then
                ' Same client: payment type, terms, VAT, address and early-payment discounts come
                ' straight from the source row, and a null idCnPago (column 7) becomes 0.
                idCnPago = 0
                If Not MiFilaPre.Item(7) Is DBNull.Value Then
                    idCnPago = CInt(MiFilaPre.Item(7))
                End If

                NegFicha.EjecutarSQL("UPDATE Presupuesto SET  " & _
                                " idTipFormaPago = " & CInt(MiFilaPre.Item(6)) & ", " & _
                                " idCnPago = " & CInt(idCnPago) & ", " & _
                                " idTipIva = " & CInt(MiFilaPre.Item(13)) & ", " & _
                                " idCliDomicilio = " & Val(MiFilaPre.Item(22).ToString) & ", " & _
                                " Direccion = '" & Replace(MiFilaPre.Item(23).ToString, "'", "''") & "', " & _
                                " Poblacion = '" & Replace(MiFilaPre.Item(24).ToString, "'", "''") & "', " & _
                                " Provincia = '" & Replace(MiFilaPre.Item(25).ToString, "'", "''") & "', " & _
                                " CP = '" & Replace(MiFilaPre.Item(26).ToString, "'", "''") & "', " & _
                                " DescProPagoPor =  " & NegFicha.FormatoSql(MiFilaPre.Item(27).ToString) & ", " & _
                                " DescProPagoEur =" & NegFicha.FormatoSql(MiFilaPre.Item(28).ToString) & "  WHERE (idPresupuesto = " & idPresupuestoNuevo.ToString & ")", Global.NEGGeneral.General.tipoAcceso.Financieros)
            End If


            'Copiar el anexo del presupuesto
            copiarAnexo(idPresupuestoNuevo, idPresupuestoActual)
            'Copiar las líneas del presupuesto 
            copiarLineas(idPresupuestoNuevo, idPresupuestoActual)

            'Copiar el transporte utilizado
            copiarTransporte(idPresupuestoNuevo, idPresupuestoActual)

            'Copiar el Personal utilizado
            copiarPersonal(idPresupuestoNuevo, idPresupuestoActual)

            'Desvilición de Fecha respecto cambio Cliente
            NegFicha.EjecutarSQL("UPDATE PRESUPUESTO SET FECHA = NULL WHERE FECHA = '01-01-1900'", Global.NEGGeneral.General.tipoAcceso.Financieros)
            ' These two updates are not limited to the new row. Every Presupuesto with the
            ' placeholder date gets NULL in that column, which covers the empty dates written
            ' above.
            NegFicha.EjecutarSQL("UPDATE PRESUPUESTO SET FECHAVALIDEZ = NULL WHERE FECHAVALIDEZ = '01-01-1900'", Global.NEGGeneral.General.tipoAcceso.Financieros)

            ' The totals are recalculated only for another client, because the VAT type and
            ' payment terms may differ from the source. A copy for the same client keeps the
            ' copied amounts.
            If pEsElMismoCliente = False Then
                Dim tDtCabecera As New DataTable
                Dim tDtReEq As New DataTable
                Dim tDtDesc As New DataTable
                Dim DtValorRe As New DataTable
                Dim Total As Double
                ' The subtotal is summed from the new budget's PreLinea rows, so copiarLineas must
                ' run before this point.
                Total = negFichaFinanciero.CalcularSubTotalFactura("Presupuesto", "PreLinea", idPresupuestoNuevo)

                If idCnPago.ToString <> "" Then tDtDesc = negFichaFinanciero.DescripcionCondicionPago(CInt(idCnPago))
                If idCnPago.ToString = "" Then tDtDesc = negFichaFinanciero.DescripcionCondicionPago(0)

                ' The VAT id is read again from the first payment-terms row, the same value chosen
                ' above.
                If idTipIva.ToString <> "" Then idTipIva = CInt(tDt1.Rows(0).Item(4).ToString)
                If idTipIva.ToString = "" Then idTipIva = 0
                'El campo RE se obtien de la tabla TipoIva
                DtValorRe = NegFicha.EjecutarSelect(" SELECT ValorReal,RE " & _
                                                    " FROM TIPIVA " & _
                                                    " WHERE IDTIPIVA = " & CStr(idTipIva) & "", _
                                                    Global.NEGGeneral.General.tipoAcceso.Financieros)

                ' The inputs are the line subtotal, the source's discount percentage (column 10),
                ' the VAT rate and equivalence surcharge from TIPIVA, and columns 1 and 2 of the
                ' payment-terms description. The result is one row with named amount columns.
                tDtCabecera = negFichaFinanciero.CalcularCabeceraFinanciero(CDbl(Total), _
                                                                            CDbl(MiFilaPre.Item(10).ToString), _
                                                                            CDbl(DtValorRe.Rows(0).Item(0)), _
                                                                            CDbl(DtValorRe.Rows(0).Item(1)), _
                                                                            CDbl(tDtDesc.Rows(0).Item(1).ToString), _
                                                                            CDbl(tDtDesc.Rows(0).Item(2).ToString))


                ' RecargEquivPor is stored from TIPIVA.RE and RecargFinanPor from the
                ' payment-terms description. The other amounts come from the calculated header.
                NegFicha.EjecutarSQL("UPDATE Presupuesto SET " & _
                                                 "    SubTotal = " & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("SUBTOTAL").ToString) & ", " & _
                                                 "    DescProPagoEur = " & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("PROPAGOEUROS").ToString) & ", " & _
                                                 "  DescEur = " & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("DESCEUROS").ToString) & ", " & _
                                                 "    BaseImponible = " & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("BASEIMPONIBLE").ToString) & ", " & _
                                                 "    IvaEuros = " & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("IVAEUROS").ToString) & ", " & _
                                                 "    RecargEquivPor = " & NegFicha.FormatoSql(DtValorRe.Rows(0).Item(1).ToString) & ", " & _
                                                 "  RecargEquivEur = " & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("REEUROS").ToString) & ", " & _
                                                 "    RecargFinanPor = " & NegFicha.FormatoSql(tDtDesc.Rows(0).Item(1).ToString) & ", " & _
                                                 "  RecargFinanEur=" & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("RFEUROS").ToString) & ", " & _
                                                 "    Total= " & NegFicha.FormatoSql(tDtCabecera.Rows(0).Item("TOTALCAB").ToString) & _
                                                 "  WHERE (idPresupuesto = " & idPresupuestoNuevo.ToString & ")", Global.NEGGeneral.General.tipoAcceso.Financieros)

            End If
            ' The copy is complete here, so a failure after this point no longer deletes the new
            ' budget.
            idReservado = 0

            If Me.CopMod Then
                Dim idPresupuesto As Integer = CInt(Me.idTabla)
                Dim tDtEstado As DataTable
                ' The rejected state is looked up by its description. If it is missing, it is
                ' created with the next id and inserted by column position.
                tDtEstado = NegFicha.EjecutarSelect("SELECT idTipEstadoPresupuesto FROM TipEstadoPresupuesto WHERE desTipEstadoPresupuesto='RECHAZADO'", Global.NEGGeneral.General.tipoAcceso.Financieros)
                Dim idTipEstadoPresupuesto As Integer
                If tDtEstado.Rows.Count < 1 Then
                    Dim idMax As Integer = NegFicha.CalcularIdMaximo("TipEstadoPresupuesto", Global.NEGGeneral.General.tipoAcceso.Financieros)
                    NegFicha.EjecutarSQL("INSERT INTO TipEstadoPresupuesto VALUES(" & idMax & ", 'RECHAZADO', 0, 0, 1)", Global.NEGGeneral.General.tipoAcceso.Financieros)
                    idTipEstadoPresupuesto = idMax
                Else
                    idTipEstadoPresupuesto = CInt(tDtEstado.Rows(0).Item("idTipEstadoPresupuesto"))
                End If

                NegFicha.EjecutarSQL("UPDATE Presupuesto SET idTipEstadoPresupuesto=" & idTipEstadoPresupuesto & "WHERE idPresupuesto=" & idPresupuesto, Global.NEGGeneral.General.tipoAcceso.Financieros)
                ' The state and source id are kept so the same update can be run again after the
                ' form reloads.
                MiTesPre = idTipEstadoPresupuesto
                MiIdPreProv = idPresupuesto

                Dim tDtLin As DataTable
                ' Each line of the source budget is updated one statement at a time to the
                ' rejected line state, which is found or created the same way as the header state.
                tDtLin = NegFicha.EjecutarSelect("SELECT * FROM PreLinea WHERE idPresupuesto=" & idPresupuesto, Global.NEGGeneral.General.tipoAcceso.Financieros)
                If tDtLin.Rows.Count > 0 Then
                    Dim tDtLinRechazadas As DataTable
                    tDtLinRechazadas = NegFicha.EjecutarSelect("SELECT idTipEstadoPrsLinea FROM TipEstadoPrsLinea WHERE desTipEstadoPrsLinea='RECHAZADO'", Global.NEGGeneral.General.tipoAcceso.Financieros)
                    Dim idLinRechazada As Integer
                    If tDtLinRechazadas.Rows.Count < 1 Then
                        Dim idMax As Integer = NegFicha.CalcularIdMaximo("TipEstadoPrsLinea", Global.NEGGeneral.General.tipoAcceso.Financieros)
                        NegFicha.EjecutarSQL("INSERT INTO TipEstadoPrsLinea VALUES(" & idMax & ", 'RECHAZADO')", Global.NEGGeneral.General.tipoAcceso.Financieros)
                        idLinRechazada = idMax
                    Else
                        idLinRechazada = CInt(tDtLinRechazadas.Rows(0).Item("idTipEstadoPrsLinea"))
                    End If
                    Dim i As Integer
                    For i = 0 To tDtLin.Rows.Count - 1
                        NegFicha.EjecutarSQL("UPDATE PreLinea SET idTipEstadoPreLinea=" & idLinRechazada & " WHERE idPreLinea=" & tDtLin.Rows(i).Item("idPreLinea"), Global.NEGGeneral.General.tipoAcceso.Financieros)
                    Next
                End If
            End If

            ' The form is reloaded on the new budget.
            Me.cargarRegistro(True, idPresupuestoNuevo)
            Me.cargarRegistro(True, idPresupuestoNuevo)
            ' The saved state is written again to the source budget after the reload. When CopMod
            ' is off, MiTesPre and MiIdPreProv are still 0, so this update targets idPresupuesto
            ' 0.
            NegFicha.EjecutarSQL("UPDATE Presupuesto SET idTipEstadoPresupuesto=" & MiTesPre & "WHERE idPresupuesto=" & MiIdPreProv, Global.NEGGeneral.General.tipoAcceso.Financieros)
        Catch EX As Exception
            ' A failure is shown. A copy that fails before its totals are written is removed, and its
            ' annex, lines, transport and staff rows go with it. Other statements are not undone.
            MessageBox.Show(EX.Message, "ReplicarPresupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The delete uses its own connection with a parameter, not NegFicha. It runs only
            ' while idReservado holds the reserved id.
            If idReservado <> 0 Then
                Dim con As New DATConSQLServer.ConexionSQLSERVER
                con.AgregarParametro("id", idReservado)
                con.EjecutarSQL("DELETE FROM Presupuesto WHERE idPresupuesto = @id")
            End If
        End Try
    End Sub
    'Procedimiento para copiar las Observaciones o Anexos del presupuesto
    Private Sub copiarAnexo(ByVal pidPresupuestoNuevo As Integer, ByVal pidPresupuestoActual As Integer)
        ' Copies the first preAnexo row of the source to the new budget. If the source has no
        ' annex row, nothing is written.
        Dim tDt As New DataTable
        Dim FechEntrada, FechPrevEntrega, FechRealPres, FechEntregCli, FechIniVal As Date
        Dim idPreAnexoNuevo As Integer
        Dim Detalles As String
        Dim idPersonalActual As Integer
        Try
            'Calculamos un nuevo ID para el Anexo
            idPreAnexoNuevo = NegFicha.CalcularIdMaximo("PREANEXO", Global.NEGGeneral.General.tipoAcceso.Financieros)
            tDt = NegFicha.EjecutarSelect(" SELECT * FROM preAnexo " & _
                    " WHERE" & _
                    " idPresupuesto=" & pidPresupuestoActual, _
                     Global.NEGGeneral.General.tipoAcceso.Financieros)
            If tDt.Rows.Count > 0 Then
                ' A null date leaves the Date variable at its default value, and that value is
                ' still written as text in the INSERT.
                If tDt.Rows(0).Item(2) IsNot DBNull.Value Then FechEntrada = CDate(tDt.Rows(0).Item(2).ToString)
                If tDt.Rows(0).Item(3) IsNot DBNull.Value Then FechPrevEntrega = CDate(tDt.Rows(0).Item(3).ToString)
                If tDt.Rows(0).Item(4) IsNot DBNull.Value Then FechRealPres = CDate(tDt.Rows(0).Item(4).ToString)
                If tDt.Rows(0).Item(5) IsNot DBNull.Value Then FechEntregCli = CDate(tDt.Rows(0).Item(5).ToString)
                If tDt.Rows(0).Item(6) IsNot DBNull.Value Then FechIniVal = CDate(tDt.Rows(0).Item(6).ToString)

                ' An empty Detalles is stored as "-" rather than an empty string.
                If tDt.Rows(0).Item(10).ToString <> "" Then Detalles = tDt.Rows(0).Item(10).ToString Else Detalles = "-"

                ' The copied annex records the staff member of the current user, not the one on
                ' the source annex.
                idPersonalActual = PersonalActivo()

                'Replicamos la tabla PreAnexo actual con el nuevo idPreAnexo
                NegFicha.EjecutarSQL("INSERT INTO PreAnexo VALUES( " & _
                                     " " & idPreAnexoNuevo & ", " & _
                                     " " & pidPresupuestoNuevo & ", " & _
                                     "'" & FechEntrada & "', " & _
                                     "'" & FechPrevEntrega & "', " & _
                                      "'" & FechRealPres & "', " & _
                                       "'" & FechEntregCli & "', " & _
                                       "'" & FechIniVal & "', " & _
                                       " " & CInt(tDt.Rows(0).Item(7)) & ", " & _
                                       " " & CInt(tDt.Rows(0).Item(8)) & ", " & _
                                       " " & CInt(tDt.Rows(0).Item(9)) & ", " & _
                                       "'" & Replace(Detalles, "'", "''") & "', " & _
                                       "'" & Replace(tDt.Rows(0).Item(11).ToString, "'", "''") & "', " & _
                                       " " & idPersonalActual & ") ", Global.NEGGeneral.General.tipoAcceso.Financieros)

                'Desvilición de Fecha respecto cambio Cliente
                NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechPrevEntrega = NULL WHERE FechPrevEntrega = '01-01-1900'", Global.NEGGeneral.General.tipoAcceso.Financieros)

                ' As in the header, these updates reach every PreAnexo row holding the placeholder
                ' date, not only the new one.
                NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechRealPres = NULL WHERE FechRealPres = '01-01-1900'", Global.NEGGeneral.General.tipoAcceso.Financieros)

                NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechEntregCli = NULL WHERE FechEntregCli = '01-01-1900'", Global.NEGGeneral.General.tipoAcceso.Financieros)

                NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechIniVal = NULL WHERE FechIniVal = '01-01-1900'", Global.NEGGeneral.General.tipoAcceso.Financieros)

                NegFicha.EjecutarSQL("UPDATE PREANEXO SET FechFinVal = NULL WHERE FechFinVal = '01-01-1900'", Global.NEGGeneral.General.tipoAcceso.Financieros)
            End If
        Catch EX As Exception
            ' A failure here is only shown. ReplicarPresupuesto goes on to copy the lines, so the
            ' new budget can end up without an annex.
            MessageBox.Show(EX.Message, "copiarAnexo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the idPersonal of the user idUsuario, read through the Configuracion access. It
    ''' returns -1 when that field is null or the query throws, and 0 when no user row exists,
    ''' because the function then reaches its end without a Return.
    ''' </summary>
    Private Function PersonalActivo() As Integer
        '-----------------------------------------------------------------------------------
        'Descripcion: Buscamos los datos del usuario activo en la tabla cfgusuario de PRE
        '-----------------------------------------------------------------------------------
        Dim dt As New DataTable

        Try
            ' The user's staff member, from CfgUsuario in the security database.
            dt = NegFicha.EjecutarSelect("SELECT * FROM cfgUsuario WHERE idcfgUsuario=" & idUsuario, Global.NEGGeneral.General.tipoAcceso.Configuracion)

            If dt.Rows.Count > 0 Then
                If Not IsDBNull(dt.Rows(0).Item("idPersonal")) Then
                    Return CInt(dt.Rows(0).Item("idPersonal"))
                Else
                    Return -1
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PersonalActivo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return -1
        End Try
    End Function
#End Region


End Class
End Namespace

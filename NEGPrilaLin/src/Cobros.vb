' Creates collection records (GstCobro rows) for a set of selected sales invoices, based on each
' invoice's payment condition and its periods. The caller passes the selected rows to the
' constructor and then calls EjecutarProceso. For each invoice, the class loads the periods joined
' from CnPago, FaVenta and CnPPeriodo and inserts one collection per period. It adds
' guarantee-retention collections when FaVentaRetencion has a row for the invoice. The ids it
' handles are left in the public comma-separated strings, and FechasVencimientoCobros reuses the
' same period queries to return due dates as text without inserting anything.
Imports NEGGeneral

Imports System.Data.SqlClient

Public Class Cobros
    Inherits GestionFacturas

    ''' <summary>
    ''' Selected invoice rows; each row must have a column named "id" plus tablaPrincipalOri, which
    ''' is read as the invoice id.
    ''' </summary>
    Private dtFilasSeleccionadas As New DataTable
    ''' <summary>
    ''' Only used to build the id column name, so "FaVenta" makes the code read column "idFaVenta";
    ''' the period queries themselves always target FaVenta.
    ''' </summary>
    Private tablaPrincipalOri As String
    Private tablaPrincipalDest As String
    Private idCabOri As Integer
    Private idCfgCampoDest As Integer
    Private idCabeceraNuevo As Integer
    ''' <summary>
    ''' Comma-separated ids of every selected row, including invoices that got no collections;
    ''' rebuilt from empty on each EjecutarProceso.
    ''' </summary>
    Public cadenaidCabeceras As String
    ''' <summary>
    ''' Passed to RegistroidCabecerasInsertadas once per invoice that reaches the end of
    ''' CrearCobros; RecorrerLineas trims its last character afterwards when it is not empty.
    ''' </summary>
    Public cadenaidCabecerasInsertadas As String
    ''' <summary>
    ''' Shared scratch buffer for SQL text; each method overwrites it before running a query, so its
    ''' value never carries meaning between calls.
    ''' </summary>
    Private cadenaSQL As String
    Dim negFichaFinanciero As New NEGFichas.Financiero
    ''' <summary>
    ''' Every select, insert and id lookup in this class goes through this instance.
    ''' </summary>
    Dim fichasGeneral As New NEGFichas.General
    Dim idCfgContador As Integer
    Dim idCliente As Integer

    Dim InsertarCabeceraOk As Boolean = False

    ''' <summary>
    ''' Leaves the selection fields unset; FechasVencimientoCobros and the query helpers do not read
    ''' them, so they can be used after this constructor.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Only stores the arguments; no query runs until EjecutarProceso is called.
    ''' </summary>
    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaPrincipalDest As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer)
        Try
            tablaPrincipalOri = ptablaPrincipalOri
            tablaPrincipalDest = ptablaPrincipalDest
            dtFilasSeleccionadas = pdtFilaseleccionadas
            idCfgCampoDest = pidCfgCampoDest

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Single entry point for generating collections; once it returns, cadenaidCabeceras and
    ''' cadenaidCabecerasInsertadas hold the results.
    ''' </summary>
    Public Sub EjecutarProceso()
        RecorrerLineas()
    End Sub

    ''' <summary>
    ''' Walks the selected rows in order, records each id, and creates collections only for invoices
    ''' whose payment condition has periods.
    ''' </summary>
    Private Sub RecorrerLineas()
        Dim dtPeriodoPago As New DataTable
        cadenaidCabeceras = ""

        Try
            ' The id is appended before the period check, so an invoice without periods still
            ' appears in cadenaidCabeceras.
            For i As Integer = 0 To dtFilasSeleccionadas.Rows.Count - 1

                ' IdsCabeceras para el select in (), utilizado en el proceso que llamó.
                cadenaidCabeceras = cadenaidCabeceras & dtFilasSeleccionadas.Rows(i)("id" & tablaPrincipalOri) & ","

                ' PeriodosCobro shows its own warning when the table comes back empty, so this
                ' loop only has to test the row count.
                dtPeriodoPago = PeriodosCobro(dtFilasSeleccionadas.Rows(i)("id" & tablaPrincipalOri))

                If dtPeriodoPago.Rows.Count > 0 Then
                    CrearCobros(dtPeriodoPago, dtFilasSeleccionadas.Rows(i)("id" & tablaPrincipalOri))
                End If
            Next

            'Eliminando la ultima comma
            cadenaidCabeceras = Left(cadenaidCabeceras, cadenaidCabeceras.Length - 1)
            ' The expression reads as (value = "") <> True, so trimming happens only when the
            ' string is neither empty nor Nothing; for example "12,15," becomes "12,15".
            If cadenaidCabecerasInsertadas = "" <> True Then cadenaidCabecerasInsertadas = Left(cadenaidCabecerasInsertadas, cadenaidCabecerasInsertadas.Length - 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RecorrerLineas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns one row per CnPPeriodo of the invoice's payment condition. SELECT * brings in
    ''' columns from all three tables, including Fecha, Periodo, idTipPeriodo, idTipDiaPago,
    ''' Porcentaje, Total, idCliente and idTipFormaPago, which CrearCobros and
    ''' FechasVencimientoCobros read.
    ''' </summary>
    Private Function PeriodosCobro(ByVal pidCabOri) As DataTable
        Dim dtPeriodosCobro As New DataTable
        Dim dtCliente As New DataTable

        cadenaSQL = " SELECT * " _
                    & " FROM CnPago INNER JOIN " _
                    & " FaVenta ON CnPago.idCnPago = FaVenta.idCnPago INNER JOIN " _
                    & " CnPPeriodo ON CnPago.idCnPago = CnPPeriodo.idCnPago  " _
                    & " WHERE (FaVenta.idFaVenta =" & pidCabOri & ")"
        Try
            dtPeriodosCobro = fichasGeneral.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
            ' No rows means the invoice has no payment condition or day; a second query fetches
            ' NumOficial and RazonSocial only to name the invoice in the warning.
            If dtPeriodosCobro.Rows.Count = 0 Then
                cadenaSQL = " SELECT FaVenta.NumOficial, FaVenta.RazonSocial " _
                            & " FROM FaVenta " _
                            & " WHERE idFaVenta=" & pidCabOri & ""
                dtCliente = fichasGeneral.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)

                ' Reads row 0 directly, so this message assumes the invoice id exists in FaVenta.
                MessageBox.Show(" La factura: " & dtCliente.Rows(0)(0) & ", del cliente " & dtCliente.Rows(0)(1) & vbCrLf _
                                 & " " & "no tiene asignada un día o una condición de pago. El proceso no se pudo completar", "Creación de cobros", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
            ' An empty table is returned after the warning, and the caller skips the invoice.
            Return dtPeriodosCobro
        Catch ex As SqlException
            ' On a SqlException the empty table is returned: no collections for this invoice.
            MessageBox.Show(ex.Message, "PeriodosCobro", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return dtPeriodosCobro
        End Try
    End Function
    ''' <summary>
    ''' Same query as PeriodosCobro but without the warning dialog; FechasVencimientoCobros uses it
    ''' when Destino is "IMPRESION".
    ''' </summary>
    Private Function PeriodosCobroImp(ByVal pidCabOri) As DataTable
        Dim dtPeriodosCobro As New DataTable
        Dim dtCliente As New DataTable

        cadenaSQL = " SELECT * " _
                    & " FROM CnPago INNER JOIN " _
                    & " FaVenta ON CnPago.idCnPago = FaVenta.idCnPago INNER JOIN " _
                    & " CnPPeriodo ON CnPago.idCnPago = CnPPeriodo.idCnPago  " _
                    & " WHERE (FaVenta.idFaVenta =" & pidCabOri & ")"
        Try
            dtPeriodosCobro = fichasGeneral.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
            Return dtPeriodosCobro

        Catch ex As SqlException
            MessageBox.Show(ex.Message, "PeriodosCobro", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return dtPeriodosCobro
        End Try
    End Function

    ''' <summary>
    ''' For each period, this may first add a retention collection for the invoice of the newest
    ''' GstCobro row. It then inserts the period's own collection. On the last period it adds a
    ''' retention collection for this invoice. Every insert copies client and invoice fields from
    ''' FaVenta row pidCabOri.
    ''' </summary>
    Private Sub CrearCobros(ByVal pdtPeriodosCobros As DataTable, ByVal pidCabOri As Integer)
        ' Default values when the client has no default bank. These variables are not reset per
        ' period, so a bank found earlier is reused.
        Dim idClibanco As Integer = -1
        Dim BancoCliente As String = ""
        Dim dtBancos As New DataTable
        Dim FechaVenc As Date
        Dim Recorre As Integer
        Dim idBancoPro As Integer
        Dim idGstcobro As Integer
        Dim ImporteCalc As Double
        Dim dtDatosRetencion As DataTable
        Dim dtDatosRetencionUlt As DataTable
        Dim dtDatosRetencionUltFavRet As DataTable

        Dim ImporteRetencion As Double
        Dim ImporteSinRet As Double
        Dim ImporteTotal As Double
        Dim dtRetUltPer As DataTable

        Try

            For i As Integer = 0 To pdtPeriodosCobros.Rows.Count - 1

                'Si es el primer periodo y su cobro no hay que generar la fila de la retención.
                If i <> 0 Then

                    dtRetUltPer = New DataTable
                    ' Row 0 of this descending list is the GstCobro row with the highest id in the
                    ' whole table, not only those of this invoice.
                    dtRetUltPer = fichasGeneral.EjecutarSelect("SELECT * FROM gstCobro ORDER BY idGstCobro DESC", NEGGeneral.General.tipoAcceso.SqlServer)

                    If dtRetUltPer.Rows.Count > 0 Then
                        'Si es distinto quiere decir que no se genero la retención, ya que si fuese el mismo significa que es el segundo
                        If dtRetUltPer.Rows(0)("idFaVenta") <> pdtPeriodosCobros.Rows(i)("idFaVenta") Then
                            'Se genera el cobro de la retencion
                            dtDatosRetencionUltFavRet = New DataTable
                            ' The retention date, amount and invoice data come from the invoice of
                            ' the checked GstCobro row 0 in the descending list. The first-period
                            ' guard above means this branch never runs for i = 0.
                            dtDatosRetencionUltFavRet = fichasGeneral.EjecutarSelect("SELECT * FROM FaVentaRetencion WHERE idFaVenta=" & dtRetUltPer.Rows(0)("idFaVenta"), NEGGeneral.General.tipoAcceso.SqlServer)

                            If dtDatosRetencionUltFavRet.Rows.Count > 0 Then

                                ' A fresh id is fetched before each of the three possible inserts,
                                ' so each INSERT gets its own key.
                                idGstcobro = fichasGeneral.CalcularIdMaximo("GstCobro", NEGGeneral.General.tipoAcceso.SqlServer)

                                ' Bank values here are the ones left from the previous iteration,
                                ' since this branch runs only for i > 0. Dates are concatenated
                                ' with the default Date-to-string conversion rather than the fixed
                                ' format used below. The decimal comma in RetencionEur is replaced
                                ' with a dot, so "125,5" becomes 125.5.
                                cadenaSQL = "INSERT INTO GSTCOBRO ( " _
                                            & " idGSTCOBRO, " _
                                            & " idFaventa, " _
                                            & " FechaFactura," _
                                            & " FechaVencimiento,  " _
                                            & " idCliente," _
                                            & " Nombre," _
                                            & " RazonSocial, " _
                                            & " idCliBanco, " _
                                            & " BancoCliente," _
                                            & " idBancoPropio," _
                                            & " idTipSituacionCobro, " _
                                            & " Importe, " _
                                            & " idTipFormaPago, " _
                                            & " Observaciones, " _
                                            & " NumFactura, " _
                                            & " ImporteFactura," _
                                            & " Automatico " _
                                            & " ) " _
                                            & "   SELECT  " & idGstcobro & ", " & " " & dtRetUltPer.Rows(0)("idFaventa") & " ," & " '" & dtRetUltPer.Rows(0)("Fecha") _
                                            & "'," & " '" & dtDatosRetencionUltFavRet.Rows(0)("Fecha") & "', " _
                                            & " idCliente, Nombre, RazonSocial," _
                                            & " " & idClibanco & ", " & " '" & Replace(BancoCliente, "'", "''") & "', " _
                                            & " " & idBancoPro & ", " _
                                            & " " & 0 & ", " _
                                            & " " & Replace(dtDatosRetencionUltFavRet.Rows(0)("RetencionEur").ToString(), ",", ".") & ", " _
                                            & " " & dtRetUltPer.Rows(0)("idTipFormaPago") & ", " _
                                            & "'Retención Garantía', " _
                                            & " NumOficial, Total, 1 " _
                                            & " FROM FaVenta " _
                                            & " WHERE idFaVenta= " & pidCabOri & " "

                                fichasGeneral.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
                            End If
                        End If
                    End If
                End If


                'Si existe la retención para la última factura, generamos el registro
                'Busqueda de datos de la retención
                dtDatosRetencion = New DataTable
                ' Looked up again per period, although all periods of one call share the same
                ' invoice.
                dtDatosRetencion = fichasGeneral.EjecutarSelect("SELECT * FROM FaVentaRetencion WHERE idFaVenta=" & pdtPeriodosCobros.Rows(i)("idFaVenta"), NEGGeneral.General.tipoAcceso.SqlServer)

                If dtDatosRetencion.Rows.Count > 0 Then

                    ImporteRetencion = CDbl(dtDatosRetencion.Rows(0)("RetencionEur"))
                    ImporteTotal = CDbl(pdtPeriodosCobros.Rows(i)("Total"))
                    ' Worked example: Total 1000 and RetencionEur 50 give ImporteSinRet 950.
                    ' CalcularImportePago then receives 950 and the period's Porcentaje, while the
                    ' 50 is collected separately in the retention row.
                    ImporteSinRet = ImporteTotal - ImporteRetencion

                    ImporteCalc = CalcularImportePago(ImporteSinRet, pdtPeriodosCobros.Rows(i)("Porcentaje"))
                Else
                    ' Without a retention, the full invoice Total goes to CalcularImportePago with
                    ' the period's percentage.
                    ImporteCalc = CalcularImportePago(pdtPeriodosCobros.Rows(i)("Total"), pdtPeriodosCobros.Rows(i)("Porcentaje"))
                End If

                'Calcula la fecha de vencimiento del cobro.
                FechaVenc = CalcularFechaVencimiento(pdtPeriodosCobros.Rows(i)("Fecha"), pdtPeriodosCobros.Rows(i)("Periodo"), pdtPeriodosCobros.Rows(i)("idTipPeriodo"), pdtPeriodosCobros.Rows(i)("idTipDiaPago"))

                ' The own bank is looked up again on every period.
                idBancoPro = BancoPropio()
                ' Me. is needed because the local String variable BancoCliente hides the function
                ' of the same name inside this method.
                dtBancos = Me.BancoCliente(pdtPeriodosCobros.Rows(i)("idCliente"))
                ' When no default bank is found, idClibanco and BancoCliente keep their earlier
                ' values, or -1 and "" on the first period.
                If dtBancos.Rows.Count > 0 Then
                    idClibanco = dtBancos.Rows(0)("idClibanco")
                    BancoCliente = dtBancos.Rows(0)("Banco")
                End If

                idGstcobro = fichasGeneral.CalcularIdMaximo("GstCobro", NEGGeneral.General.tipoAcceso.SqlServer)

                ' Dates use the invariant pattern "yyyyMMdd HH:mm:ss", whose meaning does not
                ' depend on the culture. ImporteCalc.ToString follows the current culture, so a
                ' comma decimal separator is turned into a dot, for example "123,45" becomes
                ' 123.45. idTipSituacionCobro is fixed at 0 and Automatico at 1.
                cadenaSQL = "INSERT INTO GSTCOBRO ( " _
                            & " idGSTCOBRO, " _
                            & " idFaventa, " _
                            & " FechaFactura," _
                            & " FechaVencimiento,  " _
                            & " idCliente," _
                            & " Nombre," _
                            & " RazonSocial, " _
                            & " idCliBanco, " _
                            & " BancoCliente," _
                            & " idBancoPropio," _
                            & " idTipSituacionCobro, " _
                            & " Importe, " _
                            & " idTipFormaPago, " _
                            & " NumFactura, " _
                            & " ImporteFactura," _
                            & " Automatico " _
                            & " ) " _
                            & "   SELECT  " & idGstcobro & ", " & " " & pdtPeriodosCobros.Rows(i)("idFaventa") & " ," & " '" & CDate(pdtPeriodosCobros.Rows(i)("Fecha")).ToString("yyyyMMdd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) _
                            & "'," & " '" & FechaVenc.ToString("yyyyMMdd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "', " _
                            & " idCliente, Nombre, RazonSocial," _
                            & " " & idClibanco & ", " & " '" & Replace(BancoCliente, "'", "''") & "', " _
                            & " " & idBancoPro & ", " _
                            & " " & 0 & ", " _
                            & " " & Replace(ImporteCalc.ToString(), ",", ".") & ", " _
                            & " " & pdtPeriodosCobros.Rows(i)("idTipFormaPago") & ", " _
                            & " NumOficial, Total, 1 " _
                            & " FROM FaVenta " _
                            & " WHERE idFaVenta= " & pidCabOri & " "

                fichasGeneral.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)

                ' With three periods this runs only when i = 2. With a single period, i = 0 is
                ' also the last, so that invoice gets one period collection plus one retention
                ' collection.
                If i = pdtPeriodosCobros.Rows.Count - 1 Then
                    'Ultimo Periodo cobrado
                    dtDatosRetencionUlt = New DataTable
                    dtDatosRetencionUlt = fichasGeneral.EjecutarSelect("SELECT * FROM FaVentaRetencion WHERE idFaVenta=" & pdtPeriodosCobros.Rows(i)("idFaventa"), NEGGeneral.General.tipoAcceso.SqlServer)

                    If dtDatosRetencionUlt.Rows.Count > 0 Then

                        idGstcobro = fichasGeneral.CalcularIdMaximo("GstCobro", NEGGeneral.General.tipoAcceso.SqlServer)

                        ' The retention collection is due on FaVentaRetencion.Fecha, carries
                        ' RetencionEur as its amount and is marked with the observation text.
                        cadenaSQL = "INSERT INTO GSTCOBRO ( " _
                                    & " idGSTCOBRO, " _
                                    & " idFaventa, " _
                                    & " FechaFactura," _
                                    & " FechaVencimiento,  " _
                                    & " idCliente," _
                                    & " Nombre," _
                                    & " RazonSocial, " _
                                    & " idCliBanco, " _
                                    & " BancoCliente," _
                                    & " idBancoPropio," _
                                    & " idTipSituacionCobro, " _
                                    & " Importe, " _
                                    & " idTipFormaPago, " _
                                    & " Observaciones, " _
                                    & " NumFactura, " _
                                    & " ImporteFactura," _
                                    & " Automatico " _
                                    & " ) " _
                                    & "   SELECT  " & idGstcobro & ", " & " " & pdtPeriodosCobros.Rows(i)("idFaventa") & " ," & " '" & CDate(pdtPeriodosCobros.Rows(i)("Fecha")).ToString("yyyyMMdd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) _
                                    & "'," & " '" & CDate(dtDatosRetencionUlt.Rows(0)("Fecha")).ToString("yyyyMMdd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "', " _
                                    & " idCliente, Nombre, RazonSocial," _
                                    & " " & idClibanco & ", " & " '" & Replace(BancoCliente, "'", "''") & "', " _
                                    & " " & idBancoPro & ", " _
                                    & " " & 0 & ", " _
                                    & " " & Replace(dtDatosRetencionUlt.Rows(0)("RetencionEur").ToString(), ",", ".") & ", " _
                                    & " " & pdtPeriodosCobros.Rows(i)("idTipFormaPago") & ", " _
                                    & "'Retención Garantía', " _
                                    & " NumOficial, Total, 1 " _
                                    & " FROM FaVenta " _
                                    & " WHERE idFaVenta= " & pidCabOri & " "

                        fichasGeneral.EjecutarSQL(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)
                    End If
                End If
            Next

            ' Runs once per invoice after all periods. If an insert throws, the loop stops, the
            ' catch shows a message and this registration is skipped, while rows already inserted
            ' stay in GstCobro.
            RegistroidCabecerasInsertadas(pdtPeriodosCobros.Rows(0)("idFaventa"), cadenaidCabecerasInsertadas)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearCobros", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the due date of each period joined with " , ". Two dates d1 and d2 build "d1 , d2 ,
    ''' ", and dropping the last two characters leaves "d1 , d2 " with a trailing space. Dates are
    ''' rendered with the current culture's default format.
    ''' </summary>
    Public Function FechasVencimientoCobros(ByVal pidFaventa As Integer, Optional ByVal Destino As String = "COBRO") As String
        Dim Retorno As String = ""
        Dim dtPeriodosCobro As DataTable
        Dim FechaVenc As Date
        Dim idDeta As Integer

        Try
            ' Any value other than "IMPRESION" goes through PeriodosCobro, which can show the
            ' missing-condition warning.
            If Destino = "IMPRESION" Then
                dtPeriodosCobro = PeriodosCobroImp(pidFaventa)
            Else
                dtPeriodosCobro = PeriodosCobro(pidFaventa)
            End If

            If dtPeriodosCobro.Rows.Count > 0 Then
                For idDeta = 0 To dtPeriodosCobro.Rows.Count - 1
                    FechaVenc = CalcularFechaVencimiento(dtPeriodosCobro.Rows(idDeta)("Fecha"), dtPeriodosCobro.Rows(idDeta)("Periodo"), dtPeriodosCobro.Rows(idDeta)("idTipPeriodo"), dtPeriodosCobro.Rows(idDeta)("idTipDiaPago"))
                    Retorno = Retorno & FechaVenc & " , "
                Next
                ' Reached only when at least one date was appended, so the string is long enough
                ' to cut.
                Retorno = Left(Retorno, Retorno.Length - 2)
            Else
                Retorno = ""
            End If
            Return Retorno

        Catch ex As Exception
            ' After the message the function ends without a Return, so the caller receives
            ' Nothing.
            MessageBox.Show(ex.Message, "FechasVencimientoCobros", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Returns the client's default bank (Predeterminado = 1) as idCliBanco and Banco. The LEFT
    ''' OUTER JOIN keeps the row even without a matching TipBanco, and CrearCobros reads only row 0.
    ''' </summary>
    Private Function BancoCliente(ByVal pidCliente As Integer) As DataTable
        Dim dtCliente As New DataTable
        Try
            cadenaSQL = " SELECT idCliBanco, TipBanco.DesTipBanco as Banco" _
                        & " FROM CliBanco LEFT OUTER JOIN " _
                        & " TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco " _
                        & " WHERE Predeterminado = 1 and CliBanco.idCliente=" & pidCliente & ""
            dtCliente = fichasGeneral.EjecutarSelect(cadenaSQL, NEGGeneral.General.tipoAcceso.SqlServer)

            Return dtCliente
        Catch ex As SqlException
            MessageBox.Show(ex.Message, "BancoCliente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return dtCliente
        End Try
    End Function

End Class

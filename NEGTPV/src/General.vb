' Records cash-register movements and keeps a daily till row in step with them, working through
' the data-access object ngFicha against SQL Server. AperturaCaja opens today's row in TPVCaja by
' carrying over the totals of the latest row, or zeros if there is none. MovimientoCaja then logs
' each entry or exit in TPVCajaMovimiento together with the till balance read by CantidadCaja.
' Unless told not to, it then calls ActualizarCaja to add the amount to today's running total and
' to its payment-form column. All methods share the cadenaSQL field for the statement they build,
' and the balance lookups and updates find today's row by its yyyyMMdd date.
Imports NEGGeneral.General
Imports System.Windows.Forms

Public Class General
    ''' <summary>
    ''' ingreso and desembolso reuse the values 1 and 2, so they equal Entrada and Salida and fall
    ''' into the same Case branches.
    ''' </summary>
    Public Enum tipMovimiento
        Entrada = 1
        Salida = 2
        ingreso = 1
        desembolso = 2
    End Enum

#Region "Funciones Generales"

    ''' <summary>
    ''' Holds the statement most recently built by any method of this class; each method overwrites
    ''' it before executing.
    ''' </summary>
    Dim cadenaSQL As String
    Dim ngFicha As New NEGFichas.General
    Dim ngGeneral As New NEGGeneral.General

    Sub MovimientoCaja(ByVal pCantidad As Double, ByVal pMotivo As String, ByVal idCfgUsuario As Integer, ByVal ptipMovimiento As tipMovimiento, ByVal ptipFormaPago As Integer, Optional ByVal ptipConceptoCobro As Integer = -1, Optional ByVal ptipConceptoPago As Integer = -1, Optional ByVal pCambio As Boolean = True)
        Try
            Dim strCantidad, strEfectivo, strCredito, strCheque, strVale, strTarjeta, strTipo As String
            Dim intCodMovimiento As Integer
            Dim strHora As String
            Dim dblCredito, dblCheque, dblEfectivo, dblTarjeta, dblVale, dblValeDevolucion As Double
            Dim intConceptoCobro, intConceptoPago As Integer
            ' The id for the new movement row comes from ngFicha.CalcularIdMaximo on the movement
            ' table.
            intCodMovimiento = ngFicha.CalcularIdMaximo("TPVCajaMovimiento", tipoAcceso.SqlServer)
            strHora = Format(DateTime.Now, "HH:mm")
            intConceptoPago = ptipConceptoPago
            intConceptoCobro = ptipConceptoCobro
            dblCredito = 0
            dblCheque = 0
            dblEfectivo = 0
            dblTarjeta = 0
            dblVale = 0
            dblValeDevolucion = 0


            ' Payment form codes 0 to 5 map to the credit, cheque, cash, card, voucher and return
            ' voucher columns. Only the matching column carries the amount and the rest stay 0; an
            ' unlisted code leaves all six at 0. Format yields a string that is converted back to
            ' Double on assignment.
            Select Case ptipFormaPago
                Case 0
                    dblCredito = Format(pCantidad, "##,##0.00")
                Case 1
                    dblCheque = Format(pCantidad, "##,##0.00")
                Case 2
                    dblEfectivo = Format(pCantidad, "##,##0.00")
                Case 3
                    dblTarjeta = Format(pCantidad, "##,##0.00")
                Case 4
                    dblVale = Format(pCantidad, "##,##0.00")
                Case 5
                    dblValeDevolucion = Format(pCantidad, "##,##0.00")
            End Select


            ' An entry keeps only the collection concept and an exit only the payment concept; the
            ' other one is stored as -1.
            Select Case ptipMovimiento
                Case tipMovimiento.Entrada
                    strTipo = "ENTRADA"
                    intConceptoPago = -1
                Case tipMovimiento.Salida
                    strTipo = "SALIDA"
                    intConceptoCobro = -1
            End Select

            ' The balance column is read before ActualizarCaja runs, so it holds the till amount
            ' prior to this movement. Single quotes in the reason are doubled so the text stays
            ' inside its SQL literal.
            cadenaSQL = "INSERT INTO TPVCajaMovimiento VALUES ( " & _
            intCodMovimiento & ", '" & _
            Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & _
            strHora & "', " & _
            ngFicha.FormatoSql(pCantidad) & ", " & _
            idCfgUsuario & ",  'personal' , '" & _
            Replace(pMotivo, "'", "''") & "', " & _
            ngFicha.FormatoSql(CantidadCaja(Date.Today)) & ", '" & _
            strTipo & "',  " & _
            intConceptoCobro & ",  " & _
            intConceptoPago & ",  " & _
            ngFicha.FormatoSql(dblCredito) & ",  " & _
            ngFicha.FormatoSql(dblCheque) & ",  " & _
            ngFicha.FormatoSql(dblEfectivo) & ",  " & _
            ngFicha.FormatoSql(dblTarjeta) & ",  " & _
            ngFicha.FormatoSql(dblVale) & ",  " & _
            ngFicha.FormatoSql(dblValeDevolucion) & "  )"

            ngFicha.EjecutarSQL(cadenaSQL, tipoAcceso.SqlServer)
            ' With pCambio False only the log row is written and the till totals stay unchanged.
            ' pCantidad is passed both as the amount and as the total, so the balance and the
            ' payment column move by the same figure.
            If pCambio = True Then
                Call ActualizarCaja(pCantidad, ptipMovimiento, ptipFormaPago, pCantidad)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MovimientoCaja", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' pFecha is parsed with CDate and reformatted as yyyyMMdd to match the stored date. Exactly
    ''' one row returns its amount; zero or several rows show a warning, and the function ends
    ''' without a Return, so the caller gets 0. Errors are shown and rethrown, so a calling
    ''' MovimientoCaja shows a second message and writes no row.
    ''' </summary>
    Function CantidadCaja(ByVal pFecha As String) As Double
        Dim dtFechCaja As New Data.DataTable
        Try
            'Obtener la cantidad de caja de la fecha
            cadenaSQL = "SELECT Cantidad FROM TPVCaja WHERE Fecha='" & CDate(pFecha).ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
            dtFechCaja = ngFicha.EjecutarSelect(cadenaSQL, tipoAcceso.SqlServer)
            If dtFechCaja.Rows.Count = 1 Then
                Return dtFechCaja.Rows(0).Item(0)
            ElseIf dtFechCaja.Rows.Count = 0 Then
                MessageBox.Show("No existe apertura de caja para la fecha " & pFecha & "", "Cantidad Caja", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf dtFechCaja.Rows.Count > 1 Then
                MessageBox.Show("Existe varias apertursa de caja para la fecha " & pFecha & "", "Cantidad Caja", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CantidadCaja", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try

    End Function
    Sub ActualizarCaja(ByVal pCantidad As Double, ByVal ptipMovimiento As tipMovimiento, ByVal ptipFormaPago As Integer, ByVal pTotal As Double)
        Dim dblCantidadMovimiento As Double
        Dim strHora As String
        dblCantidadMovimiento = pCantidad
        strHora = Format(DateTime.Now, "HH:mm")
        Try
            ' For an exit both figures are negated: a cash exit of 20 runs Cantidad + -20 and
            ' EFECTIVO + -20 on today's row.
            Select Case ptipMovimiento
                Case tipMovimiento.Entrada

                Case tipMovimiento.Salida
                    pTotal = -pTotal
                    dblCantidadMovimiento = -dblCantidadMovimiento
            End Select
            Select Case ptipFormaPago
                Case 0
                    cadenaSQL = " UPDATE TPVCaja  SET Cantidad=(Cantidad + " & ngFicha.FormatoSql(pTotal) & "),CREDITO=CREDITO + " & ngFicha.FormatoSql(dblCantidadMovimiento) & " ,Hora='" & strHora & "' WHERE Fecha='" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case 1
                    cadenaSQL = " UPDATE TPVCaja  SET Cantidad=(Cantidad + " & ngFicha.FormatoSql(pTotal) & "), CHEQUE=CHEQUE + " & ngFicha.FormatoSql(dblCantidadMovimiento) & " ,Hora='" & strHora & "' WHERE Fecha='" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case 2
                    cadenaSQL = " UPDATE TPVCaja  SET Cantidad=(Cantidad + " & ngFicha.FormatoSql(pTotal) & "), EFECTIVO=EFECTIVO + " & ngFicha.FormatoSql(dblCantidadMovimiento) & " ,Hora='" & strHora & "' WHERE Fecha='" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case 3
                    cadenaSQL = " UPDATE TPVCaja  SET Cantidad=(Cantidad + " & ngFicha.FormatoSql(pTotal) & "), TARJETA=TARJETA + " & ngFicha.FormatoSql(dblCantidadMovimiento) & " ,Hora='" & strHora & "' WHERE Fecha='" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case 4
                    cadenaSQL = " UPDATE TPVCaja  SET Cantidad=(Cantidad + " & ngFicha.FormatoSql(pTotal) & "), VALE=VALE + " & ngFicha.FormatoSql(dblCantidadMovimiento) & " ,Hora='" & strHora & "' WHERE Fecha='" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                Case 5
                    cadenaSQL = " UPDATE TPVCaja  SET Cantidad=(Cantidad + " & ngFicha.FormatoSql(pTotal) & "), VALEDEVOLUCION=VALEDEVOLUCION + " & ngFicha.FormatoSql(dblCantidadMovimiento) & " ,Hora='" & strHora & "' WHERE Fecha='" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"
                ' A payment code outside 0 to 5 leaves without touching the till.
                Case Else
                    Exit Sub
            End Select

            ngFicha.EjecutarSQL(cadenaSQL, tipoAcceso.SqlServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarCaja", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Sub AperturaCaja()
        Dim strCantidad As String
        Dim dtTPVCaja As New Data.DataTable
        ' The latest till row is the one with the highest idTPVCaja. This query and the id lookup
        ' run outside the Try, so their errors reach the caller.
        dtTPVCaja = ngFicha.EjecutarSelect(" SELECT TOP 1 Cantidad,Efectivo,idTPVCaja  FROM TPVCaja ORDER BY idTPVCaja DESC", tipoAcceso.SqlServer)
        Dim strHora As String
        Dim intCodCaja, intId As Integer
        intCodCaja = ngFicha.CalcularIdMaximo("TPVCaja", tipoAcceso.SqlServer)
        strHora = Format(DateTime.Now, "HH:mm")
        Try
            If dtTPVCaja.Rows.Count > 0 Then
                intId = dtTPVCaja.Rows(0).Item(2).ToString
                strCantidad = dtTPVCaja.Rows(0).Item(0).ToString
                ' Copies the previous row's balance and its six payment-form totals into a new row
                ' dated today, so the opening starts from the last closing figures.
                cadenaSQL = " INSERT TPVCaja SELECT " & intCodCaja & " AS idTPVCaja, '" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' as Fecha, '" & strHora & "' as Hora, " & _
                " Cantidad,Credito,Cheque,Efectivo,Tarjeta,Vale,ValeDevolucion " & _
                " FROM TPVCAJA " & _
                " WHERE IDTPVCAJA=" & intId & ""
            Else
                MessageBox.Show("No existe una apertura de caja anterior." & vbNewLine & " Se creará una apertura con importe 0", "Apertura Caja", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Without a previous row the opening is all zeros, in the same column order as the
                ' copy above.
                cadenaSQL = "INSERT TPVCaja VALUES (" & intCodCaja & ",'" & Date.Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "','" & strHora & "',0,0,0,0,0,0,0)"

            End If
            ngFicha.EjecutarSQL(cadenaSQL, tipoAcceso.SqlServer)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarCaja", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
#End Region

End Class

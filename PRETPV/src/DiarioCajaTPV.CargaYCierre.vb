Imports NEGGeneral
Imports System.Data.SqlClient
Imports System.Windows.Forms.MessageBox
Imports System.Data
Imports NEGPrilaLin
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class DiarioCajaTPV

    ''' <summary>Sin origen, desde otra pantalla (Ver Caja Tiendas): el diario, sin cierre.</summary>
    Sub New()
        Me.New("DIARIO", 0, "")
    End Sub

    Sub New(ByVal origen As String, ByVal idper As Integer, ByVal perso As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ngficha = New NEGFichas.General
        Me.origenb = origen
        Me.idperb = idper
        Me.persob = perso

    End Sub


    Private Sub DiarioCajaTPV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The seller who opens the journal, as the POS hands it over.
        idPersonal.Text = idperb
        personal.Text = persob
        cargarGrid()
        'Desde el menú Diario de caja no habrá mas acciones

        Select Case origenb
            ' Any other origin leaves the close button as the designer set it.
            Case "CIERRE"
                TBtnCierre.Visible = True
            Case "DIARIO"
                TBtnCierre.Visible = False
        End Select


    End Sub

    Private Sub cargarGrid()
        'Cargamos Grid pasando por parámetro las fechas de los date controls
        Dim Efectivo, Cambio, Credito, Cheque, Tarjeta, Vale, Devolucion As Double
        Dim ntablaitem As DataTable
        Dim diaini, diafin As Date

        diaini = Me.FeIni.Value
        diafin = Me.FeFin.Value

        ' The bounds are the dates alone written as yyyyMMdd, which any server reads the same way,
        ' so the time of day is dropped and both bounds fall at midnight.
        ntablaitem = ngficha.EjecutarSelect("SELECT TPVDiario.idTPVDiario, TPVDiario.idAlVenta, TPVDiario.idVendedor, TPVDiario.Fecha, TPVDiario.Hora, TPVDiario.Credito, TPVDiario.Cheque, TPVDiario.Efectivo, TPVDiario.Cambio, tpvdiario.efectivo - tpvdiario.cambio as Venta, TPVDiario.Tarjeta, TPVDiario.Vale, TPVDiario.ValeDevolucion, TPVDiario.Motivo, TPVDiario.CantidadCaja, Personal.Nombre + N' ' + Personal.Apellido1 AS Vendedor FROM TPVDiario LEFT OUTER JOIN Personal ON TPVDiario.idVendedor = Personal.idPersonal WHERE CONVERT(DATETIME, TPVDiario.Fecha, 103) between '" & diaini.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' and '" & diafin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'")
        GC.DataSource = ntablaitem

        GV.Columns("idAlVenta").Visible = False
        GV.Columns("idTPVDiario").Visible = False
        GV.Columns("idVendedor").Visible = False

        ' Index of the last row, or -1 when the range has no movements.
        Dim filaacum As Integer = ntablaitem.Rows.Count - 1

        'Ádamos las columnas correspondientes para informar
        For i = 0 To ntablaitem.Rows.Count - 1
            ' Every amount column must be non-null here, because adding DBNull to a Double throws.
            Credito += ntablaitem.Rows(i).Item("Credito")
            Cheque += ntablaitem.Rows(i).Item("Cheque")
            Efectivo += ntablaitem.Rows(i).Item("Efectivo")
            Cambio += ntablaitem.Rows(i).Item("Cambio")
            Tarjeta += ntablaitem.Rows(i).Item("Tarjeta")
            Vale += ntablaitem.Rows(i).Item("Vale")
            Devolucion += ntablaitem.Rows(i).Item("ValeDevolucion")
        Next
        'Pasamos valores a los TextBox
        txtCredito.Text = Credito
        txtCheque.Text = Cheque
        ' Cash is shown net of change given, e.g. Efectivo 50 and Cambio 7.5 show 42.5.
        txtEfectivo.Text = Efectivo - Cambio
        txtTarjeta.Text = Tarjeta
        txtVale.Text = Vale
        txtVDevolucion.Text = Devolucion
        txtTotal.Text = 0
        txtCajaApertura.Text = 0
        txtTotalVentas.Text = 0

        ' With no rows, all the totals show 0.
        If filaacum < 0 Then Exit Sub

        ' The cash in the till is the running CantidadCaja of the last row returned.
        txtTotal.Text = ntablaitem.Rows(filaacum).Item("CantidadCaja")

        'Si existe apertura, restamos su importe al total de ventas
        If ntablaitem.Rows(0).Item("Motivo").ToString.EndsWith("APERTURA") Then
            txtCajaApertura.Text = ntablaitem.Rows(0).Item("CantidadCaja")
            txtTotalVentas.Text = ntablaitem.Rows(filaacum).Item("CantidadCaja") - ntablaitem.Rows(0).Item("CantidadCaja")
        ElseIf ntablaitem.Rows.Count > 1 AndAlso ntablaitem.Rows(1).Item("Motivo").ToString.EndsWith("APERTURA") Then
            txtCajaApertura.Text = ntablaitem.Rows(1).Item("CantidadCaja")
            txtTotalVentas.Text = ntablaitem.Rows(filaacum).Item("CantidadCaja") - ntablaitem.Rows(1).Item("CantidadCaja")
        End If
    End Sub

    Private Sub FeIni_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeIni.ValueChanged
        cargarGrid()
    End Sub

    Private Sub FeFin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeFin.ValueChanged
        cargarGrid()
    End Sub

    Private Sub verTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verTicket.Click
        ' Manual movements are stored with idAlVenta -1. A missing cell converts to 0, not -1.
        If GV.FocusedRowHandle < 0 Then
            MsgBox("No ha seleccionado ningún movimiento.", MsgBoxStyle.Information, "ERROR AL MOSTRAR TICKET")
            Exit Sub
        End If
        Dim nidAlVent As Integer = GV.GetRowCellValue(GV.FocusedRowHandle, "idAlVenta")

        If nidAlVent = -1 Then
            MsgBox("Ha seleccionado un movimiento manual. Los movimientos manuales no tienen ticket, solo las ventas.", MsgBoxStyle.Information, "ERROR AL MOSTRAR TICKET")
        Else
            Dim frmreporte As New PREFormTablaAdvGrid.frmReport("cob")

            Dim ntabla As DataTable = New DataTable
            Dim negficha As NEGFichas.Financiero = New NEGFichas.Financiero
            Dim ngcobros As NEGPrilaLin.Cobros = New NEGPrilaLin.Cobros
            Dim dtFact As DataTable = New DataTable

            Dim cadenaSql As String
            Dim pago As String = ""

            Dim nomreporte As String
            Dim dirreporte As String

            nomreporte = "Ticket_TPV.rpt"
            dirreporte = "\RECURSOS\RPT\"
            frmreporte.CrystalReportViewer1.Dock = DockStyle.Fill

            'Miramos si el cobro vino a Tarjeta o Efectivo

            If GV.GetRowCellValue(GV.FocusedRowHandle, "Efectivo") = 0 And GV.GetRowCellValue(GV.FocusedRowHandle, "Tarjeta") <> 0 Then
                pago = "TARJETA"
            ElseIf GV.GetRowCellValue(GV.FocusedRowHandle, "Efectivo") <> 0 And GV.GetRowCellValue(GV.FocusedRowHandle, "Tarjeta") = 0 Then
                pago = "EFECTIVO"
            Else
                pago = " "
            End If

            cadenaSql = "Exec PTICKET_RPT '" & nidAlVent & "', '" & pago & "'"

            Try
                ntabla = ngficha.EjecutarSelect(cadenaSql)
                ' A path starting with \\ is used as is. Otherwise it is joined to the application
                ' folder.
                If (Microsoft.VisualBasic.Left(dirreporte, 2) = "\\") Then
                    frmreporte.reportDocument1.FileName = dirreporte + nomreporte

                Else
                    frmreporte.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString + dirreporte + nomreporte
                End If
                'Finalmente cargamos el report document con el Dataset que imprimira
                frmreporte.reportDocument1.SetDataSource(ntabla)
                'y el control del visor crystal con el documento generado con nuestros datos
                frmreporte.CrystalReportViewer1.ReportSource = frmreporte.reportDocument1
                frmreporte.CrystalReportViewer1.Visible = True

                frmreporte.Show()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Imprimir informe", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If


    End Sub

    Private Sub TBtnCierre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCierre.Click
        GBCierre.Visible = True
    End Sub

    ''' <summary>
    ''' Inserts a zero-amount CIERRE DE CAJA row that carries over the CantidadCaja of the latest
    ''' row. An empty TPVDIARIO makes Rows(0) throw, and the error is shown in the catch.
    ''' </summary>
    Private Sub Cierre()
        Dim ntablaserial As DataTable
        Dim ntablaitem As DataTable
        Dim ncantcaja As Double
        Dim ndiaActu As Date
        Dim threemin As String
        Dim nhoraActu As String
        'Insertamos el CierreCaja en TPV y en CajaDiario
        Try
            ntablaserial = ngficha.EjecutarSelect("SELECT * FROM TPVDIARIO ORDER BY IDTPVDIARIO DESC")
            ' The new id is the highest existing id plus one.
            Dim nserial As Integer = ntablaserial.Rows(0).Item("idTPVDiario") + 1

            ndiaActu = Today.Date

            ' The minute is padded to two digits, e.g. 9:05 rather than 9:5. The hour is not
            ' padded.
            If Now.Minute.ToString.Length = 1 Then
                threemin = "0" & Now.Minute
            Else
                threemin = Now.Minute
            End If
            nhoraActu = Now.Hour & ":" & threemin

            ncantcaja = ntablaserial.Rows(0).Item("CantidadCaja")
            ngficha.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA) VALUES(" & nserial & ", '" & ndiaActu.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & nhoraActu & "', 1, 0, 0, 0, 0, 0, 0, 0, 'CIERRE DE CAJA', " & ngficha.FormatoSql(ncantcaja) & ", -1)")

            ' The shift that was open ends with the close.
            ngficha.EjecutarSQL("UPDATE TPVApeCie SET ApeCie = 0 WHERE ApeCie = 1")
            ntablaitem = ngficha.EjecutarSelect("SELECT * FROM TPVDIARIO WHERE IDTPVDIARIO=" & nserial)
            If ntablaitem.Rows.Count > 0 Then
                MsgBox("CIERRE DE CAJA REALIZADO CON EXITO.", MsgBoxStyle.Information, "OPERACION REALIZADA")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnCierre", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub TBtnEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEntrada.Click
        Me.Close()
    End Sub

    Private Sub btnContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinuar.Click
        Dim ntablaitem As DataTable
        Dim ntablaserial As DataTable
        Dim nserialact As Integer
        Dim ncajaactual, nimporte, ncredito, ncheque, nefectivo, ntarjeta, nvale, ndevoluc, ncambio, ncajafinal As Double
        Dim ndiaActu As Date
        Dim nhoraActu As String

        ' An empty amount defaults to 300 left in the till.
        If txtCierreSalida.Text = "" Then
            txtCierreSalida.Text = 300
            MsgBox("Por defecto se dejan 300")
        End If

        If Not IsNumeric(txtCierreSalida.Text) Then
            MsgBox("El importe a dejar en caja no es válido.", MsgBoxStyle.Information, "CIERRE DE CAJA")
            Exit Sub
        End If

        'Cogemos nuestro número de serie actualizando el último número de venta
        ntablaserial = ngficha.EjecutarSelect("SELECT * FROM TPVDIARIO ORDER BY IDTPVDIARIO DESC")

        ' An empty TPVDIARIO throws here, and this handler has no catch.
        nserialact = ntablaserial.Rows(0).Item("idTPVDiario") + 1

        ncajaactual = ntablaserial.Rows(0).Item("CantidadCaja")

        'Sacamos cantidad en caja actual 
        ntablaitem = ngficha.EjecutarSelect("SELECT TPVDiario.*, Personal.Nombre + N' ' + Personal.Apellido1 AS Vendedor FROM TPVDiario LEFT OUTER JOIN Personal ON TPVDiario.idVendedor = Personal.idPersonal WHERE CONVERT(DATETIME, TPVDiario.Fecha, 103)= '" & Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'")
        ' Of the day's rows only the open shift's count: an earlier shift's were taken out at its own close.
        Dim nturno As DataTable = ngficha.EjecutarSelect("SELECT idTPVApeCie FROM TPVApeCie WHERE ApeCie=1")
        For i = 0 To ntablaitem.Rows.Count - 1
            If nturno.Rows.Count = 0 OrElse Not ntablaitem.Rows(i).Item("idTPVApeCie").Equals(nturno.Rows(0).Item("idTPVApeCie")) Then Continue For
            ncredito += ntablaitem.Rows(i).Item("Credito")
            ncheque += ntablaitem.Rows(i).Item("Cheque")
            nefectivo += ntablaitem.Rows(i).Item("Efectivo")
            ncambio += ntablaitem.Rows(i).Item("Cambio")
            ntarjeta += ntablaitem.Rows(i).Item("Tarjeta")
            ' The Vale of a CREACION VALE DEVOLUCION row is a voucher handed out, not tendered.
            If ntablaitem.Rows(i).Item("Motivo") <> "CREACION VALE DEVOLUCION" Then nvale += ntablaitem.Rows(i).Item("Vale")
            ndevoluc += ntablaitem.Rows(i).Item("ValeDevolucion")
        Next
        ' This is the cash taken out, recorded as a negative: the till's amount (ncajaactual), which
        ' adds each sale's whole total, less the shift's tenders that are not cash (card, voucher,
        ' cheque, credit) and less what is left. E.g. 800 in the till, 100 by card and 300 left gives -400.
        ncajafinal = ((ncajaactual - ntarjeta - nvale - ncheque - ncredito - CDbl(txtCierreSalida.Text)) * -1)


        'ACTUALIZAMOS TABLA, SUPONGOMOS QUE LO SACAMOS NOSOTROS Y NOS AGRADECERÁN LA TRANSPARENCIA

        ncambio = ncambio * (-1)
        ntarjeta = ntarjeta * (-1)
        nvale = nvale * (-1)

        ndiaActu = Today.Date
        ' Gives HH:mm, e.g. "09:05".
        nhoraActu = Microsoft.VisualBasic.Left(Now.TimeOfDay.ToString, 5)

        ' CantidadCaja of this row is the amount left, so Cierre, which copies the latest row,
        ' records that same amount.
        ngficha.EjecutarSQL("INSERT INTO TPVDIARIO (IDTPVDIARIO, FECHA, HORA, IDVENDEDOR, CREDITO, CHEQUE, EFECTIVO, CAMBIO, TARJETA, VALE, VALEDEVOLUCION, MOTIVO, CANTIDADCAJA, IDALVENTA) VALUES(" & nserialact & ", '" & ndiaActu.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & nhoraActu & "', 0, 0, 0, " & ngficha.FormatoSql(ncajafinal) & ", " & ngficha.FormatoSql(ncambio) & ", " & ngficha.FormatoSql(ntarjeta) & ", " & ngficha.FormatoSql(nvale) & ", 0, 'SALIDA DE CIERRE', " & ngficha.FormatoSql(CStr(CDbl(txtCierreSalida.Text))) & ", -1)")

        GBCierre.Visible = False


        ' Must run after the insert above, because Cierre reads the latest row.
        Cierre()

        'Imprimimos informe del Dinero y del Tipo de Cierre
        imprimirInformeCierre()
    End Sub

    Private Sub imprimirInformeCierre()

        Dim frmreporte As New PREFormTablaAdvGrid.frmReport("cob")

        Dim ntabla As DataTable = New DataTable
        Dim negficha As NEGFichas.Financiero = New NEGFichas.Financiero
        Dim ngcobros As NEGPrilaLin.Cobros = New NEGPrilaLin.Cobros
        Dim dtFact As DataTable = New DataTable

        Dim cadenaSql As String

        Dim nomreporte, dirreporte As String
        nomreporte = "InformeCierre.rpt"

        dirreporte = "\RECURSOS\RPT\"
        frmreporte.CrystalReportViewer1.Dock = DockStyle.Fill

        ' The closing report always covers today.
        cadenaSql = "Exec PInformeCierre '" & Today.Date.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"


        ntabla = ngficha.EjecutarSelect(cadenaSql)
        If (Microsoft.VisualBasic.Left(dirreporte, 2) = "\\") Then
            frmreporte.reportDocument1.FileName = dirreporte + nomreporte

        Else
            frmreporte.reportDocument1.FileName = My.Application.Info.DirectoryPath.ToString + dirreporte + nomreporte
        End If
        'Finalmente cargamos el report document con el Dataset que imprimira
        frmreporte.reportDocument1.SetDataSource(ntabla)
        'y el control del visor crystal con el documento generado con nuestros datos
        frmreporte.CrystalReportViewer1.ReportSource = frmreporte.reportDocument1
        frmreporte.CrystalReportViewer1.Visible = True

        frmreporte.Show()

    End Sub

End Class

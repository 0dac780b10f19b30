' Delivery notes to invoices (PREEAAlVenta's EA_AlVenta_T_General, "Generar Facturas" through NEGPrilaLin.Ventas): the ticked
' note lines become invoice lines, one invoice per note or per client as CliAnexo groups them, the note lines are
' marked invoiced and their project links point at the invoice lines; with nothing ticked nothing is made.
<Collection("BaseDatosAlbaranes")>
Public Class FacturarAlbaranesTests

    ''' <summary>
    ''' Searches the whole control tree for "GC", takes the first match and casts its MainView to
    ''' GridView. It throws if there is no such control or the view is of another type.
    ''' </summary>
    Private Shared Function Vista(ByVal f As Form) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>
    ''' The database is shared, so the tests compare invoice counts before and after instead of
    ''' checking absolute numbers.
    ''' </summary>
    Private Shared Function Facturas() As Double
        Return BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVenta")
    End Function

    <Fact>
    Public Sub GenerarFacturasAgrupaPorClienteYMarcaLasLineas()
        Dim antes = Facturas()
        Using avisos As New Mensajes
            Using f As New PREEAAlVenta.EA_AlVenta_T_General
                f.Show()
                ' This first run has nothing ticked, so it must leave the invoice count unchanged
                ' and only raise the warning checked below.
                f.EjecutarProceso("ActualizarDatos")
                Assert.Equal(antes, Facturas())
                Dim grid = Vista(f)
                For h As Integer = 0 To grid.RowCount - 1
                    If CInt(grid.GetRowCellValue(h, "idAlVentaLin")) <= 3 Then grid.SetRowCellValue(h, "Seleccion", True)
                Next
                f.EjecutarProceso("ActualizarDatos")
            End Using
            ' The single message is the first run's warning. The second run, with lines ticked,
            ' must show nothing.
            Assert.Equal(1, avisos.Textos.Count)
            Assert.Contains("Debe seleccionar alguna línea", avisos.Textos(0))
        End Using
        Assert.Equal(antes + 2, Facturas())
        Assert.Equal(2.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVentaLin INNER JOIN FaVenta ON FaVentaLin.idFaVenta = FaVenta.idFaVenta WHERE FaVenta.idCliente = 2000 AND FaVentaLin.idAlVentaLin IN (1, 2)"))
        Assert.Equal(20.0, BaseDatosAlbaranes.Numero("SELECT SubTotal FROM FaVenta WHERE idFaVenta = (SELECT idFaVenta FROM FaVentaLin WHERE idAlVentaLin = 1)"))
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM AlVentaLin WHERE idTipEstadoAlVentaLin = 0 AND idAlVentaLin <= 3"))
        Assert.Equal(BaseDatosAlbaranes.Numero("SELECT idFaVentaLin FROM FaVentaLin WHERE idAlVentaLin = 3"), BaseDatosAlbaranes.Numero("SELECT idFaVentaLin FROM RlPryPre WHERE idRlPryPre = 2000"))
    End Sub

    ' Two notes of client 2001 (an invoice each, the second's with its own 10 %) and two of client 2000 (one invoice):
    ' all four end Facturado.
    <Fact>
    Public Sub VariosAlbaranesDeUnClientePasanAFacturaYQuedanFacturados()
        ' Each array holds the note id, client, date and header DescPor. Only 8102 has a discount
        ' (10).
        For Each a In {New Object() {8101, 2001, "2026-12-20", 0}, New Object() {8102, 2001, "2026-12-21", 10}, New Object() {8103, 2000, "2026-12-20", 0}, New Object() {8104, 2000, "2026-12-21", 0}}
            ' The header is written with SubTotal 10, VAT 2.1 (21 % of 10) and Total 12.1. Check
            ' 124 shows the invoice's total does not simply copy this 12.1.
            BaseDatosAlbaranes.Ejecutar(BaseDatosAlbaranes.Datos, "INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoAlVenta, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, DescProPagoPor, DescProPagoEur, Hora) " &
                                        "VALUES (" & a(0) & ", 'AV0" & a(0) & "', '" & a(2) & "', " & a(1) & ", 'C', 'C', 0, 1, 1, 10, " & a(3) & ", 0, 10, 1, 2.1, 0, 0, 0, 0, 12.1, 2000, 0, 0, '10:00:00')")
            BaseDatosAlbaranes.Ejecutar(BaseDatosAlbaranes.Datos, "INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idTipEstadoAlVentaLin, idAlmacen, idTipEstadoStock, CantidadInterna) " &
                                        "VALUES (" & a(0) & ", " & a(0) & ", 1, 1, -1, 'Tuerca M8', 20, 0.5, 10, 0, 0, 1, 2.1, 10, 0, 1, 0, 20)")
        Next
        Using avisos As New Mensajes
            Using f As New PREEAAlVenta.EA_AlVenta_T_General
                f.Show()
                Dim grid = Vista(f)
                For h As Integer = 0 To grid.RowCount - 1
                    ' Only the four notes' lines, 8101 to 8104, are ticked.
                    If CInt(grid.GetRowCellValue(h, "idAlVentaLin")) > 8100 AndAlso CInt(grid.GetRowCellValue(h, "idAlVentaLin")) < 8105 Then grid.SetRowCellValue(h, "Seleccion", True)
                Next
                f.EjecutarProceso("ActualizarDatos")
            End Using
            Assert.Empty(avisos.Textos)
        End Using
        ' All four notes must end at state 2.
        Assert.Equal(4.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM AlVenta WHERE idAlVenta BETWEEN 8101 AND 8104 AND idTipEstadoAlVenta = 2"))
        ' Worked value: 10 less 10 % is 9, and 21 % VAT on that is 1.89, giving 10.89. It is
        ' compared to 2 decimals.
        Assert.Equal(10.89, BaseDatosAlbaranes.Numero("SELECT FaVenta.Total FROM FaVentaLin INNER JOIN FaVenta ON FaVentaLin.idFaVenta = FaVenta.idFaVenta WHERE FaVentaLin.idAlVentaLin = 8102"), 2)
    End Sub

End Class

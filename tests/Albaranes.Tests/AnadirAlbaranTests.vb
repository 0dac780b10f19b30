' Note lines added to an open invoice (PREEAAddAlbaranAFactura's FRMFacturas, sales and purchases circuits; its caller is not in the program, so the
' dialog is opened as that caller would, with the chosen note lines): the invoice of the same client is chosen by a
' double click, confirmed, and gets the line; the note line is marked invoiced.
<Collection("BaseDatosAlbaranes")>
Public Class AnadirAlbaranTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    ''' <summary>The dialog on the chosen lines, the invoice idFactura double-clicked and the confirmation answered Yes.</summary>
    Private Shared Sub Elegir(ByVal lineas As DataTable, ByVal circuito As String, ByVal idFactura As Integer)
        Using respuestas As New Respuestas
            Using f As New PREEAAddAlbaranAFactura.FRMFacturas(lineas, circuito)
                f.Show()
                Dim vista = CType(f.Controls.Find("GCFacturas", True)(0), DevExpress.XtraGrid.GridControl).MainView
                Dim grid = CType(vista, DevExpress.XtraGrid.Views.Grid.GridView)
                For h As Integer = 0 To grid.RowCount - 1
                    If CInt(grid.GetRowCellValue(h, "idFactura")) = idFactura Then grid.FocusedRowHandle = h
                Next
                f.GetType.GetMethod("GVFacturas_DoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {grid, EventArgs.Empty})
            End Using
            Assert.Equal({"Confirmación"}, respuestas.Textos)
        End Using
    End Sub

    ''' <summary>The purchases circuit: a receipt line goes to the supplier's open purchase invoice.</summary>
    <Fact>
    Public Sub EnComprasLaLineaDelAlbaranPasaALaFacturaElegida()
        mBD.Ejecutar("INSERT INTO AlCompraCab (idAlCompraCab, NumOficial, idProveedor, idTipEstadoAlCompraCab) VALUES (2200, 'AC02200', 2, 0)")
        mBD.Ejecutar("INSERT INTO AlCompraLin (idAlCompraLin, idAlCompraCab, Orden, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idTipEstadoAlCompraLin) VALUES (2200, 2200, 1, 2, 'Tornillo M8', 4, 1, 4, 0, 0, 1, 0.84, 4, 0)")
        mBD.Ejecutar("INSERT INTO FaCompra (idFaCompra, NumOficial, idProveedor, RazonSocial, idTipEstadoFaCompra, idTipIva, DescPor, RecargEquivPor, RecargFinanPor, DescProPagoPor) VALUES (2200, 'FC02200', 2, 'Ferreteria Sur S.A.', 0, 1, 0, 0, 0, 0)")
        Dim lineas = mBD.Consultar("SELECT AlCompraLin.idAlCompraLin, AlCompraLin.DesLinea, AlCompraCab.NumOficial, AlCompraCab.idProveedor FROM AlCompraLin INNER JOIN AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab WHERE AlCompraLin.idAlCompraLin = 2200")
        Elegir(lineas, "COMPRAS", 2200)
        Assert.Equal(4.0, BaseDatosAlbaranes.Numero("SELECT Cantidad FROM FaCompraLin WHERE idFaCompra = 2200 AND idAlCompraLin = 2200"))
        Assert.Equal(1.0, BaseDatosAlbaranes.Numero("SELECT idTipEstadoAlCompraLin FROM AlCompraLin WHERE idAlCompraLin = 2200"))
    End Sub

    <Fact>
    Public Sub LaLineaDelAlbaranPasaALaFacturaElegida()
        mBD.Ejecutar("INSERT INTO AlVenta (idAlVenta, NumOficial, idCliente, idTipEstadoAlVenta) VALUES (2200, 'AV02200', 2000, 0)")
        mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, Orden, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idTipEstadoAlVentaLin) VALUES (2200, 2200, 1, 2, 'Tornillo M8', 3, 1, 3, 0, 0, 1, 0.63, 3, 0)")
        mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idCliente, RazonSocial, idTipEstadoFaVenta, idTipIva, DescPor, RecargEquivPor, RecargFinanPor, DescProPagoPor) VALUES (2200, 'FV02200', 2000, 'Talleres Ruiz S.L.', 0, 1, 0, 0, 0, 0)")
        Dim lineas = mBD.Consultar("SELECT AlVentaLin.idAlVentaLin, AlVentaLin.DesLinea, AlVenta.NumOficial, AlVenta.idCliente FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta WHERE AlVentaLin.idAlVentaLin = 2200")
        Elegir(lineas, "VENTAS", 2200)
        Assert.Equal(3.0, BaseDatosAlbaranes.Numero("SELECT Cantidad FROM FaVentaLin WHERE idFaVenta = 2200 AND idAlVentaLin = 2200"))
        Assert.Equal(1.0, BaseDatosAlbaranes.Numero("SELECT idTipEstadoAlVentaLin FROM AlVentaLin WHERE idAlVentaLin = 2200"))
        Assert.Equal(3.0, BaseDatosAlbaranes.Numero("SELECT SubTotal FROM FaVenta WHERE idFaVenta = 2200"))
    End Sub

End Class

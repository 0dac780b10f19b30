' The sales library's calls with no screen (NEGVenta): the next remittance number follows the highest one recorded
' (the first is 1), the invoices a collection was generated for are marked in that state, and a line's VAT is on its
' amount after the discount.
<Collection("BaseDatosAlbaranes")>
Public Class NEGVentaTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    <Fact>
    Public Sub RemesaSiguienteYEstadoDeLasFacturasGeneradas()
        mBD.Ejecutar("UPDATE FaVenta SET numremesa = NULL")
        Assert.Equal(1, New NEGVenta.Remesa().ObtenerNumRemesa())
        mBD.Ejecutar("UPDATE FaVenta SET numremesa = 7 WHERE idFaVenta = 1")
        Assert.Equal(8, New NEGVenta.Remesa().ObtenerNumRemesa())
        ' A later invoice of an older remittance (3) does not bring the number back.
        mBD.Ejecutar("UPDATE FaVenta SET numremesa = 3 WHERE idFaVenta = (SELECT MAX(idFaVenta) FROM FaVenta)")
        Assert.Equal(8, New NEGVenta.Remesa().ObtenerNumRemesa())

        mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idCliente, idTipEstadoFaVenta) VALUES (2300, 'FV02300', 2001, 0)")
        mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idCliente, idTipEstadoFaVenta) VALUES (2301, 'FV02301', 2001, 0)")
        Call New NEGVenta.GenerarFacturas().EstadoCabeceraFactura("2300, 2301")
        Assert.Equal(2.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVenta WHERE idFaVenta IN (2300, 2301) AND idTipEstadoFaVenta = 1"))
    End Sub

    ''' <summary>A line of 2 x 10,00 with 10 % discount and 21 % VAT: the VAT is on the 18,00 left after the discount.</summary>
    <Fact>
    Public Sub IvaDeLaLineaSobreElImporteConDescuento()
        Dim linea As DataRow = New NEGVenta.General().CalcularDatosLinea(2, 10, 10, 21).Rows(0)
        Assert.Equal({3.78, 21.78}, {CDbl(linea("IVAEUROS")), CDbl(linea("TOTAL"))})
    End Sub

End Class

' Deleting a sales document (the main window's Eliminar: NEGMenuMDI.General.eliminarRelacion, with the company's
' cascade flag, through NEGCircuitoVentasEstados.General.borrado and NEGGeneral.General.EliminarRelacion):
' an invoice deleted gives its delivery note back to "not invoiced" and its lines to pending.
<Collection("BaseDatosAlbaranes")>
Public Class EliminarDocumentoTests

    ''' <summary>
    ''' The collection fixture: the instance Ejecutar seeds each test's rows, and the shared Numero
    ''' reads one value back as a Double, which is why the checks compare against 0.0 and 3.0.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosAlbaranes

    ''' <summary>
    ''' xUnit passes the same fixture to every test in the "BaseDatosAlbaranes" collection, so all
    ''' of them share one database; each test here seeds its own ids (2100, 2110, 2120).
    ''' </summary>
    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    <Fact>
    Public Sub BorrarUnaFacturaDevuelveSuAlbaranAPendiente()
        ' The note starts at state 2 and its line at 1. The invoice line points back at the note
        ' line through idAlVentaLin, which is the link the deletion follows to reset them.
        mBD.Ejecutar("INSERT INTO AlVenta (idAlVenta, NumOficial, idCliente, idTipEstadoAlVenta) VALUES (2100, 'AV02100', 2000, 2)")
        mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, DesLinea, Cantidad, idTipEstadoAlVentaLin) VALUES (2100, 2100, 'Tuerca M8', 1, 1)")
        mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idCliente) VALUES (2100, 'FV02100', 2000)")
        mBD.Ejecutar("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, idAlVentaLin, Cantidad) VALUES (2100, 2100, 2100, 1)")
        ' While this block is open, the texts of the dialogs shown are gathered in
        ' respuestas.Textos, so the first one can be checked as the deletion's confirmation.
        Using respuestas As New Respuestas
            ' eliminarRelacion must return True before the tables are checked.
            Assert.True(New NEGMenuMDI.General().eliminarRelacion("FaVenta", 2100, True, False))
            Assert.Equal("Eliminar registro", respuestas.Textos(0))
        End Using
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVenta WHERE idFaVenta = 2100"))
        ' Both the note header (2 -> 0) and its line (1 -> 0) must be back at 0.
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT idTipEstadoAlVenta FROM AlVenta WHERE idAlVenta = 2100"))
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT idTipEstadoAlVentaLin FROM AlVentaLin WHERE idAlVentaLin = 2100"))
        ' The invoice's lines go with it (ON DELETE CASCADE).
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM FaVentaLin WHERE idFaVenta = 2100"))
    End Sub

    <Fact>
    Public Sub BorrarUnAlbaranDeUnPedidoDevuelveElPedidoAPreparado()
        ' The order is at state 2, and its line is fully served (Cantidad 3, CantServida 3,
        ' CantPteServir 0). The note line below takes all 3 through idPedVentaLinea.
        mBD.Ejecutar("INSERT INTO PedVenta (idPedVenta, NumOficial, idCliente, idTipEstadoPedVenta) VALUES (2110, 'PV02110', 2000, 2)")
        mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, DesLinea, Cantidad, CantPteServir, CantServida, idTipEstadoPedVentaLinea) VALUES (2110, 2110, 'Tuerca M8', 3, 0, 3, 2)")
        mBD.Ejecutar("INSERT INTO AlVenta (idAlVenta, NumOficial, idCliente, idTipEstadoAlVenta) VALUES (2110, 'AV02110', 2000, 0)")
        mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idPedVentaLinea, DesLinea, Cantidad, idTipEstadoAlVentaLin) VALUES (2110, 2110, 2110, 'Tuerca M8', 3, 0)")
        Using respuestas As New Respuestas
            Assert.True(New NEGMenuMDI.General().eliminarRelacion("AlVenta", 2110, True, False))
            ' No dialog text starting with "Estado no valido" may appear during the deletion.
            Assert.DoesNotContain(respuestas.Textos, Function(t) t.StartsWith("Estado no valido"))
        End Using
        ' The order goes back from 2 to 0, and its line's pending quantity goes from 0 to the note
        ' line's 3.
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT idTipEstadoPedVenta FROM PedVenta WHERE idPedVenta = 2110"))
        Assert.Equal(3.0, BaseDatosAlbaranes.Numero("SELECT CantPteServir FROM PedVentaLinea WHERE idPedVentaLinea = 2110"))
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM AlVentaLin WHERE idAlVenta = 2110"))
    End Sub

    ''' <summary>What hangs on a document goes with it: a note's occasional-customer NIF, an invoice line's commission.</summary>
    <Fact>
    Public Sub BorrarUnDocumentoSeLlevaSuNIFYSusComisiones()
        mBD.Ejecutar("INSERT INTO AlVenta (idAlVenta, NumOficial, idCliente, idTipEstadoAlVenta) VALUES (2120, 'AV02120', 2000, 0)")
        mBD.Ejecutar("INSERT INTO CliVariosNIF (idCliVariosNIF, NIF, idAlVenta) VALUES (2120, '33333333P', 2120)")
        mBD.Ejecutar("INSERT INTO FaVenta (idFaVenta, NumOficial, idCliente) VALUES (2120, 'FV02120', 2000)")
        mBD.Ejecutar("INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Cantidad) VALUES (2120, 2120, 1)")
        mBD.Ejecutar("INSERT INTO PerComisionFaVenta (idPerComisionFaVenta, idFaVentaLinea, idPersonal, ComisionPor, ComisionEur) VALUES (2120, 2120, 8000, 10, 1)")
        Using respuestas As New Respuestas
            ' Both deletions run in one Respuestas block, and each must return True.
            Assert.True(New NEGMenuMDI.General().eliminarRelacion("AlVenta", 2120, True, False))
            Assert.True(New NEGMenuMDI.General().eliminarRelacion("FaVenta", 2120, True, False))
        End Using
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM CliVariosNIF WHERE idCliVariosNIF = 2120"))
        Assert.Equal(0.0, BaseDatosAlbaranes.Numero("SELECT COUNT(*) FROM PerComisionFaVenta WHERE idPerComisionFaVenta = 2120"))
    End Sub

End Class

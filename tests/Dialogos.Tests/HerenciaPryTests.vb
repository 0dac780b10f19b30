' PREAsignacionProyectos' HerenciaPry as the action forms call it after turning lines into the next document: the project links of
' the selected origin lines pass to the lines made from them (PREEAPedVenta: order lines to delivery-note lines; PREEAAlCompraCab: delivery
' notes to invoice lines).
Public Class HerenciaPryTests
    Implements IClassFixture(Of BaseDatosDialogos)

    ''' <summary>
    ''' The fixture is shared by both tests of the class, so rows inserted by one stay in the tables
    ''' the other reads. The tests use different ids to stay apart.
    ''' </summary>
    Private ReadOnly mBD As BaseDatosDialogos

    Public Sub New(ByVal bd As BaseDatosDialogos)
        mBD = bd
    End Sub

    ''' <summary>
    ''' Builds the selection table HerenciaPry receives: a NumOficial text column and one integer id
    ''' column named by the caller, one row per id. For example, Filas("idPedVentaLinea", 5) gives a
    ''' single row N5, 5.
    ''' </summary>
    Private Shared Function Filas(ByVal columna As String, ParamArray ids() As Integer) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("NumOficial")
        dt.Columns.Add(columna, GetType(Integer))
        For Each id As Integer In ids
            dt.Rows.Add("N" & id, id)
        Next
        Return dt
    End Function

    <Fact>
    Public Sub LasLineasDelPedidoSeleccionadasPasanSuProyectoALasDelAlbaran()
        mBD.Ejecutar("INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idPedVentaLinea) VALUES (1, 7, 2, 5)")
        mBD.Ejecutar("INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idPedVentaLinea) VALUES (2, 8, 1, 6)")
        mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Cantidad) VALUES (5, 1, 2)")
        mBD.Ejecutar("INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Cantidad) VALUES (6, 1, 1)")
        mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idPedVentaLinea, Cantidad) VALUES (9, 1, 5, 2)")
        mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idPedVentaLinea, Cantidad) VALUES (10, 1, 6, 1)")

        Dim herencia As New PREAsignacionProyectos.HerenciaPry(Filas("idPedVentaLinea", 5), "PedVentaLinea", "AlVentaLin")

        Dim rl As DataTable = mBD.Consultar("SELECT idRlPryPre, idAlVentaLin FROM RlPryPre WHERE idRlPryPre IN (1, 2) ORDER BY idRlPryPre")
        Assert.Equal(9, CInt(rl.Rows(0)("idAlVentaLin")))
        Assert.True(IsDBNull(rl.Rows(1)("idAlVentaLin")), "La línea 6 no estaba seleccionada")
    End Sub

    <Fact>
    Public Sub LosAlbaranesSeleccionadosPasanElProyectoDeSusLineasALaFactura()
        mBD.Ejecutar("INSERT INTO AlCompraLin (idAlCompraLin, idAlCompraCab, Cantidad) VALUES (3, 1, 4)")
        mBD.Ejecutar("INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idAlCompraLin) VALUES (3, 7, 4, 3)")
        mBD.Ejecutar("INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, idAlCompraLin, Cantidad) VALUES (8, 1, 3, 4)")

        Dim herencia As New PREAsignacionProyectos.HerenciaPry(Filas("idAlCompraCab", 1), "AlCompraLin", "FaCompraLin")

        Assert.Equal(8, CInt(mBD.Consultar("SELECT idFaCompraLin FROM RlPryPre WHERE idRlPryPre = 3").Rows(0)(0)))
    End Sub
End Class

' Stock from delivery notes (012 EA_ActualizarAlVenta_T_General, "Actualizar Stock"): the ticked line leaves its
' warehouse, the movement is written (HisMovMat of the note, HisMovMatLinea with the stock before and after) and the
' line leaves the grid; the lines not ticked keep their stock.
<Collection("BaseDatosAlbaranes")>
Public Class StockAlbaranesTests

    Private ReadOnly mBD As BaseDatosAlbaranes

    Public Sub New(ByVal bd As BaseDatosAlbaranes)
        mBD = bd
    End Sub

    <Fact>
    Public Sub ActualizarStockEscribeElMovimientoDeLaLineaMarcada()
        Dim antes = BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=3 AND idAlmacen=1")
        Using avisos As New Mensajes
            Using f As New PREActualizarAlVenta.EA_ActualizarAlVenta_T_General
                f.Show()
                Dim grid = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                For h As Integer = 0 To grid.RowCount - 1
                    If CInt(grid.GetRowCellValue(h, "idAlVentaLin")) = 3 Then grid.SetRowCellValue(h, "Seleccion", True)
                Next
                f.EjecutarProceso("ActualizarStock")
            End Using
            Assert.Empty(avisos.Textos)
        End Using
        Assert.Equal(antes - 2, BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=3 AND idAlmacen=1"))
        Assert.Equal(1.0, BaseDatosAlbaranes.Numero("SELECT idTipEstadoStock FROM AlVentaLin WHERE idAlVentaLin=3"))
        Dim linea As DataRow = mBD.Consultar("SELECT HisMovMatLinea.StockAnterior, HisMovMatLinea.StockActual FROM HisMovMatLinea INNER JOIN HisMovMat ON HisMovMatLinea.idHisMovMat = HisMovMat.idHisMovMat WHERE HisMovMat.idAlVenta = 2 AND HisMovMatLinea.idMaterial = 3").Rows(0)
        Assert.Equal(antes, CDbl(linea("StockAnterior")))
        Assert.Equal(antes - 2, CDbl(linea("StockActual")))
    End Sub

End Class

' Stock from delivery notes (PREActualizarAlVenta's EA_ActualizarAlVenta_T_General, "Actualizar Stock"): the ticked line leaves its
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
        ' A second line of the same note sells half a unit: its movement line is written with a decimal point.
        mBD.Ejecutar("INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, DesLinea, Cantidad, idAlmacen) VALUES (3900, 2, 3, 'Llave inglesa', 0.5, 1)")
        Using avisos As New Mensajes
            Using f As New PREActualizarAlVenta.EA_ActualizarAlVenta_T_General
                f.Show()
                Dim grid = CType(CType(f.Controls.Find("GC", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                For h As Integer = 0 To grid.RowCount - 1
                    If {3, 3900}.Contains(CInt(grid.GetRowCellValue(h, "idAlVentaLin"))) Then grid.SetRowCellValue(h, "Seleccion", True)
                Next
                f.EjecutarProceso("ActualizarStock")
            End Using
            Assert.Empty(avisos.Textos)
        End Using
        Assert.Equal(antes - 2.5, BaseDatosAlbaranes.Numero("SELECT Stock FROM MatAlmacen WHERE idMaterial=3 AND idAlmacen=1"))
        Assert.Equal(1.0, BaseDatosAlbaranes.Numero("SELECT idTipEstadoStock FROM AlVentaLin WHERE idAlVentaLin=3"))
        Dim lineas As DataRowCollection = mBD.Consultar("SELECT HisMovMatLinea.StockAnterior, HisMovMatLinea.StockActual, HisMovMatLinea.CantidadDesviacion FROM HisMovMatLinea INNER JOIN HisMovMat ON HisMovMatLinea.idHisMovMat = HisMovMat.idHisMovMat WHERE HisMovMat.idAlVenta = 2 AND HisMovMatLinea.idMaterial = 3 ORDER BY HisMovMatLinea.idHisMovMatLinea").Rows
        Assert.Equal({antes, antes - 2}, {CDbl(lineas(0)("StockAnterior")), CDbl(lineas(0)("StockActual"))})
        Assert.Equal({antes - 2, antes - 2.5, -0.5}, {CDbl(lineas(1)("StockAnterior")), CDbl(lineas(1)("StockActual")), CDbl(lineas(1)("CantidadDesviacion"))})
    End Sub

End Class

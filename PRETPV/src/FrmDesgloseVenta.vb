''' <summary>
''' Desglose de la venta del día (BtnControl_DesgloseVenta): unidades e importe vendidos de cada artículo en los
''' albaranes de hoy.
''' </summary>
Public Class FrmDesgloseVenta
    Inherits PREHerramientaBuscarAG.frmBuscar

    Public Sub New()
        MyBase.New(TipoCarga.Directo, "SELECT AlVentaLin.idMaterial, AlVentaLin.DesLinea, SUM(AlVentaLin.Cantidad) AS Unidades, SUM(AlVentaLin.Total) AS Importe " & _
                   "FROM AlVenta INNER JOIN AlVentaLin ON AlVenta.idAlVenta = AlVentaLin.idAlVenta " & _
                   "WHERE DATEDIFF(day, AlVenta.Fecha, GETDATE()) = 0 GROUP BY AlVentaLin.idMaterial, AlVentaLin.DesLinea", "Desglose de la venta de hoy", "AlVentaLin")
    End Sub

End Class

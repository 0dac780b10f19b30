''' <summary>
''' Búsqueda de artículos del TPV (btnBuscarArticulos): código, código de barras, descripción, precio con IVA y
''' existencias, filtrando por lo que se escribe.
''' </summary>
Public Class frmTPVMaterial
    Inherits PREHerramientaBuscarAG.frmBuscar

    Public Sub New()
        MyBase.New(TipoCarga.Directo, "SELECT Material.idMaterial, Material.CodigoBarra, Material.Descripcion, MatAnexo.PrecioVentaIva, MatAnexo.StockActual " & _
                   "FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial WHERE Material.Venta = 1", "Artículos", "Material")
    End Sub

End Class

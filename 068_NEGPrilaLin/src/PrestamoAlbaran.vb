''' <summary>
''' Pasa líneas de préstamo a albaranes de venta: el circuito de Ventas con el origen y el destino
''' que da el llamador, con fecha de hoy y sin usuario (el movimiento de stock va con idPersonal 0).
''' </summary>
Public Class PrestamoAlbaran
    Inherits Ventas

    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal pStockNegativo As Boolean)
        MyBase.New(ptablaPrincipalOri, ptablaLinOri, ptablaAnexoOri, ptablaPrincipalDest, ptablaLinDest, ptablaAnexoDest, ptablaTipAgrupacionCli, pdtFilaseleccionadas, pidCfgCampoDest, pStockNegativo, 0, Date.Today)
    End Sub

End Class

Imports System.Data
Imports DATConSQLServer

''' <summary>
''' Devuelve a su estado los documentos de origen cuando se borra un documento de compra, como
''' NEGCircuitoVentasEstados hace con los de venta. Estados de línea y de cabecera: 0 pendiente,
''' 1 parcial, 2 completo. Cada paso muestra sus errores sin detener al llamador.
''' </summary>
Public Class General
    Dim Conexion As New ConexionSQLSERVER

    ''' <summary>
    ''' pTabla es la tabla del registro borrado (sin distinguir mayúsculas) y pidTabla su id. Debe
    ''' llamarse antes de borrar sus líneas.
    ''' </summary>
    Public Sub borrado(ByVal pidTabla As Integer, ByVal pTabla As String)
        Try
            Select Case pTabla.ToUpper
                Case "FACOMPRA" : cambiarEstadoAlCompra(pidTabla)
                Case "ALCOMPRACAB" : cambiarEstadoPedCompra(pidTabla)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "borrado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Las líneas de albarán facturadas en la factura borrada vuelven a pendientes de facturar, y cada albarán
    ''' de esas líneas toma el estado de las suyas: 1 si alguna sigue facturada en otra factura, 0 si no.
    ''' </summary>
    Private Sub cambiarEstadoAlCompra(ByVal pidFaCompra As Integer)
        Try
            Conexion.AgregarParametro("idFaCompra", pidFaCompra)
            Conexion.EjecutarSQL("UPDATE AlCompraLin SET idTipEstadoAlCompraLin=0 " &
                                 "WHERE idAlCompraLin IN (SELECT idAlCompraLin FROM FaCompraLin WHERE idFaCompra=@idFaCompra)", ConexionSQLSERVER.tipoAcceso.Normal)
            Conexion.EjecutarSQL("UPDATE AlCompraCab SET idTipEstadoAlCompraCab=CASE WHEN EXISTS (SELECT idAlCompraLin FROM AlCompraLin " &
                                 "WHERE AlCompraLin.idAlCompraCab=AlCompraCab.idAlCompraCab AND AlCompraLin.idTipEstadoAlCompraLin<>0) THEN 1 ELSE 0 END " &
                                 "WHERE idAlCompraCab IN (SELECT AlCompraLin.idAlCompraCab FROM FaCompraLin INNER JOIN AlCompraLin " &
                                 "ON FaCompraLin.idAlCompraLin=AlCompraLin.idAlCompraLin WHERE FaCompraLin.idFaCompra=@idFaCompra)", ConexionSQLSERVER.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambiarEstadoAlCompra", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Cada línea del albarán borrado devuelve su cantidad a la línea de pedido que servía; la línea
    ''' queda pendiente (0) si ya no tiene nada servido o parcial (1), y el pedido toma el estado de
    ''' sus líneas: 0 si ninguna está servida, 2 si todas lo están, 1 en otro caso.
    ''' </summary>
    Private Sub cambiarEstadoPedCompra(ByVal pidAlCompraCab As Integer)
        Try
            Conexion.AgregarParametro("idAlCompraCab", pidAlCompraCab)
            Dim t As DataTable = Conexion.CargarDataTable("SELECT AlCompraLin.Cantidad, PedCompraLinea.idPedCompraLinea, PedCompraLinea.idPedCompra, " &
                                                           "PedCompraLinea.CantPteServir, PedCompraLinea.CantServida " &
                                                           "FROM AlCompraLin INNER JOIN PedCompraLinea ON AlCompraLin.idPedCompraLinea = PedCompraLinea.idPedCompraLinea " &
                                                           "WHERE AlCompraLin.idAlCompraCab=@idAlCompraCab", ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.Normal)
            Conexion.Parametros.Clear()
            Dim pedidos As New List(Of Integer)
            For Each fila As DataRow In t.Rows
                Dim cantServida As Double = CDbl(fila("CantServida")) - CDbl(fila("Cantidad"))
                Conexion.AgregarParametro("CantPteServir", CDbl(fila("CantPteServir")) + CDbl(fila("Cantidad")))
                Conexion.AgregarParametro("CantServida", cantServida)
                Conexion.AgregarParametro("idTipEstado", If(cantServida > 0, 1, 0))
                Conexion.AgregarParametro("idPedCompraLinea", fila("idPedCompraLinea"))
                Conexion.EjecutarSQL("UPDATE PedCompraLinea SET CantPteServir=@CantPteServir, CantServida=@CantServida, " &
                                     "idTipEstadoPedCompraLinea=@idTipEstado WHERE idPedCompraLinea=@idPedCompraLinea", ConexionSQLSERVER.tipoAcceso.Normal)
                Conexion.Parametros.Clear()
                If Not pedidos.Contains(CInt(fila("idPedCompra"))) Then pedidos.Add(CInt(fila("idPedCompra")))
            Next
            For Each idPedCompra As Integer In pedidos
                Conexion.AgregarParametro("idPedCompra", idPedCompra)
                Dim lineas As DataTable = Conexion.CargarDataTable("SELECT idTipEstadoPedCompraLinea FROM PedCompraLinea WHERE idPedCompra=@idPedCompra", ConexionSQLSERVER.tipoConsulta.Texto, ConexionSQLSERVER.tipoAcceso.Normal)
                Dim pendientes As Integer = lineas.Select("idTipEstadoPedCompraLinea=0").Length
                Dim completas As Integer = lineas.Select("idTipEstadoPedCompraLinea=2").Length
                Dim estado As Integer = 1
                If pendientes = lineas.Rows.Count Then
                    estado = 0
                ElseIf completas = lineas.Rows.Count Then
                    estado = 2
                End If
                Conexion.AgregarParametro("idTipEstado", estado)
                Conexion.EjecutarSQL("UPDATE PedCompra SET idTipEstadoPedCompra=@idTipEstado WHERE idPedCompra=@idPedCompra", ConexionSQLSERVER.tipoAcceso.Normal)
                Conexion.Parametros.Clear()
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cambiarEstadoPedCompra", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

End Class

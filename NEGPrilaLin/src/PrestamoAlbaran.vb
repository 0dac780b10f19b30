''' <summary>
''' Pasa líneas de préstamo a albaranes de venta: el circuito de Ventas con el origen y el destino
''' que da el llamador, con fecha de hoy y sin usuario (el movimiento de stock va con idPersonal 0).
''' </summary>
Public Class PrestamoAlbaran
    Inherits Ventas

    Public Sub New(ByVal ptablaPrincipalOri As String, ByVal ptablaLinOri As String, ByVal ptablaAnexoOri As String, ByVal ptablaPrincipalDest As String, ByVal ptablaLinDest As String, ByVal ptablaAnexoDest As String, ByVal ptablaTipAgrupacionCli As String, ByVal pdtFilaseleccionadas As DataTable, ByVal pidCfgCampoDest As Integer, ByVal pStockNegativo As Boolean)
        MyBase.New(ptablaPrincipalOri, ptablaLinOri, ptablaAnexoOri, ptablaPrincipalDest, ptablaLinDest, ptablaAnexoDest, ptablaTipAgrupacionCli, pdtFilaseleccionadas, pidCfgCampoDest, pStockNegativo, 0, Date.Today)
    End Sub

    ''' <summary>
    ''' Tras el circuito de Ventas, cada línea de préstamo pasada al albarán suma a lo servido la
    ''' cantidad pasada (CantidadValida) y queda servida (estado 2) o, si aún queda algo, pendiente (1).
    ''' </summary>
    Public Shadows Sub EjecutarProceso()
        MyBase.EjecutarProceso()
        Using con As New SqlClient.SqlConnection(NegFichas.DevolverCadenaConexion())
            con.Open()
            For Each id As String In Split(cadenaidLineasInsertadas & "", ",")
                If id = "" Then Continue For
                Dim cmd As New SqlClient.SqlCommand("UPDATE PrsLinea SET CantServida = ISNULL(CantServida, 0) + @cant, CantPteServir = Cantidad - ISNULL(CantServida, 0) - @cant, " &
                                                    "idTipEstadoPrsLinea = CASE WHEN Cantidad - ISNULL(CantServida, 0) - @cant > 0 THEN 1 ELSE 2 END WHERE idPrsLinea = @id", con)
                cmd.Parameters.AddWithValue("@cant", CDbl(dtFilasSeleccionadas.Select("idPrsLinea=" & CInt(id))(0)("CantidadValida")))
                cmd.Parameters.AddWithValue("@id", CInt(id))
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

End Class

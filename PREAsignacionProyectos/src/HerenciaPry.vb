''' <summary>
''' When lines of one document become lines of the next (order to delivery note, delivery note to
''' invoice), the project links of each origin line pass to the lines made from it: the RlPryPre row
''' that holds id&lt;origin line&gt; gets id&lt;destination line&gt; too. The work is done by the
''' constructor; callers keep no instance.
''' </summary>
Public Class HerenciaPry

    ''' <param name="dtFilas">The selected rows: origin lines (column id&lt;tablaLinOrigen&gt;) or their
    ''' headers (an id column the origin line table also holds).</param>
    Public Sub New(ByVal dtFilas As DataTable, ByVal tablaLinOrigen As String, ByVal tablaLinDestino As String)
        Try
            Dim idOrigen As String = "id" & tablaLinOrigen
            Dim idDestino As String = "id" & tablaLinDestino
            Dim con As New DATConSQLServer.ConexionSQLSERVER
            Dim columna As String = idOrigen
            If Not dtFilas.Columns.Contains(idOrigen) Then
                Dim columnas As DataColumnCollection = con.CargarDataTable("SELECT * FROM " & tablaLinOrigen & " WHERE 1 = 0").Columns
                columna = dtFilas.Columns.Cast(Of DataColumn).First(Function(c) c.ColumnName.StartsWith("id", StringComparison.OrdinalIgnoreCase) AndAlso columnas.Contains(c.ColumnName)).ColumnName
            End If
            For Each fila As DataRow In dtFilas.Rows
                con.AgregarParametro("valor", fila(columna))
                Dim destinos As DataTable = con.CargarDataTable("SELECT d." & idDestino & ", d." & idOrigen & " FROM " & tablaLinDestino & " d INNER JOIN " & tablaLinOrigen & " o ON d." & idOrigen & " = o." & idOrigen & " WHERE o." & columna & " = @valor")
                For Each destino As DataRow In destinos.Rows
                    con.AgregarParametro("idDestino", destino(0))
                    con.AgregarParametro("idOrigen", destino(1))
                    con.EjecutarSQL("UPDATE RlPryPre SET " & idDestino & " = @idDestino WHERE " & idOrigen & " = @idOrigen AND " & idDestino & " IS NULL")
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HerenciaPry", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

''' <summary>
''' DataTable que devuelve CargarDataTable; los llamadores leen sus filas por índice, p. ej.
''' CargarDataTable(sql)(0)(0) es la primera columna de la primera fila.
''' </summary>
Public Class TablaDatos
    Inherits DataTable

    Default Public ReadOnly Property Item(ByVal fila As Integer) As DataRow
        Get
            Return Rows(fila)
        End Get
    End Property

End Class

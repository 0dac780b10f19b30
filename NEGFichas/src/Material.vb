Imports NEGGeneralAdvGrid

Public Class Material
    Private CadenaSQL As String
    Private negFichas As New General

    Public Function DescripcionMaterial(ByVal pidMaterial As Integer) As DataTable
        Dim _Tabla As New DataTable
        Try

            ' Joins MatAnexo to Material to get the description and sale price of one material;
            ' the integer id is written straight into the query text.
            CadenaSQL = "SELECT Descripcion, PrecioVenta " & _
                        "   FROM MatAnexo INNER JOIN  Material ON MatAnexo.idMaterial = Material.idMaterial " & _
                        " WHERE Material.idMaterial=" & pidMaterial & " "

            _Tabla = negFichas.EjecutarSelect(CadenaSQL, NEGGeneral.General.tipoAcceso.acsSegu)
            ' If the query succeeds but matches nothing, one placeholder row (message text, price
            ' "-1") is added, so the caller gets a single row to read; e.g. an unknown id 999
            ' yields ("EL MATERIAL SELECCIONADO NO EXISTE", "-1").
            If _Tabla.Rows.Count <= 0 Then
                _Tabla.Rows.Add("EL MATERIAL SELECCIONADO NO EXISTE", "-1")
            End If
            Return _Tabla
        Catch ex As Exception
            ' On failure the message is shown and the table is returned as it stands, possibly
            ' with no columns.
            MessageBox.Show(ex.Message, "DescripcionMaterial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return _Tabla
        End Try
    End Function


End Class

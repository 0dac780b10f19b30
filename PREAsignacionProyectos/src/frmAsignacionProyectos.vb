''' <summary>
''' Splits the quantity of one document line among projects / works (RlPryPre rows holding
''' id&lt;line table&gt;). The quantities assigned never add up to more than the line's quantity.
''' </summary>
Public Class frmAsignacionProyectos
    Inherits System.Windows.Forms.Form

    ' Every line column of RlPryPre: a row is deleted when it no longer names any line.
    Private Shared ReadOnly ColumnasLinea() As String = {"idPreLinea", "idPedVentaLinea", "idAlVentaLin", "idFaVentaLin", "idPedCompraLinea", "idAlCompraLin", "idFaCompraLin"}
    Private idLinea As Integer
    ''' <summary>
    ''' Quantity of the line. The sum of the assigned quantities may not go above it.
    ''' </summary>
    Private Cantidad As Double
    ''' <summary>
    ''' Name of the line table. "id" &amp; TablaLin gives the RlPryPre column, which is concatenated
    ''' into the SQL text.
    ''' </summary>
    Private TablaLin As String
    ''' <summary>
    ''' Current assignments of this line. CargarProyectos reloads it, and Asignado sums it.
    ''' </summary>
    Private dtProyectos As DataTable
    Friend WithEvents GridProyectos As New DataGridView
    Friend WithEvents txtCantidad As New TextBox
    Friend WithEvents BtnAñadir As New Button
    Friend WithEvents BtnEliminar As New Button

    ''' <summary>
    ''' The controls are built in code, and the assignments load at once, so the quantity box opens
    ''' holding the amount still unassigned.
    ''' </summary>
    Public Sub New(ByVal pidCabecera As Integer, ByVal pidLinea As Integer, ByVal pCantidad As Double, ByVal pTablaCab As String, ByVal pTablaLin As String, Optional ByVal pDesLinea As String = "")
        idLinea = pidLinea
        Cantidad = pCantidad
        TablaLin = pTablaLin
        Text = "Asignación de proyectos / obras " & pDesLinea & " (cantidad " & pCantidad & ")"
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(520, 300)
        GridProyectos.SetBounds(12, 12, 496, 240)
        GridProyectos.ReadOnly = True
        GridProyectos.AllowUserToAddRows = False
        GridProyectos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        txtCantidad.SetBounds(12, 264, 100, 20)
        BtnAñadir.SetBounds(118, 262, 120, 25)
        BtnAñadir.Text = "Añadir proyecto"
        BtnEliminar.SetBounds(388, 262, 120, 25)
        BtnEliminar.Text = "Quitar proyecto"
        Controls.AddRange(New Control() {GridProyectos, txtCantidad, BtnAñadir, BtnEliminar})
        CargarProyectos()
    End Sub

    Private Function Conexion() As DATConSQLServer.ConexionSQLSERVER
        Dim con As New DATConSQLServer.ConexionSQLSERVER
        con.AgregarParametro("idLinea", idLinea)
        Return con
    End Function

    ''' <summary>
    ''' The query supplies 0 for null quantities, so every row adds a number. An empty table gives
    ''' 0.
    ''' </summary>
    Private Function Asignado() As Double
        Asignado = 0
        For Each fila As DataRow In dtProyectos.Rows
            Asignado += CDbl(fila("Cantidad"))
        Next
    End Function

    Private Sub CargarProyectos()
        dtProyectos = Conexion.CargarDataTable("SELECT RlPryPre.idRlPryPre, PryGestion.NumOficial, PryGestion.Nombre, ISNULL(RlPryPre.Cantidad, 0) AS Cantidad FROM RlPryPre INNER JOIN PryGestion ON RlPryPre.idPryGestion = PryGestion.idPryGestion WHERE RlPryPre.id" & TablaLin & " = @idLinea")
        GridProyectos.DataSource = dtProyectos
        ' For example, a line quantity of 10 with assignments of 4 and 3 leaves 3 in the box.
        txtCantidad.Text = (Cantidad - Asignado()).ToString
    End Sub

    Private Sub BtnAñadir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAñadir.Click
        Try
            Dim CantidadNueva As Double
            ' Text that does not parse, zero, negatives and overshoots are all rejected. With
            ' quantity 10 and 7 assigned, 3 passes but 3.5 fails, so an exact fill is allowed.
            If Not Double.TryParse(txtCantidad.Text, CantidadNueva) OrElse CantidadNueva <= 0 OrElse Asignado() + CantidadNueva > Cantidad Then
                MessageBox.Show("La cantidad debe ser mayor que 0 y no superar la cantidad pendiente de asignar (" & (Cantidad - Asignado()) & ").", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If
            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.TCConsulta, "PBuscar_prygestion 0, ''", "Seleccione Proyecto / Obra", "PryGestion")
            frm.ShowDialog(Me)
            ' Cancelling the search leaves FilaADevolver as Nothing, so nothing is inserted.
            If IsNothing(frm.FilaADevolver) Then Return
            Dim con As DATConSQLServer.ConexionSQLSERVER = Conexion()
            ' The new key is computed here and written as an explicit idRlPryPre value.
            con.AgregarParametro("id", New NEGFichas.General().CalcularIdMaximo("RlPryPre", NEGGeneral.General.tipoAcceso.Select_))
            con.AgregarParametro("idPryGestion", frm.FilaADevolver(0))
            con.AgregarParametro("Cantidad", CantidadNueva)
            con.EjecutarSQL("INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, id" & TablaLin & ") VALUES (@id, @idPryGestion, @Cantidad, @idLinea)")
            ' Reloading refreshes both the grid and the remaining quantity.
            CargarProyectos()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnAñadir_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        Try
            If GridProyectos.CurrentRow Is Nothing Then Return
            Dim con As DATConSQLServer.ConexionSQLSERVER = Conexion()
            con.AgregarParametro("idRlPryPre", GridProyectos.CurrentRow.Cells("idRlPryPre").Value)
            ' The row may also link lines of other documents through HerenciaPry, so only this
            ' line's column is cleared first.
            con.EjecutarSQL("UPDATE RlPryPre SET id" & TablaLin & " = NULL WHERE idRlPryPre = @idRlPryPre")
            ' The delete builds "idPreLinea IS NULL AND … AND idFaCompraLin IS NULL". A row still
            ' linked to another line therefore survives.
            con.EjecutarSQL("DELETE FROM RlPryPre WHERE idRlPryPre = @idRlPryPre AND " & String.Join(" IS NULL AND ", ColumnasLinea) & " IS NULL")
            CargarProyectos()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnEliminar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

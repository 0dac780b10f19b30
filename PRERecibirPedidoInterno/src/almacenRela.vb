''' <summary>
''' Warehouses a received internal-order line is served from: lists the active warehouses holding
''' the material with their stock; the user writes how much leaves each one and Aceptar keeps those
''' quantities in TmpEnvAlm (idMaterial, idAlmacen, Cantidad), which CREAR ENVIO reads and drops.
''' Used by PRERecibirPedidoInterno and PRERecibirPedidosInternos.
''' </summary>
Public Class almacenRela
    Inherits Form

    Friend WithEvents GridAlmacenes As DataGridView
    Friend WithEvents btnAceptar As Button
    Friend WithEvents btnCancelar As Button
    Private idMaterial As Integer
    Private Conexion As New DATConSQLServer.ConexionSQLSERVER
    Private dtAlmacenes As DataTable

    ''' <summary>
    ''' pCantidad only appears in the title, so the user sees the target while splitting it across
    ''' warehouses.
    ''' </summary>
    Public Sub New(ByVal pidMaterial As Integer, ByVal pCantidad As Integer)
        idMaterial = pidMaterial
        Me.Text = "Almacén de envío - cantidad " & pCantidad
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Size = New Size(520, 320)
        GridAlmacenes = New DataGridView
        GridAlmacenes.Dock = DockStyle.Fill
        GridAlmacenes.AllowUserToAddRows = False
        GridAlmacenes.AllowUserToDeleteRows = False
        GridAlmacenes.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        btnAceptar = New Button With {.Text = "Aceptar", .Dock = DockStyle.Bottom}
        ' Cancel closes the dialog with DialogResult.Cancel without touching TmpEnvAlm.
        btnCancelar = New Button With {.Text = "Cancelar", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel}
        Me.CancelButton = btnCancelar
        Me.Controls.Add(GridAlmacenes)
        Me.Controls.Add(btnAceptar)
        Me.Controls.Add(btnCancelar)
    End Sub

    Private Sub almacenRela_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Conexion.AgregarParametro("idMaterial", idMaterial)
            ' Cantidad starts at 0 on every row, so only rows the user edits pass the
            ' greater-than-zero test in Aceptar.
            dtAlmacenes = Conexion.CargarDataTable("SELECT Almacen.idAlmacen, Almacen.NomAlmacen, matAlmacen.Stock, CAST(0 AS float) AS Cantidad " & _
                                                   "FROM matAlmacen INNER JOIN Almacen ON matAlmacen.idAlmacen = Almacen.idAlmacen " & _
                                                   "WHERE matAlmacen.idMaterial = @idMaterial AND Almacen.Activo = 1")
            Conexion.Parametros.Clear()
            GridAlmacenes.DataSource = dtAlmacenes
            For Each col As DataGridViewColumn In GridAlmacenes.Columns
                ' Only Cantidad stays editable; warehouse name and stock are read-only.
                col.ReadOnly = col.Name <> "Cantidad"
            Next
            GridAlmacenes.Columns("idAlmacen").Visible = False
        Catch ex As Exception
            Conexion.Parametros.Clear()
            MessageBox.Show(ex.Message, "almacenRela_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Replaces this material's rows in TmpEnvAlm with the quantities written.</summary>
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' Commits a cell still being edited, so the last typed quantity reaches dtAlmacenes
            ' before the rows are read.
            GridAlmacenes.EndEdit()
            ' The table is created on first use, so the DELETE below has a table to run against.
            Conexion.EjecutarSQL("IF NOT EXISTS (select * from dbo.sysobjects where id = object_id(N'TmpEnvAlm') and type = 'U') " & _
                                 "CREATE TABLE [dbo].[TmpEnvAlm] ([idMaterial] [int] NOT NULL, [idAlmacen] [int] NOT NULL, [Cantidad] [float] NULL)")
            Conexion.AgregarParametro("idMaterial", idMaterial)
            ' Removes earlier choices for this material only. The inserts then replace them, and
            ' other materials' rows stay.
            Conexion.EjecutarSQL("DELETE FROM TmpEnvAlm WHERE idMaterial = @idMaterial")
            For Each fila As DataRow In dtAlmacenes.Rows
                ' Null, zero and negative quantities write no row, so entries of 0 and 3 insert
                ' just the 3.
                If Not IsDBNull(fila("Cantidad")) AndAlso CDbl(fila("Cantidad")) > 0 Then
                    Conexion.AgregarParametro("idAlmacen", fila("idAlmacen"))
                    Conexion.AgregarParametro("Cantidad", CDbl(fila("Cantidad")))
                    Conexion.EjecutarSQL("INSERT INTO TmpEnvAlm (idMaterial, idAlmacen, Cantidad) VALUES (@idMaterial, @idAlmacen, @Cantidad)")
                End If
            Next
            ' Reached only when every insert succeeds. After an exception the dialog stays open
            ' with its result unset.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

    ''' <summary>A quantity the grid's own parsing refuses, such as "1.500", is read as the program's boxes read it
    ''' and committed as a plain figure; other text stays refused.</summary>
    Private Sub GridAlmacenes_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles GridAlmacenes.DataError
        Dim cantidad As Double
        ' With no provider, TryParse uses the current culture and allows group separators. Where
        ' the dot groups thousands, 1.500 becomes 1500, and it is written back without grouping so
        ' the grid accepts it on EndEdit.
        If GridAlmacenes.IsCurrentCellInEditMode AndAlso Double.TryParse(GridAlmacenes.EditingControl.Text, Globalization.NumberStyles.Number, Nothing, cantidad) Then
            GridAlmacenes.EditingControl.Text = cantidad.ToString
            GridAlmacenes.EndEdit()
        End If
    End Sub

End Class

''' <summary>
''' Clients to add to a price list: the active clients not yet in TarClientes for the tariff, each
''' with a Seleccion box; Aceptar adds the ticked ones to TarClientes as agregarAllClientes of
''' Tarifa_F_General adds them all.
''' </summary>
Public Class FrmSeleccionCliente
    Inherits Form

    Friend WithEvents GridClientes As DataGridView
    Friend WithEvents TbtnAceptar As Button
    Friend WithEvents TBtnCancelar As Button
    ''' <summary>
    ''' The tariff that both filters the client list and receives the inserted TarClientes rows.
    ''' </summary>
    Private idTarifa As Integer
    Private negFicha As New NEGFichas.General
    ''' <summary>
    ''' One connection and one parameter list are shared by Load and Aceptar. Each handler clears
    ''' the list in its Finally so its parameters do not carry into the next query.
    ''' </summary>
    Private Conexion As New DATConSQLServer.ConexionSQLSERVER
    Private dtClientes As DataTable

    Public Sub New(ByVal Tarifa As Integer)
        idTarifa = Tarifa
        Me.Text = "Selección de clientes"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Size = New Size(520, 420)
        GridClientes = New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        GridClientes.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        TbtnAceptar = New Button With {.Text = "Aceptar", .Dock = DockStyle.Bottom}
        ' Setting Cancelar as CancelButton with DialogResult.Cancel makes both the button and Esc
        ' close the form with Cancel.
        TBtnCancelar = New Button With {.Text = "Cancelar", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel}
        Me.CancelButton = TBtnCancelar
        ' The grid is added first, so its Fill takes only the space left by the two buttons docked
        ' at the bottom.
        Me.Controls.Add(GridClientes)
        Me.Controls.Add(TbtnAceptar)
        Me.Controls.Add(TBtnCancelar)
    End Sub

    Private Sub FrmSeleccionCliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Conexion.AgregarParametro("idTarifa", idTarifa)
            ' Clients without a CliAnexo row drop out, because the WHERE requires
            ' idTipEstadoCliente = 1. Clients already in the tariff are excluded as well.
            dtClientes = Conexion.CargarDataTable("SELECT Cliente.idCliente, Cliente.Nombre FROM Cliente LEFT OUTER JOIN " & _
                                                  "CliAnexo ON Cliente.idCliente = CliAnexo.idCliente " & _
                                                  "WHERE CliAnexo.idTipEstadoCliente = 1 AND Cliente.idCliente NOT IN " & _
                                                  "(SELECT idCliente FROM TarClientes WHERE idTarifa = @idTarifa)")
            ' DefaultValue applies only to new rows, so the rows already loaded would hold DBNull.
            ' The loop sets them to False so that CBool in Aceptar does not fail.
            dtClientes.Columns.Add("Seleccion", GetType(Boolean)).DefaultValue = False
            For Each fila As DataRow In dtClientes.Rows
                fila("Seleccion") = False
            Next
            GridClientes.DataSource = dtClientes
            For Each col As DataGridViewColumn In GridClientes.Columns
                ' Only the Seleccion column is editable.
                col.ReadOnly = col.Name <> "Seleccion"
            Next
            ' idCliente stays in the DataTable for the INSERT but is hidden from the grid.
            GridClientes.Columns("idCliente").Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmSeleccionCliente_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

    ''' <summary>Adds each ticked client to the price list with Orden 0.</summary>
    Private Sub TbtnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbtnAceptar.Click
        Dim contador As Integer = 0
        Try
            ' Commits a tick still being edited, so the row values read below include it.
            GridClientes.EndEdit()
            For Each fila As DataRow In dtClientes.Rows
                If CBool(fila("Seleccion")) Then
                    ' The id is recalculated for each ticked row, after the previous row has been
                    ' inserted.
                    Conexion.AgregarParametro("idTarClientes", negFicha.CalcularIdMaximo("TarClientes", NEGGeneral.General.tipoAcceso.Normal))
                    Conexion.AgregarParametro("idTarifa", idTarifa)
                    Conexion.AgregarParametro("idCliente", fila("idCliente"))
                    Conexion.AgregarParametro("NombreCliente", fila("Nombre").ToString)
                    Conexion.EjecutarSQL("INSERT INTO TarClientes (idTarClientes, idTarifa, idCliente, NombreCliente, Orden) " & _
                                         "VALUES (@idTarClientes, @idTarifa, @idCliente, @NombreCliente, 0)")
                    contador += 1
                End If
            Next
            ' When nothing is ticked, answering No keeps the form open. Answering Yes closes it
            ' with OK even though nothing was added.
            If contador = 0 AndAlso MessageBox.Show("No ha seleccionado ningún cliente." & vbCrLf & "¿Desea salir de la Selección de clientes sin añadir ninguno?", "Selección Cliente - No seleccionado. ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.No Then Exit Sub
            If contador > 0 Then MessageBox.Show("Se han añadido " & contador & " clientes a la tarifa.", "Clientes añadidos correctamente", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ' An error stops the loop and leaves the form open, and the count of rows already
            ' inserted is not reported.
            MessageBox.Show(ex.Message, "TbtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            Conexion.Parametros.Clear()
        End Try
    End Sub

End Class

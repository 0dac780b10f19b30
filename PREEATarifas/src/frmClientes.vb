''' <summary>
''' Selection of the clients that the rate does not hold yet ("Añadir clientes" of EA_Tarifas):
''' the ticked ones are added to TarClientes, as frmObrasPry adds works/projects.
''' </summary>
Public Class frmClientes
    Inherits System.Windows.Forms.Form

    Friend WithEvents GC As New DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As New DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents KryptonPanelToolBarFicha As New ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TbtnAceptar As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TBtnCancelar As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TBtnMarcar As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents TBtnDesmarcar As New ComponentFactory.Krypton.Toolkit.KryptonButton

    Dim negficha As New NEGFichas.General
    Dim conexion As New DATConSQLServer.ConexionSQLSERVER
    Dim idTarifa As Integer

    ''' <summary>
    ''' The layout is built here in code. The grid is added before the toolbar panel, so WinForms
    ''' docks the panel to the top first and the filling grid takes only the space left below it.
    ''' </summary>
    Public Sub New(ByVal pidTarifa As Integer)
        idTarifa = pidTarifa
        Me.Text = "Selección Clientes"
        Me.ClientSize = New Size(700, 480)
        Me.StartPosition = FormStartPosition.CenterParent
        GC.MainView = GV
        GC.Dock = DockStyle.Fill
        KryptonPanelToolBarFicha.Dock = DockStyle.Top
        KryptonPanelToolBarFicha.Height = 28
        Dim x As Integer = 3
        ' The buttons are laid out left to right, each 100 px wide with a 4 px gap. That puts
        ' their left edges at x = 3, 107, 211 and 315.
        For Each b As ComponentFactory.Krypton.Toolkit.KryptonButton In New ComponentFactory.Krypton.Toolkit.KryptonButton() {TbtnAceptar, TBtnCancelar, TBtnMarcar, TBtnDesmarcar}
            b.Bounds = New Rectangle(x, 2, 100, 24)
            KryptonPanelToolBarFicha.Controls.Add(b)
            x += 104
        Next
        TbtnAceptar.Text = "Aceptar"
        TBtnCancelar.Text = "Cancelar"
        TBtnMarcar.Text = "Marcar todos"
        TBtnDesmarcar.Text = "Desmarcar todos"
        Me.Controls.Add(GC)
        Me.Controls.Add(KryptonPanelToolBarFicha)
    End Sub

    Private Sub frmClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conexion.AgregarParametro("idTarifa", idTarifa)
            ' Only clients not yet linked to this tariff in TarClientes are listed, sorted by
            ' name. Each row gets an unticked bit column Seleccion, which the Marcar buttons and
            ' Aceptar read.
            Dim dt As DataTable = conexion.CargarDataTable("SELECT CAST(0 AS bit) AS Seleccion, idCliente, Nombre, RazonSocial FROM Cliente WHERE idCliente NOT IN (SELECT idCliente FROM TarClientes WHERE idTarifa = @idTarifa) ORDER BY Nombre")
            ' When every client is already linked, the message is shown and the form closes from
            ' inside Load, so the user never gets the grid.
            If dt.Rows.Count > 0 Then
                GC.DataSource = dt
                GV.BestFitColumns()
            Else
                MessageBox.Show("Todos los clientes ya están asociados a esta tarifa.", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmClientes - Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub TBtnMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnMarcar.Click, TBtnDesmarcar.Click
        For i As Integer = 0 To GV.RowCount - 1
            GV.SetRowCellValue(i, "Seleccion", sender Is TBtnMarcar)
        Next
    End Sub

    ''' <summary>
    ''' Adds each ticked client to the rate (Orden 0) and closes; with none ticked it asks before
    ''' closing.
    ''' </summary>
    Private Sub TbtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnAceptar.Click
        Try
            Dim dt As DataTable = TryCast(GC.DataSource, DataTable)
            If dt Is Nothing Then Exit Sub
            ' PostEditor pushes the value of the checkbox being edited into the table. Without it,
            ' the last tick clicked could be missing from dt and that client would not be added.
            GV.PostEditor()
            Dim cont As Integer = 0
            For Each fila As DataRow In dt.Rows
                ' A null Seleccion counts as not ticked, so CBool never sees DBNull.
                If Not IsDBNull(fila("Seleccion")) AndAlso CBool(fila("Seleccion")) Then
                    ' A new id is requested from CalcularIdMaximo for each ticked row, right
                    ' before that row's insert.
                    conexion.AgregarParametro("idTarClientes", negficha.CalcularIdMaximo("TarClientes", NEGGeneral.General.tipoAcceso.FrameWork))
                    conexion.AgregarParametro("idCliente", fila("idCliente"))
                    conexion.AgregarParametro("NombreCliente", fila("Nombre").ToString)
                    conexion.EjecutarSQL("INSERT INTO TarClientes (idTarClientes, idTarifa, idCliente, NombreCliente, Orden) VALUES (@idTarClientes, @idTarifa, @idCliente, @NombreCliente, 0)")
                    cont += 1
                End If
            Next
            ' cont is the number of inserts done. For example, three ticked rows show "Se han
            ' añadido 3 clientes" and the form closes. With none ticked, answering No keeps the
            ' form open so the user can tick some.
            If cont > 0 Then
                MessageBox.Show("Se han añadido " & cont & " clientes a la tarifa.", "Clientes añadidos correctamente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            ElseIf MessageBox.Show("No se añadirá ningún cliente a la tarifa. No ha seleccionado ningún cliente." & vbCrLf & "¿Desea salir de la selección sin añadir ningún cliente?", "Selección Cliente - No seleccionado.", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmClientes - TbtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

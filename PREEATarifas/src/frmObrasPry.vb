' Lists obras/proyectos in a grid so the user can tick some and link them to the tariff passed to
' the constructor. On load, the TarifaSeleccionObraPry procedure fills the grid; the form closes
' when it returns no rows. On accept, the pending edit is committed and each ticked row gets a
' TarPryGestion row. anadirClientePry then adds that project's client to TarClientes, unless the
' client is already there. Both steps share idTarifa and the negficha business object.
Imports ComponentFactory.Krypton.Toolkit

Public Class frmObrasPry

#Region "Declaraciones de las variables y los objetos"

    ''' <summary>
    ''' Single business object used for every query, insert and key calculation in the form.
    ''' </summary>
    Dim negficha As New NEGFichas.General
    ''' <summary>
    ''' Tariff received in the constructor; every TarPryGestion and TarClientes row inserted here
    ''' carries it.
    ''' </summary>
    Dim idTarifa As Integer

#End Region

#Region "Constructores de la clase"

    ''' <summary>
    ''' Errors during construction are shown in a message box and not rethrown, so the caller still
    ''' gets a form.
    ''' </summary>
    Public Sub New(ByVal pidTarifa As Integer)
        Try
            Me.InitializeComponent()
            idTarifa = pidTarifa
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmObrasPry - Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    Private Sub frmObrasPry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        Try
            ' The procedure's result is bound directly. Ticks made in the grid therefore land in
            ' this same DataTable, which ComprobarSeleccionados later reads back from
            ' GC.DataSource.
            dt = negficha.EjecutarSelect("EXEC TarifaSeleccionObraPry ", NEGGeneral.General.tipoAcceso.FrameWork)
            If dt.Rows.Count > 0 Then
                GC.DataSource = dt
                GV.BestFitColumns()
            Else
                MessageBox.Show("Todas las obras/proyectos de clientes activos, están asociadas a una tarifa.", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmObrasPry - Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Código asociado al evento de los controles."

    Private Sub TBtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCancelar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmObrasPry - TBtnCancelar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes through the view, so the value reaches the bound DataTable; only rows the view
    ''' currently exposes (GV.RowCount) are touched.
    ''' </summary>
    Private Sub TBtnMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnMarcar.Click
        Try
            Dim i As Integer
            For i = 0 To GV.RowCount - 1
                GV.SetRowCellValue(i, "Seleccion", True)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmObrasPry - TBtnMarcar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnDesmarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnDesmarcar.Click
        Try
            Dim i As Integer
            For i = 0 To GV.RowCount - 1
                GV.SetRowCellValue(i, "Seleccion", False)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmObrasPry - TBtnDesmarcar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TbtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnAceptar.Click
        Try
            ' Pushes a checkbox still in edit mode into the DataTable first; without this the last
            ' tick made could be missed by ComprobarSeleccionados.
            GV.CloseEditor()
            GV.UpdateCurrentRow()
            ComprobarSeleccionados()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmObrasPry - TbtnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    Private Sub ComprobarSeleccionados()
        Dim dt As New DataTable
        Dim bool As Boolean
        Try
            ' When the table is empty nothing happens and the dialog stays open.
            dt = GC.DataSource
            If dt.Rows.Count > 0 Then

                bool = False
                Dim i As Integer

                ' First pass only decides whether any row is ticked; for example, three rows with
                ' only the second ticked leaves bool True.
                For i = 0 To dt.Rows.Count - 1
                    If dt.Rows(i).Item("Seleccion") Then
                        bool = True
                    End If
                Next
                'Si al menos hay un seleccionado:
                If bool = True Then
                    Dim cont As Integer
                    Dim pry As Integer
                    Dim idtarpry As Integer
                    For i = 0 To dt.Rows.Count - 1
                        If dt.Rows(i).Item("Seleccion") Then
                            pry = dt.Rows(i).Item("idPryGestion")
                            ' A new key is calculated for each ticked row just before its insert,
                            ' after the previous row's insert. For example, two ticked rows give
                            ' two key calculations, two inserts, cont = 2 and the message "Se han
                            ' añadido 2".
                            idtarpry = negficha.CalcularIdMaximo("TarPryGestion", NEGGeneral.General.tipoAcceso.FrameWork)
                            negficha.EjecutarSQL("INSERT INTO TarPryGestion (idTarPryGestion, idTarifa, idPryGestion) VALUES(" & idtarpry & ", " & idTarifa & ", " & pry & ") ", NEGGeneral.General.tipoAcceso.FrameWork)
                            cont = cont + 1
                            ' Unticking a row once it is inserted means that, if a later row fails
                            ' and the form stays open, pressing Aceptar again does not link the
                            ' earlier rows a second time.
                            dt.Rows(i).Item("Seleccion") = False
                            ' The client is handled only after the project link has been inserted.
                            anadirClientePry(pry)
                        End If
                    Next
                    MessageBox.Show("Se han añadido " & cont & " obras/proyectos a la tarifa.", "Obras/proyectos añadidos correctamente", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()
                Else
                    ' Choosing No keeps the dialog open so the user can still tick rows.
                    If MessageBox.Show("No se añadirá ninguna obra/proyecto a la tarifa. No ha seleccionado ninguna obra/proyecto." & vbCrLf & "¿Desea salir de la selección sin añadir ninguna obras/proyectos?", "Selección Obras/Proyectos - No seleccionado. ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmObrasPry - ComprobarSeleccionados", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub anadirClientePry(ByVal idPryGestion As Integer)
        Dim dt As New DataTable
        Try
            'Obtenemos los posibles clientes de la obra/proyecto:
            dt = negficha.EjecutarSelect("SELECT *, Cliente.Nombre as NomCliente FROM PryGestion LEFT OUTER JOIN Cliente ON PryGestion.idCliente=Cliente.idCliente WHERE idPryGestion=" & idPryGestion, NEGGeneral.General.tipoAcceso.FrameWork)
            If dt.Rows.Count > 0 Then
                If Not IsDBNull(dt.Rows(0).Item("idCliente")) Then
                    Dim idCliente As Integer = dt.Rows(0).Item("idCliente")
                    Dim nomCliente As String = dt.Rows(0).Item("NomCliente").ToString
                    'Comprobamos si el cliente de la pry ya está asociado a la tarifa:
                    Dim dtComprobacion As New DataTable
                    ' Duplicate guard: two projects of the same client add that client to the
                    ' tariff only once.
                    dtComprobacion = negficha.EjecutarSelect("SELECT * FROM TarClientes WHERE idTarifa=" & idTarifa & " AND idCliente=" & idCliente, NEGGeneral.General.tipoAcceso.FrameWork)
                    If dtComprobacion.Rows.Count < 1 Then
                        'Añadimos el cliente a la tarifa:
                        Dim idTarClientes As Integer = negficha.CalcularIdMaximo("TarClientes", NEGGeneral.General.tipoAcceso.FrameWork)
                        ' Apostrophes in the name are doubled so the text literal stays valid;
                        ' Orden is always inserted as 0.
                        negficha.EjecutarSQL("INSERT INTO TarClientes (idTarClientes, idTarifa, idCliente, NombreCliente, Orden) VALUES(" & idTarClientes & ", " & idTarifa & ", " & idCliente & ", '" & nomCliente.Replace("'", "''") & "', 0) ", NEGGeneral.General.tipoAcceso.FrameWork)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors here are shown but not rethrown, so ComprobarSeleccionados continues and
            ' still counts the project as added.
            MessageBox.Show(ex.Message, "frmObrasPry - anadirClientePry", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

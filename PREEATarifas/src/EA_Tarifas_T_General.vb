' Lets the user pick a tariff through a search dialog, then shows one of three lists for it
' (clients, works/projects or materials, chosen by radio buttons) and offers matching add, modify
' and delete actions in a drop-down. Every path computes a case string, then calls
' cargarGridTarifa to build and run a stored-procedure command for the grid and cargarAcciones to
' rebuild the drop-down items. The item Name values set there are the keys that EjecutarProceso
' upper-cases and switches on. Each action either opens an editing dialog or deletes the selected
' rows through negficha, then reloads the grid and menu for the same case. TxtTarifa_0 holds the
' tariff id that every step reads.
Option Strict Off
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports PREHerramientaBuscarAG

Public Class EA_Tarifas_T_General
    ''' <summary>
    ''' Data-access object shared by every SELECT and DELETE here; each call passes Supervisor
    ''' access.
    ''' </summary>
    Private negficha As New NEGFichas.General
    Private Sub BtnBuscarTarifa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarTarifa.Click
        Try
            ' Caso first carries "TARIFA" as both the search procedure's argument and the key
            ' column; after a row is chosen it is reused to hold the list case.
            Dim Caso As String = "TARIFA"
            Using fBuscar As New frmBuscar(frmBuscar.TipoCarga.BusquedaAG, "PEA_EA_Tarifas_T_General 0, " + Caso, Caso, "Tarifa")
            fBuscar.ShowDialog(Me)
            ' The returned row is used only when it is neither DBNull nor Nothing, so closing the
            ' dialog without a choice leaves the text boxes and grid unchanged.
            If fBuscar.FilaADevolver IsNot DBNull.Value Then
                If Not fBuscar.FilaADevolver Is Nothing Then
                    ' Column 0 goes into TxtTarifa_0, which all later commands read as the tariff
                    ' id; column 1 goes into TxtTarifa_1.
                    TxtTarifa_0.Text = fBuscar.FilaADevolver(0).ToString()
                    TxtTarifa_1.Text = fBuscar.FilaADevolver(1).ToString()

                    ' Clients take priority, then works/projects; with neither checked the list
                    ' falls back to materials.
                    If RBClientes.Checked = True Then
                        Caso = "CLIENTES"
                    ElseIf RBObraPry.Checked = True Then
                        Caso = "OBRAPRY"
                    Else
                        Caso = "MATERIALES"
                    End If
                    cargarGridTarifa(Caso)
                    cargarAcciones(Caso)
                End If
            End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarTarifa_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Private Sub cargarGridTarifa(ByVal Caso As String)
        Try
            ' No grid is loaded when the form's Name is "PREEjecutarAccionAdvGrid", and none while
            ' no tariff is chosen.
            If Me.Name <> "PREEjecutarAccionAdvGrid" Then
                If TxtTarifa_0.Text <> "" Then
                    ' These settings are made before RefrescarGrid is called so that the refresh
                    ' runs the procedure built here.
                    tipoPantalla = enumTipoPantalla.TipoProcedimiento
                    ControlAlmacen = False
                    ' The procedure name comes from the form's Name. For example, with Name
                    ' "EA_Tarifas_T_General", tariff 12 and case CLIENTES, the command is "EXEC
                    ' PEA_EA_Tarifas_T_General 12,'CLIENTES'". Text that is not numeric makes CInt
                    ' throw, and the message box below reports it.
                    NombreProc = "EXEC PEA_" & Me.Name & " " & CInt(TxtTarifa_0.Text) & "," & "'" & Caso & "'"
                    RefrescarGrid()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGridTarifa", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Changing the selection also raises this event on the radio button being cleared, which then
    ''' loads its fallback case; each of the three handlers decides only from its own Checked state.
    ''' </summary>
    Private Sub RBMateriales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBMateriales.CheckedChanged
        Try
            Dim Caso As String
            If RBMateriales.Checked = True Then
                Caso = "MATERIALES"
            Else
                Caso = "CLIENTES"
            End If
            cargarGridTarifa(Caso)
            cargarAcciones(Caso)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBMateriales_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the materials handler: CLIENTES when checked, MATERIALES otherwise.
    ''' </summary>
    Private Sub RBClientes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBClientes.CheckedChanged
        Try
            Dim Caso As String
            If RBClientes.Checked = True Then
                Caso = "CLIENTES"
            Else
                Caso = "MATERIALES"
            End If
            cargarGridTarifa(Caso)
            cargarAcciones(Caso)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBClientes_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern: OBRAPRY when checked, MATERIALES otherwise.
    ''' </summary>
    Private Sub RBObraPry_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBObraPry.CheckedChanged
        Try
            Dim Caso As String
            If RBObraPry.Checked = True Then
                Caso = "OBRAPRY"
            Else
                Caso = "MATERIALES"
            End If
            cargarGridTarifa(Caso)
            cargarAcciones(Caso)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RBObraPry_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the drop-down from scratch for the given case. An unknown case, such as "TARIFA",
    ''' matches no branch and leaves the current items in place.
    ''' </summary>
    Private Sub cargarAcciones(ByVal Caso As String)
        Try
            Select Case Caso
                Case "CLIENTES"
                    Me.CmBtnEjecutarProceso.Items.Clear()
                    Me.CmBtnEjecutarProceso.Items.Add("Añadir Clientes")
                    ' The Name is set by index straight after each Add, so the index must match
                    ' the order of the Add calls. "AnadirClientes" reaches EjecutarProceso and is
                    ' matched there as "ANADIRCLIENTES".
                    Me.CmBtnEjecutarProceso.Items(0).Name = "AnadirClientes"
                    Me.CmBtnEjecutarProceso.Items.Add("Eliminar Clientes")
                    Me.CmBtnEjecutarProceso.Items(1).Name = "EliminarClientes"
                Case "MATERIALES"
                    Me.CmBtnEjecutarProceso.Items.Clear()
                    Me.CmBtnEjecutarProceso.Items.Add("Añadir Materiales")
                    Me.CmBtnEjecutarProceso.Items(0).Name = "AnadirMateriales"
                    Me.CmBtnEjecutarProceso.Items.Add("Modificar Materiales")
                    Me.CmBtnEjecutarProceso.Items(1).Name = "ModificarMateriales"
                    Me.CmBtnEjecutarProceso.Items.Add("Eliminar Materiales")
                    Me.CmBtnEjecutarProceso.Items(2).Name = "EliminarMateriales"
                Case "OBRAPRY"
                    Me.CmBtnEjecutarProceso.Items.Clear()
                    Me.CmBtnEjecutarProceso.Items.Add("Añadir Obras/Proyectos")
                    Me.CmBtnEjecutarProceso.Items(0).Name = "AnadirObrasPry"
                    Me.CmBtnEjecutarProceso.Items.Add("Eliminar Obras/Proyectos")
                    Me.CmBtnEjecutarProceso.Items(1).Name = "EliminarObrasPry"
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarAcciones", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' The base implementation runs first. After that, every menu item is hidden and Caso is
    ''' matched case-insensitively against the item names set in cargarAcciones. Each branch
    ''' finishes by reloading the grid and menu for its own list so the result of the action is
    ''' shown.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(ByVal Caso As String)
        MyBase.EjecutarProceso(Caso)
        Try
            ' Hides the items once an action has been chosen; btnEjecutarProceso_Click makes them
            ' visible again.
            For i As Integer = 0 To Me.CmBtnEjecutarProceso.Items.Count - 1
                Me.CmBtnEjecutarProceso.Items(i).Visible = False
            Next
            Select Case Caso.ToUpper()
                Case "ANADIRCLIENTES"
                    Dim form As New frmClientes(TxtTarifa_0.Text)
                    form.ShowDialog()
                    form.Dispose()
                    cargarGridTarifa("CLIENTES")
                    cargarAcciones("CLIENTES")

                Case "ELIMINARCLIENTES"
                    ' For each selected row, the TarClientes row is deleted by its own id, then
                    ' the client's work/project links in this tariff are removed. The selected
                    ' rows must carry idTarClientes and idCliente, meaning the grid has to be
                    ' showing the CLIENTES list.
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        Dim index, idTarCliente, idCliente As Integer
                        For index = 0 To dtFilasSeleccionadas.Rows.Count - 1
                            idTarCliente = dtFilasSeleccionadas.Rows(index)("idTarClientes")
                            idCliente = dtFilasSeleccionadas.Rows(index)("idCliente")
                            negficha.EjecutarSQL("DELETE FROM TarClientes WHERE idTarClientes=" & idTarCliente, NEGGeneral.General.tipoAcceso.Supervisor)
                            EliminarTarPryCliente(idCliente)
                        Next
                        cargarGridTarifa("CLIENTES")
                        cargarAcciones("CLIENTES")
                    Else
                        MessageBox.Show("Ha de seleccionar algún cliente.", "Elimiar Cliente - Cancelado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End If

                Case "ANADIRMATERIALES"
                    Dim form As New frmMateriales(TxtTarifa_0.Text)
                    form.ShowDialog()
                    form.Dispose()
                    cargarGridTarifa("MATERIALES")
                    cargarAcciones("MATERIALES")

                Case "MODIFICARMATERIALES"
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        ' Passes the tariff id, the whole selection table and the "MODIFICAR" mode
                        ' to the calculation dialog.
                        Dim form As New frmCalcularMateriales(TxtTarifa_0.Text.ToString(), dtFilasSeleccionadas, "MODIFICAR")
                        form.ShowDialog()
                        form.Dispose()
                        cargarGridTarifa("MATERIALES")
                        cargarAcciones("MATERIALES")
                    Else
                        MessageBox.Show("Ha de seleccionar algún material.", "Modificar material - Cancelado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End If


                Case "ELIMINARMATERIALES"
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        Dim index, idTarLinea As Integer
                        For index = 0 To dtFilasSeleccionadas.Rows.Count - 1
                            ' Each selected material line is deleted by its idTarLineas value, one
                            ' statement per row.
                            idTarLinea = dtFilasSeleccionadas.Rows(index)("idTarLineas")
                            negficha.EjecutarSQL("DELETE FROM TarLineas WHERE idTarLineas=" & idTarLinea, NEGGeneral.General.tipoAcceso.Supervisor)
                        Next
                        cargarGridTarifa("MATERIALES")
                        cargarAcciones("MATERIALES")
                    Else
                        MessageBox.Show("Ha de seleccionar algún material.", "Elimiar material - Cancelado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End If

                Case "ANADIROBRASPRY"
                    Dim form As New frmObrasPry(TxtTarifa_0.Text)
                    form.ShowDialog()
                    form.Dispose()
                    cargarGridTarifa("OBRAPRY")
                    cargarAcciones("OBRAPRY")
                Case "ELIMINAROBRASPRY"
                    If dtFilasSeleccionadas.Rows.Count > 0 Then
                        ' Client cleanup for works/projects is handled in eliminarObrasPry, which
                        ' takes the current selection.
                        eliminarObrasPry(dtFilasSeleccionadas)
                        cargarGridTarifa("OBRAPRY")
                        cargarAcciones("OBRAPRY")
                    Else
                        MessageBox.Show("Ha de seleccionar alguna obra/proyecto.", "Elimiar obra/proyecto - Cancelado", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EjecutarProceso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Shows again the action items that EjecutarProceso hid.
    ''' </summary>
    Private Sub btnEjecutarProceso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEjecutarProceso.Click
        Try
            For i As Integer = 0 To Me.CmBtnEjecutarProceso.Items.Count - 1
                Me.CmBtnEjecutarProceso.Items(i).Visible = True
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnEjecutarProceso_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Every branch removes the selected TarPryGestion link. The client's TarClientes row is
    ''' removed as well only when the project exists, has a client, and no other TarPryGestion link
    ''' of this tariff points to a project of that same client.
    ''' </summary>
    Private Sub eliminarObrasPry(ByVal dtFilasSeleccionadas As DataTable)
        Try
            Dim index As Integer
            For index = 0 To dtFilasSeleccionadas.Rows.Count - 1
                ' A row with a null idPryGestion, a project that is not found, or a project
                ' without a client deletes only its TarPryGestion link.
                If Not IsDBNull(dtFilasSeleccionadas.Rows(index)("idPryGestion")) Then
                    Dim idPryGestion As Integer = dtFilasSeleccionadas.Rows(index)("idPryGestion")
                    Dim tbl As New DataTable
                    tbl = negficha.EjecutarSelect("SELECT * FROM PryGestion WHERE idPryGestion=" & idPryGestion, NEGGeneral.General.tipoAcceso.Supervisor)
                    If tbl.Rows.Count > 0 Then
                        If Not IsDBNull(tbl.Rows(0)("idCliente")) Then
                            Dim idCliente As Integer = tbl.Rows(0)("idCliente")
                            Dim tbl2 As New DataTable
                            ''mirar si hay alguna obra del mismo cliente dentro de la tarifa
                            tbl2 = negficha.EjecutarSelect("SELECT TarPryGestion.idPryGestion FROM " _
                            & "TarPryGestion INNER JOIN PryGestion ON TarPryGestion.idPryGestion=PryGestion.idPryGestion WHERE " _
                            & "TarPryGestion.idPryGestion<>" & idPryGestion & " AND PryGestion.idCliente=" & idCliente _
                            & " AND TarPryGestion.idTarifa=" & CInt(TxtTarifa_0.Text), NEGGeneral.General.tipoAcceso.Supervisor)
                            ' tbl2 lists the other links in this tariff whose project belongs to
                            ' the same client, excluding the project being removed. For example,
                            ' if client 7 has projects 10 and 11 in tariff 5 and both are
                            ' selected, then at 10 the link to 11 still exists, so only the link
                            ' is deleted. At 11 the link to 10 is already gone, so the client's
                            ' TarClientes row is removed too. This works because each delete runs
                            ' immediately.
                            If tbl2.Rows.Count > 0 Then
                                ''si tiene hay mas obras del mismo clientes no se borra el cliente de la tarifa
                                negficha.EjecutarSQL("DELETE FROM TarPryGestion WHERE idTarPryGestion=" & CInt(dtFilasSeleccionadas.Rows(index)("idTarPryGestion")), NEGGeneral.General.tipoAcceso.Supervisor)
                            Else
                                ''borrar la obra/proyecto de la tarifa si no hay mas del mismo cliente
                                negficha.EjecutarSQL("DELETE FROM TarPryGestion WHERE idTarPryGestion=" & CInt(dtFilasSeleccionadas.Rows(index)("idTarPryGestion")), NEGGeneral.General.tipoAcceso.Supervisor)
                                ''borrar el cliente de la tarifa
                                negficha.EjecutarSQL("DELETE FROM TarClientes WHERE idCliente=" & idCliente & " AND idTarifa=" & CInt(TxtTarifa_0.Text), NEGGeneral.General.tipoAcceso.Supervisor)
                            End If
                        Else
                            negficha.EjecutarSQL("DELETE FROM TarPryGestion WHERE idTarPryGestion=" & CInt(dtFilasSeleccionadas.Rows(index)("idTarPryGestion")), NEGGeneral.General.tipoAcceso.Supervisor)
                        End If
                    Else
                        negficha.EjecutarSQL("DELETE FROM TarPryGestion WHERE idTarPryGestion=" & CInt(dtFilasSeleccionadas.Rows(index)("idTarPryGestion")), NEGGeneral.General.tipoAcceso.Supervisor)
                    End If
                Else
                    negficha.EjecutarSQL("DELETE FROM TarPryGestion WHERE idTarPryGestion=" & CInt(dtFilasSeleccionadas.Rows(index)("idTarPryGestion")), NEGGeneral.General.tipoAcceso.Supervisor)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "eliminarObrasPry", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''borrar los registros de TarPryGestion que sean obras/proyectos del cliente y esten en la tarifa
    Private Sub EliminarTarPryCliente(ByVal idCli As Integer)
        ' Called once per client from the ELIMINARCLIENTES branch, after that client's TarClientes
        ' row has been deleted.
        Dim tbl As New DataTable
        Try
            ' The join selects the links of this tariff whose project belongs to the client; each
            ' one is then deleted by idTarPryGestion.
            tbl = negficha.EjecutarSelect("SELECT * FROM TarPryGestion INNER JOIN PryGestion ON TarPryGestion.idPryGestion=PryGestion.idPryGestion WHERE idCliente=" & idCli & " AND idTarifa=" & CInt(TxtTarifa_0.Text), NEGGeneral.General.tipoAcceso.Supervisor)
            If tbl.Rows.Count > 0 Then
                Dim index, idTarPryGestion As Integer
                For index = 0 To tbl.Rows.Count - 1
                    idTarPryGestion = tbl.Rows(index)("idTarPryGestion")
                    negficha.EjecutarSQL("DELETE FROM TarPryGestion WHERE idTarPryGestion=" & idTarPryGestion, NEGGeneral.General.tipoAcceso.Supervisor)
                Next
            End If
        Catch ex As Exception
            ' Errors are shown here and not rethrown, so the caller's loop goes on to the next
            ' selected client.
            MessageBox.Show(ex.Message, "EliminarTarPryCliente", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
End Class

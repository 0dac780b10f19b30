' Links materials and clients to the tariff whose id is in idTabla, and reports materials this
' tariff shares with other active tariffs on the same project. Each menu action first runs a query
' through negFicha to check whether anything is still unlinked. Only then does it open a selection
' window or, for clients, ask for confirmation and insert TarClientes rows directly. Every query
' is SQL text with idTabla concatenated in, so idTabla must already hold the tariff's id. The
' duplicate check gathers its findings in an in-memory table and opens a dialog only when at least
' one exists.
Imports CLP
Imports NEGFichas.General
Imports NEGGeneral.General
Imports PREFormFicha
Imports PREFormTablaTipo


Partial Public Class Tarifa_F_General
    Inherits FormFicha

#Region "DCL - Declaraciones"

#End Region

#Region "MET - Metodos"

    Private Sub CMSMaterial_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMaterial.ItemClicked

        Select Case e.ClickedItem.Name.ToUpper.ToString
            Case "TSMIALLMAT"

                CMSMaterial.Visible = False ' Para que no salga el menu al mostrar la ventana
                Dim Hay As Boolean
                ' The check runs before any window opens, so a tariff that already holds every
                ' eligible material gets a message instead of a window with nothing to offer.
                Hay = comprobarMaterialesNoAsociados()

                If Hay = True Then
                    Dim dtbTodosMateriales As New DataTable

                    Dim frmMaterials As New FrmAllMaterials(idTabla, "TODOS", dtbTodosMateriales)
                    frmMaterials.ShowDialog()

                Else
                    MessageBox.Show("Todos los materiales estan asociados a esta tarifa.", "No hay materiales para asociar.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Case "TSMISELMAT"

                CMSMaterial.Visible = False ' Para que no salga el menu al mostrar la ventana

                Dim Hay As Boolean
                Hay = comprobarMaterialesNoAsociados()
                If Hay = True Then
                    Dim frmSelMaterials As New FrmSeleccionMaterial(idTabla)
                    frmSelMaterials.ShowDialog()

                Else
                    MessageBox.Show("Todos los materiales estan asociados a esta tarifa.", "No hay materiales para asociar.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Returns True when at least one material is for sale (Venta = 1), has an active state, and
    ''' has no TarLineas row for this tariff. Only the row count is used.
    ''' </summary>
    Private Function comprobarMaterialesNoAsociados() As Boolean
        Dim Hay As Boolean
        Dim dtbTodosMateriales As New DataTable

        ' The WHERE test on TipEstadoMaterial.Activo drops materials that have no matching state
        ' row, because a null Activo never equals 1. The outer join to that table therefore
        ' behaves like an inner join here.
        dtbTodosMateriales = negFicha.EjecutarSelect("SELECT * " & _
                                                    "FROM TipEstadoMaterial RIGHT OUTER JOIN " & _
                                                    "Material ON TipEstadoMaterial.idTipEstadoMaterial = Material.idTipEstadoMaterial LEFT OUTER JOIN " & _
                                                    "SubFamilia RIGHT OUTER JOIN " & _
                                                    "MatAnexo ON SubFamilia.idSubFamilia = MatAnexo.idSubFamilia LEFT OUTER JOIN " & _
                                                    "MtrFamilia ON MatAnexo.idMtrFamilia = MtrFamilia.idMtrFamilia LEFT OUTER JOIN " & _
                                                    "MtrTipo ON MatAnexo.idMtrTipo = MtrTipo.idMtrTipo ON Material.idMaterial = MatAnexo.idMaterial " & _
                                                    "WHERE (Material.Venta=1) AND  (TipEstadoMaterial.Activo = 1)  AND MATERIAL.IDMATERIAL NOT IN( " & _
                                                    "   SELECT IDMATERIAL " & _
                                                    "   FROM TARLINEAS " & _
                                                    "   WHERE IDTARIFA=" & idTabla & " )", tipoAcceso.Normal)
        ' Example: if the only active sale materials are 5 and 7 and both already have lines in
        ' this tariff, the query returns zero rows and the method returns False.
        If dtbTodosMateriales.Rows.Count > 0 Then
            Hay = True
        Else
            Hay = False
        End If

        Return Hay
    End Function

#End Region

#Region "pruebas de cortes + clientes"

#Region "Clientes"

    ''' <summary>
    ''' Opens the client context menu at the current mouse pointer. Its items are handled in
    ''' CMSClientes_ItemClicked.
    ''' </summary>
    Private Sub TbtnAllClientes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbtnAllClientes.Click
        Try
            CMSClientes.Show(Cursor.Position)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TbtnAllClientes_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' TSMIALL adds every remaining active client after a confirmation; TSMISELECCION opens
    ''' FrmSeleccionCliente so clients can be chosen one by one. Both first check that some client
    ''' is still unlinked, and other items are ignored.
    ''' </summary>
    Private Sub CMSClientes_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSClientes.ItemClicked

        Select Case e.ClickedItem.Name.ToUpper.ToString

            Case "TSMIALL"
                CMSClientes.Visible = False ' Para que no salga el menu al mostrar la ventana
                Dim Hay As Boolean
                Hay = comprobarClientesNoAsociados()

                If Hay = True Then
                    AllClientes()
                Else

                    MessageBox.Show("Todos los clientes estan asociados a esta tarifa.", "No hay clientes para asociar.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Case "TSMISELECCION"
                CMSClientes.Visible = False ' Para que no salga el menu al mostrar la ventana
                Dim Hay As Boolean
                Hay = comprobarClientesNoAsociados()

                If Hay = True Then
                    Dim frmSelClientes As New FrmSeleccionCliente(idTabla)
                    frmSelClientes.ShowDialog()

                Else

                    MessageBox.Show("Todos los clientes estan asociados a esta tarifa.", "No hay clientes para asociar.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
        End Select

    End Sub


    ''' <summary>
    ''' True when some client with state 1 is not yet in TarClientes for this tariff. The state
    ''' column is unqualified here, while agregarAllClientes filters on CliAnexo.idTipEstadoCliente.
    ''' </summary>
    Private Function comprobarClientesNoAsociados() As Boolean
        Dim Hay As Boolean
        Dim dtbTodosClientes As New DataTable

        dtbTodosClientes = negFicha.EjecutarSelect("SELECT * FROM CLIENTE LEFT OUTER JOIN " &
                                                   "CLIANEXO ON CLIENTE.IDCLIENTE=CLIANEXO.IDCLIENTE " &
                                                   "WHERE IDTIPESTADOCLIENTE=1 AND CLIENTE.IDCLIENTE NOT IN( " &
                                                   "   SELECT IDCLIENTE " &
                                                   "   FROM TARCLIENTES " &
                                                   "   WHERE IDTARIFA=" & idTabla & " )", tipoAcceso.Normal)
        If dtbTodosClientes.Rows.Count > 0 Then
            Hay = True
        Else
            Hay = False
        End If

        Return Hay
    End Function

    ''' <summary>
    ''' The inserts happen only if the user answers Yes. Any exception is shown as a message rather
    ''' than passed up to the menu handler.
    ''' </summary>
    Private Sub AllClientes()
        Try
            If (MessageBox.Show("¿Desea agregar a esta tarifa todos los clientes activos?", "Tarifa - Agregar Clientes Activos", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes) Then
                agregarAllClientes()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TbtnAllClientes_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds an exclusion filter from the clients already on the tariff, selects the active
    ''' clients that remain, and inserts one TarClientes row per client. Errors are caught and shown
    ''' in a message box.
    ''' </summary>
    Private Sub agregarAllClientes()
        Dim dtCliTarifas As New DataTable
        Dim strCampos As String = Nothing
        Try
            dtCliTarifas = negFicha.EjecutarSelect("SELECT * FROM TarClientes WHERE idTarifa=" & idTabla, tipoAcceso.Normal)
            ' With no existing rows, strCampos stays Nothing. Concatenating Nothing in VB adds an
            ' empty string, so the later query keeps only the state filter.
            If dtCliTarifas.Rows.Count > 0 Then
                For i As Integer = 0 To dtCliTarifas.Rows.Count - 1
                    If i = 0 Then
                        ' Example: existing clients 3 and 8 give " AND (Cliente.idCliente <> 3)
                        ' AND (Cliente.idCliente <> 8) ", which is appended to the WHERE clause
                        ' below.
                        strCampos = " AND (Cliente.idCliente <> " & dtCliTarifas.Rows(i)("idCliente").ToString & ") "
                    Else
                        strCampos = strCampos & " AND (Cliente.idCliente <> " & dtCliTarifas.Rows(i)("idCliente").ToString & ") "
                    End If
                Next
            End If

            Dim dtClientes As New DataTable
            ' The WHERE condition on CliAnexo requires a matching annex row, so clients without
            ' one are never added, despite the LEFT OUTER JOIN.
            dtClientes = negFicha.EjecutarSelect("SELECT Cliente.idCliente, Cliente.Nombre " & _
                                                 "FROM Cliente LEFT OUTER JOIN " & _
                                                 "CliAnexo ON Cliente.idCliente = CliAnexo.idCliente " & _
                                                 "WHERE (CliAnexo.idTipEstadoCliente = 1) " & strCampos, tipoAcceso.Normal)
            If dtClientes.Rows.Count > 0 Then
                Dim newId As Integer
                For i As Integer = 0 To dtClientes.Rows.Count - 1
                    ' A new id is requested for every row rather than once before the loop, since
                    ' each inserted row needs its own idTarClientes.
                    newId = negFicha.CalcularIdMaximo("TarClientes", tipoAcceso.Normal)
                    ' Apostrophes in the client name are doubled so the name stays inside its
                    ' quoted SQL literal. Orden is always written as 0 for rows added in bulk.
                    negFicha.EjecutarSQL("INSERT INTO TarClientes " & _
                                         "(idTarClientes, idTarifa, idCliente, NombreCliente, Orden) " & _
                                         "VALUES ( " & newId & ", " & _
                                         " " & idTabla & ", " & _
                                         " " & dtClientes.Rows(i)("idCliente") & ", " & _
                                         " '" & dtClientes.Rows(i)("Nombre").ToString.Replace("'", "''") & "', " & _
                                         "0) ", tipoAcceso.Normal)
                Next
                MessageBox.Show("Clientes activos añadidos a la tarifa.", "Tarifa - Agregar Clientes Activos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No hay más clientes activos que poder añadir a la tarifa.", "Tarifa - Agregar Clientes Activos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "agregarAllClientes", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#End Region

#Region "Validación Materiales de Tarifa y Tarifa de las obras"

    ''' <summary>
    ''' Finds active tariffs other than this one that share a project (idPryGestion) with it. For
    ''' each such tariff-project pair, it lists the materials present in both tariffs. Each match
    ''' becomes one row holding the tariff, the material, the project's client, its official number
    ''' and its name, and the rows are shown in frmMaterialTarifaObraDuplicados. All columns are
    ''' typed String, so the integer ids are stored as text.
    ''' </summary>
    Private Sub comprobarMaterialesTarifaObra()
        Dim dtComprobarMateriales As New DataTable

        dtComprobarMateriales.Columns.Add("idTarifa", Type.GetType("System.String"))
        dtComprobarMateriales.Columns.Add("desTarifa", Type.GetType("System.String"))
        dtComprobarMateriales.Columns.Add("idMaterial", Type.GetType("System.String"))
        dtComprobarMateriales.Columns.Add("desMaterial", Type.GetType("System.String"))
        dtComprobarMateriales.Columns.Add("Cliente", Type.GetType("System.String"))
        dtComprobarMateriales.Columns.Add("NumOficial", Type.GetType("System.String"))
        dtComprobarMateriales.Columns.Add("desPry", Type.GetType("System.String"))


        Dim dt As New DataTable
        ' A tariff appears once for each project it shares with this one, so the same material can
        ' be reported several times under different projects.
        dt = negFicha.EjecutarSelect("SELECT TARPRYGESTION.IDTARIFA, TARIFA.NOMBRE, TARPRYGESTION.idPryGestion " & _
                                     "FROM TARPRYGESTION INNER JOIN TARIFA ON TARPRYGESTION.IDTARIFA=TARIFA.IDTARIFA " & _
                                     "WHERE IDPrygestion in (SELECT IDPRYGESTION " & _
                                                            "FROM TARPRYGESTION " & _
                                                            "WHERE IDTARIFA=" & idTabla & ") " & _
                                     "AND TARPRYGESTION.IDTARIFA <> " & idTabla & " " & _
                                     "AND TARIFA.ACTIVA=1 ", tipoAcceso.Normal)

        If dt.Rows.Count > 0 Then
            Dim i As Integer

            For i = 0 To dt.Rows.Count - 1

                Dim dtMaterial As New DataTable
                Dim idTarifa As Integer
                Dim nombreTarifa As String
                Dim idPryGestion As Integer

                idTarifa = dt.Rows(i).Item("idTarifa")
                nombreTarifa = dt.Rows(i).Item("nombre")
                idPryGestion = dt.Rows(i).Item("idPryGestion")


                ' Example: if this tariff and tariff 12 both list material 55 and share project 4,
                ' this query for tariff 12 returns the line for 55. Lines with idMaterial -1 in
                ' this tariff never count as shared.
                dtMaterial = negFicha.EjecutarSelect("SELECT * " & _
                                              "FROM TARLINEAS " & _
                                              "WHERE IDTARIFA=" & idTarifa & " " & _
                                              "AND IDMATERIAL IN (SELECT IDMATERIAL " & _
                                                    "FROM TARLINEAS " & _
                                                    "WHERE IDTARIFA=" & idTabla & " " & _
                                                    "AND IDMATERIAL<>-1)", tipoAcceso.Normal)


                If dtMaterial.Rows.Count > 0 Then
                    For j As Integer = 0 To dtMaterial.Rows.Count - 1
                        Dim idMaterial As Integer
                        Dim desMaterial As String
                        idMaterial = dtMaterial.Rows(j).Item("idMaterial")
                        desMaterial = dtMaterial.Rows(j).Item("descripcion")

                        Dim dtCliente As New DataTable
                        Dim Cliente As String
                        Dim NumOficial As String
                        Dim desPry As String

                        ' The LEFT OUTER JOIN still returns the project row when it has no client;
                        ' the client name columns are then null. The lookup repeats for each
                        ' material, although its result depends only on idPryGestion.
                        dtCliente = negFicha.EjecutarSelect("SELECT Cliente.nombre, Cliente.RazonSocial, PryGestion.NumOficial, PryGestion.Nombre as desPry " & _
                                                            "FROM PryGestion LEFT OUTER JOIN Cliente ON PryGestion.idCliente=Cliente.idCliente " & _
                                                            "WHERE idPryGestion=" & idPryGestion, tipoAcceso.Normal)

                        If dtCliente.Rows.Count > 0 Then

                            ' ToString turns a database null into an empty string, so a null or
                            ' blank Nombre falls back to RazonSocial. The same test substitutes
                            ' "---" for a missing number or project name.
                            If dtCliente.Rows(0).Item("Nombre").ToString = "" Then
                                Cliente = dtCliente.Rows(0).Item("RazonSocial").ToString
                            Else
                                Cliente = dtCliente.Rows(0).Item("Nombre")
                            End If

                            If dtCliente.Rows(0).Item("NumOficial").ToString = "" Then
                                NumOficial = "---"
                            Else
                                NumOficial = dtCliente.Rows(0).Item("NumOficial")
                            End If

                            If dtCliente.Rows(0).Item("desPry").ToString = "" Then
                                desPry = "---"
                            Else
                                desPry = dtCliente.Rows(0).Item("desPry")
                            End If


                            dtComprobarMateriales.Rows.Add(idTarifa, nombreTarifa, idMaterial, desMaterial, Cliente, NumOficial, desPry)
                        Else
                            ' If no PryGestion row matches the id, the material is still reported,
                            ' with "---" in all three project columns.
                            dtComprobarMateriales.Rows.Add(idTarifa, nombreTarifa, idMaterial, desMaterial, "---", "---", "---")
                        End If

                    Next
                End If
            Next

            ' The dialog opens only when at least one shared material was found; otherwise the
            ' method ends without showing anything.
            If dtComprobarMateriales.Rows.Count > 0 Then
                Dim frmDuplicado As New frmMaterialTarifaObraDuplicados(dtComprobarMateriales)
                frmDuplicado.ShowDialog()
            End If
        End If
    End Sub

#End Region

End Class

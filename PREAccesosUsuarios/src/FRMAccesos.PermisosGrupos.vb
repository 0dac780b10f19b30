Partial Public Class FRMAccesos
    Inherits Form

    ''' <summary>
    ''' Runs only while the per-user option is checked. It reads idCfgUsuario from the selected
    ''' DataRowView into IDGrupoActualAccesos, which the cascade, update and insert routines place
    ''' into their SQL as the owner id. It then reloads the children and permissions of the selected
    ''' program node, so switching user refreshes the view without reselecting a node.
    ''' </summary>
    Private Sub cmbUsuariosGrupoAccesos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUsuariosGrupoAccesos.SelectedIndexChanged
        Try
            If Not rbUsuario.Checked Then Exit Sub
            Dim Dato As DataRowView = CType(cmbUsuariosGrupoAccesos.SelectedItem, DataRowView)
            IDGrupoActualAccesos = Dato.Item("idCfgUsuario").ToString
            TDBGPermisos.Splits(0).Caption = "Permisos para el Usuario : " & cmbUsuariosGrupoAccesos.Text
            ' With no node selected, nothing is reloaded, but the owner id and the grid caption
            ' have still changed.
            If Not IsNothing(TRProgramas.SelectedNode) Then
                CargarHijosTree(TRProgramas.SelectedNode.Tag)
                CargarDatosPermisos(TRProgramas.SelectedNode.Tag)
                TRProgramas.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbUsuariosGrupoAccesos_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked, and that case does nothing here.
    ''' When it is checked, the handler shows the user combo, greys the whole-group option, and
    ''' points TablaGrupoUsuario and TablaPrin at CfgRUsuCam and CfgUsuario. Later permission SQL
    ''' then reads and writes per-user rows keyed on idCfgUsuario.
    ''' </summary>
    Private Sub rbUsuario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUsuario.CheckedChanged
        Try
            If rbUsuario.Checked = True Then
                cmbUsuariosGrupoAccesos.Visible = True
                lblUsuariosGrupoAccesos.Visible = True
                rbUsuario.ForeColor = Color.Black
                rbTodoElGrupo.ForeColor = Color.Gray
                TDBGPermisos.Splits(0).Caption = "Permisos para el Usuario : " & cmbUsuariosGrupoAccesos.Text
                TablaGrupoUsuario = "CfgRUsuCam"
                TablaPrin = "CfgUsuario"
                ' The combo handler is called directly after the table names are set, so the
                ' reload of owner id and permissions runs with the per-user table pair already in
                ' place.
                cmbUsuariosGrupoAccesos_SelectedIndexChanged(sender, e)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "rbUsuario_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one top-level node for each CfgCampo row with no parent, ordered by Orden. Text is
    ''' NombreExterno (column 1) and Tag is idCfgCampo (column 0); later handlers pass that Tag on
    ''' as the id to load children and permissions. Existing nodes are not removed, so each call
    ''' appends another set of roots.
    ''' </summary>
    Private Sub CargarTree()
        Try
            Dim Dt As New DataTable
            Dt = NegFichas.EjecutarSelect("SELECT    idCfgCampo,            NombreExterno " &
                                          " FROM      CfgCampo " &
                                          " WHERE     (idCfgCampoPadre IS NULL) ORDER BY Orden ", NEGGeneral.General.tipoAcceso.Configuracion)

            Dim trNodo As TreeNode
            For i As Integer = 0 To Dt.Rows.Count - 1
                trNodo = New TreeNode
                trNodo.Text = Dt.Rows(i).Item(1)
                trNodo.Tag = Dt.Rows(i).Item(0)
                ' Image 0 marks the selected node. Roots use image 1 and children loaded by
                ' CargarHijosTree use image 2.
                trNodo.SelectedImageIndex = 0
                trNodo.ImageIndex = 1
                TRProgramas.Nodes.Add(trNodo)
                ' Sets the default relation table once for each root row. If the query returns no
                ' rows, TablaGrupoUsuario is left as it was.
                TablaGrupoUsuario = "CfgRUsuCam"
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarHijosTR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads children lazily. CfgCampo is queried only when the selected node has no child nodes
    ''' yet, so a node's children are fetched once and reused on later selections. idPadre decides
    ''' which rows are read, while the new nodes are always attached under TRProgramas.SelectedNode.
    ''' A field with no children in CfgCampo keeps Nodes.Count at 0, so it queries again each time
    ''' it is selected.
    ''' </summary>
    Private Sub CargarHijosTree(ByVal idPadre As Integer)
        Try

            ' Both callers check that SelectedNode is not Nothing before calling, so trPadre is
            ' set when reached from them.
            Dim trPadre As TreeNode = TRProgramas.SelectedNode
            If trPadre.Nodes.Count = 0 Then
                Dim Dt As New DataTable
                Dt = NegFichas.EjecutarSelect("SELECT    idCfgCampo,            NombreExterno " &
                                              " FROM      CfgCampo " &
                                              " WHERE     (idCfgCampoPadre = " & idPadre & ") ORDER BY Orden ", NEGGeneral.General.tipoAcceso.Configuracion)
                Dim trHijo As TreeNode
                For i As Integer = 0 To Dt.Rows.Count - 1
                    trHijo = New TreeNode
                    trHijo.Text = CType(Dt.Rows(i).Item(1), String)
                    trHijo.Tag = Dt.Rows(i).Item(0)
                    trHijo.SelectedImageIndex = 0
                    trHijo.ImageIndex = 2
                    trPadre.Nodes.Add(trHijo)
                Next
                ' The node is expanded right after filling, so the new level shows without a
                ' second click.
                trPadre.Expand()
                TRProgramas.Refresh()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarHijosTree", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same sequence as the user combo handler: lazy-load the children of the clicked
    ''' node, then its permissions. The Tag holds idCfgCampo and reaches the Integer parameters
    ''' through implicit conversion.
    ''' </summary>
    Private Sub TRProgramas_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TRProgramas.AfterSelect
        Try

            If Not IsNothing(TRProgramas.SelectedNode) Then
                CargarHijosTree(TRProgramas.SelectedNode.Tag)
                CargarDatosPermisos(TRProgramas.SelectedNode.Tag)
                TRProgramas.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TRProgramas_AfterSelect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the Name of the selected KryptonPage. The main access page does nothing, the
    ''' user/group management page collapses the group edit panel, and the security page reloads the
    ''' user grid. A page with any other name is ignored.
    ''' </summary>
    Private Sub krNavAccesos_SelectedPageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krNavAccesos.SelectedPageChanged
        Dim PaginaActual As String
        PaginaActual = CType(krNavAccesos.SelectedPage, ComponentFactory.Krypton.Navigator.KryptonPage).Name

        Select Case PaginaActual
            Case "krControlAccesos" 'Interfaz principal del Control de Accesos

            Case "krGestionUsuariosGrupos"
                SplitContainer6.Panel2Collapsed = True
            Case "KrSeguridadGeneral"
                cargarGridUsuarios()
        End Select
    End Sub

    ''' <summary>
    ''' Walks the CfgCampo subtree under IDPadre depth first. For every descendant it sets Columna
    ''' to Permiso in TablaGrupoUsuario for the owner IDGrupoActualAccesos, updating the existing
    ''' row or inserting one. IDPadre itself is not written here, and recursion stops at fields with
    ''' no children. Example: parent 10 has children 11 and 12, and 11 has child 13; rows are
    ''' written for 11, then 13, then 12.
    ''' </summary>
    Private Sub Actualizar_Permisos_En_Cascada(ByVal Permiso As Integer, ByVal IDPadre As Integer, ByVal Columna As String)

        Dim Dt As New DataTable
        Dt = NegFichas.EjecutarSelect("SELECT     idCfgCampo " & _
                                      "FROM         CfgCampo " & _
                                      "WHERE     (idCfgCampoPadre = " & IDPadre & ") ", NEGGeneral.General.tipoAcceso.Configuracion)

        For i As Integer = 0 To Dt.Rows.Count - 1

            Dim _idCampo As Integer = Dt.Rows(i).Item(0)

            Dim DtRCampo As New DataTable
            ' Column names come from the current table pair. With CfgRUsuCam and CfgUsuario this
            ' selects idCfgRUsuCam where idCfgCampo is the child id and idCfgUsuario is the
            ' current owner.
            DtRCampo = NegFichas.EjecutarSelect("SELECT     id" & TablaGrupoUsuario & _
                                                " FROM         " & TablaGrupoUsuario & _
                                                " WHERE     (idCfgCampo = " & _idCampo & ")" & _
                                                " AND (id" & TablaPrin & " = " & IDGrupoActualAccesos & ") ", NEGGeneral.General.tipoAcceso.Configuracion)

            ' Only the first matching row is updated. If several rows exist for the same field and
            ' owner, the others keep their old value.
            If DtRCampo.Rows.Count > 0 Then

                'ACTUALIZAR
                ActualizarSeguridad(Columna, Permiso, DtRCampo.Rows(0).Item(0))
            Else

                'INSERTAR
                InsertarSeguridad(Columna, Permiso, _idCampo)
            End If

            ' Recursion happens after this child's own row is written, so a child is always
            ' written before its descendants.
            Actualizar_Permisos_En_Cascada(Permiso, _idCampo, Columna)
        Next

    End Sub

    ''' <summary>
    ''' Sets one column on the single relation row whose key column, idTablaGrupoUsuario, equals
    ''' Filtro. Columna and Filtro are placed into the SQL text as given. Example: Columna C,
    ''' Permiso 1 and Filtro 57 on CfgRUsuCam give UPDATE CfgRUsuCam SET C= 1 WHERE idCfgRUsuCam
    ''' =57.
    ''' </summary>
    Private Sub ActualizarSeguridad(ByVal Columna As String, ByVal Permiso As Integer, ByVal Filtro As String)
        Dim SQL As String
        SQL = "UPDATE " & TablaGrupoUsuario & " SET  "
        SQL = SQL & " " & Columna & "= " & Permiso & "   "
        SQL = SQL & "WHERE id" & TablaGrupoUsuario & " =" & Filtro
        NegFichas.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.Configuracion)
    End Sub

    ''' <summary>
    ''' Creates a relation row holding only the owner id (column idTablaPrin, value
    ''' IDGrupoActualAccesos), the field id and the one permission column. Other columns take their
    ''' values from the table definition. The column list names no primary-key column of its own,
    ''' unlike the CfgRUsuGru inserts below, which supply one from CalcularIdMaximo.
    ''' </summary>
    Private Sub InsertarSeguridad(ByVal Columna As String, ByVal Permiso As Integer, ByVal IDCampo As Integer)
        Dim SQL As String
        SQL = "INSERT INTO " & TablaGrupoUsuario & " ( [id" & TablaPrin & "],  [idCfgCampo],  "
        SQL = SQL & " [" & Columna & "] )"
        SQL = SQL + "VALUES ( "
        SQL = SQL & " " & IDGrupoActualAccesos & " ,   " & IDCampo & " ,  "
        SQL = SQL + " " & Permiso & " )"
        NegFichas.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.Configuracion)
    End Sub

    ''' <summary>
    ''' Inserts a placeholder CfgGrupo row at once, using the next id and no name, then opens the
    ''' edit panel. The accept button later fills name and department with an UPDATE. Cancel deletes
    ''' the row because NuevoGrupo is True, so a nameless group exists in the database while the
    ''' panel is open.
    ''' </summary>
    Private Sub KrNuevoGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrNuevoGrupo.Click
        Try
            NuevoGrupo = True
            txtIDGrupo.Text = NegFichas.CalcularIdMaximo("CfgGrupo", NEGGeneral.General.tipoAcceso.Configuracion)
            txtNombreGrupo.Text = ""
            CargarDepartamentos()
            ' IDGrupoActualGestion moves to the new id so that accept and cancel target the
            ' placeholder row, not the group selected in the combo.
            IDGrupoActualGestion = CInt(txtIDGrupo.Text)
            NegFichas.EjecutarSQL("INSERT INTO CfgGrupo (IDCfgGrupo) VALUES (" & IDGrupoActualGestion & ")", NEGGeneral.General.tipoAcceso.Configuracion)
            SplitContainer6.Panel2Collapsed = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "krModificarGrupo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields by column position from the row of IDGrupoActualGestion: 0 is the id, 1 the
    ''' name, 2 the department. If the row no longer exists, Rows(0) throws and the message box
    ''' reports it.
    ''' </summary>
    Private Sub krModificarGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krModificarGrupo.Click
        Dim Dt As New DataTable
        Try

            NuevoGrupo = False

            Dt = NegFichas.EjecutarSelect("SELECT * FROM CfgGrupo WHERE IDCfgGrupo=" & IDGrupoActualGestion, NEGGeneral.General.tipoAcceso.Configuracion)
            txtIDGrupo.Text = Dt.Rows(0).Item(0)
            txtNombreGrupo.Text = Dt.Rows(0).Item(1)
            ' Departments are bound before SelectedValue is assigned, because the value can only
            ' match an item once the combo has its data source. A NULL department leaves whatever
            ' item the binding selected.
            CargarDepartamentos()
            If Not IsDBNull(Dt.Rows(0).Item(2)) Then
                cmbDepartamento.SelectedValue = Dt.Rows(0).Item(2)
            End If

            SplitContainer6.Panel2Collapsed = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "krModificarGrupo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Departments come from the Datos access type, while all group tables here use Configuracion.
    ''' DisplayMember and ValueMember are set before DataSource, so the binding uses them from the
    ''' start.
    ''' </summary>
    Private Sub CargarDepartamentos()
        Dim Dt As New DataTable
        Try
            Dt = NegFichas.EjecutarSelect("SELECT * FROM TIPDEPARTAMENTO ", NEGGeneral.General.tipoAcceso.Datos)
            cmbDepartamento.DisplayMember = "DesTIPDEPARTAMENTO"
            cmbDepartamento.ValueMember = "idTIPDEPARTAMENTO"
            cmbDepartamento.DataSource = Dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarDepartamentos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The delete runs only when the user answers Yes, and it removes only the CfgGrupo row of
    ''' IDGrupoActualGestion. Both group combos are then rebound so neither keeps listing the
    ''' deleted group.
    ''' </summary>
    Private Sub KrEliiminarGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrEliiminarGrupo.Click
        Try
            Dim Resultado As String = (MessageBox.Show("¿Esta seguro que desea eliminar el Grupo " & cmbGruposGestion.Text & "?", "Eliminar Grupo", MessageBoxButtons.YesNo, MessageBoxIcon.Information))
            If Resultado = vbYes Then
                NegFichas.EjecutarSQL("DELETE FROM CfgGrupo WHERE idCfgGrupo=" & IDGrupoActualGestion, NEGGeneral.General.tipoAcceso.Configuracion)
                CargarGrupos(cmbGruposAccesos)
                CargarGrupos(cmbGruposGestion)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KrEliiminarGrupo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Serves both new and modified groups, because a new group already has its placeholder row.
    ''' Single quotes in the name are doubled for the SQL literal, so O'Neil is stored through
    ''' 'O''Neil'. The department id is appended as an unquoted value.
    ''' </summary>
    Private Sub KrAceptarGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrAceptarGrupo.Click
        Try
            NegFichas.EjecutarSQL("UPDATE CfgGrupo SET Nombre='" & txtNombreGrupo.Text.Replace("'", "''") & "', " & _
            "   idTipDepartamento=" & cmbDepartamento.SelectedValue & " WHERE IDCfgGrupo=" & IDGrupoActualGestion & " ", NEGGeneral.General.tipoAcceso.Configuracion)

            CargarGrupos(cmbGruposAccesos)
            CargarGrupos(cmbGruposGestion)
            SplitContainer6.Panel2Collapsed = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KrAceptarGrupo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' For a new group, deletes the placeholder row and sets IDGrupoActualGestion back to column 0
    ''' of the group selected in the combo. When modifying, nothing is written. The panel collapses
    ''' in both cases.
    ''' </summary>
    Private Sub KrCancelarGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrCancelarGrupo.Click
        If NuevoGrupo = True Then
            NegFichas.EjecutarSQL("DELETE FROM CfgGrupo WHERE IDCfgGrupo=" & IDGrupoActualGestion & "", NEGGeneral.General.tipoAcceso.Configuracion)
            Dim dato As DataRowView = CType(cmbGruposGestion.SelectedItem, DataRowView)
            IDGrupoActualGestion = dato.Item(0).ToString
        End If
        SplitContainer6.Panel2Collapsed = True
    End Sub

#Region "Gestion de grupos y usuarios"
    ''' <summary>
    ''' Sets the managed group from column 0 of the selected row, then reloads both grids. Together
    ''' the grids split CfgUsuario into the group's members and all other users.
    ''' </summary>
    Private Sub cmbGruposGestion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGruposGestion.SelectedIndexChanged
        Dim Dato As DataRowView = CType(cmbGruposGestion.SelectedItem, DataRowView)
        IDGrupoActualGestion = Dato.Item(0).ToString
        CargarUsuariosGrupoActual()
        CargarUsuariosLibres()
        TDBGUsuariosLibres.Splits(0).Caption = "Usuarios que NO pertenecen al Grupo " & cmbGruposGestion.Text
        TDBGUsuariosGrupo.Splits(0).Caption = "Usuarios que pertenecen al Grupo " & cmbGruposGestion.Text
    End Sub

    ''' <summary>
    ''' Column 0 holds the membership key idCfgRUsuGru and is hidden. The remove buttons delete by
    ''' this key, not by user id.
    ''' </summary>
    Private Sub CargarUsuariosGrupoActual()
        Dim Dt As New DataTable
        Dt = NegFichas.EjecutarSelect("SELECT   CfgRUsuGru.idCfgRUsuGru, " & _
                                      "         CfgUsuario.Usuario " & _
                                      "FROM     CfgRUsuGru INNER JOIN " & _
                                      "         CfgUsuario ON CfgRUsuGru.idCfgUsuario = CfgUsuario.idCfgUsuario " & _
                                      "WHERE    (CfgRUsuGru.idCfgGrupo =" & IDGrupoActualGestion & ") ", NEGGeneral.General.tipoAcceso.Configuracion)
        TDBGUsuariosGrupo.DataSource = Dt
        TDBGUsuariosGrupo.Splits(0).DisplayColumns(0).Visible = False
    End Sub

    ''' <summary>
    ''' Lists users with no CfgRUsuGru row for the current group. The hidden column 0 is
    ''' idCfgUsuario, which the add buttons read from the current row.
    ''' </summary>
    Private Sub CargarUsuariosLibres()
        Dim Dt As New DataTable
        Dt = NegFichas.EjecutarSelect("SELECT     idCfgUsuario, Usuario" & _
                                        " FROM         CfgUsuario" & _
                                        " WHERE     (NOT (idCfgUsuario IN" & _
                                                        "            (SELECT   CfgRUsuGru.idCfgUsuario " & _
                                                        "            FROM     CfgRUsuGru " & _
                                                        "            WHERE    CfgRUsuGru.idCfgGrupo = " & IDGrupoActualGestion & "))) ", NEGGeneral.General.tipoAcceso.Configuracion)
        TDBGUsuariosLibres.DataSource = Dt
        TDBGUsuariosLibres.Splits(0).DisplayColumns(0).Visible = False
    End Sub

    ''' <summary>
    ''' Adds the user on the current row of the free-users grid to the group, with a new membership
    ''' key from CalcularIdMaximo. Reloading both grids then moves that user across.
    ''' </summary>
    Private Sub btnOcultarUna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOcultarUna.Click
        NegFichas.EjecutarSQL(" INSERT INTO CfgRUsuGru (IDCfgRUsuGru, idCfgGrupo, IdCfgUsuario) VALUES (" & NegFichas.CalcularIdMaximo("CfgRUsuGru", NEGGeneral.General.tipoAcceso.Configuracion) & _
                              ",   " & IDGrupoActualGestion & _
                              ",  " & TDBGUsuariosLibres.Columns(0).CellText(TDBGUsuariosLibres.Row) & ")", NEGGeneral.General.tipoAcceso.Configuracion)
        CargarUsuariosGrupoActual()
        CargarUsuariosLibres()
    End Sub

    ''' <summary>
    ''' Starts at the first row and, on each pass, inserts the current row's user and then advances.
    ''' The loop bound is read once at entry, and the grids reload only after the loop, so it walks
    ''' the list as it was before any insert. The key is computed again for every insert. Example:
    ''' three free users give three inserts, each with the key calculated after the previous one.
    ''' </summary>
    Private Sub btnOcultarTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOcultarTodas.Click
        TDBGUsuariosLibres.MoveFirst()
        For i As Integer = 0 To TDBGUsuariosLibres.RowCount - 1
            NegFichas.EjecutarSQL(" INSERT INTO CfgRUsuGru (IDCfgRUsuGru, idCfgGrupo, IdCfgUsuario) VALUES (" & NegFichas.CalcularIdMaximo("CfgRUsuGru", NEGGeneral.General.tipoAcceso.Configuracion) & _
                              ",   " & IDGrupoActualGestion & _
                              ",  " & TDBGUsuariosLibres.Columns(0).CellText(TDBGUsuariosLibres.Row) & ")", NEGGeneral.General.tipoAcceso.Configuracion)
            TDBGUsuariosLibres.MoveNext()
        Next
        CargarUsuariosGrupoActual()
        CargarUsuariosLibres()
    End Sub

    ''' <summary>
    ''' Deletes the membership row identified by the hidden key on the current row, so the user
    ''' reappears in the free list after the reload.
    ''' </summary>
    Private Sub btnVerUna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerUna.Click
        NegFichas.EjecutarSQL("DELETE FROM CfgRUsuGru WHERE IDCfgRUsuGru= " & TDBGUsuariosGrupo.Columns(0).CellText(TDBGUsuariosGrupo.Row), NEGGeneral.General.tipoAcceso.Configuracion)
        CargarUsuariosGrupoActual()
        CargarUsuariosLibres()
    End Sub

    ''' <summary>
    ''' Follows the same cursor pattern as the add-all button, deleting each membership row in turn
    ''' before both grids reload once.
    ''' </summary>
    Private Sub btnVerTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerTodas.Click
        TDBGUsuariosGrupo.MoveFirst()
        For i As Integer = 0 To TDBGUsuariosGrupo.RowCount - 1
            NegFichas.EjecutarSQL("DELETE FROM CfgRUsuGru WHERE IDCfgRUsuGru= " & TDBGUsuariosGrupo.Columns(0).CellText(TDBGUsuariosGrupo.Row), NEGGeneral.General.tipoAcceso.Configuracion)
            TDBGUsuariosGrupo.MoveNext()
        Next
        CargarUsuariosGrupoActual()
        CargarUsuariosLibres()
    End Sub
#End Region


    ''' <summary>
    ''' Clears the edit fields (Text_0 is not cleared), opens the edit panel, and disables the user
    ''' list and the agenda box. idPersonal of -1 means no person has been chosen yet;
    ''' cargarGridAgendasVisibles and later guardarAgendasVisibles use it unless the personnel
    ''' search sets a real id.
    ''' </summary>
    Private Sub KRNuevoUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRNuevoUsuario.Click
        Try
            NuevoUsuario = True

            Text_1.Text = ""
            Text_2.Text = ""
            Text_3.Text = ""
            Text_4.Text = ""
            txtPersonal.Text = ""
            txtRepetirPass.Text = ""
            SplitContainer9.Panel2Collapsed = False
            gbUsuarios.Enabled = False
            gbAgendas.Enabled = False
            idPersonal = -1
            cargarGridAgendasVisibles()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KRNuevoUsuario_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as double-clicking a row in the user grid: the fields are filled from the focused
    ''' row, and agenda editing is enabled for that user's person.
    ''' </summary>
    Private Sub KRModificarUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRModificarUsuario.Click
        rellenarText()
        NuevoUsuario = False
        SplitContainer9.Panel2Collapsed = False
        gbUsuarios.Enabled = False
        cargarGridAgendasVisibles()
        gvAgenda.OptionsBehavior.Editable = True
        gbAgendas.Enabled = True
    End Sub

    ''' <summary>
    ''' Deletes IDUsuarioActual, which row focus changes and rellenarText keep pointing at the
    ''' focused user.
    ''' </summary>
    Private Sub KREliminarUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KREliminarUsuario.Click
        eliminarUsuario(IDUsuarioActual)
    End Sub

    ''' <summary>
    ''' Writes nothing to the database. It restores the user list and closes the panel, and the
    ''' fields keep their contents.
    ''' </summary>
    Private Sub KRCancelarUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRCancelarUsuario.Click
        gbUsuarios.Enabled = True
        SplitContainer9.Panel2Collapsed = True
        gvAgenda.OptionsBehavior.Editable = False
        gbAgendas.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves in this order: validate, save the user row, rewrite the agenda rows for idPersonal,
    ''' then reload the user grid. idPersonal comes from rellenarText, row focus, or the personnel
    ''' search.
    ''' </summary>
    Private Sub KRAceptarUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRAceptarUsuario.Click
        If Not validar() Then Exit Sub
        SplitContainer9.Panel2Collapsed = True
        gbUsuarios.Enabled = True
        If NuevoUsuario Then
            crearUsuario()
        Else
            modificarUsuario()
        End If
        guardarAgendasVisibles()
        cargarGridUsuarios()
        gvAgenda.OptionsBehavior.Editable = False
        gbAgendas.Enabled = False

        If GVUsuarios.FocusedRowHandle = 0 Then
            cargarGridAgendasVisibles()
        End If
    End Sub

    ''' <summary>
    ''' The new id comes from CalcularIdMaximo and is stored in IDUsuarioActual before the insert.
    ''' The INSERT has no column list, so the values go by position: id, then Text_1 to Text_4.
    ''' modificarUsuario maps Text_1 to Text_4 to Usuario, Password, idPersonal and Nick. CInt on
    ''' Text_3 throws for non-numeric text before any SQL runs.
    ''' </summary>
    Private Sub crearUsuario()
        IDUsuarioActual = NegFichas.CalcularIdMaximo("CFGUSUARIO", NEGGeneral.General.tipoAcceso.Configuracion)
        Try
            SQL = "INSERT INTO CFGUSUARIO VALUES(" & _
                    IDUsuarioActual & ",'" & _
                    Text_1.Text.Replace("'", "''") & "','" & _
                    Text_2.Text.Replace("'", "''") & "'," & _
                    CInt(Text_3.Text) & ",'" & _
                    Text_4.Text.Replace("'", "''") & "')"
            NegFichas.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.Configuracion)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearUsuario", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Updates the row of IDUsuarioActual, doubling single quotes in the string fields. A
    ''' non-numeric Text_3 makes CInt throw before the statement is sent, and the message box shows
    ''' the error.
    ''' </summary>
    Private Sub modificarUsuario()
        Try
            SQL = " UPDATE CFGUSUARIO SET  " & _
                  "Usuario='" & Text_1.Text.Replace("'", "''") & "',  " & _
                  "Password='" & Text_2.Text.Replace("'", "''") & "', " & _
                  "idPersonal=" & CInt(Text_3.Text) & ", " & _
                  "Nick='" & Text_4.Text.Replace("'", "''") & "' " & _
                  " WHERE idCfgUsuario=" & IDUsuarioActual
            NegFichas.EjecutarSQL(SQL, NEGGeneral.General.tipoAcceso.Configuracion)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearUsuario", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the search dialog over PERSONAL. A row is taken only if one is returned and its first
    ''' column is not empty; closing without a choice leaves the fields unchanged. Column 0 becomes
    ''' both Text_3 and idPersonal, and columns 1 to 3 are joined with spaces as the display name,
    ''' following the column order of SELECT * on PERSONAL.
    ''' </summary>
    Private Sub BtnBuscarPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal.Click
        Try

            Dim frmPersonal As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.SQL, "SELECT * FROM PERSONAL", "Buscar Personal", "Personal")
            frmPersonal.ShowDialog()
            If Not frmPersonal.FilaADevolver Is Nothing AndAlso frmPersonal.FilaADevolver(0).ToString <> "" Then
                Text_3.Text = frmPersonal.FilaADevolver(0).ToString
                idPersonal = frmPersonal.FilaADevolver(0)
                txtPersonal.Text = frmPersonal.FilaADevolver(1).ToString & " " & frmPersonal.FilaADevolver(2).ToString & " " & frmPersonal.FilaADevolver(3).ToString
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarPersonal_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class

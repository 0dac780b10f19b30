Imports System
Imports System.Data
Public Class MtrTipo_F_General
    Inherits PREFormFicha.FormFicha

    Dim NegocioGeneral As New NEGGeneral.General
    Dim NegFicha As New NEGFichas.General
    Dim cadenaSql As String
    ''' <summary>
    ''' Holds the last search button clicked. It starts as a new button with no name set, so the
    ''' Activated handler does nothing until Busqueda_Click has stored a real button here.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton

#Region "Crud Subfamilias"
    ''' <summary>
    ''' Clears TBDGSubFamilia and, only when idTablaRel is not empty, fills it with the id and name
    ''' of every subfamily whose idMtrFamilia equals idTablaRel. With an empty idTablaRel the grid
    ''' stays cleared. Errors are shown in a message box and are not passed on, so callers carry on
    ''' after a failed load.
    ''' </summary>
    Private Sub CargarSubFamilias()
        Dim Datatable_GridSF As New DataTable
        Dim cadenaSql As String
        Try
            TBDGSubFamilia.ClearFields()
            If idTablaRel <> "" Then
                cadenaSql = " SELECT idSubFamilia,Nombre " & _
                      " FROM SubFamilia " & _
                      " WHERE ( SubFamilia.idMtrFamilia = " & idTablaRel & ")"
                NegFicha.CargarGrid(Me.TBDGSubFamilia, cadenaSql, 0, 0, 0, "", False)
                ' Hides the id column. EnlazarDatosSubFamilia and EliminarSubFamilia still read
                ' the id from this hidden column 0 through CellText, so it must remain the first
                ' column of the query.
                TBDGSubFamilia.Splits(0).DisplayColumns(0).Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar SubFamilias", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the subfamily buttons between edit mode and normal mode by button name. The name is
    ''' upper-cased, so "normal" and "NORMAL" both match. New shows Aceptar, which inserts, and
    ''' Modificar shows Guardar, which updates. Both show Cancelar and hide New, Modify and Delete.
    ''' Every other listed name restores the normal set, and an unlisted name changes nothing.
    ''' </summary>
    Private Sub EstadoButton(ByVal NombreBoton As String)
        Select Case NombreBoton.ToUpper
            Case "BTNNUEVASUBFAMILIA"
                Me.BtnAceptarSubFamilia.Visible = True
                Me.BtnCancelarSubFamilia.Visible = True

                Me.BtnNuevaSubFamilia.Visible = False
                Me.BtnModificarSubFamilia.Visible = False
                Me.BtnEliminarSubFamilia.Visible = False

            Case "BTNMODIFICARSUBFAMILIA"
                Me.BtnGuardarSubFamilia.Visible = True
                Me.BtnCancelarSubFamilia.Visible = True
                Me.BtnNuevaSubFamilia.Visible = False
                Me.BtnModificarSubFamilia.Visible = False
                Me.BtnEliminarSubFamilia.Visible = False
            Case "BTNCANCELARSUBFAMILIA"
                Me.BtnNuevaSubFamilia.Visible = True
                Me.BtnModificarSubFamilia.Visible = True
                Me.BtnEliminarSubFamilia.Visible = True

                Me.BtnGuardarSubFamilia.Visible = False
                Me.BtnCancelarSubFamilia.Visible = False
                Me.BtnAceptarSubFamilia.Visible = False

            Case "BTNGUARDARSUBFAMILIA"
                Me.BtnNuevaSubFamilia.Visible = True
                Me.BtnModificarSubFamilia.Visible = True
                Me.BtnEliminarSubFamilia.Visible = True

                Me.BtnGuardarSubFamilia.Visible = False
                Me.BtnCancelarSubFamilia.Visible = False
                Me.BtnAceptarSubFamilia.Visible = False
            Case "BTNACEPTARSUBFAMILIA"
                Me.BtnNuevaSubFamilia.Visible = True
                Me.BtnModificarSubFamilia.Visible = True
                Me.BtnEliminarSubFamilia.Visible = True

                Me.BtnGuardarSubFamilia.Visible = False
                Me.BtnCancelarSubFamilia.Visible = False
                Me.BtnAceptarSubFamilia.Visible = False
            Case "NORMAL"
                Me.BtnNuevaSubFamilia.Visible = True
                Me.BtnModificarSubFamilia.Visible = True
                Me.BtnEliminarSubFamilia.Visible = True

                Me.BtnGuardarSubFamilia.Visible = False
                Me.BtnAceptarSubFamilia.Visible = False
                Me.BtnCancelarSubFamilia.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Runs the same subfamily query as the grid but returns the rows as a DataTable. On any
    ''' exception it returns an empty table, so callers treat a failed query as a family with zero
    ''' subfamilies: modify and delete are disabled, and the delete prompt is skipped.
    ''' </summary>
    Private Function DatosTBDGridSubFamilia() As DataTable
        Dim DtSubFamilia As New DataTable
        Try
            DtSubFamilia = NegFicha.EjecutarSelect(" SELECT idSubFamilia,Nombre " & _
                             " FROM SubFamilia " & _
                             " WHERE ( SubFamilia.idMtrFamilia = " & idTablaRel & ")", 0)
            Return DtSubFamilia
        Catch ex As Exception
            Return New DataTable
        End Try
    End Function

    ''' <summary>
    ''' Shows or hides the three edit boxes and the label of one table. Callers always pair two
    ''' calls, showing one table's boxes and hiding the other's, so only one set is visible at a
    ''' time.
    ''' </summary>
    Private Sub EstadoCajasTab(ByVal NombreTabla As String, ByVal Estado As Boolean)
        Select Case NombreTabla.ToUpper
            Case "MTRFAMILIA"
                Me.txtmtrfamilia_0.Visible = Estado
                Me.txtmtrfamilia_1.Visible = Estado
                Me.txtmtrfamilia_2.Visible = Estado
                Me.lblfamilia.Visible = Estado
            Case "SUBFAMILIA"
                Me.subfamilia_0.Visible = Estado
                Me.subfamilia_1.Visible = Estado
                Me.subfamilia_2.Visible = Estado
                Me.lblsubfamilia.Visible = Estado
        End Select
    End Sub

    ''' <summary>
    ''' Inserts a subfamily from the edit boxes. subfamilia_0 holds the id that
    ''' BtnNuevaSubFamilia_Click took from CalcularIdMaximo, and subfamilia_1 holds idTablaRel. CLng
    ''' throws on non-numeric text, which is caught here, so the grid is not reloaded and the error
    ''' only shows as a message. Single quotes in the name are doubled, so a'b is sent as 'a''b'.
    ''' </summary>
    Private Sub GuardarSubFamilia()
        Try
            NegFicha.EjecutarSQL(" INSERT INTO SubFamilia  " & _
                                 " ([idSubFamilia], [idMtrFamilia], [Nombre]) " & _
                                 " VALUES(" & CLng(Me.subfamilia_0.Text) & "," & CLng(Me.subfamilia_1.Text) & ",'" & Me.subfamilia_2.Text.Replace("'", "''") & "')", 0)
            CargarSubFamilias()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Guardar SubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the subfamily selected in the grid into the edit boxes. It reads the id from the
    ''' hidden column 0 of the current row, queries the family's subfamilies again and fills the
    ''' boxes from the row with that id. The family box is set from idTablaRel, not from the row. If
    ''' no row matches, the boxes keep their previous text.
    ''' </summary>
    Private Sub EnlazarDatosSubFamilia()
        Dim DtSubFamilia As New DataTable
        Try
            If Me.TBDGSubFamilia.RowCount > 0 Then
                Dim Id As Integer
                Dim idaux As Integer
                ' CInt of the cell text throws if the current row has no numeric id; the Catch
                ' below then reports it.
                Id = CInt(Me.TBDGSubFamilia.Columns(0).CellText(Me.TBDGSubFamilia.Row))
                DtSubFamilia = DatosTBDGridSubFamilia()
                For idaux = 0 To DtSubFamilia.Rows.Count - 1
                    If DtSubFamilia.Rows(idaux).Item(0) = Id Then
                        Me.subfamilia_0.Text = CInt(DtSubFamilia.Rows(idaux).Item(0))
                        Me.subfamilia_1.Text = idTablaRel
                        Me.subfamilia_2.Text = DtSubFamilia.Rows(idaux).Item(1).ToString
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Enlazar Datos SubFamilia ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the name and family of the row whose id is in subfamilia_0. The id is assigned its
    ''' own value, so the key does not change: with 7 in the box the statement reads SET
    ''' idSubFamilia = 7 ... WHERE ( idSubFamilia = 7 ). Failures are caught here and shown, so
    ''' callers cannot see them.
    ''' </summary>
    Private Sub ActualizarSubFamilia()
        Try
            NegFicha.EjecutarSQL(" UPDATE SubFamilia " & _
                    " SET idSubFamilia = " & CLng(Me.subfamilia_0.Text) & _
                    ",     idMtrFamilia = " & CLng(Me.subfamilia_1.Text) & _
                    ",     Nombre = '" & subfamilia_2.Text.Replace("'", "''") & "'" & _
                    " WHERE ( idSubFamilia = " & CLng(Me.subfamilia_0.Text) & ") ", 0)
            CargarSubFamilias()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Actualizar SubFamilia ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the grid's current row, using the id in its hidden column 0. The grid is reloaded
    ''' even when it had no rows and nothing was deleted.
    ''' </summary>
    Private Sub EliminarSubFamilia()
        Try
            If Me.TBDGSubFamilia.RowCount > 0 Then
                Dim Id As Integer

                Id = CInt(Me.TBDGSubFamilia.Columns(0).CellText(Me.TBDGSubFamilia.Row))
                NegFicha.EjecutarSQL(" DELETE FROM SubFamilia " & _
                                " WHERE ( idSubFamilia = " & Id & ")", 0)
            End If
            CargarSubFamilias()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EliminarSubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Eventos-Subfamilia"

    ''' <summary>
    ''' Enables or disables the form's main Aceptar, Cancelar and new-relation buttons. They are
    ''' disabled while a subfamily is being edited and enabled again when the edit is cancelled,
    ''' saved or accepted.
    ''' </summary>
    Private Sub EstadoButtonTabPages(ByVal estado As Boolean)
        btnAceptar.Enabled = estado
        btnCancelar.Enabled = estado
        btnNuevaRela.Enabled = estado
    End Sub

    ''' <summary>
    ''' A double-click on a subfamily row does the same as the Modificar button: edit mode,
    ''' subfamily boxes shown and filled from the selected row.
    ''' </summary>
    Private Sub TBDGSubFamilia_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBDGSubFamilia.DoubleClick
        EstadoButton(BtnModificarSubFamilia.Name)
        EstadoCajasTab("MTRFAMILIA", False)
        EstadoCajasTab("SUBFAMILIA", True)
        EstadoButtonTabPages(False)
        EnlazarDatosSubFamilia()
    End Sub

    Private Sub BtnNuevaSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNuevaSubFamilia.Click
        Try
            EstadoButton(Me.BtnNuevaSubFamilia.Name)
            EstadoCajasTab("MTRFAMILIA", False)
            EstadoCajasTab("SUBFAMILIA", True)
            EstadoButtonTabPages(False)
            Dim idMaximoSubFamilia As Integer
            ' The value from CalcularIdMaximo becomes the new subfamily's id unchanged. It is
            ' stored in the box, and GuardarSubFamilia inserts it later.
            idMaximoSubFamilia = NegFicha.CalcularIdMaximo("SubFamilia", 0)
            Me.subfamilia_0.Text = idMaximoSubFamilia
            Me.subfamilia_1.Text = idTablaRel
            Me.subfamilia_2.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Nueva SubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnModificarSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModificarSubFamilia.Click
        EstadoButton(Me.BtnModificarSubFamilia.Name)
        EstadoCajasTab("MTRFAMILIA", False)
        EstadoCajasTab("SUBFAMILIA", True)
        EstadoButtonTabPages(False)
        EnlazarDatosSubFamilia()
    End Sub

    Private Sub BtnEliminarSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEliminarSubFamilia.Click
        Dim DataTable_SubFamilia As New DataTable
        ' Asks for confirmation only when the current family has at least one subfamily. The row
        ' deleted is the grid's current row, not a row of this table.
        DataTable_SubFamilia = DatosTBDGridSubFamilia()
        If DataTable_SubFamilia.Rows.Count > 0 Then
            If MessageBox.Show("¿Estas seguro de que quieres eliminar el siguiente elemento de la siguiente SubFamilia?", " Eliminar SubFamilia ", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                EliminarSubFamilia()
            End If
        End If
    End Sub

    Private Sub BtnCancelarSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelarSubFamilia.Click
        EstadoButton(Me.BtnCancelarSubFamilia.Name)
        EstadoCajasTab("MTRFAMILIA", True)
        EstadoCajasTab("SUBFAMILIA", False)
        EstadoButtonTabPages(True)
    End Sub

    Private Sub BtnGuardarSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardarSubFamilia.Click
        ' The buttons and boxes return to normal mode before the update runs. ActualizarSubFamilia
        ' catches its own errors, so the form is back in normal mode even when the update fails.
        EstadoButton(Me.BtnGuardarSubFamilia.Name)
        EstadoCajasTab("MTRFAMILIA", True)
        EstadoCajasTab("SUBFAMILIA", False)
        EstadoButtonTabPages(True)
        ActualizarSubFamilia()
    End Sub

    Private Sub BtnAceptarSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptarSubFamilia.Click
        Try
            ' The insert runs first. GuardarSubFamilia handles its own errors, so the Catch below
            ' only sees failures from the UI steps that follow, and the form leaves edit mode
            ' either way.
            GuardarSubFamilia()
            EstadoButton(Me.BtnAceptarSubFamilia.Name)
            EstadoCajasTab("MTRFAMILIA", True)
            EstadoCajasTab("SUBFAMILIA", False)
            EstadoButtonTabPages(True)
            ' After an insert the family may have its first row, so modify and delete are enabled
            ' again. TBtnNuevo_Click may have disabled them for an empty family.
            Me.BtnEliminarSubFamilia.Enabled = True
            Me.BtnModificarSubFamilia.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aceptar SubFamilia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Otros Eventos"
    Private Sub MtrTipo_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tipoFormularioFicha = "normal"
    End Sub

    Private Sub MtrTipo_F_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' When the form is activated again after being opened from a search, and a search button
        ' has been stored, the search for casoBusqueda is started again with that button. The flag
        ' is then cleared, so this happens once per return.
        If abiertoDesdeBusqueda And Not ultimoBoton.Name = "" Then
            LanzarVentanaBusqueda(casoBusqueda, ultimoBoton)  ' Carga la búsqueda cuando se regresa al formulario
            abiertoDesdeBusqueda = False ' Se indica que ha terminado la carga desde búsqueda
        End If
    End Sub

    ''' <summary>
    ''' The Cerrar and Aceptar toolbar buttons both just close the form.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click, TBtnAceptar.Click
        Me.Close()
    End Sub

    Private Sub TBtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click
        ' For the family table, enables modify and delete only when the family already has
        ' subfamilies. It then puts the buttons in normal mode, shows the family boxes, enables
        ' the subfamily grid and reloads it. btnNuevaRela_Click and TDBGrid1_DoubleClick_1 repeat
        ' this same sequence.
        Select Case Me.tablaRel.ToUpper
            Case "MTRFAMILIA"
                Dim DataTable_SubFamilia As New DataTable
                DataTable_SubFamilia = DatosTBDGridSubFamilia()
                ' The two branches cover every count, so exactly one of them sets both buttons.
                If DataTable_SubFamilia.Rows.Count <= 0 Then
                    Me.BtnEliminarSubFamilia.Enabled = False
                    Me.BtnModificarSubFamilia.Enabled = False
                ElseIf DataTable_SubFamilia.Rows.Count > 0 Then
                    Me.BtnEliminarSubFamilia.Enabled = True
                    Me.BtnModificarSubFamilia.Enabled = True
                End If

                EstadoButton("normal")
                EstadoCajasTab("SUBFAMILIA", False)
                EstadoCajasTab("MTRFAMILIA", True)
                Me.TBDGSubFamilia.Enabled = True
                CargarSubFamilias()
        End Select
    End Sub

#Region "Ayudar a buscar"

    ''' <summary>
    ''' The combo that opened the context menu supplies its table name through CbBuscarEntidad. The
    ''' id and description columns are named by prefix, so table Color gives idColor and desColor.
    ''' For NuevoMenuItem, a modal editor for that table is opened, and the combo is then reloaded
    ''' so rows added in the editor appear in it.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim CMCombo As CLPComboBox.ComboBoxEx = New CLPComboBox.ComboBoxEx()
        Dim nombretabla As String = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        Dim nombreid As String = "id" + nombretabla
        Dim nombredes As String = "des" + nombretabla
        CMCombo = CType(CType(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        Dim NombreTablaformulario As String = "SELECT *  " & _
                                              "FROM " & nombretabla & ""
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim FormTablaTipo As New PREFormTablaTipo.FormTablaTipo(nombretabla, Me.Width, Me.Height, Me.Top)
                FormTablaTipo.ShowInTaskbar = False
                FormTablaTipo.Dock = DockStyle.Fill
                FormTablaTipo.Owner = Me
                FormTablaTipo.ShowDialog()
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here before the combo is reloaded.
                FormTablaTipo.Dispose()
                NegFicha.CargarCombo(nombretabla, nombreid, nombredes, 0, CMCombo, 0, 0)
        End Select
    End Sub

    ''' <summary>
    ''' Not wired with Handles in this class. It stores the sender as ultimoBoton so the Activated
    ''' handler can repeat the search, and it uses the button's Tag as the table name to search.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub

    ''' <summary>
    ''' Records the table in casoBusqueda, which the Activated handler reuses. It then builds the
    ''' search form against the container that holds the button: SplitContainer2 for a
    ''' SplitterPanel, with an extra True argument, or JTab for a tab page. For any other parent,
    ''' Nothing is passed to AbrirVentana.
    ''' </summary>
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Dim formBuscar As PREHerramientaBuscar.FRMBuscar  ' Variable formulario búsqueda
        casoBusqueda = nombretabla ' Se coloca el valor en la variable publica que indica la tabla para busqueda y modificacion
        If TypeOf boton.Parent Is SplitterPanel Then
            formBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            formBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            formBuscar = Nothing
        End If
        NegocioGeneral.AbrirVentana(formBuscar, Me, 1)
    End Sub

#End Region

#Region "Mis eventos"

    ''' <summary>
    ''' Prepares the subfamily grid for a new relation: enabling of modify and delete by row count,
    ''' normal buttons, family boxes shown, grid enabled and reloaded.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Select Case Me.tablaRel.ToUpper
            Case "MTRFAMILIA"
                Dim DataTable_SubFamilia As New DataTable
                DataTable_SubFamilia = DatosTBDGridSubFamilia()
                If DataTable_SubFamilia.Rows.Count <= 0 Then
                    Me.BtnEliminarSubFamilia.Enabled = False
                    Me.BtnModificarSubFamilia.Enabled = False
                ElseIf DataTable_SubFamilia.Rows.Count > 0 Then
                    Me.BtnEliminarSubFamilia.Enabled = True
                    Me.BtnModificarSubFamilia.Enabled = True
                End If

                EstadoButton("normal")
                EstadoCajasTab("SUBFAMILIA", False)
                EstadoCajasTab("MTRFAMILIA", True)
                Me.TBDGSubFamilia.Enabled = True
                CargarSubFamilias()
        End Select
    End Sub

    ''' <summary>
    ''' Locks the subfamily grid and returns to the family boxes with the normal button set.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Select Case Me.tablaRel.ToUpper
            Case "MTRFAMILIA"
                Me.TBDGSubFamilia.Enabled = False
                EstadoCajasTab("SUBFAMILIA", False)
                EstadoCajasTab("MTRFAMILIA", True)
                EstadoButton("NORMAL")
        End Select
    End Sub

    ''' <summary>
    ''' Locks the subfamily grid and shows the family boxes. Unlike btnCancelar_Click, it leaves the
    ''' subfamily buttons in their current state.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Select Case Me.tablaRel.ToUpper
            Case "MTRFAMILIA"
                Me.TBDGSubFamilia.Enabled = False
                EstadoCajasTab("SUBFAMILIA", False)
                EstadoCajasTab("MTRFAMILIA", True)
        End Select
    End Sub

    ''' <summary>
    ''' A double-click on the main grid unlocks the subfamily grid, after setting modify and delete
    ''' according to whether the family has rows.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Select Case Me.tablaRel.ToUpper
            Case "MTRFAMILIA"
                Dim DataTable_SubFamilia As New DataTable
                DataTable_SubFamilia = DatosTBDGridSubFamilia()
                If DataTable_SubFamilia.Rows.Count <= 0 Then
                    Me.BtnEliminarSubFamilia.Enabled = False
                    Me.BtnModificarSubFamilia.Enabled = False
                ElseIf DataTable_SubFamilia.Rows.Count > 0 Then
                    Me.BtnEliminarSubFamilia.Enabled = True
                    Me.BtnModificarSubFamilia.Enabled = True
                End If

                EstadoButton("normal")
                EstadoCajasTab("SUBFAMILIA", False)
                EstadoCajasTab("MTRFAMILIA", True)
                Me.TBDGSubFamilia.Enabled = True
                CargarSubFamilias()
        End Select
    End Sub

    ''' <summary>
    ''' Every row or column change in the main grid returns to normal mode, locks the subfamily grid
    ''' and reloads it for the current idTablaRel. It does not change the enabled state of modify
    ''' and delete.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Select Case Me.tablaRel.ToUpper
            Case "MTRFAMILIA"
                EstadoButton("normal")
                EstadoCajasTab("SUBFAMILIA", False)
                EstadoCajasTab("MTRFAMILIA", True)
                Me.TBDGSubFamilia.Enabled = False
                CargarSubFamilias()
        End Select

    End Sub
#End Region

#End Region

#Region "Ayuda"
    ''' <summary>
    ''' F1 opens the compiled help file at a fixed topic id. The path is relative and is passed to
    ''' Help.ShowHelp as written.
    ''' </summary>
    Private Sub MtrTipo_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2341")
        End If
    End Sub
#End Region
End Class

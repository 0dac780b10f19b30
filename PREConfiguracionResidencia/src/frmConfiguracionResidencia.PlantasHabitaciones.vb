' Lets the user set up a residence's floors, the rooms on each floor and the places in each room,
' with each page's data loaded when its tab is opened. The form fields idCfgPlanta,
' idCfgPlaHabitacion and idCfgPlaHabitacionPlaza hold the current row of each grid; RowColChange
' handlers set them, and the insert, delete and update handlers use them in their SQL. Each change
' is written to the database straight away through negFichas.EjecutarSQL, and the grids are then
' reloaded instead of being edited in place. Saving a floor can also rebuild its rooms:
' InsertarHabitacionesPlanta first fills numHabitaciones, then it generates the rooms and passes
' each new room to InsertarPlazasHabitacion.
Imports C1.Win.C1TrueDBGrid
Imports System.ComponentModel
Imports NEGGeneral

Partial Public Class frmConfiguracionResidencia
    Inherits System.Windows.Forms.Form

#Region "Codigo_no_autogenerado_por_el_disenador"


#End Region


#Region "KrNavConfiguracion"

    Private Sub KrNavConfiguracion_SelectedPageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KrNavConfiguracion.SelectedPageChanged

        Try

            ' Page names are upper-cased before comparison, so any casing of the page name in the
            ' designer matches. Data is loaded again every time a page is selected, so each switch
            ' shows the current database state.
            Select Case KrNavConfiguracion.SelectedPage.Name.ToUpper

                Case "KRPAGECFGHABITACIONES"
                    CargarPlantas()
                    CargarHabitaciones()
                    CargarPlazas()
                    ' Orange headings mark the floors grid as the top of the floor → room → place
                    ' chain.
                    TDBGridPlantas.HeadingStyle.BackColor = Color.Orange

                Case "KRPAGECFGCOMEDORES"
                    CargarComedores()
                    CargarMesas()
                    CargarPuestos()
                    TDBGridComedores.HeadingStyle.BackColor = Color.Orange

                Case "KRPAGEDATOSGENERALES"
                    CargarDatos()
                    CargarCajas()
                    EstadoCajas((True))

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "KrNavConfiguracion_SelectedPageChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


#End Region


#Region "Tabla Plantas"


    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try

            ' The edit panel is collapsed before any work starts, so it closes even when the save
            ' then fails.
            SplitContainer4.Panel2Collapsed = True

            ' numHabitaciones is stored here because InsertarHabitacionesPlanta reads it as its
            ' loop bound. A value of 0 generates no rooms.
            numHabitaciones = Me.txtNumHabitaciones.Text

            ' modificar is set to True only by TBtnEditar. TBtnNuevo, and every save that reaches
            ' the end, set it back to False.
            If modificar = True Then

                ' Single quotes are doubled so a description such as O'Neil is written as
                ' 'O''Neil'. CInt throws on non-numeric text, and the Catch below reports it
                ' before anything is written.
                cadenaSql = " UPDATE CfgPlanta  SET Descripcion='" & txtDescripcion.Text.Replace("'", "''") & "' , NumHabitacion=" & CInt(Me.txtNumHabitaciones.Text) & " WHERE idCfgPlanta=" & idCfgPlanta & ""
                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)

                ' Rebuilding runs in order: delete, then insert. If EliminarHabitaciones throws,
                ' control jumps to the Catch, so no new rooms are inserted and the grids are not
                ' reloaded.
                If chkGenerarAutomaticamente.Checked Then
                    EliminarHabitaciones()
                    InsertarHabitacionesPlanta()
                End If


            Else


                ' The column list is left out, so the values must follow the table's column order:
                ' id, description, room count. idCfgPlanta is the id that TBtnNuevo took from
                ' CalcularIdMaximo.
                cadenaSql = " INSERT INTO CfgPlanta   VALUES (  " _
                     & idCfgPlanta & ",  '" _
                        & txtDescripcion.Text.Replace("'", "''") & "' ,  " _
                        & CInt(txtNumHabitaciones.Text) & ")"

                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)

                If chkGenerarAutomaticamente.Checked Then
                    InsertarHabitacionesPlanta()
                End If

            End If

            modificar = False

            ' Rooms and places are reloaded before floors. For a floor that was just inserted, the
            ' room grid is filled from the current idCfgPlanta, not from whichever row the floors
            ' grid selects after its reload.
            CargarHabitaciones()
            CargarPlazas()
            CargarPlantas()

        Catch ex As Exception
            MessageBox.Show(ex.Message(), "btnAceptar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    'Añadido¡¡¡¡cuando se modifica el valor del NºHabitaciones automaticamnete elimina las habitaciones que hay creadas en esa planta y las crea de nuevo.


    Private Sub EliminarHabitaciones()
        ' Removes every room row of the current floor, as the first half of the regeneration done
        ' in btnAceptar_Click.
        Try
            cadenaSql = "DELETE CfgPlaHabitacion WHERE idCfgPlanta=" & Me.idCfgPlanta & " "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "EliminarHabitaciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' negFichas.EjecutarSQL shows and swallows its own errors, so rooms still on the floor mean
        ' the delete failed; btnAceptar then stops instead of adding a new set on top of them.
        CargarHabitaciones()
        ' The Throw sits outside the Try, so it reaches the caller's Catch. This is how
        ' btnAceptar_Click is stopped before it inserts again.
        If dtHabitaciones Is Nothing OrElse dtHabitaciones.Rows.Count > 0 Then Throw New Exception("No se han podido eliminar las habitaciones de la planta.")

    End Sub


    ''' <summary>
    ''' Only hides the panel. Typed values stay in the boxes, and modificar keeps its value until
    ''' the next Nuevo or Editar.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        SplitContainer4.Panel2Collapsed = True
    End Sub

    Private Sub TDBGridPlantas_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridPlantas.RowColChange

        ' The empty-text check skips the grid's blank new-row line, so the selected id is not
        ' overwritten with "".
        If TDBGridPlantas.RowCount > 0 And TDBGridPlantas.Columns(0).CellText(TDBGridPlantas.Row) <> "" Then
            ' These boxes are the ones the edit panel shows. TBtnEditar does not refill them, so
            ' editing works on the floor last selected here.
            idCfgPlanta = Me.TDBGridPlantas.Columns(0).CellText(TDBGridPlantas.Row)
            Me.txtDescripcion.Text = Me.TDBGridPlantas.Columns(1).CellText(TDBGridPlantas.Row)
            Me.txtNumHabitaciones.Text = Me.TDBGridPlantas.Columns(2).CellText(TDBGridPlantas.Row)
            'Recarga las tablas de Habitaciones y Plazas
            CargarHabitaciones()
            CargarPlazas()
        End If

    End Sub

#End Region


#Region "TDBGridPlantas"

    Private Sub TDBGridHabitaciones_BeforeDelete(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridHabitaciones.BeforeDelete
        ' Deletes the room held in idCfgPlaHabitacion, which is the room last selected through
        ' RowColChange, not necessarily the row the grid is deleting.
        cadenaSql = "DELETE CfgPlaHabitacion WHERE idCfgPlaHabitacion=" & idCfgPlaHabitacion & " "
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)
        'Recarga la tabla de Habitaciones
        CargarHabitaciones()

        ' The grid's own delete is cancelled because the reload has already removed the row from
        ' the data source.
        e.Cancel = True
    End Sub

#End Region

#Region "TDBGridHabitaciones"

    Private Sub TDBGridHabitaciones_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridHabitaciones.RowColChange
        If TDBGridHabitaciones.RowCount > 0 And TDBGridHabitaciones.Columns(0).CellText(TDBGridHabitaciones.Row) <> "" Then
            ' Keeps the room id that the place grid's insert and the room-type dropdown use.
            idCfgPlaHabitacion = Me.TDBGridHabitaciones.Columns(0).CellText(TDBGridHabitaciones.Row)
            'Recarga la tabla de Plazas
            CargarPlazas()
        End If
    End Sub


    Private Sub TDBGridHabitaciones_AfterColUpdate(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles TDBGridHabitaciones.AfterColUpdate


        Try
            cadenaSql = "UPDATE CfgPlaHabitacion SET "
            ' The edited column's DataField becomes the column name, and the value is always
            ' written as a quoted string. For example, setting Descripcion to "Doble" on room 7
            ' produces UPDATE CfgPlaHabitacion SET Descripcion ='Doble' WHERE
            ' idCfgPlaHabitacion=7.
            cadenaSql = cadenaSql & " " & Me.TDBGridHabitaciones.Columns(TDBGridHabitaciones.Col).DataField & " ='" & Convert.ToString(Me.TDBGridHabitaciones.Columns(TDBGridHabitaciones.Col).CellValue(TDBGridHabitaciones.Row)).Replace("'", "''") & "' "
            ' The id is read from the idCfgPlaHabitacion column of the edited row itself, not from
            ' the form field.
            cadenaSql = cadenaSql & "WHERE idCfgPlaHabitacion=" & Me.TDBGridHabitaciones.Columns("idCfgPlaHabitacion").CellText(TDBGridHabitaciones.Row) & "  "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)


        Catch ex As Exception
            MessageBox.Show(ex.Message(), "TDBGridHabitaciones_AfterColUpdate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub TDBGridHabitaciones_BeforeInsert(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridHabitaciones.BeforeInsert

        ' Only the new id and the parent floor are written. The other room columns are left for
        ' the user to fill in through AfterColUpdate.
        cadenaSql = "INSERT INTO CfgPlaHabitacion (idCfgPlaHabitacion, idCfgPlanta)" _
        & "VALUES (" & Me.negFichas.CalcularIdMaximo("CfgPlaHabitacion", General.tipoAcceso.OLEDB_JET42) & " ,   " & Me.idCfgPlanta & " )"
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)


        CargarHabitaciones()

        ' The grid's own insert is cancelled because the row already comes from the reloaded data.
        e.Cancel = True

        TDBGridHabitaciones.MoveLast()  'Para que se situe en la ultima fila

    End Sub
#End Region


#Region "TDBGridPlazas"

    Private Sub TDBGridPlazas_AfterColUpdate(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles TDBGridPlazas.AfterColUpdate

        Try

            cadenaSql = "UPDATE CfgPlaHabitacionPlaza SET "
            ' Uses the same column-by-column write as the room grid, but keyed by the place id of
            ' the edited row.
            cadenaSql = cadenaSql & " " & Me.TDBGridPlazas.Columns(TDBGridPlazas.Col).DataField & " ='" & Convert.ToString(Me.TDBGridPlazas.Columns(TDBGridPlazas.Col).CellValue(TDBGridPlazas.Row)).Replace("'", "''") & "' "
            cadenaSql = cadenaSql & "WHERE idCfgPlaHabitacionPlaza=" & Me.TDBGridPlazas.Columns("idCfgPlaHabitacionPlaza").CellText(TDBGridPlazas.Row) & "  "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)


        Catch ex As Exception
            MessageBox.Show(ex.Message(), "TDBGridPlazas_AfterColUpdate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub TDBGridPlazas_BeforeDelete(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridPlazas.BeforeDelete
        ' Uses idCfgPlaHabitacionPlaza as last set by TDBGridPlazas_RowColChange.
        cadenaSql = "DELETE CfgPlaHabitacionPlaza WHERE idCfgPlaHabitacionPlaza=" & idCfgPlaHabitacionPlaza & " "
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)
        'Recarga la tabla de Plazas
        CargarPlazas()

        'Cancelo la eliminación original para poder actualizar la tabla de Plazas
        e.Cancel = True

    End Sub

    Private Sub TDBGridPlazas_RowColChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridPlazas.RowColChange
        ' Without this selection, deletes in this grid would target whichever place id was stored
        ' last.
        If TDBGridPlazas.RowCount > 0 And TDBGridPlazas.Columns(0).CellText(TDBGridPlazas.Row) <> "" Then
            idCfgPlaHabitacionPlaza = Me.TDBGridPlazas.Columns(0).CellText(TDBGridPlazas.Row)
        End If
    End Sub

    Private Sub TDBGridPlazas_BeforeInsert(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridPlazas.BeforeInsert

        ' Links the new place to the room selected in the room grid.
        cadenaSql = "INSERT INTO CfgPlaHabitacionPlaza (idCfgPlaHabitacionPlaza, idCfgPlaHabitacion)" _
        & "VALUES (" & Me.negFichas.CalcularIdMaximo("CfgPlaHabitacionPlaza", General.tipoAcceso.OLEDB_JET42) & " ,   " & Me.idCfgPlaHabitacion & " )"
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)


        CargarPlazas()

        e.Cancel = True

        TDBGridPlazas.MoveLast()  'Para que se situe en la ultima fila

    End Sub

#End Region

#Region "TrueDBDropdownTipHabitacion"

    Private Sub TrueDBDropdownTipHabitacion_SelChange(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TrueDBDropdownTipHabitacion.SelChange

        Try

            ' Column index 2 of the dropdown supplies the place count of the chosen room type. It
            ' is copied into the room's NumPlazas cell before being saved.
            Me.TDBGridHabitaciones.Item(TDBGridHabitaciones.Row, "NumPlazas") = TrueDBDropdownTipHabitacion.Columns(2).Text

            cadenaSql = "UPDATE CfgPlaHabitacion SET "
            cadenaSql = cadenaSql & " " & Me.TDBGridHabitaciones.Columns("NumPlazas").DataField & " ='" & Convert.ToString(Me.TDBGridHabitaciones.Columns("NumPlazas").CellValue(TDBGridHabitaciones.Row)).Replace("'", "''") & "' "
            cadenaSql = cadenaSql & "WHERE idCfgPlaHabitacion=" & Me.TDBGridHabitaciones.Columns("idCfgPlaHabitacion").CellText(TDBGridHabitaciones.Row) & "  "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)

            ' Removes every existing place of the room, so the regenerated set replaces it instead
            ' of being added on top.
            cadenaSql = "DELETE CfgPlaHabitacionPlaza WHERE idCfgPlaHabitacion=" & Me.idCfgPlaHabitacion & " "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)

            ' NumPlazasPredefinida is set here because it is the same field that
            ' InsertarHabitacionesPlanta fills before calling InsertarPlazasHabitacion.
            NumPlazasPredefinida = Me.TDBGridHabitaciones.Columns("NumPlazas").Text


            ' Places are regenerated for idCfgPlaHabitacion, which was set by the room grid's
            ' RowColChange, together with the current row's description.
            InsertarPlazasHabitacion(idCfgPlaHabitacion, Me.TDBGridHabitaciones.Columns("Descripcion").CellValue(TDBGridHabitaciones.Row))

        Catch ex As Exception
            MessageBox.Show(ex.Message(), "TrueDBDropdownTipHabitacion_SelChange", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#Region "TBar"

    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click

        ' Clears the text boxes before a new floor is entered. The check box is then turned on, so
        ' a new floor gets its rooms generated unless the user unchecks it.
        LimpiarCajas(JTab)          'Limpia las cajas de TxT
        modificar = False
        Me.CargarCombos()           'Carga los combos
        ' The new floor id is taken now and kept until btnAceptar_Click writes the INSERT.
        Me.idCfgPlanta = Me.negFichas.CalcularIdMaximo("Cfgplanta", General.tipoAcceso.OLEDB_JET42) 'Asigna un nuevo Id
        'Desplega el panel para escribir los datos
        SplitContainer4.Panel2Collapsed = False
        Me.chkGenerarAutomaticamente.Checked = True

    End Sub

    Private Sub TBtnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click
        Me.CargarCombos()
        modificar = True
        SplitContainer4.Panel2Collapsed = False
        ' With the box checked, saving an edited floor deletes and regenerates all of its rooms
        ' unless the user unchecks it.
        Me.chkGenerarAutomaticamente.Checked = True
    End Sub

    Private Sub TBtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEliminar.Click
        'Elimino el registro
        cadenaSql = " DELETE FROM CfgPlanta   WHERE idCfgPlanta=" & idCfgPlanta & " "
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)
        'Recargo las tablas
        CargarPlantas()
        CargarHabitaciones()
        CargarPlazas()
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Me.Close()
    End Sub

#End Region

#Region "Subrutinas"
    ''' <summary>
    ''' Only direct children of the first tab page that are CLPTextBox.TextBoxEx are cleared. Boxes
    ''' inside nested containers or on other pages keep their text.
    ''' </summary>
    Private Sub LimpiarCajas(ByVal Tab As Janus.Windows.UI.Tab.UITab)

        Try
            Dim ctl As New CLPTextBox.TextBoxEx
            Dim campo_objeto As New Object

            For Each campo_objeto In Tab.TabPages(0).Controls
                If TypeOf campo_objeto Is CLPTextBox.TextBoxEx Then
                    ctl = campo_objeto
                    ctl.Text = ""
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message(), "LimpiarCajas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub CargarCombos()
        'Carga el combo de TipHabitacionPredefinida
        Try

            Me.cmbTipHabitacionPredefinida.DisplayMember = "desTipHabitacion"
            Me.cmbTipHabitacionPredefinida.ValueMember = "idTipHabitacion"
            ' Each combo shows the description and returns the id. InsertarHabitacionesPlanta
            ' reads that id through SelectedValue.
            Me.cmbTipHabitacionPredefinida.DataSource = negFichas.EjecutarSelect("Select * from TipHabitacion", General.tipoAcceso.OLEDB_JET42)

            Me.cmbTipPlazaPredefinida.DisplayMember = "desTipPlaza"
            Me.cmbTipPlazaPredefinida.ValueMember = "idTipPlaza"
            Me.cmbTipPlazaPredefinida.DataSource = negFichas.EjecutarSelect("Select * from TipPlaza", General.tipoAcceso.OLEDB_JET42)

        Catch ex As Exception
            MessageBox.Show(ex.Message(), "CargarCombos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Adds numHabitaciones rooms to the current floor, numbered from 1, all with the predefined
    ''' type and place count. A floor "Planta 1" with 3 rooms gets "Planta 1, Habitacion 1", "Planta
    ''' 1, Habitacion 2" and "Planta 1, Habitacion 3".
    ''' </summary>
    Private Sub InsertarHabitacionesPlanta()
        Dim i As Integer
        Dim descripcion As String

        Try

            'Recoge los datos para la habitación predefinida
            tiphabitacionPredefinida = Me.cmbTipHabitacionPredefinida.SelectedValue
            ' CInt on this text runs inside the loop, so a non-numeric count fails on the first
            ' iteration before any room is inserted.
            NumPlazasPredefinida = Me.txtNumPlazasPredefinidas.Text
            tipPlazaPredefinida = Me.cmbTipPlazaPredefinida.SelectedValue

            For i = 1 To numHabitaciones
                ' A new id is fetched on each pass, after the previous INSERT, so every room gets
                ' its own id.
                Me.idCfgPlaHabitacion = negFichas.CalcularIdMaximo("CfgPlaHabitacion", General.tipoAcceso.OLEDB_JET42)

                'Añade 1 habitacion
                descripcion = txtDescripcion.Text & ", Habitacion " & i


                ' Positional values, in order: id, floor, room number i, description, room type,
                ' place count.
                cadenaSql = " INSERT INTO CfgPlaHabitacion   VALUES (  " _
                     & idCfgPlaHabitacion & ",  " _
                        & Me.idCfgPlanta & " ,  " _
                        & i & " , '" _
                        & descripcion.Replace("'", "''") & "' ,  " _
                        & tiphabitacionPredefinida & ",  " _
                        & CInt(NumPlazasPredefinida) & ")"

                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.OLEDB_JET42)

                'Insertamos todas las plazas
                If chkGenerarAutomaticamente.Checked Then
                    ' Each room's places are generated right after its row is inserted, using the
                    ' room's id and description.
                    Me.InsertarPlazasHabitacion(Me.idCfgPlaHabitacion, descripcion)
                End If

            Next
            'Recarga la tabla de Habitaciones
            CargarHabitaciones()
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "InsertarHabitacionesPlanta", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region


End Class

Imports C1.Win.C1TrueDBGrid
Imports NEGFichas
Imports NEGGeneral
Imports General = NEGGeneral.General
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmConfiguracionResidencia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts NumPlazasPredefinida rows into CfgPlaHabitacionPlaza, with no rows when that count
    ''' is below 1, and then reloads the places grid. A new id is taken from CalcularIdMaximo before
    ''' each insert, so the ids come one at a time. The values are given by position, so they must
    ''' follow the table's column order. They are linked to the form field Me.idCfgPlaHabitacion,
    ''' not to the parameter, so that field must hold the room first.
    ''' </summary>
    Private Sub InsertarPlazasHabitacion(ByVal idCfgPlaHabitacion As Integer, ByVal nombreHabitacion As String)
        Try
            Dim i As Integer
            Dim descripcion As String
            For i = 1 To NumPlazasPredefinida
                ' For example, room "Hab 101" with i = 2 gives "Hab 101, Plaza 2". Replace doubles
                ' any single quote so the text stays inside its SQL literal.
                descripcion = nombreHabitacion + ", Plaza " & i
                idCfgPlaHabitacionPlaza = negFichas.CalcularIdMaximo("CfgPlaHabitacionPlaza", General.tipoAcceso.Normal)
                cadenaSql = " INSERT INTO CfgPlaHabitacionPlaza " & _
              "  VALUES (  " & idCfgPlaHabitacionPlaza & ",  " & Me.idCfgPlaHabitacion & _
              " ,  '" & Replace(descripcion, "'", "''") & "' ,  " & tipPlazaPredefinida & ",  0,  -1)"
                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
            Next
            CargarPlazas()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarHabitacionesPlanta", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' Loads every CfgPlanta row into dtPlantas and binds it. The grid is set up in Normal view,
    ''' where columns are hidden and sized, and then switched to Form view, whose caption and value
    ''' widths are set by the last two lines. Widths and the caption go by position, so they depend
    ''' on the column order returned by SELECT *.
    ''' </summary>
    Private Sub CargarPlantas()
        Try
            cadenaSql = "SELECT * FROM       CfgPlanta"
            dtPlantas = negFichas.EjecutarSelect(cadenaSql, General.tipoAcceso.Normal)
            TDBGridPlantas.DataSource = dtPlantas
            TDBGridPlantas.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.Normal

            TDBGridPlantas.Splits(0).DisplayColumns("idCfgPlanta").Visible = False
            TDBGridPlantas.Splits(0).DisplayColumns(0).Width = 80
            TDBGridPlantas.Splits(0).DisplayColumns(1).Width = 100
            TDBGridPlantas.Splits(0).DisplayColumns(2).Width = 100
            TDBGridPlantas.Columns(2).Caption = "Nº Habitaciones"
            TDBGridPlantas.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.Form
            TDBGridPlantas.ViewColumnWidth = 150
            TDBGridPlantas.ViewCaptionWidth = 100
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarPlantas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the rooms of the floor in idCfgPlanta and links the idTipHabitacion column to the
    ''' TipHabitacion dropdown. ValueTranslate shows desTipHabitacion in place of the stored id.
    ''' Captions at positions 2, 4 and 5 depend on the column order of CfgPlaHabitacion.
    ''' </summary>
    Private Sub CargarHabitaciones()
        Try
            cadenaSql = "SELECT * FROM CfgPlaHabitacion WHERE idCfgPlanta=" & idCfgPlanta & ""
            dtHabitaciones = negFichas.EjecutarSelect(cadenaSql, General.tipoAcceso.Normal)
            TDBGridHabitaciones.DataSource = dtHabitaciones
            TDBGridHabitaciones.Splits(0).DisplayColumns("idCfgPlaHabitacion").Visible = False
            TDBGridHabitaciones.Splits(0).DisplayColumns("idCfgPlanta").Visible = False
            TDBGridHabitaciones.Splits(0).DisplayColumns("Descripcion").Width = 200
            Dim dt As DataTable = negFichas.EjecutarSelect("Select * from TipHabitacion", General.tipoAcceso.Normal)
            TrueDBDropdownTipHabitacion.DataSource = dt
            TDBGridHabitaciones.Columns("idTipHabitacion").DropDown = TrueDBDropdownTipHabitacion
            TDBGridHabitaciones.Columns("idTipHabitacion").DropDown.DropdownWidth = DropdownWidthEnum.Column
            TDBGridHabitaciones.Columns(2).Caption = "Orden"
            TDBGridHabitaciones.Columns(4).Caption = "Tipo Habitación"
            TDBGridHabitaciones.Splits(0).DisplayColumns(4).Width = 200
            TDBGridHabitaciones.Columns(5).Caption = "Nº Plazas"
            TDBGridHabitaciones.Splits(0).DisplayColumns(5).Width = 50

            TrueDBDropdownTipHabitacion.DataField = "idTipHabitacion"
            TrueDBDropdownTipHabitacion.ListField = "desTipHabitacion"
            TrueDBDropdownTipHabitacion.DisplayColumns(0).Visible = False 'idTipHabitacion
            TrueDBDropdownTipHabitacion.ValueTranslate = True
            TrueDBDropdownTipHabitacion.DisplayColumns(0).HeadingStyle.BackColor = Color.Transparent
            TrueDBDropdownTipHabitacion.DisplayColumns(0).HeadingStyle.BackColor2 = Color.Transparent

            ' Sets idCfgPlaHabitacion from the current row, or -1 when the floor has no rooms.
            ' CargarPlazas uses this value in its WHERE clause, so it must be set before that
            ' call.
            If TDBGridHabitaciones.RowCount > 0 Then
                idCfgPlaHabitacion = TDBGridHabitaciones.Columns("idCfgPlaHabitacion").CellText(TDBGridHabitaciones.Row)
            Else
                idCfgPlaHabitacion = -1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarHabitaciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the places of the room in idCfgPlaHabitacion, hides the key, state and resident
    ''' columns, and shows the place type through the TipPlaza dropdown. Captions and widths by
    ''' index depend on the column order of CfgPlaHabitacionPlaza.
    ''' </summary>
    Private Sub CargarPlazas()
        Try

            cadenaSql = "SELECT * FROM CfgPlaHabitacionPlaza WHERE idCfgPlaHabitacion=" & idCfgPlaHabitacion & ""
            dtPlazas = negFichas.EjecutarSelect(cadenaSql, General.tipoAcceso.Normal)
            TDBGridPlazas.DataSource = dtPlazas

            TDBGridPlazas.Splits(0).DisplayColumns("idCfgPlaHabitacionPlaza").Visible = False
            TDBGridPlazas.Splits(0).DisplayColumns("idCfgPlaHabitacion").Visible = False
            TDBGridPlazas.Splits(0).DisplayColumns("idTipEstadoPlaza").Visible = False
            TDBGridPlazas.Splits(0).DisplayColumns("idResidente").Visible = False
            Dim dtdropTipPlaza As DataTable = negFichas.EjecutarSelect("Select * from TipPlaza", General.tipoAcceso.Normal)
            TrueDBDropdownTipPlaza.DataSource = dtdropTipPlaza
            TrueDBDropdownTipPlaza.DataField = "idTipPlaza"
            TrueDBDropdownTipPlaza.ListField = "desTipPlaza"
            TDBGridPlazas.Columns("idTipPlaza").DropDown = TrueDBDropdownTipPlaza
            TDBGridPlazas.Columns("idTipPlaza").DropDown.DropdownWidth = DropdownWidthEnum.Column
            TDBGridPlazas.Columns(3).Caption = "Tipo Plaza"
            TDBGridPlazas.Splits(0).DisplayColumns(3).Width = 200
            TDBGridPlazas.Columns(4).Caption = "Estado Plaza"
            TDBGridPlazas.Splits(0).DisplayColumns(1).Width = 300

            TrueDBDropdownTipPlaza.DisplayColumns(0).Visible = False  'idTipPlaza
            TrueDBDropdownTipPlaza.ValueTranslate = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarPlazas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Only changes the label text and the visibility of GrupoHabitaciones. In edit mode it warns
    ''' that generating again will reconfigure earlier data, and nothing is generated here.
    ''' </summary>
    Private Sub chkGenerarAutomaticamente_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGenerarAutomaticamente.CheckedChanged
        If chkGenerarAutomaticamente.Checked Then
            chkGenerarAutomaticamente.Text = "Generar habitaciones"
            GrupoHabitaciones.Visible = True
            If modificar = True Then
                MessageBox.Show("Si  vuelve a generar automaticamente las habitaciones se reconfigurarán los datos anteriores ", "Configuración residencia", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Else
            chkGenerarAutomaticamente.Text = "No Generar habitaciones"
            GrupoHabitaciones.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Saves the dining room being edited and reloads the three grids. In edit mode the row
    ''' idCfgComedor is updated, and if chkGenerarComedores is checked its tables are deleted and
    ''' created again. A new dining room is inserted with the id reserved by
    ''' TBtnNuevoComedores_Click.
    ''' </summary>
    Private Sub btnAceptarComedores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptarComedores.Click
        Try
            ' The panel is collapsed before anything is saved, so if CInt fails on a non-numeric
            ' table count, the error is shown and the panel is already closed.
            SplitContainer3.Panel2Collapsed = True
            tipcomedor = cmbtipcomedor.SelectedValue
            tipPlanta = cmbPlanta.SelectedValue
            If modificar = True Then
                cadenaSql = "UPDATE CfgComedor SET Descripcion='" & Replace(txtDescripcionComedor.Text, "'", "''") & _
                "' ,  NumMesas=" & CInt(txtNumeroMesas.Text) & ", idTipComedor=" & tipcomedor & " ,  idCfgPlanta=   " & _
                 tipPlanta & " WHERE idCfgComedor=" & idCfgComedor & ""
                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
                If chkGenerarComedores.Checked Then
                    ' The delete has to run before InsertarMesasComedor, or the old tables would
                    ' remain beside the new ones. Only CfgComMesa rows are deleted; the new tables
                    ' get new ids from CalcularIdMaximo.
                    EliminarComedores()
                    InsertarMesasComedor()
                End If
            Else
                ' The VALUES are given by position: id, description, number of tables, floor,
                ' dining room type. They must follow the CfgComedor column order, which differs
                ' from the order used in the UPDATE above.
                cadenaSql = " INSERT INTO CfgComedor " & _
                "  VALUES (  " & idCfgComedor & _
                ",  '" & Replace(txtDescripcionComedor.Text, "'", "''") & _
                "' ,  " & CInt(txtNumeroMesas.Text) & " ,  " & tipPlanta & " ,  " & tipcomedor & ")"

                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
                If chkGenerarComedores.Checked Then
                    InsertarMesasComedor()
                End If
            End If
            ' modificar is reset so the next save inserts unless the edit button is pressed again.
            modificar = False
            CargarMesas()
            CargarPuestos()
            CargarComedores()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every CfgComMesa row of the current dining room; the CfgComedor row itself is kept.
    ''' </summary>
    Private Sub EliminarComedores()
        Try
            cadenaSql = "DELETE CfgComMesa WHERE idCfgComedor=" & idCfgComedor & " "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EliminarComedores", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' Deletes every seat of the table in idCfgComMesa, so the field must point at that table
    ''' first.
    ''' </summary>
    Private Sub EliminarPuestos()
        Try
            cadenaSql = "DELETE CfgComMesaPuesto WHERE idCfgComMesa=" & idCfgComMesa & " "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EliminarPuestos", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Private Sub btnCancelarComedores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelarComedores.Click
        SplitContainer3.Panel2Collapsed = True
    End Sub

    ''' <summary>
    ''' Runs when the row or the column changes. When the row has an id, it copies id, description
    ''' and table count from columns 0 to 2 into idCfgComedor and the edit boxes, then reloads
    ''' tables and seats.
    ''' </summary>
    Private Sub TDBGridComedores_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridComedores.RowColChange
        If TDBGridComedores.RowCount > 0 And TDBGridComedores.Columns(0).CellText(TDBGridComedores.Row) <> "" Then
            idCfgComedor = TDBGridComedores.Columns(0).CellText(TDBGridComedores.Row)
            txtDescripcionComedor.Text = TDBGridComedores.Columns(1).CellText(TDBGridComedores.Row)
            txtNumeroMesas.Text = TDBGridComedores.Columns(2).CellText(TDBGridComedores.Row)
            CargarMesas()
            CargarPuestos()
        End If

    End Sub

    ''' <summary>
    ''' Deletes the table in idCfgComMesa, which is kept current by TDBGridMesas_RowColChange, then
    ''' reloads the grid. e.Cancel stops the grid's own delete because the row has already been
    ''' removed from the database.
    ''' </summary>
    Private Sub TDBGridMesas_BeforeDelete(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridMesas.BeforeDelete
        cadenaSql = "DELETE CfgComMesa WHERE idCfgComMesa=" & idCfgComMesa & " "
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
        CargarMesas()
        e.Cancel = True
    End Sub

    Private Sub TDBGridMesas_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridMesas.RowColChange
        If TDBGridMesas.RowCount > 0 And TDBGridMesas.Columns(0).CellText(TDBGridMesas.Row) <> "" Then
            idCfgComMesa = TDBGridMesas.Columns(0).CellText(TDBGridMesas.Row)
            CargarPuestos()
        End If

    End Sub

    ''' <summary>
    ''' Writes only the edited cell back: the column's DataField becomes the column name and the
    ''' cell value becomes a quoted literal. For example, setting DesMesa to "Mesa 3" on row 12
    ''' gives UPDATE CfgComMesa SET DesMesa ='Mesa 3' WHERE idCfgComMesa=12. The value is always
    ''' quoted as text, whatever the column type.
    ''' </summary>
    Private Sub TDBGridMesas_AfterColUpdate(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles TDBGridMesas.AfterColUpdate
        Try
            cadenaSql = "UPDATE CfgComMesa SET "
            cadenaSql = cadenaSql & " " & Me.TDBGridMesas.Columns(Me.TDBGridMesas.Col).DataField & " ='" & _
            Replace(Me.TDBGridMesas.Columns(Me.TDBGridMesas.Col).CellValue(Me.TDBGridMesas.Row) & "", "'", "''") & "' "
            cadenaSql = cadenaSql & "WHERE idCfgComMesa=" & TDBGridMesas.Columns("idCfgComMesa").CellText(TDBGridMesas.Row) & "  "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
            ' When NumPuestos is changed, all seats of the table are deleted and as many new seats
            ' as the new value are created. The new seats are named after the table's DesMesa
            ' value.
            If TDBGridMesas.Columns(TDBGridMesas.Col).DataField.ToUpper = "NUMPUESTOS" Then
                EliminarPuestos()
                numPuestosPredefinidos = TDBGridMesas.Columns(TDBGridMesas.Col).CellValue(TDBGridMesas.Row)
                InsertarPuestosMesas(idCfgComMesa, TDBGridMesas.Columns("DesMesa").CellValue(TDBGridMesas.Row))
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridMesas_AfterColUpdate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a row that holds only a new id and the current dining room, reloads the grid, and
    ''' cancels the grid's own insert. MoveLast then moves to the last row of the reloaded grid.
    ''' </summary>
    Private Sub TDBGridMesas_BeforeInsert(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridMesas.BeforeInsert
        cadenaSql = "INSERT INTO CfgComMesa (idCfgComMesa, idCfgComedor)VALUES (" & _
        negFichas.CalcularIdMaximo("CfgComMesa", General.tipoAcceso.Normal) & " ,   " & idCfgComedor & " )"
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
        CargarMesas()
        e.Cancel = True
        TDBGridMesas.MoveLast()
    End Sub

    ''' <summary>
    ''' Writes the edited seat cell back with the same DataField and quoted value pattern, keyed by
    ''' the row's idCfgComMesaPuesto.
    ''' </summary>
    Private Sub TDBGridPuestos_AfterColUpdate(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles TDBGridPuestos.AfterColUpdate
        Try
            Dim col As Integer = TDBGridPuestos.Col
            Select Case col
                Case 4
            End Select
            cadenaSql = "UPDATE CfgComMesaPuesto SET "
            cadenaSql = cadenaSql & " " & Me.TDBGridPuestos.Columns(Me.TDBGridPuestos.Col).DataField & " ='" & _
            Replace(Me.TDBGridPuestos.Columns(Me.TDBGridPuestos.Col).CellValue(Me.TDBGridPuestos.Row) & "", "'", "''") & "' "
            cadenaSql = cadenaSql & "WHERE idCfgComMesaPuesto=" & TDBGridPuestos.Columns("idCfgComMesaPuesto").CellText(TDBGridPuestos.Row) & "  "
            negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridPuestos_AfterColUpdate", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the seat tracked in idCfgComMesaPuesto, reloads the grid, and cancels the grid's own
    ''' delete.
    ''' </summary>
    Private Sub TDBGridPuestos_BeforeDelete(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridPuestos.BeforeDelete

        cadenaSql = "DELETE CfgComMesaPuesto WHERE idCfgComMesaPuesto=" & idCfgComMesaPuesto & " "
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
        CargarPuestos()
        e.Cancel = True
    End Sub

    Private Sub TDBGridPuestos_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGridPuestos.RowColChange
        If TDBGridPuestos.RowCount > 0 And TDBGridPuestos.Columns(0).CellText(TDBGridPuestos.Row) <> "" Then
            idCfgComMesaPuesto = TDBGridPuestos.Columns(0).CellText(TDBGridPuestos.Row)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the table insert: the new seat gets a fresh id and the current idCfgComMesa,
    ''' and its other columns are left to the database.
    ''' </summary>
    Private Sub TDBGridPuestos_BeforeInsert(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.CancelEventArgs) Handles TDBGridPuestos.BeforeInsert
        cadenaSql = "INSERT INTO CfgComMesaPuesto (idCfgComMesaPuesto, idCfgComMesa)VALUES (" & _
        negFichas.CalcularIdMaximo("CfgComMesaPuesto", General.tipoAcceso.Normal) & " ,   " & idCfgComMesa & " )"
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
        CargarPuestos()
        e.Cancel = True
        TDBGridPuestos.MoveLast()
    End Sub

    ''' <summary>
    ''' Clears the dining room boxes, loads the combos, and reserves the next CfgComedor id that
    ''' btnAceptarComedores_Click will insert. Generation is checked by default, so saving also
    ''' creates the tables.
    ''' </summary>
    Private Sub TBtnNuevoComedores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnNuevoComedores.Click
        LimpiarCajas(JTabComedores)
        CargarCombosComedor()
        idCfgComedor = negFichas.CalcularIdMaximo("CfgComedor", General.tipoAcceso.Normal)
        modificar = False
        SplitContainer3.Panel2Collapsed = False
        chkGenerarComedores.Checked = True
    End Sub

    ''' <summary>
    ''' The combos are reset from tipcomedor and tipPlanta, which this file assigns only in
    ''' btnAceptarComedores_Click. Generation is checked, so saving regenerates the tables unless
    ''' the user unchecks it.
    ''' </summary>
    Private Sub TBtnEditarComedores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEditarComedores.Click
        CargarComedores()
        CargarCombosComedor()
        cmbtipcomedor.SelectedValue = tipcomedor
        cmbPlanta.SelectedValue = tipPlanta
        modificar = True
        SplitContainer3.Panel2Collapsed = False
        chkGenerarComedores.Checked = True
    End Sub

    ''' <summary>
    ''' Deletes the CfgComedor row in idCfgComedor without asking first, then reloads dining rooms,
    ''' tables and seats.
    ''' </summary>
    Private Sub TBtnEliminarComedores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEliminarComedores.Click
        cadenaSql = " DELETE FROM CfgComedor  " & _
                 " WHERE idCfgComedor=" & idCfgComedor & " "
        negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
        CargarComedores()
        CargarMesas()
        CargarPuestos()

    End Sub

    Private Sub TBtnAceptarComedores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptarComedores.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' DisplayMember and ValueMember are set before DataSource, so the combos bind with them from
    ''' the start and SelectedValue returns the ids.
    ''' </summary>
    Private Sub CargarCombosComedor()
        Try
            cmbtipcomedor.DisplayMember = "desTipComedor"
            cmbtipcomedor.ValueMember = "idTipComedor"
            Dim dt As DataTable = negFichas.EjecutarSelect("Select * from TipComedor", General.tipoAcceso.Normal)
            cmbtipcomedor.DataSource = dt

            cmbPlanta.DisplayMember = "Descripcion"
            cmbPlanta.ValueMember = "idCfgPlanta"
            dt = negFichas.EjecutarSelect("Select idCfgPlanta, Descripcion from CfgPlanta", General.tipoAcceso.Normal)
            cmbPlanta.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombosComedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Creates numMesas tables for idCfgComedor, numbered from 1, with numPuestosPredefinidos seats
    ''' each. For example, "Principal" with 2 tables and 4 seats gives "Principal, Mesa 1" and
    ''' "Principal, Mesa 2", plus 8 seat rows such as "Principal, Mesa 1, Puesto 3". Empty or
    ''' non-numeric count boxes make CInt throw, and the catch reports it.
    ''' </summary>
    Private Sub InsertarMesasComedor()
        Try
            Dim i As Integer
            Dim descripcion As String
            numMesas = CInt(txtNumeroMesas.Text)
            numPuestosPredefinidos = CInt(txtNumPuestosPredefinidos.Text)
            tipPlazaPredefinida = cmbTipPlazaPredefinida.SelectedValue
            For i = 1 To numMesas
                ' The id is stored in the form field idCfgComMesa because InsertarPuestosMesas
                ' reads Me.idCfgComMesa, not its parameter, to link the seats.
                idCfgComMesa = negFichas.CalcularIdMaximo("CfgComMesa", General.tipoAcceso.Normal)
                descripcion = txtDescripcionComedor.Text + ", Mesa " & i
                cadenaSql = " INSERT INTO CfgComMesa " & _
              "  VALUES (  " & idCfgComMesa & _
              ",  " & idCfgComedor & " ,  " & i & " , '" & Replace(descripcion, "'", "''") & "' ,  " & numPuestosPredefinidos & ")"
                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
                If chkGenerarComedores.Checked Then
                    InsertarPuestosMesas(idCfgComMesa, descripcion)
                End If
            Next
            CargarMesas()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarMesasComedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts numPuestosPredefinidos seats named "&lt;table&gt;, Puesto n" and reloads the seats
    ''' grid, so it runs once per table during generation. The seats are linked through the field
    ''' Me.idCfgComMesa, which both callers set first. The values -1 and 1 go in by position, so
    ''' they must follow the CfgComMesaPuesto column order.
    ''' </summary>
    Private Sub InsertarPuestosMesas(ByVal idCfgComMesa As Integer, ByVal nombreMesa As String)
        Try
            Dim i As Integer
            Dim descripcion As String
            For i = 1 To numPuestosPredefinidos
                descripcion = nombreMesa & ", Puesto " & i
                idCfgComMesaPuesto = negFichas.CalcularIdMaximo("CfgComMesaPuesto", General.tipoAcceso.Normal)
                cadenaSql = " INSERT INTO CfgComMesaPuesto " & _
              "  VALUES (  " & idCfgComMesaPuesto & ",  " & Me.idCfgComMesa & " ,  -1 ,  '" & Replace(descripcion, "'", "''") & "',  1)"
                negFichas.EjecutarSQL(cadenaSql, General.tipoAcceso.Normal)
            Next
            CargarPuestos()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "InsertarMesasComedor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

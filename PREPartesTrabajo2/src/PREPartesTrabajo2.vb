' A Windows Forms screen for listing, adding, editing and deleting work report rows of the
' ParteTrabajo table in a DevExpress grid. On load it fills the grid through the stored procedure
' PParteTrabajo2_T_General. It then attaches lookup button editors and a task type combo to grid
' columns, and fills that combo from tipTarea. The radio buttons RB1 to RB4, the date picker and
' the personal text box each set estado to "FILTER" and reload the grid, so the checked radio
' button decides which date and personal id reach the procedure. A row is written to the database
' when the grid validates it: an INSERT when no ParteTrabajo row has its id, otherwise an UPDATE.
' Deletions are sent only after a Yes answer.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils

Public Class PREPartesTrabajo2
    ''' <summary>
    ''' Runs every select and statement on this form, always with readWrite access.
    ''' </summary>
    Private ngsql As New NEGFichas.General
    ''' <summary>
    ''' Holds the last lookup dialog opened from a grid button editor. BtnBuscarPersonal_Click
    ''' declares a local of the same name, which hides this field there.
    ''' </summary>
    Private frmBuscar As PREHerramientaBuscar.FRMBuscar
    ''' <summary>
    ''' Set to "ALL" only at load; every filter control sets it to "FILTER" before calling
    ''' cargarGrid.
    ''' </summary>
    Private estado As String
    Private nueva As String
    ''' <summary>
    ''' Editor for the desTipTarea column. Its items are the DesTipTarea texts that CargarCombo
    ''' loads, and picking one sets the hidden idTipTarea cell.
    ''' </summary>
    Private cmbtiptarea As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' The three button editors are created once per form instance, so crearBoton can detach and
    ''' reattach their handlers without stacking them.
    ''' </summary>
    Private ButtonEdit_Tarea As New RepositoryItemButtonEdit
    Private ButtonEdit_Pry As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Private ButtonEdit_Per As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' Index of the last item CargarCombo added, that is the tipTarea row count minus one; it is 0
    ''' before the first load.
    ''' </summary>
    Private cuantas As Integer

    ''' <summary>
    ''' On Delete this removes the focused row from the grid only and sends no DELETE to the
    ''' database, unlike GV_KeyDown. On Insert it adds a grid row and moves the focus to its
    ''' idPersonal column.
    ''' </summary>
    Private Sub PREPartesTrabajo2_KeyKeydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Delete Then
            GV.DeleteRow(GV.FocusedRowHandle)
            GC.Focus()
            GV.Focus()
            GV.FocusedRowHandle = -2147483647
            GV.FocusedColumn = GV.Columns(0)
        End If
        If e.KeyCode = Keys.Insert Then
            GC.Focus()
            GV.Focus()
            ' AddNewRow raises GV_InitNewRow, which prefills the id and the filter values before
            ' the focus is moved.
            GV.AddNewRow()
            GV.FocusedRowHandle = -2147483647
            GV.FocusedColumn = GV.Columns("idPersonal")
        End If
    End Sub

    ''' <summary>
    ''' cargarGrid runs before crearBoton, which looks up grid columns by field name such as
    ''' idTarea, idPersonal and desTipTarea. The combo is filled last.
    ''' </summary>
    Private Sub PREPartesTrabajo2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            estado = "ALL"
            cargarGrid(estado)
            crearBoton()
            CargarCombo()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PREPartesTrabajo2_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Builds an EXEC of PParteTrabajo2_T_General with a date, a personal id and a radio button
    ''' tag. In "FILTER" mode each checked radio button runs its own query. When no branch runs, for
    ''' example RB1 checked with text_1 empty, dtgrid stays Nothing and the grid is bound to
    ''' Nothing.
    ''' </summary>
    Private Sub cargarGrid(ByVal estado As String)
        Dim dtgrid As DataTable
        Dim fecha As String
        Try

            Select Case estado
                Case "ALL"
                    ' "ALL" sends the same arguments as the RB4 filter: the fixed '01/01/1900'
                    ' date, personal 0 and tag RB4.
                    dtgrid = ngsql.EjecutarSelect("EXEC PParteTrabajo2_T_General '01/01/1900', 0, RB4", NEGGeneral.General.tipoAcceso.readWrite)
                Case "FILTER"
                    If RB1.Checked = True Then 'Fecha y Personal
                        If text_1.Text = "" Then
                            MsgBox("Tiene seleccionado el filtro por fecha y personal, pero no ha elegido el personal.", vbInformation, "Error en la Busqueda")
                        Else
                            ' The picked day alone as yyyyMMdd, dropping the time, which no
                            ' culture or server date order misreads.
                            fecha = DateTimePickerEx1.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                            ' CLng throws when text_1 is not numeric. The Catch below shows the
                            ' message, and the grid keeps its previous data because the assignment
                            ' is skipped.
                            dtgrid = ngsql.EjecutarSelect("EXEC PParteTrabajo2_T_General '" & fecha & "', " & CLng(text_1.Text) & ", RB1", NEGGeneral.General.tipoAcceso.readWrite)
                        End If
                    End If

                    If RB2.Checked = True Then 'Personal 
                        If text_1.Text = "" Then
                            MsgBox("Tiene seleccionado el filtro por personal, pero no ha elegido el personal.", vbInformation, "Error en la Busqueda")
                        Else
                            ' Personal only: the fixed date stands in for the date parameter and
                            ' the chosen id is sent.
                            dtgrid = ngsql.EjecutarSelect("EXEC PParteTrabajo2_T_General '01/01/1900', " & CLng(text_1.Text) & ", RB2", NEGGeneral.General.tipoAcceso.readWrite)
                        End If
                    End If

                    If RB3.Checked = True Then 'Fecha
                        fecha = DateTimePickerEx1.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                        ' Date only: the picked day is sent with personal 0.
                        dtgrid = ngsql.EjecutarSelect("EXEC PParteTrabajo2_T_General '" & fecha & "', 0, RB3", NEGGeneral.General.tipoAcceso.readWrite)
                    End If

                    If RB4.Checked = True Then
                        dtgrid = ngsql.EjecutarSelect("EXEC PParteTrabajo2_T_General '01/01/1900', 0, RB4", NEGGeneral.General.tipoAcceso.readWrite)
                    End If

            End Select
            ' Also reached after the information boxes above, so the grid is rebound even when no
            ' query ran.
            GC.DataSource = dtgrid
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the personal lookup and copies the choice into text_1 (the id) and text_2 (the full
    ''' name). Only the "PERSONAL" tag sets sql, colDesc and nombreBusqueda.
    ''' </summary>
    Private Sub BtnBuscarPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarPersonal.Click
        Try
            Dim sql As String, colDesc As String, nombreBusqueda As String, frmBuscar As PREHerramientaBuscar.FRMBuscar

            Select Case DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString.ToUpper()
                Case "PERSONAL"
                    nombreBusqueda = "PERSONAL"
                    colDesc = "NOMBRE"
                    sql = "SELECT idpersonal, Nombre, Apellido1, isnull(Apellido2,'') as Apellido2 FROM PERSONAL "
            End Select

            ' The id column name is built as "id" & "PERSONAL". Apellido1 and Apellido2 are passed
            ' as the two optional columns read back below.
            frmBuscar = New PREHerramientaBuscar.FRMBuscar("id" & nombreBusqueda, colDesc, sql, "Apellido1", "Apellido2", Nothing)
            frmBuscar.ShowDialog(Me)
            ' When DevolverColID is empty, both text boxes keep their previous values and no
            ' reload happens.
            If frmBuscar.DevolverColID <> "" Then
                Select Case nombreBusqueda.ToUpper
                    Case "PERSONAL"
                        ' text_1 is set before text_2 because writing text_2 raises
                        ' text_2_TextChanged. That reload must already see the new id.
                        Me.text_1.Text = frmBuscar.DevolverColID
                        ' The query turns a null Apellido2 into '', so the Else branch is the
                        ' usual path. An empty second surname then leaves a trailing space in
                        ' text_2.
                        If IsDBNull(frmBuscar.DevolverColOpcional2) Then
                            Me.text_2.Text = frmBuscar.DevolverColDesc & " " & frmBuscar.DevolverColOpcional1
                        Else
                            Me.text_2.Text = frmBuscar.DevolverColDesc & " " & frmBuscar.DevolverColOpcional1 & " " & frmBuscar.DevolverColOpcional2
                        End If

                End Select
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Prefills a new grid row with the chosen personal, the next free idParteTrabajo, and the date
    ''' and personal of the active filter. sender is used late bound as the grid view.
    ''' </summary>
    Private Sub GV_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GV.InitNewRow
        Try

            ' The test is on text_2 (the name), but the idPersonal cell takes text_1.
            If Me.text_2.Text <> "" Then 'Añadir el personal
                sender.SetRowCellValue(sender.FocusedRowHandle, "idPersonal", Me.text_1.Text)
                sender.SetRowCellValue(sender.FocusedRowHandle, "Personal", Me.text_2.Text)
            End If

            'el idparte de trabajo
            Dim dt As DataTable = ngsql.EjecutarSelect("SELECT idParteTrabajo FROM ParteTrabajo order by idParteTrabajo desc", NEGGeneral.General.tipoAcceso.readWrite)
            Dim max As Integer = 1
            If dt.Rows.Count > 0 Then max = dt.Rows(0).Item(0) + 1
            sender.SetRowCellValue(sender.FocusedRowHandle, "idParteTrabajo", max)

            'Si se selecciona algun filtro 
            If RB1.Checked = True Then
                sender.SetRowCellValue(sender.FocusedRowHandle, "Fecha", DateTimePickerEx1.Value)
                sender.SetRowCellValue(sender.FocusedRowHandle, "idPersonal", Me.text_1.Text)
            End If
            If RB2.Checked = True Then
                sender.SetRowCellValue(sender.FocusedRowHandle, "idPersonal", Me.text_1.Text)

            End If
            If RB3.Checked = True Then
                sender.SetRowCellValue(sender.FocusedRowHandle, "Fecha", DateTimePickerEx1.Value)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_InitNewRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub GV_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GV.FocusedRowChanged

    End Sub

    ''' <summary>
    ''' Reads the focused row, replaces nulls with 0 or today, and caps Horas at 8 with the excess
    ''' moved to TotalHorasExtra. It then saves the row with an INSERT or an UPDATE.
    ''' </summary>
    Private Sub GV_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GV.ValidateRow
        Try

            ' These two cells are converted straight to Integer, so a null there throws. The Catch
            ' then sets e.Valid to False and nothing is saved.
            Dim idParteTrabajo As Integer = GV.GetFocusedRowCellValue("idParteTrabajo")
            Dim idPersonal As Integer = GV.GetFocusedRowCellValue("idPersonal")
            Dim idPryGestion As Integer
            ' Null project, task and task type ids are stored as 0.
            If IsDBNull(GV.GetFocusedRowCellValue("idPryGestion")) Then
                idPryGestion = 0
            Else
                idPryGestion = GV.GetFocusedRowCellValue("idPryGestion")
            End If
            Dim Horas As Double
            Dim TotalHorasExtra As Double
            If IsDBNull(GV.GetFocusedRowCellValue("Horas")) Then
                Horas = 0
                TotalHorasExtra = 0
            Else
                Horas = GV.GetFocusedRowCellValue("Horas")
                ' Worked case: Horas 11 sets the cell to 8 and TotalHorasExtra to 3, replacing any
                ' extra hours typed before. Exactly 8 keeps the existing extra value.
                If Horas > 8 Then
                    Dim exceso As Double = Horas - 8
                    GV.SetRowCellValue(GV.FocusedRowHandle, "Horas", 8)
                    Horas = 8
                    GV.SetRowCellValue(GV.FocusedRowHandle, "TotalHorasExtra", exceso)
                    TotalHorasExtra = GV.GetFocusedRowCellValue("TotalHorasExtra")
                Else
                    If IsDBNull(GV.GetFocusedRowCellValue("TotalHorasExtra")) Then
                        TotalHorasExtra = 0
                    Else
                        TotalHorasExtra = GV.GetFocusedRowCellValue("TotalHorasExtra")
                    End If
                    ' Writes the value back so a null extra cell becomes 0 in the grid as well as
                    ' in the database.
                    GV.SetRowCellValue(GV.FocusedRowHandle, "TotalHorasExtra", TotalHorasExtra)
                End If
            End If
            Dim idTarea As Integer
            If IsDBNull(GV.GetFocusedRowCellValue("idTarea")) Then
                idTarea = 0
            Else
                idTarea = GV.GetFocusedRowCellValue("idTarea")
            End If
            Dim idTipTarea As Integer
            If IsDBNull(GV.GetFocusedRowCellValue("idTipTarea")) Then
                idTipTarea = 0
            Else
                idTipTarea = GV.GetFocusedRowCellValue("idTipTarea")
            End If
            Dim Fecha As Date
            If IsDBNull(GV.GetFocusedRowCellValue("Fecha")) Then
                ' A row without a date is saved with today, and the cell is updated to match.
                Fecha = Today
                GV.SetRowCellValue(GV.FocusedRowHandle, "Fecha", Today)
            Else
                Fecha = GV.GetFocusedRowCellValue("Fecha")
            End If

            ' Whether a row with this id exists decides between INSERT and UPDATE. New rows carry
            ' the id that GV_InitNewRow gave them.
            Dim dt As DataTable = ngsql.EjecutarSelect("SELECT * FROM ParteTrabajo WHERE idParteTrabajo=" & idParteTrabajo, NEGGeneral.General.tipoAcceso.readWrite)
            If dt.Rows.Count < 1 Then
                ' Doubles go through ngsql.FormatoSql and the date is written as invariant
                ' yyyyMMdd, the same form cargarGrid sends.
                ngsql.EjecutarSQL("Insert into ParteTrabajo (idParteTrabajo, idPersonal, IdPryGestion, Horas, TotalHorasExtra, idTarea, idTipTarea, Fecha) VALUES (  " & idParteTrabajo & ",  " & idPersonal & ",  " & idPryGestion & ",  " & ngsql.FormatoSql(Horas) & ",  " & ngsql.FormatoSql(TotalHorasExtra) & ",  " & idTarea & ",  " & idTipTarea & ",  '" & Fecha.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' )", NEGGeneral.General.tipoAcceso.readWrite)
            Else
                ngsql.EjecutarSQL("UPDATE ParteTrabajo SET idPersonal=" & idPersonal & ", IdPryGestion=" & idPryGestion & ", Horas=" & ngsql.FormatoSql(Horas) & ", TotalHorasExtra=" & ngsql.FormatoSql(TotalHorasExtra) & ", idTarea=" & idTarea & ", idTipTarea=" & idTipTarea & ", Fecha='" & Fecha.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "' WHERE idParteTrabajo=" & idParteTrabajo, NEGGeneral.General.tipoAcceso.readWrite)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_ValidateRow", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Marks the row invalid so the grid does not accept it after a failed read or save.
            e.Valid = False
        End Try
    End Sub

    ''' <summary>
    ''' Every change to text_2, including the one made by the personal lookup, reloads the grid with
    ''' the checked filter.
    ''' </summary>
    Private Sub text_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_2.TextChanged
        Try
            estado = "FILTER"
            cargarGrid(estado)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "text_2_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' With RB2 or RB4 checked the date is not sent, so this reload returns the same rows.
    ''' </summary>
    Private Sub DateTimePickerEx1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerEx1.ValueChanged
        Try
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DateTimePickerEx1_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button is checked and when it is unchecked. Clearing the
    ''' other buttons here raises their handlers too, and each of them calls cargarGrid again.
    ''' </summary>
    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        Try
            RB2.Checked = False
            RB3.Checked = False
            RB4.Checked = False
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB1_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        Try
            RB1.Checked = False
            RB3.Checked = False
            RB4.Checked = False
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB2_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.CheckedChanged
        Try
            RB1.Checked = False
            RB2.Checked = False
            RB4.Checked = False
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB3_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4.CheckedChanged
        Try
            RB1.Checked = False
            RB2.Checked = False
            RB3.Checked = False
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB4_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The Click handlers repeat the exclusive selection and reload. Together with the
    ''' CheckedChanged handlers, one click runs cargarGrid several times with the same final filter.
    ''' </summary>
    Private Sub RB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.Click
        Try
            RB1.Checked = True
            RB2.Checked = False
            RB3.Checked = False
            RB4.Checked = False
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.Click
        Try
            RB1.Checked = False
            RB2.Checked = True
            RB3.Checked = False
            RB4.Checked = False
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB2_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.Click
        Try
            RB1.Checked = False
            RB2.Checked = False
            RB3.Checked = True
            RB4.Checked = False
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB3_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4.Click
        Try
            RB1.Checked = False
            RB2.Checked = False
            RB3.Checked = False
            RB4.Checked = True
            estado = "FILTER"
            cargarGrid(estado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RB4_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Delete inside the grid asks for confirmation, removes the row from the grid, then deletes it
    ''' from ParteTrabajo.
    ''' </summary>
    Private Sub GV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GV.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then

                If MessageBox.Show("¿Desea eliminar el parte de trabajo " & GV.GetFocusedRowCellValue("idParteTrabajo") & "?", "ELIMINAR", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

                    ' The id is read before DeleteRow because removing the row moves the focus to
                    ' another row.
                    Dim idParteTrabajo As Integer = GV.GetFocusedRowCellValue("idParteTrabajo")
                    GV.DeleteRow(GV.FocusedRowHandle)
                    GC.Focus()
                    GV.Focus()
                    GV.FocusedRowHandle = -2147483647
                    GV.FocusedColumn = GV.Columns(0)
                    ' The DELETE runs after the grid row is gone. If it fails, the message is
                    ' shown and the row stays removed from the grid.
                    ngsql.EjecutarSQL("DELETE FROM ParteTrabajo WHERE idParteTrabajo=" & idParteTrabajo, NEGGeneral.General.tipoAcceso.readWrite)

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_KeyDown", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the task type combo: it first removes the items it added last time, then adds every
    ''' DesTipTarea from tipTarea.
    ''' </summary>
    Private Sub CargarCombo()
        Try

            Dim tiptar As String
            If cuantas <> 0 Then
                ' Removes from the highest index down to 0 so the remaining indexes stay valid.
                ' For example, cuantas 2 removes items 2, 1, then 0. When cuantas is 0 the removal
                ' is skipped, both before the first load and after a load of exactly one type.
                For i As Integer = cuantas To 0 Step -1
                    tiptar = cmbtiptarea.Items(i)
                    cmbtiptarea.Items.Remove(tiptar)
                Next
            End If

            Dim dtCuantas As DataTable = ngsql.EjecutarSelect(" SELECT DesTipTarea  FROM  tipTarea ", NEGGeneral.General.tipoAcceso.readWrite)
            cuantas = 0
            ' An empty tipTarea gives -1, and the For loop below adds nothing.
            cuantas = dtCuantas.Rows.Count - 1

            For j As Integer = 0 To cuantas
                cmbtiptarea.Items.Add(dtCuantas.Rows(j)(0))
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Sets up the grid editors: lookup buttons on idTarea, idPryGestion and idPersonal, and the
    ''' combo on desTipTarea. It also sets widths and captions.
    ''' </summary>
    Public Sub crearBoton()

        Try
            ' Each handler is removed before it is added, so repeated calls leave exactly one
            ' subscription per event.
            RemoveHandler ButtonEdit_Tarea.ButtonClick, AddressOf ButtonEdit_Tarea_ButtonClick
            AddHandler ButtonEdit_Tarea.ButtonClick, AddressOf ButtonEdit_Tarea_ButtonClick

            RemoveHandler ButtonEdit_Pry.ButtonClick, AddressOf ButtonEdit_Pry_ButtonClick
            AddHandler ButtonEdit_Pry.ButtonClick, AddressOf ButtonEdit_Pry_ButtonClick

            RemoveHandler ButtonEdit_Per.ButtonClick, AddressOf ButtonEdit_Personal_ButtonClick
            AddHandler ButtonEdit_Per.ButtonClick, AddressOf ButtonEdit_Personal_ButtonClick

            RemoveHandler cmbtiptarea.SelectedIndexChanged, AddressOf cmbtiptarea_SelectedIndexChanged
            AddHandler cmbtiptarea.SelectedIndexChanged, AddressOf cmbtiptarea_SelectedIndexChanged
            '-------------------------------------Tarea------------------------------------------------


            ButtonEdit_Tarea.TextEditStyle = TextEditStyles.DisableTextEditor
            ' Buttons(0) is the editor's default button; it is restyled as a glyph that shows the
            ' caption text.
            ButtonEdit_Tarea.Buttons(0).ToolTip = "Buscar Tarea"
            ButtonEdit_Tarea.Buttons(0).Kind = ButtonPredefines.Glyph
            ButtonEdit_Tarea.Buttons(0).Caption = "idTarea"
            ButtonEdit_Tarea.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.NearText
            ButtonEdit_Tarea.Buttons(0).Appearance.BackColor = Color.Transparent
            ButtonEdit_Tarea.Buttons(0).Appearance.BorderColor = Color.Transparent
            ButtonEdit_Tarea.ButtonsStyle = BorderStyles.UltraFlat 'Sin esto, se ven las dos flechitas del incremento y decremento
            ' The button editor disables typing, so these ids change only through the lookup
            ' handlers.
            GV.Columns("idTarea").ColumnEdit = ButtonEdit_Tarea
            GV.Columns("idTarea").ShowButtonMode = ShowButtonModeEnum.ShowAlways
            GV.Columns("idTarea").Width = 50
            GV.Columns("idTarea").OptionsColumn.AllowSize = False


            '-------------------------------------Proyecto------------------------------------------------

            ButtonEdit_Pry.TextEditStyle = TextEditStyles.DisableTextEditor
            ButtonEdit_Pry.Buttons(0).ToolTip = "Buscar Proyecto"
            ButtonEdit_Pry.Buttons(0).Kind = ButtonPredefines.Glyph
            ButtonEdit_Pry.Buttons(0).Caption = "idPryGestion"
            ButtonEdit_Pry.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.NearText
            ButtonEdit_Pry.Buttons(0).Appearance.BackColor = Color.Transparent
            ButtonEdit_Pry.Buttons(0).Appearance.BorderColor = Color.Transparent
            ButtonEdit_Pry.ButtonsStyle = BorderStyles.UltraFlat 'Sin esto, se ven las dos flechitas del incremento y decremento
            GV.Columns("idPryGestion").ColumnEdit = ButtonEdit_Pry
            GV.Columns("idPryGestion").ShowButtonMode = ShowButtonModeEnum.ShowAlways
            GV.Columns("idPryGestion").Width = 50
            GV.Columns("idPryGestion").OptionsColumn.AllowSize = False


            '-------------------------------------Personal------------------------------------------------

            ButtonEdit_Per.TextEditStyle = TextEditStyles.DisableTextEditor
            ButtonEdit_Per.Buttons(0).ToolTip = "Buscar Personal"
            ButtonEdit_Per.Buttons(0).Kind = ButtonPredefines.Glyph
            ButtonEdit_Per.Buttons(0).Caption = "idPersonal"
            ButtonEdit_Per.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.NearText
            ButtonEdit_Per.Buttons(0).Appearance.BackColor = Color.Transparent
            ButtonEdit_Per.Buttons(0).Appearance.BorderColor = Color.Transparent
            ButtonEdit_Per.ButtonsStyle = BorderStyles.UltraFlat 'Sin esto, se ven las dos flechitas del incremento y decremento
            GV.Columns("idPersonal").ColumnEdit = ButtonEdit_Per
            GV.Columns("idPersonal").ShowButtonMode = ShowButtonModeEnum.ShowAlways
            GV.Columns("idPersonal").Width = 50
            GV.Columns("idPersonal").OptionsColumn.AllowSize = False

            GV.Columns("Personal").Width = 200

            '-------------------------------------Tipo de Tarea------------------------------------------------


            cmbtiptarea.ButtonsStyle = BorderStyles.UltraFlat
            cmbtiptarea.ButtonsStyle = BorderStyles.UltraFlat
            cmbtiptarea.Buttons(0).ToolTip = "Tipo de Tarea"
            cmbtiptarea.Buttons(0).Caption = "TipTarea"

            GV.Columns("desTipTarea").Width = 150
            GV.Columns("desTipTarea").Caption = "Tipo de Tarea"

            GV.Columns("desTarea").Width = 150
            GV.Columns("desTarea").Caption = "Tarea"

            GV.Columns("Nombre").Width = 250
            GV.Columns("Nombre").Caption = "Proyecto"

            GV.Columns("TotalHorasExtra").Caption = "H. Extra"
            cmbtiptarea.Buttons(0).ImageLocation = DevExpress.XtraEditors.ImageLocation.NearText

            cmbtiptarea.Buttons(0).Appearance.BackColor = Color.Transparent
            cmbtiptarea.Buttons(0).Appearance.BorderColor = Color.Transparent

            ' The combo edits the description column, while the id lives in the hidden idTipTarea
            ' column that cmbtiptarea_SelectedIndexChanged fills.
            GV.Columns("desTipTarea").ColumnEdit = cmbtiptarea

            GV.Columns("idTipTarea").Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "crearBoton", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub cmbtiptarea_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Takes the picked description from the editor, doubles its single quotes and looks up
            ' its idTipTarea. With no match, Rows(0) throws and the message below is shown.
            Dim posenvio As String = sender.TEXT
            Dim dttiptarea As DataTable = ngsql.EjecutarSelect("SELECT idTipTarea FROM Tiptarea WHERE desTipTarea='" & Replace(posenvio, "'", "''") & "'", NEGGeneral.General.tipoAcceso.readWrite)
            Dim idtiptarea As Integer = dttiptarea.Rows(0).Item(0)

            ' Both cells are set so that GV_ValidateRow saves the id while the grid shows the
            ' text.
            GV.SetRowCellValue(GV.FocusedRowHandle, "idTipTarea", idtiptarea)
            GV.SetRowCellValue(GV.FocusedRowHandle, "desTipTarea", posenvio)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbtiptarea_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub ButtonEdit_Tarea_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' A task can be chosen only after a task type, and the lookup lists only tasks of that
            ' type.
            Dim valorTipTarea As Object = GV.GetFocusedRowCellValue("idTipTarea")
            If IsDBNull(valorTipTarea) Then
                MsgBox("Debe seleccionar primero el tipo de tarea", vbInformation, "Error al seleccionar la tarea")
            Else
                Dim idtiptarea As Integer = CInt(valorTipTarea)

                frmBuscar = New PREHerramientaBuscar.FRMBuscar("IDTarea", "desTarea", " SELECT * FROM tarea WHERE idTipTarea=" & idtiptarea, "", "", Nothing)
                frmBuscar.ShowDialog(Me)

                ' Only a non-empty choice overwrites idTarea and desTarea.
                If frmBuscar.DevolverColID <> "" Then
                    GV.SetRowCellValue(GV.FocusedRowHandle, "idTarea", frmBuscar.DevolverColID)
                    GV.SetRowCellValue(GV.FocusedRowHandle, "desTarea", frmBuscar.DevolverColDesc)

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_Tarea_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub ButtonEdit_Pry_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Lists PryGestion with NumOficial as the description and Nombre as the optional
            ' column; Nombre fills the column captioned "Proyecto".
            frmBuscar = New PREHerramientaBuscar.FRMBuscar("IDPryGestion", "NumOficial", " SELECT IDPryGestion, NumOficial, Nombre FROM PryGestion ", "Nombre", "", Nothing)
            frmBuscar.ShowDialog(Me)
            If frmBuscar.DevolverColID <> "" Then

                GV.SetRowCellValue(GV.FocusedRowHandle, "idPryGestion", frmBuscar.DevolverColID)
                GV.SetRowCellValue(GV.FocusedRowHandle, "NumOficial", frmBuscar.DevolverColDesc)
                GV.SetRowCellValue(GV.FocusedRowHandle, "Nombre", frmBuscar.DevolverColOpcional1)


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_Pry_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub ButtonEdit_Personal_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' The description column is the full name built in SQL, and it is copied to the
            ' Personal cell.
            frmBuscar = New PREHerramientaBuscar.FRMBuscar("IDPersonal", "Personal", " SELECT idPersonal, Personal.Nombre + ' ' + Personal.Apellido1 + ' ' + Personal.Apellido2 AS Personal FROM Personal ", "", "", Nothing)
            frmBuscar.ShowDialog(Me)
            If frmBuscar.DevolverColID <> "" Then

                GV.SetRowCellValue(GV.FocusedRowHandle, "idPersonal", frmBuscar.DevolverColID)
                GV.SetRowCellValue(GV.FocusedRowHandle, "Personal", frmBuscar.DevolverColDesc)


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ButtonEdit_Personal_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' After the dialog closes, the combo is rebuilt so that a new task type can be chosen at once.
    ''' </summary>
    Private Sub Btn_NewTipTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_NewTipTarea.Click, TBtnCrearTipoTarea.Click
        Try
            Dim tip As New AddTipTarea
            tip.ShowDialog()
            CargarCombo()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_NewTipTarea_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' No reload follows because the task lookup queries the tarea table each time it opens.
    ''' </summary>
    Private Sub Btn_NewTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_NewTarea.Click, TBtnCrearTarea.Click
        Try
            Dim tar As New AddTarea
            tar.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_NewTarea_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' A null Horas fails the conversion to Double, and the message box below is shown.
    ''' </summary>
    Private Sub GV_ColumnChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GV.ColumnChanged
        Try
            ' As on saving, 10.5 gives Horas 8 and exceso 2.5.
            Dim horas As Double = GV.GetRowCellValue(GV.FocusedRowHandle, "Horas")
            If horas > 8 Then
                Dim exceso As Double = horas - 8
                GV.SetRowCellValue(GV.FocusedRowHandle, "Horas", 8)
                GV.SetRowCellValue(GV.FocusedRowHandle, "TotalHorasExtra", exceso)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GV_ColumnChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' AddNewRow raises GV_InitNewRow, which fills in the id and the filter values.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click, TBtnNuevaLinea.Click
        Try
            GV.AddNewRow()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "KryptonButton1_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Same confirmed delete as GV_KeyDown but without a Try, so an error here is not caught in
    ''' this method.
    ''' </summary>
    Private Sub TBtnEliminarLineaTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnEliminarLineaTarea.Click
        If MessageBox.Show("¿Desea eliminar el parte de trabajo " & GV.GetFocusedRowCellValue("idParteTrabajo") & "?", "ELIMINAR", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then

            ' Read before DeleteRow, which moves the focus away from the deleted row.
            Dim idParteTrabajo As Integer = GV.GetFocusedRowCellValue("idParteTrabajo")
            GV.DeleteRow(GV.FocusedRowHandle)
            GC.Focus()
            GV.Focus()
            GV.FocusedRowHandle = -2147483647
            GV.FocusedColumn = GV.Columns(0)
            ngsql.EjecutarSQL("DELETE FROM ParteTrabajo WHERE idParteTrabajo=" & idParteTrabajo, NEGGeneral.General.tipoAcceso.readWrite)

        End If
    End Sub

End Class

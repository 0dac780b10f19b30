' Code-behind for a personnel record form, covering its toolbar buttons, search buttons, "default"
' check boxes and the date pickers of its related tables. The string field tablaRel names the
' active related table and picks which controls each handler reads or resets. idTabla is the
' person's id, and idTablaRel is the related row that date edits are written to. Date changes are
' saved through ActualizarDatosFechas and measured by CalculoDiferencialFechas, which returns a
' table whose first cell is shown in a text box. Vacation edits then take off weekend days
' (WeekendDays) and holiday rows (DiasFestivos) to get the working days.
Imports EvdeLia.NEGSeguridad.Seguridad
Imports NEGGeneral.General
Imports PREHerramientaBuscar
Imports NEGGeneral.Textos
Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports NEGGeneralAdvGrid.SQL
Imports PREFormFicha


Partial Public Class Personal_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' Holds the id of the person's default bank, which cargarBancoPred fills in (0 when there is
    ''' none).
    ''' </summary>
    Friend WithEvents txtpernominas_9 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' Shows the description of the bank whose id is in txtpernominas_9.
    ''' </summary>
    Friend WithEvents Banco_1 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' Receives the vacation day count minus weekend days and holidays.
    ''' </summary>
    Friend WithEvents txtpervacaciones_6 As CLPTextBox.TextBoxEx
    ''' <summary>
    ''' Start date of the vacation range, which every vacation day count is measured from.
    ''' </summary>
    Friend WithEvents txtpervacaciones_2 As CLPDateTimePicker.DateTimePickerEx
    ''' <summary>
    ''' When checked on accept, this person becomes the only Personal row left with
    ''' PredeterminadoTPV set, because every other row has the flag cleared.
    ''' </summary>
    Friend WithEvents text_4 As CLPCheckBox.CheckBoxEx


    ''' <summary>
    ''' Refreshes whichever form this record was opened from, clears the TPV default on other people
    ''' if needed, then closes. If the form name from DameNombres is not among the open forms, the
    ''' cast yields Nothing and the call throws. The message is then shown, and the TPV update and
    ''' the close are both skipped.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click

        Dim dtContador As System.Data.DataTable
        Dim i As Integer
        Try
            If abiertoDesdeBusqueda = False Then
                CType(My.Application.OpenForms.Item(NGGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.kBusq)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
            ElseIf abiertoDesdeBusqueda = True Then
                AbrirFormularioLLamadorBusqueda()
            End If

            If text_4.Checked = True Then
                ' Only rows other than the current person (idTabla) are selected, so this person's
                ' own flag is left alone.
                dtContador = NGFicha.EjecutarSelect("SELECT * FROM Personal WHERE PredeterminadoTPV=1 and idPersonal<>" & idTabla, NEGGeneral.General.tipoAcceso.kSQLstring)

                If dtContador.Rows.Count < 1 Then
                Else
                    ' Each matching row is updated on its own, one UPDATE per idPersonal.
                    For i = 0 To dtContador.Rows.Count - 1
                        NGFicha.EjecutarSQL("UPDATE Personal SET PredeterminadoTPV=0 WHERE idPersonal=" & dtContador.Rows(i).Item("idPersonal"), NEGGeneral.General.tipoAcceso.kSQLstring)
                    Next
                End If
            End If

            ' The form closes before the list grid is refreshed, so ActualizarGrid runs once this
            ' record's edit is finished.
            Close()
            Personal_T_General.ActualizarGrid()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns to the calling search form first when this form was opened from one. Unlike accept,
    ''' it refreshes no list.
    ''' </summary>
    Private Sub TBtnCerrar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        Try
            If abiertoDesdeBusqueda = True Then AbrirFormularioLLamadorBusqueda()
            Me.Close()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Prepares the controls for a new related row, chosen by the upper-cased tablaRel. Setting a
    ''' check box to True raises its CheckedChanged handler only if the box was unchecked, which
    ''' then stores the default flag.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click

        Try

            Dim tabla As String = tablaRel.ToUpper
            If tabla = "PERBANCO" Then
                chkperbanco_7.Checked = True
                txtperbanco_2.Text = ""
            ElseIf tabla = "PERANEXO" Then
                txtperanexo_3.Visible = False
                lblperanexo.Visible = False
            ElseIf tabla = "PERCONTACTO" Then
                txtpercontacto_3.Visible = False
                lblcontacto.Visible = False
            ElseIf tabla = "PERDOMICILIO" Then
                chkperdomicilio_7.Checked = True
            ElseIf tabla = "PERNOMINAS" Then
                ' For payroll rows the default bank is filled in up front.
                cargarBancoPred()
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "TBtnNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Recomputes the duration boxes when the grid moves to another row of the related table.
    ''' tablaRel is compared case-sensitively with lower-case names here, unlike the ToUpper
    ''' comparisons elsewhere. Client assignments get two month counts (to the end date and to the
    ''' planned end date), contracts get one, and vacations get a day count. Rows(0) on an empty
    ''' result throws, and the Try shows the message.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Dim dt As New DataTable
        Try
            Select Case tablaRel
                Case "percliente"
                    dt = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_3.Value.ToShortDateString, tablaRel, tabla, idTabla)
                    txtpercliente_6.Text = dt.Rows(0).Item(0)

                    dt = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_9.Value.ToShortDateString, tablaRel, tabla, idTabla)
                    txtpercliente_5.Text = dt.Rows(0).Item(0)

                Case "percontrato"

                    dt = CalculoDiferencialFechas("month", txtpercontrato_3.Value.ToShortDateString, txtpercontrato_4.Value.ToShortDateString, tablaRel, tabla, idTabla)
                    txtpercontrato_5.Text = dt.Rows(0).Item(0)

                Case "pervacaciones"

                    dt = CalculoDiferencialFechas("day", txtpervacaciones_2.Value.ToShortDateString, txtpervacaciones_3.Value.ToShortDateString, tablaRel, tabla, idTabla)
                    txtpervacaciones_4.Text = dt.Rows(0).Item(0)
            End Select
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "TDBGrid1_RowColChange_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub



    ''' <summary>
    ''' Runs the same recomputation as RowColChange, but without a Try. Only the vacation branch
    ''' checks for an empty result.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Dim dt As New DataTable

        Select Case tablaRel
            Case "percliente"
                dt = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_3.Value.ToShortDateString, tablaRel, tabla, idTabla)
                txtpercliente_6.Text = dt.Rows(0).Item(0)

                dt = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_9.Value.ToShortDateString, tablaRel, tabla, idTabla)
                txtpercliente_5.Text = dt.Rows(0).Item(0)

            Case "percontrato"

                dt = CalculoDiferencialFechas("month", txtpercontrato_3.Value.ToShortDateString, txtpercontrato_4.Value.ToShortDateString, tablaRel, tabla, idTabla)
                txtpercontrato_5.Text = dt.Rows(0).Item(0)

            Case "pervacaciones"

                dt = CalculoDiferencialFechas("day", txtpervacaciones_2.Value.ToShortDateString, txtpervacaciones_3.Value.ToShortDateString, tablaRel, tabla, idTabla)
                If dt.Rows.Count > 0 Then
                    txtpervacaciones_4.Text = dt.Rows(0).Item(0)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Resets llamadabtn on every click and sets it again only for vacation rows, so any other
    ''' table leaves it False. The other branches repeat the resets of TBtnNuevo, apart from the
    ''' payroll bank.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevaRela.Click
        Try
            llamadabtn = False
            Select Case tablaRel.ToUpper
                Case "PERVACACIONES"
                    llamadabtn = True
                Case "PERBANCO"
                    chkperbanco_7.Checked = True
                    txtperbanco_2.Text = ""
                Case "PERANEXO"
                    txtperanexo_3.Visible = False
                    lblperanexo.Visible = False
                Case "PERCONTACTO"
                    txtpercontacto_3.Visible = False
                    lblcontacto.Visible = False
                Case "PERDOMICILIO"
                    chkperdomicilio_7.Checked = True
            End Select

        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "btnNuevaRela_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by five search buttons. Each button's Tag names the table to search, and the button
    ''' is remembered in ultimoBoton. A sender that is not a KryptonButton makes DirectCast throw,
    ''' and the message is shown.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscarCliente_.Click, BtnBuscarCliente_PerCliente.Click, BtnBuscarProyecto_PerCliente.Click, KryptonButton1.Click, BtnBuscarPuesto.Click
        Try
            ultimoBoton = sender
            LanzarVentanaBusqueda(DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, sender)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' Opens the search window against the container that holds the button. A splitter panel maps
    ''' to SplitContainer2 and a Janus tab page maps to JTab. For any other parent, Nothing is
    ''' passed to AbrirVentana. casoBusqueda keeps the table name for later use.
    ''' </summary>
    Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Dim FRM As PREHerramientaBuscar.FRMBuscar

        Try
            casoBusqueda = nombretabla
            If TypeOf (boton.Parent) Is SplitterPanel Then
                FRM = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, False, idTabla, Nothing)
            ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
                FRM = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, idTabla, Nothing)
            Else
                FRM = Nothing
            End If
            NGGeneral.AbrirVentana(FRM, Me, NEGGeneral.General.tipoFormulario.kBusqueda)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LanzarVentanaBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the bank row's default flag as soon as the box changes, passing the current checked
    ''' state for this person.
    ''' </summary>
    Private Sub chkperbanco_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkperbanco_7.CheckedChanged

        Try
            If chkperbanco_7.Checked = True Then
                Update_CheckPredeterminado(tablaRel.ToUpper, True, idTabla)
            Else
                Update_CheckPredeterminado(tablaRel.ToUpper, False, idTabla)
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "chkperbanco_7_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same for the address row's default flag.
    ''' </summary>
    Private Sub chkperdomicilio_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkperdomicilio_7.CheckedChanged

        Try
            If chkperdomicilio_7.Checked = True Then
                Update_CheckPredeterminado(tablaRel.ToUpper, True, idTabla)
            Else
                Update_CheckPredeterminado(tablaRel.ToUpper, False, idTabla)
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "chkperdomicilio_7_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Saves the start date and the planned end date to the related row (idTablaRel), then shows
    ''' the month count in txtpercliente_5. A DBNull result leaves the box unchanged.
    ''' </summary>
    Private Sub txtpercliente_9_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercliente_9.ValueChanged

        Dim dt As New DataTable
        Try
            If txtpercliente_9.Value.ToShortDateString <> "" Then

                ActualizarDatosFechas(tablaRel, "FecInicio", txtpercliente_2.Value.ToShortDateString, "FecFinPrevista", txtpercliente_9.Value.ToShortDateString, idTablaRel)

                dt = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_9.Value.ToShortDateString, tablaRel, tabla, idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot DBNull.Value Then
                        txtpercliente_5.Text = dt.Rows(0).Item(0)
                    End If
                End If
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "txtpercliente_9_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Shared by the start and end pickers of a client assignment. It saves FecInicio/FecFin and
    ''' puts the month count in txtpercliente_6. Its message caption names the end-date handler.
    ''' </summary>
    Private Sub movFechas()
        Dim dt As New DataTable
        Try
            If txtpercliente_3.Value.ToShortDateString <> "" Then

                ActualizarDatosFechas(tablaRel, "FecInicio", txtpercliente_2.Value.ToShortDateString, "FecFin", txtpercliente_3.Value.ToShortDateString, idTablaRel)

                dt = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_3.Value.ToShortDateString, tablaRel, tabla, idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot DBNull.Value Then
                        txtpercliente_6.Text = dt.Rows(0).Item(0)
                    End If
                End If
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "txtpercliente_3_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' A start-date change refreshes only the actual duration (txtpercliente_6), not the planned
    ''' one in txtpercliente_5.
    ''' </summary>
    Private Sub txtpercliente_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercliente_2.ValueChanged

        movFechas()
    End Sub

    Private Sub txtpercliente_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercliente_3.ValueChanged

        movFechas()
    End Sub
    ''' <summary>
    ''' Handles both contract pickers. It saves the start and end dates, then shows the months
    ''' between them, and the else branch measures up to today's date instead.
    ''' </summary>
    Private Sub txtpercontrato_4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercontrato_4.ValueChanged, txtpercontrato_3.ValueChanged

        Dim dt As New DataTable
        Dim dt2 As DataTable
        Try
            If txtpercontrato_4.Value.ToShortDateString <> "" Then

                ActualizarDatosFechas(tablaRel, "FecInicio", txtpercontrato_3.Value.ToShortDateString, "FecFin", txtpercontrato_4.Value.ToShortDateString, idTablaRel)

                dt = CalculoDiferencialFechas("month", txtpercontrato_3.Value.ToShortDateString, txtpercontrato_4.Value.ToShortDateString, tablaRel, tabla, idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot DBNull.Value Then
                        txtpercontrato_5.Text = dt.Rows(0).Item(0)
                    End If
                End If
            Else
                dt2 = CalculoDiferencialFechas("month", txtpercontrato_3.Value.ToShortDateString, Now.Date, tablaRel, tabla, idTabla)
                If dt2.Rows.Count > 0 Then
                    If dt2.Rows(0).Item(0) IsNot DBNull.Value Then
                        txtpercontrato_5.Text = dt2.Rows(0).Item(0)
                    End If
                End If
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "txtpercontrato_4_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills in the inclusive day count, then the working days. For example, if the query returns 4
    ''' for Monday to Friday, the total is 5, WeekendDays gives 0 and, with no holidays, 5 working
    ''' days remain.
    ''' </summary>
    Private Sub txtpervacaciones_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpervacaciones_3.ValueChanged

        Dim dt As New DataTable
        Dim daDom As Long
        Dim FecInicio As Date
        Dim FecFinal As Date
        Dim DiasFest As Long
        Try
            If txtpervacaciones_3.Value.ToShortDateString <> "" Then

                dt = CalculoDiferencialFechas("day", txtpervacaciones_2.Value.ToShortDateString, txtpervacaciones_3.Value.ToShortDateString, tablaRel, tabla, idTabla)
                If dt.Rows.Count > 0 Then
                    If dt.Rows(0).Item(0) IsNot DBNull.Value Then
                        ' Adding 1 counts both the first and the last day.
                        txtpervacaciones_4.Text = dt.Rows(0).Item(0) + 1

                        FecInicio = txtpervacaciones_2.Value
                        ' The end is moved one day later before the weekend count, and the SQL BETWEEN
                        ' below includes both of its bounds.
                        FecFinal = txtpervacaciones_3.Value.AddDays(1)
                        ' WeekendDays reads the day count from the pickers itself; FecFinal only
                        ' affects its remainder-day arithmetic.
                        daDom = WeekendDays(FecInicio, FecFinal)
                        ' Holidays are counted up to the unshifted end date.
                        DiasFest = DiasFestivos(FecInicio, txtpervacaciones_3.Value)

                        ' Holidays are subtracted as a plain row count, whatever weekday each
                        ' holiday falls on.
                        txtpervacaciones_6.Text = CLng(txtpervacaciones_4.Text) - daDom - DiasFest

                    End If
                End If
            End If
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "txtpervacaciones_3_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Counts Saturdays and Sundays with arithmetic on whole weeks plus a remainder. The total
    ''' comes from the vacation pickers, and DateEnd (the end plus one day) sets the weekday of the
    ''' remainder. For example, Monday to next Monday gives a total of 8, which is 1 week plus 1
    ''' day. DateEnd is a Tuesday (DayOfWeek 2), so nRemainStartDay is 1 + (2 - 0 + 5) Mod 7 = 1, 1
    ''' + 1 is not over 6, and the result is 2.
    ''' </summary>
    Function WeekendDays(ByVal DateStart As Date, ByVal DateEnd As Date) As Long
        Dim dt As New DataTable

        dt = CalculoDiferencialFechas("day", txtpervacaciones_2.Value.ToShortDateString, txtpervacaciones_3.Value.ToShortDateString, tablaRel, tabla, idTabla)

        '//Calculate Total Days Difference Include StartDate and EndDate
        Dim nTotalDayCount As Long = 1 + dt.Rows(0).Item(0)

        '//Total No. of Weeks
        Dim nWeeks As Long = nTotalDayCount \ 7
        '//Weeks Remainder Days at the End
        Dim nRemainDays As Long = nTotalDayCount Mod 7

        ' The value inside Mod stays at 0 or above, because DayOfWeek is at least 0 and
        ' nRemainDays - 1 is at most 5. For Monday to Friday, the total is 5 and DateEnd is a
        ' Saturday (6), so 1 + (6 - 4 + 5) Mod 7 = 1 and no weekend day is added.
        Dim nRemainStartDay As Long = 1 + (DateEnd.DayOfWeek - (nRemainDays - 1) + 5) Mod 7

        '//Calculate TotalWeekendDays Count
        Dim nWeekendDaysCount As Long = nWeeks * 2  '//2 Weekend Day per Week

        ' With no remainder (for example, a total of 14), the result is just 2 per week, which is
        ' 4.
        If nRemainDays > 0 Then
            '//CALCULATION CONDITION FOR WEEKEND DAYS IN WEEK REMAINDER DATES
            If ((nRemainDays + nRemainStartDay) > 6) Then
                nWeekendDaysCount += 1  '//1 Weekend Day per Week
            End If

            ' Weekday uses Sunday = 1 by default, so this extra day is skipped when the range
            ' starts on a Sunday.
            If (nRemainDays > 1 And (nRemainDays + nRemainStartDay) > 7 And Weekday(DateStart) <> 1) Then
                nWeekendDaysCount += 1  '//1 Weekend More Day for Start Sunday Condition
            End If

        End If

        Return nWeekendDaysCount

    End Function
    ''' <summary>
    ''' Returns the number of TipFestivos rows whose Fecha lies within the inclusive BETWEEN range.
    ''' The dates are joined into the SQL as text.
    ''' </summary>
    Function DiasFestivos(ByVal DateStart As Date, ByVal DateEnd As Date) As Long

        Dim dt As DataTable

        dt = NGSQL.EjecutarSelect("SELECT * FROM TipFestivos WHERE (Fecha between '" & DateStart & "' and '" & DateEnd & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.kSQLstring)
        ' An empty result gives 0, the same as the row count would.
        If dt.Rows.Count < 1 Then
            Return 0
        End If

        Return dt.Rows.Count

    End Function

    Private Sub txtpernominas_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpernominas_2.ValueChanged
        calculoDias()
    End Sub

    Private Sub txtpernominas_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpernominas_3.ValueChanged
        calculoDias()
    End Sub
    ''' <summary>
    ''' Plain day difference with no +1, so the 1st to the 31st of a month gives 30. An end before
    ''' the start gives a negative number.
    ''' </summary>
    Private Sub calculoDias()
        Dim dias As Integer
        dias = DateDiff(DateInterval.Day, txtpernominas_2.Value, txtpernominas_3.Value)
        txtpernominas_4.Text = CStr(dias)
    End Sub
    ''' <summary>
    ''' Looks up this person's default bank (predeterminado=1). If the person has more than one, the
    ''' first row returned is used. If there is none, the id box gets 0 and the description box is
    ''' left as it was.
    ''' </summary>
    Private Sub cargarBancoPred()
        Dim dtBanco As DataTable
        dtBanco = NGFicha.EjecutarSelect("SELECT idTipBanco FROM perbanco WHERE idpersonal=" & idTabla & " AND predeterminado=1", NEGGeneral.General.tipoAcceso.kSQLstring)
        If dtBanco.Rows.Count < 1 Then
            txtpernominas_9.Text = 0
        Else
            txtpernominas_9.Text = dtBanco.Rows(0).Item(0)
            ' The description is looked up by the id just written to txtpernominas_9. A missing
            ' tipBanco row makes Rows(0) throw to the caller, where TBtnNuevo shows the message.
            dtBanco = NGFicha.EjecutarSelect("SELECT desTipBanco FROM tipBanco WHERE idTipBanco=" & txtpernominas_9.Text, NEGGeneral.General.tipoAcceso.kSQLstring)
            Banco_1.Text = dtBanco.Rows(0).Item(0)
        End If
    End Sub
End Class

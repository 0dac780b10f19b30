' Handlers for the personnel form's date and bank tabs keep derived fields in step with the dates
' and account digits the user enters. Contract, client-situation and holiday dates are sent to
' CalculoDiferencialFechas, and the first cell of the returned table is turned into a month, day
' or working-day count shown in a read-only box. The holiday working-day count is the inclusive
' span minus the result of WeekendDays and minus DiasFestivos, so these three must agree on the
' same start and end dates. On the bank-account tab, entries are checked with the two-digit
' control code in DC, but only from the lost-focus handlers, because grid navigation passes "M" to
' comprobacionDatosBancarios to skip the check. Most handlers share the form-level tablaRel and
' idTablaRel and report any exception in a message box instead of passing it on.
Imports System.Windows.Forms
Imports System.Data
Imports NEGGeneralAdvGrid.Grid
Imports NEGGeneralAdvGrid.SQL
Imports NEGFichas.General
Imports NEGGeneral.General
Partial Public Class Personal_F_General
    Inherits PREFormFicha.FormFicha

#Region "Tab Persona"

    ''' <summary>
    ''' Passes the check box state straight through, so ticking and unticking both call
    ''' Update_CheckPredeterminado for the current related record, with the table name upper-cased.
    ''' </summary>
    Private Sub chkperdomicilio_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkperdomicilio_7.CheckedChanged
        Try
            ' The two Ifs cover both states, so exactly one call runs per change.
            If chkperdomicilio_7.Checked Then
                Update_CheckPredeterminado(tablaRel.ToUpper, True, idTablaRel)
            End If

            If chkperdomicilio_7.Checked = False Then
                Update_CheckPredeterminado(tablaRel.ToUpper, False, idTablaRel)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkperdomicilio_7_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Tab Situación"

    ''' <summary>
    ''' Expected-end-date picker: unticking it shows 0 months and stores nothing; any other change
    ''' first saves both dates through ActualizarDatosFechas and then shows the month difference.
    ''' </summary>
    Private Sub txtpercliente_9_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercliente_9.ValueChanged
        Dim oDT As New DataTable
        Try
            ' Returning here skips ActualizarDatosFechas, so an unticked expected end date never
            ' updates the stored dates.
            If txtpercliente_9.Checked = False Then
                txtpercliente_5.Text = 0
                Exit Sub
            End If

            If txtpercliente_9.Value.ToShortDateString <> "" Then
                ActualizarDatosFechas(tablaRel, "FecInicio", txtpercliente_2.Value.ToShortDateString, "FecFinPrevista", txtpercliente_9.Value.ToShortDateString, CInt(idTablaRel))
                ' The months are counted from the start date in txtpercliente_2 to the expected
                ' end, not from the stored values, and only a non-null first cell overwrites
                ' txtpercliente_5.
                oDT = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_9.Value.ToShortDateString, tablaRel, CInt(idTablaRel))
                If oDT.Rows.Count > 0 Then
                    If Not oDT.Rows(0).Item(0) Is DBNull.Value Then
                        txtpercliente_5.Text = oDT.Rows(0).Item(0).ToString
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpercliente_9_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the start-date and end-date handlers: it saves FecInicio and FecFin, then shows
    ''' the months between them in txtpercliente_6. It does not recompute the expected-end months in
    ''' txtpercliente_5, which change only through txtpercliente_9.
    ''' </summary>
    Private Sub movFechas()
        Dim odt As New DataTable
        Try
            If txtpercliente_3.Value.ToShortDateString <> "" Then
                ActualizarDatosFechas(tablaRel, "FecInicio", txtpercliente_2.Value.ToShortDateString, "FecFin", txtpercliente_3.Value.ToShortDateString, CInt(idTablaRel))
                odt = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_3.Value.ToShortDateString, tablaRel, CInt(idTablaRel))
                If odt.Rows.Count > 0 Then
                    If Not odt.Rows(0).Item(0) Is DBNull.Value Then
                        txtpercliente_6.Text = odt.Rows(0).Item(0).ToString
                    End If
                End If
            End If
        Catch ex As Exception
            ' The caption names the end-date handler even when the start-date handler made the
            ' call.
            MessageBox.Show(ex.Message, "txtpercliente_3_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtpercliente_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercliente_2.ValueChanged
        Try
            movFechas()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpercliente_2_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' When the end date is unticked, the month box is only zeroed and movFechas is not called, so
    ''' the stored FecFin is left as it was.
    ''' </summary>
    Private Sub txtpercliente_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercliente_3.ValueChanged
        Try
            If txtpercliente_3.Checked = False Then
                txtpercliente_6.Text = 0
            End If
            If txtpercliente_3.Checked Then
                movFechas()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpercliente_3_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Both contract date pickers trigger this handler, so a change to either end recomputes the
    ''' length in txtpercontrato_5.
    ''' </summary>
    Private Sub FechaContratos_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpercontrato_3.ValueChanged, txtpercontrato_4.ValueChanged
        Dim ODT As New DataTable
        Dim resultado As Integer
        Dim meses, diasTotales As Integer
        Dim res As Integer
        Try
            If txtpercontrato_4.Value.ToShortDateString <> "" Then
                ' The day difference is rounded to whole 30-day months. For example, 47 days gives
                ' Int(47/30)=1 with remainder 17, which is more than 15, so 2 months. 45 days
                ' gives remainder 15, so 1 month.
                ODT = CalculoDiferencialFechas("day", txtpercontrato_3.Value.ToShortDateString, txtpercontrato_4.Value.ToShortDateString, tablaRel, CInt(idTablaRel))
                If ODT.Rows.Count > 0 Then
                    ' For a null cell diasTotales keeps its default of 0, so txtpercontrato_5 is
                    ' still written, as 0.
                    If ODT.Rows(0).Item(0) Is DBNull.Value Then
                    Else
                        resultado = CInt(ODT.Rows(0).Item(0).ToString)
                        ' Int rounds down rather than to the nearest integer, so the rounding
                        ' depends only on the remainder test below.
                        meses = CInt(Int(resultado / 30))
                        res = resultado Mod 30

                        If res <= 15 Then diasTotales = meses
                        If res > 15 Then diasTotales = meses + 1
                    End If
                    txtpercontrato_5.Text = diasTotales
                End If
            Else
                ODT.Columns.Clear()
                ' With no end date, the whole months from the start date to today are taken
                ' directly from the server instead of using the 30-day rounding.
                ODT = CalculoDiferencialFechas("month", txtpercontrato_3.Value.ToShortDateString, Now.Date.ToShortDateString, tablaRel, CInt(idTablaRel))
                If ODT.Rows.Count > 0 Then
                    If Not ODT.Rows(0).Item(0) Is DBNull.Value Then
                        txtpercontrato_5.Text = ODT.Rows(0).Item(0).ToString
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FechaContratos_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Holiday dates: txtpervacaciones_4 gets the inclusive calendar days (difference plus one) and
    ''' txtpervacaciones_6 gets those days minus weekend days and weekday holidays.
    ''' </summary>
    Private Sub FechasVacaciones_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpervacaciones_3.ValueChanged, txtpervacaciones_2.ValueChanged
        Dim ODT As New DataTable
        Dim fechaIni, fechaFin As Date
        Dim diaFestivos, diasWeekend As Long

        Try
            If txtpervacaciones_3.Value.ToShortDateString <> "" Then
                ODT = CalculoDiferencialFechas("day", txtpervacaciones_2.Value.ToShortDateString(), txtpervacaciones_3.Value.ToShortDateString(), tablaRel, CInt(idTablaRel))
                If ODT.Rows.Count > 0 Then
                    If Not ODT.Rows(0).Item(0) Is DBNull.Value Then
                        txtpervacaciones_4.Text = CInt(ODT.Rows(0).Item(0)) + 1
                        fechaIni = txtpervacaciones_2.Value
                        ' The end is moved one day forward to count the last day inclusively. The
                        ' holiday query runs to the last day itself (BETWEEN includes it).
                        fechaFin = txtpervacaciones_3.Value.AddDays(1)
                        diasWeekend = WeekendDays(fechaIni, fechaFin)
                        ' DiasFestivos counts only holidays that fall on weekdays, so a holiday on
                        ' a Saturday or Sunday is not subtracted a second time after WeekendDays.
                        diaFestivos = DiasFestivos(fechaIni, txtpervacaciones_3.Value.Date)

                        ' The total is read back from the text box just written, so it must still
                        ' hold the plain number assigned two lines above.
                        txtpervacaciones_6.Text = CLng(txtpervacaciones_4.Text) - diasWeekend - diaFestivos
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FechasVacaciones_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the Saturdays and Sundays in a span. The day count comes from the two holiday
    ''' pickers, not from the parameters. DateEnd must be the day after the last day, which is what
    ''' the caller passes, and DateStart is used only for its weekday. On an exception it returns 0,
    ''' because p is assigned only after the count finishes.
    ''' </summary>
    Public Function WeekendDays(ByVal DateStart As Date, ByVal DateEnd As Date) As Long
        Dim odt As New DataTable
        Dim weekendsDays As Long
        Dim weeks, days, weekendsPays, suma, p As Long
        Try
            odt = CalculoDiferencialFechas("day", txtpervacaciones_2.Value.ToShortDateString(), txtpervacaciones_3.Value.ToShortDateString(), tablaRel, CInt(idTablaRel))
            ' The difference plus one counts both end days, so a span from Monday to the next
            ' Wednesday gives 10 days.
            days = (1 + CInt(odt.Rows(0).Item(0)))

            ' Each whole week holds exactly two weekend days. The remaining days, held in
            ' weekendsDays despite its name, start on the same weekday as DateStart.
            weeks = days \ 7
            weekendsDays = days Mod 7
            ' With DateEnd one day past the last day, this yields the Monday-based position
            ' (Monday=1 to Sunday=7) of the first leftover day. The DayOfWeek value minus at most
            ' six, plus five, is never below zero, so Mod stays positive.
            weekendsPays = (1 + ((DateEnd.DayOfWeek) - (weekendsDays - 1) + 5) Mod 7)
            suma = weeks * 2
            If weekendsDays > 0 Then
                ' The leftover days reach a Saturday, or begin on a Sunday, when the start
                ' position plus their count exceeds 6. Example: Friday to Monday gives 4 days,
                ' position 5, total 9, so one day is added.
                If weekendsDays + weekendsPays > 6 Then
                    suma = suma + 1
                End If
                ' A Sunday after that Saturday adds a second day. The check is skipped when
                ' DateStart is itself a Sunday (Weekday=1), since the line above already counted
                ' that Sunday. Continuing the Friday-to-Monday example, this adds one more, for 2.
                If ((weekendsDays > 1) And (weekendsDays + weekendsPays > 7) And Weekday(DateStart) <> 1) Then
                    suma = suma + 1
                End If
            End If
            p = suma

            Return p
        Catch ex As Exception
            MessageBox.Show(ex.Message, "WeekendDays", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return p
    End Function

    ''' <summary>
    ''' Counts the holiday rows in TipFestivos between the two dates (inclusive) that fall Monday to
    ''' Friday. Each matching row counts once, so duplicate rows for one date are counted twice. It
    ''' returns 0 when nothing matches or when the query fails.
    ''' </summary>
    Public Function DiasFestivos(ByVal DateStart As Date, ByVal DateEnd As Date) As Long

        Dim Numero, contador As Integer
        Dim appD As Date
        Dim odt As DataTable
        Try
            ' The dates are joined into the SQL as their default string form, so the server must
            ' read that format as a date.
            odt = NGSQL.EjecutarSelect(" SELECT * FROM TipFestivos  WHERE (Fecha between '" & DateStart & "' and '" & DateEnd & "')", NEGGeneralAdvGrid.Grid.tipoAcceso.SoloLectura)
            If odt.Rows.Count < 1 Then
                Return 0
            End If
            If odt.Rows.Count > 0 Then
                contador = 0
                For Numero = 0 To (odt.Rows.Count - 1)
                    appD = odt.Rows(Numero)("Fecha")
                    'si es sabado/domingo
                    If Not appD.DayOfWeek = DayOfWeek.Saturday And Not appD.DayOfWeek = DayOfWeek.Sunday Then
                        contador = contador + 1
                    End If
                Next
                DiasFestivos = contador
            End If
            Return DiasFestivos
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DiasFestivos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Function

#End Region

#Region "Tab Nominas"

    ''' <summary>
    ''' Either payroll date triggers calculoDias, which recomputes the inclusive day count.
    ''' </summary>
    Private Sub txtpernominas_2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpernominas_2.ValueChanged
        Try
            calculoDias()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpernominas_2_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtpernominas_3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpernominas_3.ValueChanged
        Try
            calculoDias()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtpernominas_3_ValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the inclusive number of days between the two payroll dates in txtpernominas_4: the
    ''' same date on both gives 1, and an end one day before the start gives 0.
    ''' </summary>
    Private Sub calculoDias()
        Dim diffdaysstring As String
        Dim diffdays As Integer
        Try
            diffdays = DateDiff(DateInterval.Day, txtpernominas_2.Value, txtpernominas_3.Value)
            diffdaysstring = diffdays.ToString
            txtpernominas_4.Text = CDbl(diffdaysstring) + 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calculoDias", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the person's default bank (predeterminado=1) into txtpernominas_9, or "0" when there
    ''' is none, and puts that bank's description in Banco_1. If several defaults exist, the first
    ''' returned row wins.
    ''' </summary>
    Private Sub cargarBancoPred()
        Dim oDT As DataTable
        Try
            oDT = NGFicha.EjecutarSelect("SELECT idTipBanco FROM perbanco WHERE idpersonal=" & idTabla & " AND predeterminado=1", NEGGeneral.General.tipoAcceso.SoloLectura)
            If oDT.Rows.Count < 1 Then
                txtpernominas_9.Text = "0"
            Else
                txtpernominas_9.Text = oDT.Rows(0).Item(0).ToString
                ' The id just written to the text box is reused in the lookup, so the description
                ' query depends on that box holding the numeric id.
                oDT = NGFicha.EjecutarSelect("SELECT desTipBanco FROM tipBanco WHERE idTipBanco=" & txtpernominas_9.Text, NEGGeneral.General.tipoAcceso.SoloLectura)
                Banco_1.Text = oDT.Rows(0).Item(0).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarBancoPred", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Tab Cuentas Pago"

    ''' <summary>
    ''' Lets the user pick a configured bank account in the search dialog, then shows its entity,
    ''' branch, control and account parts as one string separated by spaces.
    ''' </summary>
    Private Sub Btn_buscar_bancop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_buscar_bancop.Click
        ' This local tablaRel hides the form-level field, so the search leaves the form's related
        ' table untouched.
        Dim tablaRel As String
        Dim campo, valor As String
        Dim query As String
        Dim oDT As DataTable
        Try

            valor = "DesTipBanco"
            tablaRel = "CfgBanco"
            query = "SELECT CfgBanco.idCfgBanco, TipBanco.DesTipBanco FROM CfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco "
            campo = "id" & tablaRel
            Dim FRM As New PREHerramientaBuscar.FRMBuscar(campo, valor, query, "", "", Nothing)
            FRM.ShowDialog(Me)
            ' Cancelling the dialog leaves the previous id. The lookup below still runs with that
            ' id, and an empty id makes CLng fail, which ends in the message box.
            If FRM.DevolverColID <> "" Then
                txtpernominas_10.Text = FRM.DevolverColID : BancoP_0.Text = FRM.DevolverColDesc
            End If
            FRM.Dispose()

            oDT = NGSQL.EjecutarSelect("SELECT entidad + ' ' + sucursal + ' ' + dc + ' ' + cuenta as ncuenta FROM cfgBanco WHERE idcfgBanco=" & CLng(txtpernominas_10.Text), NEGGeneralAdvGrid.Grid.tipoAcceso.SoloLectura)
            BancoP_1.Text = oDT.Rows(0).Item(0).ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_buscar_bancop_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only the value "M" skips the check. Every other value, including the default empty string
    ''' used by the lost-focus handlers, runs DC.
    ''' </summary>
    Private Sub comprobacionDatosBancarios(Optional ByVal dnd As String = "")

        Try
            Select Case dnd
                Case "M"
                Case Else
                    DC()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobacionDatosBancarios", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the two-digit control code of a Spanish CCC bank account (4-digit entity, 4-digit
    ''' branch, 2-digit control, 10-digit account) and colours the control box green when it
    ''' matches, red when it doesn't or the parts are too short.
    ''' </summary>
    Private Sub DC()
        Try
            ' The length test stops the Substring calls below from running past the end of a short
            ' string, and it marks the control box red without showing a message.
            If txtperbanco_3.Text.Length < 4 Or txtperbanco_2.Text.Length < 4 Or txtperbanco_4.Text.Length < 2 Or txtperbanco_5.Text.Length < 10 Then
                txtperbanco_4.BackColor = Color.Red
                Exit Sub
            End If
            Dim aux, cc, dcIntroducido As String
            Dim fila As DataRow
            Dim c As Integer
            Dim Table As New DataTable
            Dim dcCalculado As String
            Dim i As Integer

            ' The one-row table is used only to hold the ten weights, stored in reverse order
            ' because the digits are read from the right.
            For i = 0 To 9
                Table.Columns.Add(i)
            Next
            fila = Table.NewRow

            c = 0
            aux = txtperbanco_2.Text & txtperbanco_3.Text
            dcIntroducido = txtperbanco_4.Text
            cc = txtperbanco_5.Text
            If Not System.Text.RegularExpressions.Regex.IsMatch(aux, "^[0-9]+$") Then
                MessageBox.Show("Los numeros de banco y oficina, han de contener solo cifras.", "DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If Not System.Text.RegularExpressions.Regex.IsMatch(cc, "^[0-9]+$") Then
                MessageBox.Show("El numero de cuenta, ha de contener solo cifras.", "DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            For i = 0 To 9
                Select Case i
                    Case 0 : fila(0) = 6
                    Case 1 : fila(1) = 3
                    Case 2 : fila(2) = 7
                    Case 3 : fila(3) = 9
                    Case 4 : fila(4) = 10
                    Case 5 : fila(5) = 5
                    Case 6 : fila(6) = 8
                    Case 7 : fila(7) = 4
                    Case 8 : fila(8) = 2
                    Case 9 : fila(9) = 1
                End Select
            Next
            Table.Rows.Add(fila)

            For i = 0 To 7
                ' Entity and branch are read from the right, so the rightmost digit gets weight 6
                ' and the leftmost gets weight 9. The checks above let only digits reach CDbl.
                c = c + CDbl(aux.Substring(7 - i, 1)) * CDbl(fila(i).ToString)
            Next
            ' 11 minus the remainder gives 1 to 11, and the line below maps 11 to 0 and 10 to 1.
            ' Example: entity 2100, branch 0418 gives the sum 48+3+28+0+0+0+8+8=95, and 95 Mod 11
            ' is 7, so the first digit is 4.
            dcCalculado = 11 - (c Mod 11)
            If CDbl(dcCalculado) > 9 Then
                dcCalculado = 1 - (CDbl(dcCalculado) Mod 10)
            End If

            c = 0
            ' The second digit weighs all ten account digits, rightmost with weight 6, and is
            ' reduced the same way as the first.
            For i = 0 To 9
                c = c + CDbl(cc.Substring(9 - i, 1)) * CDbl(fila(i).ToString)
            Next
            c = 11 - (c Mod 11)
            If c > 9 Then
                c = 1 - (c Mod 10)
            End If

            ' The two digits are combined into a zero-padded string, such as 4 and 7 giving "47"
            ' or 0 and 5 giving "05", so the comparison below can be made with the text as
            ' entered.
            dcCalculado = Format((CDbl(dcCalculado) * 10) + c, "00")

            ' When entity and branch are exactly four digits each, these assignments write back
            ' unchanged values.
            txtperbanco_2.Text = Strings.Left(aux, 4)
            txtperbanco_3.Text = Strings.Right(aux, 4)
            txtperbanco_4.Text = dcIntroducido
            txtperbanco_5.Text = cc

            If dcCalculado = dcIntroducido Then
                txtperbanco_4.BackColor = Color.GreenYellow
            Else
                txtperbanco_4.BackColor = Color.Red
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "DC", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving any of the four account parts re-runs the control-code check, so the colour updates
    ''' after each edit.
    ''' </summary>
    Private Sub txtprobanco_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtperbanco_2.LostFocus
        comprobacionDatosBancarios()
    End Sub

    Private Sub txtprobanco_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtperbanco_3.LostFocus
        comprobacionDatosBancarios()
    End Sub

    Private Sub txtprobanco_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtperbanco_4.LostFocus
        comprobacionDatosBancarios()
    End Sub

    Private Sub txtprobanco_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtperbanco_5.LostFocus
        comprobacionDatosBancarios()

    End Sub

    ''' <summary>
    ''' Moving around the grid passes "M", so loading another row does not trigger the check or its
    ''' messages.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Try
            Dim dnd As String = "M"
            comprobacionDatosBancarios(dnd)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_RowColChange", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Editing or double-clicking a row also passes "M", so opening a record for change is not
    ''' validated.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnEditar.Click, TDBGrid1.DoubleClick
        Try
            Dim dnd As String = "M"
            comprobacionDatosBancarios(dnd)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_RowColChange", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' On accept, contact records just refresh the grid. Holiday records whose end date is unticked
    ''' also have Duracion and DiasHabiles reset to 0 first, so no stale counts remain. Other
    ''' related tables do nothing here.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Select Case tablaRel.ToUpper
                Case "PERCONTACTO" : RefrescarGrid()
                Case "PERVACACIONES"
                    If Not txtpervacaciones_3.Checked Then
                        NGFicha.EjecutarSQL("UPDATE " & tablaRel & " " & _
                                        "SET Duracion=0, DiasHabiles=0 " & _
                                        "WHERE idPerVacaciones=" & idTablaRel, NEGGeneral.General.tipoAcceso.SoloLectura)
                        RefrescarGrid()
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnAceptar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting the third contract type (index 2) unticks the end date and measures from the start
    ''' to today; any other selection ticks it and measures from start to end. Both use the same
    ''' 30-day rounding as FechaContratos.
    ''' </summary>
    Private Sub cmbpercontrato_2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpercontrato_2.SelectedValueChanged
        Dim ODT As DataTable
        Dim resultado, meses, res, diasTotales As Integer
        Dim ODT2 As DataTable
        Dim resultado2, meses2, res2, diasTotales2 As Integer

        Try
            If cmbpercontrato_2.SelectedIndex = 2 Then
                txtpercontrato_4.Checked = False

                ' Unlike the other calls, today is passed with Now.Date.ToString() instead of
                ' ToShortDateString, so the text also carries a time part.
                ODT = CalculoDiferencialFechas("day", txtpercontrato_3.Value.ToShortDateString, Now.Date.ToString(), tablaRel, CInt(idTablaRel))
                If ODT.Rows.Count > 0 Then
                    If Not ODT.Rows(0).Item(0) Is DBNull.Value Then
                        resultado = CInt(ODT.Rows(0).Item(0).ToString)
                        meses = CInt(Int(resultado / 30))
                        res = resultado Mod 30
                        If res <= 15 Then diasTotales = meses
                        If res > 15 Then diasTotales = meses + 1

                        txtpercontrato_5.Text = diasTotales
                    End If
                    ' The Exit Sub runs only when a row came back. A null value leaves
                    ' txtpercontrato_5 as it was, because it is written only inside the non-null
                    ' branch.
                    Exit Sub
                End If
            Else
                txtpercontrato_4.Checked = True
                ODT2 = CalculoDiferencialFechas("day", txtpercontrato_3.Value.ToShortDateString, txtpercontrato_4.Value.ToShortDateString, tablaRel, CInt(idTablaRel))

                If ODT2.Rows.Count > 0 Then
                    If Not ODT2.Rows(0).Item(0) Is DBNull.Value Then
                        resultado2 = CInt(ODT2.Rows(0).Item(0).ToString)
                        meses2 = CInt(Int(resultado2 / 30))
                        res2 = resultado2 Mod 30
                        If res2 <= 15 Then diasTotales2 = meses2
                        If res2 > 15 Then diasTotales2 = meses2 + 1

                        txtpercontrato_5.Text = diasTotales2
                    End If
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbpercontrato_2_SelectedValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

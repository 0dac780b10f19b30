Imports NEGGeneralAdvGrid
Imports NEGFichas
Imports PREFormTablaTipo

Partial Public Class EA_CosteHoraInterno_T_General
    Inherits PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' Runs once when the form opens. cargarGrid is called with LOAD before decimales is read; this
    ''' works because LOAD never reaches sumatorio, the only shown code that formats with decimales.
    ''' If setting CmbFiltro_0.Text raises SelectedValueChanged, that handler replaces estado with
    ''' LOADSUM before later reloads.
    ''' </summary>
    Private Sub EA_CosteHoraInterno_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' estado is a form-level field. Callers pass it to cargarGrid, and sumatorio also
            ' reads the field itself, so both always see the same value.
            estado = "LOAD"
            ' Ocultar los botones de navegación del grid
            OcultarBotonesGrid()

            ' Carga el grid
            cargarGrid(estado)

            ' Se asigna valor por defecto al combo
            CmbFiltro_0.Text = "C.H.I. Hoy"

            ' Al principio no se muestra el formulario de los partes de trabajos
            JTab.TabPages(2).TabVisible = False
            ' Tab 0 holds the expense list and tab 1 the add/modify form. Tab 2 is hidden by every
            ' handler here.
            JTab.TabPages(1).TabVisible = False
            JTab.TabPages(0).TabVisible = True
            JTab.TabPages(0).Selected = True

            ' Se obtiene el decimalcompra de la empresa
            decimales = NGSQL.EjecutarSelect("Select Decimalescompra from empanexo").Rows(0)(0)

            ' Carga el combo de Tipo de Gasto General y Tipo de Periodo
            cargarCombo()
        Catch ex As Exception
            ' The caption adds " - LOAD" to the form name so this error can be told apart from the
            ' other handlers' messages.
            MessageBox.Show(ex.Message, Name & " - LOAD", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The estado value picks both the date range sent to the procedure and whether a total is
    ''' computed. LOAD and LOADSUM send a fixed 01/01/1900 pair; ENTRE sends the two filter dates.
    ''' Any other value leaves both dates at the DateTime default.
    ''' </summary>
    Private Sub cargarGrid(ByVal estado As String)
        Dim dt As New DataTable
        Dim fecha1, fecha2 As DateTime

        Try
            If estado = "LOAD" Or estado = "LOADSUM" Then
                ' The string becomes a DateTime through VB's culture-based conversion. 01/01/1900
                ' reads the same day-first or month-first, so this literal does not depend on the
                ' culture.
                fecha1 = "01/01/1900"
                fecha2 = "01/01/1900"
            ElseIf estado = "ENTRE" Then
                fecha1 = txtFiltro_1.Value.Date
                fecha2 = txtFiltro_2.Value.Date
            End If

            ' The estado and both dates go into the procedure call as quoted text. The dates are
            ' turned back into strings with the current culture's date format, so the procedure
            ' receives them in that format.
            dt = NGSQL.EjecutarSelect("EXEC PEA_EA_CosteHoraInterna_T_General '" & estado & "', '" & fecha1 & "', '" & fecha2 & "'")


            If dt.Rows.Count > 0 Then
                ' The grid is bound first; the id columns are then hidden on the view but stay in
                ' the DataTable, where Btn_PartesMod and Btn_PartesDel read idGastosGenerales.
                GC.DataSource = dt

                ' LOAD shows the rows without a total, so txtFormula_2 keeps whatever text it had
                ' before.
                If estado = "LOADSUM" Or estado = "ENTRE" Then
                    sumatorio(dt)
                End If

                GV.Columns("idGastosGenerales").Visible = False

                GV.Columns("idTipGastosGenerales").Visible = False

                GV.Columns("idTipPeriodo").Visible = False

                GV.Columns("desGastosGenerales").Caption = "Gastos Generales"

                GV.BestFitColumns()
            Else

                ' With no rows the total is blanked, and the empty table is bound so rows from the
                ' previous load disappear from the grid.
                txtFormula_2.Text = ""

                GC.DataSource = dt
                GC.Refresh()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Each row's Importe is divided by its period's Conversiondias to give a daily amount. That
    ''' amount is multiplied by the days from the row's Fecha up to the end date, which is
    ''' txtFiltro_2 for ENTRE and today otherwise. Example: Importe 300 with Conversiondias 30 gives
    ''' 10 a day; a Fecha 12 days before the end date adds 120. A Fecha after the end date gives
    ''' negative days and lowers the sum.
    ''' </summary>
    Private Sub sumatorio(ByVal dt As DataTable)
        Dim sumaTotalGasto, importeTotal As Double
        Dim importeAnual, total_dias As Integer
        Dim dr As DataRow

        Try
            sumaTotalGasto = 0
            ' Each row runs its own Tipperiodo query. A period id with no match makes Rows(0)
            ' throw, so the loop stops and the total text is left unchanged.
            For Each dr In dt.Rows

                importeAnual = 0
                total_dias = 0
                importeTotal = 0

                ' Obtenemos el importe anual
                importeAnual = NGSQL.EjecutarSelect("Select Conversiondias From Tipperiodo Where idtipperiodo=" + dr("idTipPeriodo").ToString()).Rows(0)(0)
                ' Calculamos el importe anual
                importeTotal = dr("Importe").ToString() / importeAnual

                ' Obtenemos los dias entre la fecha del gasto y la fecha actual
                total_dias = (If(estado = "ENTRE", Me.txtFiltro_2.Value.Date, Today) - CDate(dr("Fecha")).Date).Days

                ' Multiplicamos el importe anual por el total de dias
                importeTotal = importeTotal * total_dias

                ' Sumamos el importe total de gasto
                sumaTotalGasto = sumaTotalGasto + importeTotal

            Next

            If dt.Rows.Count < 1 Then
                txtFormula_2.Text = "0"
            Else


                ' Lo introducimos en el cuadro de texto
                txtFormula_2.Text = ""
                ' FormatNumber rounds to decimales places. For example, 1234.567 with 2 decimales
                ' shows as 1234.57, plus any group separator the regional settings add.
                txtFormula_2.Text = FormatNumber(sumaTotalGasto, decimales)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "sumatorio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Only shows or hides the filter controls and sets estado. The grid is not reloaded until
    ''' BtnFiltro is pressed. Any text other than the two exact options leaves estado as it was.
    ''' </summary>
    Private Sub CmbFilto_0_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFiltro_0.SelectedValueChanged

        Try
            If CmbFiltro_0.Text = "C.H.I. Hoy" Then

                txtFiltro_1.Visible = False
                txtFiltro_2.Visible = False
                BtnFiltro.Visible = True
                LabelEx11.Visible = False
                LabelEx12.Visible = False

                estado = "LOADSUM"

            ElseIf CmbFiltro_0.Text = "C.H.I. Entre 2 Fechas" Then

                txtFiltro_1.Visible = True
                txtFiltro_2.Visible = True
                BtnFiltro.Visible = True
                LabelEx11.Visible = True
                LabelEx12.Visible = True

                estado = "ENTRE"

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CmbFilto_0_SelectedValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' estado is set again from the combo before reloading, because saving or deleting an expense
    ''' forces LOADSUM even while the combo shows the date-range option.
    ''' </summary>
    Private Sub BtnFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltro.Click
        Try
            Dim dt As New DataTable

            If CmbFiltro_0.Text = "C.H.I. Hoy" Then


                estado = "LOADSUM"
                ' Carga el grid
                cargarGrid(estado)

            ElseIf CmbFiltro_0.Text = "C.H.I. Entre 2 Fechas" Then

                estado = "ENTRE"
                cargarGrid(estado)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnFiltro_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only the descriptions go into the period and expense-type combos. BtnNewGastoOK and
    ''' CalculoImporteAnual later find the id again by description and take the first match. Items
    ''' are appended without clearing, so each call adds another copy of the list.
    ''' </summary>
    Private Sub cargarCombo()
        Try
            Dim dt As DataTable

            dt = NGSQL.EjecutarSelect("SELECT idTipPeriodo, DesTipPeriodo FROM TipPeriodo")
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    cmbGastoAdd_5.Items.Add(dr.Item(1))
                Next
            Else
                MessageBox.Show("No existe ningún tipo de periodo." & vbNewLine & "Para crear un tipo de periodo nuevo haga click con el botón derecho del ratón.", "Tipo Periodo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            dt = NGSQL.EjecutarSelect("SELECT idTipGastosGenerales, DesTipGastosGenerales FROM TipGastosGenerales")
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    cmbGastoAdd_3.Items.Add(dr.Item(1))
                Next
            Else
                MessageBox.Show("No existe ningún tipo de gasto general. " & vbNewLine & "Para crear un tipo de gasto general nuevo haga click con el botón derecho del ratón.", "Tipo Gasto General", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Horas is the ValueMember and the joined text is what the user sees. SelectedIndex 0
            ' picks the row with the highest Orden because of the descending order.
            dt = NGFicha.EjecutarSelect("SELECT Horas, 'Año ' + DesTipHoraConvenio + ' - ' + Horas + ' hrs.' AS datos  FROM TipHoraConvenio Order by Orden desc ")
            If dt.Rows.Count > 0 Then
                txtFormula_4.DataSource = dt
                txtFormula_4.ValueMember = dt.Columns(0).ToString
                txtFormula_4.DisplayMember = dt.Columns(1).ToString
                txtFormula_4.SelectedIndex = 0
            Else
                MessageBox.Show("No existen horas de convenio asociado a algún año." & vbNewLine & "Para definir las horas de convenio haga click con el botón derecho del ratón.", "Horas de Convenio", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)


        End Try
    End Sub

    ''' <summary>
    ''' The new id is the current highest idGastosGenerales plus one, worked out on the client. For
    ''' example, "41" + 1 becomes 42 through VB's numeric conversion of the string. An empty table
    ''' gives "0".
    ''' </summary>
    Private Sub ultimoGasto()
        Dim dt As New DataTable

        Try
            ' Obtenemos el ultimo id de la tabla
            dt = NGSQL.EjecutarSelect("SELECT idGastosGenerales FROM GastosGenerales ORDER BY idGastosGenerales DESC")

            If dt.Rows.Count > 0 Then
                txtGastoAdd_0.Text = dt.Rows(0)(0).ToString + 1
            Else
                txtGastoAdd_0.Text = "0"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ultimoGasto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the edit form as an insert or update, depending on boton. If the period description
    ''' has no match, a message is shown and Exit Sub leaves the user on the edit tab with the
    ''' buttons still disabled.
    ''' </summary>
    Private Sub BtnNewGastoOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewGastoOK.Click
        Dim dt As DataTable
        Dim idTipPeriodo As Integer

        Try
            dt = NGSQL.EjecutarSelect("SELECT idTipPeriodo FROM TipPeriodo WHERE desTipPeriodo='" + Replace(cmbGastoAdd_5.Text, "'", "''") + "'")
            If dt.Rows.Count > 0 Then
                idTipPeriodo = dt.Rows(0)(0)

                ' Blank description and amount fields are turned into "0" before parsing and
                ' writing.
                If txtGastoAdd_1.Text = "" Then txtGastoAdd_1.Text = "0"
                If txtGastoAdd_4.Text = "" Then txtGastoAdd_4.Text = "0"
                If txtGastoAdd_6.Text = "" Then txtGastoAdd_6.Text = "0"

                ' These Parse calls use the current culture and throw on non-numeric text. The
                ' exception goes to the Catch block before any write happens.
                Dim idGasto As Long = Long.Parse(txtGastoAdd_0.Text)
                Dim importeGasto As Double = Double.Parse(txtGastoAdd_4.Text)
                Dim importeAnualGasto As Double = Double.Parse(txtGastoAdd_6.Text)
                Dim dtTipGasto As DataTable = NGSQL.EjecutarSelect("SELECT idTipGastosGenerales FROM TipGastosGenerales WHERE desTipGastosGenerales='" + Replace(cmbGastoAdd_3.Text, "'", "''") + "'")
                ' If the expense-type description has no match, Rows(0) throws and nothing is
                ' written.
                Dim idTipGasto As String = dtTipGasto.Rows(0)(0).ToString

                ' boton is set only by Btn_PartesAdd and Btn_PartesMod. With any other value, no
                ' SQL runs, yet the form is still reset and reloaded.
                If boton = "ADD" Then
                    ' The id comes from txtGastoAdd_0, which ultimoGasto filled, so it is sent
                    ' explicitly rather than generated by the table. The date is put in as
                    ' culture-formatted text.
                    NGSQL.EjecutarSQL("INSERT INTO gastosGenerales (idGastosGenerales, desGastosGenerales, idTipGastosGenerales, Importe, Fecha, idTipPeriodo, ImporteAnual) VALUES(" + idGasto.ToString + ", '" + Replace(txtGastoAdd_1.Text, "'", "''") + "', " + idTipGasto + ", " + NGFicha.FormatoSql(txtGastoAdd_4.Text) + ", '" + txtGastoAdd_7.Value.Date + "', " + idTipPeriodo.ToString + ", " + NGFicha.FormatoSql(txtGastoAdd_6.Text) + ") ")
                ElseIf boton = "MOD" Then
                    NGSQL.EjecutarSQL("UPDATE gastosGenerales SET desGastosGenerales='" + Replace(txtGastoAdd_1.Text, "'", "''") + "', idTipGastosGenerales=" + idTipGasto + ", Importe=" + NGFicha.FormatoSql(txtGastoAdd_4.Text) + ", Fecha='" + txtGastoAdd_7.Value.Date + "', idTipPeriodo=" + idTipPeriodo.ToString + ", ImporteAnual=" + NGFicha.FormatoSql(txtGastoAdd_6.Text) + " WHERE idGastosGenerales=" + idGasto.ToString)
                End If

                ' Al principio no se muestra el formulario de los partes de trabajos
                ' Al principio no se muestra el formulario de los partes de trabajos
                JTab.TabPages(2).TabVisible = False
                JTab.TabPages(1).TabVisible = False
                JTab.TabPages(0).TabVisible = True
                JTab.TabPages(0).Selected = True

                txtGastoAdd_1.Text = ""
                cmbGastoAdd_3.SelectedIndex = 0
                ' Clearing the amount raises TextChanged, and CalculoImporteAnual then writes 0
                ' into txtGastoAdd_6 using the period still selected. The annual amount is
                ' therefore cleared after the period, so no recomputed value is left behind.
                txtGastoAdd_4.Text = ""
                cmbGastoAdd_5.Text = ""
                txtGastoAdd_6.Text = ""
                txtGastoAdd_7.Value = Today

                ' After a save, the list always reloads as today's total, even if the filter combo
                ' still shows the date-range option.
                estado = "LOADSUM"

                cargarGrid(estado)
            Else
                MessageBox.Show("No existe el tipo de periodo indicado.", "Tipo Periodo", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' The list buttons come back only after a successful save path. Btn_PartesAdd and
            ' Btn_PartesMod disabled them so that boton cannot change mid-edit.
            Btn_PartesAdd.Enabled = True
            Btn_PartesMod.Enabled = True
            Btn_PartesDel.Enabled = True

            ' Al principio no se muestra el formulario de los partes de trabajos
            JTab.TabPages(2).TabVisible = False
            JTab.TabPages(1).TabVisible = False
            JTab.TabPages(0).TabVisible = True
            JTab.TabPages(0).Selected = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNewGastoOK_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only returns to the list. The edit fields are not cleared here; Btn_PartesAdd or
    ''' Btn_PartesMod overwrites them the next time.
    ''' </summary>
    Private Sub BtnNewGastoNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewGastoNo.Click
        Try

            Btn_PartesAdd.Enabled = True
            Btn_PartesMod.Enabled = True
            Btn_PartesDel.Enabled = True

            ' Al principio no se muestra el formulario de los partes de trabajos
            JTab.TabPages(2).TabVisible = False
            JTab.TabPages(1).TabVisible = False
            JTab.TabPages(0).TabVisible = True
            JTab.TabPages(0).Selected = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNewGastoNo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbGastoAdd_5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGastoAdd_5.SelectedIndexChanged
        Try
            CalculoImporteAnual()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbGastoAdd_5_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub txtGastoAdd_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGastoAdd_4.TextChanged
        Try
            CalculoImporteAnual()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtGastoAdd_4_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' ImporteAnual is Importe multiplied by the chosen period's DiasAnyo; for example, 50 with
    ''' DiasAnyo 365 gives 18250. This uses DiasAnyo, not the Conversiondias column that sumatorio
    ''' divides by. A partly typed amount that is not numeric throws on the conversion, so a message
    ''' appears on that keystroke.
    ''' </summary>
    Private Sub CalculoImporteAnual()
        Dim dt As DataTable
        Dim importe As Double

        Try
            Dim combo As Int32
            combo = cmbGastoAdd_5.SelectedIndex

            dt = NGSQL.EjecutarSelect("SELECT DiasAnyo FROM TipPeriodo WHERE desTipPeriodo='" & Replace(cmbGastoAdd_5.Text, "'", "''") & "'")

            If dt.Rows.Count > 0 Then
                If txtGastoAdd_4.Text = "" Then
                    importe = 0
                Else
                    importe = txtGastoAdd_4.Text
                End If
                ' The product is written with default Double formatting and is not rounded to
                ' decimales.
                txtGastoAdd_6.Text = (importe * CDbl(dt.Rows(0).Item("DiasAnyo")))

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoImporteAnual", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the focused expense into the edit form in MOD mode. The check depends on
    ''' GetRowCellValue returning Nothing when no data row has focus.
    ''' </summary>
    Private Sub Btn_PartesMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PartesMod.Click
        Dim idPartes As String
        Dim idTipGastosGenerales, idTipPeriodo As Integer
        Try
            If CStr(GV.GetRowCellValue(GV.FocusedRowHandle, "idGastosGenerales")) Is Nothing Then
                MessageBox.Show("No hay seleccionado un gasto que poder modificar.", "Modificar Gastos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

                Btn_PartesAdd.Enabled = False
                Btn_PartesMod.Enabled = False
                Btn_PartesDel.Enabled = False

                JTab.TabPages(2).TabVisible = False
                JTab.TabPages(0).TabVisible = False
                JTab.TabPages(1).TabVisible = True
                JTab.TabPages(1).Selected = True

                boton = "MOD"

                ' The id read here is put straight into the SELECT text below and into
                ' txtGastoAdd_0, from which BtnNewGastoOK builds its UPDATE.
                idPartes = (GV.GetRowCellValue(GV.FocusedRowHandle, "idGastosGenerales"))

                Dim dtg As DataTable
                dtg = NGSQL.EjecutarSelect("SELECT desGastosGenerales, idTipGastosGenerales, Importe, Fecha, idTipPeriodo, ImporteAnual FROM GastosGenerales WHERE idGastosGenerales=" & idPartes)

                If dtg.Rows.Count > 0 Then
                    Dim dt As New DataTable
                    txtGastoAdd_0.Text = idPartes
                    txtGastoAdd_1.Text = dtg.Rows(0)("desGastosGenerales").ToString

                    idTipGastosGenerales = dtg.Rows(0)("idTipGastosGenerales").ToString
                    dt = NGSQL.EjecutarSelect("SELECT desTipGastosGenerales FROM TipGastosGenerales WHERE idTipGastosGenerales=" & idTipGastosGenerales)
                    cmbGastoAdd_3.Text = dt.Rows(0)("desTipGastosGenerales").ToString

                    ' Setting the amount raises TextChanged and recomputes txtGastoAdd_6 with the
                    ' period still in the combo. The next line then puts back the stored
                    ' ImporteAnual.
                    txtGastoAdd_4.Text = dtg.Rows(0)("Importe").ToString
                    txtGastoAdd_6.Text = dtg.Rows(0)("ImporteAnual").ToString
                    ' Fecha goes through its string form and back to a date with the current
                    ' culture.
                    txtGastoAdd_7.Value = dtg.Rows(0)("Fecha").ToString

                    idTipPeriodo = dtg.Rows(0)("idTipPeriodo").ToString
                    dt.Rows.Clear()
                    dt = NGSQL.EjecutarSelect("SELECT desTipPeriodo FROM TipPeriodo WHERE idTipPeriodo=" & idTipPeriodo)
                    ' If this text selects a different combo item, SelectedIndexChanged recomputes
                    ' txtGastoAdd_6 as Importe times DiasAnyo, replacing the stored ImporteAnual
                    ' just loaded.
                    cmbGastoAdd_5.Text = dt.Rows(0)("desTipPeriodo").ToString

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnModGasto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Asks for confirmation, showing the focused row's description, then deletes that expense by
    ''' id and reloads the list as LOADSUM.
    ''' </summary>
    Private Sub Btn_PartesDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PartesDel.Click
        Dim idPartes As String
        Try
            If CStr(GV.GetRowCellValue(GV.FocusedRowHandle, "idGastosGenerales")) Is Nothing Then
                MessageBox.Show("No hay seleccionado un gasto que poder eliminar.", "Eliminar Gastos", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                If MessageBox.Show("Esta seguro de que desea borrar el siguiente gasto: " & Chr(10) & ControlChars.Cr & GV.GetRowCellValue(GV.FocusedRowHandle, "desGastosGenerales"), "ELIMINAR", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    idPartes = (GV.GetRowCellValue(GV.FocusedRowHandle, "idGastosGenerales"))

                    NGSQL.EjecutarSQL("DELETE FROM GastosGenerales WHERE idGastosGenerales=" + idPartes)

                    estado = "LOADSUM"

                    cargarGrid(estado)
                End If
            End If
        Catch ex As Exception
            ' The caption here is empty, unlike the other handlers, which put their own name in
            ' the caption.
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub


    ''' <summary>
    ''' Starts a new expense in ADD mode. The list buttons are disabled until BtnNewGastoOK or
    ''' BtnNewGastoNo runs. Both combos need at least one item, or setting SelectedIndex to 0
    ''' throws.
    ''' </summary>
    Private Sub Btn_PartesAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PartesAdd.Click
        Try

            boton = "ADD"

            Btn_PartesAdd.Enabled = False
            Btn_PartesMod.Enabled = False
            Btn_PartesDel.Enabled = False

            JTab.TabPages(2).TabVisible = False
            JTab.TabPages(0).TabVisible = False
            JTab.TabPages(1).TabVisible = True
            JTab.TabPages(1).Selected = True

            txtGastoAdd_1.Text = ""
            cmbGastoAdd_3.SelectedIndex = 0
            txtGastoAdd_4.Text = ""
            txtGastoAdd_6.Text = ""
            ' Selecting a period can raise SelectedIndexChanged. Since the amount was just
            ' cleared, the annual amount is recomputed as 0.
            cmbGastoAdd_5.SelectedIndex = 0
            txtGastoAdd_7.Value = Today
            ' The next id is filled in last. BtnNewGastoOK inserts exactly this value.
            ultimoGasto()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNewGasto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

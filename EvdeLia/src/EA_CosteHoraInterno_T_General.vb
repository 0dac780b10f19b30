''' <summary>
''' Works out an internal cost per hour and maintains the general expenses (GastosGenerales) behind
''' it, on a tabbed form: tab 0 is shown after saves and cancels, tab 1 is opened to edit an expense
''' and tab 2 to add an expense type. The filter combo and BtnFiltro choose today or a date range
''' through the estado field. cargarGrid reloads the grid and sumatorio totals Importe into the
''' overheads box. comprobarTrabajadoresDirectos then fills the worker count, wages and social
''' security from contracts and payslips in that range. The boton field, set to ADD or MOD by the
''' new and modify buttons, tells BtnNewGastoOK whether to insert or update. The period combo is
''' filled once at load, and CalculoImporteAnual reads TipPeriodo again, relying on the same row
''' order to turn an amount into its yearly figure.
''' </summary>
Public Class EA_CosteHoraInterno_T_General

    ''' <summary>
    ''' Runs every select and statement in this form, each with tipoAcceso.Normal.
    ''' </summary>
    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Holds LOAD, LOADSUM or ENTRE; comprobarTrabajadoresDirectos reads it to pick its date range,
    ''' so it must be set before that call.
    ''' </summary>
    Private estado As String
    ''' <summary>
    ''' Holds ADD or MOD, set when the edit tab opens and read on save; it keeps its value after
    ''' saving or cancelling.
    ''' </summary>
    Private boton As String

    Private Sub EA_CosteHoraInterno_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        estado = "LOAD"
        OcultarBotonesGrid()
        ' The LOAD branch fills the grid but does not call sumatorio, so the overheads box is not
        ' filled here.
        cargarGrid(estado)
        CmbFiltro_0.Text = "C.H.I. Hoy"
        ' Only tab 0 is left visible; tabs 1 and 2 open from the new, modify and new-type buttons.
        JTab.TabPages.Item(2).TabVisible = False
        JTab.TabPages.Item(1).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = True
        JTab.TabPages.Item(0).Selected = True
        Btn_AccionFiltro.Enabled = False
        ' Filled once here; CalculoImporteAnual relies on the item positions matching TipPeriodo's
        ' row order.
        cargarCombo()
    End Sub

    Private Sub cargarGrid(ByVal estado As String)
        If estado = "LOAD" Then 'inicio, carga si o si los gastos de la fecha de hoy
            ' Fecha is compared with today turned into text in SQL Server's style 103
            ' (dd/mm/yyyy).
            Dim DTGastosGen As DataTable = NGSQL.EjecutarSelect("SELECT * FROM GastosGenerales WHERE Fecha=convert(nvarchar, getdate(), 103)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            GC.DataSource = DTGastosGen
            ' The parameter is ByVal, so this clears only the local copy; the form's estado field
            ' keeps its value for comprobarTrabajadoresDirectos.
            estado = ""
        ElseIf estado = "LOADSUM" Then
            ' Same rows as LOAD, plus the Importe total that sumatorio writes to txtFormula_2.
            Dim DTGastosGen As DataTable = NGSQL.EjecutarSelect("SELECT * FROM GastosGenerales WHERE Fecha=convert(nvarchar, getdate(), 103)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            GC.DataSource = DTGastosGen
            estado = ""

            sumatorio(DTGastosGen)
        ElseIf estado = "ENTRE" Then
            ' Both dates are put into the text as CDate converts them to a string in the current
            ' culture, and BETWEEN includes both ends.
            Dim DTGastosGen As DataTable = NGSQL.EjecutarSelect("SELECT * FROM GastosGenerales WHERE Fecha BETWEEN '" & CDate(txtFiltro_1.Value.Date) & "' AND '" & CDate(txtFiltro_2.Value.Date) & "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            GC.DataSource = DTGastosGen
            estado = ""

            sumatorio(DTGastosGen)
        End If

        ' Each load selects all columns of GastosGenerales, so these names must exist there; only
        ' the id columns are hidden.
        GV.Columns("idGastosGenerales").Visible = False
        GV.Columns("idTipGastosGenerales").Visible = False
        GV.Columns("idTipPeriodo").Visible = False

        GV.Columns("desGastosGenerales").Caption = "Gastos Generales"

        GV.BestFitColumns()
    End Sub

    Private Sub sumatorio(ByVal dt As DataTable)
        Dim sumatorio As Double

        ' Adds Importe over every row, so rows of 100 and 250.5 give 350.5.
        For Each dr As DataRow In dt.Rows
            sumatorio += dr("Importe")
        Next

        ' An empty table shows 0 in the overheads box.
        If dt.Rows.Count < 1 Then
            txtFormula_2.Text = 0
        Else
            txtFormula_2.Text = ""
            txtFormula_2.Text = sumatorio
        End If

    End Sub

    Private Sub CmbFilto_0_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFiltro_0.SelectedValueChanged
        'hoy
        If CmbFiltro_0.Text = "C.H.I. Hoy" Then
            ' Today's mode needs no dates, so the pickers and their labels are hidden.
            txtFiltro_1.Visible = False
            txtFiltro_2.Visible = False
            BtnFiltro.Visible = True
            LabelEx11.Visible = False
            LabelEx12.Visible = False

            ' Changing the mode reloads the grid at once; the worker and formula boxes are only
            ' refreshed by BtnFiltro.
            estado = "LOADSUM"
            cargarGrid(estado)
            'ENTRE
        ElseIf CmbFiltro_0.Text = "C.H.I. Entre 2 Fechas" Then
            txtFiltro_1.Visible = True
            txtFiltro_2.Visible = True
            BtnFiltro.Visible = True
            LabelEx11.Visible = True
            LabelEx12.Visible = True

            ' The range is loaded immediately with whatever dates the pickers hold.
            estado = "ENTRE"
            cargarGrid(estado)
        End If
    End Sub

    Private Sub BtnFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltro.Click
        ' Setting estado here tells comprobarTrabajadoresDirectos which range to use; if the combo
        ' text matches neither mode, estado keeps its last value.
        If CmbFiltro_0.Text = "C.H.I. Hoy" Then
            estado = "LOADSUM"
            cargarGrid(estado)
            'ENTRE
        ElseIf CmbFiltro_0.Text = "C.H.I. Entre 2 Fechas" Then
            estado = "ENTRE"
            cargarGrid(estado)
        End If

        ' Runs after cargarGrid, so txtFormula_2 already holds the overheads total; it overwrites
        ' the count, wages and social security boxes.
        comprobarTrabajadoresDirectos()

        ' Blank inputs become 0 so the CDec calls below can convert them.
        If txtFormula_0.Text = "" Then
            txtFormula_0.Text = 0
        End If
        If txtFormula_1.Text = "" Then
            txtFormula_1.Text = 0
        End If
        If txtFormula_2.Text = "" Then
            txtFormula_2.Text = 0
        End If
        If txtFormula_3.Text = "" Or txtFormula_3.Text = "0" Then
            txtFormula_3.Text = 1
        End If
        If txtFormula_4.Text = "" Then
            txtFormula_4.Text = 1756
        End If

        ' Internal cost per hour = (wages + social security + overheads) / (workers * yearly
        ' hours). For example, (30000 + 9000 + 12000) / (3 * 1756) = 51000 / 5268 ≈ 9.68. The
        ' fallback of 1 worker applies when that box is empty or 0, and 1756 hours when empty.
        txtFormula_5.Text = (CDec(txtFormula_0.Text) + CDec(txtFormula_1.Text) + CDec(txtFormula_2.Text)) / (CDec(txtFormula_3.Text) * CDec(txtFormula_4.Text))

    End Sub

    'formula
    Private Sub txtFormula_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFormula_0.LostFocus, txtFormula_1.LostFocus,
        txtFormula_2.LostFocus, txtFormula_3.LostFocus, txtFormula_4.LostFocus

        ' This repeats the formula when any of the five inputs loses focus, and rounds the result
        ' to two decimals. It does nothing while any box is empty, and only the Buscar click
        ' fills empty ones.
        If txtFormula_0.Text = "" Or txtFormula_1.Text = "" Or txtFormula_2.Text = "" Or txtFormula_3.Text = "" Or txtFormula_4.Text = "" Then
            Exit Sub
        End If
        ' Format writes the result with two decimals, using the current culture's separator.
        txtFormula_5.Text = Format((CDec(txtFormula_0.Text) + CDec(txtFormula_1.Text) + CDec(txtFormula_2.Text)) / (CDec(txtFormula_3.Text) * CDec(txtFormula_4.Text)), "0.00")
    End Sub

    Private Sub BtnNewGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewGasto.Click, Btn_PartesAdd.Click
        ' Read by BtnNewGastoOK to insert rather than update.
        boton = "ADD"
        ' Stays disabled until the edit is saved or cancelled.
        BtnNewGasto.Enabled = False

        JTab.TabPages.Item(2).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = False
        JTab.TabPages.Item(1).TabVisible = True
        JTab.TabPages.Item(1).Selected = True

        ' Only the id box is refilled; the other edit fields keep their current contents.
        ultimoGasto()

    End Sub

    Private Sub ultimoGasto()
        Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT idGastosGenerales FROM GastosGenerales ORDER BY idGastosGenerales DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        ' The next id is the highest existing one plus 1, so 41 gives 42; an empty table starts at
        ' 1.
        If DT.Rows.Count = 0 Then
            txtGastoAdd_0.Text = 1
        Else
            txtGastoAdd_0.Text = DT.Rows(0).Item(0) + 1
        End If
    End Sub

    Private Sub BtnNewGastoOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewGastoOK.Click
        ' The period is looked up by the combo's text, which must match one TipPeriodo
        ' description. With no match, nothing is saved.
        Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT idTipPeriodo FROM TipPeriodo WHERE desTipPeriodo='" + Replace(cmbGastoAdd_5.Text, "'", "''") + "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Dim idTipPeriodo As Integer

        If DT.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The first matching period id is the one saved.
        idTipPeriodo = DT.Rows(0).Item(0)

        ' Blank description, type, amount and yearly amount become 0 so the numeric ones can pass
        ' through LiteralNumerico; a blank description is saved as the text 0.
        If txtGastoAdd_1.Text = "" Then
            txtGastoAdd_1.Text = 0
        End If
        If txtGastoAdd_2.Text = "" Then
            txtGastoAdd_2.Text = 0
        End If
        If txtGastoAdd_4.Text = "" Then
            txtGastoAdd_4.Text = 0
        End If
        If txtGastoAdd_6.Text = "" Then
            txtGastoAdd_6.Text = 0
        End If

        ' If boton is neither ADD nor MOD, nothing is written, but the form still returns to tab 0
        ' below.
        If boton = "ADD" Then
            ' Numbers go through LiteralNumerico so they carry a point as decimal separator, text
            ' has its quotes doubled, and the date is written as CDate turns it into text.
            NGSQL.EjecutarSQL("INSERT INTO gastosGenerales (idGastosGenerales, desGastosGenerales, idTipGastosGenerales, Importe, Fecha, idTipPeriodo, ImporteAnual) " & _
                              "VALUES(" + LiteralNumerico(txtGastoAdd_0.Text) + ", '" + Replace(txtGastoAdd_1.Text, "'", "''") + "', " + LiteralNumerico(txtGastoAdd_2.Text) + ", " + LiteralNumerico(txtGastoAdd_4.Text) + ", '" & CDate(txtGastoAdd_7.Value.Date) & "', " + _
                              CStr(idTipPeriodo) + ", " + LiteralNumerico(txtGastoAdd_6.Text) + ") ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        ElseIf boton = "MOD" Then
            ' Updates the row whose id is in txtGastoAdd_0, which BtnModGasto filled from the
            ' focused grid row.
            NGSQL.EjecutarSQL("UPDATE gastosGenerales SET desGastosGenerales='" + Replace(txtGastoAdd_1.Text, "'", "''") + "', idTipGastosGenerales=" + LiteralNumerico(txtGastoAdd_2.Text) + ", Importe=" + LiteralNumerico(txtGastoAdd_4.Text) + ", " & _
                              "Fecha='" & CDate(txtGastoAdd_7.Value.Date) & "', idTipPeriodo=" + CStr(idTipPeriodo) + ", ImporteAnual=" + LiteralNumerico(txtGastoAdd_6.Text) + " " & _
                              "WHERE idGastosGenerales=" + LiteralNumerico(txtGastoAdd_0.Text), NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        End If

        JTab.TabPages.Item(2).TabVisible = False
        JTab.TabPages.Item(1).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = True
        JTab.TabPages.Item(0).Selected = True

        ' txtGastoAdd_0 is not cleared; the next add or modify overwrites it.
        txtGastoAdd_1.Text = ""
        txtGastoAdd_2.Text = ""
        txtGastoAdd_3.Text = ""
        txtGastoAdd_4.Text = ""
        cmbGastoAdd_5.Text = ""
        txtGastoAdd_6.Text = ""
        txtGastoAdd_7.Value = Today

        Btn_AccionFiltro.Enabled = True
        BtnNewGasto.Enabled = True

        ' Reloads today's rows with their total, whatever filter was chosen before.
        estado = "LOADSUM"
        cargarGrid(estado)
        ' The filter action button ends disabled, as after load.
        Btn_AccionFiltro.Enabled = False

    End Sub

    Private Function LiteralNumerico(ByVal texto As String) As String
        Dim valor As Decimal
        ' The invariant parse runs first, so 12.5 stays 12.5; text it rejects, such as 12,5, is
        ' read by CDec in the current culture, which under comma decimals also gives 12.5. Either
        ' way the result is written with a point.
        If Decimal.TryParse(texto, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, valor) Then
            Return valor.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        ' If CDec cannot read the text either, it throws and the caller's statement is not run.
        Return CDec(texto).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub BtnNewGastoNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewGastoNo.Click
        ' Leaves without saving; the edit fields and boton keep their values.
        JTab.TabPages.Item(2).TabVisible = False
        JTab.TabPages.Item(1).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = True
        JTab.TabPages.Item(0).Selected = True

        Btn_AccionFiltro.Enabled = True
        BtnNewGasto.Enabled = True
    End Sub

    Private Sub BtnBuscarTipGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarTipGasto.Click
        Dim NombreTabla As String = "TIPGASTOSGENERALES"
        Dim NombreColumna As String = "DESTIPGASTOSGENERALES"
        Dim consulta As String = "SELECT IDTIPGASTOSGENERALES, DESTIPGASTOSGENERALES FROM TIPGASTOSGENERALES "

        ' The id column passed to the dialog is "id" followed by the table name.
        Dim frm As New PREHerramientaBuscar.FRMBuscar("id" & NombreTabla, NombreColumna, consulta, "", "", Nothing)
        frm.ShowDialog(Me)

        ' An empty DevolverColID means nothing was picked, and both type boxes are left as they
        ' were.
        If frm.DevolverColID <> "" Then
            txtGastoAdd_2.Text = frm.DevolverColID
            txtGastoAdd_3.Text = frm.DevolverColDesc
        End If
    End Sub

    Private Sub cargarCombo()
        ' There is no ORDER BY, so item positions follow the order the server returns.
        Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT idTipPeriodo, DesTipPeriodo FROM TipPeriodo", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Dim DR As DataRow

        ' Items are appended without clearing, so this runs only once, from Load.
        For Each DR In DT.Rows
            cmbGastoAdd_5.Items.Add(DR.Item(1))
        Next
    End Sub

    ''' <summary>
    ''' El importe anual del gasto es el importe por las veces que su periodo cabe en un año
    ''' (TipPeriodo.DiasAnyo): 100 al mes da 1200. Las filas se leen en el orden de cargarCombo.
    ''' </summary>
    Private Sub CalculoImporteAnual(ByVal sender As Object, ByVal e As EventArgs) Handles cmbGastoAdd_5.SelectedIndexChanged, txtGastoAdd_4.TextChanged
        Try
            ' TipPeriodo is read again on every change; row i must be the same period as combo
            ' item i.
            Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT idTipPeriodo, DiasAnyo FROM TipPeriodo", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            Dim i As Integer = cmbGastoAdd_5.SelectedIndex
            ' No selection, an index past the rows, or a period without DiasAnyo leaves the yearly
            ' amount untouched.
            If i < 0 OrElse i >= DT.Rows.Count OrElse IsDBNull(DT.Rows(i)("DiasAnyo")) Then Exit Sub
            Dim importe As Double = 0
            ' An empty amount counts as 0, so choosing a period before typing an amount gives 0.
            If txtGastoAdd_4.Text <> "" Then importe = CDbl(txtGastoAdd_4.Text)
            txtGastoAdd_6.Text = importe * CDbl(DT.Rows(i)("DiasAnyo"))
        Catch ex As Exception
            ' Conversion errors, such as amount text that CDbl cannot read, are shown in a message
            ' box instead of propagating; because TextChanged is handled, this can happen while
            ' typing.
            MessageBox.Show(ex.Message, "CalculoImporteAnual", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_NewTipTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_NewTipTarea.Click
        ' Opens tab 2 in place of the expense edit tab, with the next type id proposed.
        JTab.TabPages.Item(1).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = False
        JTab.TabPages.Item(2).TabVisible = True
        JTab.TabPages.Item(2).Selected = True

        SiguienteTipGasto()
    End Sub

    Private Sub SiguienteTipGasto()
        Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT idTipGastosGenerales FROM TipGastosGenerales ORDER BY idTipGastosGenerales DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        ' Same rule as ultimoGasto: the highest idTipGastosGenerales plus 1, or 1 when there are
        ' none.
        If DT.Rows.Count = 0 Then
            txtTipGasto_0.Text = 1
        Else
            txtTipGasto_0.Text = DT.Rows(0).Item(0) + 1
        End If
    End Sub

    Private Sub btnTipGasto_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTipGasto_Ok.Click
        ' The new type is not copied into the expense's type boxes; BtnBuscarTipGasto must still
        ' be used to choose it.
        NGSQL.EjecutarSQL("INSERT INTO TipGastosGenerales (IDTipGastosGenerales, desTipGastosGenerales) " & _
                        "VALUES(" + LiteralNumerico(txtTipGasto_0.Text) + ", '" + Replace(txtTipGasto_1.Text, "'", "''") + "')", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        txtTipGasto_0.Text = ""
        txtTipGasto_1.Text = ""

        JTab.TabPages.Item(2).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = False
        ' Returns to tab 1, not tab 0, so the expense being edited can be finished.
        JTab.TabPages.Item(1).TabVisible = True
        JTab.TabPages.Item(1).Selected = True

    End Sub

    Private Sub btnTipGasto_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTipGasto_No.Click
        ' Discards the new type and returns to the expense edit tab.
        txtTipGasto_0.Text = ""
        txtTipGasto_1.Text = ""

        JTab.TabPages.Item(2).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = False
        JTab.TabPages.Item(1).TabVisible = True
        JTab.TabPages.Item(1).Selected = True

    End Sub

    Private Sub BtnModGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModGasto.Click, Btn_PartesMod.Click
        ' With no focused row the id is empty and nothing opens.
        If CStr(GV.GetRowCellValue(GV.FocusedRowHandle, "idGastosGenerales")) = "" Then
            Exit Sub
        End If
        JTab.TabPages.Item(2).TabVisible = False
        JTab.TabPages.Item(0).TabVisible = False
        JTab.TabPages.Item(1).TabVisible = True
        JTab.TabPages.Item(1).Selected = True

        ' Makes BtnNewGastoOK update this id instead of inserting.
        boton = "MOD"

        Dim idGasto As String = CStr(GV.GetRowCellValue(GV.FocusedRowHandle, "idGastosGenerales"))
        Dim idTipPeriodo As Integer
        ' Rows(0) below expects a row with this id to exist.
        Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT desGastosGenerales, idTipGastosGenerales, Importe, Fecha, idTipPeriodo, ImporteAnual " & _
                                                 "FROM GastosGenerales WHERE idGastosGenerales=" + idGasto, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        txtGastoAdd_0.Text = idGasto
        txtGastoAdd_1.Text = DT.Rows(0).Item("desGastosGenerales")
        txtGastoAdd_2.Text = DT.Rows(0).Item("idTipGastosGenerales")
        txtGastoAdd_4.Text = DT.Rows(0).Item("Importe")

        idTipPeriodo = DT.Rows(0).Item("idTipPeriodo")

        txtGastoAdd_6.Text = DT.Rows(0).Item("ImporteAnual")
        txtGastoAdd_7.Value = DT.Rows(0).Item("Fecha")

        'rellentar los campos sobre el gasto
        'NOMBRE
        DT = NGSQL.EjecutarSelect("SELECT desTipGastosGenerales FROM TipGastosGenerales WHERE idTipGastosGenerales=" + txtGastoAdd_2.Text, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        txtGastoAdd_3.Text = DT.Rows(0).Item("desTipGastosGenerales")

        'PERIODICIDAD
        DT = NGSQL.EjecutarSelect("SELECT desTipPeriodo FROM TipPeriodo WHERE idTipPeriodo=" + CStr(idTipPeriodo), NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        ' This description is what BtnNewGastoOK looks up again to find idTipPeriodo.
        cmbGastoAdd_5.Text = DT.Rows(0).Item("desTipPeriodo")
    End Sub

    Private Sub BtnDelGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelGasto.Click, Btn_PartesDel.Click
        ' Deletes the focused row at once, with no confirmation, then reloads today's rows.
        Dim idGasto As String = CStr(GV.GetRowCellValue(GV.FocusedRowHandle, "idGastosGenerales"))
        If idGasto = "" Then
            Exit Sub
        End If

        NGSQL.EjecutarSQL("DELETE FROM GastosGenerales " & _
                          "WHERE idGastosGenerales=" + idGasto, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        estado = "LOADSUM"
        cargarGrid(estado)
    End Sub

    Private Sub OcultarBotonesGrid()
        ' Hides seven toolbar buttons; an error is reported in a message box and does not stop
        ' Load.
        Try
            btnEjecutarProceso.Visible = False
            btnMarcarTodos.Visible = False
            btnDesMarcarTodos.Visible = False
            btnVerSeleccionados.Visible = False
            btnVerTodos.Visible = False
            btnHerramientas.Visible = False
            btnImprimir.Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarBotonesGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub comprobarTrabajadoresDirectos()
        ' Joins each person to PerAnexo and PerContrato and keeps rows with idTipPersonal 2 and
        ' idTipEstadoPersonal 1; through the left join there is one row per contract, and a person
        ' with none gives a row whose FecInicio is null.
        Dim DTTrDit As DataTable = NGSQL.EjecutarSelect("SELECT " & _
                                                        "   Personal.idPersonal, " & _
                                                        "   Personal.Nombre, " & _
                                                        "   Personal.Apellido1, " & _
                                                        "   Personal.Apellido2, " & _
                                                        "   PerAnexo.idTipPersonal, " & _
                                                        "   PerContrato.FecInicio, " & _
                                                        "   PerContrato.FecFin, " & _
                                                        "   PerAnexo.idTipEstadoPersonal" & _
                                                        " FROM " & _
                                                        "   PerAnexo RIGHT OUTER JOIN " & _
                                                        "   Personal ON PerAnexo.idPersonal = Personal.idPersonal LEFT OUTER JOIN " & _
                                                        "   PerContrato ON Personal.idPersonal = PerContrato.idPersonal" & _
                                                        " WHERE    " & _
                                                        "(PerAnexo.idTipPersonal = 2) AND (PerAnexo.idTipEstadoPersonal = 1) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Dim contTr As Integer = 0
        Dim FechaInicial As Date
        Dim FechaFinal As Date
        Dim tot_calcsalario As Double = 0
        Dim tot_calcsegsocial As Double = 0

        ' Today's mode uses today for both ends; with any other estado both dates keep Date's
        ' default value.
        If estado = "LOADSUM" Then
            FechaInicial = Today
            FechaFinal = Today
        ElseIf estado = "ENTRE" Then
            FechaInicial = CDate(txtFiltro_1.Value)
            FechaFinal = CDate(txtFiltro_2.Value)
        End If

        Dim dte_FecInicio As Date
        Dim dte_FecFin As Date

        ' A contract is counted when it overlaps the filter range. For a March filter, a contract
        ' from January to 15 March counts, January to 28 February does not, and one starting 10
        ' March counts whatever its end. A row with no FecInicio has no contract and is skipped,
        ' and a contract with no FecFin is open-ended.
        For i As Integer = 0 To DTTrDit.Rows.Count - 1
            If IsDBNull(DTTrDit.Rows(i)("FecInicio")) Then Continue For
            dte_FecInicio = CDate(DTTrDit.Rows(i)("FecInicio"))
            If IsDBNull(DTTrDit.Rows(i)("FecFin")) Then dte_FecFin = Date.MaxValue Else dte_FecFin = CDate(DTTrDit.Rows(i)("FecFin"))

            'Buscar comienzo finales
            'cuando el inicio del contrato es menor que la fecha de inicio del filtro
            If CDate(dte_FecInicio) < CDate(FechaInicial) Then
                'y el fin del contrato es mayor que el final del filtro...tipo uno
                If CDate(dte_FecFin) > CDate(FechaFinal) Then
                    ' The contract spans the whole range.
                    contTr = contTr + 1 'Esto para llevar la cuenta de trabajadores directos
                    ' Wages and social security are taken for the whole filter range, not only the
                    ' part the contract covers.
                    tot_calcsalario += calculoSalario(CInt(DTTrDit.Rows(i)("idPersonal")), CDate(FechaInicial), CDate(FechaFinal))
                    tot_calcsegsocial += calculoSegSocial(CInt(DTTrDit.Rows(i)("idPersonal")), CDate(FechaInicial), CDate(FechaFinal))

                    'el fin del trabajador es visible
                ElseIf CDate(dte_FecFin) <= CDate(FechaFinal) And CDate(dte_FecFin) >= CDate(FechaInicial) Then
                    ' The contract started before the range and ends inside it.
                    contTr = contTr + 1 'Esto para llevar la cuenta de trabajadores directos
                    tot_calcsalario += calculoSalario(CInt(DTTrDit.Rows(i)("idPersonal")), CDate(FechaInicial), CDate(FechaFinal))
                    tot_calcsegsocial += calculoSegSocial(CInt(DTTrDit.Rows(i)("idPersonal")), CDate(FechaInicial), CDate(FechaFinal))
                End If
                'cuando el inicio del contrato es mayor que la fecha inicial del filtro
            ElseIf CDate(dte_FecInicio) >= CDate(FechaInicial) Then
                ' A contract starting after the range is not counted.
                If CDate(dte_FecInicio) > CDate(FechaFinal) Then
                    'si no entra en esta fecha no me lo paseis
                    'el inicio del contro esta entre FI y FF
                ElseIf CDate(dte_FecInicio) <= CDate(FechaFinal) Then
                    ' The contract starts inside the range.
                    contTr = contTr + 1 'Esto para llevar la cuenta de trabajadores directos
                    tot_calcsalario += calculoSalario(CInt(DTTrDit.Rows(i)("idPersonal")), CDate(FechaInicial), CDate(FechaFinal))
                    tot_calcsegsocial += calculoSegSocial(CInt(DTTrDit.Rows(i)("idPersonal")), CDate(FechaInicial), CDate(FechaFinal))
                End If
            End If
        Next

        ' These three boxes feed the formula in BtnFiltro_Click, where a count of 0 is then
        ' treated as 1.
        txtFormula_3.Text = contTr
        txtFormula_0.Text = tot_calcsalario
        txtFormula_1.Text = tot_calcsegsocial

    End Sub

    Private Function calculoSalario(ByVal idPer As Integer, ByVal FI As Date, ByVal FF As Date)
        Dim dt_Nominas As DataTable
        Dim suma_Nomina As Double
        ' Months are counted as Year * 12 + Month, so November of year Y to February of Y + 1
        ' gives four consecutive numbers.
        Dim mes_inicio As Integer = FI.Year * 12 + FI.Month
        Dim mes_fin As Integer = FF.Year * 12 + FF.Month

        ' Payslips are matched by the year and month of FechaInicio, counted as Year * 12 + Month,
        ' so only the months of the range are added, even when it crosses the new year.
        dt_Nominas = NGSQL.EjecutarSelect("SELECT * FROM PerNominas WHERE idPersonal=" + CStr(idPer) + " AND YEAR(FechaInicio) * 12 + MONTH(FechaInicio) between '" + CStr(mes_inicio) + "' and '" + CStr(mes_fin) + "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        ' No payslips gives 0; otherwise every ImporteBruto in the matched months is added,
        ' including several in one month.
        If dt_Nominas.Rows.Count < 1 Then
            suma_Nomina = 0
        Else
            For i As Integer = 0 To dt_Nominas.Rows.Count - 1
                suma_Nomina += dt_Nominas.Rows(i)("ImporteBruto")
            Next
        End If

        ' The function is declared without a return type, so the Double is returned as Object.
        Return suma_Nomina
    End Function

    Private Function calculoSegSocial(ByVal idPer As Integer, ByVal FI As Date, ByVal FF As Date)
        Dim dt_Nominas As DataTable
        Dim suma_Nomina As Double
        ' Uses the same months and payslip rows as calculoSalario; only the summed column differs.
        Dim mes_inicio As Integer = FI.Year * 12 + FI.Month
        Dim mes_fin As Integer = FF.Year * 12 + FF.Month

        dt_Nominas = NGSQL.EjecutarSelect("SELECT * FROM PerNominas WHERE idPersonal=" + CStr(idPer) + " AND YEAR(FechaInicio) * 12 + MONTH(FechaInicio) between '" + CStr(mes_inicio) + "' and '" + CStr(mes_fin) + "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        ' No payslips gives 0.
        If dt_Nominas.Rows.Count < 1 Then
            suma_Nomina = 0
        Else
            For i As Integer = 0 To dt_Nominas.Rows.Count - 1
                suma_Nomina += dt_Nominas.Rows(i)("ImporteDeducir") 'ImporteDeducir SEG SOCIAL TOTAL
            Next
        End If

        Return suma_Nomina
    End Function

End Class

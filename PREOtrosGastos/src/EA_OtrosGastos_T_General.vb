' Maintains the OTROSGASTOS table from a grid with an edit tab. On load, the grid toolbar buttons
' are hidden and the grid is filled from OTROSGASTOS left-joined to TIPBANCO. The new and modify
' buttons open the tab, set the shared estado flag and prefill the txtOtrosGastos_0..8 fields. The
' OK button then turns those fields into an INSERT or an UPDATE, chosen by estado, before closing
' the tab, clearing the fields and reloading the grid. Two lookup buttons fill matching
' id/description field pairs from a search dialog.
Imports PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
Imports System.Windows.Forms

Public Class EA_OtrosGastos_T_General
    ''' <summary>
    ''' Every query and command in this form goes through this object, always with the same access
    ''' value, 0 cast to tipoAcceso.
    ''' </summary>
    Private NGSQL As New NEGGeneralAdvGrid.SQL
    Private NGFicha As New NEGFichas.General
    Private NGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Holds "ADD" or "MOD", set by the new and modify handlers and read by the OK handler. It
    ''' starts as Nothing and is never reset, so OK pressed before either button runs no SQL but
    ''' still closes and clears the tab.
    ''' </summary>
    Private estado As String
    ''' <summary>
    ''' A failure in InitializeComponent is only shown, not rethrown, so the form is still created
    ''' even if its controls were only partly built.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub EA_OtrosGastos_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Métodos de inicialización
            OcultarBotonesGrid()
            ' Buttons are hidden before the grid is bound; an error in either step stops the
            ' remaining step.
            cargarGC()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_OtrosGastos_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cargarGC()
        Try
            Dim dt As DataTable
            ' SELECT * with the join brings the TIPBANCO columns into the grid beside the expense
            ' columns. Rebinding the whole table each time is what lets the add, modify and delete
            ' paths use this method as their refresh.
            dt = NGSQL.EjecutarSelect("SELECT *  FROM OTROSGASTOS LEFT OUTER JOIN TIPBANCO ON OTROSGASTOS.IDBANCOPROPIO=TIPBANCO.IDTIPBANCO ", CType(0, NEGGeneralAdvGrid.Grid.tipoAcceso))
            GC.DataSource = dt
            GV.Columns("idOtrosGastos").Visible = False
            GV.Columns("idFormaPago").Visible = False
            GV.Columns("idBancoPropio").Visible = False
            GV.Columns("desOtrosGastos").Caption = "Otros Gastos"
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both add buttons. The tab is shown and the mode set before the next id is filled
    ''' in.
    ''' </summary>
    Private Sub BtnNewGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_PartesAdd.Click, BtnNewGasto.Click
        Try
            JTab.TabPages(0).TabVisible = True
            JTab.TabPages(0).Selected = True
            JTab.Visible = True
            estado = "ADD"
            siguienteGasto()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNewGasto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub siguienteGasto()
        Try
            Dim dt As DataTable
            ' Sorting by id descending puts the highest existing id in row 0.
            dt = NGSQL.EjecutarSelect("SELECT idOtrosGastos FROM OtrosGastos ORDER BY idOtrosGastos DESC", CType(0, NEGGeneralAdvGrid.Grid.tipoAcceso))
            If dt.Rows.Count < 1 Then
                txtOtrosGastos_0.Text = "0"
            Else
                ' The next id is the highest plus one: if the top id is 41, field 0 gets "42". An
                ' empty table gives "0".
                txtOtrosGastos_0.Text = CStr(CDbl(dt.Rows(0).Item(0).ToString) + 1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "siguienteGasto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscarFPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarFPago.Click
        Try
            Dim Tabla, CampoDevolver, CampoVisible As String
            Dim Consulta As String

            Tabla = "TIPFORMAPAGO"
            CampoVisible = "DESTIPFORMAPAGO"
            Consulta = "SELECT IDTIPFORMAPAGO, DESTIPFORMAPAGO FROM TIPFORMAPAGO "
            ' Gives "idTIPFORMAPAGO", the column the search dialog returns as the id.
            CampoDevolver = "id" & Tabla

            Dim fent As New PREHerramientaBuscar.FRMBuscar(CampoDevolver, CampoVisible, Consulta, "", "", Nothing)
            fent.ShowDialog(Me)
            ' An empty id means nothing was chosen, so fields 4 and 5 keep their earlier values.
            If fent.DevolverColID <> "" Then
                txtOtrosGastos_4.Text = fent.DevolverColID
                txtOtrosGastos_5.Text = fent.DevolverColDesc
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscarFPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BotonBuscarBancoP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonBuscarBancoP.Click
        Try
            Dim Tabla, CampoDevolver, CampoVisible As String
            Dim Consulta As String

            Tabla = "CfgBanco"
            CampoVisible = "DesTipBanco"
            Consulta = "SELECT CfgBanco.idCfgBanco, TipBanco.DesTipBanco " & _
                       "FROM CfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco "
            ' Gives "idCfgBanco". The chosen id goes to field 6 and the bank description to field
            ' 7, the fields the save and load paths use for idBancoPropio.
            CampoDevolver = "id" & Tabla

            Dim fent As New PREHerramientaBuscar.FRMBuscar(CampoDevolver, CampoVisible, Consulta, "", "", Nothing)
            fent.ShowDialog(Me)
            If fent.DevolverColID <> "" Then
                txtOtrosGastos_6.Text = fent.DevolverColID
                txtOtrosGastos_7.Text = fent.DevolverColDesc
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BotonBuscarBancoP_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the text parses as an invariant-culture float, then returns the original text
    ''' unchanged so it can be placed literally in SQL. "12.5" passes and "12,5" throws a
    ''' FormatException. Because the builders call it while building the string, a bad field stops
    ''' the save before any SQL is sent and the caller's catch shows the message.
    ''' </summary>
    Private Function ValorNumerico(ByVal valor As String) As String
        Dim numero As Double
        If Not Double.TryParse(valor, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, numero) Then
            Throw New FormatException("Valor numérico no válido: " & valor)
        End If
        Return valor
    End Function

    Private Sub BtnNewGastoOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewGastoOK.Click
        Try
            ' Empty fields get defaults so the numeric checks below do not fail on "". Field 0
            ' (the id) and field 3 (the date) get no default.
            If txtOtrosGastos_1.Text = "" Then
                txtOtrosGastos_1.Text = "NO DEFINIDO"
            End If
            If txtOtrosGastos_2.Text = "" Then
                txtOtrosGastos_2.Text = "0"
            End If
            If txtOtrosGastos_4.Text = "" Then
                txtOtrosGastos_4.Text = "0"
            End If
            If txtOtrosGastos_6.Text = "" Then
                txtOtrosGastos_6.Text = "0"
            End If
            If txtOtrosGastos_8.Text = "" Then
                txtOtrosGastos_8.Text = "0"
            End If
            If estado = "ADD" Then
                ' The id comes from field 0, prefilled by siguienteGasto. Single quotes in the
                ' description are doubled, and a decimal comma in the amount becomes a dot, so
                ' "12,50" is sent as 12.50. The date is written as an eight-digit year-month-day
                ' string in the invariant culture.
                NGSQL.EjecutarSQL("INSERT INTO OtrosGastos (idOtrosGastos, desOtrosGastos, Importe, FechaVencimiento, " & _
                                  "idFormaPago, idBancoPropio, CCOtrosGastos) VALUES(" & _
                                    ValorNumerico(txtOtrosGastos_0.Text) & ", '" & _
                                    txtOtrosGastos_1.Text.Replace("'", "''") & "', " & _
                                    ValorNumerico(txtOtrosGastos_2.Text.Replace(",", ".")) & ", '" & _
                                    CDate(txtOtrosGastos_3.Value).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "', " & _
                                    ValorNumerico(txtOtrosGastos_4.Text) & ", " & _
                                    ValorNumerico(txtOtrosGastos_6.Text) & ", " & _
                                    ValorNumerico(txtOtrosGastos_8.Text) & ")", CType(0, NEGGeneralAdvGrid.Grid.tipoAcceso))
            ElseIf estado = "MOD" Then
                ' The id in field 0, loaded by cargarGasto, is used only in the WHERE clause, so
                ' an edit never changes the record's id.
                NGSQL.EjecutarSQL("UPDATE OtrosGastos" & _
                                  " SET " & _
                                     "desOtrosGastos='" & txtOtrosGastos_1.Text.Replace("'", "''") & "'," & _
                                     "Importe=" & ValorNumerico(txtOtrosGastos_2.Text.Replace(",", ".")) & "," & _
                                     "FechaVencimiento='" & CDate(txtOtrosGastos_3.Value).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'," & _
                                     "idFormaPago=" & ValorNumerico(txtOtrosGastos_4.Text) & "," & _
                                     "idBancoPropio =" & ValorNumerico(txtOtrosGastos_6.Text) & "," & _
                                     "CCOtrosGastos=" & ValorNumerico(txtOtrosGastos_8.Text) &
                                  " WHERE IdOtrosGastos=" & ValorNumerico(txtOtrosGastos_0.Text), CType(0, NEGGeneralAdvGrid.Grid.tipoAcceso))

            End If

            ' These lines run only if the SQL did not throw. After a failed save the tab stays
            ' open with the entered values so they can be corrected.
            JTab.TabPages(0).TabVisible = False
            JTab.TabPages(0).Selected = False
            JTab.Visible = False


            ' Field 0 is not cleared; the next add or modify overwrites it.
            txtOtrosGastos_1.Text = ""
            txtOtrosGastos_2.Text = ""
            txtOtrosGastos_3.Text = ""
            txtOtrosGastos_4.Text = ""
            txtOtrosGastos_5.Text = ""
            txtOtrosGastos_6.Text = ""
            txtOtrosGastos_7.Text = ""
            txtOtrosGastos_8.Text = ""
            cargarGC()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNewGastoOK_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the tab and clears the same fields as a successful save, but writes nothing and does
    ''' not reload the grid.
    ''' </summary>
    Private Sub BtnNewGastoNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewGastoNo.Click
        Try
            JTab.TabPages(0).TabVisible = False
            JTab.TabPages(0).Selected = False
            JTab.Visible = False

            txtOtrosGastos_1.Text = ""
            txtOtrosGastos_2.Text = ""
            txtOtrosGastos_3.Text = ""
            txtOtrosGastos_4.Text = ""
            txtOtrosGastos_5.Text = ""
            txtOtrosGastos_6.Text = ""
            txtOtrosGastos_7.Text = ""
            txtOtrosGastos_8.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNewGastoNo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnModGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModGasto.Click, Btn_PartesMod.Click
        Try

            JTab.TabPages(0).TabVisible = True
            JTab.TabPages(0).Selected = True
            JTab.Visible = True
            estado = "MOD"
            ' Reads the id from the focused grid row. The tab and the "MOD" mode are already set,
            ' so a failure here leaves the tab open in modify mode.
            Dim idGasto As String = GV.GetRowCellValue(GV.FocusedRowHandle, "idOtrosGastos").ToString
            cargarGasto(CInt(idGasto))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnModGasto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cargarGasto(ByVal idGasto As Integer)
        Try
            Dim dt As DataTable
            ' If no row matches, no field is changed and they keep whatever they last held.
            dt = NGSQL.EjecutarSelect("SELECT *  FROM OTROSGASTOS LEFT OUTER JOIN TIPBANCO ON OTROSGASTOS.IDBANCOPROPIO=TIPBANCO.IDTIPBANCO WHERE idOtrosGastos=" & idGasto, CType(0, NEGGeneralAdvGrid.Grid.tipoAcceso))
            If dt.Rows.Count > 0 Then
                txtOtrosGastos_0.Text = idGasto.ToString
                txtOtrosGastos_1.Text = dt.Rows(0).Item("desOtrosGastos").ToString
                txtOtrosGastos_2.Text = dt.Rows(0).Item("Importe").ToString
                txtOtrosGastos_3.Text = dt.Rows(0).Item("FechaVencimiento").ToString
                txtOtrosGastos_4.Text = dt.Rows(0).Item("idFormaPago").ToString
                txtOtrosGastos_6.Text = dt.Rows(0).Item("idBancoPropio").ToString
                ' The bank description comes from the TIPBANCO join, so it needs no separate
                ' lookup.
                txtOtrosGastos_7.Text = dt.Rows(0).Item("DestipBanco").ToString
                txtOtrosGastos_8.Text = dt.Rows(0).Item("CCOtrosGastos").ToString

                ' The main query has no join to TipFormaPago, so the payment-method description is
                ' fetched separately with the id just loaded into field 4. If this lookup finds no
                ' row, Rows(0) throws after the other fields are already filled.
                dt = NGSQL.EjecutarSelect("SELECT desTipFormaPago FROM TipFormaPago WHERE IdTipFormaPago=" & txtOtrosGastos_4.Text, CType(0, NEGGeneralAdvGrid.Grid.tipoAcceso))
                txtOtrosGastos_5.Text = dt.Rows(0).Item("desTipFormaPago").ToString

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarGasto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnDelGasto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelGasto.Click, Btn_PartesDel.Click
        Try
            ' Answering No leaves both the data and the grid unchanged.
            If MessageBox.Show("¿Esta seguro de Eliminar esa linea de gasto?", "ELIMINAR", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Dim idGasto As String = GV.GetRowCellValue(GV.FocusedRowHandle, "idOtrosGastos").ToString
                ' Deletes the focused row's record by its id and then reloads the grid to show the
                ' change.
                NGSQL.EjecutarSQL("DELETE FROM OtrosGastos WHERE IdOtrosGastos=" & idGasto, CType(0, NEGGeneralAdvGrid.Grid.tipoAcceso))
                cargarGC()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnDelGasto_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the toolbar buttons this screen does not use. It is called once on load, before the
    ''' grid is filled.
    ''' </summary>
    Private Sub OcultarBotonesGrid()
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

    Private Sub EA_OtrosGastos_T_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Opens the help file at a path relative to the current working directory and jumps to
            ' the topic with this id.
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2841")
        End If
    End Sub


End Class

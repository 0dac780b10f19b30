Imports NEGGeneralAdvGrid.Grid.CeldasGrid.Listas
Imports NEGGeneralAdvGrid
Imports CLPTextBox

Public Class EA_PrevIva_T_General

    ''' <summary>
    ''' Shared data-access helper for the whole form. Reads go through EjecutarSelect, which returns
    ''' a DataTable, and the insert goes through EjecutarSQL.
    ''' </summary>
    Dim NGSQL As New SQL

    Public Sub New()
        ' If InitializeComponent throws, the error is only shown in a message box, and the form is
        ' still constructed.
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub EA_PrevisionIva_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' Loading fills only the year combo. The quarter is read from cmbTrimestre later, when
            ' Calcular is clicked.
            verAnyos()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_PrevisionIva_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub verAnyos()
        Try
            ' Each aggregate has no GROUP BY, so each SELECT yields one row. The code reads row 0
            ' as the FaVenta range and row 1 as the FaCompra range. MAX and MIN over an empty
            ' table come back as NULL.
            Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT MAX(Fecha) AS FechaMax, MIN(Fecha) AS FechaMin FROM FaVenta UNION ALL SELECT MAX(Fecha) AS FechaMax, MIN(Fecha) AS FechaMin FROM FaCompra")
            If DT.Rows.Count > 1 Then
                Dim Elegible As Boolean = True
                ' A NULL in any cell makes the ranges unusable. That happens when either table has
                ' no dates, and then only the current year is offered.
                For I As Integer = 0 To DT.Rows.Count - 1
                    If IsDBNull(DT.Rows(I)(0)) Then
                        Elegible = False
                    End If
                    If IsDBNull(DT.Rows(I)(1)) Then
                        Elegible = False
                    End If
                Next
                If Elegible = True Then
                    ' Takes the first 10 characters of the date text and keeps the last 4. For
                    ' example, "15/03/2021 0:00:00" becomes "15/03/2021" and then "2021". The year
                    ' is found this way only when the current culture prints dates as dd/MM/yyyy.
                    Dim YMAXV As Integer = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(DT.Rows(0)(0).ToString(), 10), 4)
                    Dim YMAXC As Integer = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(DT.Rows(1)(0).ToString(), 10), 4)
                    Dim YMAX As Integer
                    ' The upper bound is the later of the latest sales year and the latest
                    ' purchase year.
                    If YMAXV >= YMAXC Then
                        YMAX = YMAXV
                    Else
                        YMAX = YMAXC
                    End If

                    Dim YMINV As Integer = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(DT.Rows(0)(1).ToString(), 10), 4)
                    Dim YMINC As Integer = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(DT.Rows(1)(1).ToString(), 10), 4)
                    Dim YMIN As Integer
                    ' The lower bound is the earlier of the two first years, so the list covers
                    ' both tables.
                    If YMINV <= YMINC Then
                        YMIN = YMINV
                    Else
                        YMIN = YMINC
                    End If
                    ' With YMIN 2019 and YMAX 2021, the combo gets 2019, 2020 and 2021 as integer
                    ' items.
                    For j As Integer = YMIN To YMAX
                        cmbAnyo.Items.Add(j)
                    Next
                    ' The current year is typed into the combo even when it is outside the listed
                    ' range.
                    cmbAnyo.Text = System.DateTime.Today.Year.ToString
                Else
                    cmbAnyo.Text = System.DateTime.Today.Year.ToString
                End If
            Else
                ' If fewer than two rows come back, the list stays empty and only the current year
                ' is shown.
                cmbAnyo.Text = System.DateTime.Today.Year.ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "verAnyos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calcular.Click
        Try
            ' This must run first, because the quarter number is read from txtidcmbTri just below.
            verTrimestreElegido()
            Dim FechaIni As Date
            Dim FechaFin As Date
            Dim Tri As String
            Tri = txtidcmbTri.Text.ToString
            ' Each quarter maps to fixed first and last days in dd/MM/yyyy text, which is
            ' converted implicitly to Date with the current culture. If the number is not "1" to
            ' "4", both dates keep the Date default value.
            If Tri = "1" Then
                FechaIni = "01/01/" & cmbAnyo.Text.ToString
                FechaFin = "31/03/" & cmbAnyo.Text.ToString
            ElseIf Tri = "2" Then
                FechaIni = "01/04/" & cmbAnyo.Text.ToString
                FechaFin = "30/06/" & cmbAnyo.Text.ToString
            ElseIf Tri = "3" Then
                FechaIni = "01/07/" & cmbAnyo.Text.ToString
                FechaFin = "30/09/" & cmbAnyo.Text.ToString
            ElseIf Tri = "4" Then
                FechaIni = "01/10/" & cmbAnyo.Text.ToString
                FechaFin = "31/12/" & cmbAnyo.Text.ToString
            End If
            ' The range covers the whole quarter of the chosen year.
            cargarDatos(FechaIni, FechaFin)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Calcular_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The captions must match exactly. When nothing matches, txtidcmbTri is not cleared and keeps
    ''' the previous quarter.
    ''' </summary>
    Private Sub verTrimestreElegido()
        Try
            Dim TRI As String
            TRI = cmbTrimestre.Text
            If TRI = "1er TRIMESTRE" Then
                txtidcmbTri.Text = "1"
            ElseIf TRI = "2º TRIMESTRE" Then
                txtidcmbTri.Text = "2"
            ElseIf TRI = "3er TRIMESTRE" Then
                txtidcmbTri.Text = "3"
            ElseIf TRI = "4º TRIMESTRE" Then
                txtidcmbTri.Text = "4"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "verTrimestreElegido", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the IVAEUROS column of sales and then of purchases within the range. It shows each
    ''' total and the difference, sales minus purchases, in txtTotal.
    ''' </summary>
    Private Sub cargarDatos(ByVal feIni As Date, ByVal FeFin As Date)
        Try
            Dim FReciv As Boolean = False
            Dim IVAS As Double
            ' Each Date is concatenated as culture-formatted text, and CONVERT style 103 reads it
            ' back as dd/mm/yyyy. BETWEEN includes both ends.
            Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT IVAEUROS FROM FaVenta WHERE Fecha between CONVERT(DATETIME,'" & feIni & "', 103) AND CONVERT(DATETIME,'" & FeFin & "', 103) ")
            If DT.Rows.Count > 0 Then
                Dim CantIva As Double
                For Each DR As DataRow In DT.Rows
                    ' Each value goes through its string form and is converted implicitly to
                    ' Double before being added.
                    CantIva += DR(0).ToString
                Next
                txtfv.Text = CantIva.ToString
                ' The sales total is kept in IVAS because CantIva is re-declared for the purchase
                ' block.
                IVAS = CantIva
            Else
                IVAS = 0
                txtfv.Text = IVAS.ToString
            End If
            DT = NGSQL.EjecutarSelect("SELECT IVAEUROS FROM FaCompra WHERE Fecha between CONVERT(DATETIME,'" & feIni & "', 103) AND CONVERT(DATETIME,'" & FeFin & "', 103) ")
            If DT.Rows.Count > 0 Then
                Dim CantIva As Double
                For Each DR As DataRow In DT.Rows
                    CantIva += DR(0).ToString
                Next
                txtfc.Text = CantIva.ToString
                ' For example, sales VAT 500 and purchase VAT 700 give -200, which is shown in
                ' red.
                txtTotal.Text = (IVAS - CantIva).ToString
                ' The text is converted back to a number for the sign test. The empty-purchases
                ' branch below repeats the same logic with zero purchases.
                If txtTotal.Text.ToString < 0 Then
                    txtTotal.ForeColor = Color.Red
                Else
                    txtTotal.ForeColor = Color.Black
                End If
            Else
                Dim CantIva As Double = 0
                txtfc.Text = CantIva.ToString
                txtTotal.Text = (IVAS - CantIva).ToString
                If txtTotal.Text.ToString < 0 Then
                    txtTotal.ForeColor = Color.Red
                Else
                    txtTotal.ForeColor = Color.Black
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarDatos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs each time cargarDatos writes txtTotal. The Otros Gastos button is enabled only when the
    ''' net amount is above zero.
    ''' </summary>
    Private Sub txtTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotal.TextChanged
        Try
            Dim IvaAdd As String = CargarAddOtrosGastos()
            ' A lone "-" is skipped, so the button keeps its current state.
            If IvaAdd <> "-" Then
                ' The string is converted implicitly to a number for this comparison. Zero or
                ' negative disables the button.
                If IvaAdd > 0 Then
                    BtnOtrosGastos.Enabled = True
                Else
                    BtnOtrosGastos.Enabled = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "txtTotal_TextChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Function CargarAddOtrosGastos() As String
        Try
            Dim CANTIVA As String

            ' An empty total becomes "0", so the caller's numeric comparison gets a number.
            If txtTotal.Text = "" Then
                CANTIVA = "0"
            Else
                CANTIVA = txtTotal.Text.ToString
            End If


            Return CANTIVA

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CargarAddOtrosGastos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    Private Sub BtnOtrosGastos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOtrosGastos.Click

        Try
            ' Prepares a new record: the next id, the net VAT as the amount, and a description
            ' naming the quarter, year and today's date.
            GBOtrosGastos.Enabled = True
            cargarSiguiente()
            txtOtrosG_2.Text = txtTotal.Text
            ' For example: "IVA DEL 1er TRIMESTRE DEL AÑO 2021. FECHA: " followed by today's date.
            txtOtrosG_1.Text = "IVA DEL " & cmbTrimestre.Text & " DEL AÑO " & cmbAnyo.Text & ". FECHA: " & System.DateTime.Today
            ' Runs after the description is built, because the check looks for that exact text.
            compDesOtrosGastos()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnOtrosGastos_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cargarSiguiente()
        Try
            ' Sorting descending puts the highest id in row 0. With 41 as the highest, the next id
            ' is 42, and it is 1 on an empty table.
            Dim dt As DataTable = NGSQL.EjecutarSelect("SELECT IDOTROSGASTOS FROM OTROSGASTOS ORDER BY IDOTROSGASTOS DESC")
            If dt.Rows.Count > 0 Then
                txtOtrosG_0.Text = (CInt(dt.Rows(0)(0)) + 1).ToString
            Else
                txtOtrosG_0.Text = "1"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarSiguiente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub BtnBuscar_FPago_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscar_FPago.Click
        Try
            Dim Sql As String
            Dim entidad As String = "TIPFORMAPAGO"
            Sql = "SELECT IDTIPFORMAPAGO, DESTIPFORMAPAGO FROM TIPFORMAPAGO "
            ' The search dialog runs in entity mode on TIPFORMAPAGO.
            Dim buscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Entidad, entidad, "Buscar forma de pago", entidad)
            buscar.ShowDialog(Me)
            ' Nothing is returned when no row was chosen, and then the fields keep their values.
            ' Otherwise, column 0 is the id and column 1 is the description.
            If Not IsNothing(buscar.FilaADevolver) Then
                txtOtrosG_4.Text = buscar.FilaADevolver(0).ToString()
                txtOtrosG_5.Text = buscar.FilaADevolver(1).ToString()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscar_FPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnBuscar_BancoP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscar_BancoP.Click
        Try
            Dim Sql As String
            Dim entidad As String = "EmpBanco"
            Sql = "SELECT EmpBanco.idEmpBanco, TipBanco.DesTipBanco FROM EmpBanco LEFT OUTER JOIN TipBanco ON EmpBanco.idTipBanco = TipBanco.idTipBanco "
            ' Runs in SQL mode. The LEFT JOIN lets a bank with no type still appear, with an empty
            ' description.
            Dim buscar As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Sql, Sql, "Buscar banco propio", entidad)
            buscar.ShowDialog(Me)
            If Not IsNothing(buscar.FilaADevolver) Then
                txtOtrosG_6.Text = buscar.FilaADevolver(0).ToString()
                ' txtOtrosG_6 holds the id that will be stored. txtOtrosG_7 is only for display.
                txtOtrosG_7.Text = buscar.FilaADevolver(1).ToString()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBuscar_BancoP_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Try
            ' Disables the group and empties the fields. The due date is reset to today rather
            ' than emptied.
            GBOtrosGastos.Enabled = False
            txtOtrosG_0.Text = ""
            txtOtrosG_1.Text = ""
            txtOtrosG_2.Text = ""
            txtOtrosG_3.Text = System.DateTime.Today.ToString
            txtOtrosG_4.Text = ""
            txtOtrosG_5.Text = ""
            txtOtrosG_6.Text = ""
            txtOtrosG_7.Text = ""
            txtOtrosG_8.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Cancel_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ok.Click
        Try
            ' Empty optional ids become 0, so ValorNumericoSQL can parse them instead of throwing.
            If txtOtrosG_4.Text = "" Then
                txtOtrosG_4.Text = 0
            End If
            If txtOtrosG_6.Text = "" Then
                txtOtrosG_6.Text = 0
            End If
            If txtOtrosG_8.Text = "" Then
                txtOtrosG_8.Text = 0
            End If
            ' Text values have their quotes doubled. Numbers are normalised to invariant culture,
            ' for example "1.234,56" becomes "1234.56" under a Spanish culture. The due date is
            ' parsed with style 103. The descriptions in txtOtrosG_5 and txtOtrosG_7 are not
            ' stored.
            NGSQL.EjecutarSQL("INSERT INTO OTROSGASTOS (IDOTROSGASTOS, DESOTROSGASTOS, IMPORTE, FECHAVENCIMIENTO, IDFORMAPAGO, IDBANCOPROPIO, CCOTROSGASTOS) VALUES (" & ValorNumericoSQL(txtOtrosG_0.Text) & ",'" & txtOtrosG_1.Text.Replace("'", "''") & "', " & ValorNumericoSQL(txtOtrosG_2.Text) & ",CONVERT(DATETIME,'" & txtOtrosG_3.Text.Replace("'", "''") & "', 103), " & ValorNumericoSQL(txtOtrosG_4.Text) & ", " & ValorNumericoSQL(txtOtrosG_6.Text) & ", " & ValorNumericoSQL(txtOtrosG_8.Text) & ")")
            ' These steps run only after a successful insert. If the insert throws, the entered
            ' data stays for correction.
            GBOtrosGastos.Enabled = False
            txtOtrosG_0.Text = ""
            txtOtrosG_1.Text = ""
            txtOtrosG_2.Text = ""
            txtOtrosG_3.Text = System.DateTime.Today
            txtOtrosG_4.Text = ""
            txtOtrosG_5.Text = ""
            txtOtrosG_6.Text = ""
            txtOtrosG_7.Text = ""
            txtOtrosG_8.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_ok_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Function ValorNumericoSQL(ByVal texto As String) As String
        ' Parses with the user's culture, so the thousands and decimal separators are accepted as
        ' typed. Empty or non-numeric text throws, and the caller's Try catches it.
        Dim valor As Decimal = Decimal.Parse(texto, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture)
        Return valor.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub compDesOtrosGastos()
        Try
            ' Only warns. The insert is not blocked. Because the description includes today's
            ' date, a match means the same quarter was already recorded today.
            Dim DT As DataTable = NGSQL.EjecutarSelect("SELECT * FROM OtrosGastos WHERE DesOtrosGastos='" & txtOtrosG_1.Text.Replace("'", "''") & "'")
            If DT.Rows.Count > 0 Then
                MessageBox.Show("Existe una linea de 'Otros gastos' con identica descripción." & vbLf & vbCr & "Revise 'Otros Gastos' antes de continuar.", "Otros gastos existentes.", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "compDesOtrosGastos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class

' Works out the quarterly VAT balance and can record a positive balance as an "other expenses"
' entry. On load, it fills the year list from the date range of the sales (FaVenta) and purchase
' (FaCompra) invoices. Calculating turns the chosen quarter into a date range, sums IVAEUROS in
' both tables, and shows sales minus purchases. When that result is above zero, a button opens an
' entry group prefilled with the next id, the amount and a description; Btn_ok inserts it into
' OTROSGASTOS. The text boxes act as shared state, so the calculation must run before the entry is
' opened.
Imports PREHerramientaBuscar
Imports NEGGeneralAdvGrid


Public Class PrevIva


    ''' <summary>
    ''' Single data-access object used by every query and insert on the form.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL

    Private Sub PrevIva_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ocultarBotones()
        verAnyos()

    End Sub


    Private Sub verAnyos()

        ' Returns two rows in UNION ALL order: row 0 for sales and row 1 for purchases. Column 0
        ' holds the latest date and column 1 the earliest, and the lines below depend on both of
        ' these positions.
        Dim DTAux As DataTable = NGSQL.EjecutarSelect("SELECT MAX(Fecha) AS FechaMax, MIN(Fecha) AS FechaMin FROM FaVenta " & _
                                                    "UNION ALL " & _
                                                    "SELECT MAX(Fecha) AS FechaMax, MIN(Fecha) AS FechaMin FROM FaCompra", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        ' The year is the last four characters of the date's text. A table with no invoices gives
        ' a null MAX, which falls back to the current year.
        Dim AnyoMxVen As Integer = If(IsDBNull(DTAux.Rows(0).Item(0)), Date.Today.Year.ToString(), Microsoft.VisualBasic.Right(DTAux.Rows(0).Item(0), 4))
        Dim AnyoMxCom As Integer = If(IsDBNull(DTAux.Rows(1).Item(0)), Date.Today.Year.ToString(), Microsoft.VisualBasic.Right(DTAux.Rows(1).Item(0), 4))
        Dim MaxAnyo As Integer

        ' Takes the later of the two years. For example, sales up to 2023 and purchases up to 2021
        ' give a MaxAnyo of 2023.
        If AnyoMxVen >= AnyoMxCom Then
            MaxAnyo = AnyoMxVen
        Else
            MaxAnyo = AnyoMxCom
        End If

        Dim AnyoMiVen As Integer = If(IsDBNull(DTAux.Rows(0).Item(1)), Date.Today.Year.ToString(), Microsoft.VisualBasic.Right(DTAux.Rows(0).Item(1), 4))
        Dim AnyoMiCom As Integer = If(IsDBNull(DTAux.Rows(1).Item(1)), Date.Today.Year.ToString(), Microsoft.VisualBasic.Right(DTAux.Rows(1).Item(1), 4))
        Dim MinAnyo As Integer

        If AnyoMiVen <= AnyoMiCom Then
            MinAnyo = AnyoMiVen
        Else
            MinAnyo = AnyoMiCom
        End If

        ' A range of 2019 to 2023 adds five entries. When neither table has rows, both bounds
        ' become the current year and the list has a single entry.
        For i = MinAnyo To MaxAnyo
            cmbAnyo.Items.Add(i)
        Next

        cmbAnyo.Text = Date.Today.Year

    End Sub


    Private Sub Btn_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calcular.Click

        ' The quarter label must be turned into 1–4 in txtidcmbTri first, because the Select below
        ' compares that text.
        verTrimestreElegido()
        Dim FechaIni As Date
        Dim FechaFin As Date

        ' If the text matches none of the four cases, no branch runs and both dates keep the
        ' default Date value.
        Select Case txtidcmbTri.Text

            Case 1
                ' Each bound is built as day/month/year text and converted to a Date. For example,
                ' quarter 2 of 2024 gives 01/04/2024 to 30/06/2024.
                FechaIni = "01" + "/" + "01" + "/" + cmbAnyo.Text
                FechaFin = "31" + "/" + "03" + "/" + cmbAnyo.Text

            Case 2
                FechaIni = "01" + "/" + "04" + "/" + cmbAnyo.Text
                FechaFin = "30" + "/" + "06" + "/" + cmbAnyo.Text

            Case 3
                FechaIni = "01" + "/" + "07" + "/" + cmbAnyo.Text
                FechaFin = "30" + "/" + "09" + "/" + cmbAnyo.Text

            Case 4
                FechaIni = "01" + "/" + "10" + "/" + cmbAnyo.Text
                FechaFin = "31" + "/" + "12" + "/" + cmbAnyo.Text

        End Select


        cargarDatos(FechaIni, FechaFin)

    End Sub

    Private Sub verTrimestreElegido()

        ' Labels must match the combo text exactly. Otherwise txtidcmbTri keeps whatever value it
        ' held from the previous run.
        Select Case cmbTrimestre.Text

            Case "1er TRIMESTRE"
                txtidcmbTri.Text = 1
            Case "2º TRIMESTRE"
                txtidcmbTri.Text = 2
            Case "3er TRIMESTRE"
                txtidcmbTri.Text = 3
            Case "4º TRIMESTRE"
                txtidcmbTri.Text = 4

        End Select

    End Sub

    Private Sub cargarDatos(ByVal feIni As Date, ByVal FeFin As Date)

        ' FaVenta
        Dim DTAuxVen As DataTable
        ' The dates are inserted as text and converted with style 103 (dd/mm/yyyy). BETWEEN
        ' includes both the first and the last day.
        DTAuxVen = NGSQL.EjecutarSelect("SELECT IVAEUROS FROM FaVenta WHERE Fecha between CONVERT(DATETIME,'" & feIni & "', 103)  AND CONVERT(DATETIME,'" & FeFin & "', 103) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Dim IvaVenTot As Double
        Dim dr As DataRow

        ' Sums row by row, so a quarter with no invoices leaves the total at 0.
        For Each dr In DTAuxVen.Rows
            IvaVenTot = IvaVenTot + (dr.Item(0))
        Next

        txtfv.Text = IvaVenTot

        'FaCompra
        Dim DTAuxCom As DataTable
        DTAuxCom = NGSQL.EjecutarSelect("SELECT IVAEUROS FROM FaCompra WHERE Fecha between CONVERT(DATETIME,'" & feIni & "', 103) AND CONVERT(DATETIME,'" & FeFin & "', 103) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        Dim IvaComTot As Double
        Dim dr2 As DataRow

        For Each dr2 In DTAuxCom.Rows
            IvaComTot = IvaComTot + (dr2.Item(0))
        Next

        txtfc.Text = IvaComTot

        ' Sales VAT minus purchase VAT. For example, sales of 500,00 and purchases of 300,00 give
        ' 200,00 to pay. Only a result above zero enables the button that records it as another expense.
        txtTotal.Text = IvaVenTot - IvaComTot

        ' The text is converted back to a number for the comparison, so a negative balance is
        ' shown in red.
        If txtTotal.Text < 0 Then
            txtTotal.ForeColor = Color.Red
        Else
            txtTotal.ForeColor = Color.Black
        End If

        ' Must run after txtTotal is set, since it reads that value to decide the button state.
        CargarAddOtrosGastos()

    End Sub

    Private Sub CargarAddOtrosGastos()

        ' Zero or a negative balance leaves the button disabled, so nothing is recorded.
        If txtTotal.Text > 0 Then
            KryptonButton3.Enabled = True
        Else
            KryptonButton3.Enabled = False
        End If

    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        ' The order matters: the id is filled first, then the amount and description, and the
        ' duplicate check last, because it reads the description just built.
        GroupBox1.Enabled = True
        cargarSiguiente()
        txtOtrosG_2.Text = txtTotal.Text
        txtOtrosG_1.Text = "IVA DEL " + cmbTrimestre.Text + " DEL AÑO " + cmbAnyo.Text + ". FECHA: " + Date.Today
        compDesOtrosGastos()
    End Sub


    Private Sub cargarSiguiente()

        ' The next id is the highest existing id plus one, so 41 gives 42. An empty table starts
        ' the ids at 1.
        Dim DTAux As DataTable = NGSQL.EjecutarSelect("SELECT IDOTROSGASTOS FROM OTROSGASTOS ORDER BY IDOTROSGASTOS DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
        If DTAux.Rows.Count = 0 Then
            txtOtrosG_0.Text = 1
        Else
            txtOtrosG_0.Text = DTAux.Rows(0).Item(0) + 1
        End If

    End Sub

    Private Sub BtnBuscar_FPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar_FPago.Click

        Dim campos As String = "TIPFORMAPAGO"
        Dim description As String = "DESTIPFORMAPAGO"
        Dim entidad As String = "SELECT IDTIPFORMAPAGO, DESTIPFORMAPAGO FROM TIPFORMAPAGO "

        ' The id column name is formed by prefixing "id". An empty DevolverColID means nothing was
        ' picked, so the fields stay unchanged.
        Dim BuscarFpago As New FRMBuscar("id" + campos, description, entidad, "", "", Nothing)
        BuscarFpago.ShowDialog(Me)

        If Not (BuscarFpago.DevolverColID = "") Then
            txtOtrosG_4.Text = BuscarFpago.DevolverColID
            txtOtrosG_5.Text = BuscarFpago.DevolverColDesc
        End If

    End Sub

    Private Sub BtnBuscar_BancoP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar_BancoP.Click

        Dim campos As String = "CfgBanco"
        Dim description As String = "DesTipBanco"
        Dim entidad As String = "SELECT CfgBanco.idCfgBanco, TipBanco.DesTipBanco FROM CfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco "

        ' Same search dialog pattern as above, but for the bank list joined with its bank type
        ' description.
        Dim BuscarBanco As New FRMBuscar("id" + campos, description, entidad, "", "", Nothing)
        BuscarBanco.ShowDialog(Me)

        If Not (BuscarBanco.DevolverColID = "") Then
            txtOtrosG_6.Text = BuscarBanco.DevolverColID
            txtOtrosG_7.Text = BuscarBanco.DevolverColDesc
        End If

    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        ' Disables the group and clears every field. The due date is reset to today instead of
        ' being blanked.
        GroupBox1.Enabled = False
        txtOtrosG_0.Text = ""
        txtOtrosG_1.Text = ""
        txtOtrosG_2.Text = ""
        txtOtrosG_3.Text = Date.Today
        txtOtrosG_4.Text = ""
        txtOtrosG_5.Text = ""
        txtOtrosG_6.Text = ""
        txtOtrosG_7.Text = ""
        txtOtrosG_8.Text = ""

    End Sub

    Private Sub Btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ok.Click

        ' Empty payment method, bank and account fields are stored as 0 rather than causing the
        ' numeric conversions below to fail.
        If txtOtrosG_4.Text = "" Then
            txtOtrosG_4.Text = 0
        End If

        If txtOtrosG_6.Text = "" Then
            txtOtrosG_6.Text = 0
        End If

        If txtOtrosG_8.Text = "" Then
            txtOtrosG_8.Text = 0
        End If

        Dim CuentaContable As Long = CLng(txtOtrosG_8.Text)

        ' The amount is read as a number and written with a decimal point, so "200,50" is sent as 200.5. Single
        ' quotes in the description are doubled.
        NGSQL.EjecutarSQL("INSERT INTO OTROSGASTOS (IDOTROSGASTOS, DESOTROSGASTOS, IMPORTE, FECHAVENCIMIENTO, IDFORMAPAGO, IDBANCOPROPIO, CCOTROSGASTOS) VALUES (" & CLng(txtOtrosG_0.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",'" & txtOtrosG_1.Text.Replace("'", "''") & "', " & CDbl(txtOtrosG_2.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",CONVERT(DATETIME,'" & CDate(txtOtrosG_3.Text).ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "', 103), " & CLng(txtOtrosG_4.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & CLng(txtOtrosG_6.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & CuentaContable.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        ' After the insert, the form resets in the same way as Cancel.
        GroupBox1.Enabled = False
        txtOtrosG_0.Text = ""
        txtOtrosG_1.Text = ""
        txtOtrosG_2.Text = ""
        txtOtrosG_3.Text = Date.Today
        txtOtrosG_4.Text = ""
        txtOtrosG_5.Text = ""
        txtOtrosG_6.Text = ""
        txtOtrosG_7.Text = ""
        txtOtrosG_8.Text = ""

    End Sub

    Private Sub compDesOtrosGastos()

        ' Matches the exact description. It only warns the user and does not stop the entry from
        ' being saved.
        Dim DTAux As DataTable = NGSQL.EjecutarSelect("SELECT * FROM OtrosGastos WHERE DesOtrosGastos='" & txtOtrosG_1.Text.Replace("'", "''") & "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

        If DTAux.Rows.Count > 0 Then
            MsgBox("Ya existe una linea de 'Otros Gastos' con la misma descripción." + Chr(10) + Chr(13) + "Por favor, revise 'Otros Gastos' antes de contiuar.", MsgBoxStyle.Information, "AVISO")
        End If

    End Sub

    Private Sub ocultarBotones()

        ' Hides the three toolbar buttons, since this form uses its own buttons.
        Me.TBtnAceptar.Visible = False
        Me.TBtnCrear.Visible = False
        Me.TBtnCerrar.Visible = False
    End Sub

End Class

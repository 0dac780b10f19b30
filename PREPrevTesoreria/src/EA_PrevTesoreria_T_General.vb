' Shows a treasury forecast for one own bank over a date range and lets the user add, edit and
' delete squaring movements (MovCuadre rows). On load the form sets NombreProc to an EXEC of a
' procedure named PEA_ plus the form's name, with the current month's bounds, and calls
' RefrescarGrid. The filter button then replaces the data source with a union of collections,
' payments and squaring movements for the chosen bank and dates, and fills several total boxes
' that calcularTotal combines into one net figure. The shared field boton holds the mode
' ("FILTRO", "ADD" or "MOD"). The mode decides which combo cargarCombo fills, which combo
' seleccionCombo reads, and which statement Btn_Ok_Click runs. idMC carries the edited row from
' Btn_MOD_Click to Btn_Ok_Click, and tab 1 is the edit panel shown in place of tab 0 while adding
' or editing.
Imports PREEjecutarAccionAdvGrid
Imports NEGGeneralAdvGrid
Imports NEGFichas

Public Class EA_PrevTesoreria_T_General

    Inherits frmEjecutarAccionAdvGrid

    ''' <summary>
    ''' Every query and statement on this form goes through this object, always with
    ''' tipoAcceso.Normal.
    ''' </summary>
    Dim NGSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Used only for FormatoSql, which turns the typed amount into SQL text for the INSERT and
    ''' UPDATE.
    ''' </summary>
    Dim ngFicha As New NEGFichas.General
    ''' <summary>
    ''' Mode flag: load sets "FILTRO", Btn_ADD_Click sets "ADD", Btn_MOD_Click sets "MOD" and
    ''' BtnFiltrar_Click sets it back to "FILTRO". Any other value makes cargarCombo do nothing and
    ''' leaves seleccionCombo's lookup text as Nothing.
    ''' </summary>
    Dim boton As String
    ''' <summary>
    ''' Id of the MovCuadre row opened by Btn_MOD_Click; only the "MOD" branch of Btn_Ok_Click reads
    ''' it. Btn_DEL_Click declares a local of the same name, so deleting leaves this field
    ''' unchanged.
    ''' </summary>
    Dim idMC As Integer

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Errors from InitializeComponent are shown in a message box and not rethrown, so the form can
    ''' still be built with its controls only partly set up.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Try
            InitializeComponent()

        Catch EX As Exception
            MessageBox.Show(EX.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' EVENTO LOAD DEL FORMULARIO
    ''' </summary>
    ''' <param name="sender">Envia el objeto</param>
    ''' <param name="e">Evento que lanza</param>
    Private Sub EA_PrevTesoreria_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' establecemos que "Control de Almacén" es falso
            ControlAlmacen = False
            tipoPantalla = enumTipoPantalla.Normal

            ' Tab 1 (the edit panel) is hidden and tab 0 is shown and selected, the same layout
            ' that Btn_Cancel_Click and Btn_Ok_Click restore.
            Me.JTab.TabPages(1).TabVisible = False
            Me.JTab.TabPages(0).TabVisible = True
            Me.JTab.TabPages(0).Selected = True

            Dim mes As String = Now.Month.ToString
            Dim ano As String = Now.Year.ToString
            ' The implicit String-to-Date conversion follows the current culture, so "01/" is
            ' taken as the day only where that culture puts the day first.
            Dim strFechaIni As Date = "01/" & mes & "/" & ano
            ' End is the last day of the current month.
            Dim strFechaFin As Date = strFechaIni.AddMonths(1).AddDays(-1)
            ' Both bounds are written as yyyyMMdd with the invariant culture, so the eight digits
            ' do not depend on the machine's settings. In a 30-day month, for example, the second
            ' argument ends in 30.
            Me.NombreProc = "EXEC PEA_" & Me.Name & " '" & strFechaIni.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "', '" & strFechaFin.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) & "'"

            RefrescarGrid()

            ' The mode must be "FILTRO" before cargarCombo, so that the bank names go into
            ' cmbBancoPropio and not into the edit panel's combo.
            boton = "FILTRO"
            cargarCombo()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EA_PrevTesoreria_T_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the description of every CfgBanco row, joined to TipBanco, to the combo of the current
    ''' mode. The join starts from CfgBanco, so a TipBanco used by several CfgBanco rows is listed
    ''' once for each of them.
    ''' </summary>
    Private Sub cargarCombo()
        Try
            Dim data As DataTable = NGSQL.EjecutarSelect("SELECT CfgBanco.idCfgBanco, TipBanco.idTipBanco, TipBanco.DesTipBanco FROM CfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            Select Case boton
                Case "FILTRO"
                    For Each dr As DataRow In data.Rows
                        ' The filter combo is not cleared first, so each "FILTRO" call appends the
                        ' list again; in this form only the load handler calls it in that mode.
                        cmbBancoPropio.Items.Add(dr.Item(2))
                    Next
                Case "ADD"
                    ' "ADD" and "MOD" clear chkCuadre_6 first, so moving back and forth between
                    ' adding and editing never stacks copies of the list.
                    chkCuadre_6.Items.Clear()
                    For Each dr As DataRow In data.Rows
                        chkCuadre_6.Items.Add(dr.Item(2))
                    Next
                Case "MOD"
                    chkCuadre_6.Items.Clear()
                    For Each dr As DataRow In data.Rows
                        chkCuadre_6.Items.Add(dr.Item(2))
                    Next

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Turns the chosen bank description into its idTipBanco by looking up the text in TipBanco and
    ''' returns the first match. If nothing matches, for example with empty text or "NO DEFINIDO"
    ''' when no TipBanco has that description, Rows(0) throws, the Catch shows the message, and the
    ''' function returns the Integer default 0. Btn_Ok_Click treats that 0 as "no bank chosen", and
    ''' the filter runs with id 0.
    ''' </summary>
    Private Function seleccionCombo() As Integer
        Try
            Dim rowBanco As DataRow
            Dim nombrePpl As String
            Dim idbanco As Integer
            Select Case boton
                Case "FILTRO"
                    nombrePpl = cmbBancoPropio.Text
                Case "ADD"
                    nombrePpl = chkCuadre_6.Text
                Case "MOD"
                    nombrePpl = chkCuadre_6.Text
            End Select

            ' Single quotes are doubled, so a name such as one with an apostrophe stays inside the
            ' SQL string literal.
            Dim data As DataTable = NGSQL.EjecutarSelect("SELECT idTipBanco FROM TipBanco WHERE desTipBanco='" & Replace(nombrePpl, "'", "''") & "'", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            rowBanco = data.Rows(0)
            idbanco = rowBanco.Item(0)
            Return idbanco

        Catch ex As Exception
            MessageBox.Show(ex.Message, "seleccionCombo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function

    ''' <summary>
    ''' Order matters: the grid and each partial total are filled first, and calcularTotal runs last
    ''' because it reads all of those boxes. calculoOtrosGastos and calculoNominas take no bank id,
    ''' so those two totals cover every bank within the dates.
    ''' </summary>
    Private Sub BtnFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFiltrar.Click
        Try
            boton = "FILTRO"

            Dim idBP As Integer = seleccionCombo()
            cargarFiltroGrid(idBP)

            calculoCobrosPrevistos(idBP)
            calculoPagosPrevistos(idBP)
            calculoOtrosGastos()
            calculoNominas()
            calculoMovCuadre(idBP)
            calcularTotal()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnFiltrar_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a three-part UNION of collections tagged 'COBRO', payments tagged 'PAGO' and squaring
    ''' movements tagged 'MOV.CUADRE', each limited to bank type idBanP and to the inclusive date
    ''' range. The result's column names come from the first SELECT, so payment and movement ids
    ''' appear under idGstCobro, which Btn_MOD_Click and Btn_DEL_Click read. Movement rows reuse the
    ''' columns: the person's full name goes in NumFactura, the description in RazonSocial and the
    ''' observations in DesTipSituacionCobro, with the constants 0 and 'Cuenta' filling the rest.
    ''' UNION also drops rows that are equal in every column.
    ''' </summary>
    Private Sub cargarFiltroGrid(ByVal idBanP As Integer)

        Try
            Dim data As DataTable
            ' The picked days as dd/mm/yyyy, the text CONVERT style 103 reads, whatever the culture.
            Dim FeInicio As String = FeInicioV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim FeFin As String = FeFinV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            ' The bounds have no time part, so CONVERT gives midnight and a due date later on the
            ' last day falls outside BETWEEN. The WHERE on TipBanco.idTipBanco also removes the
            ' rows the outer joins would keep without a bank, leaving only rows with a bank of
            ' that type. FechaVencimiento comes back as dd/mm/yyyy text (style 103), not as a
            ' date.
            data = NGSQL.EjecutarSelect("SELECT " & _
            " GstCobro.idGstCobro, 'COBRO' as 'Pagos/Cobros', GstCobro.idFaVenta, GstCobro.NumFactura, CONVERT(NVARCHAR, GstCobro.FechaVencimiento, 103) as FechaVencimiento, GstCobro.RazonSocial," & _
            " GstCobro.idTipSituacionCobro, TipSituacionCobro.DesTipSituacionCobro, GstCobro.idBancoPropio AS idCfgBanco, CfgBanco.idTipBanco, TipBanco.DesTipBanco," & _
            " CfgBanco.Entidad + ' ' + CfgBanco.Sucursal + ' ' + CfgBanco.DC + ' ' + CfgBanco.Cuenta AS Cuenta, GstCobro.ImporteFactura, GstCobro.Importe" & _
            " FROM TipBanco RIGHT OUTER JOIN CfgBanco ON TipBanco.idTipBanco = CfgBanco.idTipBanco RIGHT OUTER JOIN GstCobro" & _
            " ON CfgBanco.idCfgBanco = GstCobro.idBancoPropio LEFT OUTER JOIN TipSituacionCobro ON GstCobro.idTipSituacionCobro = TipSituacionCobro.idTipSituacionCobro" & _
            " WHERE TipBanco.idTipBanco=" & idBanP & " AND (GstCobro.FechaVencimiento  BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103))" & _
            " UNION" & _
            " SELECT     GstPago.idGstPago, 'PAGO' as 'Pagos/Cobros', GstPago.idFaCompra, " & _
            " GstPago.NumFactura,  CONVERT(NVARCHAR, GstPago.FechaVencimiento, 103) as FechaVencimiento, " & _
            " GstPago.RazonSocial, " & _
            " GstPago.idTipSituacionPago, TipSituacionPago.DesTipSituacionPago, " & _
            " GstPago.idCfgBanco, " & _
            " CfgBanco.idTipBanco, " & _
            " TipBanco.DesTipBanco, " & _
            " CfgBanco.Entidad + ' ' + CfgBanco.Sucursal + ' ' + CfgBanco.DC + '  ' + CfgBanco.Cuenta AS Cuenta, " & _
            " GstPago.ImporteFactura, " & _
            " GstPago.Importe" & _
            " FROM TipSituacionPago RIGHT OUTER JOIN GstPago ON TipSituacionPago.idTipSituacionPago = GstPago.idTipSituacionPago LEFT OUTER JOIN TipBanco RIGHT OUTER JOIN CfgBanco ON TipBanco.idTipBanco = CfgBanco.idTipBanco ON GstPago.idCfgBanco = CfgBanco.idCfgBanco" & _
            " WHERE TipBanco.idTipBanco=" & idBanP & " AND (GstPago.FechaVencimiento BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103))" & _
            " union SELECT    MovCuadre.idMovCuadre, 'MOV.CUADRE' AS 'Pagos/Cobros', MovCuadre.idPersonal, Personal.Nombre + N' ' + Personal.Apellido1 + N' ' + Personal.Apellido2 AS NumFactura, CONVERT(NVARCHAR, MovCuadre.FechaMovCuadre, 103) as FechaVencimiento, MovCuadre.desMovCuadre, 0 AS idTipSituacionCobro, MovCuadre.Observaciones, 0 AS idcfgBanco, MovCuadre.idTipBanco, TipBanco.DesTipBanco, 'Cuenta' AS idcfgBanco, MovCuadre.Importe AS ImporteFactura," & _
            " MovCuadre.Importe AS Importe FROM MovCuadre LEFT OUTER JOIN TipBanco ON MovCuadre.idTipBanco = TipBanco.idTipBanco LEFT OUTER JOIN Personal ON MovCuadre.idPersonal = Personal.idPersonal" & _
            " WHERE MovCuadre.idTipBanco=" & idBanP & _
            " AND (MovCuadre.FechaMovCuadre BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103)) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)


            GC.DataSource = data

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarFiltroGrid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same joins and conditions as the COBRO part of the grid query, so txtCobroP is the
    ''' sum of Importe over those rows. Unlike the grid, it also counts rows that UNION would merge.
    ''' For example, amounts 100.5 and 49.5 give 150.
    ''' </summary>
    Private Sub calculoCobrosPrevistos(ByVal idBanP As Integer)
        Try
            Dim data As DataTable
            Dim dr As DataRow
            Dim suma As Double
            Dim FeInicio As String = FeInicioV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim FeFin As String = FeFinV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            data = NGSQL.EjecutarSelect("SELECT GstCobro.Importe FROM TipBanco RIGHT OUTER JOIN CfgBanco ON TipBanco.idTipBanco = CfgBanco.idTipBanco " & _
                                                    "RIGHT OUTER JOIN GstCobro ON CfgBanco.idCfgBanco = GstCobro.idBancoPropio LEFT OUTER JOIN TipSituacionCobro " & _
                                                    "ON GstCobro.idTipSituacionCobro = TipSituacionCobro.idTipSituacionCobro" & _
                                                    " WHERE TipBanco.idTipBanco=" & idBanP & _
                                                    " AND (GstCobro.FechaVencimiento  BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103)) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            ' An empty result sets 0; the loop alone would also leave suma at its default of 0.
            If data.Rows.Count < 1 Then
                suma = 0
            Else
                For Each dr In data.Rows
                    ' Each value goes through ToString and back to Double by the current culture.
                    ' A NULL Importe is skipped.
                    If Not IsDBNull(dr.Item(0)) Then
                        suma = suma + dr.Item(0).ToString
                    End If
                Next
            End If
            ' ToString uses the current culture, the same one calcularTotal uses to read the text
            ' back.
            txtCobroP.Text = suma.ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calculoCobrosPrevistos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sums Importe over the same rows as the PAGO part of the grid query, using the same text
    ''' round-trip as the collections sum; the result is a positive figure that calcularTotal
    ''' subtracts.
    ''' </summary>
    Private Sub calculoPagosPrevistos(ByVal idBanP As Integer)
        Try
            Dim data As DataTable
            Dim dr As DataRow
            Dim suma As Double
            Dim FeInicio As String = FeInicioV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim FeFin As String = FeFinV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            data = NGSQL.EjecutarSelect("SELECT GstPago.Importe FROM TipSituacionPago RIGHT OUTER JOIN GstPago ON TipSituacionPago.idTipSituacionPago = GstPago.idTipSituacionPago" & _
                    " LEFT OUTER JOIN TipBanco RIGHT OUTER JOIN CfgBanco ON TipBanco.idTipBanco = CfgBanco.idTipBanco ON GstPago.idCfgBanco = CfgBanco.idCfgBanco" & _
                    " WHERE TipBanco.idTipBanco=" & idBanP & _
                    " AND (GstPago.FechaVencimiento BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103)) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If data.Rows.Count < 1 Then
                suma = 0
            Else
                For Each dr In data.Rows
                    suma = suma + dr.Item(0).ToString
                Next
            End If
            txtPagosP.Text = suma.ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calculoPagosPrevistos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the squaring movements for the bank type and dates, matching the MOV.CUADRE part of the
    ''' grid query. Both joins are left joins and the WHERE uses MovCuadre's own columns, so the
    ''' joins filter nothing. The sum keeps each amount's own sign, and calcularTotal adds it to the
    ''' net figure.
    ''' </summary>
    Private Sub calculoMovCuadre(ByVal idBanP As Integer)
        Try
            Dim data As DataTable
            Dim dr As DataRow
            Dim suma As Double
            Dim FeInicio As String = FeInicioV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim FeFin As String = FeFinV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)

            data = NGSQL.EjecutarSelect("SELECT MovCuadre.Importe AS Importe" & _
            " FROM MovCuadre LEFT OUTER JOIN TipBanco ON MovCuadre.idTipBanco = TipBanco.idTipBanco" & _
            " LEFT OUTER JOIN Personal ON MovCuadre.idPersonal = Personal.idPersonal" & _
            " WHERE MovCuadre.idTipBanco=" & idBanP & _
                    " AND (MovCuadre.FechaMovCuadre BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103)) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If data.Rows.Count < 1 Then
                suma = 0
            Else
                For Each dr In data.Rows
                    suma = suma + dr.Item(0).ToString
                Next
            End If
            txtMovCuadre.Text = suma.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calculoMovCuadre", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Net = collections − payments − payroll − social security − other expenses + squaring
    ''' movements. With Option Strict off, + between a String and a number adds numerically, so
    ''' every box is read as a Double. For example, 1000, 400, 300, 0, 50 and 20 give
    ''' 1000−400−300−0−50+20 = 270. None of the calculation methods here write txtSegSocial, so it
    ''' holds whatever text it already has, or 0.
    ''' </summary>
    Private Sub calcularTotal()
        Try
            ' Empty boxes become "0" so the numeric conversion below does not fail on them.
            ' txtCobroP and txtPagosP get no default because the filter fills them just before.
            If txtNominas.Text = "" Then
                txtNominas.Text = "0"
            End If
            If txtOtrosGastos.Text = "" Then
                txtOtrosGastos.Text = "0"
            End If
            If txtSegSocial.Text = "" Then
                txtSegSocial.Text = "0"
            End If
            If txtMovCuadre.Text = "" Then
                txtMovCuadre.Text = "0"
            End If
            txtTotal.Text = txtCobroP.Text + (txtPagosP.Text * -1) + (txtNominas.Text * -1) + (txtSegSocial.Text * -1) + (txtOtrosGastos.Text * -1 + txtMovCuadre.Text)
            ' The text is converted back to a number for the comparison; a negative net is shown
            ' in red and anything else in black.
            If txtTotal.Text < 0 Then
                txtTotal.ForeColor = Color.Red
            Else
                txtTotal.ForeColor = Color.Black
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Sums every OtrosGastos.importe due within the dates, with no bank condition, into
    ''' txtOtrosGastos.
    ''' </summary>
    Private Sub calculoOtrosGastos()
        Try
            Dim data As DataTable
            Dim dr As DataRow
            Dim suma As Double
            Dim FeInicio As String = FeInicioV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim FeFin As String = FeFinV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)

            data = NGSQL.EjecutarSelect("SELECT importe FROM OtrosGastos" & _
                        " WHERE FechaVencimiento BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103)", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If data.Rows.Count < 1 Then
                suma = 0
            Else
                For Each dr In data.Rows
                    suma = suma + dr.Item(0).ToString
                Next
            End If
            txtOtrosGastos.Text = suma.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calculoOtrosGastos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the net pay (ImporteNeto) of payslips due within the dates for staff whose
    ''' PerAnexo.idTipEstadoPersonal is 1. The WHERE on PerAnexo and PerNominas columns drops the
    ''' rows the outer joins would keep without them. A person with several matching PerAnexo rows
    ''' has each payslip counted once per row.
    ''' </summary>
    Private Sub calculoNominas()
        Try
            Dim data As DataTable
            Dim dr As DataRow
            Dim suma As Double
            Dim FeInicio As String = FeInicioV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim FeFin As String = FeFinV.Value.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim tmp As Double

            data = NGSQL.EjecutarSelect("SELECT Personal.idPersonal, PerNominas.ImporteNeto FROM PerAnexo RIGHT OUTER JOIN" & _
                                       " Personal ON PerAnexo.idPersonal = Personal.idPersonal LEFT OUTER JOIN" & _
                                       " PerNominas ON Personal.idPersonal = PerNominas.idPersonal" & _
                                       " WHERE (PerAnexo.idTipEstadoPersonal = 1) AND (PerNominas.FechaVencimiento BETWEEN CONVERT(DATETIME, '" & FeInicio & "', 103) AND CONVERT(DATETIME, '" & FeFin & "', 103))", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If data.Rows.Count < 1 Then
                suma = 0
            Else
                For Each dr In data.Rows
                    ' A null ImporteNeto becomes "" through ToString, and the empty-string test
                    ' turns it into 0.
                    If IsDBNull(dr.Item(1).ToString) Or dr.Item(1).ToString = "" Then
                        tmp = 0
                    Else
                        tmp = dr.Item(1).ToString
                    End If
                    suma = suma + tmp
                Next
            End If
            txtNominas.Text = suma.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calculoNominas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by two buttons. It swaps to the edit tab, proposes the next id, and then switches to
    ''' "ADD" so that cargarCombo refills chkCuadre_6.
    ''' </summary>
    Private Sub Btn_ADD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ADD.Click, Btn_PartesAdd.Click
        Try

            Me.JTab.TabPages(0).TabVisible = False
            Me.JTab.TabPages(1).TabVisible = True
            Me.JTab.TabPages(1).Selected = True
            cargarSiguiente()

            boton = "ADD"
            cargarCombo()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_ADD_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Proposes the highest idMovCuadre plus one (for example 41 gives 42), or 0 when the table is
    ''' empty. Only the first row of the descending list is read; the String + 1 addition is
    ''' numeric.
    ''' </summary>
    Private Sub cargarSiguiente()
        Try
            Dim data As DataTable
            Dim siguiente As Integer

            data = NGSQL.EjecutarSelect("SELECT idMovCuadre FROM MovCuadre ORDER BY idMovCuadre DESC", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If data.Rows.Count < 1 Then
                siguiente = 0
            Else
                siguiente = data.Rows(0)(0).ToString + 1
            End If
            txtCuadre_0.Text = siguiente.ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarSiguiente", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the search dialog over Personal with a full-name column. When a person is picked, the
    ''' id goes to txtCuadre_4 and the name to txtCuadre_5. An empty DevolverColID, meaning nothing
    ''' was picked, leaves both boxes as they were.
    ''' </summary>
    Private Sub Btn_BuscarPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_BuscarPersonal.Click
        Try
            Dim tabla As String = "Personal"
            Dim campo As String = "Nombre"
            Dim sql As String = "SELECT idPersonal, Nombre + ' ' + Apellido1 + ' ' + Apellido2 as Nombre FROM Personal"
            Dim f As New PREHerramientaBuscar.FRMBuscar("id" & tabla, campo, sql, "", "", Nothing)
            f.ShowDialog(Me)
            If f.DevolverColID = "" Then
            Else
                txtCuadre_4.Text = f.DevolverColID
                txtCuadre_5.Text = f.DevolverColDesc
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_BuscarPersonal_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns to tab 0 and resets the edit fields to the same values Btn_Ok_Click leaves after
    ''' saving. It also re-enables Btn_Filtro, which Btn_MOD_Click disables. boton keeps "ADD" or
    ''' "MOD" until the next filter click sets "FILTRO".
    ''' </summary>
    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Try
            Me.JTab.TabPages(1).TabVisible = False
            Me.JTab.TabPages(0).TabVisible = True
            Me.JTab.TabPages(0).Selected = True
            txtCuadre_0.Text = ""
            txtCuadre_1.Text = ""
            txtCuadre_2.Text = ""
            txtCuadre_3.Text = Date.Today.ToString
            txtCuadre_4.Text = ""
            txtCuadre_5.Text = ""
            chkCuadre_6.Text = "NO DEFINIDO"
            txtCuadre_7.Text = ""
            Btn_Filtro.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Cancel_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' In "ADD" or "MOD" mode, seleccionCombo reads chkCuadre_6. Empty fields are given
    ''' placeholders written back into the boxes: "---" for description and observations, and "0"
    ''' for amount and person. A person id of 0 later loads with an empty name in cargarCuadre.
    ''' </summary>
    Private Sub Btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        Try
            Dim idBanP As Integer = seleccionCombo()

            If txtCuadre_1.Text = "" Then
                txtCuadre_1.Text = "---"
            End If
            If txtCuadre_2.Text = "" Then
                txtCuadre_2.Text = "0"
            End If
            If txtCuadre_4.Text = "" Then
                txtCuadre_4.Text = "0"
            End If
            If txtCuadre_7.Text = "" Then
                txtCuadre_7.Text = "---"
            End If

            ' A bank id of 0, which seleccionCombo returns when the text matches no TipBanco, ends
            ' the save before any SQL runs. The placeholders written above stay in the boxes.
            If IsDBNull(idBanP) Or idBanP = 0 Then
                MsgBox("El banco propio sobre el que se realiza este movimiento de cuadre es un dato obligatorio." & Chr(10) & Chr(13) & "Por favor, seleccione un banco propio valido", MsgBoxStyle.Information, "Dato Obligatorio.")
                Exit Sub
            End If

            Select Case boton
                Case "ADD"
                    ' The id comes from txtCuadre_0 as proposed by cargarSiguiente. Integer.Parse
                    ' throws on non-numeric text, and the Catch then shows it. Texts have their
                    ' quotes doubled, the amount goes through FormatoSql, and the date goes
                    ' through fechaMovimientoSql for style 103.
                    NGSQL.EjecutarSQL("INSERT INTO MovCuadre (idMovCuadre, desMovCuadre, Importe, FechaMovCuadre, idPersonal, Observaciones, idTipBanco) VALUES(" & _
                    Integer.Parse(txtCuadre_0.Text) & ", '" & _
                    Replace(txtCuadre_1.Text, "'", "''") & "', " & _
                    ngFicha.FormatoSql(txtCuadre_2.Text) & ", CONVERT(DATETIME, '" & _
                    fechaMovimientoSql() & "', 103), " & _
                    Integer.Parse(txtCuadre_4.Text) & ", '" & _
                    Replace(txtCuadre_7.Text, "'", "''") & "', " & _
                    idBanP & ")", NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

                ' The row is found by idMC, not by txtCuadre_0, and the id column itself is never
                ' changed.
                Case "MOD"
                    NGSQL.EjecutarSQL("UPDATE MovCuadre SET " & _
                            "desMovCuadre='" & Replace(txtCuadre_1.Text, "'", "''") & "', " & _
                            "Importe=" & ngFicha.FormatoSql(txtCuadre_2.Text) & ", " & _
                            "FechaMovCuadre=CONVERT(DATETIME, '" & fechaMovimientoSql() & "', 103), " & _
                            "idPersonal=" & Integer.Parse(txtCuadre_4.Text) & ", " & _
                            "Observaciones='" & Replace(txtCuadre_7.Text, "'", "''") & "', " & _
                            "idTipBanco=" & idBanP & " " & _
                            "WHERE idMovCuadre=" & idMC, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            End Select

            ' After a successful statement, the fields are cleared and tab 0 is shown again, just
            ' as Cancel does.
            txtCuadre_0.Text = ""
            txtCuadre_1.Text = ""
            txtCuadre_2.Text = ""
            txtCuadre_3.Text = Date.Today.ToString
            txtCuadre_4.Text = ""
            txtCuadre_5.Text = ""
            chkCuadre_6.Text = "NO DEFINIDO"
            txtCuadre_7.Text = ""
            Me.JTab.TabPages(1).TabVisible = False
            Me.JTab.TabPages(0).TabVisible = True
            Me.JTab.TabPages(0).Selected = True
            Btn_Filtro.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_Ok_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' CDate reads txtCuadre_3 using the current culture, and the result is rewritten as invariant
    ''' dd/MM/yyyy to match CONVERT style 103; day 5 of month 7 becomes "05/07/" followed by the
    ''' year. Text that is not a date throws here with no local Catch, so the error reaches
    ''' Btn_Ok_Click's handler and nothing is saved.
    ''' </summary>
    Private Function fechaMovimientoSql() As String
        Return CDate(txtCuadre_3.Text).ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Only rows tagged "MOV.CUADRE" by the filter query can be edited. Their movement id sits in
    ''' the idGstCobro column because the union takes its column names from the collections SELECT.
    ''' Btn_Filtro is disabled while editing. The mode is set and chkCuadre_6 is filled before
    ''' cargarCuadre sets the combo's text.
    ''' </summary>
    Private Sub Btn_MOD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_MOD.Click, Btn_PartesMod.Click
        Try
            Dim idG As String = GV.GetRowCellValue(GV.FocusedRowHandle, "Pagos/Cobros").ToString

            If idG = "MOV.CUADRE" Then
                Me.JTab.TabPages(0).TabVisible = False
                Me.JTab.TabPages(1).TabVisible = True
                Me.JTab.TabPages(1).Selected = True
                Btn_Filtro.Enabled = False

                boton = "MOD"
                cargarCombo()

                ' The id text is converted to Integer implicitly.
                Dim id As Integer = GV.GetRowCellValue(GV.FocusedRowHandle, "idGstCobro").ToString


                idMC = id
                cargarCuadre(id)
            Else
                MsgBox("Solo se pueden modificar los Movimientos de Cuadre", MsgBoxStyle.Information, "NO SE PUEDE MODIFICAR")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_MOD_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the edit panel from one MovCuadre row. Rows(0) throws if the id no longer exists,
    ''' leaving the fields as they were. txtCuadre_3 gets the DateTime's ToString in the current
    ''' culture, which fechaMovimientoSql later reads back with the same culture. txtidcmb receives
    ''' the raw idTipBanco, but the save looks the bank up again from chkCuadre_6's text.
    ''' </summary>
    Private Sub cargarCuadre(ByVal idMovCuadre As Integer)
        Try
            Dim data As DataTable


            data = NGSQL.EjecutarSelect("SELECT desMovCuadre, Importe, FechaMovCuadre, idPersonal, Observaciones, idTipBanco FROM MovCuadre WHERE idMovCuadre=" & idMovCuadre, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

            txtCuadre_0.Text = idMovCuadre.ToString
            txtCuadre_1.Text = data.Rows(0).Item(0).ToString
            txtCuadre_2.Text = data.Rows(0).Item(1).ToString
            txtCuadre_3.Text = data.Rows(0).Item(2).ToString
            txtCuadre_4.Text = data.Rows(0).Item(3).ToString

            ' If idPersonal has no Personal row, such as the 0 stored when no person was picked,
            ' the name is left empty.
            Dim data2 As DataTable = NGSQL.EjecutarSelect("SELECT Nombre + ' ' + Apellido1 + ' ' + Apellido2 as Nombre FROM Personal WHERE idPersonal=" & data.Rows(0).Item(3).ToString, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)

            If data2.Rows.Count > 0 Then
                txtCuadre_5.Text = data2.Rows(0).Item(0).ToString
            Else
                txtCuadre_5.Text = ""
            End If
            txtCuadre_7.Text = data.Rows(0).Item(4).ToString
            txtidcmb.Text = data.Rows(0).Item(5).ToString

            ' The combo text is set to the bank's description, so saving without changing it
            ' resolves to the same idTipBanco through seleccionCombo. If no TipBanco matches,
            ' Rows(0) throws and the combo keeps its previous text.
            data2 = NGSQL.EjecutarSelect("SELECT desTipBanco FROM TipBanco WHERE idTipBanco=" & data.Rows(0).Item(5).ToString, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            chkCuadre_6.Text = data2.Rows(0).Item(0).ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarCuadre", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by two buttons. Only "MOV.CUADRE" rows can be deleted, after a Yes/No confirmation,
    ''' using the id in the idGstCobro column; choosing No does nothing. The local idMC hides the
    ''' field, so a pending edit keeps its own id.
    ''' </summary>
    Private Sub Btn_DEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_DEL.Click, Btn_PartesDel.Click
        Try
            Dim idG As String = GV.GetRowCellValue(GV.FocusedRowHandle, "Pagos/Cobros").ToString
            If idG = "MOV.CUADRE" Then
                Dim idMC As Integer
                Dim rpta As MsgBoxResult = MsgBox("¿Esta seguro de que desea eliminar ese Movimiento de Cuadre?", MsgBoxStyle.YesNo, "AVISO")
                Select Case rpta
                    Case MsgBoxResult.Yes
                        idMC = GV.GetRowCellValue(GV.FocusedRowHandle, "idGstCobro").ToString
                        NGSQL.EjecutarSelect("DELETE FROM MovCuadre WHERE idMovCuadre=" & idMC, NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
                    Case MsgBoxResult.No

                End Select
            Else
                MsgBox("Solo se pueden modificar los Movimientos de Cuadre", MsgBoxStyle.Information, "NO SE PUEDE MODIFICAR")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Btn_DEL_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' F1 opens the compiled help file at the given topic id; any other key is left for normal
    ''' handling.
    ''' </summary>
    Private Sub EA_PrevTesoreria_T_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            System.Windows.Forms.Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "2801")
        End If

    End Sub
End Class

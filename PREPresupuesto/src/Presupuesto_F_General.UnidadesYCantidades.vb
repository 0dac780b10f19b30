' Handles the budget's assigned staff member, the unit of measure shown for a budget line,
' conversion between a line's internal-unit and sales-unit quantities, the pending-to-serve
' quantity, user-specific field locking from configuration parameters, and assorted header and
' line event handlers. Quantity edits flow from the Validated handlers through comprobarCantidades
' (which uses ObtenerFactor), then comprobarCantPteServir, then CalcularDatosLinea, so totals are
' always recomputed from already-converted values. The handlers share form state: idTabla (the
' budget), idTablaRel and tablaRel (the selected related row and table), PPUI (set by
' comprobarParametros and read by TBtnNuevo_Click), and toggle flags such as ContadorActivo,
' EstadoGBFactor and CanMenSer. Database access goes through NegFicha and ngSQL with SQL built by
' string concatenation.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports C1.Win.C1TrueDBGrid
Imports CLPPresupuesto.Presupuesto
Imports PREFormFichaFinanciero.FormFichaFinanciero
Imports PREHerramientaBuscar.frmBuscar
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace PREPresupuesto
Partial Public Class Presupuesto_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    ''' <summary>
    ''' Covers three cases: an annex row with a staff id (only the name is shown), an annex row
    ''' without one (the current user's staff id is looked up, shown and written to the annex), and
    ''' no annex row (the same lookup, then a new annex row is inserted). Only the first PreAnexo
    ''' row of the budget is ever read.
    ''' </summary>
    Private Sub UsuarioAutomatico()
        Try
            Dim dtUsuario As New DataTable
            dtUsuario = NegFicha.EjecutarSelect("SELECT * FROM PreAnexo WHERE IDPresupuesto=" & idTabla, Global.NEGGeneral.General.tipoAcceso.Empresa)
            If dtUsuario.Rows.Count > 0 Then
                If IsDBNull(dtUsuario.Rows(0)("idPersonal")) = False Then
                    Dim dt As New DataTable
                    ' The full name joins first name and both surnames, replacing each null part
                    ' with a space, so a missing part gives extra spaces instead of a null result.
                    dt = NegFicha.EjecutarSelect("SELECT (isnull(Personal.Nombre, ' ') + ' ' + isnull(Personal.Apellido1, ' ' ) + ' ' + isnull(Personal.Apellido2, ' ')) as Personal FROM personal WHERE idPersonal=" & dtUsuario.Rows(0)("idPersonal"), Global.NEGGeneral.General.tipoAcceso.Empresa)
                    ' If the staff id has no Personal row, neither the label nor
                    ' idPersonalRelizador is updated.
                    If dt.Rows.Count > 0 Then
                        Me.PersonalRea_2.Text = dt.Rows(0)("personal").ToString
                        Me.idPersonalRelizador = dtUsuario.Rows(0)("idPersonal")
                    End If
                Else
                    Dim dt1 As New DataTable
                    ' The user-to-staff mapping lives in the configuration database
                    ' (tipoAcceso.Configuracion), while Personal and PreAnexo are read from the
                    ' company database.
                    dt1 = NegFicha.EjecutarSelect("SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario, Global.NEGGeneral.General.tipoAcceso.Configuracion)
                    ' PersonalDev stays 0 when the user has no CfgUsuario row, and that 0 is still
                    ' written to the text box, idPersonalRelizador and the annex below.
                    Dim PersonalDev As Integer
                    Dim NomPresup As String = ""
                    Dim dtNom As New DataTable
                    If dt1.Rows.Count > 0 Then
                        PersonalDev = dt1.Rows(0)("idPersonal")
                        dtNom = NegFicha.EjecutarSelect("SELECT (isnull(Personal.Nombre, ' ') + ' ' + isnull(Personal.Apellido1, ' ' ) + ' ' + isnull(Personal.Apellido2, ' ')) as Personal FROM Personal WHERE(IDPersonal = " & PersonalDev & ")", Global.NEGGeneral.General.tipoAcceso.Empresa)
                        If dtNom.Rows.Count > 0 Then
                            NomPresup = dtNom.Rows(0)("Personal").ToString
                        Else
                            NomPresup = ""
                        End If
                    End If
                    ' txtpreanexo_12 holds the staff id, while PersonalRea_1 and PersonalRea_2
                    ' both show the name.
                    Me.txtpreanexo_12.Text = PersonalDev.ToString
                    Me.PersonalRea_1.Text = NomPresup.ToString
                    Me.idPersonalRelizador = PersonalDev.ToString
                    Me.PersonalRea_2.Text = NomPresup.ToString
                    NegFicha.EjecutarSQL("Update PreAnexo set idPersonal=" & PersonalDev.ToString & "Where idPresupuesto=" & idTabla, Global.NEGGeneral.General.tipoAcceso.Empresa)
                End If
            Else
                Dim dt1 As New DataTable
                ' Same staff lookup as the branch above, used here because the budget has no annex
                ' row at all yet.
                dt1 = NegFicha.EjecutarSelect("SELECT idPersonal FROM CfgUsuario WHERE idCfgUsuario=" & idUsuario, Global.NEGGeneral.General.tipoAcceso.Configuracion)
                Dim PersonalDev As Integer
                Dim NomPresup As String = ""
                Dim dtNom As New DataTable
                If dt1.Rows.Count > 0 Then
                    PersonalDev = dt1.Rows(0)("idPersonal")
                    dtNom = NegFicha.EjecutarSelect("SELECT (isnull(Personal.Nombre, ' ') + ' ' + isnull(Personal.Apellido1, ' ' ) + ' ' + isnull(Personal.Apellido2, ' ')) as Personal FROM Personal WHERE(IDPersonal = " & PersonalDev & ")", Global.NEGGeneral.General.tipoAcceso.Empresa)
                    If dtNom.Rows.Count > 0 Then
                        NomPresup = dtNom.Rows(0)("Personal").ToString
                    Else
                        NomPresup = ""
                    End If
                End If
                Me.txtpreanexo_12.Text = PersonalDev.ToString
                Me.idPersonalRelizador = PersonalDev.ToString
                Me.PersonalRea_1.Text = NomPresup.ToString
                Me.PersonalRea_2.Text = NomPresup.ToString
                Dim ultimoid As Integer
                ' The value returned by CalcularIdMaximo is used directly as the key of the new
                ' annex row.
                ultimoid = NegFicha.CalcularIdMaximo("PreAnexo", Global.NEGGeneral.General.tipoAcceso.Empresa)
                ' The three signature-type columns are created as 0; only the budget and the staff
                ' member carry real values.
                NegFicha.EjecutarSQL("Insert Into PreAnexo (idPreAnexo, idPresupuesto, idTipFirmreal, idTipFirmrev, idTipFirmAprob, idPersonal) Values (" & ultimoid & ", " & idTabla & ", 0, 0, 0, " & PersonalDev.ToString & ")", Global.NEGGeneral.General.tipoAcceso.Empresa)
            End If
        Catch ex As Exception
            ' Errors are only shown, not rethrown, so the caller carries on with whatever fields
            ' were set before the failure.
            MessageBox.Show(ex.Message, "UsuarioAutomatico", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub txtpreanexo_12_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpreanexo_12.Validated
        ' Keeps idPersonalRelizador in step with a manual edit of the staff id box; with Option
        ' Strict Off the text is converted implicitly to the field's type.
        Me.idPersonalRelizador = Me.txtpreanexo_12.Text
    End Sub

    ''' <summary>
    ''' Opens the units dialog modally with the line's material (-1 when empty) and quantity (0 when
    ''' empty), then reads the chosen quantity back from the TMPCantVenta table, which serves as the
    ''' hand-off between the two forms.
    ''' </summary>
    Private Sub BtnUnidades_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUnidades.Click
        Try
            Dim dthunidades As New DataTable
            Dim IdMat As Integer
            Dim CantPte As Double
            If txtprelinea_3.Text = "" Then
                IdMat = -1
            Else
                ' Implicit conversion under Option Strict Off; non-numeric text throws and ends up
                ' in the catch below.
                IdMat = txtprelinea_3.Text
            End If
            If txtprelinea_6.Text = "" Then
                CantPte = 0
            Else
                CantPte = txtprelinea_6.Text
            End If
            Dim Formulario As New frmUnidades(IdMat, CantPte)
            Formulario.ShowDialog()
            dthunidades = NegFicha.EjecutarSelect("SELECT * FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            ' If the dialog wrote nothing, the line is left untouched.
            If dthunidades.Rows.Count > 0 Then
                ' Only the first row's Cantidad is used, even if several rows are present.
                Me.txtprelinea_6.Text = CDbl(dthunidades.Rows(0)("Cantidad"))
                CalcularDatosLinea()
                ' The table is emptied after reading so the next opening of the dialog does not
                ' pick up this value; the DELETE has no filter and removes every row.
                NegFicha.EjecutarSQL("DELETE FROM TMPCantVenta ", Global.NEGGeneral.General.tipoAcceso.Empresa)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnUnidades_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' When the selected row of the budget-lines grid changes, refreshes the sales-unit labels (53,
    ''' 86, 87) and internal-unit labels (89, 90, 91) for the new row, then calls comprobarMatCnt.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Try
            Select Case tablaRel
                Case "prelinea"
                    ' Skips rows without a related id, e.g. when idTablaRel is 0.
                    If CStr(idTablaRel) <> "" AndAlso idTablaRel <> 0 Then
                        Dim desUnidad, desUnidadInt As String
                        desUnidad = comprobarUnidadVenta()
                        LabelEx53.Text = desUnidad
                        LabelEx53.Visible = True
                        LabelEx53.ForeColor = Color.Black
                        LabelEx86.Text = desUnidad
                        LabelEx87.Text = desUnidad
                        LabelEx53.Visible = True
                        LabelEx86.Visible = True
                        LabelEx87.Visible = True
                        LabelEx53.ForeColor = Color.Black
                        LabelEx86.ForeColor = Color.Black
                        LabelEx87.ForeColor = Color.Black
                        'Comprobación para conceptos facturables
                        desUnidadInt = comprobarUnidadInterna()
                        LabelEx89.Text = desUnidadInt
                        LabelEx90.Text = desUnidadInt
                        LabelEx91.Text = desUnidadInt
                        LabelEx89.Visible = True
                        LabelEx90.Visible = True
                        LabelEx91.Visible = True
                        LabelEx89.ForeColor = Color.Black
                        LabelEx90.ForeColor = Color.Black
                        LabelEx91.ForeColor = Color.Black
                        comprobarMatCnt()
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_RowColChange_1", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the description of the material's sales unit (Venta=1). It first resolves it through
    ''' the saved line idTablaRel, then falls back to the material id currently typed in
    ''' txtprelinea_3, and returns "U" when neither gives a row or on any error. With no declared
    ''' return type the result is an Object.
    ''' </summary>
    Private Function comprobarUnidadVenta()
        Dim DT_AUX As New DataTable
        Try
            DT_AUX = ngSQL.EjecutarSelect("SELECT TipUnidadMedida.DesTipUnidadMedida " & _
                                      "FROM    TipUnidadMedida " & _
                                      "   RIGHT OUTER JOIN RLMatUdMedida ON TipUnidadMedida.idTipUnidadMedida = RLMatUdMedida.idTipUnidadMedida " & _
                                      "   RIGHT OUTER JOIN PreLinea ON RLMatUdMedida.idMaterial = PreLinea.idMaterial " & _
                                      "WHERE (PreLinea.idPreLinea =" & idTablaRel _
                                      & " AND Venta=1 ) ", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            ' Only the first matching unit is used if the material has several flagged for sale.
            If DT_AUX.Rows.Count > 0 Then
                Return DT_AUX.Rows(0)("desTipUnidadMedida").ToString
            Else
                ' This branch covers a line not yet saved or whose material has been changed in
                ' the form but not in PreLinea.
                Dim dtMat As New DataTable
                If Me.txtprelinea_3.Text <> "" Then
                    dtMat = ngSQL.EjecutarSelect("SELECT * FROM RLMatUdMedida LEFT OUTER JOIN TipUnidadMedida ON RLMatUdMedida.idTipUnidadMedida=TipUnidadMedida.idTipUnidadMedida WHERE Venta=1 AND idMaterial=" & CInt(Me.txtprelinea_3.Text), NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
                    If dtMat.Rows.Count > 0 Then
                        Return dtMat.Rows(0)("desTipUnidadMedida").ToString
                    Else
                        Return "U"
                    End If
                Else
                    Return "U"
                End If
            End If
        Catch ex As Exception
            ' The error is shown but callers still receive the "U" fallback, so labels are always
            ' filled.
            MessageBox.Show(ex.Message, "comprobarUnidadVenta", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return "U"
        End Try
    End Function
    ''' <summary>
    ''' Shared by the toolbar and relation "new" buttons. For a new line it shows the sales unit in
    ''' LabelEx53 and the internal unit in LabelEx91, switches to material mode and decides whether
    ''' the internal-unit quantity box can be edited.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnNuevo.Click, btnNuevaRela.Click
        Try
            Select Case tablaRel
                Case "prelinea"
                    Dim desUnidad, desUnidadInt As String
                    desUnidad = comprobarUnidadVenta()
                    LabelEx53.Text = desUnidad
                    LabelEx53.Visible = True
                    LabelEx53.ForeColor = Color.Black
                    'Comprobación para conceptos facturables
                    desUnidadInt = comprobarUnidadInterna()
                    LabelEx91.Text = desUnidadInt
                    LabelEx91.Visible = True
                    LabelEx91.ForeColor = Color.Black

                    RadioButMaterial.Checked = True
                    ' txtprelinea_20 is editable only in material mode and only when the PPUI
                    ' parameter loaded by comprobarParametros is on; otherwise the quantity comes
                    ' only from the sales-unit box.
                    If RadioButConceptosFacturables.Checked = True Then
                        txtprelinea_20.Enabled = False
                    Else
                        If PPUI = True Then
                            txtprelinea_20.Enabled = True
                        Else
                            txtprelinea_20.Enabled = False
                        End If
                    End If
                    ' Runs last so the line order is computed after the line mode has been set.
                    calcularAutoOrden()

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles between showing the counter box (text_33 in front) and the official number;
    ''' ContadorActivo records which view is active, and the two labels change caption to match.
    ''' </summary>
    Private Sub BtnVerContador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnVerContador.Click
        If ContadorActivo = False Then
            text_33.BringToFront()
            ContadorActivo = True
            LabelEx7.Focus()
            LabelEx7.Text = "Contador"
            LabelEx75.Text = ""
        Else
            text_33.SendToBack()
            ContadorActivo = False
            LabelEx7.Focus()
            LabelEx7.Text = "Nº Oficial"
            LabelEx75.Text = "Ver."
        End If
    End Sub

    Private Sub text_25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_25.Click
        ' The picker opens only when text_23's text type is Numerico; the chosen row's second
        ' column (index 1) goes into text_25.
        If text_23.CbTipoTexto = CLPTextBox.TipTexto.Numerico Then

            Dim frm As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.Tabla, "TipProvincia", "Seleccione una provincia", tabla.ToString)
            frm.ShowDialog(Me)
            If Not IsNothing(frm.FilaADevolver) Then
                text_25.Text = frm.FilaADevolver(1).ToString
            End If
        End If
    End Sub

    Private Sub text_4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles text_4.Validated
        ' Mirrors text_4 into text_3 after validation, only for numeric-type text boxes.
        If text_4.CbTipoTexto = CLPTextBox.TipTexto.Numerico Then
            text_3.Text = text_4.Text
        End If
    End Sub
    ''' <summary>
    ''' Converts between the internal-unit quantity (txtprelinea_20) and the sales quantity
    ''' (txtprelinea_6) using ObtenerFactor. Origen "CUI" derives the sales quantity from the
    ''' internal one; "CUV" derives the internal quantity from the sales one. Nothing happens
    ''' without a material (empty box or id &lt;= 0).
    ''' </summary>
    Private Sub comprobarCantidades(ByVal Origen As String)
        Dim IdMat As Integer
        If Me.txtprelinea_3.Text = "" Then
            IdMat = 0
        Else
            IdMat = Me.txtprelinea_3.Text
        End If
        If IdMat > 0 Then
            Dim CUI, Cantidad As Double
            If Me.txtprelinea_20.Text = "" Then
                CUI = 0
            Else
                CUI = Me.txtprelinea_20.Text
            End If
            If Me.txtprelinea_6.Text = "" Then
                Cantidad = 0
            Else
                Cantidad = CDbl(Me.txtprelinea_6.Text)
            End If
            ' Factor is how many sales units make one internal unit: sales = internal * Factor.
            Dim Factor As Double = ObtenerFactor(IdMat)
            Dim CCVTemp As Double
            Dim Resultado As Integer

            Select Case Origen
                Case "CUI"
                    CCVTemp = CUI * Factor
                    CCVTemp = String.Format("{0:0.0000}", CCVTemp.ToString)
                    ' -Int(-x) rounds up to the next whole number, and Resultado is an Integer, so
                    ' the sales quantity is always whole. Example: CUI 2.5 with Factor 1.5 gives
                    ' 3.75, Int(-3.75) = -4, so the sales quantity becomes 4.
                    Resultado = -Int(-CCVTemp)
                    Me.txtprelinea_6.Text = Resultado
                Case "CUV"
                    ' Not rounded: Cantidad 4 with Factor 1.5 gives 2.6667 internal units.
                    Me.txtprelinea_20.Text = Cantidad / Factor
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Finds the material's sales unit (TipTemp1) and internal unit (TipTemp2), then looks up a
    ''' conversion row in MatUdMedidaAB. A row with A = internal and B = sales returns its Factor as
    ''' stored; otherwise a row with A = sales and B = internal returns 1 / Factor. Returns 1 when
    ''' either unit or both rows are missing. Example: only the reverse row exists with Factor 4, so
    ''' the result is 0.25.
    ''' </summary>
    Private Function ObtenerFactor(ByVal idMat As Integer)
        Dim dt As New DataTable
        dt = ngSQL.EjecutarSelect("SELECT * FROM RLMatUdMedida WHERE idMaterial=" & idMat & " AND Venta=1", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
        Dim TipTemp1, TipTemp2 As Integer
        If dt.Rows.Count > 0 Then
            TipTemp1 = dt.Rows(0)("idTipUnidadMedida")
        Else
            TipTemp1 = -1
        End If

        Dim dtInt As New DataTable
        dtInt = ngSQL.EjecutarSelect("SELECT * FROM RLMatUdMedida WHERE idMaterial=" & idMat & " AND Interna=1", NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)

        If dtInt.Rows.Count > 0 Then
            TipTemp2 = dtInt.Rows(0)("idTipUnidadMedida")
        Else
            TipTemp2 = -1
        End If
        ' Or evaluates both sides, which is harmless here because both are plain comparisons.
        If TipTemp1 = -1 Or TipTemp2 = -1 Then
            Return 1
        Else
            Dim dtFact As New DataTable
            dtFact = ngSQL.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMat & " AND idTipUniMedA=" & TipTemp2 & " AND idTipUniMedB=" & TipTemp1, NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            If dtFact.Rows.Count > 0 Then
                Return CDbl(dtFact.Rows(0)("Factor"))
            Else
                Dim dtFact2 As New DataTable
                dtFact2 = ngSQL.EjecutarSelect("SELECT * FROM MatUdMedidaAB WHERE idMaterial=" & idMat & " AND idTipUniMedA=" & TipTemp1 & " AND idTipUniMedB=" & TipTemp2, NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
                If dtFact2.Rows.Count > 0 Then
                    Return 1 / CDbl(dtFact2.Rows(0)("Factor"))
                Else
                    Return 1
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Toggles the factor panel. On opening it shows the conversion both ways: 1 internal =
    ''' FactorB_1 sales units and 1 sales = FactorB_2 internal units.
    ''' </summary>
    Private Sub BtnFactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFactor.Click
        If EstadoGBFactor = True Then
            EstadoGBFactor = False
            GBFactor.SendToBack()
            GBFactor.Visible = False
        Else
            EstadoGBFactor = True
            GBFactor.BringToFront()
            GBFactor.Visible = True
            Dim IdMat As Integer
            If Me.txtprelinea_3.Text = "" Then
                IdMat = 0
            Else
                IdMat = Me.txtprelinea_3.Text
            End If
            Me.FactorA_1.Text = 1
            ' ObtenerFactor is called twice, so its queries run twice each time the panel opens.
            Me.FactorB_1.Text = ObtenerFactor(IdMat)
            Me.FactorA_2.Text = 1
            Me.FactorB_2.Text = 1 / ObtenerFactor(IdMat)

        End If
    End Sub
    ''' <summary>
    ''' Reads every CfgParametro row for idCfgCampo and applies it by reference name
    ''' (case-insensitive). PPUI sets the flag used by TBtnNuevo_Click; FPCPPREVENTA and PCE each
    ''' hold a ';'-separated user list, and a listed current user gets some controls disabled. This
    ''' method only disables controls and never re-enables them.
    ''' </summary>
    Private Sub comprobarParametros()
        Try
            Dim dtParam As New DataTable
            dtParam = ngSQL.EjecutarSelect("SELECT * FROM CfgParametro WHERE idCfgCampo=" & idCfgCampo, NEGGeneralAdvGrid.Grid.tipoAcceso.Empresa)
            If dtParam.Rows.Count > 0 Then
                For j As Integer = 0 To dtParam.Rows.Count - 1
                    Dim CampoRef As String
                    Dim auxiliar As String
                    CampoRef = dtParam.Rows(j)("RefParametro").ToString
                    Select Case CampoRef.ToUpper
                        Case "PPUI"
                            ' With Option Strict Off the string is compared numerically with 1, so
                            ' a non-numeric value throws and is reported by the catch.
                            If dtParam.Rows(j)("Valor").ToString = 1 Then
                                PPUI = True
                            Else
                                PPUI = False
                            End If
                        Case "FPCPPREVENTA"
                            Dim l As String = ""
                            Dim dtPresupPreventa As New DataTable
                            dtPresupPreventa.Columns.Add("idUsuarios")
                            auxiliar = dtParam.Rows(j)("Valor").ToString
                            ' An id is added only when a ';' follows it, so the text after the
                            ' last ';' is dropped. Example: "3;7;" yields 3 and 7, while "3;7"
                            ' yields only 3.
                            For i As Integer = 0 To auxiliar.Length - 1
                                If auxiliar(i) = ";" Then
                                    dtPresupPreventa.Rows.Add(l)
                                    l = ""
                                Else
                                    l = l & auxiliar(i)
                                End If
                            Next

                            For i As Integer = 0 To dtPresupPreventa.Rows.Count - 1
                                If dtPresupPreventa.Rows(i)("idUsuarios").ToString = idUsuario Then
                                    ' Users in the FPCPPREVENTA list cannot edit text_6 or open
                                    ' the payment-condition search.
                                    Me.text_6.Enabled = False
                                    Me.BtnCnPago.Enabled = False
                                End If
                            Next
                        Case "PCE"
                            Dim l As String = ""
                            Dim dtPresupCambioEstado As New DataTable
                            dtPresupCambioEstado.Columns.Add("idUsuarios")
                            auxiliar = dtParam.Rows(j)("Valor").ToString
                            For i As Integer = 0 To auxiliar.Length - 1
                                If auxiliar(i) = ";" Then
                                    dtPresupCambioEstado.Rows.Add(l)
                                    l = ""
                                Else
                                    l = l & auxiliar(i)
                                End If
                            Next

                            For i As Integer = 0 To dtPresupCambioEstado.Rows.Count - 1
                                If dtPresupCambioEstado.Rows(i)("idUsuarios").ToString = idUsuario Then
                                    ' Users in the PCE list cannot edit text_5.
                                    text_5.Enabled = False
                                End If
                            Next

                    End Select

                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarParametros", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Private Sub txtprelinea_20_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtprelinea_20.Validated
        ' The internal quantity is converted to a rounded-up sales quantity, which is then
        ' converted back, so the internal box is adjusted to match a whole sales quantity.
        ' Example: Factor 1.5 and internal 2.5 give sales 4, then internal 2.6667.
        comprobarCantidades("CUI")
        comprobarCantidades("CUV")
        comprobarCantPteServir()
        CalcularDatosLinea()
    End Sub

    Private Sub txtprelinea_6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprelinea_6.Validated
        ' A changed sales quantity first updates the internal quantity, then the pending amount,
        ' then the line totals, in that order so each step sees the previous result.
        comprobarCantidades("CUV")
        comprobarCantPteServir()
        CalcularDatosLinea()
    End Sub
    ''' <summary>
    ''' Reconciles the pending-to-serve quantity (txtprelinea_18) with the line total
    ''' (txtprelinea_6) and the delivered quantity (txtprelinea_19). Pending plus delivered is taken
    ''' as the previous total, and the difference to the new total is added to pending. A reduction
    ''' is accepted only while pending can absorb it; otherwise CanMenSer is set and the user is
    ''' warned.
    ''' </summary>
    Private Sub comprobarCantPteServir()
        Try
            Dim CantTotPre As Double
            Dim CantPteSer As Double
            Dim CantAlb As Double
            Dim CantSer As Double
            Dim CantPteAlb As Double

            ' When estadoRelacion is 1 (a new line), pending is simply set to the total and no delivered quantity
            ' is taken into account.
            If Me.estadoRelacion = 1 Then
                Me.txtprelinea_18.Text = Me.txtprelinea_6.Text
                Exit Sub
            End If

            If Me.txtprelinea_6.Text = "" Then
                CantTotPre = 0
            Else
                CantTotPre = Me.txtprelinea_6.Text
            End If
            If Me.txtprelinea_18.Text = "" Then
                CantPteSer = 0
            Else
                CantPteSer = Me.txtprelinea_18.Text
            End If
            If Me.txtprelinea_19.Text = "" Then
                CantAlb = 0
            Else
                CantAlb = Me.txtprelinea_19.Text
            End If
            ' Example: total changed to 12 with pending 4 and delivered 6 gives CantSer 10 and
            ' CantPteAlb 2, so pending becomes 6.
            CantSer = CantPteSer + CantAlb
            CantPteAlb = CantTotPre - CantSer
            If CantTotPre > CantSer Then
                Me.txtprelinea_18.Text = (CantPteSer + CantPteAlb).ToString
                CanMenSer = False
            ElseIf CantTotPre < CantSer Then
                ' Example: reducing the total to 7 gives CantPteAlb -3; pending 4 covers it, so
                ' pending becomes 1. Reducing to 3 gives -7, which exceeds pending 4, so the value
                ' is rejected and pending is left unchanged.
                If CantPteSer >= -1 * CantPteAlb Then
                    Me.txtprelinea_18.Text = CantPteSer + CantPteAlb
                    CanMenSer = False
                Else
                    ' Pending is not changed in this branch, and when the total equals CantSer
                    ' neither branch runs and CanMenSer keeps its previous value.
                    CanMenSer = True
                    MessageBox.Show("No se puede modificar la cantidad a un valor inferior de la cantidad ya servida.", "Cantidad no valida", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "comprobarCantPteServir", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#Region "Eventos cabecera y lineas"
    Private Sub text_10_keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles text_10.KeyUp, text_15.KeyUp, text_17.KeyUp, text_27.KeyUp
        ' Header totals are recomputed on every keystroke in these header fields.
        CalculoDatosCabecera()
    End Sub

    Private Sub text_13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_13.SelectedIndexChanged
        CalculoDatosCabecera()
    End Sub

    Private Sub txtprelinea_5_keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprelinea_6.KeyUp, txtprelinea_7.KeyUp, txtprelinea_8.KeyUp, txtprelinea_9.KeyUp, txtprelinea_10.KeyUp, txtprelinea_13.KeyUp
        ' Line totals are recomputed on every keystroke; txtprelinea_6 also runs the full quantity
        ' chain when it is validated.
        CalcularDatosLinea()
    End Sub

    Private Sub BtnCnPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCnPago.Click
        Try
            ' The button's Tag names the search window to open; the button is kept in ultimoBoton,
            ' and the CType throws if the sender is not a KryptonButton.
            ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
            LanzarVentanaBusqueda(ultimoBoton.Tag.ToString, ultimoBoton)
            CalculoDatosCabecera()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnCnPago_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Busca el material o el concepto facturable de la línea y le pone el precio del cliente.
    Private Sub BtnBusquedaEspecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBusquedaEspecial.Click
        Dim Tabla As New DataTable
        Try
            If RadioButMaterial.Checked = True Then
                BusquedaRadioButton("Material", sender)
                ' An id of "-1" after the search skips both the price lookup and the unit labels.
                If txtprelinea_3.Text <> "-1" Then
                    If text_2.Text <> "" Then
                        ' Without a client no price is fetched, Tabla stays empty and both price
                        ' fields fall to "0" below.
                        Tabla = negFichaFinanciero.PrecioCliente(text_2.Text, txtprelinea_3.Text, "MATERIAL", -1)
                    Else
                        MessageBox.Show("Debería haber seleccionado antes el cliente", "Asignar Precio", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    Dim desUnidad As String = comprobarUnidadVenta()
                    LabelEx53.Text = desUnidad
                    LabelEx86.Text = desUnidad
                    LabelEx87.Text = desUnidad
                    Dim desUnidadInt As String = comprobarUnidadInterna()
                    LabelEx89.Text = desUnidadInt
                    LabelEx90.Text = desUnidadInt
                    LabelEx91.Text = desUnidadInt
                End If
            ElseIf RadioButConceptosFacturables.Checked = True Then
                BusquedaRadioButton("CntFacturable", sender)
                If txtprelinea_4.Text <> "-1" Then Tabla = negFichaFinanciero.PrecioCntFacturable(txtprelinea_4.Text)
            End If

            If Tabla.Rows.Count > 0 Then
                ' The first column is the price, formatted with thousands separators and two
                ' decimals; the second column goes to txtprelinea_9 only for materials, and
                ' billable concepts always get "0".
                txtprelinea_7.Text = Format(CDbl(Tabla.Rows(0).Item(0)), "#,##0.00")
                If RadioButMaterial.Checked = True Then txtprelinea_9.Text = Tabla.Rows(0).Item(1).ToString Else txtprelinea_9.Text = "0"
            Else
                txtprelinea_7.Text = "0"
                txtprelinea_9.Text = "0"
            End If
            CalcularDatosLinea()
            ' Focus moves to the quantity box so the user can type the amount right after picking
            ' the item.
            txtprelinea_6.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnBusquedaEspecial_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnNIFCliVarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNIFCliVarios.Click
        Try
            ' Opens the dialog for this budget's additional-client NIFs; CInt throws if idTabla is
            ' not numeric.
            Dim frm As New frmNIFCliVarios(CInt(idTabla))
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnNIFCliVarios_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub BtnMasUtilidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMasUtilidades.Click
        ' Shows the utilities menu at the current mouse position.
        CMSMasUtilidades.Show(Cursor.Position)
    End Sub

    Private Sub CMSMasUtilidades_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMSMasUtilidades.ItemClicked
        ' Every option needs a client, so the client check comes before the menu item is handled.
        Try
            If text_2.Text = "" Then
                MessageBox.Show("El presupuesto ha de tener cliente poder utilizar estas herramientas.", "Comprobar Cliente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' CInt throws on a non-numeric client id, which the catch reports.
            Dim idCliente As Integer = CInt(text_2.Text)
            Select Case e.ClickedItem.Name.ToUpper
                Case "ICOPIARPRESUPUESTO"
                    ' CopMod is set before ReplicarPresupuesto runs: False for a copy, True for a
                    ' new version.
                    CopMod = False
                    If MessageBox.Show("Se va realizar una copia exacta del Presupuesto ¿Deseas que se realize sobre el mismo Cliente?", "Copia Presupuesto", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                        ReplicarPresupuesto(True, True, idCliente)
                    Else
                        Dim PBuscarCliente As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.desdeConsulta, "PBuscar_clienteActivo 0, 'General'", "Seleccione un cliente para el nuevo presupuesto", "Cliente")
                        PBuscarCliente.ShowDialog(Me)
                        If Not IsNothing(PBuscarCliente.FilaADevolver) Then
                            ' An empty first column in the returned row is treated as a cancelled
                            ' selection.
                            If PBuscarCliente.FilaADevolver(0).ToString = "" Then
                                MessageBox.Show("Operacion Cancelada", "Copia Presupuesto", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Else
                                ReplicarPresupuesto(True, False, CInt(PBuscarCliente.FilaADevolver(0)))
                            End If
                        End If
                    End If
                Case "INUEVAVERSION"
                    CopMod = True
                    If MessageBox.Show("Se va crear una copia exacta del presupuesto ¿Deseas continuar?", "Información Presupuestos", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                        ReplicarPresupuesto(False, True, idCliente)
                    End If
                Case "IENVIAREMAIL"
                    If MessageBox.Show("¿Desea enviar un email con el presupuesto al cliente?", "Enviar email", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then
                        ' comprobarEmail runs before enviarEmail each time.
                        comprobarEmail()
                        enviarEmail()
                    End If
                Case "IASIGNARALLPRY"
                    Dim frm As New PREAsignacionProyectos.frmAllToPry(CInt(idTabla), "Presupuesto", "PreLinea")
                    frm.ShowDialog(Me)
                    frm.Dispose()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMSMasUtilidades_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    'cuando se cliquea en el menu contextual desde los combobox de la ficha,se carga ventana de mantenimiento de la tabla y se recarga el combo
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Try
            ' The sender is the context menu, and SourceControl is the combo it was opened from;
            ' CbBuscarEntidad gives the table behind that combo.
            Dim combo As CLPComboBox.ComboBoxEx = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
            Dim nombretabla As String = combo.CbBuscarEntidad
            ' Item names are compared case-sensitively here, and only "NuevoMenuItem" is handled.
            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    Dim frm As New PREFormTablaTipo.FormTablaTipo(nombretabla, Me.Width, Me.Height, Me.Top)
                    frm.ShowInTaskbar = False
                    frm.Dock = DockStyle.Fill
                    frm.Owner = Me
                    frm.ShowDialog()
                    frm.Dispose()
                    ' The combo is reloaded after the maintenance form closes, using the "id" +
                    ' table and "des" + table columns as value and display, so new entries appear
                    ' at once.
                    NegFicha.CargarCombo(nombretabla, "id" & nombretabla, "des" & nombretabla, 0, combo, Global.NEGGeneral.General.tipoConsulta.Normal)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

End Class
End Namespace

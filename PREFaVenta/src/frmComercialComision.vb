' Edits the sales commission for one invoice line. The constructor stores the line id, the line
' amount, the material and the customer, and on load ComprobarDatos fills the text boxes from the
' first source that has data: an existing PerComisionFaVenta row for the line, then a PerComision
' rule matched by the material's type and the customer, then the customer's staff in RlPerCli, and
' otherwise a blank record. calcularComisionEur turns a percentage into an amount. Aceptar
' recomputes that amount and then updates or inserts the row before closing.
Imports System.Data.SqlClient
Imports NEGFichas
Imports System.Drawing.Graphics
Imports NEGGeneral
Imports NEGGeneralAdvGrid
Imports PREFormTablaAdvGrid
Imports PREHerramientaBuscarAG
Imports PREHerramientaBuscar
Imports PREFormTablaTipo
Imports PREAsignacionProyectos
Imports CrystalDecisions

Public Class frmComercialComision

    ''' <summary>
    ''' Data-access object used by every query and command in the form.
    ''' </summary>
    Dim ngSQL As New NEGFichas.General
    ''' <summary>
    ''' Invoice line key, used in the lookups, the update check and the insert.
    ''' </summary>
    Dim idFaVentaL As Integer
    ''' <summary>
    ''' Set only in Aceptar, to the id that is updated or inserted.
    ''' </summary>
    Dim idPerComisionFaVen As Integer
    ''' <summary>
    ''' Line amount that every commission amount is calculated from.
    ''' </summary>
    Dim ImpLin As Double
    Dim idMat As Integer
    Dim idCli As Integer

    Public Sub New(ByVal idFaVentaLinea As Integer, ByVal ImpLinea As Double, ByVal idMaterial As Integer, ByVal idCliente As Integer)

        Try

            InitializeComponent()

            ' If InitializeComponent throws, these fields stay zero and only the message is shown.
            idFaVentaL = idFaVentaLinea
            ImpLin = ImpLinea
            idMat = idMaterial
            idCli = idCliente

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Constructor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    Private Sub frmComercialComision_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            ' Load runs after the constructor, so the lookup keys are already set.
            Call ComprobarDatos()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub ComprobarDatos()

        Dim dtCfV As New DataTable

        Try

            ' A saved commission for this line takes precedence over every default source below.
            dtCfV = ngSQL.EjecutarSelect("SELECT * FROM PerComisionFaVenta WHERE idFaVentaLinea=" & idFaVentaL, NEGGeneral.General.tipoAcceso.Normal)
            If dtCfV.Rows.Count > 0 Then
                Dim idPerCob As Integer = dtCfV.Rows.Item(0).Item("idPerComisionFaVenta")
                Dim idPersonal As Integer = dtCfV.Rows.Item(0).Item("idPersonal")
                Dim desPersonal As String = dtCfV.Rows.Item(0).Item("desPersonal").ToString
                Dim ComPor As Double
                If Not IsDBNull(dtCfV.Rows.Item(0).Item("ComisionPor")) Then
                    ComPor = dtCfV.Rows.Item(0).Item("ComisionPor")
                Else
                    ComPor = 0
                End If
                ' Recomputes the amount from the stored percentage and the current line amount.
                ' For example, 5% of 200 gives 10, even if 8 was stored when the line was smaller.
                Dim ComEurCalc As Double = calcularComisionEur(ComPor, ImpLin)
                Dim ComEur As Double
                If Not IsDBNull(dtCfV.Rows.Item(0).Item("ComisionEur")) Then
                    ComEur = dtCfV.Rows.Item(0).Item("ComisionEur")
                Else
                    ComEur = 0
                End If

                ' When the values differ, the calculated figure is shown; when they match, either
                ' one is the same number. The screen therefore always shows the current
                ' calculation, and the table changes only when Aceptar runs.
                If ComEurCalc <> ComEur Then
                    cargarDatos(idPerCob, idPersonal, desPersonal, ComPor, ComEurCalc)
                Else
                    cargarDatos(idPerCob, idPersonal, desPersonal, ComPor, ComEur)
                End If


            Else

                Dim dtPC As New DataTable
                ' Gets -1 when the material has no MatAnexo row, so the query below then matches
                ' idMtrTipo = -1.
                Dim idMtrTipo As Integer = ComprobarMtrTipo()

                dtPC = ngSQL.EjecutarSelect("SELECT PerComision.*, isnull(Personal.Nombre, ' ') + ' ' + isnull(Apellido1, ' ') + ' ' + isnull(Apellido2, ' ') as desPersonal FROM PerComision LEFT OUTER JOIN Personal ON PerComision.idPersonal=Personal.idPersonal WHERE idMtrTipo=" & idMtrTipo & " AND idCliente=" & idCli, NEGGeneral.General.tipoAcceso.Normal)
                If dtPC.Rows.Count > 0 Then

                    Dim idPerFaVCom As Integer
                    ' This id is only displayed. Aceptar works out the id again itself and does
                    ' not read this text box.
                    idPerFaVCom = ngSQL.CalcularIdMaximo("PerComisionFaVenta", NEGGeneral.General.tipoAcceso.Normal)

                    ' Because of the LEFT OUTER JOIN, a rule can have a null idPersonal, and the
                    ' form is then left unfilled.
                    If Not IsDBNull(dtPC.Rows.Item(0).Item("idPersonal")) Then
                        Dim idPer As Integer = dtPC.Rows.Item(0).Item("idPersonal")
                        Dim desPer As String = dtPC.Rows.Item(0).Item("desPersonal").ToString
                        Dim ComPor As Double
                        If Not IsDBNull(dtPC.Rows.Item(0).Item("Comision")) Then
                            ComPor = dtPC.Rows.Item(0).Item("Comision")
                        Else
                            ComPor = 0
                        End If
                        Dim ComEur As Double
                        ' Uses the same percentage formula as calcularComisionEur, written inline.
                        ComEur = ComPor * ImpLin / 100

                        Call cargarDatos(idPerFaVCom, idPer, desPer, ComPor, ComEur)
                    Else
                        'carga vacia
                    End If

                Else

                    Dim dtCl_Per As New DataTable
                    dtCl_Per = ngSQL.EjecutarSelect("SELECT RlPerCli.idPersonal, isnull(Personal.Nombre, ' ') + ' ' + isnull(Apellido1, ' ') + ' ' + isnull(Apellido2, ' ') as desPersonal FROM RlPerCli LEFT OUTER JOIN Personal ON RlPerCli.idPersonal=Personal.idPersonal WHERE idCliente=" & idCli, NEGGeneral.General.tipoAcceso.Normal)
                    If dtCl_Per.Rows.Count > 0 Then
                        Dim idPerFaVCom As Integer
                        idPerFaVCom = ngSQL.CalcularIdMaximo("PerComisionFaVenta", NEGGeneral.General.tipoAcceso.Normal)
                        If Not IsDBNull(dtCl_Per.Rows.Item(0).Item("idPersonal")) Then
                            Dim idPer As Integer = dtCl_Per.Rows.Item(0).Item("idPersonal")
                            Dim desPer As String = dtCl_Per.Rows.Item(0).Item("desPersonal").ToString
                            ' The customer's assigned staff member is offered with a zero
                            ' percentage and a zero amount.
                            Call cargarDatos(idPerFaVCom, idPer, desPer, 0, 0)
                        Else
                            'carga vacia
                        End If
                    Else
                        ' Nothing was found, so the staff boxes stay empty and Aceptar will refuse
                        ' to save until someone is chosen with the search button.
                        Dim idPCFV As Integer
                        idPCFV = ngSQL.CalcularIdMaximo("PerComisionFaVenta", NEGGeneral.General.tipoAcceso.Normal)
                        txtidPerComisionFaVenta.Text = idPCFV.ToString
                        txtidFaVentaLinea.Text = idFaVentaL.ToString
                        txtImporteLinea.Text = ImpLin
                        txtComisionPor.Text = "0"
                        txtComisionEur.Text = "0"
                    End If

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Comprobar Datos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns imp times ComPor over 100; for example, 200 and 7.5 give 15. No return type is
    ''' declared, so the result is an Object that callers convert. It returns 0 after showing any
    ''' error.
    ''' </summary>
    Private Function calcularComisionEur(ByVal ComPor As Double, ByVal imp As Double)

        Try

            Dim ComEur As Double = imp * ComPor / 100

            Return ComEur

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Calcular Comision Eur.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Copies the values into the text boxes; the line id and the amount always come from the
    ''' fields set in the constructor.
    ''' </summary>
    Private Sub cargarDatos(ByVal idPCFV As Integer, ByVal idPer As Integer, ByVal desPer As String, ByVal ComPor As Double, ByVal ComEur As Double)

        Try

            txtidPerComisionFaVenta.Text = idPCFV.ToString
            txtidFaVentaLinea.Text = idFaVentaL.ToString
            TxtidPersonal.Text = idPer.ToString
            txtdesPersonal.Text = desPer
            ' ImpLin is a Double assigned to Text, so it is converted implicitly with the current
            ' culture.
            txtImporteLinea.Text = ImpLin
            txtComisionPor.Text = ComPor.ToString
            txtComisionEur.Text = ComEur.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Cargar Datos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the first MatAnexo type for the material, or -1 when there is no row or the query
    ''' fails.
    ''' </summary>
    Private Function ComprobarMtrTipo()

        Dim dtMat As New DataTable

        Try

            dtMat = ngSQL.EjecutarSelect("SELECT idMtrTipo FROM MatAnexo WHERE idMaterial=" & idMat, NEGGeneral.General.tipoAcceso.Normal)
            If dtMat.Rows.Count > 0 Then
                Dim idMtrTipo As Integer = dtMat.Rows.Item(0).Item("idMtrTipo")
                Return idMtrTipo
            Else
                Return -1
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Comprobar Tipo Material", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return -1
        End Try

    End Function

    Private Sub TBtnCerrar_Click(sender As Object, e As EventArgs) Handles TBtnCerrar.Click
        Close()
    End Sub

    Private Sub TBtnAceptar_Click(sender As Object, e As EventArgs) Handles TBtnAceptar.Click

        Dim PrComisionPor As Double
        Dim idPersonal As Integer
        Dim dtPF As DataTable

        Try

            ' An empty box counts as 0%. Non-numeric text fails the conversion, the error is shown
            ' and the form stays open.
            If txtComisionPor.Text = "" Then
                PrComisionPor = 0
            Else
                PrComisionPor = txtComisionPor.Text
            End If

            ' The saved amount always comes from the percentage and ImpLin; txtComisionEur is
            ' never read back.
            Dim ComisionEur As Double = calcularComisionEur(PrComisionPor, ImpLin)

            ' A staff member is required; without one nothing is written.
            If TxtidPersonal.Text = "" Then
                MessageBox.Show("El agente comercial es un campo obligatorio.", "Operación Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            dtPF = New DataTable
            idPersonal = TxtidPersonal.Text

            ' Looking the row up again decides between update and insert, so reopening the same
            ' line edits its single row instead of adding another.
            dtPF = ngSQL.EjecutarSelect("SELECT * FROM PerComisionFaVenta WHERE idFaVentaLinea=" & idFaVentaL, NEGGeneral.General.tipoAcceso.Normal)
            If dtPF.Rows.Count > 0 Then

                idPerComisionFaVen = dtPF.Rows.Item(0).Item("idPerComisionFaVenta")
                ' Only the percentage, the amount and the staff id change; the stored desPersonal
                ' keeps its earlier value.
                ngSQL.EjecutarSQL("UPDATE PerComisionFaVenta SET ComisionPor='" & ngSQL.FormatoSql(PrComisionPor.ToString) & "', ComisionEur='" & ngSQL.FormatoSql(ComisionEur.ToString) & "', idPersonal=" & idPersonal & "WHERE idPerComisionFaVenta=" & idPerComisionFaVen, NEGGeneral.General.tipoAcceso.Normal)

            Else

                ' A new id is taken at save time, independent of the one shown in
                ' txtidPerComisionFaVenta.
                idPerComisionFaVen = ngSQL.CalcularIdMaximo("PerComisionFaVenta", NEGGeneral.General.tipoAcceso.Normal)
                ' Single quotes in the staff name are doubled so the name fits inside the SQL
                ' string literal.
                ngSQL.EjecutarSQL("INSERT INTO PerComisionFaVenta (idPerComisionFaVenta, idFaVentaLinea, idPersonal, desPersonal, ComisionPor, ComisionEur) VALUES (" & idPerComisionFaVen & ", " & idFaVentaL & ", " & idPersonal & ", '" & txtdesPersonal.Text.Replace("'", "''") & "', '" & ngSQL.FormatoSql(PrComisionPor.ToString) & "', '" & ngSQL.FormatoSql(ComisionEur.ToString) & "') ", NEGGeneral.General.tipoAcceso.Normal)

            End If

            ' The form closes only after the write succeeds. On an exception it stays open with
            ' the message shown.
            Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Aceptar", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    Private Sub BtnBuscarPersonal_Click(sender As Object, e As EventArgs) Handles BtnBuscarPersonal.Click
        Try
            ' Opens the staff search over the active-staff procedure. Its rows are expected to
            ' hold the id in column 0 and the name in column 1.
            Dim traerF As New PREHerramientaBuscarAG.frmBuscar(PREHerramientaBuscarAG.frmBuscar.TipoCarga.FiltrandoEnBo, "PBuscar_PersonalActivo 0,'caso'", "Comercial", "Personal")
            traerF.ShowDialog(Me)
            ' When the search returns nothing, the current staff boxes are left as they were.
            If traerF.FilaADevolver IsNot DBNull.Value Then
                Me.TxtidPersonal.Text = traerF.FilaADevolver(0).ToString
                Me.txtdesPersonal.Text = traerF.FilaADevolver(1).ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FrmComercialComision - Buscar Personal", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

' Runs a form for a payment record and its period lines. On load it normalises two amount boxes
' and disables TBtnNuevo when the payment's CnPPeriodo percentages already reach 100; each
' keystroke in the period percentage box re-checks that total. Buttons open an FRMBuscar search
' window, and the last button is remembered so the search can reopen when the form is activated
' again. A combo's context menu opens a table editor and then reloads the combo.
Imports PREHerramientaBuscar
Imports PREFormTablaTipo
Imports ComponentFactory.Krypton.Toolkit
Imports CLPComboBox

Public Class CnPago_F_General

#Region "Declaración e inicialización de las variables"
    Dim negocioGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Holds the last search button clicked. A fresh KryptonButton has an empty Name, so the
    ''' Activated handler reopens nothing until Busqueda_Click has stored a real button.
    ''' </summary>
    Dim ultimoBoton As New KryptonButton
    Dim NegFicha As New NEGFichas.General
    Dim PorcTot As Double

#End Region

#Region "otros manejadores de eventos"

    ''' <summary>
    ''' Blank boxes are set to "0" first because the implicit String-to-Double conversion below
    ''' throws on an empty string. Values are then shown with thousands grouping and two decimals,
    ''' e.g. 1234.5 becomes "1,234.50" (separators follow the current culture).
    ''' </summary>
    Private Sub ValorInicial()
        If text_2.Text = "" Then
            text_2.Text = "0"
        End If
        If text_3.Text = "" Then
            text_3.Text = "0"
        End If
        Dim varNum1 As Double
        Dim varNum2 As Double
        varNum1 = text_2.Text
        varNum2 = text_3.Text
        text_2.Text = varNum1.ToString("#,##0.00")
        text_3.Text = varNum2.ToString("#,##0.00")
    End Sub

#End Region

#Region "barraboton_Click"
    'Control para abrir la tabla busqueda una vez se ha cerrado la ventana nueva de busqueda
    Private Sub CnPago_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The flag is cleared after relaunching, so the search reopens once per return rather than
        ' on every later activation.
        If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then
            LanzarVentanaBusqueda(casoBusqueda, ultimoBoton)
            abiertoDesdeBusqueda = False
        End If
    End Sub

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim strOrden As String
        Dim NombreTabla As String
        Dim MiCombo As New CLPComboBox.ComboBoxEx
        Dim Campoaux As String
        Dim Numeroaux As String
        Dim FormTipo As PREFormTablaTipo.FormTablaTipo

        ' SourceControl is the combo that was right-clicked. Its CbBuscarEntidad supplies the
        ' table name, and the key and description column names are built from it, e.g. "Banco"
        ' gives "idBanco" and "desBanco".
        NombreTabla = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx).CbBuscarEntidad
        Numeroaux = "id" & NombreTabla
        Campoaux = "des" & NombreTabla
        MiCombo = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx)
        strOrden = "SELECT *  FROM " & NombreTabla & ""

        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                ' The editor is modal, so the combo reload below runs only after the dialog
                ' closes. The reload makes rows added in the dialog appear in the combo.
                FormTipo = New FormTablaTipo(NombreTabla, Me.Width, Me.Height, Me.Top)
                FormTipo.ShowInTaskbar = False
                FormTipo.Dock = DockStyle.Fill
                FormTipo.Owner = Me
                FormTipo.ShowDialog()
                FormTipo.Dispose()
                NegFicha.CargarCombo(NombreTabla, Numeroaux, Campoaux, 0, MiCombo, NEGGeneral.General.tipoConsulta.Normal, NEGGeneral.General.tipoAcceso.Datos)

        End Select
    End Sub

    Private Sub TBtnAceptar_Click2(sender As System.Object, e As System.EventArgs) Handles TBtnCerrar.Click, TBtnAceptar.Click
        Me.Close()
    End Sub

    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stored before launching so the Activated handler can reopen the same search with the
        ' same button.
        ultimoBoton = CType(sender, KryptonButton)
        LanzarVentanaBusqueda(CType(sender, KryptonButton).Tag.ToString, CType(sender, KryptonButton))
    End Sub

    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As KryptonButton)

        ' casoBusqueda keeps the table name for the reopen done on activation. The button's parent
        ' decides which container FRMBuscar receives: SplitContainer2 with the extra True flag, or
        ' JTab for a tab page.
        casoBusqueda = nombretabla
        Dim formBus As FRMBuscar
        If TypeOf boton.Parent Is SplitterPanel Then

            'el True está para ver si es botón de nuevaRel
            formBus = New FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            formBus = New FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            formBus = Nothing
        End If
        negocioGeneral.AbrirVentana(formBus, Me, NEGGeneral.General.tipoFormulario.Busqueda)

    End Sub

#End Region

#Region "Resto"

    ''' <summary>
    ''' ValorInicial runs only when text_1 is empty, but the header percentage check always runs.
    ''' </summary>
    Private Sub CnPago_F_General_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If text_1.Text = "" Then
            ValorInicial()
        End If
        ComprobarTotalImporteCabecera()
    End Sub

#Region "Control Porcentajes Gloloabl"

    Private Sub ComprobarTotalImporteLinea()
        Dim strSqlTot As String
        Dim dtTot As New Data.DataTable
        Dim Total As Double
        Dim PorcUsado As Double
        Dim PorcLinea As Double
        Try
            ' Sums the percentages of the payment's other periods, excluding the one being edited,
            ' so the typed value replaces its stored one. Because of GROUP BY, no other periods
            ' means no rows, which leads to the Else branch. Example: other periods 70 plus typed
            ' 40 gives 110, so the box resets to "0". A typed 30 gives 100, which disables
            ' TBtnNuevo.
            strSqlTot = " SELECT SUM(Porcentaje) AS PorcTot " & _
                         " FROM CnPPeriodo " & _
                         " WHERE " & _
                         "    (idCnPago  = " & CStr(idTabla) & ")" & _
                         "AND  (idCnPPeriodo <> " & idTablaRel.ToString & ")" & _
                         "    GROUP BY idCnPago "

            dtTot = NegFicha.EjecutarSelect(strSqlTot, NEGGeneral.General.tipoAcceso.Datos)
            If dtTot.Rows.Count > 0 Then
                PorcUsado = CDbl(dtTot.Rows(0).Item(0))
                ' CDbl throws on non-numeric text; the Catch below reports it instead of crashing
                ' the key handler.
                Total = CDbl(txtcnpperiodo_4.Text) + PorcUsado

                If Total > 100 Then
                    MessageBox.Show("La suma de todos los periodos no puede ser superior al 100 % ", "Comprobar Porcentaje Usado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtcnpperiodo_4.Text = "0"
                ElseIf Total = 100 Then
                    TBtnNuevo.Enabled = False
                Else
                    TBtnNuevo.Enabled = True
                End If
            Else
                ' With no other periods the line is checked alone. Failed parsing leaves PorcLinea
                ' at 0, which re-enables TBtnNuevo.
                If Double.TryParse(txtcnpperiodo_4.Text, PorcLinea) AndAlso PorcLinea > 100 Then
                    MessageBox.Show("La suma de todos los periodos no puede ser superior al 100 % ", "Comprobar Porcentaje Usado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtcnpperiodo_4.Text = "0"
                ElseIf PorcLinea = 100 Then
                    TBtnNuevo.Enabled = False
                Else
                    TBtnNuevo.Enabled = True
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CompPorcUsado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Only disables TBtnNuevo, when all periods total 100 or more; it never re-enables it.
    ''' </summary>
    Private Sub ComprobarTotalImporteCabecera()
        Dim strSqlTot As String
        Dim dtTot As New DataTable
        Dim PorcUsado As Double
        Try
            strSqlTot = " SELECT  SUM(Porcentaje) AS Tot " & _
                        " FROM CnPPeriodo " & _
                        " WHERE (idCnPago = " & CStr(idTabla) & ") " & _
                        " GROUP BY idCnPago "

            dtTot = NegFicha.EjecutarSelect(strSqlTot, NEGGeneral.General.tipoAcceso.Datos)
            If dtTot.Rows.Count > 0 Then
                ' ToString plus TryParse means a DBNull sum fails to parse and leaves the button
                ' unchanged instead of throwing.
                If Double.TryParse(dtTot.Rows(0).Item(0).ToString, PorcUsado) AndAlso PorcUsado >= 100 Then
                    TBtnNuevo.Enabled = False
                End If


            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CompPorc", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Runs on every key release, so the 100 % limit is enforced while typing.
    ''' </summary>
    Private Sub txtcnpperiodo_4_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtcnpperiodo_4.KeyUp
        ComprobarTotalImporteLinea()
    End Sub

    Private Sub ValorInicialPorcentaje()
        Dim varNum1 As Double
        ' ToUpper makes the relation name match regardless of case; other relations are left
        ' untouched.
        Select Case tablaRel.ToUpper
            Case "CNPPERIODO"
                ' Same blank-to-"0" step as ValorInicial, needed before the implicit conversion.
                If txtcnpperiodo_4.Text = "" Then
                    txtcnpperiodo_4.Text = "0"
                End If
                varNum1 = txtcnpperiodo_4.Text
                txtcnpperiodo_4.Text = varNum1.ToString("#,##0.00")

        End Select
    End Sub

    Private Sub TBtnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles TBtnNuevo.Click
        ValorInicialPorcentaje()
    End Sub

    Private Sub btnNuevaRela_Click(sender As System.Object, e As System.EventArgs) Handles btnNuevaRela.Click
        ValorInicialPorcentaje()
    End Sub
End Class

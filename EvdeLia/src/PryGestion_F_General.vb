' Code-behind for a project record form built on FormFicha. On load it shows text_8's lock state,
' refreshes the check-dependent controls, counters and invoice state, then fills the budget and
' client labels by looking up the ids in text_17 and text_18. Accept and Close either refresh the
' grid of the open table form or go back to the search caller, depending on abiertoDesdeBusqueda.
' Search buttons open an FRMBuscar window for the table named in the button's Tag and record the
' button in ultimoBoton. For some related tabs the grid is reloaded from a stored procedure, and
' maintenance contract edits re-run CalculoHoras.
Imports NEGFichas
Imports NEGGeneral
Imports NEGGeneralAdvGrid
Imports NEGPrilaLin
Imports NEGExportarContabilidad
Imports PREFormEjecutarAccion
Imports PREFormTablaAdvGrid.Codigos
Imports PREHerramientaBuscar

Partial Public Class PryGestion_F_General
    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' WithEvents lets the Handles clauses in this class bind to these controls' events.
    ''' </summary>
    Friend WithEvents txtprypersonal_0 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprypersonal_2 As CLPTextBox.TextBoxEx
    Friend WithEvents txtprypersonal_1 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx41 As CLPLabel.LabelEx
    Friend WithEvents chkprypersonal_3 As CLPCheckBox.CheckBoxEx
    Friend WithEvents personal_10 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_9 As CLPTextBox.TextBoxEx
    Friend WithEvents personal_8 As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx42 As CLPLabel.LabelEx
    Friend WithEvents UiTabPage19 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage20 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage21 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UiTabPage22 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents GBPresupuesto As System.Windows.Forms.GroupBox
    Friend WithEvents txtDesPre As CLPTextBox.TextBoxEx
    Friend WithEvents BtnPresupuesto As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtClientePre As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx46 As CLPLabel.LabelEx
    Friend WithEvents text_17 As CLPTextBox.TextBoxEx
    Friend WithEvents GBEstEco As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx9 As CLPLabel.LabelEx
    Friend WithEvents LabelEx8 As CLPLabel.LabelEx
    Friend WithEvents LabelEx7 As CLPLabel.LabelEx
    Friend WithEvents txtFCL As CLPTextBox.TextBoxEx
    Friend WithEvents txtFVL As CLPTextBox.TextBoxEx
    Friend WithEvents txtTotFL As CLPTextBox.TextBoxEx
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents BtnMostarEstadistica As System.Windows.Forms.Button
    Friend WithEvents txtTotHoras As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx19 As CLPLabel.LabelEx
    Friend WithEvents LabelEx13 As CLPLabel.LabelEx
    Friend WithEvents LabelEx10 As CLPLabel.LabelEx
    Friend WithEvents txtHorasImputadas As CLPTextBox.TextBoxEx
    Friend WithEvents txtPrecioHora As CLPTextBox.TextBoxEx
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LabelEx43 As CLPLabel.LabelEx
    Friend WithEvents txtTotalPorcentaje As CLPTextBox.TextBoxEx
    Friend WithEvents LabelEx23 As CLPLabel.LabelEx
    Friend WithEvents LabelEx21 As CLPLabel.LabelEx
    Friend WithEvents LabelEx20 As CLPLabel.LabelEx
    Friend WithEvents txtTotalEuros As CLPTextBox.TextBoxEx
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BtnCerrarEstadistica As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents text_18 As CLPTextBox.TextBoxEx
    Friend WithEvents BtnCliente As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' ComprobarContador runs before the Try, so an exception there is not turned into the message
    ''' box below.
    ''' </summary>
    Private Sub PryGestion_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call ComprobarContador()
        Try

            ' Marks the record form as the simple layout before any of the lookups run.
            tipoFormularioFicha = "simple"

            ' text_8 is a checkable control used as a lock flag: checked shows white "BLOQUEADO"
            ' on red, unchecked shows black "LIBRE" on lime.
            If text_8.Checked = True Then
                text_8.BackColor = Drawing.Color.Red : text_8.Text = "BLOQUEADO" : text_8.ForeColor = Color.White
            ElseIf text_8.Checked = False Then
                text_8.BackColor = Drawing.Color.Lime : text_8.Text = "LIBRE" : text_8.ForeColor = Color.Black
            End If


            ' Same call as the text_6 CheckedChanged handler, so the controls start out matching
            ' the saved check state.
            EstadoCheck("DESARROLLOBASE/PRESENTACION")
            desContador()
            ComprobarFactura()
            ' comprobarCli runs after comprobarpre, so when both ids are set, the client from
            ' text_18 overwrites the client name taken from the budget.
            comprobarpre()
            comprobarCli()

        Catch ex As Exception
            ' Any failure in the load steps is shown with the form name as the title, and the form
            ' still opens.
            MessageBox.Show(ex.Message, Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs each time the form gets focus and disables the MDI button strip. The search flag is
    ''' cleared only once a search button has been used, meaning ultimoBoton has a name.
    ''' </summary>
    Private Sub PryGestion_F_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Forms.MenuMdi.krBotonesMDI.Enabled = False
        If abiertoDesdeBusqueda = True And Not ultimoBoton.Name = "" Then
            abiertoDesdeBusqueda = False
        End If
        Select Case tablaRel.ToUpper
            Case "PRYPERSONAL"
        End Select
    End Sub
    ''' <summary>
    ''' An empty text_17 becomes "0" and skips the lookup, as does any id below 1, leaving the
    ''' labels unchanged. For example "12" queries IDPRESUPUESTO=12. Formatting with the invariant
    ''' culture keeps a dot as the decimal separator in the SQL. Text that is not numeric makes CDbl
    ''' throw.
    ''' </summary>
    Private Sub comprobarpre()
        If text_17.Text = "" Then text_17.Text = 0
        Dim idPresupuesto As Double = CDbl(text_17.Text)
        If idPresupuesto >= 1 Then
            Dim dataTable As DataTable = NGSQL.EjecutarSelect("SELECT * FROM PRESUPUESTO WHERE IDPRESUPUESTO=" & idPresupuesto.ToString(Globalization.CultureInfo.InvariantCulture), NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            ' If no budget matches, both labels read "NO DEFINIDO". Otherwise the first row's
            ' NumOficial and RazonSocial are shown.
            If dataTable.Rows.Count < 1 Then
                txtDesPre.Text = "NO DEFINIDO"
                txtClientePre.Text = "NO DEFINIDO"
            Else
                txtDesPre.Text = dataTable.Rows(0)("NumOficial")
                txtClientePre.Text = dataTable.Rows(0)("RazonSocial")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same zero-default and id of at least 1 rule as comprobarpre, but against the
    ''' cliente table, and writes only txtClientePre.
    ''' </summary>
    Private Sub comprobarCli()
        If text_18.Text = "" Then text_18.Text = 0
        Dim idCliente As Double = CDbl(text_18.Text)
        If idCliente >= 1 Then
            Dim dataTable As DataTable = NGSQL.EjecutarSelect("SELECT * FROM cliente WHERE idCliente=" & idCliente.ToString(Globalization.CultureInfo.InvariantCulture), NEGGeneralAdvGrid.Grid.tipoAcceso.Normal)
            If dataTable.Rows.Count < 1 Then
                txtClientePre.Text = "NO DEFINIDO"
            Else
                txtClientePre.Text = dataTable.Rows(0)("razonsocial")
            End If
        End If
    End Sub
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' Opened normally: finds the open table form by the name DameNombres derives from this
        ' form and refreshes its grid so the saved changes show.
        If abiertoDesdeBusqueda = False Then
            CType(My.Application.OpenForms(NGGeneral.DameNombres(Name, NEGGeneral.General.tipNombre.Tabla)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
        ElseIf abiertoDesdeBusqueda = True Then
            AbrirFormularioLLamadorBusqueda()
        End If
        ' The form closes only when preformFichaFin.Continuar is True. Otherwise it stays open.
        If preformFichaFin.Continuar = True Then Me.Close()
    End Sub

    ''' <summary>
    ''' Unlike Accept, this path does not refresh a grid. It only returns to the search caller when
    ''' needed, then closes.
    ''' </summary>
    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        If abiertoDesdeBusqueda = True Then
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' One handler serves five search buttons. Each button's Tag holds the table to search, and the
    ''' button is kept in ultimoBoton, which the Activated handler checks.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPryGestion.Click, BtnBuscarPersonal1.Click, BtnBuscarProveedor.Click, BtnBuscarCliente.Click, BtnBuscarCliente_Mantenimiento.Click
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub
    ''' <summary>
    ''' The target container depends on where the button sits. A SplitterPanel parent uses
    ''' SplitContainer2 with the extra True argument, and a UITabPage parent uses JTab. Any other
    ''' parent leaves frm as Nothing, which is still passed to AbrirVentana.
    ''' </summary>
    Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        casoBusqueda = nombretabla
        Dim frm As FRMBuscar
        If TypeOf boton.Parent Is SplitterPanel Then
            frm = New FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            frm = New FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            frm = Nothing

        End If
        NGGeneral.AbrirVentana(frm, Me, NEGGeneral.General.tipoFormulario.Ficha)
    End Sub

    ''' <summary>
    ''' Leaving either maintenance contract field 3 or 4 recomputes the hours.
    ''' </summary>
    Private Sub txtprycontratomantenimiento_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtprycontratomantenimiento_4.LostFocus, txtprycontratomantenimiento_3.LostFocus
        CalculoHoras()
    End Sub


    Private Sub TDBGridBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGridBTN.Click
        Try
            ' A Tag of -1 on the current related tab collapses the detail panel. Any other value
            ' shows it.
            If CInt(JTab.TabPages(tablaRel).Tag) = -1 Then
                SplitContainer3.Panel2Collapsed = True
            Else : SplitContainer3.Panel2Collapsed = False
            End If

            ' Only these six related tabs, for received or issued delivery notes, invoices and
            ' orders, reload the grid. Other tabs keep the current data. The key is upper-cased
            ' before the comparison.
            Select Case JTab.TabPages(tablaRel).Key.ToString.ToUpper
                Case "PRYALBARANRECIBIDO"
                    cargaEspecial()
                Case "PRYFACTURAEMITIDA"
                    cargaEspecial()
                Case "PRYALBARANEMITIDO"
                    cargaEspecial()
                Case "PRYFACTURARECIBIDA"
                    cargaEspecial()
                Case "PRYPEDIDORECIBIDO"
                    cargaEspecial()
                Case "PRYPEDIDOEMITIDO"
                    cargaEspecial()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGridBTN_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cargaEspecial()
        ' Clearing the columns first lets the grid build its columns from the new result set.
        TDBGrid1.Columns.Clear()
        ' Runs the procedure named "P" plus the upper-cased form Name, passing idTabla and
        ' tablaRel quoted. For example, with Name "Abc", idTabla 5 and tablaRel PRYFACTURAEMITIDA,
        ' it runs EXEC PABC 5,'PRYFACTURAEMITIDA'.
        TDBGrid1.DataSource = NGFicha.EjecutarSelect("EXEC P" & Name.ToUpper & " " & idTabla & ",'" & tablaRel & "'")
    End Sub

    ''' <summary>
    ''' Handles text_6, not text_3, and re-applies the check-dependent control state.
    ''' </summary>
    Private Sub text_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_6.CheckedChanged
        EstadoCheck("DESARROLLOBASE/PRESENTACION")
    End Sub

    ''' <summary>
    ''' A double-click recomputes the hours only while the related table is the maintenance
    ''' contract.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDBGrid1.DoubleClick
        Select Case tablaRel.ToUpper
            Case "PRYCONTRATOMANTENIMIENTO"
                CalculoHoras()
        End Select
    End Sub

    ''' <summary>
    ''' Moving to another row or column also recomputes the hours for maintenance contracts, so the
    ''' totals follow the selected row.
    ''' </summary>
    Private Sub TDBGrid1_RowColChange_1(ByVal sender As System.Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Select Case tablaRel.ToUpper
            Case "PRYCONTRATOMANTENIMIENTO"
                CalculoHoras()
        End Select
    End Sub

End Class

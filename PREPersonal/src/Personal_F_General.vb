' A Windows Forms record sheet for one staff member (Personal), built on the inherited FormFicha,
' which supplies the shared state used here: the person id idTabla, the active relation tablaRel
' with its current row idTablaRel, the grid source dt, the search case and the grid refresh.
' Selecting or double-clicking a grid row recomputes derived fields by asking the database for a
' DATEDIFF between two dates on the sheet. Default checkboxes clear the same flag on the person's
' other rows, and accepting clears the TPV default on every other person before closing. Search
' buttons remember the last button used, so activation can reopen the same search.
Imports ComponentFactory.Krypton.Toolkit
Imports CLPComboBox

Partial Public Class Personal_F_General
    Inherits PREFormFicha.FormFicha
    ''' <summary>
    ''' Used only to open the search window built in LanzarVentanaBusqueda.
    ''' </summary>
    Protected NGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Reloads combos after table maintenance and runs the PredeterminadoTPV queries on accept.
    ''' </summary>
    Protected NGFicha As New NEGFichas.General
    ''' <summary>
    ''' Runs the statements this class builds by string concatenation: the DATEDIFF selects and the
    ''' default-flag updates.
    ''' </summary>
    Protected NGSQL As New NEGGeneralAdvGrid.SQL
    ''' <summary>
    ''' Starts as an unnamed button, so the Name check in Activated fails until Busqueda_Click has
    ''' stored a real search button here.
    ''' </summary>
    Protected ultimoBoton As KryptonButton = New KryptonButton
    ''' <summary>
    ''' Reset to False on every new-relation click and set to True only when the active relation is
    ''' vacations.
    ''' </summary>
    Protected llamadabtn As Boolean = False

    ''' <summary>
    ''' Errors from InitializeComponent are shown rather than rethrown, so New still returns a form
    ''' holding whatever controls were created before the failure.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CONSTRUCTOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Metodos"
    ''' <summary>
    ''' Writes two columns of one child row, found through the id&lt;table&gt; key convention: table
    ''' percontrato and id 5 give WHERE (idpercontrato = 5). Both values are placed between single
    ''' quotes as text.
    ''' </summary>
    Private Sub ActualizarDatosFechas(ByVal pTablaHija As String, ByVal pNombreCampo1 As String, ByVal pValorCol1 As String, ByVal pNombreCampo2 As String, ByVal pValorCol2 As String, ByVal pidTablaHija As Integer)
        Try
            Me.NGSQL.EjecutarSQL(" UPDATE " + pTablaHija + " SET     " + pNombreCampo1 + "='" + pValorCol1 + "',    " + pNombreCampo2 + "='" + pValorCol2 + "' WHERE (id" + pTablaHija + " = " + CStr(pidTablaHija) + ")")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActualizarDatosTabla", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
    '------------------------------------
    Private Function CalculoDiferencialFechas(ByVal CasoDateDiff As String, ByVal FechaInicio As String, ByVal FechaFin As String, ByVal TablaHija As String,
                           ByVal idTablaHija As Integer) As DataTable
        ' If the query throws, the message is shown and an empty table is returned.
        Dim nresultado As DataTable
        Try
            ' The dates are sent as literals and DATEDIFF counts the unit boundaries crossed, so
            ' "month" from 31/01 to 01/02 gives 1. FROM and WHERE only restrict the result to the
            ' current child row: one row if it exists, none if it does not. The date strings come
            ' from ToShortDateString, so their format follows the current culture.
            nresultado = Me.NGSQL.EjecutarSelect(" SELECT DATEDIFF(" + CasoDateDiff + ",   '" + FechaInicio + "',  '" + FechaFin + "') FROM " + TablaHija + "  WHERE (id" + TablaHija + " = " + CStr(idTablaHija) + ")")
            Return nresultado
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CalculoDiferencialFechas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Callers test Rows.Count, so after a failure they leave their fields untouched.
            Return New DataTable
        End Try
    End Function
    '------------------------------------
#Region "Check Predeterminado"
    ''Este metodo se utiliza para cambiar el valor del check de predeterminado cuando el usuario marca otra tupla como pre
    Private Sub Update_CheckPredeterminado(ByVal TablaRelacionada As String, ByVal predeterminado As Boolean, ByVal idTablaRelacionada As Integer)
        Try
            ' Only setting the flag touches other rows. Clearing it writes nothing, so a person
            ' can end up with no default row.
            If predeterminado = True Then
                ' Clears Predeterminado on every row of this relation that belongs to the person
                ' (idPersonal = idTabla), except the current one. For banks 3, 4 and 5 with row 4
                ' current, rows 3 and 5 become 0. The current row's own flag is not written here.
                Me.NGSQL.EjecutarSQL(" UPDATE " & TablaRelacionada & "  SET  " &
                                        TablaRelacionada & ".Predeterminado = 0  WHERE        (idPersonal =" & idTabla & " ) AND NOT        (id" & TablaRelacionada & " = " & idTablaRelacionada & ")")
                ' Reloads the grid so the cleared flags on the other rows become visible.
                Me.RefrescarGrid()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update_CheckPredeterminado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

    Private Sub Personal_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Sets the inherited sheet type once, when the form loads.
            tipoFormularioFicha = "normal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Personal_F_General_Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Personal_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            ' On return from a search window, reopens the search for the stored case using the
            ' button clicked last. The flag is then cleared, so each time it is set the search
            ' reopens only once.
            If abiertoDesdeBusqueda = True And ultimoBoton.Name <> "" Then
                LanzarVentanaBusqueda(casoBusqueda, ultimoBoton)
                abiertoDesdeBusqueda = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Personal_F_General_Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    'cuando se cliquea en el menu contextual desde los combobox de la ficha,se carga ventana de mantenimiento de la tabla y se recarga el combo
    Private Sub CMCombo_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim combo As New ComboBoxEx
        Dim pSQLCombo As String
        Dim buscador As PREFormTablaTipo.FormTablaTipo
        Try
            ' The context menu is shared by the sheet's combos, so the table comes from the combo
            ' that opened it. Its key and display columns follow the id<table> and des<table>
            ' pattern, so table X gives idX and desX.
            Dim nombretabla As String = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx).CbBuscarEntidad
            Dim valorsel As String = "id" & nombretabla
            Dim deveti As String = "des" & nombretabla
            combo = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx)
            pSQLCombo = "SELECT *  FROM " & nombretabla & ""
            Select Case e.ClickedItem.Name
                Case "NuevoMenuItem"
                    buscador = New PREFormTablaTipo.FormTablaTipo(nombretabla, Me.Width, Me.Height, Me.Top)
                    buscador.ShowInTaskbar = False
                    buscador.Dock = DockStyle.Fill
                    buscador.Owner = Me
                    ' ShowDialog blocks until the maintenance window closes, so the reload below
                    ' sees rows added or changed there.
                    buscador.ShowDialog()
                    ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it
                    ' is released here.
                    buscador.Dispose()
                    ' Rebuilds the combo that opened the menu from the same table, using the
                    ' derived key and display columns.
                    NGFicha.CargarCombo(nombretabla, valorsel, deveti, 0, combo, NEGGeneral.General.tipoConsulta.Normal)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMCombo_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbperanexo_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbperanexo_2.SelectedIndexChanged
        Try
            ' The second column of the selected item is compared with "NO DEFINIDO". Any other
            ' value shows the detail box, empties it and uses that value as the box's label. With
            ' nothing selected, the indexing throws and only the message is shown.
            If cmbperanexo_2.SelectedItem(1) <> "NO DEFINIDO" Then
                txtperanexo_3.Visible = True
                lblperanexo.Visible = True
                txtperanexo_3.Text = ""
                lblperanexo.Text = cmbperanexo_2.SelectedItem(1)
            ElseIf cmbperanexo_2.SelectedItem(1) = "NO DEFINIDO" Then
                txtperanexo_3.Visible = False
                lblperanexo.Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbperanexo_2_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same show and hide logic as for attachments, applied to the contact detail box and its
    ''' label.
    ''' </summary>
    Private Sub cmbpercontacto_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbpercontacto_2.SelectedIndexChanged
        Try
            If cmbpercontacto_2.SelectedItem(1) <> "NO DEFINIDO" Then
                txtpercontacto_3.Visible = True
                lblcontacto.Visible = True
                txtpercontacto_3.Text = ""
                lblcontacto.Text = cmbpercontacto_2.SelectedItem(1)
            ElseIf cmbpercontacto_2.SelectedItem(1) = "NO DEFINIDO" Then
                txtpercontacto_3.Visible = False
                lblcontacto.Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbpercontacto_2_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub cmbperbanco_6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbperbanco_6.SelectedIndexChanged
        Try
            ' Copies the third column of the chosen bank row into the text box, replacing anything
            ' typed there. Clearing it in the new-row handlers resets it for a fresh bank.
            txtperbanco_2.Text = cmbperbanco_6.SelectedItem(2).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cmbperbanco_6_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnAceptar_Click2(sender As Object, e As EventArgs) Handles TBtnAceptar.Click
        Dim tabla As DataTable = New DataTable
        Dim i As Integer
        Try
            ' When the TPV box is checked, every other person still flagged is found and set to 0
            ' one row at a time, so afterwards no other person holds the flag. This handler does
            ' not write the flag for the current person.
            If text_4.Checked = True Then
                tabla = NGFicha.EjecutarSelect("SELECT * FROM Personal WHERE PredeterminadoTPV=1 and idPersonal<>" & idTabla)
                If tabla.Rows.Count > 0 Then
                    For i = 0 To tabla.Rows.Count - 1
                        NGFicha.EjecutarSQL(" UPDATE Personal SET    PredeterminadoTPV=0  WHERE idPersonal=" & tabla.Rows(i).Item("idPersonal").ToString)
                    Next
                End If
            End If
            ' Runs whether or not the box is checked. An exception in the queries skips it, so the
            ' form stays open.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnAceptar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnCerrar_Click2(sender As Object, e As EventArgs) Handles TBtnCerrar.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnCerrar_Click2", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub TBtnNuevo_Click(sender As Object, e As EventArgs) Handles TBtnNuevo.Click
        Try
            ' Resets the controls of whichever relation is active. The relation name is
            ' upper-cased, so its case does not matter.
            Select Case tablaRel.ToUpper.ToString
                Case "PERBANCO"
                    ' If the box was unchecked, this raises CheckedChanged, which clears
                    ' Predeterminado on the person's other bank rows using the current idTablaRel.
                    chkperbanco_7.Checked = True
                    txtperbanco_2.Text = ""
                Case "PERANEXO"
                    txtperanexo_3.Visible = False
                    lblperanexo.Visible = False
                Case "PERCONTACTO"
                    txtpercontacto_3.Visible = False
                    lblcontacto.Visible = False
                Case "PERDOMICILIO"
                    chkperdomicilio_7.Checked = True
                Case "PERNOMINAS"
                    cargarBancoPred()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TBtnNuevo_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    '------------------------------
    Private Sub TDBGrid1_RowColChange_1(sender As Object, e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles TDBGrid1.RowColChange
        Dim tabla As DataTable = New DataTable
        Dim valor As Integer
        Dim multi As Integer
        Dim resu As Integer
        Dim resul As Integer
        Try
            ' Not while RefrescarGrid loads another relation: dt and idTablaRel are still the previous one's.
            If TDBGrid1.DataSource IsNot dt Then Exit Sub
            ' Unlike the upper-case switches in the new-row handlers, these names are compared
            ' exactly in lower case.
            Select Case tablaRel
                Case "percliente"
                    tabla.Columns.Clear()
                    ' Client relation: months from the start date (_2) to _3 go into _6, then
                    ' months from _2 to _9 go into _5. Each field is updated only if its query
                    ' returned a row.
                    tabla = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_3.Value.ToShortDateString, tablaRel, idTablaRel)
                    If tabla.Rows.Count > 0 Then
                        txtpercliente_6.Text = tabla.Rows(0).Item(0).ToString
                    End If
                    tabla.Columns.Clear()
                    tabla = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_9.Value.ToShortDateString, tablaRel, idTablaRel)
                    If tabla.Rows.Count > 0 Then
                        txtpercliente_5.Text = tabla.Rows(0).Item(0).ToString
                    End If

                Case "percontrato"
                    tabla = CalculoDiferencialFechas("day", Me.txtpercontrato_3.Value.ToShortDateString, Me.txtpercontrato_4.Value.ToShortDateString, tablaRel, idTablaRel)

                    If tabla.Rows.Count > 0 Then
                        If Not tabla.Rows(0).Item(0) Is System.DBNull.Value Then
                            valor = CInt(tabla.Rows(0).Item(0).ToString)
                            ' Turns days into months of 30 days, rounding a remainder over 15
                            ' upward. 75 days gives 2 remainder 15, so 2 months; 76 days gives 2
                            ' remainder 16, so 3 months.
                            resu = CInt(Int(CDbl(valor) / 30))
                            resul = valor Mod 30
                            ' The two Ifs together cover every remainder, so multi is always set
                            ' before it is displayed.
                            If resul <= 15 Then
                                multi = resu
                            End If
                            If resul > 15 Then
                                multi = resu + 1
                            End If
                            Me.txtpercontrato_5.Text = multi
                        End If
                    End If
                Case "pervacaciones"
                    tabla = CalculoDiferencialFechas("day", Me.txtpervacaciones_2.Value.ToShortDateString, Me.txtpervacaciones_3.Value.ToShortDateString, tablaRel, idTablaRel)
                    If tabla.Rows.Count > 0 Then
                        ' Adds 1 so both end dates are counted: from the 1st to the 5th, DATEDIFF
                        ' gives 4 and the field shows 5 days. The same start and end date gives 1.
                        Me.txtpervacaciones_4.Text = (CInt(tabla.Rows(0).Item(0)) + 1).ToString
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_RowColChange_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the row-change calculations on demand, without the data-source guard, so it always
    ''' uses the current relation and row.
    ''' </summary>
    Private Sub TDBGrid1_DoubleClick_1(sender As Object, e As EventArgs) Handles TDBGrid1.DoubleClick
        Dim tabla As DataTable = New DataTable
        Try
            Select Case tablaRel
                Case "percliente"
                    tabla.Columns.Clear()
                    tabla = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_3.Value.ToShortDateString, tablaRel, idTablaRel)
                    If tabla.Rows.Count > 0 Then
                        txtpercliente_6.Text = tabla.Rows(0).Item(0).ToString
                    End If
                    tabla.Columns.Clear()
                    tabla = CalculoDiferencialFechas("month", txtpercliente_2.Value.ToShortDateString, txtpercliente_9.Value.ToShortDateString, tablaRel, idTablaRel)
                    If tabla.Rows.Count > 0 Then
                        txtpercliente_5.Text = tabla.Rows(0).Item(0).ToString
                    End If
                Case "percontrato"
                    ' Here the contract length is worked out from days with the same 30-day
                    ' rounding as on row change.
                    tabla = CalculoDiferencialFechas("day", txtpercontrato_3.Value.ToShortDateString, txtpercontrato_4.Value.ToShortDateString, tablaRel, idTablaRel)
                    If tabla.Rows.Count > 0 AndAlso Not tabla.Rows(0).Item(0) Is System.DBNull.Value Then
                        Dim dias As Integer = CInt(tabla.Rows(0).Item(0).ToString)
                        ' Same rounding written inline. 46 days gives Int(46/30) = 1 plus 1
                        ' because 16 > 15, so 2 months; 45 days gives 1.
                        txtpercontrato_5.Text = (CInt(Int(dias / 30)) + If(dias Mod 30 > 15, 1, 0)).ToString
                    End If
                Case "pervacaciones"
                    tabla = CalculoDiferencialFechas("day", txtpervacaciones_2.Value.ToShortDateString, txtpervacaciones_3.Value.ToShortDateString, tablaRel, idTablaRel)
                    If tabla.Rows.Count > 0 Then
                        'calculo de fechas de vacaciones
                        txtpervacaciones_4.Text = (CInt(tabla.Rows(0).Item(0)) + 1).ToString
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TDBGrid1_DoubleClick_1", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnNuevaRela_Click(sender As Object, e As EventArgs) Handles btnNuevaRela.Click
        Try
            llamadabtn = False
            ' Mirrors the toolbar New handler, except that vacations set llamadabtn and payroll
            ' loads nothing.
            Select Case tablaRel.ToUpper
                Case "PERVACACIONES"
                    llamadabtn = True
                Case "PERBANCO"
                    ' As on the toolbar, checking the box can raise CheckedChanged and clear the
                    ' other bank defaults.
                    chkperbanco_7.Checked = True
                    txtperbanco_2.Text = ""
                Case "PERANEXO"
                    txtperanexo_3.Visible = False
                    lblperanexo.Visible = False
                Case "PERCONTACTO"
                    txtpercontacto_3.Visible = False
                    lblcontacto.Visible = False
                Case "PERDOMICILIO"
                    chkperdomicilio_7.Checked = True
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "btnNuevaRela_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' One handler serves six search buttons. Each button's Tag names the search case, and the
    ''' button is stored so Activated can reopen the same search.
    ''' </summary>
    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarCliente_.Click, BtnBuscarPuesto.Click, BtnBuscarProyecto_PerCliente.Click, BtnBuscarCliente_PerCliente.Click, BtnBuscarTipBanco.Click, KryptonButton1.Click
        Try
            ultimoBoton = DirectCast(sender, KryptonButton)
            LanzarVentanaBusqueda(DirectCast(sender, KryptonButton).Tag.ToString, DirectCast(sender, KryptonButton))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Busqueda_Click", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub LanzarVentanaBusqueda(nombretabla As String, boton As KryptonButton)
        Dim ventanaBuscar As PREHerramientaBuscar.FRMBuscar
        Try
            ' Stored before the window opens so Activated can relaunch it with the same case.
            casoBusqueda = nombretabla
            ' The container passed to the search window depends on where the button sits. Buttons
            ' in a splitter panel use SplitContainer2 and add an extra False argument; buttons on
            ' a tab page use JTab.
            If TypeOf boton.Parent Is System.Windows.Forms.SplitterPanel Then
                ventanaBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, CInt(idUsuario), False, idTabla, Nothing)
            ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
                ventanaBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, CInt(idUsuario), idTabla, Nothing)
            Else
                ' A button under any other parent gets no window object, and Nothing is passed to
                ' AbrirVentana.
                ventanaBuscar = Nothing
            End If
            NGGeneral.AbrirVentana(ventanaBuscar, Me, NEGGeneral.General.tipoFormulario.Buscador)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "LanzarVentanaBusqueda", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Permite definir el valor de la ficha con conexion contra la bd
    ''' Según el valor obtenido modificará automaticamente los demás registros de la base de datos
    ''' </summary>
    Private Sub chkperbanco_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkperbanco_7.CheckedChanged
        Try
            ' Checking the box makes this row the person's only default bank by clearing the flag
            ' on the others. The relation name is upper-cased before it is put into the UPDATE.
            If chkperbanco_7.Checked = True Then
                Update_CheckPredeterminado(tablaRel.ToUpper, True, idTablaRel)
            End If
            ' With False, Update_CheckPredeterminado writes nothing, so unchecking leaves the
            ' other rows as they are.
            If chkperbanco_7.Checked = False Then
                Update_CheckPredeterminado(tablaRel.ToUpper, False, idTablaRel)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "chkperbanco_7_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
End Class

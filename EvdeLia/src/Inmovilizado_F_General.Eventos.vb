' Drives the detail form for an asset record and its related tabs. The inherited value tablaRel
' names the active related table, and it decides which personnel or supplier lookup controls are
' shown, hidden or cleared. Three combo handlers switch between a personnel lookup and a supplier
' lookup. Search buttons open a search window and remember which button was pressed, so the
' Activated handler can reopen the same search when the form comes back from a search. Accept and
' close either refresh the calling list's grid or flag the calling form as opened from a search.
' Two handlers keep the annex total, including tax, in step with the amount and the tax rate.
#Region "Importaciones"
Imports System.Windows.Forms
Imports PREFormFicha.FormFicha
Imports CLPTextBox.TextBoxEx
Imports ComponentFactory.Krypton.Toolkit


Imports NEGGeneral.General
Imports NEGFichas.General
#End Region

Partial Public Class Inmovilizado_F_General

    Inherits PREFormFicha.FormFicha

    ''' <summary>
    ''' Helper used to resolve related form names (DameNombres) and to open child windows
    ''' (AbrirVentana).
    ''' </summary>
    Private negGeneral As NEGGeneral.General
    ''' <summary>
    ''' Last search button pressed. Activated reads it to relaunch the same search after the form
    ''' regains focus from a search.
    ''' </summary>
    Dim ultimoBoton As KryptonButton
    ''' <summary>
    ''' Used to reload a combo after a new row has been added through its context menu.
    ''' </summary>
    Dim NegFicha As NEGFichas.General
    ''' <summary>
    ''' Tax rate text taken from column 2 of the selected row in cmbinmanexo_8. It is kept between
    ''' the two total handlers.
    ''' </summary>
    Dim tipiva As String
    ''' <summary>
    ''' Holds the computed total as a String, so the Double result is converted on assignment and
    ''' again formatted for display.
    ''' </summary>
    Dim tot As String

    ''' <summary>
    ''' Shows or hides the personnel controls and the supplier controls of the breakdown-control tab
    ''' together, for example to hide both before a new relation row is entered.
    ''' </summary>
    Private Sub EstadoControlAveria(ByVal est As Boolean)
        BtnBuscarPersonal.Visible = est
        lblEstadoPer.Visible = est
        txtinmcontrolaveria_8.Visible = est
        personal_1.Visible = est
        BtnBuscarProvedor.Visible = est
        LblEstadoProv.Visible = est
        proveedor2_1.Visible = est
        txtinmcontrolaveria_7.Visible = est

    End Sub
    Private Sub EstadoInmMantenimiento(ByVal est As Boolean)
        BtnBucarPersonal2.Visible = est
        lblEnlazador2.Visible = est
        personal2_1.Visible = est
        txtinmmantenimiento_6.Visible = est
        BtnBuscarProveedor2.Visible = est
        lblenlazador3.Visible = est
        proveedor3_1.Visible = est
        txtinmmantenimiento_7.Visible = est

    End Sub
    Private Sub EstadoRealMantenimiento(ByVal est As Boolean)
        txtinmrealmantenimiento_5.Visible = est
        txtinmrealmantenimiento_6.Visible = est
        BtnBuscarPersonal_InmReal.Visible = est
        BtnBuscarProveedor_InmReal.Visible = est
        lblinmreal.Visible = est
        personal_2.Visible = est
        proveedor_2.Visible = est
        lblinmreal1.Visible = est

    End Sub
    ''' <summary>
    ''' Applies the show/hide state only to the controls of the table named by tablaRel. Any other
    ''' value of tablaRel leaves every control unchanged.
    ''' </summary>
    Private Sub EstadoCajas(ByVal est As Boolean)


        Select Case tablaRel

            Case "inmmantenimiento"
                EstadoInmMantenimiento(est)

            Case "inmcontrolaveria"
                EstadoControlAveria(est)

            Case "inmrealmantenimiento"
                EstadoRealMantenimiento(est)

        End Select

    End Sub

    ''' <summary>
    ''' Clears the code and name boxes of the active relation only when est is True; False does
    ''' nothing. For example, with tablaRel "inmcontrolaveria" it empties txtinmcontrolaveria_7/_8,
    ''' personal_1 and proveedor2_1.
    ''' </summary>
    Private Sub CajasVacias(ByVal est As Boolean)
        If est = True Then
            Select Case tablaRel
                Case "inmmantenimiento"

                    txtinmmantenimiento_7.Text = ""
                    txtinmmantenimiento_6.Text = ""

                    personal2_1.Text = ""
                    proveedor3_1.Text = ""
                Case "inmcontrolaveria"
                    txtinmcontrolaveria_7.Text = ""
                    txtinmcontrolaveria_8.Text = ""

                    personal_1.Text = ""
                    proveedor2_1.Text = ""

                Case "inmrealmantenimiento"
                    txtinmrealmantenimiento_5.Text = ""
                    txtinmrealmantenimiento_6.Text = ""

                    personal_2.Text = ""
                    proveedor_2.Text = ""

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Finds out which base class the caller form uses, then marks that open form as reopened from
    ''' a search. A fresh instance of the caller's type is created only to read its tipoFormulario.
    ''' That type name is the assembly name plus the name DameNombres returns for
    ''' NomFormularioLlamador with tipNombre.formFicha.
    ''' </summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim f As New PREFormTabla.frmTabla
        f = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & negGeneral.DameNombres(NomFormularioLlamador, tipNombre.formFicha)).Unwrap()

        ' The open caller is fetched from OpenForms by name and cast to the class that matches the
        ' type string. An unrecognised type string sets nothing.
        Select Case f.tipoFormulario
            Case "normal"
                DirectCast(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
            Case "financiero"
                DirectCast(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
            Case "simple"
                DirectCast(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
        End Select
    End Sub
    ''' <summary>
    ''' Disables the MDI button bar while this form is active.
    ''' </summary>
    Private Sub Inmovilizado_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        MenuMdi.krBotonesMDI.Enabled = False
        ' Relaunches the remembered search only once per return. The flag is reset right after, so
        ' a later activation does nothing unless a search sets the flag again.
        If (abiertoDesdeBusqueda = True AndAlso ultimoBoton IsNot Nothing AndAlso ultimoBoton.Name <> "") Then
            LanzarVentanaBusqueda(casoBusqueda, ultimoBoton)

            abiertoDesdeBusqueda = False
        End If
    End Sub
    ''' <summary>
    ''' Context-menu handler shared by the ComboBoxEx controls. The clicked combo is found through
    ''' SourceControl, and its CbBuscarEntidad gives the table name.
    ''' </summary>
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked

        Dim tabla As String
        Dim CBox As New CLPComboBox.ComboBoxEx
        Dim camp1, camp2 As String


        tabla = DirectCast(DirectCast(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        'cbox es la combo de la vista
        camp1 = "id" & tabla

        camp2 = "des" & tabla

        CBox = DirectCast(DirectCast(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)

        Dim valorClave As String = "SELECT *  FROM " & tabla & ""

        Select Case e.ClickedItem.Name

            ' Only the "new" item is handled; other menu items do nothing.
            Case "NuevoMenuItem"

                Dim Formulario As New PreFormTablaTipo.FormTablaTipo(tabla, Me.Width, Me.Height, Me.Top)
                Formulario.ShowInTaskbar = False
                Formulario.Dock = DockStyle.Fill
                Formulario.Owner = Me
                ' ShowDialog blocks until the table editor closes, so the reload on the next line
                ' already sees rows added there.
                Formulario.ShowDialog()
                NegFicha.CargarCombo(tabla, camp1, camp2, 0, CBox, 0, 0)

        End Select

    End Sub


    ''' <summary>
    ''' Breakdown-control type combo. The boxes are cleared first, so switching type never keeps a
    ''' code from the other kind of lookup.
    ''' </summary>
    Private Sub cmbinmcontrolaveria_6_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbinmcontrolaveria_6.SelectedIndexChanged

        Dim idct As Integer
        Dim tct As String

        CajasVacias(True)
        ' Column 0 of the selected row is the id. Id 0 leaves visibility as it is.
        If Not cmbinmcontrolaveria_6.SelectedItem(0) = 0 Then
            ' Column 1 text is compared in upper case: "INTERNA" shows the personnel lookup,
            ' "EXTERNA" shows the supplier lookup, "NO DEFINIDO" hides both. Any other text
            ' changes nothing.
            If cmbinmcontrolaveria_6.SelectedItem(1).ToString.ToUpper = "INTERNA" Then
                BtnBuscarProvedor.Visible = False
                proveedor2_1.Visible = False
                txtinmcontrolaveria_7.Visible = False

                'eventos inflados---------------
                BtnBuscarPersonal.Visible = True
                lblEstadoPer.Visible = True
                LblEstadoProv.Visible = False
                txtinmcontrolaveria_8.Visible = True
                personal_1.Visible = True
                lblEstadoPer.Text = "Nombre Personal"

            ElseIf cmbinmcontrolaveria_6.SelectedItem(1).ToString.ToUpper = "EXTERNA" Then

                BtnBuscarPersonal.Visible = False
                txtinmcontrolaveria_8.Visible = False
                personal_1.Visible = False

                'eventos inflados-------------
                BtnBuscarProvedor.Visible = True
                lblEstadoPer.Visible = False
                LblEstadoProv.Visible = True
                proveedor2_1.Visible = True
                txtinmcontrolaveria_7.Visible = True
                LblEstadoProv.Text = "Nombre Proveedor"
            ElseIf cmbinmcontrolaveria_6.SelectedItem(1).ToString.ToUpper = "NO DEFINIDO" Then

                BtnBuscarPersonal.Visible = False
                txtinmcontrolaveria_8.Visible = False
                personal_1.Visible = False

                'eventos inflados-------------
                BtnBuscarProvedor.Visible = False
                lblEstadoPer.Visible = False
                LblEstadoProv.Visible = False
                proveedor2_1.Visible = False
                txtinmcontrolaveria_7.Visible = False

            End If

        End If
    End Sub

    ''' <summary>
    ''' Maintenance type combo. Unlike the breakdown combo it decides by id in column 0: 1 shows the
    ''' personnel lookup and 2 shows the supplier lookup.
    ''' </summary>
    Private Sub cmbinmmantenimiento_4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbinmmantenimiento_4.SelectedIndexChanged

        Dim idma As Integer
        Dim tma As String

        CajasVacias(True)

        If Not cmbinmmantenimiento_4.SelectedItem(0) = 0 Then

            If cmbinmmantenimiento_4.SelectedItem(0) = 1 Then
                BtnBuscarProveedor2.Visible = False
                proveedor3_1.Visible = False
                txtinmmantenimiento_7.Visible = False
                'eventos inflados-------------
                BtnBucarPersonal2.Visible = True
                lblEnlazador2.Visible = True
                lblenlazador3.Visible = False
                personal2_1.Visible = True
                txtinmmantenimiento_6.Visible = True
                'eventos inflados-------------
                lblEnlazador2.Text = "Nombre Personal"

            ElseIf cmbinmmantenimiento_4.SelectedItem(0) = 2 Then

                BtnBucarPersonal2.Visible = False

                personal2_1.Visible = False
                txtinmmantenimiento_6.Visible = False

                BtnBuscarProveedor2.Visible = True
                lblEnlazador2.Visible = False

                'eventos inflados-------------
                lblenlazador3.Visible = True
                proveedor3_1.Visible = True
                txtinmmantenimiento_7.Visible = True
                'eventos inflados-------------

                lblenlazador3.Text = "Nombre Proveedor"


            ElseIf cmbinmmantenimiento_4.SelectedItem(0) = 0 Then

                BtnBucarPersonal2.Visible = False

                personal2_1.Visible = False
                txtinmmantenimiento_6.Visible = False

                BtnBuscarProveedor2.Visible = False
                lblEnlazador2.Visible = False

                'eventos inflados-------------
                lblenlazador3.Visible = False
                proveedor3_1.Visible = False
                txtinmmantenimiento_7.Visible = False
                'eventos inflados-------------


            End If

        End If
    End Sub


    ''' <summary>
    ''' Performed-maintenance type combo, following the same id scheme: 1 for personnel, 2 for
    ''' supplier.
    ''' </summary>
    Private Sub cmbinmrealmantenimiento_4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbinmrealmantenimiento_4.SelectedIndexChanged

        Dim idmr As Integer
        Dim tmr As String

        CajasVacias(True)

        If Not cmbinmrealmantenimiento_4.SelectedItem(0) = 0 Then
            If cmbinmrealmantenimiento_4.SelectedItem(0) = 1 Then
                BtnBuscarProveedor_InmReal.Visible = False
                proveedor_2.Visible = False
                txtinmrealmantenimiento_6.Visible = False
                'eventos inflados-------------
                BtnBuscarPersonal_InmReal.Visible = True
                lblinmreal.Visible = True
                lblinmreal1.Visible = False
                personal_2.Visible = True
                txtinmrealmantenimiento_5.Visible = True
                lblinmreal.Text = "Nombre Personal"
            ElseIf cmbinmrealmantenimiento_4.SelectedItem(0) = 2 Then


                BtnBuscarProveedor_InmReal.Visible = True
                proveedor_2.Visible = True

                txtinmrealmantenimiento_6.Visible = True
                lblinmreal.Visible = False

                'eventos inflados-------------
                lblinmreal1.Visible = True

                lblinmreal1.Text = "Nombre Proveedor"

                BtnBuscarPersonal_InmReal.Visible = False

                personal_2.Visible = False


            ElseIf cmbinmrealmantenimiento_4.SelectedItem(0) = 0 Then


                BtnBuscarProveedor_InmReal.Visible = False
                proveedor_2.Visible = False

                txtinmrealmantenimiento_6.Visible = False

                lblinmreal.Visible = False
                'eventos inflados-------------
                lblinmreal1.Visible = False


                BtnBuscarPersonal_InmReal.Visible = False

                personal_2.Visible = False


            End If
        End If
    End Sub


    ''' <summary>
    ''' Accept: when the form was opened from the list, that list's grid is refreshed so it shows
    ''' the saved row. When it was opened from a search, the caller form is flagged instead. The
    ''' form closes in both cases.
    ''' </summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If abiertoDesdeBusqueda = False Then
            Dim nombreFormulario As String
            ' DameNombres with 3 maps this form's name to the name of its list form.
            nombreFormulario = negGeneral.DameNombres(Me.Name, 3)

            ' Expects that list form to be open and to be a PREFormTablaAdvGrid.frmTabla. The cast
            ' fails otherwise.
            With DirectCast(My.Application.OpenForms.Item(nombreFormulario), PREFormTablaAdvGrid.frmTabla)
                .RefrescarGridDesdeFicha()


            End With

        Else ' codigo para devolver la fila seleccionada desde la ventana de busqueda
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()

    End Sub
    ''' <summary>
    ''' Close: only the search case needs work, flagging the caller. No grid refresh is done here.
    ''' </summary>
    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If abiertoDesdeBusqueda = True Then
            AbrirFormularioLLamadorBusqueda()


        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' New record: for the three relation tables the lookup controls are hidden and then emptied.
    ''' Other tables are left alone.
    ''' </summary>
    Private Sub TBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case tablaRel
            Case "inmmantenimiento"
                EstadoCajas(False)
                CajasVacias(True)


            Case "inmcontrolaveria"
                EstadoCajas(False)
                CajasVacias(True)

            Case "inmrealmantenimiento"
                EstadoCajas(False)
                CajasVacias(True)

        End Select
    End Sub
    ' Ventana de Busqueda
    Private Sub Busqueda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
    BtnBuscarProvedor.Click, _
    BtnBuscarPersonal.Click, _
    BtnBuscarProveedor2.Click, _
    BtnBucarPersonal2.Click, _
    BtnBuscarInmMantenimiento.Click, _
    BtnBuscarProveedor_InmReal.Click, _
    BtnBuscarPersonal_InmReal.Click
        ' Stored before launching so that Activated can repeat this exact search. The button's Tag
        ' carries the table name to search.
        ultimoBoton = sender
        LanzarVentanaBusqueda(DirectCast(sender, KryptonButton).Tag.ToString, sender)

    End Sub

    ''' <summary>
    ''' Supplier search for the annex tab. It clears the annex boxes before searching, so a new
    ''' supplier never keeps the old invoice or delivery-note data.
    ''' </summary>
    Private Sub BusquedaProveedor(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarProveedor.Click

        LimpiarCajasAnexo()
        ultimoBoton = sender

        LanzarVentanaBusqueda(DirectCast(sender, KryptonButton).Tag.ToString, sender)

    End Sub

    Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As KryptonButton)
        ' casoBusqueda keeps the table name so that Activated relaunches the same search.
        casoBusqueda = nombretabla
        Dim formBuscar As PREHerramientaBuscar.FRMBuscar

        ' The container passed to the search window depends on where the button sits. A
        ' SplitterPanel parent uses SplitContainer2 with the extra True flag. A Janus tab page
        ' parent uses JTab.
        If TypeOf boton.Parent Is SplitterPanel Then
            formBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            formBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            formBuscar = Nothing
        End If
        negGeneral.AbrirVentana(formBuscar, Me, tipoFormulario.VentanasAdicionales)
    End Sub


    ''' <summary>
    ''' Invoice search for the supplier typed in txtinmanexo_2. An empty box shows a message
    ''' instead.
    ''' </summary>
    Private Sub BtnBuscarFaCompra_Inm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarFaCompra_Inm.Click

        Dim formBuscar As PREHerramientaBuscar.FRMBuscar
        Dim sqlCadena As String
        Dim anexo2 As Integer

        If txtinmanexo_2.Text <> "" Then
            ' The text is converted implicitly to Integer, so a non-numeric code raises a
            ' conversion error here.
            anexo2 = txtinmanexo_2.Text
            ' For supplier 15 this builds "EXEC PBuscar_facompraprov  15,''", with an empty second
            ' argument.
            sqlCadena = "EXEC PBuscar_facompraprov  " & anexo2 & ",''"
            formBuscar = New PREHerramientaBuscar.FRMBuscar(sqlCadena, BtnBuscarFaCompra_Inm.Tag.ToString, JTab, tablaRel, Nothing)
            negGeneral.AbrirVentana(formBuscar, Me, tipoFormulario.VentanasAdicionales)

        Else

            MessageBox.Show("Antes de escoger una Factura debe escoger un Proveedor", "Busqueda Factura", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    ' Configuracion Pestaña Anexos
    Private Sub BtnBuscarAlCompra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarAlCompra.Click

        Dim formBuscar As PREHerramientaBuscar.FRMBuscar
        Dim sqlCadena As String
        Dim anexo2 As Integer

        If txtinmanexo_2.Text <> "" Then
            anexo2 = txtinmanexo_2.Text
            sqlCadena = "EXEC PBuscar_alcompracabproveedor " & anexo2 & ",''"
            formBuscar = New PREHerramientaBuscar.FRMBuscar(sqlCadena, BtnBuscarAlCompra.Tag.ToString, JTab, tablaRel, Nothing)
            negGeneral.AbrirVentana(formBuscar, Me, tipoFormulario.VentanasAdicionales)

        Else
            MessageBox.Show("Antes de escoger un Albarán debe escoger un Proveedor", "Busqueda Albarán", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    'TOTAL
    Private Sub txtinmanexo_7_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtinmanexo_7.KeyUp
        ' Recomputes the total on every key release, but only while tablaRel is "inmanexo".
        Select Case tablaRel
            Case "inmanexo"
                ' The rate is read before the amount is checked, so a tax row must be selected.
                tipiva = cmbinmanexo_8.SelectedItem(2).ToString
                If txtinmanexo_7.Text <> "" AndAlso IsNumeric(txtinmanexo_7.Text) Then
                    ' Worked example: amount 100 with a rate of 21 gives 100 + 100 * 21 / 100 =
                    ' 121. The rate is read from column 2 of the selected tax row as a percentage,
                    ' and the total only updates while the amount box holds a number.
                    tot = CDbl(txtinmanexo_7.Text) + CDbl(txtinmanexo_7.Text) * CDbl(tipiva) / 100
                    ' "{0}" formatting uses the current culture, so the decimal separator follows
                    ' the user's settings.
                    txtinmanexo_10.Text = String.Format("{0}", tot)
                End If
        End Select
    End Sub
    'TOTAL
    Private Sub cmbinmanexo_8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinmanexo_8.SelectedIndexChanged

        ' Same calculation run when the tax rate changes, so the total follows either input. An
        ' empty or non-numeric amount leaves the previous total in place.
        Select Case tablaRel
            Case "inmanexo"
                tipiva = cmbinmanexo_8.SelectedItem(2).ToString
                If txtinmanexo_7.Text <> "" AndAlso IsNumeric(txtinmanexo_7.Text) Then
                    tot = CDbl(txtinmanexo_7.Text) + CDbl(txtinmanexo_7.Text) * CDbl(tipiva) / 100
                    txtinmanexo_10.Text = String.Format("{0}", tot)
                End If
        End Select

    End Sub
    ''' <summary>
    ''' New-relation button. It resets the lookup controls in the same way as the New toolbar
    ''' button.
    ''' </summary>
    Private Sub btnNuevaRela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case tablaRel
            Case "inmmantenimiento"
                EstadoCajas(False)
                CajasVacias(True)


            Case "inmcontrolaveria"
                EstadoCajas(False)
                CajasVacias(True)

            Case "inmrealmantenimiento"
                EstadoCajas(False)
                CajasVacias(True)
        End Select


    End Sub
End Class

' Handles the search and lookup-table actions of a record form and decides what happens to the
' form that opened it when this one closes. Clicking a search button remembers that button and its
' table in ultimoBoton and casoBusqueda. When the form is activated again with
' abiertoDesdeBusqueda set, the same search window is reopened. Accept refreshes the grid of the
' related table form, or flags the caller as opened from search, and then closes. The combo
' context menu opens the combo's table for editing and then reloads that combo.
Imports PREFormFicha.FormFicha
Imports NEGGeneral.General
Imports NEGGeneral.General.tipNombre
Imports NEGGeneralAdvGrid.GeneralAdvGrid
Imports NEGFichas.General


Public Class EquiMedic_F_General

    Private negocioGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Starts as an unnamed button, so its Name stays empty until a search button is clicked; the
    ''' Activated handler relies on that empty name to skip relaunching a search.
    ''' </summary>
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Dim NegFicha As New NEGFichas.General

    '<summary>
    ' Abre la instancia del Formulario que abrio la ventana de la ficha actual
    '</summary>
    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim frm As PREFormTabla.frmTabla
        ' The table form is created only to read tipoFormulario, which chooses the ficha class the
        ' caller is cast to; it is disposed afterwards.
        frm = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString() & "." & negocioGeneral.DameNombres(Me.NomFormularioLlamador, NEGGeneral.General.tipNombre.FormularioTabla)).Unwrap(), PREFormTabla.frmTabla)
        ' Any other tipoFormulario value leaves the caller unchanged.
        Select Case frm.tipoFormulario
            Case "normal"
                CType(My.Application.OpenForms.Item(Me.NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
            Case "financiero"
                CType(My.Application.OpenForms.Item(Me.NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
            Case "simple"
                CType(My.Application.OpenForms.Item(Me.NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
        End Select
        frm.Dispose()
    End Sub

    Private Sub EquiMedic_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMDI.krBotonesMDI.Enabled = False

        ' Relaunches only after at least one search button has been clicked.
        If Me.abiertoDesdeBusqueda = True And Not ultimoBoton.Name = "" Then

            Me.LanzarVentanaBusqueda(Me.casoBusqueda, Me.ultimoBoton)
            ' Cleared so later activations do not keep reopening the search window.
            Me.abiertoDesdeBusqueda = False
        End If
    End Sub

    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim cmb As New CLPComboBox.ComboBoxEx
        Dim comboTabla As String
        Dim nombreId As String
        Dim nombreDes As String
        'Se guarda el nombre de la tabla del combo que ha lanzado el evento del cmenu
        comboTabla = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        ' En la BD los campos se llaman id + nombreTABLA = idTabla, des + nombreTABLA = desTabla
        nombreId = "id" & comboTabla
        ' For a combo whose CbBuscarEntidad is "Tipo", the fields become idTipo and desTipo.
        nombreDes = "des" & comboTabla
        ' se construye una sentencia para rellenar el combo que ha lanzado el evento    
        cmb = CType(CType(sender, System.Windows.Forms.ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        Dim consulta As String
        consulta = "SELECT *  FROM " & comboTabla & ""
        Dim origen As String = e.ClickedItem.Name
        ' Only the "NuevoMenuItem" entry does anything; other items are ignored.
        Select Case origen
            Case Is = "NuevoMenuItem"
                Dim formulario As New PreFormTablaTipo.FormTablaTipo(comboTabla, Me.Width, Me.Height, Me.Top)
                formulario.ShowInTaskbar = False
                formulario.Dock = System.Windows.Forms.DockStyle.Fill
                formulario.Owner = Me
                ' ShowDialog blocks until the table editor closes, so the reload below sees the
                ' edits.
                formulario.ShowDialog()
                formulario.Dispose()
                'despues de editar la tabla actualizamos el combo que la ha llamado
                NegFicha.CargarCombo(comboTabla, nombreId, nombreDes, 0, cmb, tipoConsulta.ComboAyuda, tipoAcceso.Normal)
        End Select
    End Sub

    '<summary>
    ' Evento de los botones Aceptar de la ficha. Cierra la ficha actual y la abierta 
    ' desde el formulario de busqueda y actualiza sus datos
    ' Elimina la instancia del formulario de busqueda
    '</summary>
    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' When not opened from search, the table form is looked up among open forms by the name
        ' derived from this form's name, and its grid is refreshed.
        If Me.abiertoDesdeBusqueda = False Then
            CType(My.Application.OpenForms.Item(Me.negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.FormularioTabla)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
        Else
            Me.AbrirFormularioLLamadorBusqueda()
        End If


        Me.Close()
    End Sub

    Private Sub TBtnCerrar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        If Me.abiertoDesdeBusqueda = True Then
            Me.AbrirFormularioLLamadorBusqueda()
        Else

        End If
        ' The form closes in both branches.
        Me.Close()
    End Sub

    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarInmovlizado.Click, BtnBuscarPersonal.Click
        Me.ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        ' The button's Tag holds the name of the table to search.
        Me.LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub

    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        ' Stored so the Activated handler can repeat the same search.
        Me.casoBusqueda = nombretabla
        Dim formBuscar As PREHerramientaBuscar.FRMBuscar
        ' The button's parent picks where the search window is placed: SplitContainer2 for a
        ' splitter panel, JTab for a tab page; only the splitter call passes the extra True
        ' argument.
        If TypeOf boton.Parent Is SplitterPanel Then
            formBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer2, Me.tablaRel, dtSeguridadUsuarioFicha, CInt(idUsuario), True, 0, Nothing)
        ElseIf TypeOf boton.Parent Is Janus.Windows.UI.Tab.UITabPage Then
            formBuscar = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.JTab, Me.tablaRel, dtSeguridadUsuarioFicha, CInt(idUsuario), 0, Nothing)
        Else
            formBuscar = Nothing
        End If
        negocioGeneral.AbrirVentana(formBuscar, Me, NEGGeneral.General.tipoFormulario.FormularioFicha)
    End Sub

End Class

' A detail form built on FormFicha that opens a search window from a button, lets the user add
' entries to lookup combos through a context menu, shows help topics on F1 and closes from its
' toolbar buttons. The search button records itself in ultimoBoton before the search opens, and
' the Activated handler later uses that record to clear abiertoDesdeBusqueda.
Imports PREFormFicha
Imports PREHerramientaBuscar
Imports CLPComboBox
Imports CLPTextBox
Public Class SegProceso_F_General
    Inherits FormFicha
#Region "DECLARACIONES"
    Private negocioGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Holds the button that last started a search, so Activated can tell from its Name whether a
    ''' search was launched.
    ''' </summary>
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
#End Region
    Private Sub SegProceso_F_General_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' The flag is cleared only when it is set and the stored button has a name.
        If abiertoDesdeBusqueda And ultimoBoton.Name <> "" Then abiertoDesdeBusqueda = False
    End Sub
    Dim NegFicha As New NEGFichas.General
    Private Sub CMCombo_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim tablaAconsultar As String
        Dim comboActivado As New ComboBoxEx
        Dim consulta As String
        Dim tablaNombre As String
        Dim tablaId As String
        Dim FormGestionTablaTipo As PREFormTablaTipo.FormTablaTipo
        tablaAconsultar = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx).CbBuscarEntidad
        ' Column names come from the combo's entity, so an entity "Tipo" gives idTipo and desTipo
        ' for reloading the combo.
        tablaId = "id" & tablaAconsultar
        tablaNombre = "des" & tablaAconsultar
        comboActivado = CType(CType(sender, ContextMenuStrip).SourceControl, ComboBoxEx)
        consulta = "SELECT *  FROM " & tablaAconsultar & ""
        ' Only NuevoMenuItem is handled; any other menu item does nothing.
        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                FormGestionTablaTipo = New PREFormTablaTipo.FormTablaTipo(tablaAconsultar, Me.Width, Me.Height, Me.Top)
                FormGestionTablaTipo.ShowInTaskbar = False
                FormGestionTablaTipo.Dock = DockStyle.Fill
                FormGestionTablaTipo.Owner = Me
                ' ShowDialog blocks until the table form closes, so the reload below sees rows
                ' added there.
                FormGestionTablaTipo.ShowDialog()
                FormGestionTablaTipo.Dispose()
                NegFicha.CargarCombo(tablaAconsultar, tablaId, tablaNombre, 0, comboActivado, NEGGeneral.General.tipoConsulta.SinEliminar, NEGGeneral.General.tipoAcceso.Usuario)
        End Select
    End Sub
    Private Sub Busqueda_Click(sender As Object, e As System.EventArgs) Handles BtnBuscarPersonal.Click
        ' Stored before the search opens so Activated can see that a search was started.
        ultimoBoton = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton)
        ' The button's Tag supplies the table name to search.
        LanzarVentanaBusqueda(CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, CType(sender, ComponentFactory.Krypton.Toolkit.KryptonButton))
    End Sub
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        Dim formBuscar As FRMBuscar

        'Lanza el formulario de busqueda general
        casoBusqueda = nombretabla
        ' The button's parent decides the container passed to the search: SplitContainer2 for a
        ' split panel, JTab for a tab page, otherwise Nothing.
        If TypeOf (boton.Parent) Is SplitterPanel Then
            formBuscar = New FRMBuscar(nombretabla, SplitContainer2, tablaRel, dtSeguridadUsuarioFicha, idUsuario, True, 0, Nothing)
        ElseIf TypeOf (boton.Parent) Is Janus.Windows.UI.Tab.UITabPage Then
            formBuscar = New FRMBuscar(nombretabla, JTab, tablaRel, dtSeguridadUsuarioFicha, idUsuario, 0, Nothing)
        Else
            formBuscar = Nothing
        End If
        negocioGeneral.AbrirVentana(formBuscar, Me, NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub
    Private Sub TBtnAceptar_Click2(sender As Object, e As System.EventArgs) Handles TBtnCerrar.Click, TBtnAceptar.Click
        Me.Close()
    End Sub
    Private Sub SegProceso_F_General_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Funcion que lanza ventana de ayuda al pulsar F1
        Dim tablaSeleccion As String
        If e.KeyCode = Keys.F1 Then
            ' While the toolbar is disabled, help depends on the selected tab and only
            ' segindicador has a topic.
            If KryptonPanelToolBarFicha.Enabled = False Then
                ' The key is lowercased so the tab-name comparison ignores case.
                tablaSeleccion = JTab.SelectedTab.Key.ToLower
                If tablaSeleccion = "segindicador" Then
                    Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3212")
                End If
            Else
                Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3211")
            End If
        End If
    End Sub
End Class

' Runs the MDI shell. It loads the user's table of permitted screens, builds the tray icon and its
' menu, and opens child windows from NavBar links, the window menus and the screen search.
' NavBarLinkItem is the hub: it finds the screen's row in dtSeguridadUsuario, activates a form
' already found by EstaAbierto, or else creates one by reflection from a DLL in the DLLEXTERNAS
' folder through CrearEnsamblado, CrearEnsambladoTabla or CrearEnsambladoEAExterna, and records it
' with itemAdd. The Cerrar, Nuevo, Modificar and Eliminar buttons follow that same table through
' ComprobarSeguridadNEM, and ventanaActiva resets them each time the active child changes.
' CargarDatosMenus has to fill the table before any link works, and the temporary table named by
' TablaTemporal is dropped on close, exit or user switch.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports PREFormTablaAdvGrid
Imports PREGestionConsultasAdvGrid
Imports PREEjecutarAccionAdvGrid
Imports PREFormFicha
Imports PREFormFichaFinanciero
Imports PREFormFichaSimple

Partial Public Class MenuMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Becomes True once the temporary table has been dropped. The closing handler and Salir_Click
    ''' check it and skip the drop when it is already True, while CierraTodasVentanas drops the
    ''' table and sets the flag without checking.
    ''' </summary>
    Public tablaTEMPeliminada As Boolean = False

    'Clases de negocio generales
    Public NEGGeneral As New NEGGeneral.General
    ''' <summary>
    ''' Data access used for the company parameters, the predefined-query lookup, the favourites and
    ''' the open-window records.
    ''' </summary>
    Public negFichas As New NEGFichas.General
    Protected TBtnPulsado As String = "" 'El ultimo botón pulsado

    ''' <summary>
    ''' Shared between calls. NavBarLinkItem sets it for type-10 screens and CrearEnsambladoTabla
    ''' sets it to the class name. TieneConsulta and CrearEnsambladoEAExterna read it, so it must
    ''' hold the right value before they run.
    ''' </summary>
    Public NombreForm As String
    ''' <summary>
    ''' When True, minimising hides the window so that only the tray icon remains. The sixth item of
    ''' the tray menu toggles it.
    ''' </summary>
    Public ocultarMinimizado As Boolean = False
    Public strConsulta As String
    ''' <summary>
    ''' Builds the menus and the security table, drops the temporary table and deletes records with
    ''' their relations.
    ''' </summary>
    Public NEGMenuMDI As New NEGMenuMDI.General
    ''' <summary>
    ''' Holds one row per screen the user may reach. Columns read across the class are idCfgCampo,
    ''' NombreInterno, NombreExterno, idCfgTipoCampo, idCfgTipoFicha, NombreEnsamblado, CargaTabla,
    ''' Crear, Modificar, Eliminar and Nivel, plus idCfgCampoPadre when present. Column 2 supplies
    ''' the window title text. NavBarLinkItem and buscarPantallas both change the filter on its
    ''' DefaultView.
    ''' </summary>
    Public dtSeguridadUsuario As New DataTable
    ''' <summary>
    ''' Set to True once CargarDatosMenus has filled the security table.
    ''' </summary>
    Public creado As Boolean
    ''' <summary>
    ''' The tray icon's menu, built by CargarIconoBarraTareas. Its item positions come from that
    ''' build order, and position 5 is the hide-when-minimised toggle.
    ''' </summary>
    Public ContextMenu1 As New ContextMenu

    Private iultimoMenu As Integer 'Para almacenar el último ToolStrip que se ha seleccionado
    Private iultimobtnAccion As Integer 'Para almacenar el último boton acción que se ha seleccionado
    ''' <summary>
    ''' Tray icon. A double click runs Restaurar_Click.
    ''' </summary>
    Public WithEvents NotifyIcon1 As New NotifyIcon
    ''' <summary>
    ''' Base window title. The caption of the current screen is appended after " - ".
    ''' </summary>
    Private titulo As String = My.Application.Info.Title

    ''' <summary>
    ''' After InitializeComponent the MdiClient, which is the control that hosts MDI children, sits
    ''' among Controls. Its MouseUp is hooked so that a right click on the empty window area opens
    ''' the window menu. BarManager1.ItemClick is also wired here, so every bar click goes to
    ''' BarManager1_ItemClick.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler BarManager1.ItemClick, AddressOf BarManager1_ItemClick
        For Each c As Control In Me.Controls
            If TypeOf c Is MdiClient Then AddHandler c.MouseUp, AddressOf MdiClient_MouseUp
        Next
    End Sub

    '********************************************************************
    ' FUNCION: Property _opcionMenu para obtener el valor de la opcion de menú
    '          seleccionada por el usuario.
    ' RECIBE: -
    ' DEVUELVE: opción de menú seleccionada por el usuario 
    '********************************************************************
    Public opcionMenu As String
    ''' <summary>
    ''' The user whose permissions, queries and favourites are used. It is passed to every created
    ''' form.
    ''' </summary>
    Public idUsuario As Integer
    ''' <summary>
    ''' Exposes opcionMenu as Object. The setter converts the value to String implicitly.
    ''' </summary>
    Public Property _opcionMenu As Object
        Get
            Return opcionMenu
        End Get
        Set(ByVal value As Object)
            opcionMenu = value
        End Set
    End Property
    ''' <summary>
    ''' Name of the session's temporary table. It is given to the security table's TableName and to
    ''' the query dialog, and it is dropped at the end.
    ''' </summary>
    Public TablaTemporal As String
    ''' <summary>
    ''' Id of this process, captured on load. FinalizarProcesos kills the process by this id, and
    ''' CrearEnsamblado passes it to forms whose constructor takes a DataTable.
    ''' </summary>
    Private IDPROCESO As Integer

    Private Sub MenuMDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The id is captured first, before any form can be created from CrearEnsamblado.
            IDPROCESO = Process.GetCurrentProcess.Id
            Me.Text = titulo
            ' Builds the tray menu. OcultarMinimizado_Click depends on the item positions this
            ' call fixes.
            CargarIconoBarraTareas()
            habilitarBarraAccion(True)
            ' Reads the cascade-delete flags before any Eliminar click can use them.
            cargarParametrosEmpresa()
            ' The first top menu opens: on BarMenus, or on krHorizontal when a derived shell
            ' loaded its menus there.
            If BarMenus.ItemLinks.Count > 0 Then
                ' PerformClick raises BarManager1.ItemClick for the first top menu. Because that
                ' item is a BarCheckItem, the click ends in mostrarGrupos.
                BarMenus.ItemLinks(0).Item.PerformClick(BarMenus.ItemLinks(0))
            ElseIf krHorizontal.Pages.Count > 0 Then
                ' The page Tag has the same "tipo|idCfgCampo" form as the Tag of a top menu item.
                mostrarGrupos(krHorizontal.Pages(0).Tag)
            End If

        Catch ex As Exception
            ' Any failure is only reported in a message, and the window still opens.
            MessageBox.Show(ex.Message, "MenuMDI_Load", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' These flags are passed to eliminarRelacion. Both stay False unless EmpAnexo returns exactly
    ''' one row.
    ''' </summary>
    Private borrarVentasCascada As Boolean = False
    Private borrarComprasCascada As Boolean = False
    ''' <summary>
    ''' Reads the two cascade-delete options of the company from EmpAnexo.
    ''' </summary>
    Private Sub cargarParametrosEmpresa()
        Dim dt As New DataTable
        Try
            'Obtener borrar compras/ventas en cascada
            strConsulta = "SELECT ISNULL(BorrarVentasCascada, 0) AS BorrarVentasCascada," & _
                "ISNULL(BorrarComprasCascada,0) AS BorrarComprasCascada FROM EmpAnexo "
            ' ISNULL turns a null into 0, so the Boolean casts below give False instead of
            ' failing.
            dt = negFichas.EjecutarSelect(strConsulta, Global.NEGGeneral.General.tipoAcceso.lecturaDatos)
            ' The flags are set only when there is exactly one row. With zero rows or several
            ' rows, both keep their False default.
            If dt.Rows.Count = 1 Then
                borrarVentasCascada = CType(dt.Rows(0).Item(0), Boolean)
                borrarComprasCascada = CType(dt.Rows(0).Item(1), Boolean)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "cargarParametrosEmpresa", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub MnuMdi_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Hides the shell on minimise only when ocultarMinimizado is on. OnResize below suppresses
        ' this event while Show is still running on a minimised window.
        If Me.WindowState = FormWindowState.Minimized Then
            If ocultarMinimizado = True Then
                Me.Visible = False
            End If
        End If
    End Sub

    ' Under Mono (X11) Show() raises Resize while the window is still minimised, so a minimise
    ' handler (here or in the shell) hid it again on the tray's Restaurar and it came back as not
    ' Visible: a bar that paints nothing, no active child. And a window hidden while minimised stays
    ' with the window manager, which may bring it back unmapped (black, no clicks): it is shown.
    Private cambiandoVisible, ocultoMinimizado As Boolean

    ''' <summary>
    ''' Marks the visibility change so that OnResize can ignore the resize that Show itself raises.
    ''' </summary>
    Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
        cambiandoVisible = True
        Try
            MyBase.SetVisibleCore(value)
        Finally
            cambiandoVisible = False
        End Try
        ' True only after hiding a window that already has a handle and is minimised. Any later
        ' show, or a hide in another state, clears it.
        ocultoMinimizado = Not value AndAlso IsHandleCreated AndAlso WindowState = FormWindowState.Minimized
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' Returning before MyBase.OnResize means no Resize event is raised. MnuMdi_Resize and any
        ' shell handler therefore cannot hide the window in the middle of Show.
        If cambiandoVisible AndAlso WindowState = FormWindowState.Minimized Then Return
        ' A resize that comes from outside a visibility change while the window is
        ' hidden-and-minimised, such as the window manager restoring it, makes the window visible
        ' again.
        If ocultoMinimizado AndAlso Not cambiandoVisible AndAlso Not Visible Then Visible = True
        MyBase.OnResize(e)
    End Sub

    Private Sub MnuMdi_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Hides the tray icon so that it does not linger after the window has gone.
            NotifyIcon1.Visible = False
            NotifyIcon1 = Nothing
            ContextMenu1 = Nothing
            ' Drops the temporary table only when no earlier path has already dropped it.
            If Not tablaTEMPeliminada Then
                Me.NEGMenuMDI.EliminarTablaTemporal(TablaTemporal)
                tablaTEMPeliminada = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "MnuMdi_Closing", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    Private Sub krHorizontal_Selected(ByVal sender As Object, ByVal e As ComponentFactory.Krypton.Navigator.KryptonPageEventArgs) Handles krHorizontal.Selected
        ' The page Tag carries "tipo|idCfgCampo", and mostrarGrupos takes the id after the bar.
        If e.Item IsNot Nothing Then mostrarGrupos(e.Item.Tag)
    End Sub

    Private Sub NavBar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar.LinkClicked
        ' Passes the item's Tag (idCfgCampo), its internal name, its caption and its large image.
        ' The window menus store these same four values and replay them later.
        NavBarLinkItem(((CType(e.Link.Item, DevExpress.XtraNavBar.NavElement)).Tag), e.Link.ItemName, e.Link.Caption, (CType(e.Link.Item, DevExpress.XtraNavBar.NavElement)).LargeImage)
    End Sub
    ''' <summary>
    ''' The name is NombreInterno. For idCfgTipoFicha 3 and type 10 it looks like "Assembly.Class",
    ''' and the form is found by the text after the first dot. Otherwise its first two characters
    ''' are dropped, so for example "opClientes" looks for a form named "Clientes". A failure
    ''' anywhere removes the window-menu entry for the screen and shows the error.
    ''' </summary>
    Private Sub NavBarLinkItem(ByVal plinkItemTag As String, ByVal plinItemName As String, ByVal plinkItemCaption As String, ByVal plinkImagen As Image)
        Try
            opcionMenu = plinkItemTag
            Me.Text = titulo & " - " & plinkItemCaption
            Dim dtvista As DataView = dtSeguridadUsuario.DefaultView
            ' The tag must be numeric, or the filter expression fails. This filter stays on the
            ' DefaultView after the method returns.
            dtvista.RowFilter = "idCfgCampo = " & plinkItemTag
            ' idCfgTipoCampo 5 opens a screen and 10 opens an external action. Any other value
            ' only sets the title and the fields above.
            TipoForm = dtvista.Item(0).Item("idCfgTipoCampo").ToString
            ' Kept on the class so that the Catch block can remove this screen's window-menu
            ' entry.
            IDCfgCampo = plinkItemTag
            Select Case CInt(TipoForm)
                Case 5 'Documentación de la empresa
                    ' Type 3 record forms are loaded by their "Assembly.Class" name through
                    ' CrearEnsamblado.
                    If CInt(dtSeguridadUsuario.Select("NombreInterno='" & plinItemName & "'")(0).Item("idCfgTipoFicha")) = 3 Then
                        'Verificamos si el formulario está abierto para llevarlo a delante
                        NumFormularioAbrir = EstaAbierto(Mid(plinItemName, InStr(plinItemName, ".") + 1))

                        If NumFormularioAbrir >= 0 Then 'si está abierto, lo activamos
                            AbrirFormulario(NumFormularioAbrir)
                        Else 'si no, lo creamos
                            CrearEnsamblado(plinItemName, IDCfgCampo)
                            ' Creation reports its own errors and returns. The window-menu entry
                            ' is therefore added only when a form of that name is now open.
                            If EstaAbierto(Mid(plinItemName, InStr(plinItemName, ".") + 1)) >= 0 Then
                                itemAdd(plinItemName, CStr(IDCfgCampo), plinkItemCaption, plinkImagen)
                            End If
                        End If

                        habilitarBarraAccion(True)
                        ActivarBotonesMdi(True, False, False, False)
                    Else
                        'Verificamos si el formulario está abierto para llevarlo a delante
                        NumFormularioAbrir = EstaAbierto(Microsoft.VisualBasic.Right(plinItemName, plinItemName.Length - 2))

                        If NumFormularioAbrir >= 0 Then 'si está abierto, lo activamos
                            'comprobar si está abierto el formulario Lista la ventana que tiene el foco
                            Dim NumFormularioAbrirLista As Integer
                            ' A second name is derived through DameNombres. When a form with that
                            ' name is open, it is brought forward instead of the screen's own
                            ' form, and the action bar is disabled.
                            NumFormularioAbrirLista = EstaAbierto(Me.NEGGeneral.DameNombres(Microsoft.VisualBasic.Right(plinItemName, plinItemName.Length - 2), Global.NEGGeneral.General.tipNombre.sinCaracteresIniciales))

                            'Si está abierto el formulario lista, lo activamos
                            If NumFormularioAbrirLista >= 0 Then
                                AbrirFormulario(NumFormularioAbrirLista)
                                habilitarBarraAccion(False)
                            Else
                                AbrirFormulario(NumFormularioAbrir)

                                habilitarBarraAccion(True)
                                ' Sets Nuevo, Modificar and Eliminar from the row "op" plus the
                                ' active child's name. If no such row exists, the call throws and
                                ' the Catch block handles it.
                                ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & ActiveMdiChild.Name & "'")(0).Item("idCfgCampo"))
                            End If

                        Else 'si no, lo creamos
                            ' In this branch NumFormularioAbrir is already negative, so only the
                            ' create path can run.
                            If NumFormularioAbrir >= 0 Then 'si está abierto, lo activamos
                                AbrirFormulario(NumFormularioAbrir)
                                habilitarBarraAccion(False)
                            Else 'si no, lo creamos
                                ' The NombreEnsamblado column gives the DLL and namespace that the
                                ' class is loaded from.
                                CrearEnsambladoTabla(plinItemName, IDCfgCampo, dtSeguridadUsuario.Select("NombreInterno='" & plinItemName & "'")(0).Item("NombreEnsamblado"))
                                If EstaAbierto(Microsoft.VisualBasic.Right(plinItemName, plinItemName.Length - 2)) >= 0 Then
                                    itemAdd(plinItemName, CStr(IDCfgCampo), plinkItemCaption, plinkImagen)
                                End If
                            End If

                            ' After a successful creation the new form is the active child. If
                            ' creation failed and no child is active, this line throws and the
                            ' Catch block removes the menu entry.
                            ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & ActiveMdiChild.Name & "'")(0).Item("idCfgCampo"))
                        End If
                    End If

                ' External actions: the class is loaded from the DLL named before the first dot
                ' and must be a frmEjecutarAccionAdvGrid.
                Case 10 'Crear por medio de acciones externas, atomos o llamadas a procesos
                    NombreForm = plinItemName
                    NumFormularioAbrir = EstaAbierto(Mid(NombreForm, InStr(NombreForm, ".") + 1)) ' the form is named after its class
                    If NumFormularioAbrir >= 0 Then 'si está abierto, lo activamos
                        AbrirFormulario(NumFormularioAbrir)
                    Else 'si no, lo creamos
                        ' NombreForm is set just above because CrearEnsambladoEAExterna passes it
                        ' to the new form.
                        CrearEnsambladoEAExterna(plinItemName, IDCfgCampo)
                        If EstaAbierto(Mid(NombreForm, InStr(NombreForm, ".") + 1)) >= 0 Then
                            itemAdd(plinItemName, CStr(IDCfgCampo), plinkItemCaption, plinkImagen)
                        End If
                    End If
                    habilitarBarraAccion(True)
                    ActivarBotonesMdi(True, False, False, False)
            End Select
        Catch ex As Exception
            ' Removes the first window-menu entry whose Tag equals IDCfgCampo. If the failure
            ' happened before IDCfgCampo was set, that id still belongs to the previous screen.
            itemRemove(IDCfgCampo)
            MessageBox.Show(ex.Message, "NavBar_LinkClicked", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Public Sub Restaurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        ' While the login that opened this shell is shown again (a user switch), it stays hidden.
        If Application.OpenForms.Item(0) Is Me OrElse Not Application.OpenForms.Item(0).Visible Then
            Me.Show()
            Me.WindowState = FormWindowState.Maximized
            Me.Activate()
        End If
    End Sub

    Private Sub AcercaDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the product name and version from the application's assembly information.
        MessageBox.Show(System.Windows.Forms.Application.ProductName & " v" & System.Windows.Forms.Application.ProductVersion, "Acerca de ...", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    Private Sub LanzarNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens a borderless, half-transparent, top-most note with a yellow multi-line text box
        ' that fills it.
        Dim StickyNote As New Form               ' Create the sticky note
        Dim NoteText As New TextBox  ' Create the note pad
        NoteText.Multiline = True
        NoteText.Font = New System.Drawing.Font("Thaoma", 10, FontStyle.Bold, GraphicsUnit.Pixel)
        StickyNote.Controls.Add(NoteText)
        NoteText.Dock = DockStyle.Fill ' Fill up the sticky note
        NoteText.BackColor = Color.LightYellow
        StickyNote.ShowInTaskbar = False
        StickyNote.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        StickyNote.ShowIcon = False
        StickyNote.MinimizeBox = False
        StickyNote.MaximizeBox = False
        StickyNote.AllowTransparency = True
        StickyNote.Opacity = 0.5
        StickyNote.Show()
        ' TopMost is set after Show, and the opacity is then raised from 0.5 to 0.8.
        StickyNote.TopMost = True
        StickyNote.BackColor = Color.LightYellow
        StickyNote.Opacity = 0.8

    End Sub

    Public Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hides and releases the tray icon and its menu before the process ends.
        NotifyIcon1.Visible = False
        NotifyIcon1 = Nothing
        ContextMenu1.Dispose()
        ContextMenu1 = Nothing

        Try
            ' Drops the temporary table once, then kills this process. Process.Kill ends the
            ' process at once, so the form-closing handlers do not run.
            If Not tablaTEMPeliminada Then
                Me.NEGMenuMDI.EliminarTablaTemporal(TablaTemporal)
                tablaTEMPeliminada = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Salir_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        FinalizarProcesos()
    End Sub

    Private Sub CambiarUsurio_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' CierraTodasVentanas asks for confirmation before closing anything.
        CierraTodasVentanas()
    End Sub

    Private Sub OcultarMinimizado_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Position 5 is "&Ocultar al estar minimizado" in the order that
            ' CargarIconoBarraTareas adds the items. Its check mark holds the state.
            If ContextMenu1.MenuItems(5).Checked = False Then
                ContextMenu1.MenuItems(5).Checked = True
                ocultarMinimizado = True
                If Me.WindowState = FormWindowState.Minimized Then
                    ' If the window is already minimised, turning the option on hides it at once
                    ' and turning it off shows it again.
                    Me.Visible = False
                End If
            Else
                ContextMenu1.MenuItems(5).Checked = False
                ocultarMinimizado = False
                If Me.WindowState = FormWindowState.Minimized Then
                    Me.Visible = True
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "OcultarMinimizado_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub krBotonesMDI_Selected(ByVal sender As Object, ByVal e As ComponentFactory.Krypton.Navigator.KryptonPageEventArgs)

    End Sub


    ''' <summary>
    ''' Also attached to each list's Event_Ficha_Abierta, so all six bar buttons are off while a
    ''' record form is open.
    ''' </summary>
    Protected Sub DesactivarBotonesMdi()

        habilitarBarraAccion(False)
    End Sub
    ''' <summary>
    ''' Sets only four buttons. MisDocumentos and CambiarUsuario keep their state. The call (True,
    ''' False, False, False) used across the class leaves only Cerrar active.
    ''' </summary>
    Protected Sub ActivarBotonesMdi(ByVal Cerrar As Boolean, ByVal Nuevo As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean)
        btnCerrar.Enabled = Cerrar
        btnNuevo.Enabled = Nuevo
        btnModificar.Enabled = Modificar
        btnEliminar.Enabled = Eliminar
    End Sub
    ''' <summary>
    ''' Switches all six action-bar buttons together, including MisDocumentos and CambiarUsuario.
    ''' </summary>
    Public Sub habilitarBarraAccion(ByVal pEstado As Boolean)
        btnCerrar.Enabled = pEstado
        btnNuevo.Enabled = pEstado
        btnModificar.Enabled = pEstado
        btnEliminar.Enabled = pEstado
        btnMisDocumentos.Enabled = pEstado
        btnCambiarUsuario.Enabled = pEstado
    End Sub
    Public Sub ActivarBotonMdi(ByVal Estado As Boolean, ByVal tipoBoton As String)
        Try
            ' The type name is upper-cased, so "nuevo" and "Nuevo" match. Any other name changes
            ' nothing.
            Select Case tipoBoton.ToUpper
                Case "NUEVO"
                    btnNuevo.Enabled = Estado
                Case "ELIMINAR"
                    btnEliminar.Enabled = Estado
                Case "MODIFICAR"
                    btnModificar.Enabled = Estado
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ActivarBotonMdi", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the position in Application.OpenForms of a form whose Name equals the text after the
    ''' first dot, or -1 when there is none. For example "A.B.C" compares against "B.C". The
    ''' position is valid only until a form opens or closes.
    ''' </summary>
    Public Function EstaAbierto(ByVal NombreForm As String) As Integer
        Dim Contador As Integer
        Dim ValorDeRetorno As Integer = -1
        Dim auxNombre As String = NombreForm
        If auxNombre.Contains(".") = True Then
            auxNombre = auxNombre.Substring(auxNombre.IndexOf(".") + 1, auxNombre.Length - 1 - auxNombre.IndexOf("."))
        End If
        ' The loop does not stop at the first hit, so with duplicate names the last match wins.
        For Contador = 0 To System.Windows.Forms.Application.OpenForms.Count - 1
            If System.Windows.Forms.Application.OpenForms.Item(Contador).Name = auxNombre Then ValorDeRetorno = Contador
        Next
        Return ValorDeRetorno
    End Function
    ''' <summary>
    ''' Takes a position returned by EstaAbierto, activates that form and brings it to the front.
    ''' </summary>
    Protected Sub AbrirFormulario(ByVal NumForm As Integer)
        System.Windows.Forms.Application.OpenForms.Item(NumForm).Activate()
        System.Windows.Forms.Application.OpenForms.Item(NumForm).BringToFront()
    End Sub
    Public Sub ComprobarSeguridadNEM(ByVal idCfgCampo As Integer)
        ' Enables all six buttons, then turns off each of Nuevo, Modificar and Eliminar whose
        ' permission column is the text "0". Any other value leaves the button on. With no
        ' matching row, dtvista(0) throws, and each caller in this class runs the call inside a
        ' Try block.
        habilitarBarraAccion(True)
        Dim dtvista As New DataView(dtSeguridadUsuario, "idCfgCampo= " & idCfgCampo, "", DataViewRowState.CurrentRows)

        If dtvista(0).Item("Crear").ToString = "0" Then
            btnNuevo.Enabled = False
        Else
            btnNuevo.Enabled = True
        End If
        If dtvista(0).Item("Modificar").ToString = "0" Then
            btnModificar.Enabled = False
        Else
            btnModificar.Enabled = True
        End If
        If dtvista(0).Item("Eliminar").ToString = "0" Then
            btnEliminar.Enabled = False
        Else
            btnEliminar.Enabled = True
        End If
    End Sub
    Protected Sub CierraTodasVentanas()
        Dim i As Integer
        ' The question defaults to No (Button2), so pressing Enter keeps every window open.
        If MessageBox.Show("Se van a cerrar todas las ventanas. " & Chr(13) & Chr(10) & _
                           "¿Desea continuar? ", "Cambiar de usuario", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            i = System.Windows.Forms.Application.OpenForms.Count
            i = i - 1
            Try
                ' Item(0) is the main form: this shell, or the login when one opened it. Every
                ' other form but this shell is closed, from the last one back.
                For i = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
                    Try
                        ' Count is checked again because closing one form can close others and
                        ' shrink OpenForms. Errors from a single form are swallowed so that the
                        ' remaining forms still close.
                        If i < System.Windows.Forms.Application.OpenForms.Count AndAlso System.Windows.Forms.Application.OpenForms.Item(i) IsNot Me Then System.Windows.Forms.Application.OpenForms.Item(i).Close()
                    Catch ex As Exception
                    End Try
                Next
                ' After all child windows close, the shell is hidden and its menus emptied
                ' until the menus are loaded again; a login that opened it shows again.
                Me.Visible = False
                ' The top menu, search popup, window menu and Krypton pages are emptied, so
                ' CargarDatosMenus must run again before the shell is used.
                BarMenus.ClearLinks()
                PopupMenuBuscar.ClearLinks()
                CMVentana.Items.Clear()
                krHorizontal.Pages.Clear()
                ' A login that opened this shell is shown again to let another user sign in.
                If System.Windows.Forms.Application.OpenForms.Item(0) IsNot Me Then System.Windows.Forms.Application.OpenForms.Item(0).Show()
                ' Drops the temporary table without checking tablaTEMPeliminada.
                Me.NEGMenuMDI.EliminarTablaTemporal(TablaTemporal)
                tablaTEMPeliminada = True
            Catch ex As Exception
                ' The caption adds the active child's name when there is one.
                MessageBox.Show(ex.Message, "CierraTodasVentanas" & If(ActiveMdiChild Is Nothing, "", ActiveMdiChild.Name) & "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else
            Exit Sub
        End If
    End Sub
    Public Sub CargarDatosMenus(ByVal idUsuario As Integer, ByVal pnombreTablaTemp As String)
        ' NEGMenuMDI fills BarMenus and the NavBar for the user and the temporary table, and
        ' returns the security table that every link lookup uses.
        dtSeguridadUsuario = Me.NEGMenuMDI.CargarSeguridadNuevo(BarManager1, BarMenus, pnombreTablaTemp, NavBar, idUsuario)
        creado = True
    End Sub

    Public Sub CargarIconoBarraTareas()
        ' Item positions follow the order of these Add calls: Restaurar 0, Acerca de 2, Cambiar de
        ' Usuario 4, Ocultar 5 and Salir 7, with separators in between. Restaurar is the default,
        ' bold item.
        ContextMenu1.MenuItems.Add("&Restaurar", AddressOf Restaurar_Click)
        ContextMenu1.MenuItems(0).DefaultItem = True
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add("&Acerca de...", AddressOf AcercaDe_Click)
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add("&Cambiar de Usuario", AddressOf CambiarUsurio_Click)
        ContextMenu1.MenuItems.Add("&Ocultar al estar minimizado", AddressOf OcultarMinimizado_Click)
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add("&Salir", AddressOf Salir_Click)
        With NotifyIcon1
            ' The tray icon uses the form's icon and shows the product name as its tooltip.
            .Icon = Me.Icon
            .ContextMenu = ContextMenu1
            .Text = System.Windows.Forms.Application.ProductName
            .Visible = True
        End With
    End Sub

    Public Function TieneConsulta() As Integer
        Dim dt As New DataTable
        ' Looks up the user's predefined query for NombreForm. Single quotes in the form name are
        ' doubled.
        strConsulta = "SELECT  (idConsulta) FROM Consulta WHERE idUsuario=" & idUsuario & " AND NombreForm='" & Replace(NombreForm, "'", "''") & "' AND Predefinida=1"
        dt = negFichas.EjecutarSelect(strConsulta, Global.NEGGeneral.General.tipoAcceso.lecturaDatos)
        ' Returns -1 when there is no predefined query. With several rows, the first row's
        ' idConsulta is returned.
        If dt.Rows.Count = 0 Then
            Return -1
        Else
            Return dt.Rows(0).Item(0)
        End If
    End Function

    Protected Sub formulariosAbiertos()
        ' Shows each open form's Name in its own message box, one after another.
        For Each fo As Form In Application.OpenForms
            MessageBox.Show(fo.Name, "formulariosAbiertos", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Next
    End Sub


    ''' <summary>
    ''' Sets the bar buttons and the title from the active child's name. The character just before
    ''' the last underscore picks the case: for example "XF_1" gives "F" (a record form opened from
    ''' a table) and "XT_1" gives "T" (a list). Errors are shown with the child's name.
    ''' </summary>
    Protected Sub ventanaActiva()
        'VENTANA ACTIVA:
        Try
            Dim NUM As Integer
            ' Only the shell itself is open, so only Cerrar stays active.
            If Application.OpenForms.Count = 1 Then
                ActivarBotonesMdi(True, False, False, False)
                Me.Text = titulo
                Exit Sub
            End If
            If ActiveMdiChild Is Nothing Then

                Me.Text = titulo
                ActivarBotonesMdi(True, False, False, False)
                Exit Sub
            End If
            ' A name with no underscore cannot be classified, so only Cerrar is left on.
            If ActiveMdiChild.Name.IndexOf("_") = -1 Then
                ActivarBotonesMdi(True, False, False, False)
                Exit Sub
            End If

            Select Case ActiveMdiChild.Name.Substring(ActiveMdiChild.Name.LastIndexOf("_") - 1, 1).ToUpper
                Case "F" 'ventana abierta desde una tabla
                    Try
                        DesactivarBotonesMdi()
                        ' The title comes from column 2 of the row "op" plus the name that
                        ' DameNombres keeps with its leading characters.
                        Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='op" & Me.NEGGeneral.DameNombres(ActiveMdiChild.Name, _
                                    Global.NEGGeneral.General.tipNombre.mantenerCaracteresIniciales) & "'")(0).Item(2).ToString
                    Catch ex As Exception
                        ' Fallback when that row is missing: the row is looked up by the text of
                        ' ActiveMdiChild.ToString before its first comma.
                        habilitarBarraAccion(True)
                        ActivarBotonesMdi(True, False, False, False)
                        Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='" & _
                                                                             ActiveMdiChild.ToString.Substring(0, ActiveMdiChild.ToString.IndexOf(",")) & _
                                                                             "'")(0).Item(2).ToString
                    End Try
                Case "T" 'ventana abierta desde una lista

                    ' Position of the related form named by DameNombres without its leading
                    ' characters, or -1 when it is not open.
                    NUM = EstaAbierto(Me.NEGGeneral.DameNombres(ActiveMdiChild.Name, Global.NEGGeneral.General.tipNombre.sinCaracteresIniciales))


                    ' Names starting with "EA" in any case are external actions. They take the
                    ' last branch and only enable Cerrar.
                    If ActiveMdiChild.Name.Substring(0, 2).ToUpper <> "EA" Then
                        ' With no related form open, the list's own row sets the buttons and the
                        ' title.
                        If NUM = -1 Then
                            Try
                                ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & ActiveMdiChild.Name & "'")(0).Item("idCfgCampo"))
                                Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='op" & ActiveMdiChild.Name & "'")(0).Item(2).ToString
                            Catch ex As Exception
                                ActivarBotonesMdi(True, False, False, False)

                                Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='" & ActiveMdiChild.ToString.Substring(0, ActiveMdiChild.ToString.IndexOf(",")) & "'")(0).Item(2).ToString
                            End Try
                        Else
                            ' When the related form is open, it is brought forward and the action
                            ' bar is disabled.
                            AbrirFormulario(NUM)
                            DesactivarBotonesMdi()
                            Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='op" & Me.NEGGeneral.DameNombres(ActiveMdiChild.Name, _
                                        Global.NEGGeneral.General.tipNombre.mantenerCaracteresIniciales) & "'")(0).Item(2).ToString
                        End If
                    Else
                        ActivarBotonesMdi(True, False, False, False)
                        ' A form whose type namespace equals this application's assembly name is
                        ' looked up by its Name. Any other form is looked up by its full type
                        ' name.
                        If ActiveMdiChild.GetType().Namespace.ToUpper = My.Application.Info.AssemblyName.ToUpper Then
                            Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='" & _
                                            ActiveMdiChild.Name & "'")(0).Item(2).ToString
                        Else
                            Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='" & _
                                                                             ActiveMdiChild.GetType().FullName & _
                                                                             "'")(0).Item(2).ToString
                        End If
                    End If
                ' Any other letter before the underscore: only Cerrar is enabled, and the title
                ' comes from the row named like the form.
                Case Else 'ninguna de las anteriores (venta ventas, etc)
                    ActivarBotonesMdi(True, False, False, False)
                    Me.Text = titulo & " - " & dtSeguridadUsuario.Select("NombreInterno='" & _
                                            ActiveMdiChild.Name & "'")(0).Item(2).ToString

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ventanaActiva: " & ActiveMdiChild.Name & "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub FinalizarProcesos()
        Dim parray As Process()
        Dim p As Process
        parray = Process.GetProcesses()
        Try
            ' Kills this process by the id saved on load. The process ends without running the
            ' closing handlers.
            p = Process.GetProcessById(IDPROCESO)
            p.Kill()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FinalizarProcesos", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Reflection handles set in CrearEnsambladoTabla and abrirFicha: mi2 is GC_DoubleClick and
    ''' pInfo is estadoFicha. abrirFicha sets both again from the active list before using them.
    ''' </summary>
    Protected mi As System.Reflection.MethodInfo
    Protected mi2 As System.Reflection.MethodInfo
    Protected pInfo As System.Reflection.PropertyInfo
    ''' <summary>
    ''' Scratch position from EstaAbierto. Each lookup overwrites it, including the one inside
    ''' CrearEnsamblado.
    ''' </summary>
    Protected NumFormularioAbrir As Integer
    ''' <summary>
    ''' idCfgCampo of the screen last opened from a link.
    ''' </summary>
    Protected IDCfgCampo As Integer
    ''' <summary>
    ''' The screen's idCfgTipoCampo kept as text.
    ''' </summary>
    Protected TipoForm As String
    Protected APLICACION As String

    '********************************************************************
    ' FUNCION: crear un ensamblado
    ' RECIBE: 
    ' DEVUELVE: -        
    '********************************************************************

    Protected Sub CrearEnsamblado(ByVal nombreCompletoEnsamblado As String, ByVal IDCampo As Integer)
        ' The text before the first dot names the DLL in DLLEXTERNAS, and the whole name is the
        ' type. "PREGestionDocumental.FRMDocumento" therefore loads PREGestionDocumental.dll and
        ' its type PREGestionDocumental.FRMDocumento. An open form with the class name is
        ' activated instead of being created again.
        Dim frmACrear As Form
        Dim dt As New DataTable
        ' A one-column, one-row table holding the process id, for classes whose constructor takes
        ' a DataTable.
        dt.Columns.Add("IDPROCESO", GetType(Integer))
        dt.Rows.Add(IDPROCESO)
        NumFormularioAbrir = EstaAbierto(nombreCompletoEnsamblado)
        Dim NombreEnsamblado As String
        If NumFormularioAbrir >= 0 Then 'si está abierto, lo activamos
            AbrirFormulario(NumFormularioAbrir)
        Else 'si no, lo creamos
            Try
                Dim punto As Integer
                Dim ensam As System.Reflection.Assembly
                Dim tipoClase As Type
                punto = InStr(nombreCompletoEnsamblado, ".")
                NombreEnsamblado = Microsoft.VisualBasic.Left(nombreCompletoEnsamblado, punto - 1)
                ensam = System.Reflection.Assembly.LoadFrom(My.Application.Info.DirectoryPath & "\DLLEXTERNAS\" & NombreEnsamblado & ".dll")
                tipoClase = ensam.GetType(nombreCompletoEnsamblado)
                ' Constructors are tried in order: (Integer idUsuario), then (DataTable), then
                ' none. A MissingMethodException from the first moves on to the second, and any
                ' error from the second moves on to the third.
                Try 'Ficha Avanzado
                    habilitarBarraAccion(True)
                    ActivarBotonesMdi(True, False, False, False)
                    frmACrear = CType(Activator.CreateInstance(tipoClase, idUsuario), Form)
                Catch exM As MissingMethodException
                    Try
                        frmACrear = CType(Activator.CreateInstance(tipoClase, dt), Form)
                    Catch ex As Exception
                        frmACrear = CType(Activator.CreateInstance(tipoClase), Form)
                    End Try
                Finally
                    ' Finally opens whatever was created. If every constructor failed, frmACrear
                    ' stays Nothing, nothing opens, and the error reaches the outer Catch.
                    If frmACrear IsNot Nothing Then
                        Me.NEGGeneral.AbrirVentana(frmACrear, Me, Global.NEGGeneral.General.tipoFormulario.Normal)
                    End If
                End Try
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Cargar Ensamblado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    'Carga de Ensamblados mediante tabla por defecto
    Private Sub CrearEnsambladoTabla(ByVal nombreCompletoEnsamblado As String, ByVal IDCampo As Integer, ByVal pNombreEnsamblado As String)
        ' The internal name without its first two characters is the class, and the
        ' NombreEnsamblado column names the DLL and namespace. For example "opClientes" with
        ' NombreEnsamblado "Ens" gives type "Ens.Clientes" from DLLEXTERNAS\Ens.dll. The DLL is
        ' loaded before any branch, so a missing DLL stops even the generic list path.
        Dim frmACrear As Form
        Try
            Dim Ensamblado As String = pNombreEnsamblado
            Dim NombreClase As String = nombreCompletoEnsamblado.Substring(2, nombreCompletoEnsamblado.Length - 2)
            nombreCompletoEnsamblado = Ensamblado & "." & NombreClase
            Dim ensam As System.Reflection.Assembly = System.Reflection.Assembly.LoadFrom(My.Application.Info.DirectoryPath & "\DLLEXTERNAS\" & Ensamblado & ".dll")
            Dim tipoClase As Type = ensam.GetType(nombreCompletoEnsamblado)
            ' Type 3 record forms try the (Integer idUsuario) constructor, then the parameterless
            ' one.
            If dtSeguridadUsuario.Select("idCfgCampo=" & IDCampo)(0).Item("idCfgTipoFicha") = 3 Then
                Try
                    frmACrear = CType(Activator.CreateInstance(tipoClase, idUsuario), Form)
                Catch ex As MissingMethodException
                    frmACrear = CType(Activator.CreateInstance(tipoClase), Form)
                Finally
                    Me.NEGGeneral.AbrirVentana(frmACrear, Me, Global.NEGGeneral.General.tipoFormulario.Normal)
                End Try
            Else
                ' With CargaTabla the loaded class must itself be a frmTabla, because of the casts
                ' below. Its properties are set late-bound through Object.
                If dtSeguridadUsuario.Select("idCfgCampo=" & IDCampo)(0).Item("CargaTabla") Then


                    Dim objFormulario As New Object

                    ' GetMethod and GetProperty by name give Nothing when the class has no such
                    ' member.
                    mi = tipoClase.GetMethod("RefrescarGridDesdeFicha") 'llamar a refrescar grids desde ficha
                    Dim Evento As System.Reflection.EventInfo = tipoClase.GetEvent("Event_Ficha_Abierta")
                    objFormulario = Activator.CreateInstance(tipoClase)
                    mi2 = objFormulario.GetType.GetMethod("GC_DoubleClick")
                    pInfo = objFormulario.GetType.GetProperty("estadoFicha")

                    ' Closing a record form restores this screen's permissions through
                    ' MetodoFichaCerrada, and opening one turns the bar off.
                    AddHandler CType(objFormulario, PREFormTablaAdvGrid.frmTabla).Event_Ficha_Cerrada, AddressOf MetodoFichaCerrada
                    AddHandler CType(objFormulario, PREFormTablaAdvGrid.frmTabla).Event_Ficha_Abierta, AddressOf DesactivarBotonesMdi

                    'PROPIEDADES
                    objFormulario.NombreForm = NombreClase
                    ' Set before TieneConsulta, which reads NombreForm.
                    NombreForm = NombreClase

                    objFormulario.idConsulta = TieneConsulta()

                    ' The table is renamed to the temporary table's name before the form receives
                    ' it.
                    dtSeguridadUsuario.TableName = TablaTemporal
                    objFormulario.DtSeguridad = dtSeguridadUsuario
                    objFormulario.idUsuario = idUsuario
                    objFormulario.idCfgCampo = IDCampo

                    ' Loads the grid only after every property above is set.
                    objFormulario.RefrescarGrid()

                    Me.NEGGeneral.AbrirVentana(CType(objFormulario, Form), Me, Global.NEGGeneral.General.tipoFormulario.Normal)
                Else

                    ' Without CargaTabla a plain frmTabla is used, and the loaded type is not
                    ' instantiated.
                    Dim formACrear As New PREFormTablaAdvGrid.frmTabla


                    AddHandler formACrear.Event_Ficha_Cerrada, AddressOf MetodoFichaCerrada
                    AddHandler formACrear.Event_Ficha_Abierta, AddressOf DesactivarBotonesMdi


                    mi2 = formACrear.GetType.GetMethod("GC_DoubleClick")
                    pInfo = formACrear.GetType.GetProperty("estadoFicha")

                    NombreForm = NombreClase
                    formACrear.idConsulta = TieneConsulta()
                    formACrear.Name = NombreClase
                    ' When there is no predefined query, the modal query dialog runs on the list's
                    ' grid, and its idConsulta replaces the -1.
                    If formACrear.idConsulta < 0 Then

                        Dim FORMCONSULTA As New PREGestionConsultasAdvGrid.PREConsultasAdvGrid(formACrear.Name, False, idUsuario, TablaTemporal, formACrear.GC, 0)
                        FORMCONSULTA.ShowDialog()
                        formACrear.idConsulta = FORMCONSULTA.idConsulta
                        FORMCONSULTA.Dispose()
                    End If
                    formACrear.NombreForm = NombreForm
                    dtSeguridadUsuario.TableName = TablaTemporal
                    formACrear.DtSeguridad = dtSeguridadUsuario
                    formACrear.idUsuario = idUsuario
                    formACrear.idCfgCampo = IDCampo
                    ' Name is set to the class name, which is the key EstaAbierto uses to find
                    ' this list on a later click.
                    formACrear.Name = NombreForm
                    formACrear.Text = NombreForm

                    formACrear.RefrescarGrid()


                    'Tipo formulario
                    Select Case CInt(dtSeguridadUsuario.Select("idCfgCampo=" & IDCampo)(0).Item("idCfgTipoFicha"))
                        Case 0
                            formACrear.tipoFormulario = "SIMPLE"
                        Case 1
                            formACrear.tipoFormulario = "NORMAL"
                        Case 2
                            formACrear.tipoFormulario = "FINANCIERO"
                        Case 99
                            formACrear.tipoFormulario = "NORMALADVGRID"
                    End Select

                    'ABRIR VENTANA

                    Me.NEGGeneral.AbrirVentana(formACrear, Me, Global.NEGGeneral.General.tipoFormulario.Normal)

                End If

            End If

            ' Buttons follow the row "op" plus NombreForm. A missing row throws into the Catch
            ' block below.
            ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & NombreForm & "'")(0).Item("idCfgCampo"))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CrearEnsambladoTabla", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub CrearEnsambladoEAExterna(ByVal nombreCompletoEnsamblado As String, ByVal IDCampo As Integer)
        Try
            Dim NombreEnsamblado As String
            Dim punto As Integer
            ' As in CrearEnsamblado, the text before the first dot names the DLL. The class is
            ' built with its parameterless constructor.
            punto = InStr(nombreCompletoEnsamblado, ".")
            NombreEnsamblado = Microsoft.VisualBasic.Left(nombreCompletoEnsamblado, punto - 1)
            Dim ensam As System.Reflection.Assembly = System.Reflection.Assembly.LoadFrom(My.Application.Info.DirectoryPath & "\DLLEXTERNAS\" & NombreEnsamblado & ".dll")
            Dim tipoClase As Type = ensam.GetType(nombreCompletoEnsamblado)
            Try
                ' A type that cannot convert to frmEjecutarAccionAdvGrid throws here. The inner
                ' Catch reports creation errors, and the outer one reports load errors.
                Dim frmACrear As frmEjecutarAccionAdvGrid = Activator.CreateInstance(tipoClase)
                ' NombreForm was set by NavBarLinkItem just before this call.
                frmACrear.NombreForm = NombreForm
                frmACrear.idUsuario = idUsuario
                frmACrear.idCfgCampo = IDCampo
                ActivarBotonesMdi(True, False, False, False)
                Me.NEGGeneral.AbrirVentana(frmACrear, Me, Global.NEGGeneral.General.tipoFormulario.Normal)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Crear Formulario Ejecutar Accion Externa", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cargar Ensamblado", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '********************************************************************
    ' FUNCION: Mostrar los botones correspondientes de cada pestaña en la barra de accion
    ' RECIBE: Objeto que lanzó el evento
    ' DEVUELVE: -        
    '********************************************************************
    Protected Sub MetodoFichaCerrada(ByVal pidCfgCampo As Integer)
        ' Raised by a list's Event_Ficha_Cerrada with the screen's idCfgCampo. Permissions are
        ' applied again before the list is brought forward.
        Try
            ComprobarSeguridadNEM(pidCfgCampo)
            ' Column 1 of the matching row, minus its first two characters, is used as the key
            ' into OpenForms. A list already closed (the main window closes its children, the list
            ' before its record form) is no open form, and there is nothing to bring to the front.
            Dim lista As Form = System.Windows.Forms.Application.OpenForms.Item(dtSeguridadUsuario.Select("idCfgCampo= " & pidCfgCampo)(0).Item(1).ToString.Substring(2))
            ' The lookup gives Nothing when the list is no longer open, so the check guards the
            ' BringToFront.
            If lista IsNot Nothing Then lista.BringToFront()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "MetodoFichaCerrada", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub menuVentanasAbiertas(ByVal pPunto As Point)
        Try
            Dim item As System.Windows.Forms.ToolStripItem
            ' Only items with an AccessibleName, as set by itemVisible, take Visible from their
            ' Tag. Other items keep their current state.
            For Each item In CMVentana.Items
                If IsNothing(item.AccessibleName) = False Then
                    item.Visible = item.Tag
                End If
            Next
            ' The point is in screen coordinates, as passed from Control.MousePosition.
            CMVentana.Show(pPunto)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Restaurar_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Applies to the first menu item whose Tag equals the id. The state is also stored in
    ''' AccessibleName as "True" or "False", so that menuVentanasAbiertas will touch the item.
    ''' </summary>
    Private Sub itemVisible(ByVal pCfgCampo As Integer, ByVal pvisible As Boolean)
        Try
            Dim item As Object
            For Each item In CMVentana.Items
                If TypeOf (item) Is ToolStripMenuItem Then
                    If item.Tag = pCfgCampo Then
                        item.Visible = pvisible
                        item.AccessibleName = pvisible.ToString
                        Exit Sub
                    End If
                End If
            Next
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "itemVisible", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Private Sub itemAdd(ByVal pItem As String, ByVal pidCfgCampo As String, ByVal pNombEx As String, ByVal pImagen As Image)
        ' Two separate items are built because one ToolStripItem cannot belong to two menus. Name
        ' and Tag carry what NavBarLinkItem needs when an item is clicked again.
        Dim tss = New ToolStripMenuItem()
        Dim tsMenu = New ToolStripMenuItem()
        Dim nombItem As String = pItem
        Try
            tss.Text = pNombEx
            tss.Name = nombItem
            tss.Tag = pidCfgCampo
            tss.Image = pImagen
            tsMenu.Text = pNombEx
            tsMenu.Name = nombItem
            tsMenu.Tag = pidCfgCampo
            tsMenu.Image = pImagen
            ' The window menu gets the entry at the top on every call, whether or not the screen
            ' is already listed there.
            CMVentana.Items.Insert(0, tss)
            ' The recent-windows submenu skips a Name it already holds, so each screen appears
            ' there once.
            If VentanasRecientesTStripMItem.DropDownItems.ContainsKey(tsMenu.Name) = False Then
                'siempre añade al principio
                VentanasRecientesTStripMItem.DropDownItems.Insert(0, tsMenu)
            End If
            ' The list is capped at six. Inserting a seventh at the top brings the count to 7, and
            ' the last item at position 6, the oldest, is dropped.
            If VentanasRecientesTStripMItem.DropDownItems.Count = 7 Then
                VentanasRecientesTStripMItem.DropDownItems.RemoveAt(6)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "itemAdd", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub itemRemove(ByVal pCfgCampo As Integer)
        Try
            Dim i As Integer
            For i = 0 To CMVentana.Items.Count - 1
                ' Tags are compared as text because itemAdd stores the id as a String. Exit For
                ' stops after one removal, since the positions shift once an item is removed.
                If TypeOf (CMVentana.Items(i)) Is ToolStripMenuItem AndAlso CStr(CMVentana.Items(i).Tag) = CStr(pCfgCampo) Then
                    CMVentana.Items.RemoveAt(i)
                    Exit For
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "itemRemove1", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub CMVentana_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMVentana.ItemClicked
        Try
            ' A click on the recent-windows submenu entry only opens that submenu and opens no
            ' screen.
            If e.ClickedItem.Name = VentanasRecientesTStripMItem.Name Then
                Exit Sub
            End If
            ' Replays the link using the values that itemAdd stored on the item.
            NavBarLinkItem(e.ClickedItem.Tag, e.ClickedItem.Name, e.ClickedItem.Text, e.ClickedItem.Image)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMVentana_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub VentanasRecientesTStripMItem_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles VentanasRecientesTStripMItem.DropDownItemClicked
        ' Recent items carry the same four values as the window menu, so they open their screen
        ' the same way.
        NavBarLinkItem(e.ClickedItem.Tag, e.ClickedItem.Name, e.ClickedItem.Text, e.ClickedItem.Image)
    End Sub

    '********************************************************************
    ' FUNCION: Buscar ventanas por su nombre y cargar con los resultados el Popup menú correspondiente
    ' RECIBE: Texto a buscar y coordenadas donde mostrar el Popup menú
    ' DEVUELVE: - 
    '********************************************************************
    Private Sub buscarPantallas(ByVal pTexto As String, ByVal PUNTO As Point)
        Try
            ' Filters by part of NombreExterno, with single quotes doubled so that they cannot
            ' break the expression.
            dtSeguridadUsuario.DefaultView.RowFilter = "NombreExterno LIKE '%" + Replace(pTexto, "'", "''") + "%'"
            PopupMenuBuscar.ClearLinks()
            Dim Contador As Integer
            For Contador = 0 To dtSeguridadUsuario.DefaultView.Count - 1
                ' Only Nivel 2 rows become results.
                If dtSeguridadUsuario.DefaultView.Item(Contador).Item("Nivel") = 2 Then
                    Dim Item As New BarLargeButtonItem
                    Item.Caption = dtSeguridadUsuario.DefaultView.Item(Contador).Item("NombreExterno")
                    Item.Id = dtSeguridadUsuario.DefaultView.Item(Contador).Item("idCfgCampo")
                    Item.Name = dtSeguridadUsuario.DefaultView.Item(Contador).Item("NombreInterno")
                    ' A numeric Tag is how the Case Else branch of BarManager1_ItemClick
                    ' recognises a search result.
                    Item.Tag = dtSeguridadUsuario.DefaultView.Item(Contador).Item("idCfgCampo")
                    ' Uses the image of the NavBar link with the same id, or no image when there
                    ' is none.
                    Item.Glyph = buscarItemNavBar(dtSeguridadUsuario.DefaultView.Item(Contador).Item("idCfgCampo"))
                    PopupMenuBuscar.LinksPersistInfo.Add(New LinkPersistInfo(Item))
                    PopupMenuBuscar.AddItem(Item)
                End If

            Next
            PopupMenuBuscar.ShowPopup(PUNTO)
            ' The DefaultView filter is reset to empty after the popup is shown.
            dtSeguridadUsuario.DefaultView.RowFilter = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "buscarPantallas", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub




    Private Sub RepositoryItemBuscar_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemBuscar.ButtonClick
    End Sub

    Private Sub RepositoryItemBuscar_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemBuscar.EditValueChanged
        'abrir popupmenu buscar posicion del edit actual
        Try
            ' Every change of the text runs a new search. The popup is placed below the editor,
            ' offset by btnBuscarPantalla's width plus 32 pixels.
            buscarPantallas(sender.EditValue, New Point(sender.BOUNDS.X, sender.BOUNDS.Y + btnBuscarPantalla.Width + 32))
            btnBuscarPantalla.EditValue = sender.EditValue
            ' Focus returns to the eighth link of BarAccion, which this code treats as the search
            ' editor.
            CType(BarAccion.ItemLinks(7), DevExpress.XtraBars.BarEditItemLink).Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RepositoryItemBuscar_EditValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    '********************************************************************
    ' FUNCION: Buscar icono del item de PopupMenu para agregarlo al item correspondiente en el gridBuscar
    ' RECIBE:  Codigo de configuración del campo
    ' DEVUELVE: Objeto Image para pasarlo a la columna GlyphImage
    '********************************************************************
    Private Function buscarItemNavBar(ByVal pidCfgCampo As Integer) As Image
        ' Scans every group's links and returns the LargeImage of the first link whose Tag equals
        ' the id. With no match, or after an error, the function returns Nothing.
        Try
            Dim i As Integer
            For i = 0 To CType(NavBar.Groups, System.Collections.CollectionBase).Count - 1
                Dim item As DevExpress.XtraNavBar.NavBarItemLink
                For Each item In NavBar.Groups(i).ItemLinks
                    If (CType((item.Item), DevExpress.XtraNavBar.NavElement)).Tag = pidCfgCampo Then
                        Return (CType((item.Item), DevExpress.XtraNavBar.NavElement)).LargeImage
                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "buscarItemNavBar", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Function
    Private Sub seleccionarGrupoNavBar(ByVal pidCfgCampo As Integer)
        Try
            Dim i As Integer
            ' Every group that holds a link with this id is made visible and expanded. Other
            ' groups are left as they are.
            For i = 0 To CType(NavBar.Groups, System.Collections.CollectionBase).Count - 1
                Dim item As DevExpress.XtraNavBar.NavBarItemLink
                For Each item In NavBar.Groups(i).ItemLinks
                    If (CType((item.Item), DevExpress.XtraNavBar.NavElement)).Tag = pidCfgCampo Then
                        NavBar.Groups(i).Visible = True
                        NavBar.Groups(i).Expanded = True
                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "buscarItemNavBar", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub CMFavoritos_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Dim pidCfgCampo As Integer
        Dim max As Integer
        Dim strConsulta As String
        Try

            ' The screen is the link selected in the NavBar. With none selected, this line throws
            ' and the error is shown.
            pidCfgCampo = CType((NavBar.SelectedLink.Item), DevExpress.XtraNavBar.NavElement).Tag
            strConsulta = "SELECT idFavoritos FROM FAVORITOS WHERE idCfgUsuario=" & idUsuario & " AND IDCFGCAMPO=" & pidCfgCampo

            ' A row is inserted only when the user has no favourite for this screen yet.
            If negFichas.EjecutarSelect(strConsulta, Global.NEGGeneral.General.tipoAcceso.escrituraDatos).Rows.Count = 0 Then 'insertar

                max = negFichas.CalcularIdMaximo("FAVORITOS", Global.NEGGeneral.General.tipoAcceso.escrituraDatos)
                ' Values are positional: the new id from CalcularIdMaximo, then the screen, then
                ' the user.
                strConsulta = "INSERT INTO FAVORITOS VALUES(" & max & "," & pidCfgCampo & "," & idUsuario & ")"
                negFichas.EjecutarSQL(strConsulta, Global.NEGGeneral.General.tipoAcceso.escrituraDatos)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "CMFavoritos_ItemClicked", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    '********************************************************************
    ' FUNCION: Pulsación en una barra: menú superior, barra de acción, favoritos
    '          o resultado de la búsqueda de pantallas.
    ' RECIBE: el elemento pulsado
    ' DEVUELVE: -
    '********************************************************************
    Private Sub BarManager1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Dispatches by item type, then by item Name, so each button on the bars needs a Name of
        ' its own.
        Try
            ' Menú superior: Tag "tipo|idCfgCampo"
            If TypeOf e.Item Is BarCheckItem Then
                ' Top menu items are BarCheckItems, and their Tag "tipo|idCfgCampo" selects the
                ' NavBar groups.
                mostrarGrupos(e.Item.Tag)
                Exit Sub
            End If
            Select Case e.Item.Name
                Case btnCerrar.Name
                    cerrarVentana()
                Case btnNuevo.Name, btnModificar.Name
                    ' Nuevo passes True and Modificar passes False.
                    abrirFicha(e.Item Is btnNuevo)
                Case btnEliminar.Name
                    eliminarRegistro()
                Case btnMisDocumentos.Name
                    CrearEnsamblado("PREGestionDocumental.FRMDocumento", 2)
                Case btnCambiarUsuario.Name
                    CambiarUsurio_Click(sender, e)
                Case BarLargeButtonItem1.Name 'Ver favoritos: los del usuario guardados en FAVORITOS
                    Dim con As New DATConSQLServer.ConexionSQLSERVER
                    con.AgregarParametro("idCfgUsuario", idUsuario)
                    ' Each stored favourite that still has a link in the NavBar is added to the
                    ' Favoritos group. mostrarGrupos("|-1") then shows only the group tagged -1,
                    ' plus any group whose row has idCfgCampoPadre -1.
                    For Each fila As DataRow In con.CargarDataTable("SELECT idCfgCampo FROM FAVORITOS WHERE idCfgUsuario=@idCfgUsuario", DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Produccion).Rows
                        If Not IsNothing(buscarLinkNavBar(fila(0))) Then enlazarFavorito(buscarLinkNavBar(fila(0)).Item, True)
                    Next
                    mostrarGrupos("|-1")
                Case BarLargeButtonItem2.Name 'Añadir a favoritos
                    ' Stores the favourite in the database first, then links the selected screen
                    ' into the group.
                    CMFavoritos_ItemClicked(sender, Nothing)
                    If Not IsNothing(NavBar.SelectedLink) Then enlazarFavorito(NavBar.SelectedLink.Item, True)
                Case BarLargeButtonItem3.Name 'Eliminar de favoritos: la pantalla seleccionada en el NavBar
                    If IsNothing(NavBar.SelectedLink) Then Exit Sub
                    Dim con As New DATConSQLServer.ConexionSQLSERVER
                    con.AgregarParametro("idCfgUsuario", idUsuario)
                    ' Deletes only the selected screen's favourite for this user, then removes its
                    ' link.
                    con.AgregarParametro("idCfgCampo", CInt(NavBar.SelectedLink.Item.Tag))
                    con.EjecutarSQL("DELETE FROM FAVORITOS WHERE idCfgUsuario=@idCfgUsuario AND idCfgCampo=@idCfgCampo", DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Produccion)
                    enlazarFavorito(NavBar.SelectedLink.Item, False)
                Case Else
                    ' Pantalla encontrada por buscarPantallas: Tag = idCfgCampo. Se abre como su enlace del menú.
                    If IsNumeric(e.Item.Tag) Then
                        seleccionarGrupoNavBar(e.Item.Tag)
                        NavBar.PerformLinkClick(buscarLinkNavBar(e.Item.Tag))
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BarManager1_ItemClick", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ' Muestra los grupos del NavBar de un menú superior ("tipo|idCfgCampo"): su grupo y sus grupos secundarios.
    Private Sub mostrarGrupos(ByVal pTag As String)
        ' Takes the text after the first "|", so "2|15" gives "15". A tag with no "|" is used
        ' whole.
        Dim id As String = pTag.Substring(pTag.IndexOf("|") + 1)
        For Each grupo As DevExpress.XtraNavBar.NavBarGroup In NavBar.Groups
            ' A group shows when its Tag equals the id. It also shows when the table has
            ' idCfgCampoPadre and a row links that group to the id as its parent. Group tags must
            ' be numeric for the Select expression, and Expanded follows Visible.
            grupo.Visible = grupo.Tag = id OrElse (dtSeguridadUsuario.Columns.Contains("idCfgCampoPadre") AndAlso _
                            dtSeguridadUsuario.Select("idCfgCampo=" & grupo.Tag & " AND idCfgCampoPadre=" & id).Length > 0)
            grupo.Expanded = grupo.Visible
        Next
    End Sub

    Private Function buscarLinkNavBar(ByVal pidCfgCampo As Integer) As DevExpress.XtraNavBar.NavBarItemLink
        For Each grupo As DevExpress.XtraNavBar.NavBarGroup In NavBar.Groups
            For Each link As DevExpress.XtraNavBar.NavBarItemLink In grupo.ItemLinks
                ' Returns the first match in group order. A screen linked in several groups
                ' resolves to the earliest group.
                If link.Item.Tag = pidCfgCampo Then Return link
            Next
        Next
        Return Nothing
    End Function

    ' Cerrar: la ventana activa, o la aplicación tras preguntar cuando no queda ninguna.
    Private Sub cerrarVentana()
        If Not IsNothing(Me.ActiveMdiChild) Then
            ' Before a child closes, its open-window record ("op" plus its name) is removed for
            ' this user.
            negFichas.EliminarVentanaAbierta("op" & Me.ActiveMdiChild.Name, idUsuario, False)
            Me.ActiveMdiChild.Close()
        ElseIf MessageBox.Show("Se va a cerrar la aplicación, ¿ Desea continuar ? ", "Cerrar aplicación", MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' With no child open and the user's consent, the records are cleared with an empty
            ' name and True before the shell closes.
            negFichas.EliminarVentanaAbierta("", idUsuario, True)
            ' The main form ends the program: this shell, or the login that opened it.
            Dim principal As Form = Application.OpenForms(0)
            Me.Close()
            If principal IsNot Me Then principal.Close()
        End If
    End Sub

    ' Nuevo / Modificar: la lista activa abre su ficha, con el estado que pide el botón.
    Protected Sub abrirFicha(ByVal pNuevo As Boolean)
        ' Only a frmTabla active child responds. Any other window ignores Nuevo and Modificar.
        Dim lista As PREFormTablaAdvGrid.frmTabla = TryCast(Me.ActiveMdiChild, PREFormTablaAdvGrid.frmTabla)
        If IsNothing(lista) Then Exit Sub
        pInfo = lista.GetType.GetProperty("estadoFicha")
        mi2 = lista.GetType.GetMethod("GC_DoubleClick")
        ' Una lista con su propio GC_DoubleClick abre la fila enfocada: el registro nuevo se abre como en las demás.
        If pNuevo AndAlso mi2.DeclaringType IsNot GetType(PREFormTablaAdvGrid.frmTabla) Then
            lista.AbrirFichaNueva()
            Exit Sub
        End If
        ' estadoFicha is set first so that GC_DoubleClick, invoked next, runs in "NUEVO" or
        ' "MODIFICAR" mode.
        If Not IsNothing(pInfo) Then pInfo.SetValue(lista, IIf(pNuevo, "NUEVO", "MODIFICAR"), Nothing)
        ' Invoked as a double-click handler, with the list as sender and empty event data.
        mi2.Invoke(lista, New Object() {lista, EventArgs.Empty})
    End Sub

    ' Eliminar: el registro seleccionado de la lista activa, con las comprobaciones del circuito.
    Private Sub eliminarRegistro()
        Dim lista As PREFormTablaAdvGrid.frmTabla = TryCast(Me.ActiveMdiChild, PREFormTablaAdvGrid.frmTabla)
        ' Nothing happens without an active list or without a selected row, which gives an id
        ' below 0.
        If IsNothing(lista) OrElse lista.DevolveridTablaSeleccionada() < 0 Then Exit Sub
        ' The table name comes from the list's name through DameNombres, and the company cascade
        ' flags decide the related sales and purchases. The grid is refreshed only when the
        ' deletion succeeds.
        If Me.NEGMenuMDI.eliminarRelacion(Me.NEGGeneral.DameNombres(lista.Name, Global.NEGGeneral.General.tipNombre.Tabla), _
                                         lista.DevolveridTablaSeleccionada(), borrarVentasCascada, borrarComprasCascada) Then
            lista.RefrescarGrid()
        End If
    End Sub

    ' Añade o quita una pantalla del grupo Favoritos del NavBar.
    Private Sub enlazarFavorito(ByVal item As DevExpress.XtraNavBar.NavBarItem, ByVal pAñadir As Boolean)
        ' The Favoritos group is created once. Tag -1 is the id that mostrarGrupos("|-1") shows,
        ' and the group stays hidden until then.
        If IsNothing(NavBar.Groups.Item("Favoritos")) Then
            Dim Grupo As New DevExpress.XtraNavBar.NavBarGroup
            Grupo.Tag = "-1"
            Grupo.Name = "Favoritos"
            Grupo.Caption = "Favoritos"
            Grupo.Visible = False
            NavBar.Groups.Add(Grupo)
        End If
        Dim enlaces As DevExpress.XtraNavBar.NavLinkCollection = NavBar.Groups.Item("Favoritos").ItemLinks
        For Each link As DevExpress.XtraNavBar.NavBarItemLink In enlaces
            If link.Item Is item Then
                ' Adding a screen that is already linked does nothing. The loop exits right after
                ' a Remove, so the collection is not walked after it changes.
                If Not pAñadir Then enlaces.Remove(link)
                Exit Sub
            End If
        Next
        ' Reached only when the screen is not linked yet, so a removal of an absent screen does
        ' nothing.
        If pAñadir Then enlaces.Add(item)
    End Sub

    Private Sub MenuMDI_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MdiChildActivate
        If Not IsNothing(ActiveMdiChild) Then
            ' Removing before adding keeps a single handler per child, however often it becomes
            ' active.
            RemoveHandler ActiveMdiChild.FormClosed, AddressOf ventanaHijaCerrada
            AddHandler ActiveMdiChild.FormClosed, AddressOf ventanaHijaCerrada
        End If
        ventanaActiva()
    End Sub

    ' Mono no avisa de la ventana que queda activa cuando otra se cierra (una ficha que se cierra sola, un visor): la
    ' barra se ajusta a ella cuando el cierre ha terminado.
    Private Sub ventanaHijaCerrada(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        ' BeginInvoke posts ventanaActiva to run after the close completes. It needs a live
        ' handle, hence the guard.
        If IsHandleCreated AndAlso Not IsDisposed Then BeginInvoke(New MethodInvoker(AddressOf ventanaActiva))
    End Sub

    ' Botón derecho sobre el área de ventanas: menú de ventanas abiertas y recientes.
    Private Sub MdiClient_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Only the right button opens the menu, at the cursor's screen position.
        If e.Button = Windows.Forms.MouseButtons.Right Then menuVentanasAbiertas(Control.MousePosition)
    End Sub
End Class

' Serves as the application's MDI shell. It loads the signed-in user's security table, whose rows
' drive the menus and decide which windows and buttons each entry may use, and it puts an icon
' with a context menu in the notification area. A navbar link click reads the entry's
' idCfgTipoCampo and either reactivates an open window found by name or creates a list, record,
' action or DLL-hosted form, mostly opened through NEGGeneral.AbrirVentana. The top button bar
' acts on the active child (new, modify, delete, close) and on the session (switch user,
' documents), and most presses send the bar back to page index 6. The NombreForm field carries the
' chosen form name from the handlers into TieneConsulta and the creation methods, and
' CargarDatosMenus must run before any link click because it fills dtSeguridadUsuario.
Imports PREMenuMDI
Public Class MenuMdi
    Inherits PREMenuMDI.MenuMDI

#Region "Declaraciones"
    ''' <summary>
    ''' Business-layer objects behind the menus, the generic data actions, and the open-window
    ''' records and queries.
    ''' </summary>
    Dim NEGMenuMDI As New NEGMenuMDI.General
    Dim NEGGeneral As New NEGGeneral.General
    Dim negFichas As New NEGFichas.General
    Dim handler As EventHandler
    Public Event MenuActivate As EventHandler
    ''' <summary>
    ''' Declared WithEvents so Restaurar_Click can handle its DoubleClick; the other tray actions
    ''' are wired with AddressOf in CargarIconoBarraTareas.
    ''' </summary>
    Public WithEvents NotifyIcon1 As New NotifyIcon
    Public ContextMenu1 As New ContextMenu
    ''' <summary>
    ''' Set to True once CargarDatosMenus has loaded the security table.
    ''' </summary>
    Public creado As Boolean
    ''' <summary>
    ''' NombreForm is shared state: the bar and navbar handlers store the chosen form name here, and
    ''' TieneConsulta, CrearFormularioTabla, CrearFormularioEjecutarAccion, CrearFormularioFichaDLL
    ''' and CrearEnsambladoEAExterna read it instead of taking it as a parameter, so it must be set
    ''' before they run.
    ''' </summary>
    Dim strConsulta, NombreForm As String
    ''' <summary>
    ''' One row per menu entry, found by idCfgCampo or by NombreInterno (a window name prefixed with
    ''' "op"). The code reads its idCfgTipoCampo, idCfgTipoFicha, Crear, Modificar, Eliminar,
    ''' NombreEnsamblado and CargaTabla columns. CargarDatosMenus replaces the whole table.
    ''' </summary>
    Public dtSeguridadUsuario As New DataTable

#End Region

#Region "Eventos"
    Private Sub MenuMDI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Page index 6 is where handled presses send the selection back, so another page can
            ' raise Selected again. Starting there leaves the action pages unselected.
            krBotonesMDI.SelectedIndex = 6
            ' Builds the tray menu once; a second call would add every item again.
            CargarIconoBarraTareas()
        Catch Exp As Exception
            MsgBox(Exp.ToString())
        End Try

        ' No child is open yet, so Close is the only enabled button.
        ActivarBotonesMdi(True, False, False, False)
    End Sub

    Private Sub MnuMdi_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Minimizing hides the shell from the taskbar, and the tray icon's double click brings it
        ' back.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Visible = False
        End If
    End Sub

    Private Sub MnuMdi_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Hiding the tray icon before the reference is released keeps it from lingering in the
        ' notification area after the window closes.
        NotifyIcon1.Visible = False
        NotifyIcon1 = Nothing
        ContextMenu1 = Nothing
        ' The temporary table is dropped on close and by CierraTodasVentanas on a user switch,
        ' once: the shell's own Closing handler may have dropped it already.
        If Not tablaTEMPeliminada Then NEGMenuMDI.EliminarTablaTemporal(TablaTemporal)
    End Sub

    Private Sub Restaurar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NotifyIcon1.DoubleClick
        ' While the login form shows, as CierraTodasVentanas leaves it on a user switch, the
        ' double click does nothing, so the shell is not restored over the login.
        If frmLogin.Visible = False Then
            Me.Show()
            Me.WindowState = FormWindowState.Maximized
            Me.Activate()
        End If
    End Sub

    Private Sub AcercaDe_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Name and version come from the application's assembly information.
        MessageBox.Show(Application.ProductName & " v" & Application.ProductVersion, "Acerca de ...", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Opens an unowned, borderless, always-on-top note window filled by a yellow multiline text
    ''' box. Its text is kept nowhere else and goes with the window. Opacity is 0.5 before Show and
    ''' is raised to 0.8 after it.
    ''' </summary>
    Private Sub LanzarNota_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim FrmNotas As New Form
        Dim txt As New TextBox
        txt.Multiline = True
        txt.Font = New Font("Thaoma", 10, FontStyle.Bold, GraphicsUnit.Pixel)
        FrmNotas.Controls.Add(txt)
        txt.Dock = DockStyle.Fill
        txt.BackColor = Color.LightYellow
        FrmNotas.ShowInTaskbar = False
        FrmNotas.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        FrmNotas.ShowIcon = False
        FrmNotas.MinimizeBox = False
        FrmNotas.MaximizeBox = False
        FrmNotas.AllowTransparency = True
        FrmNotas.Opacity = 0.5
        FrmNotas.Show()
        FrmNotas.TopMost = True
        FrmNotas.BackColor = Color.LightYellow
        FrmNotas.Opacity = 0.8
    End Sub

    Private Sub Salir_Click(ByVal sender As Object, ByVal e As EventArgs)
        NotifyIcon1.Visible = False
        NotifyIcon1 = Nothing
        ' Elimino el contextmenú.
        ContextMenu1.Dispose()
        ContextMenu1 = Nothing
        ' Elimino el formulario y su contenido
        Me.Dispose()
        frmLogin.Dispose()
    End Sub

    Private Sub CambiarUsurio_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' CierraTodasVentanas asks for confirmation and handles the return to the login.
        CierraTodasVentanas()
    End Sub

    'Barra de Botones
    Private Sub krBotonesMDI_Selected2(ByVal sender As Object, ByVal e As ComponentFactory.Krypton.Navigator.KryptonPageEventArgs) Handles krBotonesMDI.Selected

        ' Runs on every page selection of the top bar, and the page's Name picks the action. The
        ' frmTabla instance made here is replaced by the cast in the PNuevo/PModificar branch.
        Dim frmTabla As New PREFormTablaAdvGrid.frmTabla
        Dim ex As Exception
        Dim strOP As String
        Try
            strOP = e.Item.Name
            Select Case strOP
                Case "S"
                Case "PModificar", "PNuevo"
                    Try
                        ' The active list's name goes into NombreForm, where
                        ' CrearFormularioFichaDLL looks up its security row as "op" plus this
                        ' name.
                        NombreForm = Me.ActiveMdiChild.Name
                        krBotonesMDI.SelectedIndex = 6
                        ' A child that is not a PREFormTablaAdvGrid.frmTabla fails this cast, and
                        ' the empty Catch below ends the press with no message.
                        frmTabla = CType(Me.ActiveMdiChild, PREFormTablaAdvGrid.frmTabla)
                        ' tipoFormulario tells which kind of record form belongs to the list;
                        ' CrearEnsambladoCopia sets it from idCfgTipoFicha (0 SIMPLE, 1 NORMAL, 2
                        ' FINANCIERO).
                        Select Case frmTabla.tipoFormulario.ToUpper

                            Case "NORMAL"
                                ' A DLL-hosted record form is chosen when the list's "op" row has
                                ' idCfgTipoCampo "5" and idCfgTipoFicha other than "3". For
                                ' example, tipo ficha "1" with tipo campo "5" goes to
                                ' CrearFormularioFichaDLL, while tipo campo "2" goes to the
                                ' in-program FormFicha. If the row is missing, (0) throws into the
                                ' empty Catch.
                                If dtSeguridadUsuario.Select("NombreInterno='op" & frmTabla.Name & "'")(0)("idCfgTipoFicha").ToString <> "3" And dtSeguridadUsuario.Select("NombreInterno='op" & frmTabla.Name & "'")(0)("idCfgTipoCampo").ToString = "5" Then
                                    CrearFormularioFichaDLL(e.Item.Name, "N")
                                Else
                                    CrearFormularioFicha(e.Item.Name, "N")
                                End If

                            Case "FINANCIERO"
                                ' A record form built in its part (not in this program) opens from the part named by
                                ' the list's menu entry.
                                If GetType(MenuMdi).Assembly.GetType(My.Application.Info.AssemblyName & "." & NEGGeneral.DameNombres(frmTabla.Name, Global.NEGGeneral.General.tipNombre.objeto)) Is Nothing Then
                                    CrearFormularioFichaDLL(e.Item.Name, "N")
                                Else
                                    CrearFormularioFicha(e.Item.Name, "F")
                                End If
                            Case "SIMPLE"
                                ' A simple record form built in its part is no FormFicha, which the part's route of
                                ' FINANCIERO casts to: it opens as the top bar's Nuevo and Modificar open it.
                                If GetType(MenuMdi).Assembly.GetType(My.Application.Info.AssemblyName & "." & NEGGeneral.DameNombres(frmTabla.Name, Global.NEGGeneral.General.tipNombre.objeto)) Is Nothing Then
                                    abrirFicha(e.Item.Name = "PNuevo")
                                Else
                                    CrearFormularioFicha(e.Item.Name, "S")
                                End If

                        End Select

                        ' The whole bar is disabled once a record form has been requested. The
                        ' navbar branch that reactivates a lone list, CrearEnsamblado,
                        ' CrearEnsambladoFicha and PCerrar with children left are where the code
                        ' enables it again.
                        Me.krBotonesMDI.Enabled = False
                    Catch ex
                    End Try

                Case "PEliminar"
                    krBotonesMDI.SelectedIndex = 6
                    If MessageBox.Show("Se va a eliminar el registro permanentemente, ¿ Desea continuar ? ", "Eliminar registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' The delete passes three values: the relation name DameNombres gives for
                        ' the list's Llamada kind, the id of the selected grid row, and -1. It
                        ' then reloads the grid so the removed row disappears. The active child is
                        ' found in OpenForms by name and must be a PREFormTablaAdvGrid.frmTabla.
                        NEGGeneral.EliminarRelacion(NEGGeneral.DameNombres(Me.ActiveMdiChild.Name, Global.NEGGeneral.General.tipNombre.Llamada), CType(My.Application.OpenForms(Me.ActiveMdiChild.Name), PREFormTablaAdvGrid.frmTabla).DevolveridTablaSeleccionada, -1)
                        CType(My.Application.OpenForms(Me.ActiveMdiChild.Name), PREFormTablaAdvGrid.frmTabla).RefrescarGrid()
                    End If
                Case "PCambiarUsuario"
                    If Me.Visible = True Then
                        CierraTodasVentanas()
                        krBotonesMDI.SelectedIndex = 6
                    End If
                Case "PCerrar"
                    ' Counts this window and its open children (the hidden login is no window of
                    ' it). When only this window is counted, the press becomes an exit confirmation.
                    Dim f = Me.MdiChildren.Length + 1
                    If f - 1 > 0 Then
                        ' The child's open-window record, keyed "op" plus its name, is removed
                        ' before the child closes, while ActiveMdiChild still points at it.
                        negFichas.EliminarVentanaAbierta("op" & Me.ActiveMdiChild.Name, idUsuario, False)
                        'quitar el submen
                        Me.NEGMenuMDI.CargarMenuVerticalVentanas("", idUsuario)
                        Me.ActiveMdiChild.Close()
                        'pintar el submen
                        Me.NEGMenuMDI.CargarMenuVerticalVentanas("", idUsuario)
                        Me.PEliminar.Refresh()
                        Me.PModificar.Refresh()
                        Me.PNuevo.Refresh()
                        ' The children are counted again after Close. With some left, the bar comes back and the
                        ' permissions of the newly active child apply. With none, only Close
                        ' stays enabled.
                        If Me.MdiChildren.Length > 0 Then
                            Me.krBotonesMDI.Enabled = True
                            ' Permissions are applied only when the newly active child has a
                            ' security row with idCfgTipoCampo 5; otherwise the buttons keep their
                            ' current state.
                            If dtSeguridadUsuario.Select("NombreInterno='op" & Me.ActiveMdiChild.Name & "'").Length <> 0 Then
                                If CInt(dtSeguridadUsuario.Select("NombreInterno='op" & Me.ActiveMdiChild.Name & "'")(0)("idCfgTipoCampo")) = 5 Then ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & Me.ActiveMdiChild.Name & "'")(0)("idCfgCampo"))
                            End If
                        ElseIf Me.MdiChildren.Length = 0 Then
                            ActivarBotonesMdi(True, False, False, False)
                        End If

                    ElseIf f - 1 = 0 Then
                        ' The default button is No, so pressing Enter does not close the
                        ' application.
                        If MessageBox.Show("Se va a cerrar la aplicación, ¿ Desea continuar ? ", "Cerrar aplicación", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                            ' eliminar todas las ventanas abiertas
                            negFichas.EliminarVentanaAbierta("", idUsuario, True)
                            ' eliminar el login
                            frmLogin.Close()
                            Me.Close()
                        End If
                    End If
                    krBotonesMDI.SelectedIndex = 6
                Case "PMisDoc"
                    krBotonesMDI.SelectedIndex = 6
                    ' The document form lives in DLLEXTERNAS\PREGestionDocumental.dll, named by
                    ' the text before the first dot; the 2 is passed as IDCampo.
                    If Me.Visible = True Then CrearEnsamblado("PREGestionDocumental.FRMDocumento", 2)

                Case Else
                    krBotonesMDI.SelectedIndex = 6
            End Select

        Catch ex
            ' Errors from the delete, close and document branches are reported here under the
            ' bar's title.
            MessageBox.Show(ex.Message, "Barra de Botones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub NavBar_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar.LinkClicked
        ' The table's DefaultView is filtered in place, so this RowFilter stays on
        ' dtSeguridadUsuario.DefaultView after the handler returns.
        Dim dv As DataView = dtSeguridadUsuario.DefaultView
        Dim intIDcfgcampo As Integer
        Dim strTipoCampo As String
        Dim NumForm, EsAbierto As Integer

        ' The link's Tag holds the entry's idCfgCampo. A Tag with no matching row makes Item(0)
        ' throw, and this handler has no Try around it.
        dv.RowFilter = "idCfgCampo = " & e.Link.Item.Tag
        strTipoCampo = dv.Item(0).Item("idCfgTipoCampo").ToString
        intIDcfgcampo = CInt(e.Link.Item.Tag)

        ' Entry kinds handled: 2 and 7 are lists, 5 are record or DLL forms, 6 are action forms,
        ' 10 are external action forms. Any other kind does nothing.
        Select Case CInt(strTipoCampo)
                Case 2, 7 'Creación de formulario Tabla
                    'Si el formulario está abierto activar la ventana, si no mandarlo crear
                    NombreForm = (Mid(e.Link.ItemName, 3))
                    EsAbierto = EstaAbierto(NombreForm)
                    If EsAbierto >= 0 Then
                        ' When the list is open, a window named after its record form
                        ' (DameNombres' objeto name of the list) takes precedence. Activating that
                        ' one disables the bar, as opening it from the bar did.
                        NumForm = EstaAbierto(NEGGeneral.DameNombres(NombreForm, Global.NEGGeneral.General.tipNombre.objeto))
                        If NumForm >= 0 Then
                            AbrirFormulario(NumForm)
                            krBotonesMDI.Enabled = False
                        Else
                            AbrirFormulario(EsAbierto)
                        End If
                    Else
                        CrearFormularioTabla(intIDcfgcampo, strTipoCampo)
                    End If

                Case 5 'Creacion de formulario Ficha y ensamblado
                    If CType(dtSeguridadUsuario.Select("NombreInterno='" & e.Link.ItemName & "'")(0)("idCfgTipoFicha"), Integer) = 3 Then 'cliente ligero
                        ' Light-client item names have the form "Assembly.Class", and the window
                        ' is named after the class, so "LibX.FrmPedidos" is looked up as
                        ' "FrmPedidos".
                        EsAbierto = EstaAbierto(Mid(e.Link.ItemName, InStr(e.Link.ItemName, ".") + 1))
                        If EsAbierto >= 0 Then
                            AbrirFormulario(EsAbierto)
                            krBotonesMDI.Enabled = False
                        Else
                            Call CrearEnsamblado(e.Link.ItemName, intIDcfgcampo)
                        End If
                    Else
                        ' Other record entries drop the two-character prefix, as lists do.
                        EsAbierto = EstaAbierto(Microsoft.VisualBasic.Right(e.Link.ItemName, e.Link.ItemName.Length - 2))
                        If EsAbierto >= 0 Then
                            NumForm = EstaAbierto(NEGGeneral.DameNombres(Microsoft.VisualBasic.Right(e.Link.ItemName, e.Link.ItemName.Length - 2), Global.NEGGeneral.General.tipNombre.objeto)) 'ver si está abierta con el nombre original del ensamblado
                            If NumForm >= 0 Then
                                AbrirFormulario(NumForm)
                                krBotonesMDI.Enabled = False
                            Else
                                ' When only the list is open it becomes the active child, the bar
                                ' comes back, and the list's own Crear/Modificar/Eliminar flags
                                ' apply through its "op" row.
                                AbrirFormulario(EsAbierto)
                                krBotonesMDI.Enabled = True
                                ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & Me.ActiveMdiChild.Name & "'")(0)("idCfgCampo"))
                            End If
                        Else
                            If EsAbierto >= 0 Then
                                AbrirFormulario(EsAbierto)
                                krBotonesMDI.Enabled = False
                            Else
                                ' An entry that is not open yet is built from the DLL named in its
                                ' NombreEnsamblado column.
                                Call CrearEnsambladoCopia(e.Link.ItemName, intIDcfgcampo, dtSeguridadUsuario.Select("NombreInterno='" & e.Link.ItemName & "'")(0)("NombreEnsamblado"))
                            End If
                            ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & Me.ActiveMdiChild.Name & "'")(0)("idCfgCampo"))
                        End If
                    End If
                Case 6 'Crear ejecutar acción partida
                    ' Action entries keep the whole item name, which is also the class name
                    ' CrearFormularioEjecutarAccion creates from this assembly.
                    NombreForm = e.Link.ItemName
                    EsAbierto = EstaAbierto(NombreForm)
                    If EsAbierto >= 0 Then
                        AbrirFormulario(EsAbierto)
                    Else
                        CrearFormularioEjecutarAccion(intIDcfgcampo)
                    End If

                Case 10 'Creación de ensamblado externo
                    NombreForm = e.Link.ItemName
                    EsAbierto = EstaAbierto(Mid(NombreForm, InStr(NombreForm, ".") + 1)) ' the form is named after its class
                    If EsAbierto >= 0 Then
                        ' activamos la ventana 
                        AbrirFormulario(EsAbierto)
                    Else
                        '  Creamos el ensamblado externo
                        Call CrearEnsambladoEAExterna(e.Link.ItemName, intIDcfgcampo)
                    End If


            End Select
          
    End Sub
#End Region

#Region "Funciones"
    Public Sub CargarDatosMenus(ByVal idUsuario As Integer, ByVal pnombreTablaTemp As String)
        ' CargarSeguridad fills the horizontal menu and the navbar for the user from the named
        ' temporary table. It returns the security rows that every later lookup in this class
        ' reads.
        dtSeguridadUsuario = NEGMenuMDI.CargarSeguridad(Me.krHorizontal, pnombreTablaTemp, NavBar, idUsuario)
        creado = True
    End Sub

    Private Sub mostrarForms()
        ' Lists every type of the running assembly, each followed by its base type's name, in a
        ' large list box added to the shell.
        Dim ListBox1 As New ListBox
        Dim ty As Type
        Dim st As System.Reflection.Assembly
        Me.Controls.Add(ListBox1)
        ListBox1.Height = 1000
        ListBox1.Width = 1000
        ListBox1.Top = 500
        st = System.Reflection.Assembly.GetExecutingAssembly()

        For Each ty In st.GetTypes()
            ListBox1.Items.Add(ty.FullName)
            ListBox1.Items.Add("  --> " & ty.BaseType.Name)
        Next
    End Sub

    Private Sub CargarIconoBarraTareas()


        ' Order matters: index 0 must be Restaurar for the DefaultItem line below, and the "-"
        ' entries become separators.
        ContextMenu1.MenuItems.Add("&Restaurar", New EventHandler(AddressOf Restaurar_Click))
        ContextMenu1.MenuItems(0).DefaultItem = True 'Writing the text in BOLD
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add("&Acerca de...", New EventHandler(AddressOf AcercaDe_Click))
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add("&Cambiar de Usuario", New EventHandler(AddressOf CambiarUsurio_Click))
        ContextMenu1.MenuItems.Add("&Nota de usuario", New EventHandler(AddressOf LanzarNota_Click))
        ContextMenu1.MenuItems.Add("&Salir", New EventHandler(AddressOf Salir_Click))
        With NotifyIcon1
            ' The tray icon reuses the form's icon and shows the product name as its tooltip.
            .Icon = Me.Icon
            ' Aquí se le indica cual contextmenu se usara
            .ContextMenu = ContextMenu1
            .Text = System.Windows.Forms.Application.ProductName
            .Visible = True
        End With

    End Sub

    Private Function TieneConsulta() As Integer
        Dim datosConsultas As New DataTable
        ' Looks up the user's predefined saved query for the form in NombreForm, doubling single
        ' quotes so "Art'X" is sent as 'Art''X'. It returns -1 when there is none and the first
        ' row's idConsulta when there are several.
        strConsulta = "SELECT  (idConsulta) FROM Consulta " & _
                         "WHERE idUsuario=" & idUsuario & " AND " & _
                         "NombreForm='" & Replace(NombreForm, "'", "''") & "' AND " & _
                         "Predefinida=1"
        datosConsultas = negFichas.EjecutarSelect(strConsulta, Global.NEGGeneral.General.tipoAcceso.select)
        If datosConsultas.Rows.Count = 0 Then Return -1
        Return datosConsultas.Rows(0)(0)

    End Function

    Public Sub ActivarBotonesMdi(ByVal Cerrar As Boolean, ByVal Nuevo As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean)
            ' Pages are found by name; the four flags map to Close, New, Modify and Delete in that
            ' order.
            krBotonesMDI.Pages("PCerrar").Enabled = Cerrar
            krBotonesMDI.Pages("PNuevo").Enabled = Nuevo
            krBotonesMDI.Pages("PModificar").Enabled = Modificar
            krBotonesMDI.Pages("PEliminar").Enabled = Eliminar
            krBotonesMDI.Refresh()
    End Sub

    Public Sub ComprobarSeguridadNEM(ByVal idCfgCampo As Integer)
        ' Filters the security rows to the entry's idCfgCampo and uses the first; with no row,
        ' dv(0) throws to the caller. Only the value "0" disables a button, so Crear "0",
        ' Modificar "1", Eliminar "0" leaves just Modify enabled among the three. Close is
        ' untouched.
        Dim dv As New DataView(dtSeguridadUsuario, "idCfgCampo= " & idCfgCampo, "", DataViewRowState.CurrentRows)
        If dv(0)("Crear").ToString = "0" Then
            krBotonesMDI.Pages("PNuevo").Enabled = False
        Else
            krBotonesMDI.Pages("PNuevo").Enabled = True
        End If
        If dv(0)("Modificar").ToString = "0" Then
            krBotonesMDI.Pages("PModificar").Enabled = False
        Else
            krBotonesMDI.Pages("PModificar").Enabled = True
        End If
        If dv(0)("Eliminar").ToString = "0" Then
            krBotonesMDI.Pages("PEliminar").Enabled = False
        Else
            krBotonesMDI.Pages("PEliminar").Enabled = True
        End If
        krBotonesMDI.Refresh()
    End Sub

    Private Sub CierraTodasVentanas()
        Dim I, numventanas, varnum As Integer
        If MessageBox.Show("Se van a cerrar todas las ventanas. " & vbCrLf & "¿Desea continuar? ", _
                    "Cambiar de usuario", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

            ' Nothing changes if the user answers No.
            numventanas = My.Application.OpenForms.Count
            varnum = numventanas - 1
            Try
                ' Walking OpenForms from the last index down keeps the remaining indices valid as
                ' each Close removes a form; counting up would skip the form that slides into a
                ' closed one's slot.
                For I = varnum To 0 Step -1
                    ' The login and this shell are recognised by their upper-cased names and stay
                    ' open.
                    If My.Application.OpenForms.Item(I).Name.ToUpper <> "FRMLOGIN" And My.Application.OpenForms.Item(I).Name.ToUpper <> "MENUMDI" Then
                        negFichas.EliminarVentanaAbierta("op" & My.Application.OpenForms.Item(I).Name, idUsuario, False)
                        My.Application.OpenForms.Item(I).Close()
                    End If
                Next
                ' The shell hides behind the login, and its horizontal menu pages are cleared so
                ' none of this user's pages remain.
                frmLogin.Visible = True
                Me.Visible = False
                Me.krHorizontal.Pages.Clear()
                NEGMenuMDI.EliminarTablaTemporal(TablaTemporal)
                tablaTEMPeliminada = True
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    Public Function EstaAbierto(ByVal NombreForm As String) As Integer
        Dim I, iEsta As Integer
        iEsta = -1
        ' Returns the highest index among open forms with this name, or -1. The index holds only
        ' until OpenForms changes, so callers use it at once through AbrirFormulario.
        For I = 0 To My.Application.OpenForms.Count - 1
            If My.Application.OpenForms(I).Name = NombreForm Then
                iEsta = I
            End If
        Next
        Return iEsta
    End Function

    Private Sub AbrirFormulario(ByVal NumForm As Integer)
        ' Activate makes an MDI child the active child, and BringToFront puts it over its
        ' siblings.
        My.Application.OpenForms(NumForm).Activate()
        My.Application.OpenForms(NumForm).BringToFront()
    End Sub

    Private Sub CrearFormularioTabla(ByVal pidCfgCampo As Integer, ByVal TipoForm As String)
        Try
            'Crear una ventana vacia y cargarla en la etiqueta de la primera panata
            Dim frmTabla
            ' "7" entries get the advanced-grid list and other kinds get the plain one. In the
            ' Case Else below, this instance is replaced by the class named by NombreForm.
            If TipoForm = "7" Then
                frmTabla = New PREFormTablaAdvGrid.frmTabla
            Else
                frmTabla = New PREFormTabla.frmTabla
            End If
           
            Dim frm As New Form
            'si el formulario es el de documentos no seguir  y si es el POS tampoco
            Select Case NombreForm.ToLower
                Case "alventa_f_tpv"
                    frm = New PRETPV.AlVenta_F_TPV
                Case "calidadpersonal_t_general", "tipos_t_general", "agenda_t_comunicacion"
                    ' With Nothing as the assembly name, Activator.CreateInstance searches the
                    ' executing assembly for the type named by the assembly name, a dot and
                    ' NombreForm.
                    frm = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NombreForm).Unwrap(), Form)
                Case Else
                    frmTabla = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NombreForm).Unwrap(), PREFormTablaAdvGrid.frmTabla)
                    ' With no predefined query (TieneConsulta returns -1), the query manager
                    ' dialog opens modally, and the idConsulta it ends with becomes the list's.
                    frmTabla.idConsulta = TieneConsulta()
                    If frmTabla.idConsulta < 0 Then
                        Dim frmGestionConsultas As PREGestionConsultasAdvGrid.PREConsultasAdvGrid
                        frmGestionConsultas = New PREGestionConsultasAdvGrid.PREConsultasAdvGrid(frmTabla.Name, False, idUsuario, TablaTemporal, frmTabla.GC, 0)
                        frmGestionConsultas.ShowDialog()
                        frmGestionConsultas.Dispose()
                        frmTabla.idConsulta = CInt(frmGestionConsultas.idConsulta)
                    End If
                    ' Everything is configured before RefrescarGrid, so the first load uses this
                    ' query, user, entry and security table. The table's TableName is set to the
                    ' temporary table's name.
                    frmTabla.NombreForm = NombreForm
                    dtSeguridadUsuario.TableName = TablaTemporal
                    frmTabla.DtSeguridad = dtSeguridadUsuario
                    frmTabla.idUsuario = idUsuario
                    frmTabla.idCfgCampo = pidCfgCampo
                    frmTabla.RefrescarGrid()
            End Select
           

            ' Names in this list open frm; every other name opens the configured list.
            Select Case NombreForm.ToLower
                 Case "calidadpersonal_t_general", "tipos_t_general", "frmplantilla", "frmdocumento", "agenda_t_comunicacion", "alventa_f_tpv"
                        NEGGeneral.AbrirVentana(frm, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)
                    Case Else
                        NEGGeneral.AbrirVentana(frmTabla, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)
            End Select

        Catch exp As Exception
            MessageBox.Show(exp.Message, "Crear Formulario Tabla", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CrearFormularioEjecutarAccion(ByVal idCfgCampo As Integer)
        Try
            Dim EjecutarAccion As New PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid()

            ' The action window's class is looked up in this assembly under the name in
            ' NombreForm, which the navbar sets to the full item name.
            EjecutarAccion = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NombreForm).Unwrap(), PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid)
            EjecutarAccion.NombreForm = NombreForm
            EjecutarAccion.idUsuario = idUsuario
            EjecutarAccion.idCfgCampo = idCfgCampo
            ' Action windows get only the Close button.
            ActivarBotonesMdi(True, False, False, False)
            NEGGeneral.AbrirVentana(EjecutarAccion, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Crear Formulario Ejecutar Accion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CrearFormularioFicha(ByVal OpcionPulsada As String, ByVal TipoForm As String)
        Dim Ficha
        Try
            Dim frmTabla = New PREFormFichaFinanciero.FormFichaFinanciero

            ' F, N and S choose the record form base class for the cast. The class itself is the
            ' record form named by DameNombres' objeto name for the active list. Any other letter
            ' leaves Ficha as Nothing, so the next use throws into the Catch.
            Select Case UCase(TipoForm)
                Case "F"
                    Ficha = New PREFormFichaFinanciero.FormFichaFinanciero
                    Ficha = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.ActiveMdiChild.Name.ToString, Global.NEGGeneral.General.tipNombre.objeto)).Unwrap(), PREFormFichaFinanciero.FormFichaFinanciero)


                Case "N"
                    Ficha = New PREFormFicha.FormFicha
                    Ficha = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.ActiveMdiChild.Name.ToString, Global.NEGGeneral.General.tipNombre.objeto)).Unwrap(), PREFormFicha.FormFicha)


                Case "S"
                    Ficha = New PREFormFichaSimple.FormFichaSimple
                    Ficha = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.ActiveMdiChild.Name.ToString, Global.NEGGeneral.General.tipNombre.objeto)).Unwrap(), PREFormFichaSimple.FormFichaSimple)
            End Select
            ' Shown directly as an MDI child of the shell rather than through AbrirVentana.
            Ficha.MdiParent = Me
            If OpcionPulsada = "PModificar" Then
                Ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                ' The selected row's id is read while the list is still the active child, before
                ' Show activates the record form.
                Ficha.idTabla = CType(My.Application.OpenForms(Me.ActiveMdiChild.Name), PREFormTablaAdvGrid.frmTabla).DevolveridTablaSeleccionada()
            Else
                Ficha.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.nuevo
            End If

            Ficha.Dock = DockStyle.Fill
            Ficha.CargaFormulario(dtSeguridadUsuario, idUsuario)
            Ficha.Show()
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Crear Formulario Ficha", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CrearEnsamblado(ByVal nombreCompletoEnsamblado As String, ByVal IDCampo As Integer)

        Try


            'carga del ensamblado
            Dim Carpeta As String
            Dim PosPuntoFinDLL As Integer
            Dim newFormulario As Form
            Dim i As System.Reflection.Assembly
            Dim tipoEnsamblado As Type
            ' The text before the first dot names the DLL in DLLEXTERNAS, and the whole text is
            ' the type's full name. "PREGestionDocumental.FRMDocumento" loads
            ' PREGestionDocumental.dll and its type PREGestionDocumental.FRMDocumento. A name with
            ' no dot makes Left throw into the Catch below.
            PosPuntoFinDLL = InStr(nombreCompletoEnsamblado, ".")
            Carpeta = Microsoft.VisualBasic.Left(nombreCompletoEnsamblado, PosPuntoFinDLL - 1)

            i = System.Reflection.Assembly.LoadFrom(My.Application.Info.DirectoryPath & "\DLLEXTERNAS\" & Carpeta & ".dll")
            tipoEnsamblado = i.GetType(nombreCompletoEnsamblado)

            Try
                krBotonesMDI.Enabled = True
                ' The constructor taking the user id is tried first. A type without one raises
                ' MissingMethodException and is built with the parameterless constructor, and the
                ' Finally opens the built form.
                newFormulario = DirectCast(Activator.CreateInstance(tipoEnsamblado, New Object() {idUsuario}), Form)
            Catch ex As System.MissingMethodException
                newFormulario = DirectCast(Activator.CreateInstance(tipoEnsamblado), Form)
            Finally

                NEGGeneral.AbrirVentana(newFormulario, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)

            End Try

        Catch exp As Exception
            MessageBox.Show(exp.Message, "Cargar Ensamblado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Any failure to load or create the form closes the shell after the message.
            Me.Close()
        End Try


    End Sub

    Private Sub CrearFormularioFichaDLL(ByVal OpcionPulsada As String, ByVal TipoForm As String)
        Dim Ficha
        Try
            Dim frmTabla = New PREFormFichaFinanciero.FormFichaFinanciero

            Select Case UCase(TipoForm)
                Case "F"
                    Ficha = New PREFormFichaFinanciero.FormFichaFinanciero
                    Ficha = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.ActiveMdiChild.Name.ToString, Global.NEGGeneral.General.tipNombre.objeto)).Unwrap(), PREFormFichaFinanciero.FormFichaFinanciero)
                Case "N"
                    ' Only the N kind opens a DLL record form here. The DLL comes from
                    ' NombreEnsamblado in the list's "op" row, found through NombreForm, and the
                    ' class is the list's record form name. So "LibVentas" with "Pedido_F" gives
                    ' type "LibVentas.Pedido_F" in LibVentas.dll, with 9 passed as IDCampo.
                    CrearEnsambladoFicha(dtSeguridadUsuario.Select("NombreInterno='op" & NombreForm & "'")(0)("NombreEnsamblado").ToString + "." + NEGGeneral.DameNombres(Me.ActiveMdiChild.Name.ToString, Global.NEGGeneral.General.tipNombre.objeto), 9, OpcionPulsada)
                Case "S"
                    Ficha = New PREFormFichaSimple.FormFichaSimple
                    Ficha = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.ActiveMdiChild.Name.ToString, Global.NEGGeneral.General.tipNombre.objeto)).Unwrap(), PREFormFichaSimple.FormFichaSimple)
            End Select


        Catch exp As Exception
            MessageBox.Show(exp.Message, "Crear Formulario Ficha", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CrearEnsambladoFicha(ByVal nombreCompletoEnsamblado As String, ByVal IDCampo As Integer, ByVal pOpcionPulsada As String)

        Try
            'carga del ensamblado
            Dim Carpeta As String
            Dim PosPuntoFinDLL As Integer
            Dim newFormulario As PREFormFicha.FormFicha
            Dim i As System.Reflection.Assembly
            Dim tipoEnsamblado As Type

            ' Splits the name as CrearEnsamblado does, but the form must be a
            ' PREFormFicha.FormFicha so its state, row id and data can be set before it opens.
            PosPuntoFinDLL = InStr(nombreCompletoEnsamblado, ".")
            Carpeta = Microsoft.VisualBasic.Left(nombreCompletoEnsamblado, PosPuntoFinDLL - 1)

            i = System.Reflection.Assembly.LoadFrom(My.Application.Info.DirectoryPath & "\DLLEXTERNAS\" & Carpeta & ".dll")
            tipoEnsamblado = i.GetType(nombreCompletoEnsamblado)
            newFormulario = New PREFormFicha.FormFicha

            Try
                krBotonesMDI.Enabled = True
                newFormulario = DirectCast(Activator.CreateInstance(tipoEnsamblado, New Object() {idUsuario}), PREFormFicha.FormFicha)

            Catch ex As System.MissingMethodException
                newFormulario = DirectCast(Activator.CreateInstance(tipoEnsamblado), PREFormFicha.FormFicha)
            End Try
            ' Modify mode takes the id of the row selected in the still-active list; any other
            ' option opens the form for a new record.
            If pOpcionPulsada = "PModificar" Then
                newFormulario.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.modificar
                newFormulario.idTabla = CType(My.Application.OpenForms(Me.ActiveMdiChild.Name), PREFormTablaAdvGrid.frmTabla).DevolveridTablaSeleccionada()
            Else
                newFormulario.estadoPrincipal = PREFormFicha.FormFicha.tipestadoPrincipal.nuevo
            End If

            newFormulario.Dock = DockStyle.Fill
            newFormulario.CargaFormulario(dtSeguridadUsuario, idUsuario)
            NEGGeneral.AbrirVentana(newFormulario, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)


        Catch exp As Exception
            ' Errors here leave the shell open, unlike in CrearEnsamblado.
            MessageBox.Show(exp.Message, "CrearEnsambladoFicha", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub CrearEnsambladoCopia(ByVal nombreCompletoEnsamblado As String, ByVal IDCampo As Integer, ByVal pNombreEnsamblado As String)
        Try
            'carga del ensamblado
            Dim Carpeta As String
            Dim newFormulario As Form
            Dim Formulario As String
            Dim i As System.Reflection.Assembly
            Dim tipoEnsamblado As Type
            Carpeta = pNombreEnsamblado
            ' The item name loses its two-character prefix and is joined to the entry's
            ' NombreEnsamblado, so "opClientes" with "LibCli" loads DLLEXTERNAS\LibCli.dll and
            ' type "LibCli.Clientes".
            Formulario = nombreCompletoEnsamblado.Substring(2, nombreCompletoEnsamblado.Length - 2)
            nombreCompletoEnsamblado = Carpeta & "." & Formulario
            i = System.Reflection.Assembly.LoadFrom(My.Application.Info.DirectoryPath & "\DLLEXTERNAS\" & Carpeta & ".dll")
            tipoEnsamblado = i.GetType(nombreCompletoEnsamblado)
            ' Light-client entries (idCfgTipoFicha 3) are plain windows built with the same
            ' constructor fallback as CrearEnsamblado.
            If dtSeguridadUsuario.Select("idCfgCampo=" & IDCampo)(0)("idCfgTipoFicha") = 3 Then
                Try

                    newFormulario = DirectCast(Activator.CreateInstance(tipoEnsamblado, New Object() {idUsuario}), Form)

                Catch ex As System.MissingMethodException
                    newFormulario = DirectCast(Activator.CreateInstance(tipoEnsamblado), Form)
                Finally
                    NEGGeneral.AbrirVentana(newFormulario, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)

                End Try
            Else
                ' With CargaTabla set, the DLL's own type is the list. NombreForm is set before
                ' TieneConsulta because that query reads the field.
                If CBool(dtSeguridadUsuario.Select("idCfgCampo=" & IDCampo)(0)("CargaTabla")) Then
                    Dim FormTabla As New PREFormTablaAdvGrid.frmTabla
                    FormTabla = DirectCast(Activator.CreateInstance(tipoEnsamblado), PREFormTablaAdvGrid.frmTabla)
                    FormTabla.NombreForm = Formulario
                    NombreForm = Formulario
                    FormTabla.idConsulta = TieneConsulta()
                    dtSeguridadUsuario.TableName = TablaTemporal
                    FormTabla.DtSeguridad = dtSeguridadUsuario
                    FormTabla.idUsuario = idUsuario
                    FormTabla.idCfgCampo = IDCampo
                    FormTabla.RefrescarGrid()
                    NEGGeneral.AbrirVentana(FormTabla, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)
                Else
                    ' Without CargaTabla, a generic advanced-grid list is built and named after
                    ' the entry, and the DLL's type is not created.
                    Dim FormTabla As New PREFormTablaAdvGrid.frmTabla
                    NombreForm = Formulario
                    FormTabla.idConsulta = TieneConsulta()
                    If FormTabla.idConsulta < 0 Then
                        Dim frmGestionConsultas As PREGestionConsultasAdvGrid.PREConsultasAdvGrid
                        frmGestionConsultas = New PREGestionConsultasAdvGrid.PREConsultasAdvGrid(NombreForm, False, idUsuario, TablaTemporal, FormTabla.GC, 0)
                        frmGestionConsultas.ShowDialog()
                        frmGestionConsultas.Dispose()
                        FormTabla.idConsulta = frmGestionConsultas.idConsulta
                    End If
                    FormTabla.NombreForm = NombreForm
                    dtSeguridadUsuario.TableName = TablaTemporal
                    FormTabla.DtSeguridad = dtSeguridadUsuario
                    FormTabla.idUsuario = idUsuario
                    FormTabla.idCfgCampo = IDCampo
                    ' Name and Text take the form name, so EstaAbierto finds the window and the
                    ' bar finds its "op" security row.
                    FormTabla.Name = NombreForm
                    FormTabla.Text = NombreForm
                    FormTabla.RefrescarGrid()
                    ' tipoFormulario tells the bar's PNuevo/PModificar branch which record form to
                    ' open. idCfgTipoFicha values other than 0, 1 and 2 leave it as it was.
                    Select Case CInt(dtSeguridadUsuario.Select("idCfgCampo=" & IDCampo)(0)("idCfgTipoFicha"))
                        Case 0
                            FormTabla.tipoFormulario = "SIMPLE"
                        Case 1
                            FormTabla.tipoFormulario = "NORMAL"
                        Case 2
                            FormTabla.tipoFormulario = "FINANCIERO"
                    End Select
                    NEGGeneral.AbrirVentana(FormTabla, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)
                End If
            End If

            ' Permissions come from the row named "op" plus NombreForm. A missing row throws into
            ' the Catch, which closes the shell.
            ComprobarSeguridadNEM(dtSeguridadUsuario.Select("NombreInterno='op" & NombreForm & "'")(0)("idCfgCampo"))
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Cargar Ensamblado", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' crear un ensamblado externo
    ''' </summary>
    Private Sub CrearEnsambladoEAExterna(ByVal nombreCompletoEnsamblado As String, ByVal IDCampo As Integer)
        Try
            'carga del ensamblado
            Dim Carpeta As String
            Dim PosPuntoFinDLL As Integer
            Dim newFormulario As PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid
            Dim i As System.Reflection.Assembly
            Dim tipoEnsamblado As Type
            ' The DLL and type names are split as in CrearEnsamblado. The form must derive from
            ' frmEjecutarAccionAdvGrid and is built only with its parameterless constructor.
            PosPuntoFinDLL = InStr(nombreCompletoEnsamblado, ".")
            Carpeta = Microsoft.VisualBasic.Left(nombreCompletoEnsamblado, PosPuntoFinDLL - 1)
            i = System.Reflection.Assembly.LoadFrom(My.Application.Info.DirectoryPath & "\DLLEXTERNAS\" & Carpeta & ".dll")
            tipoEnsamblado = i.GetType(nombreCompletoEnsamblado)

            Try
                newFormulario = DirectCast(Activator.CreateInstance(tipoEnsamblado), PREEjecutarAccionAdvGrid.frmEjecutarAccionAdvGrid)
                ' NombreForm holds the full item name set by the navbar's kind 10 branch.
                newFormulario.NombreForm = NombreForm
                newFormulario.idUsuario = idUsuario
                newFormulario.idCfgCampo = IDCampo
                ActivarBotonesMdi(True, False, False, False)
                NEGGeneral.AbrirVentana(newFormulario, Me, Global.NEGGeneral.General.tipoFormulario.ftablagestor)
            Catch exp As Exception
                ' Errors creating or opening the form are reported here, and errors loading the
                ' DLL reach the outer Catch; neither closes the shell.
                MessageBox.Show(exp.Message, "Crear Formulario Ejecutar Accion Externa", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

        Catch exp As Exception
            MessageBox.Show(exp.Message, "Cargar Ensamblado", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region


End Class

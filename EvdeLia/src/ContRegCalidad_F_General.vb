' Lets the user pick a folder, lists the files directly inside it under a single root node in
' TVHistMov, and opens a double-clicked file. The folder path comes from text_6, which is either
' typed or filled by the folder dialog. CargarTreeview keeps the loaded folder in rutaSELEC,
' AfterSelect builds the file's full path into lblruta.Tag from it, and the double-click handler
' reads that tag. The form can also launch a search window from a button. It lets a combo's
' context menu add table entries and reload the combo. On accept or close it either refreshes the
' owning grid or flags the calling form.
Imports System.IO

Public Class ContRegCalidad_F_General

    'Implementación de la clase de NEGOCIO
    Dim NGGeneral As New NEGGeneral.General
    Dim NGFicha As New NEGFichas.General
    ''' <summary>
    ''' Holds the last search button clicked, and until one is clicked it is a placeholder that
    ''' Activated uses to tell whether a search was launched.
    ''' </summary>
    Dim ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Dim padreNODO As New TreeNode
    Dim hijoNODO As TreeNode
    ''' <summary>
    ''' Folder last loaded into the tree; AfterSelect combines its full name with the node text, so
    ''' CargarTreeview must set it before any file node can be selected.
    ''' </summary>
    Dim rutaSELEC As DirectoryInfo
    Dim archivos() As FileInfo
    Dim Ficheros As FileInfo

    Private Sub AbrirFormularioLLamadorBusqueda()

        Dim frmFicha As PREFormTabla.frmTabla
        ' A temporary instance of the caller's class is created by name only to read
        ' tipoFormulario, which decides the form type the open caller is cast to; the instance is
        ' disposed at the end.
        frmFicha = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NGGeneral.DameNombres(nomFormularioLlamador, NEGGeneral.General.tipNombre.Clase)).Unwrap

        ' A type not listed here leaves the caller unchanged.
        Select Case frmFicha.tipoFormulario
            Case "normal"
                DirectCast(My.Application.OpenForms.Item(nomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
            Case "financiero"
                DirectCast(My.Application.OpenForms.Item(nomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
            Case "simple"
                DirectCast(My.Application.OpenForms.Item(nomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True

        End Select
        frmFicha.Dispose()
    End Sub

    Private Sub VisualizarArchivo(ByVal pRuta As String)
        ' Opens the path with the program the system associates with its file type.
        System.Diagnostics.Process.Start(pRuta)
    End Sub

    Private Sub CargarTreeview(ByVal pRuta As String)
        Try
            ' Clearing first stops repeated loads from stacking roots, and only files directly in
            ' the folder are listed, not subfolders.
            Me.TVHistMov.Nodes.Clear()
            padreNODO = TVHistMov.Nodes.Add("Archivos de la Ruta Seleccionada")
            rutaSELEC = New DirectoryInfo(pRuta)
            archivos = rutaSELEC.GetFiles("*.*")
            For Each Ficheros In archivos
                hijoNODO = New TreeNode(Ficheros.Name, 0, 1)
                padreNODO.Nodes.Add(hijoNODO)
            Next
            padreNODO.ExpandAll()
        Catch ex As Exception
            ' A missing or unreadable folder ends here with a message, leaving the tree with only
            ' the root node.
            MessageBox.Show(ex.Message, "CargarTreeview", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub BtnGestionRutas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBuscarRuta.Click, BtnCargarDatos.Click
        Try
            ' One handler serves both buttons, which are told apart by their upper-cased control
            ' names.
            Select Case DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Name.ToUpper
                Case "BTNCARGARDATOS"
                    If text_6.Text <> "" Then
                        CargarTreeview(text_6.Text)
                    End If
                Case "BTNBUSCARRUTA"
                    With Me.MiPC
                        .Description = "Buscar Ruta"
                        .ShowNewFolderButton = False
                        .RootFolder = Environment.SpecialFolder.Desktop
                        If .ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' A trailing backslash is appended to the selected folder here.
                            text_6.Text = .SelectedPath & "\"
                            CargarTreeview(text_6.Text)
                        End If
                    End With
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "BtnGestionRutas_Click", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub ContRegCalidad_F_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.TVHistMov.ImageIndex = 1
            ' If text_6 already holds a path when the form loads, its files are listed at once.
            If text_6.Text <> "" Then
                CargarTreeview(text_6.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Private Sub ContRegCalidad_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        'El código dentro del evento no cambia
        MenuMdi.krBotonesMDI.Enabled = False

        ' The flag is cleared only once a search button has replaced the placeholder in
        ' ultimoBoton.
        If abiertoDesdeBusqueda And Not ultimoBoton.Name = "" Then
            abiertoDesdeBusqueda = False

        End If
    End Sub
    Private Sub CMCombo_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CMCombo.ItemClicked
        Dim wherecampo As String
        Dim CBoxActual As New CLPComboBox.ComboBoxEx

        ' The table name comes from the combo the menu was opened on, and the id and description
        ' columns are named by prefixing it, so a table "Tipo" gives idTipo and desTipo.
        Dim strTablaCombo As String = DirectCast(DirectCast(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx).CbBuscarEntidad
        Dim strCampoID As String = "id" & strTablaCombo
        Dim strCampoDes As String = "des" & strTablaCombo


        CBoxActual = DirectCast(DirectCast(sender, ContextMenuStrip).SourceControl, CLPComboBox.ComboBoxEx)
        wherecampo = "SELECT *  FROM " & strTablaCombo & ""

        Select Case e.ClickedItem.Name
            Case "NuevoMenuItem"
                Dim frm As New PreFormTablaTipo.FormTablaTipo(strTablaCombo, Me.Width, Me.Height, Me.Top)
                frm.ShowInTaskbar = False
                frm.Dock = DockStyle.Fill
                frm.Owner = Me
                frm.ShowDialog()
                frm.Dispose()

                ' After the modal editor closes, the combo is reloaded from the table so any row
                ' added there shows up.
                NGFicha.CargarCombo(strTablaCombo, strCampoID, strCampoDes, 0, CBoxActual, NEGGeneral.General.tipoConsulta.todos, NEGGeneral.General.tipoAcceso.Contabilidad)
        End Select

    End Sub

    Private Sub Busqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscarGstDocumentacion.Click
        ' Stored so Activated can tell that a search has been launched; the button's Tag names the
        ' table to search.
        ultimoBoton = sender
        LanzarVentanaBusqueda(DirectCast(sender, ComponentFactory.Krypton.Toolkit.KryptonButton).Tag.ToString, sender)
    End Sub

    Overloads Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        casoBusqueda = nombretabla ' Necesario para al Igual que sender.tag nos dice que caso de ventana de búsqueda hay que abrir
        Dim frmtmp As PREHerramientaBuscar.FRMBuscar
        ' Only a button inside a split container panel gets a search form bound to
        ' SplitContainer1, and otherwise Nothing is passed on.
        If TypeOf boton.Parent Is SplitterPanel Then
            frmtmp = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer1, tablaRel, dtSeguridadUsuarioFicha, -1, False, 0, Nothing)
        Else
            frmtmp = Nothing
        End If
        NGGeneral.AbrirVentana(frmtmp, Me, NEGGeneral.General.tipoFormulario.Ficha)


    End Sub

    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' When the form was not opened from a search, the list form named by DameNombres from this
        ' form's name must be open, because its grid is refreshed to show the saved changes.
        If Not abiertoDesdeBusqueda Then
            DirectCast(My.Application.OpenForms.Item(NGGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.Clase)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
        Else
            AbrirFormularioLLamadorBusqueda()
        End If

        Me.Close()

    End Sub
    Private Sub TBtnCerrar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click

        ' Closing without accepting only hands control back to the search caller and does not
        ' refresh any grid.
        If abiertoDesdeBusqueda Then
            AbrirFormularioLLamadorBusqueda()
        Else

        End If

        Me.Close()

    End Sub

    Private Sub TVHistMov_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TVHistMov.AfterSelect
        Try
            If Not IsNothing(TVHistMov.SelectedNode) Then
                ' Only file nodes give a path, built from the folder last loaded into the tree.
                ' For example, "C:\Docs" and "a.pdf" give "C:\Docs\a.pdf".
                If e.Node.Parent Is Nothing Then
                    ' The root node stands for no file, so the empty tag lets the double-click
                    ' handler turn it down.
                    lblruta.Tag = ""
                Else
                    lblruta.Tag = Path.Combine(rutaSELEC.FullName, e.Node.Text)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TVHistMov_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TVHistMov.DoubleClick
        Try
            If Not IsNothing(TVHistMov.SelectedNode) Then
                ' The confirmation comes first, and the path check after it catches the root node.
                If MessageBox.Show("¿Estas seguro de que deseas visualizar el siguiente archivo?", "Visualizar Archivo", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
                    If lblruta.Tag.ToString = "" Then
                        MessageBox.Show("No hay ningún archivo mostrar", "Comprobar Archivo", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Else
                        VisualizarArchivo(lblruta.Tag)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TVHistMov_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

End Class

''' <summary>
''' A record form built on the shared simple form that opens a search window for a named table,
''' tracks whether it was opened from a search, closes on accept or close, and shows a help topic on
''' F1.
''' </summary>
Public Class Curso_F_General
    Inherits PREFormFichaSimple.FormFichaSimple
    Private negocioGeneral As New NEGGeneral.General
    Private ultimoBoton As New ComponentFactory.Krypton.Toolkit.KryptonButton
    Private NegFicha As New NEGFichas.General
    Private Sub AbrirFormularioLLamadorBusqueda()
    End Sub
    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As ComponentFactory.Krypton.Toolkit.KryptonButton)
        ' The table name is stored in casoBusqueda before the search window is built.
        casoBusqueda = nombretabla
        Dim FrmBus As PREHerramientaBuscar.FRMBuscar
        ' A search window is built, hosted in SplitContainer1, only when the button sits inside a
        ' splitter panel; otherwise Nothing is passed on to AbrirVentana.
        If TypeOf boton.Parent Is SplitterPanel Then
            FrmBus = New PREHerramientaBuscar.FRMBuscar(nombretabla, SplitContainer1, tablaRel, dtSeguridadUsuarioFicha, 0, True, 0, Nothing)
        Else
            FrmBus = Nothing
        End If
        negocioGeneral.AbrirVentana(FrmBus, Me, NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub
    Private Sub Curso_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The opened-from-search flag is cleared only when the last button's name is not empty.
        If abiertoDesdeBusqueda And ultimoBoton.Name <> "" Then abiertoDesdeBusqueda = False
    End Sub
    Private Sub TBtnAceptar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        Close()
    End Sub
    Private Sub TBtnCerrar_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        ' The flag is checked before closing, so the caller hook runs first.
        If abiertoDesdeBusqueda Then AbrirFormularioLLamadorBusqueda()
        Me.Close()
    End Sub
    Private Sub Curso_F_General_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens topic 3001 of the help file, looked up by topic id.
            Help.ShowHelp(Me, "RECURSOS\AYU\Ayuda.chm", HelpNavigator.TopicId, "3001")
        End If
    End Sub
End Class

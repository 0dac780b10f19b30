Imports NEGFichas
Imports NEGGeneral
Imports ComponentFactory.Krypton.Toolkit

Public Class Curso_F_General

    Private negocioGeneral As New NEGGeneral.General
    Private ultimoBoton As New KryptonButton

    Private NegFicha As New NEGFichas.General

#Region "procedimientos de Btn Aceptar y Cancelar"

    Private Sub AbrirFormularioLLamadorBusqueda()
        Dim f As PREFormTabla.frmTabla
        ' Instantiates the caller's class by reflection from this assembly's name plus the class
        ' name from DameNombres, only to read its tipoFormulario; the instance is disposed in
        ' Finally even if a cast fails.
        f = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & negocioGeneral.DameNombres(NomFormularioLlamador, NEGGeneral.General.tipNombre.porClase)).Unwrap
        Try
            ' The type decides which ficha form class the open caller form is cast to before it is
            ' flagged abiertoDesdeBusqueda; any other value flags nothing.
            Select Case f.tipoFormulario
                Case "normal"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFicha.FormFicha).abiertoDesdeBusqueda = True
                Case "financiero"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaFinanciero.FormFichaFinanciero).abiertoDesdeBusqueda = True
                Case "simple"
                    CType(My.Application.OpenForms.Item(NomFormularioLlamador), PREFormFichaSimple.FormFichaSimple).abiertoDesdeBusqueda = True
            End Select
        Finally
            f.Dispose()
        End Try
    End Sub

    Public Sub LanzarVentanaBusqueda(ByVal nombretabla As String, ByVal boton As KryptonButton)
        Me.casoBusqueda = nombretabla
        Dim f As PREHerramientaBuscar.FRMBuscar
        ' A search form is built only for buttons placed in a SplitterPanel; otherwise
        ' AbrirVentana receives Nothing.
        If TypeOf boton.Parent Is SplitterPanel Then
            f = New PREHerramientaBuscar.FRMBuscar(nombretabla, Me.SplitContainer1, Me.tablaRel, Me.dtSeguridadUsuarioFicha, 0, True, 0, Nothing)
        Else
            f = Nothing
        End If
        Me.negocioGeneral.AbrirVentana(f, Me, NEGGeneral.General.tipoFormulario.Busqueda)
    End Sub

    Private Sub Curso_F_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = False
        ' The flag is cleared only once ultimoBoton has a name; it starts as a new button with an
        ' empty name.
        If Me.abiertoDesdeBusqueda And Not Me.ultimoBoton.Name = "" Then
            Me.abiertoDesdeBusqueda = False
        End If
    End Sub

    Private Sub TBtnAceptar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        If Not Me.abiertoDesdeBusqueda Then
            ' Refreshes the grid of the open table form whose name DameNombres derives from this
            ' form's name.
            CType(My.Application.OpenForms.Item(negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.porClase)), PREFormTablaAdvGrid.frmTabla).RefrescarGridDesdeFicha()
        Else
            AbrirFormularioLLamadorBusqueda()
        End If
        ' Closes whichever branch ran.
        Me.Close()
    End Sub

    Private Sub TBtnCerrar_Click2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBtnCerrar.Click
        ' Unlike Aceptar, closing never refreshes the grid; it only flags the caller when opened
        ' from a search.
        If Me.abiertoDesdeBusqueda Then
            AbrirFormularioLLamadorBusqueda()
        End If
        Me.Close()
    End Sub

#End Region


End Class

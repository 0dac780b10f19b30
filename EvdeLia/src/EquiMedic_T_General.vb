' A list form whose grid double-click opens a detail form for the focused row, shown as an MDI
' child that fills the parent. The detail form's type and its key column are both derived from
' this form's Name through DameNombres. The MDI button bar is turned off while a detail form opens
' and turned back on when this form is activated again.
Option Explicit On
Option Strict On
Imports PREFormFicha
Imports NEGGeneral
Imports PREFormTablaAdvGrid
Imports NEGFichas
Partial Public Class EquiMedic_T_General
    Inherits frmTabla
    Private NEGGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Dim i As Integer

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        tipoFormulario = "normal"
    End Sub

    Private Sub EquiMedic_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)
    End Sub
    Private Sub EquiMedic_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then

        End If
    End Sub
    Private Sub EquiMedic_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            tipoFormulario = "normal"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' Does nothing when a detail form of that name is already open, so each record type has at
        ' most one detail form.
        If MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.Ficha)) <> -1 Then Exit Sub
        Dim FF As New FormFicha
        Dim MostrarFichaModal As Boolean = True

        If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) = False Then Exit Sub
        Try
            ' A Nothing assembly name makes Activator look in the executing assembly; a type that
            ' is not a FormFicha fails the cast and is reported below.
            FF = CType(Activator.CreateInstance(Nothing, (My.Application.Info.AssemblyName.ToString + "." + NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.Ficha))).Unwrap, FormFicha)
            ' An empty or non-numeric key cell makes CInt throw, so no form is shown.
            FF.idTabla = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "id" & NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.Sp)))
            FF.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)
            FF.MdiParent = MenuMdi
            FF.Dock = DockStyle.Fill
            MenuMdi.krBotonesMDI.Enabled = False
            FF.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class

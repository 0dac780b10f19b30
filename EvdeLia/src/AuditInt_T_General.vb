' A grid list form that opens a detail form for the focused row when the grid is double-clicked,
' provided security allows it. The detail form's class name and its id column are both derived
' from this form's Name through NEGGeneral.DameNombres. The MDI buttons are disabled while a
' detail form is open and enabled again when this form is reactivated.
Option Explicit On
Imports NEGGeneral

Public Class AuditInt_T_General
    Inherits PREFormTablaAdvGrid.frmTabla
    Dim NEGGeneral As New NEGGeneral.General
    Dim negFichas As New NEGFichas.General
    Dim i As Integer

#Region "Constructor"

    ''' <summary>
    ''' Constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        tipoFormulario = "normal"
    End Sub

#End Region

#Region "Eventos Formulario"

    Private Sub AuditInt_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Esto es el comportamiento de Activate de un formulario
        MenuMDI.krBotonesMDI.Enabled = True
        ' Re-enables the MDI buttons that GC_DoubleClick disables when it opens a detail form.
        MenuMDI.ComprobarSeguridadNEM(idCfgCampo)

    End Sub

    Private Sub AuditInt_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'Esto es el comportamiento de Close de un formulario
        If My.Application.OpenForms.Count = 2 Then
        End If

    End Sub

    Private Sub AuditInt_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            tipoFormulario = "normal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Eventos grid"

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        'Comprovamos que el formulario no esté abierto, si está abierto
        'mostramos el que hay
        If MenuMDI.EstaAbierto(NEGGeneral.DameNombres(Me.Name, General.tipNombre.ClaseNormal)) <> -1 Then
            Exit Sub
        End If

        Dim encontrado As Boolean = True
        Dim formularioNuevo As New PREFormFicha.FormFicha()
        'COMPROBACIÓN SEGURIDAD
        If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) = True Then
            Try
                ' The form type is created by reflection from the application's assembly name plus
                ' the derived class name, so a missing class raises an error that the Catch below
                ' reports.
                formularioNuevo = CType(System.Activator.CreateInstance(Nothing, _
                My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.Name, General.tipNombre.ClaseNormal)).Unwrap(), PREFormFicha.FormFicha)
                ' The id comes from the focused row's column "id" plus the derived name; CInt
                ' fails on an empty grid or a null cell.
                formularioNuevo.idTabla = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "id" & NEGGeneral.DameNombres(Me.Name, General.tipNombre.microImplantacion)))
                formularioNuevo.CargaFormulario(DtSeguridad, MenuMDI.idUsuario)
                formularioNuevo.MdiParent = MenuMDI
                formularioNuevo.Dock = DockStyle.Fill
                MenuMDI.krBotonesMDI.Enabled = False
                formularioNuevo.Show()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

#End Region

End Class

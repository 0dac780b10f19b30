' Lists received offers and, on a grid double-click, opens the matching detail form for the
' focused row. The detail form is created by reflection from a name derived from this form's name.
' It opens only when no such form is already open and the security check passes. While the detail
' form is open the MDI buttons stay disabled, and this form re-enables them when it is activated
' again.
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class OftRecibida_T_General

    Private negGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Dim i As Int32

    Public Sub New()
        InitializeComponent()
        Me.tipoFormulario = "financiero"
    End Sub

    Private Sub OftReciida_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMDI.krBotonesMDI.Enabled = True
        ' Rechecks the field security for idCfgCampo each time the list regains focus.
        MenuMDI.ComprobarSeguridadNEM(Me.idCfgCampo)
    End Sub

    Private Sub OftReciida_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then

        End If

    End Sub

    Private Sub OftReciida_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.tipoFormulario = "financiero"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        Dim ventana As PREFormFichaFinanciero.FormFichaFinanciero
        Dim permiso As Boolean

        'Compruebo que el formulario no esta abierto
        If MenuMDI.EstaAbierto(negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.nombre)) <> -1 Then
            Exit Sub
        End If

        permiso = True

        ventana = New PREFormFichaFinanciero.FormFichaFinanciero
        'Compruebo si puedo ejecutar la ventana
        If negFichas.ComprobarSeguridad(Me.DtSeguridad, "op" & Me.Name.ToString) Then
            Try
                ' The type name is the assembly name plus the derived form name, so the detail
                ' class must live under that namespace. Unwrap's object is converted to
                ' FormFichaFinanciero.
                ventana = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName & "." & negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.nombre)).Unwrap()
                ' The key column is "id" followed by the table name derived from this form's name.
                ventana.idTabla = GV.GetRowCellValue(((GV.FocusedRowHandle)), "id" & negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.tabla))

                ventana.CargaFormulario(Me.DtSeguridad, MenuMDI.idUsuario)

                ventana.MdiParent = MenuMDI
                ventana.Dock = DockStyle.Fill
                ' These buttons stay disabled until this list form's Activated handler turns them
                ' back on.
                MenuMDI.krBotonesMDI.Enabled = False

                ventana.Show()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If


    End Sub

End Class

''' <summary>
''' Lists records in a grid and opens the focused row in a detail form on double-click. Activation
''' enables the MDI parent's button bar and applies NEM security for idCfgCampo, while loading
''' refreshes the grid and sets tipoFormulario to "normal". The double-click path derives the detail
''' form class, the id column and the permission key from this form's Name, so renaming the form
''' changes all three.
''' </summary>
Public Class CfgContador_T_General

#Region "Variables visibles en distintas pruebas unitarias"

    Private negGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Private i As Integer

#End Region

    Private Sub Contador_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
        ' Cargamos seguridad NEM.
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)
    End Sub
    Private Sub Contador_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub
    Private Sub Contador_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            RefrescarGrid()
            tipoFormulario = "normal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' Any result other than -1 means the detail form is already open, so no second copy is
        ' made.
        If MenuMdi.EstaAbierto(negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.ClaseFormBD)) <> -1 Then
            Exit Sub
        End If

        Dim _PermitirEditar As Boolean = True

        Dim _Ficha As New PREFormFicha.FormFicha

        If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) Then
            Try
                ' The instance is built by reflection from the assembly name plus the class name,
                ' and any failure lands in the catch below.
                _Ficha = Activator.CreateInstance(Nothing, _
                                 My.Application.Info.AssemblyName.ToString & "." & negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.ClaseFormBD)).Unwrap
                _Ficha.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & negGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.NombreFormTablaBD))
                _Ficha.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)
                _Ficha.MdiParent = MenuMdi
                _Ficha.Dock = DockStyle.Fill
                ' The bar stays disabled while the detail form is open, and Activated turns it
                ' back on when this list regains focus.
                MenuMdi.krBotonesMDI.Enabled = False
                _Ficha.Show()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
End Class

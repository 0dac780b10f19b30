''' <summary>
''' Opens a detail form when a row of the grid is double-clicked. The detail form's type name is
''' built from this form's name through DameNombres, the form is created by reflection, given the
''' focused row's id and shown filling the MDI parent. Opening it disables the MDI button bar, and
''' the Activated handler turns the bar back on and reruns the security check whenever this form
''' becomes active again.
''' </summary>
Public Class Proveedor_T_General
    Dim negGeneral As New NEGGeneral.General
    Dim negFichas As New NEGFichas.General
    Dim i As Integer

    Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        tipoFormulario = "normal"
    End Sub

    Private Sub Proveedor_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(Me.idCfgCampo)
    End Sub

    Private Sub Proveedor_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub

    Private Sub Proveedor_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.tipoFormulario = "normal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    Public Overrides Sub GC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' Any result other than -1 stops here, so no second detail form is created.
        If MenuMdi.EstaAbierto(negGeneral.DameNombres(Me.Name)) <> -1 Then Exit Sub

        Dim precarga As Boolean = True
        Dim efnr As New PREFormFicha.FormFicha

        If Not negFichas.ComprobarSeguridad(Me.DtSeguridad, "op" & Me.Name.ToString) Then Exit Sub

        Try
            efnr = System.Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & negGeneral.DameNombres(Me.Name)).Unwrap
            ' The key column is "id" followed by DameNombres(Me.Name, 0); idTabla is set before
            ' CargaFormulario is called.
            efnr.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & negGeneral.DameNombres(Me.Name, 0))
            efnr.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)
            If precarga Then
                efnr.MdiParent = MenuMdi
                efnr.Dock = DockStyle.Fill
                MenuMdi.krBotonesMDI.Enabled = False
                efnr.Show()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

' Lists records in a grid and opens the matching detail form on double-click. Activation
' re-enables the MDI button bar and reapplies field security. Opening a detail form disables that
' bar again, so the two alternate as the user moves between list and detail. The detail form's
' type and its key column both come from this form's name through DameNombres.
Imports DevExpress.XtraGrid.Views.Base
Imports PREFormFicha


Public Class Personal_T_General
    ''' <summary>
    ''' negocioGeneral turns this form's name into other names, and negocioFichas checks
    ''' permissions.
    ''' </summary>
    Dim negocioGeneral As New NEGGeneral.General
    Dim negocioFichas As New NEGFichas.General

    Public Sub New()
        InitializeComponent()
        tipoFormulario = "normal"
    End Sub

    Private Sub Personal_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMDI.krBotonesMDI.Enabled = True
        MenuMDI.ComprobarSeguridadNEM(idCfgCampo)
    End Sub
    Private Sub Personal_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub
    Private Sub Personal_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            tipoFormulario = "normal"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' A result other than -1 means the detail form is already open, so nothing is opened. A
        ' failed security check on "op" plus this form's name also does nothing.
        If MenuMDI.EstaAbierto(negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.MenuEstandar)) <> -1 Then
        Else
            Dim permitirAbrir As Boolean = True
            Dim form As New FormFicha
            If negocioFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString) Then
                Try
                    ' With no assembly name, CreateInstance looks the type up in the executing
                    ' assembly, prefixed with that assembly's name. The returned handle is
                    ' unwrapped into the form.
                    form = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & (negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.MenuEstandar))).Unwrap
                    ' The key column is "id" plus the table name, and its value is read from the
                    ' focused grid row.
                    form.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & negocioGeneral.DameNombres(Me.Name, NEGGeneral.General.tipNombre.Tabla))
                    form.CargaFormulario(DtSeguridad, MenuMDI.idUsuario)
                    form.MdiParent = MenuMDI
                    form.Dock = DockStyle.Fill
                    MenuMDI.krBotonesMDI.Enabled = False
                    form.Show()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If

    End Sub
End Class

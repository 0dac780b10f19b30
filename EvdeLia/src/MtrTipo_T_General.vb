''' <summary>
''' A grid list form built on frmTabla opens a detail form for the focused row when the grid is
''' double-clicked. Names come from NEGGeneral.DameNombres applied to this form's Name, and access
''' comes from negFichas against DtSeguridad. The double-click handler disables the MDI button bar
''' while the detail form shows, and the Activated handler enables it again and reruns the security
''' check whenever this list regains focus.
''' </summary>
Public Class MtrTipo_T_General
    Inherits PREFormTablaAdvGrid.frmTabla
    Private NEGGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Private i As Integer

#Region "Constructor"
    Public Sub New()
        InitializeComponent()

        tipoFormulario = "normal"

    End Sub
#End Region

#Region "Overrides"
    Private Sub MtrTipo_T_General_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)

    End Sub

    Private Sub MtrTipo_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If My.Application.OpenForms.Count = 2 Then

        End If
    End Sub

    Private Sub MtrTipo_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            tipoFormulario = "normal"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        Dim frm As PREFormFicha.FormFicha
        Dim masDe1 As Boolean

        ' The handler does anything only when EstaAbierto reports this form's menu name as open;
        ' otherwise the double-click is ignored.
        If MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.menu)) = True Then        'Si ya esta el mismo form abierto
            masDe1 = True
            frm = New PREFormFicha.FormFicha
            ' The permission key is "op" plus the form Name, so a form named MtrTipo_T_General
            ' checks "opMtrTipo_T_General".
            If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Name.ToString) Then
                Try
                    ' The detail form type is this form's menu name inside its part (PREMtrTipo).
                    ' It must derive from FormFicha, or the assignment throws and the message below
                    ' is shown.
                    frm = Activator.CreateInstance("PREMtrTipo", "PREMtrTipo." & NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.menu)).Unwrap
                    ' The record id is read from the focused row's column named "id" followed by
                    ' this form's table name.
                    frm.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & NEGGeneral.DameNombres(Name, Global.NEGGeneral.General.tipNombre.tabla))
                    frm.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)

                    frm.MdiParent = MenuMdi   'Carga el formulario en el MDI
                    frm.Dock = DockStyle.Fill
                    ' This stays disabled until this list form is activated again and its
                    ' Activated handler re-enables it.
                    MenuMdi.krBotonesMDI.Enabled = False
                    frm.Show()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End Try
            End If
        End If
    End Sub

#End Region

End Class

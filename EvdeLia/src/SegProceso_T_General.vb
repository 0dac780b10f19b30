''' <summary>
''' A list form whose grid double-click opens a detail form for the focused row, with the detail
''' class name derived from this form's name. Activation re-enables the MDI buttons and rechecks
''' field security, while opening a detail disables the buttons.
''' </summary>
Public Class SegProceso_T_General
    Private NEGGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Dim i As Integer

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        tipoFormulario = "normal"

    End Sub


    Private Sub SegProceso_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMDI.krBotonesMDI.Enabled = True
        'Se comprueba seguridad de campos calculados.
        MenuMdi.ComprobarSeguridadNEM(idCfgCampo)
    End Sub

    Private Sub SegProceso_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub

    Private Sub SegProceso_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoFormulario = "normal"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' A return value other than -1 means a form of the derived class is already open, so no
        ' second one is created.
        If (MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.claTipoFormulario)) <> -1) Then
            Exit Sub
        Else
            Dim bCargaOK As Boolean = True
            Dim form As PREFormFicha.FormFicha = New PREFormFicha.FormFicha
            ' The permission key is "op" plus this form's name, and a failed check exits before
            ' anything is created.
            If negFichas.ComprobarSeguridad(DtSeguridad, "op" & Me.Name.ToString()) = False Then Exit Sub
            Try
                ' The type name is prefixed with the running assembly's name, and Unwrap takes the
                ' object out of the returned handle.
                form = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString() & "." & NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.claTipoFormulario)).Unwrap
                ' The key column is "id" plus the derived caption; for example, caption "Cliente"
                ' reads column "idCliente".
                form.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.caption))
                form.CargaFormulario(DtSeguridad, MenuMdi.idUsuario)
                form.MdiParent = MenuMDI
                form.Dock = DockStyle.Fill
                ' These buttons stay off until this form is activated again.
                MenuMDI.krBotonesMDI.Enabled = False
                form.Show()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
End Class

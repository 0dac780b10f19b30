' Lists records in a grid inside the MDI parent and opens the matching detail form when a row is
' double-clicked. The detail form's class and the grid's id column are both derived from this
' form's Name through DameNombres. Activating this form re-enables the MDI button bar, which
' opening a detail form disables.
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class CntFacturable_T_General

    'NEG
    Private NEGGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General

    'Entero
    Private i As Integer


    Public Sub New()
        MyBase.New()

        InitializeComponent()

        tipoFormulario = "normal"
    End Sub

    Private Sub CntFacturable_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Turns the MDI buttons back on when this list regains focus; GC_DoubleClick turns them
        ' off while a detail form is shown.
        MenuMdi.krBotonesMDI.Enabled = True
        MenuMdi.ComprobarSeguridadNEM(Me.idCfgCampo)
    End Sub

    Private Sub CntFacturable_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        If My.Application.OpenForms.Count = 2 Then


        End If


    End Sub

    Private Sub CntFacturable_T_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            tipoFormulario = "normal"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GC.DoubleClick

        ' A result other than -1 means the detail form is already open, so no second copy is
        ' created.
        If MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.nombreFicha)) <> -1 Then
            'Si el formulario está abierto,lo selecciona
            Exit Sub
        End If

        Dim nuevo As Boolean = True
        Dim formT As New PREFormFicha.FormFicha

        'Comprueba seguridad para ver si se abre el formulario
        If negFichas.ComprobarSeguridad(Me.DtSeguridad, "op" & Me.Name.ToString) = True Then
            Try
                ' Builds the full type name from this application's assembly name plus the detail
                ' form name, then creates it by reflection; a missing type or one that is not a
                ' FormFicha throws and is reported below.
                formT = CType(Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.nombreFicha)).Unwrap, PREFormFicha.FormFicha)
                ' The id column is named "id" plus the table name, read from the focused grid row.
                formT.idTabla = CInt(GV.GetRowCellValue(GV.FocusedRowHandle, "id" & NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.nombreTabla)))
                ' idTabla is assigned before CargaFormulario is called.
                formT.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)
                formT.MdiParent = MenuMdi
                formT.Dock = DockStyle.Fill
                MenuMdi.krBotonesMDI.Enabled = False
                formT.Show()
            Catch exc As Exception
                MessageBox.Show(exc.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class

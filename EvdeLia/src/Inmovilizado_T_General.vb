''' <summary>
''' A list form whose grid double-click opens the detail form for the focused row as a child of
''' MenuMdi, once a security check passes. The detail form's type is found by reflection from a name
''' derived from this form's Name. MenuMdi's button bar is disabled while a detail form opens and
''' re-enabled whenever this list is activated again.
''' </summary>
Public Class Inmovilizado_T_General
    Inherits PREFormTablaAdvGrid.frmTabla
#Region "Variables"
    Private NEGGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Private i As Integer
#End Region
#Region "Public overrides"
    Public Overrides Sub GC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GC.DoubleClick
        ' Goes on only when EstaAbierto returns -1 for the derived detail form name.
        If MenuMdi.EstaAbierto(Me.NEGGeneral.DameNombres(Me.Name, 2)) = -1 Then

            'Si no podemos editar la ficha, no la mostramos.

            Dim blnAux As Boolean = True

            Dim ficha As PREFormFicha.FormFicha
            ficha = New PREFormFicha.FormFicha
            '4 NO DELETE ** ESTO NO PUEDE QUITARSE. PROYECTOS QUE NO USEN ESTE TABLA TENDRÁ QUE HACER UNA FUNCIÓN PA, SOBRECARGAR.
            If Me.negFichas.ComprobarSeguridad(Me.DtSeguridad, "op" & Me.Name.ToString) Then

                Try
                    ' The type name is built as the application's assembly name, a dot, then
                    ' DameNombres(Me.Name, 2). A missing type throws and is reported by the catch
                    ' below.
                    ficha = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString & "." & Me.NEGGeneral.DameNombres(Me.Name, 2)).Unwrap


                    ' The key column is "id" plus DameNombres(Me.Name, 0), read from the focused
                    ' grid row.
                    ficha.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" & Me.NEGGeneral.DameNombres(Me.Name, 0))

                    ficha.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)
                    ficha.MdiParent = MenuMdi
                    ficha.Dock = DockStyle.Fill
                    ' Stays disabled until this list's Activated handler turns it back on.
                    MenuMdi.krBotonesMDI.Enabled = False
                    ficha.Show()

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End Try

            End If

        End If

    End Sub

#End Region

    Public Sub New()
        'Esta llamada es exigida por el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.tipoFormulario = "normal"

    End Sub

    Private Sub Inmovilizado_T_General_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
        ' Applies security for this form's idCfgCampo each time it regains focus.
        MenuMdi.ComprobarSeguridadNEM(Me.idCfgCampo)
    End Sub


    Private Sub Inmovilizado_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If
    End Sub

    Private Sub Inmovilizado_T_General_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.tipoFormulario = "normal"


        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


End Class

' Shows the list of price lists and opens the detail form for the focused row on double-click.
' Each time the form is activated, it re-enables the MDI button bar and re-runs the field security
' check. The double-click builds the detail form by reflection from a name derived from this
' form's name. It passes that form the focused row's id column, then disables the MDI buttons
' while it is shown.
Imports NEGFichas.General
Imports C1.Win.C1TrueDBGrid
Imports NEGPrilaLin
Imports MonthCalendar
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports Microsoft.VisualBasic.CompilerServices
Imports DevExpress.XtraGrid.Views.Base

Public Class Tarifa_T_General
    Inherits PREFormTablaAdvGrid.frmTabla

#Region "Declaraciones"
    Private NEGGeneral As New NEGGeneral.General
    Private negFichas As New NEGFichas.General
    Dim i As Integer

#End Region

#Region "Constructor"

    ''' <summary>
    ''' tipoFormulario is set to "normal" here and again on Load.
    ''' </summary>
    Public Sub New()

        Me.InitializeComponent()
        Me.tipoFormulario = "normal"

    End Sub

#End Region

#Region "Metodos Propios"

    Private Sub Tarifa_T_General_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        MenuMdi.krBotonesMDI.Enabled = True
        ' Security is checked again for idCfgCampo every time this form gains focus.
        MenuMdi.ComprobarSeguridadNEM(Me.idCfgCampo)
    End Sub


    Private Sub Tarifa_T_General_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Application.OpenForms.Count = 2 Then
        End If

    End Sub

    Private Sub Tarifa_T_General_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Me.tipoFormulario = "normal"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Overrides Sub GC_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GC.DoubleClick
        ' Returns at once when EstaAbierto reports the detail form as already open, that is, when
        ' it returns anything other than -1.
        If MenuMdi.EstaAbierto(NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.ObjetoForm)) <> -1 Then Exit Sub
        Dim abrirEnModal As Boolean = True
        Dim f As New PREFormFicha.FormFicha
        ' The form opens only if the user has the "op" permission for this form's name; otherwise
        ' the double-click does nothing.
        If negFichas.ComprobarSeguridad(DtSeguridad, "op" + Me.Name.ToString) = True Then
            Try
                ' The type name is the assembly name plus "." plus the detail form name. The
                ' created object must be a FormFicha for this assignment to succeed.
                f = Activator.CreateInstance(Nothing, My.Application.Info.AssemblyName.ToString + "." + NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.ObjetoForm)).Unwrap()
                ' The id is read from the column named "id" plus the table name from DameNombres.
                f.idTabla = GV.GetRowCellValue(GV.FocusedRowHandle, "id" + NEGGeneral.DameNombres(Me.Name, Global.NEGGeneral.General.tipNombre.Tabla))
                f.CargaFormulario(Me.DtSeguridad, MenuMdi.idUsuario)
                f.MdiParent = MenuMdi
                f.Dock = DockStyle.Fill
                ' The MDI buttons stay disabled until this list form is activated again.
                MenuMdi.krBotonesMDI.Enabled = False
                f.Show()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "GC_DoubleClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        End If
      
    End Sub
#End Region

End Class

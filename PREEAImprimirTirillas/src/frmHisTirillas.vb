''' <summary>
''' History of the printed labels ("Histórico etiquetas impresas"): the rows that guardarHisTirillas
''' moved from the queue into HisTirillas, newest first. Read only.
''' </summary>
Public Class frmHisTirillas
    Inherits System.Windows.Forms.Form

    Friend WithEvents GC As New DevExpress.XtraGrid.GridControl
    Friend WithEvents GV As New DevExpress.XtraGrid.Views.Grid.GridView
    Dim negficha As New NEGFichas.General

    Public Sub New()
        Me.Text = "Histórico etiquetas impresas"
        Me.ClientSize = New Size(800, 500)
        Me.StartPosition = FormStartPosition.CenterParent
        GC.MainView = GV
        GC.Dock = DockStyle.Fill
        GV.OptionsBehavior.Editable = False
        Me.Controls.Add(GC)
    End Sub

    Private Sub frmHisTirillas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            GC.DataSource = negficha.EjecutarSelect("SELECT * FROM HisTirillas ORDER BY idHisTirillas DESC", NEGGeneral.General.tipoAcceso.ConsultarDatos)
            GV.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmHisTirillas - Load", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

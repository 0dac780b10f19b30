' Shows whether the purchase invoice is posted to the accounts and opens the project-assignment
' dialog for the current invoice line. The dialog gets its ids and table names from idTabla,
' idTablaRel, tabla and tablaRel.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports PREFormEjecutarAccion
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Partial Public Class FaCompra_F_General
    Inherits PREFormFichaFinanciero.FormFichaFinanciero

    Private Sub text_30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The caption and colours follow the check state: red with white text saying CONTABILIZADA
        ' when checked, otherwise transparent with black text saying Sin Contabilizar.
        If text_30.Checked = True Then
            text_30.Text = "CONTABILIZADA"
            text_30.BackColor = Color.Red
            text_30.ForeColor = Color.White
        Else
            text_30.Text = "Sin Contabilizar"
            text_30.BackColor = Color.Transparent
            text_30.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Btn_Pry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim id1 As Integer = idTabla
        Dim id2 As Integer = idTablaRel
        Dim tab1 As String = tabla.ToString
        Dim tab2 As String = tablaRel.ToString

        ' The Using block disposes of the modal dialog once ShowDialog returns, and nothing is
        ' read back from it.
        Using frm As New PREAsignacionProyectos(id1, id2, txtfacompralin_6.Text, tab1, tab2)

            frm.ShowDialog()
        End Using
    End Sub

End Class

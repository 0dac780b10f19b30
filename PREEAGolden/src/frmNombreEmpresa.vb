''' <summary>
''' Asks for a company name and then exports the rows given to the constructor to Golden accounting.
''' On accept, the Golden business object first checks those rows. If any row has empty fields,
''' those rows are shown in frmCamposVacios instead of exporting. Once a name has been typed, the
''' form closes on both paths.
''' </summary>
Public Class frmNombreEmpresa

    ''' <summary>
    ''' Rows supplied by the caller, used unchanged for both the empty-field check and the export.
    ''' </summary>
    Private dtFilasSeleccionadas As DataTable
    Private negGolden As New NEGExportarContabilidad.Golden

    Public Sub New(ByVal pdtFilasSeleccionadas As DataTable)
        InitializeComponent()
        dtFilasSeleccionadas = pdtFilasSeleccionadas
    End Sub

    Private Sub TbtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbtnCancelar.Click
        Me.Close()
        MessageBox.Show("La exportacion a contabilidad ha sido cancelada.", "Operacion Cancelada", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub TBtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBtnAceptar.Click
        ' An empty name leaves the form open, so the user can type one and accept again.
        If (TxtNomEmpresa.Text <> "") Then
            Dim dtFilasConCamposVacios As DataTable = negGolden.ComprobarDtFilasSeleccionadas(dtFilasSeleccionadas)
            ' A single returned row blocks the whole export, so complete rows are not exported
            ' either.
            If (dtFilasConCamposVacios.Rows.Count > 0) Then
                Dim frm As New frmCamposVacios(dtFilasConCamposVacios)
                frm.ShowDialog(Me)
                frm.Dispose()
            Else
                negGolden.ExportarAGolden(dtFilasSeleccionadas, TxtNomEmpresa.Text)
                MsgBox("La exportación se ha realizado con éxito", MsgBoxStyle.Information, "Exportar a Golden")
            End If
            Me.Close()
        Else
            MessageBox.Show("El nombre de empresa es un campo obligatorio para la exportación a contabilidad.", "Exportar a Golden - Campo Obligatorio", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

End Class

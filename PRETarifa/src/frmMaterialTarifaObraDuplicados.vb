''' <summary>
''' Shows the materials of a price list that other active price lists of the same projects also
''' hold, one row per material, price list and project, as comprobarMaterialesTarifaObra of
''' Tarifa_F_General builds them.
''' </summary>
Public Class frmMaterialTarifaObraDuplicados
    Inherits Form

    Friend WithEvents GridDuplicados As DataGridView
    Friend WithEvents TBtnCerrar As Button

    Public Sub New(ByVal dtDuplicados As DataTable)
        Me.Text = "Materiales en otras tarifas de las mismas obras"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Size = New Size(760, 420)
        GridDuplicados = New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        GridDuplicados.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        GridDuplicados.DataSource = dtDuplicados
        TBtnCerrar = New Button With {.Text = "Cerrar", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel}
        Me.CancelButton = TBtnCerrar
        Me.Controls.Add(GridDuplicados)
        Me.Controls.Add(TBtnCerrar)
    End Sub

End Class

' The record forms' combos (CLPComboBox.ComboBoxEx): what NEGFichas.GrabarDatos reads from them (Text, SelectedValue).
Public Class ComboBoxExTests

    ' A relation's new row empties its boxes (NEGFichas.TabVisible, borrarCajas) and the user picks with the mouse the item
    ' the previous row had. Mono's list sets SelectedIndex on a pick, which does nothing when the index is already that one.
    ' Emptying tells no SelectedIndexChanged handler, as the native list does not (the forms' handlers read SelectedItem).
    <Fact>
    Public Sub ElegirDeNuevoConElRatonElElementoDeLaFilaAnteriorLoDejaEscrito()
        Dim tipos As New DataTable
        tipos.Columns.Add("idTipRetencion", GetType(Integer))
        tipos.Columns.Add("desTipRetencion", GetType(String))
        tipos.Rows.Add(1, "GARANTIA")
        tipos.Rows.Add(2, "BUENA EJECUCION")
        Dim combo As New CLPComboBox.ComboBoxEx With {.CbBuscarEntidad = "TipRetencion"}
        Using f As New Form
            f.Controls.Add(combo)
            f.Show()
            combo.DisplayMember = "desTipRetencion"
            combo.ValueMember = "idTipRetencion"
            combo.DataSource = tipos
            combo.SelectedIndex = 1
            Dim avisos As Integer = 0
            AddHandler combo.SelectedIndexChanged, Sub() avisos += 1
            combo.Text = ""
            Assert.Equal(0, avisos)
            combo.SelectedIndex = 1
            Assert.Equal("BUENA EJECUCION", combo.Text)
            Assert.Equal(2, combo.SelectedValue)
        End Using
    End Sub

End Class

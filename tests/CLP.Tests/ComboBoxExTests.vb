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

    ' The login's company list (098 cmbBBDD): Escape or Enter typed in it keep the company picked, whose SelectedItem
    ' Aceptar reads. Mono's combo text box dropped the pick on any key and left the text.
    <Fact>
    Public Sub EscapeEIntroDejanElegidoLoQueEstaba()
        Dim bases As New DataTable
        bases.Columns.Add("idCfgBBDD", GetType(Integer))
        bases.Columns.Add("Descripcion", GetType(String))
        bases.Rows.Add(1, "Desarrollo")
        bases.Rows.Add(2, "Tienda 2")
        Dim combo As New CLPComboBox.ComboBoxEx
        Using f As New Form
            f.Controls.Add(combo)
            f.Show()
            combo.DisplayMember = "Descripcion"
            combo.ValueMember = "idCfgBBDD"
            combo.DataSource = bases
            combo.SelectedIndex = 1
            ' The key as the user types it: a WM_CHAR to the focused combo, which hands it on to its text box.
            Dim wndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each tecla As Keys In {Keys.Escape, Keys.Enter}
                wndProc.Invoke(combo, New Object() {Message.Create(combo.Handle, &H102, New IntPtr(tecla), IntPtr.Zero)})
                Assert.Equal(1, combo.SelectedIndex)
                Assert.NotNull(combo.SelectedItem)
                Assert.Equal("Tienda 2", combo.Text)
            Next
        End Using
    End Sub

End Class

' The record forms' combos (CLPComboBox.ComboBoxEx): what NEGFichas.GrabarDatos reads from them (Text, SelectedValue).
Public Class ComboBoxExTests

    ''' <summary>The combo on the shown form lists the texts (ids 1, 2 ...) of a table's id and text columns, the second picked.</summary>
    Private Shared Sub Lista(ByVal f As Form, ByVal combo As CLPComboBox.ComboBoxEx, ByVal id As String, ByVal texto As String, ByVal ParamArray textos() As String)
        Dim tabla As New DataTable
        tabla.Columns.Add(id, GetType(Integer))
        tabla.Columns.Add(texto, GetType(String))
        For i As Integer = 0 To textos.Length - 1
            tabla.Rows.Add(i + 1, textos(i))
        Next
        f.Controls.Add(combo)
        f.Show()
        combo.DisplayMember = texto
        combo.ValueMember = id
        combo.DataSource = tabla
        combo.SelectedIndex = 1
    End Sub

    ' A relation's new row empties its boxes (NEGFichas.TabVisible, borrarCajas) and the user picks with the mouse the item
    ' the previous row had. Mono's list sets SelectedIndex on a pick, which does nothing when the index is already that one.
    ' Emptying tells no SelectedIndexChanged handler, as the native list does not (the forms' handlers read SelectedItem).
    <Fact>
    Public Sub ElegirDeNuevoConElRatonElElementoDeLaFilaAnteriorLoDejaEscrito()
        Dim combo As New CLPComboBox.ComboBoxEx With {.CbBuscarEntidad = "TipRetencion"}
        Using f As New Form
            Lista(f, combo, "idTipRetencion", "desTipRetencion", "GARANTIA", "BUENA EJECUCION")
            Dim avisos As Integer = 0
            AddHandler combo.SelectedIndexChanged, Sub() avisos += 1
            combo.Text = ""
            Assert.Equal(0, avisos)
            combo.SelectedIndex = 1
            Assert.Equal("BUENA EJECUCION", combo.Text)
            Assert.Equal(2, combo.SelectedValue)
        End Using
    End Sub

    ' The login's company list (PRELogin's cmbBBDD): Escape or Enter typed in it keep the company picked, whose SelectedItem
    ' Aceptar reads. Mono's combo text box drops the pick on any key and leaves the text.
    <Fact>
    Public Sub EscapeEIntroDejanElegidoLoQueEstaba()
        Dim combo As New CLPComboBox.ComboBoxEx
        Using f As New Form
            Lista(f, combo, "idCfgBBDD", "Descripcion", "Desarrollo", "Tienda 2")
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

' The record forms' date fields (CLPDateTimePicker.DateTimePickerEx): a form clears one with Text = "", and
' NEGFichas.TipoCampo writes Null for a field whose check box is off.
Public Class DateTimePickerExTests

    <Fact>
    Public Sub VaciarElTextoDejaLaFechaSinMarcar()
        Dim fecha As New CLPDateTimePicker.DateTimePickerEx With {.ShowCheckBox = True, .Format = DateTimePickerFormat.Short}
        Using f As New Form
            f.Controls.Add(fecha)
            f.Show()
            fecha.Value = New Date(2026, 3, 9)
            fecha.Checked = True
            fecha.Text = ""
            Assert.False(fecha.Checked)
            Assert.Equal(Date.Today, fecha.Value.Date)
        End Using
    End Sub

End Class

''' <summary>
''' Record form of a material characteristic, opened by CaracteristicaMaterial_T_General (this part's list builds
''' the class by name and nothing else holds it): CaracteristicaMaterial by column ordinal in the header (text_n)
''' and its values (CarValor) on the carvalor tab, through PCaracteristicaMaterial_F_General.
''' </summary>
Public Class CaracteristicaMaterial_F_General
    Inherits PREFormFicha.FormFicha

    Public Sub New()
        MyBase.New()
        Name = "CaracteristicaMaterial_F_General"
        Text = "Característica de material"
        WindowState = FormWindowState.Normal
        Dim cabecera() As String = {"Código", "Tipo de material", "Característica", "Subfamilia", "Orden"}
        For i As Integer = 0 To cabecera.Length - 1
            Campo(SplitContainer2.Panel1, "text_", i, cabecera(i), 12 + (i Mod 3) * 250, 8 + (i \ 3) * 44)
        Next
        Dim pagina As New Janus.Windows.UI.Tab.UITabPage With {.Key = "carvalor", .Name = "UiTabPage1", .Text = "Valores", .Tag = "350"}
        Dim valores() As String = {"Código", "Característica", "Descripción", "Valor"}
        For i As Integer = 0 To valores.Length - 1
            Campo(pagina, "txtcarvalor_", i, valores(i), 12 + (i Mod 2) * 250, 8 + (i \ 2) * 44)
        Next
        JTab.TabPages.Add(pagina)
    End Sub

    ''' <summary>A labelled box bound to column n (Tag) of the header or of the tab's rows.</summary>
    Private Sub Campo(ByVal contenedor As Control, ByVal prefijo As String, ByVal n As Integer, ByVal titulo As String, ByVal x As Integer, ByVal y As Integer)
        contenedor.Controls.Add(New CLPLabel.LabelEx With {.Text = titulo, .Location = New Point(x, y), .AutoSize = True})
        contenedor.Controls.Add(New CLPTextBox.TextBoxEx With {.Name = prefijo & n, .Tag = CStr(n), .Location = New Point(x, y + 16), .Size = New Size(230, 20), .Enabled = n > 0})
    End Sub
End Class

''' <summary>
''' Record form of an internal audit, opened by AuditInt_T_General (the list builds the class by name and nothing else
''' holds it): AuditInt by column ordinal in the header (text_n = column n): date, area audited, description and the
''' internal auditor (PrsInterno).
''' </summary>
Public Class AuditInt_F_General
    Inherits PREFormFicha.FormFicha

    Public Sub New()
        MyBase.New()
        Name = "AuditInt_F_General"
        Text = "Auditoría interna"
        WindowState = FormWindowState.Normal
        Dim cabecera() As String = {"Código", "Fecha", "Área", "Descripción", "Auditor (PrsInterno)"}
        For i As Integer = 0 To cabecera.Length - 1
            SplitContainer2.Panel1.Controls.Add(New CLPLabel.LabelEx With {.Text = cabecera(i), .Location = New Point(12 + (i Mod 3) * 250, 8 + (i \ 3) * 44), .AutoSize = True})
            SplitContainer2.Panel1.Controls.Add(New CLPTextBox.TextBoxEx With {.Name = "text_" & i, .Tag = CStr(i), .Location = New Point(12 + (i Mod 3) * 250, 24 + (i \ 3) * 44), .Size = New Size(230, 20), .Enabled = i > 0})
        Next
    End Sub
End Class

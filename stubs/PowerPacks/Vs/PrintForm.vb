' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm: a plain component keeping the
' print settings the designer gives it (the code never asks it to print).
Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Public Property PrinterSettings As New System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

    End Class

End Namespace

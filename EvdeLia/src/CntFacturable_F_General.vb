''' <summary>
''' Record form of a billable concept, opened from its list (CntFacturable_T_General): description, price and VAT
''' type, bound by column index to CntFacturable (text_n = column n).
''' </summary>
Partial Public Class CntFacturable_F_General
    Inherits PREFormFicha.FormFicha

    Public Sub New()
        InitializeComponent()
    End Sub
End Class

''' <summary>
''' Window that shows one report: the caller sets reportDocument1 (FileName, SetDataSource), puts it
''' in CrystalReportViewer1.ReportSource and shows the form, usually as an MDI child.
''' </summary>
Public Class frmReport

    ''' <summary>Name the caller gives the report window ("cob" for the documents of the lists).</summary>
    Public ReadOnly Tipo As String

    Public Sub New(ByVal pTipo As String)
        InitializeComponent()
        Tipo = pTipo
    End Sub

End Class

' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer: a WinForms control that shows the
' report set in ReportSource as its name over a read-only grid of its rows (one tab per table and
' sub-report).
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private m_ReportSource As Object
        Private ReadOnly m_Titulo As New Label
        Private ReadOnly m_Hojas As New TabControl

        Public Sub New()
            m_Titulo.Dock = DockStyle.Top
            m_Titulo.Height = 22
            m_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            m_Hojas.Dock = DockStyle.Fill
            Controls.Add(m_Hojas)
            Controls.Add(m_Titulo)
        End Sub

        Public Property ActiveViewIndex As Integer = -1
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Property ReportSource() As Object
            Get
                Return m_ReportSource
            End Get
            Set(ByVal value As Object)
                m_ReportSource = value
                Mostrar(TryCast(value, ReportDocument))
            End Set
        End Property

        Private Sub Mostrar(ByVal informe As ReportDocument)
            m_Hojas.TabPages.Clear()
            m_Titulo.Text = ""
            If informe Is Nothing Then Return
            m_Titulo.Text = informe.Nombre
            AñadirTablas(informe.Nombre, informe)
            For Each sub_ As ReportDocument In informe.Subreports.Todos
                AñadirTablas(sub_.Nombre, sub_)
            Next
        End Sub

        Private Sub AñadirTablas(ByVal nombre As String, ByVal informe As ReportDocument)
            For Each t As DataTable In informe.Datos.Tables
                Dim hoja As New TabPage(nombre)
                Dim rejilla As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                      .AllowUserToDeleteRows = False, .DataSource = t}
                hoja.Controls.Add(rejilla)
                m_Hojas.TabPages.Add(hoja)
            Next
        End Sub

    End Class

End Namespace

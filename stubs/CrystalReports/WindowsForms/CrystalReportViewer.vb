' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer: a WinForms control that shows the
' report set in ReportSource as its name over a read-only grid of its rows (one tab per table and
' sub-report). A window of its own (not an MDI child) that holds it is owned by the window it is opened
' from, so that it stays in front of it (the journal's ticket, opened from a modal dialog).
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

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            Dim ventana As Form = FindForm()
            If ventana IsNot Nothing Then
                RemoveHandler ventana.Load, AddressOf VentanaLoad
                AddHandler ventana.Load, AddressOf VentanaLoad
            End If
        End Sub

        Private Sub VentanaLoad(ByVal sender As Object, ByVal e As EventArgs)
            Dim ventana As Form = CType(sender, Form)
            ' While a modal dialog is open the report is opened from the last one; else from the active window.
            Dim origen As Form = Nothing
            For Each f As Form In Application.OpenForms
                If f IsNot ventana AndAlso f.Visible AndAlso f.Modal Then origen = f
            Next
            If origen Is Nothing Then origen = Form.ActiveForm
            If ventana.TopLevel AndAlso ventana.Owner Is Nothing AndAlso origen IsNot Nothing AndAlso origen IsNot ventana Then
                ventana.Owner = origen
            End If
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

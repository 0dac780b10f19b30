' Stand-in for CrystalDecisions.CrystalReports.Engine.ReportDocument: a plain report that cannot read
' the layout of an .rpt file. It loads (checks) the file named in FileName, keeps the data the code
' hands it (its own and its sub-reports'), and renders them as a plain listing of rows: to a PDF
' with ExportToDisk, to the default printer with PrintToPrinter, and in the CrystalReportViewer.
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared

<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CrystalDecisions.Windows.Forms")>

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private m_FileName As String = ""
        Private m_Nombre As String = ""
        Private m_Datos As New DataSet
        Private ReadOnly m_Subreports As New Subreports
        Private ReadOnly m_ReportDefinition As New ReportDefinition

        Public Sub New()
        End Sub

        Friend Sub New(ByVal nombre As String)
            m_Nombre = nombre
        End Sub

        ''' <summary>Loads the report file: it must exist, as the real engine needs it to load the report.</summary>
        Public Property FileName() As String
            Get
                Return m_FileName
            End Get
            Set(ByVal value As String)
                Dim ruta As String = RutaLocal(value)
                If String.IsNullOrEmpty(ruta) OrElse Not IO.File.Exists(ruta) Then
                    Throw New IO.FileNotFoundException("Ruta de archivo de informe no válida: " & value, value)
                End If
                m_FileName = value
                m_Nombre = IO.Path.GetFileNameWithoutExtension(ruta)
            End Set
        End Property

        Public ReadOnly Property Subreports() As Subreports
            Get
                Return m_Subreports
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return m_ReportDefinition
            End Get
        End Property

        ''' <summary>Takes a DataTable, a DataSet (all its tables) or a DataView; the report keeps a copy.</summary>
        Public Sub SetDataSource(ByVal val As Object)
            Dim ds As New DataSet
            If TypeOf val Is DataSet Then
                ds = CType(val, DataSet).Copy()
            ElseIf TypeOf val Is DataTable Then
                ds.Tables.Add(CType(val, DataTable).Copy())
            ElseIf TypeOf val Is DataView Then
                ds.Tables.Add(CType(val, DataView).ToTable())
            Else
                Throw New ArgumentException("Origen de datos no válido para el informe.", "val")
            End If
            m_Datos = ds
        End Sub

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            Select Case formatType
                Case ExportFormatType.PortableDocFormat
                    PdfSencillo.Escribir(RutaLocal(fileName), Lineas())
                Case Else
                    Throw New NotSupportedException("Formato de exportación no admitido: " & formatType.ToString())
            End Select
        End Sub

        ''' <summary>Prints the listing on the default printer; pages 0 to 0 mean all pages.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim ajustes As New PrinterSettings
            Dim hayImpresora As Boolean
            Try
                hayImpresora = PrinterSettings.InstalledPrinters.Count > 0 AndAlso ajustes.IsValid
            Catch
                hayImpresora = False
            End Try
            If Not hayImpresora Then Throw New InvalidOperationException("No hay ninguna impresora instalada.")

            ajustes.Copies = CShort(Math.Max(1, nCopies))
            ajustes.Collate = collated
            If startPageN > 0 OrElse endPageN > 0 Then
                ajustes.PrintRange = PrintRange.SomePages
                ajustes.FromPage = Math.Max(1, startPageN)
                ajustes.ToPage = If(endPageN > 0, endPageN, 9999)
            End If

            Dim renglones As List(Of String) = Lineas()
            Dim siguiente As Integer = 0
            Using doc As New PrintDocument
                doc.PrinterSettings = ajustes
                doc.DocumentName = m_Nombre
                AddHandler doc.BeginPrint, Sub(s, e) siguiente = 0
                AddHandler doc.PrintPage,
                    Sub(s As Object, e As PrintPageEventArgs)
                        Using letra As New Font(FontFamily.GenericMonospace, 8)
                            Dim y As Single = e.MarginBounds.Top
                            Dim alto As Single = letra.GetHeight(e.Graphics)
                            While siguiente < renglones.Count AndAlso y + alto <= e.MarginBounds.Bottom
                                e.Graphics.DrawString(renglones(siguiente), letra, Brushes.Black, e.MarginBounds.Left, y)
                                y += alto
                                siguiente += 1
                            End While
                        End Using
                        e.HasMorePages = siguiente < renglones.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>Whether a report file is loaded.</summary>
        Public ReadOnly Property IsLoaded() As Boolean
            Get
                Return m_FileName <> ""
            End Get
        End Property

        ''' <summary>Releases the loaded report: its file, its data and its sub-reports.</summary>
        Public Sub Close()
            m_FileName = ""
            m_Datos = New DataSet
            m_Subreports.Todos.Clear()
        End Sub

        ''' <summary>The data the report holds (first table first).</summary>
        Friend ReadOnly Property Datos() As DataSet
            Get
                Return m_Datos
            End Get
        End Property

        Friend ReadOnly Property Nombre() As String
            Get
                Return m_Nombre
            End Get
        End Property

        ''' <summary>The report as text: its name, then each table (column names, then one line a row), then the sub-reports.</summary>
        Friend Function Lineas() As List(Of String)
            Dim res As New List(Of String)
            res.Add(m_Nombre)
            res.Add("")
            For Each t As DataTable In m_Datos.Tables
                res.Add(String.Join(" | ", (From c As DataColumn In t.Columns Select c.ColumnName).ToArray()))
                For Each fila As DataRow In t.Rows
                    res.Add(String.Join(" | ", (From v As Object In fila.ItemArray Select Texto(v)).ToArray()))
                Next
                res.Add("")
            Next
            For Each sub_ As ReportDocument In m_Subreports.Todos
                res.Add("[" & sub_.Nombre & "]")
                res.AddRange(sub_.Lineas().Skip(2))
            Next
            Return res
        End Function

        Private Shared Function Texto(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return Convert.ToString(v)
        End Function

    End Class

    ''' <summary>The sub-reports of a report, by name; a blank placeholder .rpt lists none, so a sub-report exists once the code names it.</summary>
    Public Class Subreports

        Private ReadOnly m_Lista As New List(Of ReportDocument)

        Default Public ReadOnly Property Item(ByVal name As String) As ReportDocument
            Get
                Dim r As ReportDocument = m_Lista.FirstOrDefault(Function(x) String.Equals(x.Nombre, name, StringComparison.OrdinalIgnoreCase))
                If r Is Nothing Then
                    r = New ReportDocument(name)
                    m_Lista.Add(r)
                End If
                Return r
            End Get
        End Property

        Friend ReadOnly Property Todos() As List(Of ReportDocument)
            Get
                Return m_Lista
            End Get
        End Property

    End Class

    Public Class ReportDefinition

        Private ReadOnly m_Objetos As New ReportObjects

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return m_Objetos
            End Get
        End Property

    End Class

    ''' <summary>The objects of the report layout, by name; they keep the position and size the code gives them (in twips).</summary>
    Public Class ReportObjects

        Private ReadOnly m_Objetos As New Dictionary(Of String, ReportObject)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                If Not m_Objetos.ContainsKey(name) Then m_Objetos(name) = New ReportObject(name)
                Return m_Objetos(name)
            End Get
        End Property

    End Class

    Public Class ReportObject

        Friend Sub New(ByVal nombre As String)
            Name = nombre
        End Sub

        Public ReadOnly Property Name As String
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer
        Public Property Height As Integer

    End Class

End Namespace

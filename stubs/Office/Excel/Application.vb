' Stand-in for Excel's Application (and ApplicationClass, what the code creates with New): a
' workbook engine in memory, no Excel and no COM. Workbooks come from templates and are saved as
' SpreadsheetML 2003 XML (a readable spreadsheet file, whatever the extension). Setting Visible
' stands for handing the workbooks to the user: they are written to their files, and from then
' on each change is written too.
Namespace Microsoft.Office.Interop.Excel

    Public Class Application

        Private ReadOnly m_Workbooks As Workbooks
        Private m_Visible As Boolean
        Friend ActivoLibro As Workbook
        ''' <summary>What Copy took: cells relative to the copied range's top-left corner.</summary>
        Friend Portapapeles As List(Of KeyValuePair(Of Point2, Object))

        Public Sub New()
            m_Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return m_Workbooks
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return ActivoLibro
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return LibroActivo().ActiveSheet
            End Get
        End Property

        Public ReadOnly Property Sheets As Sheets
            Get
                Return LibroActivo().Sheets
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Range
            Get
                Dim h As Worksheet = ActiveSheet
                Return New Range(h, h.FilaActiva, h.ColActiva, h.FilaActiva, h.ColActiva)
            End Get
        End Property

        Public ReadOnly Property Selection As Range
            Get
                Return ActiveSheet.Seleccion
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return ActiveSheet.Cells
            End Get
        End Property

        Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
            Get
                Return ActiveSheet.Range(Cell1)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value
                If value Then
                    For Each libro As Workbook In m_Workbooks
                        libro.Cambio()
                    Next
                End If
            End Set
        End Property

        Public Property DisplayAlerts As Boolean = True

        ''' <summary>Closes the stand-in: its workbooks are closed without saving and no longer written.</summary>
        Public Sub Quit()
            m_Visible = False
            m_Workbooks.Cerrar()
            ActivoLibro = Nothing
            Portapapeles = Nothing
        End Sub

        Public Function InchesToPoints(ByVal Inches As Double) As Double
            Return Inches * 72.0
        End Function

        Private Function LibroActivo() As Workbook
            If ActivoLibro Is Nothing Then Throw New System.Runtime.InteropServices.COMException("No hay ningún libro abierto.")
            Return ActivoLibro
        End Function

    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    ''' <summary>A cell address: row and column, from 1.</summary>
    Friend Structure Point2
        Friend Fila As Integer
        Friend Col As Integer
        Friend Sub New(ByVal f As Integer, ByVal c As Integer)
            Fila = f
            Col = c
        End Sub
    End Structure

End Namespace

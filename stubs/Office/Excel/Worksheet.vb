' Stand-in for Excel's Sheets, Worksheet and PageSetup: sheets holding their cells in memory, each
' with its own active cell and selection. Page setup values are kept, not applied.
Namespace Microsoft.Office.Interop.Excel

    Public Class Sheets
        Implements IEnumerable(Of Worksheet)

        Private ReadOnly m_Libro As Workbook
        Private ReadOnly m_Lista As New List(Of Worksheet)
        Private m_Siguiente As Integer = 1

        Friend Sub New(ByVal libro As Workbook)
            m_Libro = libro
        End Sub

        ''' <summary>A sheet by name (any case) or by position from 1.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then
                    Dim h As Worksheet = m_Lista.FirstOrDefault(Function(x) String.Equals(x.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                    If h Is Nothing Then Throw New System.Runtime.InteropServices.COMException("Subíndice fuera del intervalo: no hay ninguna hoja '" & CStr(Index) & "'.")
                    Return h
                End If
                Dim n As Integer = CInt(Index)
                If n < 1 OrElse n > m_Lista.Count Then Throw New System.Runtime.InteropServices.COMException("Subíndice fuera del intervalo: no hay hoja " & n & ".")
                Return m_Lista(n - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return m_Lista.Count
            End Get
        End Property

        ''' <summary>A new sheet "HojaN", put before the active sheet and made active.</summary>
        Public Function Add(Optional ByVal Before As Object = Nothing, Optional ByVal After As Object = Nothing,
                            Optional ByVal Count As Object = Nothing, Optional ByVal Type As Object = Nothing) As Worksheet
            ' Before, After, Count and Type are ignored: one sheet always goes before the active
            ' sheet, or at the end when none is active, while Excel honours Before or After and
            ' adds Count sheets.
            Dim nombre As String
            Do
                nombre = "Hoja" & m_Siguiente
                m_Siguiente += 1
            Loop While m_Lista.Any(Function(x) String.Equals(x.Name, nombre, StringComparison.OrdinalIgnoreCase))
            Dim hoja As New Worksheet(m_Libro, nombre)
            Dim pos As Integer = If(m_Libro.ActivaHoja Is Nothing, m_Lista.Count, m_Lista.IndexOf(m_Libro.ActivaHoja))
            If pos < 0 Then pos = m_Lista.Count
            m_Lista.Insert(pos, hoja)
            m_Libro.ActivaHoja = hoja
            m_Libro.Cambio()
            Return hoja
        End Function

        Friend Function AñadirAlFinal(ByVal nombre As String) As Worksheet
            Dim hoja As New Worksheet(m_Libro, nombre)
            m_Lista.Add(hoja)
            Return hoja
        End Function

        Friend Function Primera() As Worksheet
            Return m_Lista(0)
        End Function

        Friend Function Existe(ByVal nombre As String, ByVal salvo As Worksheet) As Boolean
            Return m_Lista.Any(Function(x) x IsNot salvo AndAlso String.Equals(x.Name, nombre, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function GetEnumerator() As IEnumerator(Of Worksheet) Implements IEnumerable(Of Worksheet).GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return m_Lista.GetEnumerator()
        End Function

    End Class

    Public Class Worksheet

        Friend Const MaxFilas As Integer = 1048576
        Friend Const MaxCols As Integer = 16384

        Friend ReadOnly Libro As Workbook
        Private m_Nombre As String
        Private m_Visible As Boolean = True
        Private ReadOnly m_PageSetup As PageSetup
        ''' <summary>The cells that hold a value, by FilaCol(row, column).</summary>
        Friend Celdas As New Dictionary(Of Long, Object)
        Friend FilaActiva As Integer = 1
        Friend ColActiva As Integer = 1
        Private m_Seleccion As Range

        Friend Sub New(ByVal libro As Workbook, ByVal nombre As String)
            Me.Libro = libro
            m_Nombre = nombre
            m_PageSetup = New PageSetup(libro.App)
        End Sub

        ''' <summary>Excel's rules for a sheet name: 1 to 31 characters, none of : \ / ? * [ ], not the name of another sheet.</summary>
        Public Property Name As String
            Get
                Return m_Nombre
            End Get
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) OrElse value.Length > 31 OrElse value.IndexOfAny(":\/?*[]".ToCharArray()) >= 0 OrElse Libro.Sheets.Existe(value, Me) Then
                    Throw New System.Runtime.InteropServices.COMException("No se puede cambiar el nombre de la hoja a '" & value & "': el nombre no es válido o ya lo tiene otra hoja.")
                End If
                m_Nombre = value
                Libro.Cambio()
            End Set
        End Property

        Public Property Visible As Object
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Object)
                ' Excel takes xlSheetVisible, xlSheetHidden or xlSheetVeryHidden (2); CBool turns
                ' 2 into True here, so a very hidden sheet stays visible.
                m_Visible = CBool(value)
                Libro.Cambio()
            End Set
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return m_PageSetup
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, MaxFilas, MaxCols)
            End Get
        End Property

        ''' <summary>A range by its A1 address ("E12", "B5:C5").</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object) As Range
            Get
                ' Only A1 addresses are read: Excel also takes defined names, whole rows or
                ' columns such as "A:A", and a second Cell2 argument; here such text raises a
                ' COMException and Cell2 cannot be passed.
                Dim partes As String() = CStr(Cell1).Replace("$", "").Split(":"c)
                Dim a As Point2 = Direccion(partes(0))
                Dim b As Point2 = If(partes.Length > 1, Direccion(partes(1)), a)
                Return New Range(Me, Math.Min(a.Fila, b.Fila), Math.Min(a.Col, b.Col), Math.Max(a.Fila, b.Fila), Math.Max(a.Col, b.Col))
            End Get
        End Property

        Public Sub [Select]()
            Libro.ActivaHoja = Me
            Libro.App.ActivoLibro = Libro
        End Sub

        Public Sub Activate()
            [Select]()
        End Sub

        ''' <summary>Puts what Copy took at this sheet's active cell.</summary>
        Public Sub Paste()
            Dim copia = Libro.App.Portapapeles
            If copia Is Nothing Then Throw New System.Runtime.InteropServices.COMException("No hay nada copiado que pegar.")
            For Each c In copia
                PonerCelda(FilaActiva + c.Key.Fila, ColActiva + c.Key.Col, c.Value)
            Next
            Libro.Cambio()
        End Sub

        Friend Property Seleccion As Range
            Get
                If m_Seleccion Is Nothing Then Return New Range(Me, FilaActiva, ColActiva, FilaActiva, ColActiva)
                Return m_Seleccion
            End Get
            Set(ByVal value As Range)
                m_Seleccion = value
            End Set
        End Property

        Friend Shared Function FilaCol(ByVal fila As Integer, ByVal col As Integer) As Long
            Return (CLng(fila) << 15) Or col
        End Function

        Friend Shared Function FilaDe(ByVal clave As Long) As Integer
            Return CInt(clave >> 15)
        End Function

        Friend Shared Function ColDe(ByVal clave As Long) As Integer
            Return CInt(clave And &H7FFFL)
        End Function

        Friend Function Celda(ByVal fila As Integer, ByVal col As Integer) As Object
            Dim v As Object = Nothing
            Celdas.TryGetValue(FilaCol(fila, col), v)
            Return v
        End Function

        Friend Sub PonerCelda(ByVal fila As Integer, ByVal col As Integer, ByVal valor As Object)
            If valor Is Nothing OrElse IsDBNull(valor) OrElse (TypeOf valor Is String AndAlso CStr(valor) = "") Then
                Celdas.Remove(FilaCol(fila, col))
            Else
                Celdas(FilaCol(fila, col)) = valor
            End If
        End Sub

        Friend Function UltimaFila() As Integer
            If Celdas.Count = 0 Then Return 0
            Return Celdas.Keys.Max(Function(k) FilaDe(k))
        End Function

        Private Shared Function Direccion(ByVal texto As String) As Point2
            Dim t As String = texto.Trim().ToUpperInvariant()
            Dim i As Integer = 0
            Dim col As Integer = 0
            While i < t.Length AndAlso Char.IsLetter(t(i))
                col = col * 26 + (AscW(t(i)) - AscW("A"c) + 1)
                i += 1
            End While
            Dim fila As Integer
            If col = 0 OrElse Not Integer.TryParse(t.Substring(i), fila) OrElse fila < 1 OrElse fila > MaxFilas OrElse col > MaxCols Then
                Throw New System.Runtime.InteropServices.COMException("La referencia '" & texto & "' no es válida.")
            End If
            Return New Point2(fila, col)
        End Function

    End Class

    ''' <summary>Page setup of a sheet: the values are kept; a plain file has no page layout.</summary>
    Public Class PageSetup

        Private ReadOnly m_App As Application

        Friend Sub New(ByVal app As Application)
            m_App = app
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return m_App
            End Get
        End Property

        Public Property LeftHeader As String = ""
        Public Property CenterHeader As String = ""
        Public Property RightHeader As String = ""
        Public Property LeftFooter As String = ""
        Public Property CenterFooter As String = ""
        Public Property RightFooter As String = ""
        Public Property LeftMargin As Double
        Public Property RightMargin As Double
        Public Property TopMargin As Double
        Public Property BottomMargin As Double
        Public Property HeaderMargin As Double
        Public Property FooterMargin As Double
        Public Property PrintHeadings As Boolean
        Public Property PrintGridlines As Boolean
        Public Property PrintComments As XlPrintLocation = XlPrintLocation.xlPrintNoComments
        Public Property CenterHorizontally As Boolean
        Public Property CenterVertically As Boolean
        Public Property Orientation As XlPageOrientation = XlPageOrientation.xlPortrait
        Public Property Draft As Boolean
        Public Property PaperSize As XlPaperSize = XlPaperSize.xlPaperA4
        Public Property FirstPageNumber As Integer = Constants.xlAutomatic
        Public Property Order As XlOrder = XlOrder.xlDownThenOver
        Public Property BlackAndWhite As Boolean
        Public Property Zoom As Object = 100
        Public Property FitToPagesWide As Object = 1
        Public Property FitToPagesTall As Object = 1

    End Class

End Namespace

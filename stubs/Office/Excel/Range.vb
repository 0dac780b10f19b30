' Stand-in for Excel's Range: a block of cells of one sheet (rows and columns from 1). Value reads
' the top-left cell and writes every cell of the block; Find, Offset, Activate, Select, Copy,
' EntireRow and Insert work as in Excel; alignment and merge settings are kept, not applied.
Namespace Microsoft.Office.Interop.Excel

    Public Class Range

        Friend ReadOnly Hoja As Worksheet
        Friend ReadOnly Fila1, Col1, Fila2, Col2 As Integer

        Friend Sub New(ByVal hoja As Worksheet, ByVal fila1 As Integer, ByVal col1 As Integer, ByVal fila2 As Integer, ByVal col2 As Integer)
            Me.Hoja = hoja
            Me.Fila1 = fila1
            Me.Col1 = col1
            Me.Fila2 = fila2
            Me.Col2 = col2
        End Sub

        Public Property Value As Object
            Get
                ' For a block of several cells Excel returns a two-dimensional array; here only
                ' the top-left cell's value comes back.
                Return Hoja.Celda(Fila1, Col1)
            End Get
            Set(ByVal valor As Object)
                ' Excel fills a block of any size, even whole columns; this stub refuses more than
                ' 100000 cells with a COMException.
                If CLng(Fila2 - Fila1 + 1) * (Col2 - Col1 + 1) > 100000 Then Throw New System.Runtime.InteropServices.COMException("El rango es demasiado grande para darle un valor.")
                For f As Integer = Fila1 To Fila2
                    For c As Integer = Col1 To Col2
                        Hoja.PonerCelda(f, c, valor)
                    Next
                Next
                Hoja.Libro.Cambio()
            End Set
        End Property

        Public ReadOnly Property Row As Integer
            Get
                Return Fila1
            End Get
        End Property

        Public ReadOnly Property Column As Integer
            Get
                Return Col1
            End Get
        End Property

        Public ReadOnly Property Offset(Optional ByVal RowOffset As Object = 0, Optional ByVal ColumnOffset As Object = 0) As Range
            Get
                Dim df As Integer = CInt(RowOffset)
                Dim dc As Integer = CInt(ColumnOffset)
                If Fila1 + df < 1 OrElse Col1 + dc < 1 OrElse Fila2 + df > Worksheet.MaxFilas OrElse Col2 + dc > Worksheet.MaxCols Then
                    Throw New System.Runtime.InteropServices.COMException("Error definido por la aplicación o el objeto: el desplazamiento sale de la hoja.")
                End If
                Return New Range(Hoja, Fila1 + df, Col1 + dc, Fila2 + df, Col2 + dc)
            End Get
        End Property

        Public ReadOnly Property EntireRow As Range
            Get
                Return New Range(Hoja, Fila1, 1, Fila2, Worksheet.MaxCols)
            End Get
        End Property

        ''' <summary>Makes the top-left cell the active cell of its sheet, and the sheet the active one.</summary>
        Public Sub Activate()
            ' In Excel, Activate or Select on a range of a sheet that is not active fails; this
            ' stub first makes the sheet active.
            Hoja.Select()
            Hoja.FilaActiva = Fila1
            Hoja.ColActiva = Col1
            Hoja.Seleccion = Me
        End Sub

        Public Sub [Select]()
            Activate()
        End Sub

        Public Sub Copy()
            Dim copia As New List(Of KeyValuePair(Of Point2, Object))
            For Each c In Hoja.Celdas
                Dim f As Integer = Worksheet.FilaDe(c.Key)
                Dim col As Integer = Worksheet.ColDe(c.Key)
                If f >= Fila1 AndAlso f <= Fila2 AndAlso col >= Col1 AndAlso col <= Col2 Then
                    copia.Add(New KeyValuePair(Of Point2, Object)(New Point2(f - Fila1, col - Col1), c.Value))
                End If
            Next
            Hoja.Libro.App.Portapapeles = copia
        End Sub

        ''' <summary>Inserts empty cells in place of the range: the cells below it, within its columns, move down by its height.</summary>
        Public Sub Insert(Optional ByVal Shift As Object = Nothing, Optional ByVal CopyOrigin As Object = Nothing)
            ' Shift and CopyOrigin are ignored: cells always move down, and those pushed past the
            ' last row are dropped, whereas Excel refuses to push filled cells off the sheet.
            Dim alto As Integer = Fila2 - Fila1 + 1
            Dim nuevas As New Dictionary(Of Long, Object)
            For Each c In Hoja.Celdas
                Dim f As Integer = Worksheet.FilaDe(c.Key)
                Dim col As Integer = Worksheet.ColDe(c.Key)
                If f >= Fila1 AndAlso col >= Col1 AndAlso col <= Col2 Then
                    If f + alto <= Worksheet.MaxFilas Then nuevas(Worksheet.FilaCol(f + alto, col)) = c.Value
                Else
                    nuevas(c.Key) = c.Value
                End If
            Next
            Hoja.Celdas = nuevas
            Hoja.Libro.Cambio()
        End Sub

        ''' <summary>
        ''' The next cell of the range, by rows after the cell After (or after the top-left cell), whose
        ''' text is What (xlWhole) or holds it (xlPart); the search wraps round. Nothing when no cell matches.
        ''' </summary>
        Public Function Find(ByVal What As Object, Optional ByVal After As Object = Nothing, Optional ByVal LookIn As Object = Nothing,
                             Optional ByVal LookAt As Object = Nothing, Optional ByVal SearchOrder As Object = Nothing,
                             Optional ByVal SearchDirection As Object = Nothing, Optional ByVal MatchCase As Object = Nothing) As Range
            Dim buscado As String = Convert.ToString(What)
            ' LookIn, SearchOrder and SearchDirection are ignored, and an omitted LookAt or
            ' MatchCase means part match without case here, where Excel reuses the last search's
            ' settings.
            Dim entera As Boolean = LookAt IsNot Nothing AndAlso Not TypeOf LookAt Is System.Reflection.Missing AndAlso CInt(LookAt) = XlLookAt.xlWhole
            Dim comparar As StringComparison = If(MatchCase IsNot Nothing AndAlso Not TypeOf MatchCase Is System.Reflection.Missing AndAlso CBool(MatchCase), StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim desde As Range = TryCast(After, Range)
            Dim claveDesde As Long = If(desde IsNot Nothing, Worksheet.FilaCol(desde.Fila1, desde.Col1), Worksheet.FilaCol(Fila1, Col1))
            Dim candidatas = (From c In Hoja.Celdas
                              Let f = Worksheet.FilaDe(c.Key), col = Worksheet.ColDe(c.Key)
                              Where f >= Fila1 AndAlso f <= Fila2 AndAlso col >= Col1 AndAlso col <= Col2
                              Let texto = Convert.ToString(c.Value)
                              Where If(entera, String.Equals(texto, buscado, comparar), texto.IndexOf(buscado, comparar) >= 0)
                              Order By c.Key
                              Select c.Key).ToList()
            If candidatas.Count = 0 Then Return Nothing
            Dim clave As Long = candidatas.FirstOrDefault(Function(k) k > claveDesde)
            If clave = 0 Then clave = candidatas(0)
            Return New Range(Hoja, Worksheet.FilaDe(clave), Worksheet.ColDe(clave), Worksheet.FilaDe(clave), Worksheet.ColDe(clave))
        End Function

        Public Property HorizontalAlignment As Object
        Public Property VerticalAlignment As Object
        Public Property WrapText As Object
        Public Property Orientation As Object
        Public Property AddIndent As Object
        Public Property IndentLevel As Object
        Public Property ShrinkToFit As Object
        Public Property ReadingOrder As Object
        Public Property MergeCells As Object

    End Class

End Namespace

' Stand-in for C1.Win.C1TrueDBGrid columns, splits and value items: what a column holds and how a split shows it.
Imports System.Collections.ObjectModel

Namespace C1.Win.C1TrueDBGrid

    ''' <summary>What a grid or drop-down gives its columns: cell values by row and the current row.</summary>
    Friend Interface IColumnHost
        Function GetCellValue(ByVal row As Integer, ByVal column As C1DataColumn) As Object
        Sub SetCellValue(ByVal row As Integer, ByVal column As C1DataColumn, ByVal value As Object)
        ReadOnly Property CurrentRow() As Integer
        Sub OnColumnChanged(ByVal column As C1DataColumn, ByVal structural As Boolean)
        Sub OnFilterChanged()
    End Interface

    ''' <summary>A value and what the grid shows for it (text or picture).</summary>
    Public Class ValueItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal value As String, ByVal displayValue As Object)
            Me.Value = value
            Me.DisplayValue = displayValue
        End Sub

        Public Property Value As Object
        Public Property DisplayValue As Object

        Public Overrides Function ToString() As String
            Return If(Value Is Nothing, "", Value.ToString())
        End Function
    End Class

    Public Class ValueItemCollection
        Inherits Collection(Of ValueItem)

        Friend Changed As Action

        Public Sub AddRange(ByVal items() As ValueItem)
            For Each i As ValueItem In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ValueItem)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    ''' <summary>Value translation of a column: Translate shows each value's DisplayValue.</summary>
    Public Class ValueItems
        Private ReadOnly _values As New ValueItemCollection
        Private _presentation As PresentationEnum = PresentationEnum.Normal
        Private _translate As Boolean
        Friend Changed As Action

        Public Sub New()
            _values.Changed = Sub() If Changed IsNot Nothing Then Changed()
        End Sub

        Public ReadOnly Property Values() As ValueItemCollection
            Get
                Return _values
            End Get
        End Property

        Public Property Presentation() As PresentationEnum
            Get
                Return _presentation
            End Get
            Set(ByVal value As PresentationEnum)
                _presentation = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property Translate() As Boolean
            Get
                Return _translate
            End Get
            Set(ByVal value As Boolean)
                _translate = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property AnnotatePicture As Boolean
        Public Property CycleOnClick As Boolean
        Public Property Validate As Boolean
        Public Property MaxComboItems As Integer = 5

        ''' <summary>The item whose Value matches a cell value (compared as text; booleans also as 1/0).</summary>
        Friend Function Find(ByVal value As Object) As ValueItem
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            Dim s As String = value.ToString()
            If TypeOf value Is Boolean Then s = If(CBool(value), "1", "0")
            For Each v As ValueItem In _values
                Dim vs As String = If(v.Value Is Nothing, "", v.Value.ToString())
                If String.Equals(vs, s, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(vs, value.ToString(), StringComparison.OrdinalIgnoreCase) Then Return v
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>How a split shows a column: visibility, width, styles.</summary>
    Public Class C1DisplayColumn
        Private ReadOnly _column As C1DataColumn
        Private ReadOnly _style As New Style
        Private ReadOnly _headingStyle As New Style
        Private _visible As Boolean = True
        Private _width As Integer = 100
        Private _locked As Boolean

        Friend Sub New(ByVal column As C1DataColumn)
            _column = column
            AddHandler _style.Changed, Sub(s, e) _column.NotifyChanged(False)
            AddHandler _headingStyle.Changed, Sub(s, e) _column.NotifyChanged(False)
        End Sub

        Public ReadOnly Property DataColumn() As C1DataColumn
            Get
                Return _column
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Return _column.Caption
            End Get
        End Property

        Public ReadOnly Property Style() As Style
            Get
                Return _style
            End Get
        End Property

        Public ReadOnly Property HeadingStyle() As Style
            Get
                Return _headingStyle
            End Get
        End Property

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                _column.NotifyChanged(False)
            End Set
        End Property

        Public Property Width() As Integer
            Get
                If _column.GridColumn IsNot Nothing AndAlso _column.GridColumn.DataGridView IsNot Nothing Then Return _column.GridColumn.Width
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = Math.Max(2, value)
                If _column.GridColumn IsNot Nothing Then _column.GridColumn.Width = _width
            End Set
        End Property

        Friend ReadOnly Property StoredWidth() As Integer
            Get
                Return _width
            End Get
        End Property

        Public Property Locked() As Boolean
            Get
                Return _locked
            End Get
            Set(ByVal value As Boolean)
                _locked = value
                _column.NotifyChanged(False)
            End Set
        End Property

        Public Property ButtonText As Boolean
        Public Property Button As Boolean
        Public Property Merge As ColumnMergeEnum = ColumnMergeEnum.None
        Public Property AllowSizing As Boolean = True

        ''' <summary>Sizes the column to its content.</summary>
        Public Sub AutoSize()
            Dim dc As DataGridViewColumn = _column.GridColumn
            If dc Is Nothing OrElse dc.DataGridView Is Nothing Then Return
            Try
                dc.DataGridView.AutoResizeColumn(dc.Index, DataGridViewAutoSizeColumnMode.AllCells)
                _width = dc.Width
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: " & ex.Message)
            End Try
        End Sub
    End Class

    ''' <summary>A data column: a field of the data source, its caption, format and the current row's value.</summary>
    Public Class C1DataColumn
        Private _host As IColumnHost
        Private _caption As String = ""
        Private _dataField As String = ""
        Private _numberFormat As String = ""
        Private _filterText As String = ""
        Private _dropDown As C1TrueDBDropdown
        Private ReadOnly _valueItems As New ValueItems
        Private ReadOnly _display As C1DisplayColumn

        Public Sub New()
            _display = New C1DisplayColumn(Me)
            _valueItems.Changed = Sub() NotifyChanged(True)
        End Sub

        ''' <summary>
        ''' The type argument is ignored here, so the column records no data type, whereas the C1
        ''' constructor of this shape keeps it as the column's DataType.
        ''' </summary>
        Public Sub New(ByVal caption As String, ByVal type As Type)
            Me.New()
            Me.Caption = caption
            Me.DataField = caption
        End Sub

        Friend Property Host() As IColumnHost
            Get
                Return _host
            End Get
            Set(ByVal value As IColumnHost)
                _host = value
            End Set
        End Property

        ''' <summary>The DataGridView column that shows this column.</summary>
        Friend Property GridColumn As DataGridViewColumn

        Friend ReadOnly Property Display() As C1DisplayColumn
            Get
                Return _display
            End Get
        End Property

        Friend Sub NotifyChanged(ByVal structural As Boolean)
            If _host IsNot Nothing Then _host.OnColumnChanged(Me, structural)
        End Sub

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                NotifyChanged(False)
            End Set
        End Property

        Public Property DataField() As String
            Get
                Return _dataField
            End Get
            Set(ByVal value As String)
                _dataField = If(value, "")
                NotifyChanged(True)
            End Set
        End Property

        ''' <summary>Display format: a .NET format ("dd/MM/yyyy", "#,##0.00") or Standard/Currency/Percent.</summary>
        Public Property NumberFormat() As String
            Get
                Return _numberFormat
            End Get
            Set(ByVal value As String)
                _numberFormat = If(value, "")
                NotifyChanged(False)
            End Set
        End Property

        Public Property DropDown() As C1TrueDBDropdown
            Get
                Return _dropDown
            End Get
            Set(ByVal value As C1TrueDBDropdown)
                _dropDown = value
                NotifyChanged(True)
            End Set
        End Property

        ''' <summary>Text typed in the filter bar for this column.</summary>
        Public Property FilterText() As String
            Get
                Return _filterText
            End Get
            Set(ByVal value As String)
                _filterText = If(value, "")
                If _host IsNot Nothing Then _host.OnFilterChanged()
            End Set
        End Property

        Public Property FilterEscape As String = ""
        Public Property DefaultValue As String = ""
        Public Property EditMask As String = ""
        Public Property Tag As Object

        Public ReadOnly Property ValueItems() As ValueItems
            Get
                Return _valueItems
            End Get
        End Property

        ''' <summary>The .NET format string of NumberFormat.</summary>
        Friend Function NetFormat() As String
            Select Case _numberFormat.ToLowerInvariant()
                Case "" : Return ""
                Case "standard" : Return "N2"
                Case "currency" : Return "C"
                Case "percent" : Return "P"
                Case "general number" : Return "G"
                Case "fixed" : Return "F2"
                Case "short date" : Return "d"
                Case "long date" : Return "D"
                Case "short time" : Return "t"
                Case "long time" : Return "T"
                Case Else : Return _numberFormat
            End Select
        End Function

        ''' <summary>The text a value shows in this column (translated, then formatted).</summary>
        Public Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If _valueItems.Translate Then
                Dim vi As ValueItem = _valueItems.Find(value)
                If vi IsNot Nothing AndAlso Not TypeOf vi.DisplayValue Is Image Then Return If(vi.DisplayValue Is Nothing, "", vi.DisplayValue.ToString())
            End If
            Dim f As String = NetFormat()
            If f <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    Return CType(value, IFormattable).ToString(f, Globalization.CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString()
        End Function

        ''' <summary>The value at a row.</summary>
        Public Function CellValue(ByVal row As Integer) As Object
            If _host Is Nothing Then Return Nothing
            Return _host.GetCellValue(row, Me)
        End Function

        ''' <summary>The text shown at a row.</summary>
        Public Function CellText(ByVal row As Integer) As String
            Return FormatValue(CellValue(row))
        End Function

        ''' <summary>The current row's value.</summary>
        Public Property Value() As Object
            Get
                If _host Is Nothing Then Return Nothing
                Dim v As Object = _host.GetCellValue(_host.CurrentRow, Me)
                Return If(v, DBNull.Value)
            End Get
            Set(ByVal value As Object)
                If _host IsNot Nothing Then _host.SetCellValue(_host.CurrentRow, Me, value)
            End Set
        End Property

        ''' <summary>The current row's text; setting it stores the value it reads as.</summary>
        Public Property Text() As String
            Get
                If _host Is Nothing Then Return ""
                Return CellText(_host.CurrentRow)
            End Get
            Set(ByVal value As String)
                If _host Is Nothing Then Return
                Dim stored As Object = value
                If _valueItems.Translate Then
                    For Each vi As ValueItem In _valueItems.Values
                        If vi.DisplayValue IsNot Nothing AndAlso vi.DisplayValue.ToString() = value Then stored = vi.Value : Exit For
                    Next
                End If
                _host.SetCellValue(_host.CurrentRow, Me, stored)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return _caption
        End Function
    End Class

    ''' <summary>The data columns; a name finds the column by DataField, then by Caption.</summary>
    Public Class C1DataColumnCollection
        Inherits Collection(Of C1DataColumn)

        Private ReadOnly _host As IColumnHost
        Friend Changed As Action

        Friend Sub New(ByVal host As IColumnHost)
            _host = host
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As C1DataColumn
            Get
                Dim c As C1DataColumn = Find(name)
                If c Is Nothing Then Throw New ArgumentException("No existe la columna " & name)
                Return c
            End Get
        End Property

        Default Public Overloads Property Item(ByVal index As Integer) As C1DataColumn
            Get
                Return MyBase.Item(index)
            End Get
            Set(ByVal value As C1DataColumn)
                MyBase.Item(index) = value
            End Set
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal key As Object) As C1DataColumn
            Get
                If TypeOf key Is String Then Return Item(CStr(key))
                Return Item(CInt(key))
            End Get
        End Property

        Public Function Find(ByVal name As String) As C1DataColumn
            If name Is Nothing Then Return Nothing
            For Each c As C1DataColumn In Me
                If String.Equals(c.DataField, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            For Each c As C1DataColumn In Me
                If String.Equals(c.Caption, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Overloads Function IndexOf(ByVal name As String) As Integer
            Dim c As C1DataColumn = Find(name)
            If c Is Nothing Then Return -1
            Return MyBase.IndexOf(c)
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As C1DataColumn)
            MyBase.InsertItem(index, item)
            item.Host = _host
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Host = Nothing
            MyBase.RemoveItem(index)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c As C1DataColumn In Me
                c.Host = Nothing
            Next
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    ''' <summary>The display columns of a split, by index, name or data column.</summary>
    Public Class C1DisplayColumnCollection
        Implements IEnumerable(Of C1DisplayColumn)

        Private ReadOnly _columns As C1DataColumnCollection

        Friend Sub New(ByVal columns As C1DataColumnCollection)
            _columns = columns
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As C1DisplayColumn
            Get
                Return _columns(index).Display
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As C1DisplayColumn
            Get
                Return _columns(name).Display
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal column As C1DataColumn) As C1DisplayColumn
            Get
                Return column.Display
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _columns.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of C1DisplayColumn) Implements IEnumerable(Of C1DisplayColumn).GetEnumerator
            Return _columns.Select(Function(c) c.Display).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class SplitRows
        Private ReadOnly _count As Func(Of Integer)

        Friend Sub New(ByVal count As Func(Of Integer))
            _count = count
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return _count()
            End Get
        End Property
    End Class

    ''' <summary>A split: a view of the columns with its own caption and styles (the grid has one).</summary>
    Public Class Split
        Private ReadOnly _display As C1DisplayColumnCollection
        Private ReadOnly _rows As SplitRows
        Friend ReadOnly CaptionStyleValue As New Style
        Friend ReadOnly FooterStyleValue As New Style
        Friend ReadOnly HeadingStyleValue As New Style
        Friend ReadOnly HighLightRowStyleValue As New Style
        Friend ReadOnly RecordSelectorStyleValue As New Style
        Friend ReadOnly SelectedStyleValue As New Style
        Friend ReadOnly StyleValue As New Style
        Private _caption As String = ""
        Friend Changed As Action

        Friend Sub New(ByVal columns As C1DataColumnCollection, ByVal rowCount As Func(Of Integer))
            _display = New C1DisplayColumnCollection(columns)
            _rows = New SplitRows(rowCount)
            For Each s As Style In {CaptionStyleValue, FooterStyleValue, HeadingStyleValue, HighLightRowStyleValue, RecordSelectorStyleValue, SelectedStyleValue, StyleValue}
                AddHandler s.Changed, Sub(o, e) If Changed IsNot Nothing Then Changed()
            Next
        End Sub

        Public ReadOnly Property DisplayColumns() As C1DisplayColumnCollection
            Get
                Return _display
            End Get
        End Property

        Public ReadOnly Property Rows() As SplitRows
            Get
                Return _rows
            End Get
        End Property

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property CaptionHeight As Integer = 18
        Public Property FetchRowStyles As Boolean
        Public Property Name As String = ""

        Public ReadOnly Property CaptionStyle() As Style
            Get
                Return CaptionStyleValue
            End Get
        End Property

        Public ReadOnly Property FooterStyle() As Style
            Get
                Return FooterStyleValue
            End Get
        End Property

        Public ReadOnly Property HeadingStyle() As Style
            Get
                Return HeadingStyleValue
            End Get
        End Property

        Public ReadOnly Property HighLightRowStyle() As Style
            Get
                Return HighLightRowStyleValue
            End Get
        End Property

        Public ReadOnly Property RecordSelectorStyle() As Style
            Get
                Return RecordSelectorStyleValue
            End Get
        End Property

        Public ReadOnly Property SelectedStyle() As Style
            Get
                Return SelectedStyleValue
            End Get
        End Property

        Public ReadOnly Property Style() As Style
            Get
                Return StyleValue
            End Get
        End Property
    End Class

    Public Class SplitCollection
        Inherits Collection(Of Split)
    End Class

    ''' <summary>The rows the user selected (row indexes).</summary>
    Public Class SelectedRowCollection
        Inherits Collection(Of Integer)

        Friend Changed As Action

        Public Overloads Function Add(ByVal row As Integer) As Integer
            If Not Contains(row) Then MyBase.Add(row)
            Return IndexOf(row)
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Integer)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            If Changed IsNot Nothing Then Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

End Namespace

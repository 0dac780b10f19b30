' Stand-in for DevExpress.XtraGrid.Columns (v9.1): grid columns, their options, summaries and filters.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum ColumnFilterType
        None = 0
        Value = 1
        Custom = 2
        AutoFilter = 3
    End Enum

    ''' <summary>A column filter: FilterString is a criteria text such as "Campo=5" or "Campo Is not blank".</summary>
    Public Class ColumnFilterInfo
        Private ReadOnly _type As ColumnFilterType
        Private ReadOnly _filter As String

        Public Sub New()
            Me.New(ColumnFilterType.None, "")
        End Sub

        Public Sub New(ByVal type As ColumnFilterType, ByVal filterString As String)
            _type = type
            _filter = If(filterString, "")
        End Sub

        Public ReadOnly Property Type() As ColumnFilterType
            Get
                Return _type
            End Get
        End Property

        Public ReadOnly Property FilterString() As String
            Get
                Return _filter
            End Get
        End Property
    End Class

    Public Class OptionsColumn
        Private _allowEdit As Boolean = True
        Private _allowFocus As Boolean = True
        Private _allowSize As Boolean = True
        Friend Changed As Action

        Public Property AllowEdit() As Boolean
            Get
                Return _allowEdit
            End Get
            Set(ByVal value As Boolean)
                _allowEdit = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property AllowFocus() As Boolean
            Get
                Return _allowFocus
            End Get
            Set(ByVal value As Boolean)
                _allowFocus = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property AllowSize() As Boolean
            Get
                Return _allowSize
            End Get
            Set(ByVal value As Boolean)
                _allowSize = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property AllowSort As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    ''' <summary>The total summary shown under a column in the footer.</summary>
    Public Class GridColumnSummaryItem
        Private _type As SummaryItemType = SummaryItemType.None
        Friend Changed As Action

        Public Property SummaryType() As SummaryItemType
            Get
                Return _type
            End Get
            Set(ByVal value As SummaryItemType)
                _type = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property

        Public Property DisplayFormat As String = ""
        Public Property FieldName As String = ""
    End Class

    ''' <summary>A column of a grid view, bound to the data field FieldName.</summary>
    Public Class GridColumn
        Private _view As ColumnView
        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _name As String = ""
        Private _visible As Boolean
        Private _width As Integer = 75
        Private _sortIndex As Integer = -1
        Private _groupIndex As Integer = -1
        Private _columnEdit As RepositoryItem
        Private _filterInfo As New ColumnFilterInfo
        Private ReadOnly _displayFormat As New FormatInfo
        Private ReadOnly _options As New OptionsColumn
        Private ReadOnly _summary As New GridColumnSummaryItem
        Private ReadOnly _appearanceCell As New AppearanceObject
        Private ReadOnly _appearanceHeader As New AppearanceObject

        Public Sub New()
            AddHandler _displayFormat.Changed, Sub(s, e) Update(False)
            AddHandler _appearanceCell.Changed, Sub(s, e) Update(False)
            AddHandler _appearanceHeader.Changed, Sub(s, e) Update(False)
            _options.Changed = Sub() Update(False)
            _summary.Changed = Sub() If _view IsNot Nothing Then _view.OnSummaryChanged()
        End Sub

        ''' <summary>The view the column belongs to.</summary>
        Public ReadOnly Property View() As ColumnView
            Get
                Return _view
            End Get
        End Property

        Friend Sub SetView(ByVal view As ColumnView)
            _view = view
        End Sub

        ''' <summary>The DataGridView column that shows this column (Nothing while unbound).</summary>
        Public Property GridColumnControl As DataGridViewColumn

        ''' <summary>True when the view created the column from the data source.</summary>
        Public Property AutoCreated As Boolean

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                Update(False)
            End Set
        End Property

        ''' <summary>The caption shown in the header: Caption, else the field name.</summary>
        Public Function GetCaption() As String
            If _caption <> "" Then Return _caption
            Return _fieldName
        End Function

        Public Property FieldName() As String
            Get
                Return _fieldName
            End Get
            Set(ByVal value As String)
                _fieldName = If(value, "")
                Update(True)
            End Set
        End Property

        Public Property Name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
                Update(False)
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                If _visible = value Then Return
                ' With no group rows here, a grouped column keeps its cells to show its values.
                If Not value AndAlso _groupIndex >= 0 Then Return
                _visible = value
                If _view IsNot Nothing Then _view.OnColumnVisibleChanged(Me, If(value, Integer.MaxValue, -1))
            End Set
        End Property

        ''' <summary>Position among the visible columns; -1 hides the column.</summary>
        Public Property VisibleIndex() As Integer
            Get
                If Not _visible Then Return -1
                If _view Is Nothing Then Return 0
                Return _view.VisibleIndexOf(Me)
            End Get
            Set(ByVal value As Integer)
                _visible = value >= 0
                If _view IsNot Nothing Then _view.OnColumnVisibleChanged(Me, value)
            End Set
        End Property

        ''' <summary>The width set in code (or last dragged by the user).</summary>
        Friend Property StoredWidth() As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
            End Set
        End Property

        Public Property Width() As Integer
            Get
                If GridColumnControl IsNot Nothing AndAlso GridColumnControl.DataGridView IsNot Nothing AndAlso GridColumnControl.Visible AndAlso GridColumnControl.AutoSizeMode <> DataGridViewAutoSizeColumnMode.Fill Then Return GridColumnControl.Width
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = Math.Max(2, value)
                Update(False)
            End Set
        End Property

        ''' <summary>Order of the column among the sorted columns; -1 leaves it unsorted.</summary>
        Public Property SortIndex() As Integer
            Get
                Return _sortIndex
            End Get
            Set(ByVal value As Integer)
                _sortIndex = value
                If _view IsNot Nothing Then _view.ApplySortAndFilter()
            End Set
        End Property

        Public Property SortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.Ascending

        Public Property GroupIndex() As Integer
            Get
                Return _groupIndex
            End Get
            Set(ByVal value As Integer)
                _groupIndex = value
                If _view IsNot Nothing Then _view.ApplySortAndFilter()
            End Set
        End Property

        ''' <summary>Groups by this column; the stand-in sorts the rows by it (no group rows).</summary>
        Public Sub Group()
            GroupIndex = 0
        End Sub

        Public Sub UnGroup()
            GroupIndex = -1
        End Sub

        Public Property ColumnEdit() As RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(ByVal value As RepositoryItem)
                _columnEdit = value
                Update(True)
            End Set
        End Property

        Public Property FilterInfo() As ColumnFilterInfo
            Get
                Return _filterInfo
            End Get
            Set(ByVal value As ColumnFilterInfo)
                _filterInfo = If(value, New ColumnFilterInfo)
                If _view IsNot Nothing Then _view.ApplySortAndFilter()
            End Set
        End Property

        Public ReadOnly Property DisplayFormat() As FormatInfo
            Get
                Return _displayFormat
            End Get
        End Property

        Public ReadOnly Property OptionsColumn() As OptionsColumn
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property SummaryItem() As GridColumnSummaryItem
            Get
                Return _summary
            End Get
        End Property

        Public ReadOnly Property AppearanceCell() As AppearanceObject
            Get
                Return _appearanceCell
            End Get
        End Property

        Public ReadOnly Property AppearanceHeader() As AppearanceObject
            Get
                Return _appearanceHeader
            End Get
        End Property

        Public Property ShowButtonMode As ShowButtonModeEnum = ShowButtonModeEnum.Default
        Public Property Tag As Object
        Public Property ToolTip As String = ""

        ''' <summary>The text of the column's total summary, from the last summary update.</summary>
        Public ReadOnly Property SummaryText() As String
            Get
                If _view Is Nothing Then Return ""
                Return _view.GetSummaryText(Me)
            End Get
        End Property

        Public ReadOnly Property AbsoluteIndex() As Integer
            Get
                If _view Is Nothing Then Return -1
                Return _view.Columns.IndexOf(Me)
            End Get
        End Property

        ''' <summary>Sizes the column to its content.</summary>
        Public Sub BestFit()
            If _view IsNot Nothing Then _view.BestFitColumn(Me)
        End Sub

        ''' <summary>Sets the column width.</summary>
        Public Sub Resize(ByVal newWidth As Integer)
            Width = newWidth
        End Sub

        Private Sub Update(ByVal structural As Boolean)
            If _view IsNot Nothing Then _view.OnColumnChanged(Me, structural)
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    ''' <summary>The columns of a view; a name indexes by field name (then by column name).</summary>
    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Public Sub New(ByVal view As ColumnView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Default Public Overloads Property Item(ByVal index As Integer) As GridColumn
            Get
                Return MyBase.Item(index)
            End Get
            Set(ByVal value As GridColumn)
                MyBase.Item(index) = value
            End Set
        End Property

        Public Function ColumnByFieldName(ByVal fieldName As String) As GridColumn
            If fieldName Is Nothing Then Return Nothing
            For Each c As GridColumn In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            ' When no field name matches, this stub also searches the column names (without regard
            ' to case), so a name can find a column here. DevExpress's ColumnByFieldName and
            ' string indexer look only at field names and give Nothing when none matches.
            Return ColumnByName(fieldName)
        End Function

        Public Function ColumnByName(ByVal name As String) As GridColumn
            If name Is Nothing Then Return Nothing
            For Each c As GridColumn In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        ''' <summary>Adds a column bound to the field, visible.</summary>
        Public Overloads Function AddField(ByVal fieldName As String) As GridColumn
            Dim c As New GridColumn
            c.FieldName = fieldName
            c.Name = "col" & fieldName
            Add(c)
            c.Visible = True
            Return c
        End Function

        Public Sub AddRange(ByVal columns() As GridColumn)
            For Each c As GridColumn In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            item.SetView(_view)
            _view.OnColumnsChanged(item, True)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim c As GridColumn = Me(index)
            MyBase.RemoveItem(index)
            _view.OnColumnsChanged(c, False)
            c.SetView(Nothing)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim old As New List(Of GridColumn)(Me)
            MyBase.ClearItems()
            For Each c As GridColumn In old
                _view.OnColumnsChanged(c, False)
                c.SetView(Nothing)
            Next
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As GridColumn)
            RemoveItem(index)
            InsertItem(index, item)
        End Sub
    End Class

End Namespace

' Stand-in for DevExpress.XtraGrid.Views.Base.ColumnView (v9.1): rows by handle over a DataView, shown in the grid control's DataGridView.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>
    ''' A view with columns over a DataTable. Row handles are the row indexes of the sorted and
    ''' filtered DataView the grid shows; the row being added has GridControl.NewItemRowHandle.
    ''' </summary>
    Public Class ColumnView
        Inherits BaseView

        Private ReadOnly _columns As GridColumnCollection
        Private _table As DataTable
        Private _view As DataView
        Private _cm As CurrencyManager
        Private _dgv As DataGridView
        Private ReadOnly _visibleOrder As New List(Of GridColumn)
        Private ReadOnly _summaries As New Dictionary(Of GridColumn, Object)
        Private _focusedColumn As GridColumn
        Private _lastHandle As Integer = GridControl.InvalidRowHandle
        Private _lastColumn As GridColumn
        Private _quiet As Integer
        Private _settingValue As Integer
        Private _validating As Boolean
        Private _autoFilter As New Dictionary(Of GridColumn, String)
        Private _editable As Boolean = True
        Private _multiSelect As Boolean
        Private _appliedSort As String = ""
        Private _populating As Boolean
        Private _editedRow As DataRow
        Private _editRow As Integer = -1
        Private _editCol As Integer = -1
        Private _editOrig As Object

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event InvalidRowException As InvalidRowExceptionEventHandler
        Public Event SelectionChanged As SelectionChangedEventHandler
        Public Event ColumnChanged As EventHandler
        Public Event DataSourceChanged As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler

        Public Sub New()
            _columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns() As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        ''' <summary>The DataView the view shows (sorted and filtered), or Nothing.</summary>
        Public ReadOnly Property DataView() As DataView
            Get
                Return _view
            End Get
        End Property

        Public ReadOnly Property DataSource() As Object
            Get
                Return _table
            End Get
        End Property

        ''' <summary>The DataGridView that shows the view while it is the main view.</summary>
        Protected ReadOnly Property Grid() As DataGridView
            Get
                Return _dgv
            End Get
        End Property

        Protected Property Editable() As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                _editable = value
                ApplyBehavior()
            End Set
        End Property

        Protected Property MultiSelectRows() As Boolean
            Get
                Return _multiSelect
            End Get
            Set(ByVal value As Boolean)
                _multiSelect = value
                ApplyBehavior()
            End Set
        End Property

#Region "Binding"

        Friend Overrides Sub Attach(ByVal grid As GridControl)
            Detach()
            MyBase.Attach(grid)
            If grid Is Nothing Then Return
            _dgv = grid.InnerGrid
            AddHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler _dgv.CellValueChanged, AddressOf Dgv_CellValueChanged
            AddHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler _dgv.CurrentCellDirtyStateChanged, AddressOf Dgv_CurrentCellDirtyStateChanged
            AddHandler _dgv.EditingControlShowing, AddressOf Dgv_EditingControlShowing
            If TypeOf _dgv Is GridDataGridView Then AddHandler CType(_dgv, GridDataGridView).RowLeaving, AddressOf Dgv_RowLeaving
            If TypeOf _dgv Is GridDataGridView Then AddHandler CType(_dgv, GridDataGridView).EditorKeyDown, AddressOf Dgv_KeyDown
            AddHandler _dgv.DataError, AddressOf Dgv_DataError
            AddHandler _dgv.UserAddedRow, AddressOf Dgv_UserAddedRow
            AddHandler _dgv.SelectionChanged, AddressOf Dgv_SelectionChanged
            AddHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler _dgv.ColumnWidthChanged, AddressOf Dgv_ColumnWidthChanged
            AddHandler _dgv.Scroll, AddressOf Dgv_Scroll
            AddHandler _dgv.KeyDown, AddressOf Dgv_KeyDown
            AddHandler _dgv.KeyPress, AddressOf Dgv_KeyPress
            AddHandler _dgv.KeyUp, AddressOf Dgv_KeyUp
            AddHandler _dgv.Click, AddressOf Dgv_Click
            AddHandler _dgv.DoubleClick, AddressOf Dgv_DoubleClick
            AddHandler _dgv.MouseDown, AddressOf Dgv_MouseDown
            AddHandler _dgv.MouseUp, AddressOf Dgv_MouseUp
            AddHandler _dgv.GotFocus, AddressOf Dgv_GotFocus
            AddHandler _dgv.LostFocus, AddressOf Dgv_LostFocus
            AddHandler _dgv.Validating, AddressOf Dgv_Validating
            AddHandler _dgv.Sorted, AddressOf Dgv_Sorted
            SetDataSource(grid.DataSource)
        End Sub

        Friend Overrides Sub Detach()
            If _dgv Is Nothing Then Return
            RemoveHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            RemoveHandler _dgv.CellValueChanged, AddressOf Dgv_CellValueChanged
            RemoveHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            RemoveHandler _dgv.CurrentCellDirtyStateChanged, AddressOf Dgv_CurrentCellDirtyStateChanged
            RemoveHandler _dgv.EditingControlShowing, AddressOf Dgv_EditingControlShowing
            If TypeOf _dgv Is GridDataGridView Then RemoveHandler CType(_dgv, GridDataGridView).RowLeaving, AddressOf Dgv_RowLeaving
            If TypeOf _dgv Is GridDataGridView Then RemoveHandler CType(_dgv, GridDataGridView).EditorKeyDown, AddressOf Dgv_KeyDown
            RemoveHandler _dgv.DataError, AddressOf Dgv_DataError
            RemoveHandler _dgv.UserAddedRow, AddressOf Dgv_UserAddedRow
            RemoveHandler _dgv.SelectionChanged, AddressOf Dgv_SelectionChanged
            RemoveHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            RemoveHandler _dgv.ColumnWidthChanged, AddressOf Dgv_ColumnWidthChanged
            RemoveHandler _dgv.Scroll, AddressOf Dgv_Scroll
            RemoveHandler _dgv.KeyDown, AddressOf Dgv_KeyDown
            RemoveHandler _dgv.KeyPress, AddressOf Dgv_KeyPress
            RemoveHandler _dgv.KeyUp, AddressOf Dgv_KeyUp
            RemoveHandler _dgv.Click, AddressOf Dgv_Click
            RemoveHandler _dgv.DoubleClick, AddressOf Dgv_DoubleClick
            RemoveHandler _dgv.MouseDown, AddressOf Dgv_MouseDown
            RemoveHandler _dgv.MouseUp, AddressOf Dgv_MouseUp
            RemoveHandler _dgv.GotFocus, AddressOf Dgv_GotFocus
            RemoveHandler _dgv.LostFocus, AddressOf Dgv_LostFocus
            RemoveHandler _dgv.Validating, AddressOf Dgv_Validating
            RemoveHandler _dgv.Sorted, AddressOf Dgv_Sorted
            UnhookCurrency()
            _dgv = Nothing
        End Sub

        ''' <summary>Binds the view to a DataTable, DataView or DataSet (first table); Nothing or "" clears it.</summary>
        Friend Overrides Sub SetDataSource(ByVal source As Object)
            _quiet += 1
            Try
                UnhookCurrency()
                If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf View_ListChanged
                _table = Nothing
                _view = Nothing
                ' Only a DataTable, a DataView or a DataSet's first table binds here, and the
                ' grid's DataMember is not consulted; any other source, such as a List or a
                ' BindingSource, leaves the view with no table and no rows. XtraGrid, by contrast,
                ' binds any IList or IListSource.
                If TypeOf source Is DataTable Then
                    _table = CType(source, DataTable)
                    _view = New DataView(_table)
                ElseIf TypeOf source Is DataView Then
                    _view = CType(source, DataView)
                    _table = _view.Table
                ElseIf TypeOf source Is DataSet AndAlso CType(source, DataSet).Tables.Count > 0 Then
                    _table = CType(source, DataSet).Tables(0)
                    _view = New DataView(_table)
                End If
                _appliedSort = ""
                If _view IsNot Nothing Then AddHandler _view.ListChanged, AddressOf View_ListChanged
                PopulateColumns()
                ApplySortAndFilterCore()
                RebuildGridColumns()
                If GridControl IsNot Nothing AndAlso _view IsNot Nothing Then
                    _cm = CType(GridControl.BindingContext(_view), CurrencyManager)
                    AddHandler _cm.PositionChanged, AddressOf Cm_PositionChanged
                End If
                ApplyBehavior()
                ComputeSummaries()
            Finally
                _quiet -= 1
            End Try
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
            CheckFocusChange()
        End Sub

        Private Sub UnhookCurrency()
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf Cm_PositionChanged
            _cm = Nothing
        End Sub

        ''' <summary>
        ''' Creates a visible column per data field when the view has none, or when none of its
        ''' columns matches the new data, or when all its columns were made here for other fields
        ''' (a different query); columns the code made stay.
        ''' </summary>
        Public Sub PopulateColumns()
            If _table Is Nothing Then Return
            Dim anyMatch As Boolean = False
            For Each c As GridColumn In _columns
                If c.FieldName <> "" AndAlso _table.Columns.Contains(c.FieldName) Then anyMatch = True : Exit For
            Next
            Dim otrosCampos As Boolean = _columns.Cast(Of GridColumn).All(Function(c) c.AutoCreated) AndAlso
                (_columns.Count <> _table.Columns.Count OrElse Not _columns.Cast(Of GridColumn).All(Function(c) _table.Columns.Contains(c.FieldName)))
            If _columns.Count > 0 AndAlso anyMatch AndAlso Not otrosCampos Then Return
            _quiet += 1
            _populating = True
            Try
                For i As Integer = _columns.Count - 1 To 0 Step -1
                    If _columns(i).AutoCreated Then _columns.RemoveAt(i)
                Next
                For Each dc As DataColumn In _table.Columns
                    If _columns.ColumnByFieldName(dc.ColumnName) IsNot Nothing AndAlso
                       String.Equals(_columns.ColumnByFieldName(dc.ColumnName).FieldName, dc.ColumnName, StringComparison.OrdinalIgnoreCase) Then Continue For
                    Dim c As New GridColumn
                    c.AutoCreated = True
                    c.FieldName = dc.ColumnName
                    c.Name = "col" & dc.ColumnName
                    _columns.Add(c)
                    c.Visible = True
                Next
            Finally
                _populating = False
                _quiet -= 1
            End Try
        End Sub

        ''' <summary>Populates the columns from the data source again.</summary>
        Public Sub PopulateColumns(ByVal ignored As Object)
            ' The argument is ignored in this stub: the columns are rebuilt from the table already
            ' bound to the view. XtraGrid's overload instead reads the fields of the data source
            ' it is given.
            _columns.Clear()
            PopulateColumns()
            RebuildGridColumns()
        End Sub

#End Region

#Region "Columns"

        Friend Function VisibleIndexOf(ByVal column As GridColumn) As Integer
            Return _visibleOrder.IndexOf(column)
        End Function

        Friend Sub OnColumnVisibleChanged(ByVal column As GridColumn, ByVal index As Integer)
            _visibleOrder.Remove(column)
            If column.Visible AndAlso index >= 0 Then _visibleOrder.Insert(Math.Min(index, _visibleOrder.Count), column)
            UpdateGridColumn(column)
            ApplyDisplayOrder()
            RaiseEvent ColumnChanged(column, EventArgs.Empty)
        End Sub

        Friend Sub OnColumnsChanged(ByVal column As GridColumn, ByVal added As Boolean)
            If added Then
                If column.Visible AndAlso Not _visibleOrder.Contains(column) Then _visibleOrder.Add(column)
            Else
                _visibleOrder.Remove(column)
                If _focusedColumn Is column Then _focusedColumn = Nothing
            End If
            If Not _populating Then RebuildGridColumns()
        End Sub

        Friend Sub OnColumnChanged(ByVal column As GridColumn, ByVal structural As Boolean)
            If structural Then
                RebuildGridColumns()
            Else
                UpdateGridColumn(column)
            End If
            RaiseEvent ColumnChanged(column, EventArgs.Empty)
        End Sub

        Friend Sub OnSummaryChanged()
            ComputeSummaries()
        End Sub

        ''' <summary>The data column of the table a field name names (any case), or Nothing.</summary>
        Protected Function DataColumnOf(ByVal fieldName As String) As DataColumn
            If _table Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            If _table.Columns.Contains(fieldName) Then Return _table.Columns(fieldName)
            Return Nothing
        End Function

        ''' <summary>Re-creates the DataGridView columns from the view's columns, keeping the focused cell.</summary>
        Protected Sub RebuildGridColumns()
            If _dgv Is Nothing Then Return
            _quiet += 1
            Dim row As Integer = If(_dgv.CurrentCell IsNot Nothing, _dgv.CurrentCell.RowIndex, -1)
            Dim colField As GridColumn = FocusedColumn
            Try
                If _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
                _dgv.AutoGenerateColumns = False
                If _dgv.DataSource IsNot _view Then _dgv.DataSource = Nothing
                _dgv.Columns.Clear()
                For Each c As GridColumn In _columns
                    c.GridColumnControl = CreateGridColumn(c)
                    _dgv.Columns.Add(c.GridColumnControl)
                    UpdateGridColumn(c)
                Next
                ApplyDisplayOrder()
                If _dgv.DataSource IsNot _view Then _dgv.DataSource = _view
                If row >= 0 AndAlso row < _dgv.Rows.Count AndAlso colField IsNot Nothing Then
                    SetCurrentCell(row, colField)
                End If
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            Finally
                _quiet -= 1
            End Try
        End Sub

        Private Function CreateGridColumn(ByVal c As GridColumn) As DataGridViewColumn
            Dim dc As DataGridViewColumn
            Dim data As DataColumn = DataColumnOf(c.FieldName)
            If TypeOf c.ColumnEdit Is RepositoryItemComboBox Then
                dc = New ComboEditColumn(CType(c.ColumnEdit, RepositoryItemComboBox))
            ElseIf TypeOf c.ColumnEdit Is RepositoryItemButtonEdit Then
                dc = New ButtonEditColumn(Me, CType(c.ColumnEdit, RepositoryItemButtonEdit))
            ElseIf data IsNot Nothing AndAlso data.DataType Is GetType(Boolean) Then
                dc = New DataGridViewCheckBoxColumn
            Else
                dc = New DataGridViewTextBoxColumn With {.CellTemplate = New NumberTextCell}
                ' Mono's text cells take Object as their value type: the column keeps the data's, which NumberTextCell reads.
                If data IsNot Nothing Then dc.ValueType = data.DataType
            End If
            dc.Name = If(c.Name <> "", c.Name, "col" & c.FieldName)
            If data IsNot Nothing Then
                dc.DataPropertyName = data.ColumnName
                dc.SortMode = DataGridViewColumnSortMode.Automatic
            Else
                dc.SortMode = DataGridViewColumnSortMode.NotSortable
            End If
            dc.Tag = c
            Return dc
        End Function

        ''' <summary>Copies caption, visibility, width, format and edit options onto the DataGridView column.</summary>
        Protected Sub UpdateGridColumn(ByVal c As GridColumn)
            Dim dc As DataGridViewColumn = c.GridColumnControl
            If dc Is Nothing OrElse dc.DataGridView Is Nothing Then Return
            Try
                dc.HeaderText = c.GetCaption()
                dc.Visible = c.Visible
                If Not c.Visible Then
                    ' Mono's DataGridView counts a hidden column's width in its scrolling (the columns it sees displayed, the
                    ' first column a scroll position shows): the hidden column keeps the narrowest width while hidden.
                    dc.Width = dc.MinimumWidth
                ElseIf dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill Then
                    dc.FillWeight = Math.Max(1, c.StoredWidth)
                ElseIf dc.Width <> c.StoredWidth Then
                    dc.Width = c.StoredWidth
                End If
                Dim formato As String = c.DisplayFormat.NetFormat()
                ' Mono writes a Double with all its digits (34,519999999999996); without a format the cell shows it as .NET Framework does.
                Dim data As DataColumn = DataColumnOf(c.FieldName)
                If formato = "" AndAlso data IsNot Nothing AndAlso data.DataType Is GetType(Double) Then formato = "G15"
                dc.DefaultCellStyle.Format = formato
                Dim readOnlyEditor As Boolean = TypeOf c.ColumnEdit Is RepositoryItemButtonEdit AndAlso
                    Not TypeOf c.ColumnEdit Is RepositoryItemComboBox AndAlso
                    CType(c.ColumnEdit, RepositoryItemButtonEdit).TextEditStyle <> TextEditStyles.Standard
                dc.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse readOnlyEditor
                dc.Resizable = If(c.OptionsColumn.AllowSize, DataGridViewTriState.True, DataGridViewTriState.False)
                If Not c.AppearanceCell.UsedBackColor().IsEmpty Then dc.DefaultCellStyle.BackColor = c.AppearanceCell.UsedBackColor()
                If Not c.AppearanceCell.UsedForeColor().IsEmpty Then dc.DefaultCellStyle.ForeColor = c.AppearanceCell.UsedForeColor()
                If c.AppearanceCell.UsedFont() IsNot Nothing Then dc.DefaultCellStyle.Font = c.AppearanceCell.UsedFont()
                dc.ToolTipText = c.ToolTip
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
        End Sub

        Private Sub ApplyDisplayOrder()
            If _dgv Is Nothing Then Return
            Try
                ' The visible columns in their order, then the hidden ones: Mono's DataGridView counts the columns it
                ' displays in display order with the hidden ones' widths, and takes a grid whose columns all fit for wider
                ' than its area (a click at the right scrolls its first columns away, with no scroll bar to bring them back).
                Dim order As New List(Of DataGridViewColumn)
                For Each c As GridColumn In _visibleOrder
                    If c.GridColumnControl IsNot Nothing AndAlso c.GridColumnControl.DataGridView Is _dgv Then order.Add(c.GridColumnControl)
                Next
                For Each dc As DataGridViewColumn In _dgv.Columns
                    If Not order.Contains(dc) Then order.Add(dc)
                Next
                ' Mono sets a display index as given, without moving the column that held it: each column passes through
                ' an index no other one holds (.NET refuses those and moves the others itself).
                Try
                    For i As Integer = 0 To order.Count - 1
                        order(i).DisplayIndex = order.Count + i
                    Next
                Catch ex As ArgumentOutOfRangeException
                End Try
                For i As Integer = 0 To order.Count - 1
                    order(i).DisplayIndex = i
                Next
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
        End Sub

        Private Function ColumnOf(ByVal dgvColumnIndex As Integer) As GridColumn
            If _dgv Is Nothing OrElse dgvColumnIndex < 0 OrElse dgvColumnIndex >= _dgv.Columns.Count Then Return Nothing
            Return TryCast(_dgv.Columns(dgvColumnIndex).Tag, GridColumn)
        End Function

        Private Function ResolveColumn(ByVal column As Object) As GridColumn
            If TypeOf column Is GridColumn Then Return CType(column, GridColumn)
            If column Is Nothing Then Return Nothing
            If TypeOf column Is Integer OrElse TypeOf column Is Short OrElse TypeOf column Is Long Then
                Dim i As Integer = CInt(column)
                If i >= 0 AndAlso i < _columns.Count Then Return _columns(i)
                Return Nothing
            End If
            Return _columns.ColumnByFieldName(column.ToString())
        End Function

        Public Function GetVisibleColumn(ByVal visibleIndex As Integer) As GridColumn
            If visibleIndex < 0 OrElse visibleIndex >= _visibleOrder.Count Then Return Nothing
            Return _visibleOrder(visibleIndex)
        End Function

        Public ReadOnly Property VisibleColumns() As GridColumn()
            Get
                Return _visibleOrder.ToArray()
            End Get
        End Property

        Friend Sub BestFitColumn(ByVal c As GridColumn)
            If _dgv Is Nothing OrElse c.GridColumnControl Is Nothing OrElse Not c.Visible Then Return
            Try
                If c.GridColumnControl.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill Then Return
                _dgv.AutoResizeColumn(c.GridColumnControl.Index, DataGridViewAutoSizeColumnMode.AllCells)
                c.Width = Math.Min(c.GridColumnControl.Width, 600)
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
        End Sub

        ''' <summary>Sizes every visible column to its content.</summary>
        Public Sub BestFitColumns()
            For Each c As GridColumn In _visibleOrder.ToArray()
                BestFitColumn(c)
            Next
        End Sub

#End Region

#Region "Rows"

        ''' <summary>Index in the DataView of the row being added, or -1.</summary>
        Private Function PendingIndex() As Integer
            If _view Is Nothing Then Return -1
            For i As Integer = _view.Count - 1 To Math.Max(0, _view.Count - 2) Step -1
                If _view(i).IsNew Then Return i
            Next
            Return -1
        End Function

        Public Overrides ReadOnly Property RowCount() As Integer
            Get
                If _view Is Nothing Then Return 0
                Return _view.Count - If(PendingIndex() >= 0, 1, 0)
            End Get
        End Property

        Public ReadOnly Property DataRowCount() As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function IsValidRowHandle(ByVal rowHandle As Integer) As Boolean
            Return GetRowView(rowHandle) IsNot Nothing
        End Function

        Public Function IsNewItemRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.NewItemRowHandle
        End Function

        ''' <summary>The DataRowView of a row handle, or Nothing for an invalid handle.</summary>
        Public Function GetRowView(ByVal rowHandle As Integer) As DataRowView
            If _view Is Nothing Then Return Nothing
            If rowHandle = GridControl.NewItemRowHandle Then
                Dim p As Integer = PendingIndex()
                If p >= 0 Then Return _view(p)
                Return Nothing
            End If
            If rowHandle >= 0 AndAlso rowHandle < _view.Count AndAlso Not _view(rowHandle).IsNew Then Return _view(rowHandle)
            Return Nothing
        End Function

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim rv As DataRowView = GetRowView(rowHandle)
            If rv Is Nothing Then Return Nothing
            Return rv.Row
        End Function

        Public Function GetRow(ByVal rowHandle As Integer) As Object
            Return GetRowView(rowHandle)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRowView(FocusedRowHandle)
        End Function

        Private Function HandleOfIndex(ByVal index As Integer) As Integer
            If _view Is Nothing OrElse index < 0 Then Return GridControl.InvalidRowHandle
            If index >= _view.Count Then
                If _dgv IsNot Nothing AndAlso index < _dgv.Rows.Count AndAlso _dgv.Rows(index).IsNewRow Then Return GridControl.NewItemRowHandle
                Return GridControl.InvalidRowHandle
            End If
            If _view(index).IsNew Then Return GridControl.NewItemRowHandle
            Return index
        End Function

        Private Function IndexOfHandle(ByVal rowHandle As Integer) As Integer
            If rowHandle = GridControl.NewItemRowHandle Then
                Dim p As Integer = PendingIndex()
                If p >= 0 Then Return p
                If _dgv IsNot Nothing AndAlso _dgv.AllowUserToAddRows AndAlso _dgv.NewRowIndex >= 0 Then Return _dgv.NewRowIndex
                Return -1
            End If
            If rowHandle >= 0 AndAlso rowHandle < RowCount Then Return rowHandle
            Return -1
        End Function

        ''' <summary>The focused row's handle: the row index, NewItemRowHandle on the row being added.</summary>
        Public Property FocusedRowHandle() As Integer
            Get
                If _view Is Nothing Then Return GridControl.InvalidRowHandle
                If _dgv IsNot Nothing AndAlso _dgv.CurrentCell IsNot Nothing AndAlso _dgv.DataSource Is _view Then
                    Return HandleOfIndex(_dgv.CurrentCell.RowIndex)
                End If
                If _cm IsNot Nothing AndAlso _cm.Count > 0 AndAlso _cm.Position >= 0 Then Return HandleOfIndex(_cm.Position)
                Return GridControl.InvalidRowHandle
            End Get
            Set(ByVal value As Integer)
                If _view Is Nothing Then Return
                Dim index As Integer = IndexOfHandle(value)
                If index < 0 Then Return
                If value <> FocusedRowHandle AndAlso Not ValidateCurrentRow() Then Return
                MoveTo(index)
            End Set
        End Property

        Private Sub MoveTo(ByVal index As Integer)
            Dim col As GridColumn = FocusedColumn
            _quiet += 1
            Try
                MoveToCore(index, col)
            Finally
                _quiet -= 1
            End Try
            CheckFocusChange()
        End Sub

        Private Sub MoveToCore(ByVal index As Integer, ByVal col As GridColumn)
            If _dgv IsNot Nothing AndAlso _dgv.DataSource Is _view AndAlso index < _dgv.Rows.Count Then
                SetCurrentCell(index, col)
            End If
            If _cm IsNot Nothing AndAlso index < _cm.Count AndAlso _cm.Position <> index Then
                Try
                    _cm.Position = index
                Catch ex As Exception
                    Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
                End Try
            End If
            If _dgv IsNot Nothing AndAlso _dgv.DataSource Is _view AndAlso index < _dgv.Rows.Count AndAlso
               (_dgv.CurrentCell Is Nothing OrElse _dgv.CurrentCell.RowIndex <> index) Then SetCurrentCell(index, col)
        End Sub

        Private Sub SetCurrentCell(ByVal rowIndex As Integer, ByVal col As GridColumn)
            If _dgv Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= _dgv.Rows.Count Then Return
            Dim colIndex As Integer = -1
            If col IsNot Nothing AndAlso col.GridColumnControl IsNot Nothing AndAlso col.GridColumnControl.DataGridView Is _dgv AndAlso col.GridColumnControl.Visible Then
                colIndex = col.GridColumnControl.Index
            ElseIf _dgv.CurrentCell IsNot Nothing AndAlso _dgv.Columns(_dgv.CurrentCell.ColumnIndex).Visible Then
                colIndex = _dgv.CurrentCell.ColumnIndex
            Else
                Dim first As DataGridViewColumn = _dgv.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
                If first IsNot Nothing Then colIndex = first.Index
            End If
            If colIndex < 0 Then Return
            Try
                _dgv.CurrentCell = _dgv.Rows(rowIndex).Cells(colIndex)
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
        End Sub

        Public Property FocusedColumn() As GridColumn
            Get
                If _dgv IsNot Nothing AndAlso _dgv.CurrentCell IsNot Nothing Then
                    Dim c As GridColumn = ColumnOf(_dgv.CurrentCell.ColumnIndex)
                    If c IsNot Nothing Then Return c
                End If
                Return _focusedColumn
            End Get
            Set(ByVal value As GridColumn)
                _focusedColumn = value
                If _dgv IsNot Nothing AndAlso _dgv.CurrentCell IsNot Nothing AndAlso value IsNot Nothing Then
                    SetCurrentCell(_dgv.CurrentCell.RowIndex, value)
                End If
                CheckFocusChange()
            End Set
        End Property

        ''' <summary>Raises FocusedRowChanged / FocusedColumnChanged when the focus moved.</summary>
        Protected Sub CheckFocusChange()
            If _quiet > 0 Then Return
            Dim h As Integer = FocusedRowHandle
            If h <> _lastHandle Then
                Dim prev As Integer = _lastHandle
                _lastHandle = h
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
            End If
            Dim c As GridColumn = FocusedColumn
            ' With no cell left to stand on (its rows gone: a row cancelled, a table reloaded empty), the view keeps the column it had focused.
            If c Is Nothing AndAlso _lastColumn IsNot Nothing AndAlso _columns.Contains(_lastColumn) Then
                _focusedColumn = _lastColumn
                c = _lastColumn
            End If
            If c IsNot _lastColumn Then
                Dim prevC As GridColumn = _lastColumn
                _lastColumn = c
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prevC, c))
            End If
        End Sub

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Return GetRowCellValueCore(rowHandle, ResolveFieldName(fieldName))
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValueCore(rowHandle, column.FieldName)
        End Function

        Private Function ResolveFieldName(ByVal name As String) As String
            If DataColumnOf(name) IsNot Nothing Then Return name
            Dim c As GridColumn = _columns.ColumnByFieldName(name)
            If c IsNot Nothing Then Return c.FieldName
            Return name
        End Function

        Private Function GetRowCellValueCore(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim rv As DataRowView = GetRowView(rowHandle)
            Dim dc As DataColumn = DataColumnOf(fieldName)
            If rv Is Nothing OrElse dc Is Nothing Then Return Nothing
            ' The cell being edited shows its text before it is saved; as in the view, read the saved value.
            Return rv(dc.Ordinal)
        End Function

        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal fieldName As String) As String
            Dim c As GridColumn = _columns.ColumnByFieldName(fieldName)
            Dim v As Object = GetRowCellValue(rowHandle, fieldName)
            If c Is Nothing Then Return If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
            Return c.DisplayFormat.GetDisplayText(v)
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return column.DisplayFormat.GetDisplayText(GetRowCellValue(rowHandle, column))
        End Function

        Public Function GetFocusedRowCellDisplayText(ByVal fieldName As String) As String
            Return GetRowCellDisplayText(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellDisplayText(ByVal column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function

        ''' <summary>Writes a cell and raises CellValueChanged.</summary>
        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim c As GridColumn = _columns.ColumnByFieldName(fieldName)
            SetRowCellValueCore(rowHandle, ResolveFieldName(fieldName), c, value)
        End Sub

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            If column Is Nothing Then Return
            SetRowCellValueCore(rowHandle, column.FieldName, column, value)
        End Sub

        Private Sub SetRowCellValueCore(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal column As GridColumn, ByVal value As Object)
            Dim rv As DataRowView = GetRowView(rowHandle)
            If rv Is Nothing AndAlso rowHandle = GridControl.NewItemRowHandle AndAlso _view IsNot Nothing AndAlso _view.AllowNew Then
                ' Writing to the new item row before anything was typed starts the new row.
                AddNewRowCore(False)
                rv = GetRowView(rowHandle)
            End If
            Dim dc As DataColumn = DataColumnOf(fieldName)
            If rv Is Nothing OrElse dc Is Nothing Then Return
            If value Is Nothing Then value = DBNull.Value
            _settingValue += 1
            Try
                If TypeOf value Is String AndAlso dc.DataType IsNot GetType(String) AndAlso CStr(value) = "" Then value = DBNull.Value
                rv(dc.Ordinal) = value
            Finally
                _settingValue -= 1
            End Try
            If _dgv IsNot Nothing Then _dgv.InvalidateRow(Math.Max(0, IndexOfHandle(rowHandle)))
            ComputeSummaries()
            If column Is Nothing Then column = _columns.ColumnByFieldName(dc.ColumnName)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, rv(dc.Ordinal)))
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal fieldName As String, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(ByVal column As GridColumn, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        ''' <summary>Marks a column of the focused row with an error text.</summary>
        Public Sub SetColumnError(ByVal column As GridColumn, ByVal errorText As String)
            If _dgv Is Nothing OrElse _dgv.CurrentCell Is Nothing Then Return
            If column Is Nothing OrElse column.GridColumnControl Is Nothing OrElse column.GridColumnControl.DataGridView IsNot _dgv Then
                _dgv.Rows(_dgv.CurrentCell.RowIndex).ErrorText = If(errorText, "")
            Else
                _dgv.Rows(_dgv.CurrentCell.RowIndex).Cells(column.GridColumnControl.Index).ErrorText = If(errorText, "")
            End If
        End Sub

        Public Sub ClearColumnErrors()
            If _dgv Is Nothing Then Return
            For Each r As DataGridViewRow In _dgv.Rows
                r.ErrorText = ""
                For Each cell As DataGridViewCell In r.Cells
                    cell.ErrorText = ""
                Next
            Next
        End Sub

        ''' <summary>Starts a new row, focuses it (NewItemRowHandle) and raises InitNewRow.</summary>
        Public Sub AddNewRow()
            AddNewRowCore(True)
        End Sub

        Private Sub AddNewRowCore(ByVal validate As Boolean)
            If _view Is Nothing Then Return
            ' A value its cell refuses keeps the editor open: no row is added under it, and the caller hears the step refused.
            If validate AndAlso _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode AndAlso Not _dgv.EndEdit() Then Throw New DevExpress.Utils.HideException("El valor de la celda no es válido.")
            If validate AndAlso Not ValidateCurrentRow() Then Return
            Try
                If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
                Dim p As Integer = PendingIndex()
                If p >= 0 Then _view(p).EndEdit()
                _quiet += 1
                Try
                    ' Mono's DataView raises ItemAdded again for the row just saved: the grid is shown again from the view.
                    If _cm IsNot Nothing AndAlso _dgv IsNot Nothing AndAlso _dgv.Rows.Count > _view.Count Then _cm.Refresh()
                    If _cm IsNot Nothing Then
                        _cm.AddNew()
                    Else
                        _view.AddNew()
                    End If
                Finally
                    _quiet -= 1
                End Try
                p = PendingIndex()
                If p >= 0 Then MoveTo(p)
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
            CheckFocusChange()
            OnInitNewRow(GridControl.NewItemRowHandle)
        End Sub

        ''' <summary>
        ''' Empty in this stub, and this class raises no InitNewRow event of its own, so nothing
        ''' runs for a new row unless a derived class overrides this hook. XtraGrid's ColumnView
        ''' raises InitNewRow for each row it adds.
        ''' </summary>
        Protected Overridable Sub OnInitNewRow(ByVal rowHandle As Integer)
        End Sub

        ''' <summary>Deletes a row; the row being added is dropped.</summary>
        Public Sub DeleteRow(ByVal rowHandle As Integer)
            Dim rv As DataRowView = GetRowView(rowHandle)
            If rv Is Nothing Then Return
            If rv.IsNew Then
                rv.CancelEdit()
            Else
                rv.Delete()
            End If
            ComputeSummaries()
            CheckFocusChange()
        End Sub

        Public Sub DeleteSelectedRows()
            Dim rowHandles() As Integer = GetSelectedRows()
            Dim views As New List(Of DataRowView)
            For Each h As Integer In rowHandles
                Dim rv As DataRowView = GetRowView(h)
                If rv IsNot Nothing Then views.Add(rv)
            Next
            For Each rv As DataRowView In views
                If rv.IsNew Then rv.CancelEdit() Else rv.Delete()
            Next
            ComputeSummaries()
            CheckFocusChange()
        End Sub

        ''' <summary>Discards the edits of the focused row (and drops it when it is being added).</summary>
        Public Sub CancelUpdateCurrentRow()
            Try
                If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.CancelEdit()
                Dim rv As DataRowView = GetRowView(FocusedRowHandle)
                If _cm IsNot Nothing AndAlso _cm.Count > 0 Then
                    _cm.CancelCurrentEdit()
                ElseIf rv IsNot Nothing Then
                    rv.CancelEdit()
                End If
                If rv IsNot Nothing AndAlso rv.IsNew Then rv.CancelEdit()
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
            ComputeSummaries()
            CheckFocusChange()
        End Sub

        ''' <summary>Saves the edits of the focused row after ValidateRow.</summary>
        Public Function UpdateCurrentRow() As Boolean
            If Not ValidateCurrentRow() Then Return False
            Try
                If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
                If _cm IsNot Nothing AndAlso _cm.Count > 0 Then _cm.EndCurrentEdit()
                Dim p As Integer = PendingIndex()
                If p >= 0 Then _view(p).EndEdit()
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: " & ex.Message)
            End Try
            Return True
        End Function

        Public Function PostEditor() As Boolean
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then Return _dgv.EndEdit()
            Return True
        End Function

        Public Sub CloseEditor()
            PostEditor()
        End Sub

        Public Sub ShowEditor()
            If _dgv IsNot Nothing AndAlso _dgv.CurrentCell IsNot Nothing Then _dgv.BeginEdit(True)
        End Sub

        ''' <summary>
        ''' Raises ValidateRow for the focused row when it holds unsaved edits; on failure raises
        ''' InvalidRowException and acts on its ExceptionMode. True when the row may be left.
        ''' </summary>
        Private Function ValidateCurrentRow() As Boolean
            If _validating OrElse _view Is Nothing Then Return True
            If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then
                _validating = True
                Try
                    _dgv.EndEdit()
                Finally
                    _validating = False
                End Try
            End If
            Dim h As Integer = FocusedRowHandle
            Dim rv As DataRowView = GetRowView(h)
            If rv Is Nothing Then Return True
            Dim dirty As Boolean = (_editedRow IsNot Nothing AndAlso _editedRow Is rv.Row) OrElse rv.IsNew OrElse rv.Row.HasVersion(DataRowVersion.Proposed) OrElse
                (_dgv IsNot Nothing AndAlso (_dgv.IsCurrentRowDirty OrElse _dgv.IsCurrentCellDirty))
            If Not dirty Then Return True
            _validating = True
            Try
                If _dgv IsNot Nothing AndAlso _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
                Dim e As New ValidateRowEventArgs(h, rv)
                RaiseEvent ValidateRow(Me, e)
                If e.Valid Then
                    _editedRow = Nothing
                    Return True
                End If
                Dim ie As New InvalidRowExceptionEventArgs(h, rv, If(e.ErrorText = "", "El valor de la fila no es válido.", e.ErrorText))
                RaiseEvent InvalidRowException(Me, ie)
                Select Case ie.ExceptionMode
                    Case ExceptionMode.DisplayError
                        ' The stub shows only an OK box and keeps the focus in the row. XtraGrid's
                        ' DisplayError mode asks whether to correct the value, and answering No
                        ' discards the row's edits.
                        MessageBox.Show(ie.ErrorText, ie.WindowCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Case ExceptionMode.ThrowException
                        Throw New InvalidOperationException(ie.ErrorText)
                    Case ExceptionMode.Ignore
                        CancelUpdateCurrentRow()
                        Return True
                    Case Else
                        Return False
                End Select
            Finally
                _validating = False
            End Try
        End Function

#End Region

#Region "Selection"

        ''' <summary>Handles of the selected rows, ascending (the focused row when none is selected).</summary>
        Public Function GetSelectedRows() As Integer()
            Dim result As New SortedSet(Of Integer)
            If _dgv IsNot Nothing AndAlso _dgv.DataSource Is _view Then
                For Each r As DataGridViewRow In _dgv.SelectedRows
                    Dim h As Integer = HandleOfIndex(r.Index)
                    If h <> GridControl.InvalidRowHandle Then result.Add(h)
                Next
                For Each c As DataGridViewCell In _dgv.SelectedCells
                    Dim h As Integer = HandleOfIndex(c.RowIndex)
                    If h <> GridControl.InvalidRowHandle Then result.Add(h)
                Next
            End If
            If result.Count = 0 Then
                Dim f As Integer = FocusedRowHandle
                If f <> GridControl.InvalidRowHandle AndAlso GetRowView(f) IsNot Nothing Then result.Add(f)
            End If
            Dim arr(result.Count - 1) As Integer
            result.CopyTo(arr)
            Return arr
        End Function

        Public ReadOnly Property SelectedRowsCount() As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Sub SelectRow(ByVal rowHandle As Integer)
            SelectRows(rowHandle, rowHandle)
        End Sub

        Public Sub SelectRows(ByVal startRowHandle As Integer, ByVal endRowHandle As Integer)
            If _dgv Is Nothing Then Return
            Dim a As Integer = IndexOfHandle(startRowHandle)
            Dim b As Integer = IndexOfHandle(endRowHandle)
            If a < 0 OrElse b < 0 Then Return
            If a > b Then
                Dim t As Integer = a : a = b : b = t
            End If
            For i As Integer = a To Math.Min(b, _dgv.Rows.Count - 1)
                _dgv.Rows(i).Selected = True
            Next
        End Sub

        Public Sub UnselectRow(ByVal rowHandle As Integer)
            Dim i As Integer = IndexOfHandle(rowHandle)
            If _dgv IsNot Nothing AndAlso i >= 0 AndAlso i < _dgv.Rows.Count Then _dgv.Rows(i).Selected = False
        End Sub

        Public Sub ClearSelection()
            If _dgv IsNot Nothing Then _dgv.ClearSelection()
        End Sub

        Public Sub SelectAll()
            If _dgv IsNot Nothing Then _dgv.SelectAll()
        End Sub

        ''' <summary>Focuses and selects one cell.</summary>
        Public Sub SelectCell(ByVal rowHandle As Integer, ByVal column As GridColumn)
            Dim index As Integer = IndexOfHandle(rowHandle)
            If index < 0 Then Return
            If column IsNot Nothing Then _focusedColumn = column
            MoveTo(index)
            If _dgv IsNot Nothing AndAlso _dgv.CurrentCell IsNot Nothing Then _dgv.CurrentCell.Selected = True
        End Sub

        Public Function IsRowSelected(ByVal rowHandle As Integer) As Boolean
            Return Array.IndexOf(GetSelectedRows(), rowHandle) >= 0
        End Function

#End Region

#Region "Sort, filter and summaries"

        ''' <summary>Applies the columns' SortIndex/GroupIndex and FilterInfo (and the auto filter row) to the DataView.</summary>
        Friend Sub ApplySortAndFilter()
            ApplySortAndFilterCore()
            ComputeSummaries()
            CheckFocusChange()
        End Sub

        Private Sub ApplySortAndFilterCore()
            If _view Is Nothing Then Return
            Try
                Dim sorted As New List(Of GridColumn)
                For Each c As GridColumn In _columns
                    If (c.SortIndex >= 0 OrElse c.GroupIndex >= 0) AndAlso DataColumnOf(c.FieldName) IsNot Nothing Then sorted.Add(c)
                Next
                sorted.Sort(Function(x, y) SortKey(x).CompareTo(SortKey(y)))
                Dim sort As String = String.Join(", ", sorted.Select(Function(c) Bracket(DataColumnOf(c.FieldName).ColumnName) &
                    If(c.SortOrder = ColumnSortOrder.Descending, " DESC", "")).ToArray())
                If sort <> _appliedSort Then
                    _view.Sort = sort
                    _appliedSort = sort
                End If
                _view.RowFilter = BuildFilter()
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: filter " & ex.Message)
            End Try
        End Sub

        Private Shared Function SortKey(ByVal c As GridColumn) As Integer
            If c.GroupIndex >= 0 Then Return c.GroupIndex - 1000
            Return c.SortIndex
        End Function

        Private Shared Function Bracket(ByVal name As String) As String
            Return "[" & name.Replace("\", "\\").Replace("]", "\]") & "]"
        End Function

        ''' <summary>The RowFilter of the column filters and the auto filter row.</summary>
        Private Function BuildFilter() As String
            Dim parts As New List(Of String)
            For Each c As GridColumn In _columns
                If c.FilterInfo IsNot Nothing AndAlso c.FilterInfo.FilterString.Trim() <> "" Then
                    parts.Add("(" & TranslateCriteria(c.FilterInfo.FilterString) & ")")
                End If
            Next
            For Each kv As KeyValuePair(Of GridColumn, String) In _autoFilter
                Dim dc As DataColumn = DataColumnOf(kv.Key.FieldName)
                If dc Is Nothing OrElse kv.Value = "" Then Continue For
                Dim text As String = kv.Value.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
                parts.Add("(Convert(" & Bracket(dc.ColumnName) & ", 'System.String') LIKE '" & text & "%')")
            Next
            Return String.Join(" AND ", parts.ToArray())
        End Function

        ''' <summary>Turns a criteria text into a DataView filter ("X Is not blank", "X Is blank").</summary>
        Private Shared Function TranslateCriteria(ByVal criteria As String) As String
            ' The stub rewrites only the "Is blank", "Is not blank", "Is null" and "Is not null"
            ' forms. Any other criteria-language text reaches DataView.RowFilter unchanged,
            ' whereas XtraGrid parses its full criteria language.
            Dim s As String = criteria
            s = Regex.Replace(s, "(\[[^\]]+\]|[\w.]+)\s+Is\s+not\s+blank", "(IsNull(Convert($1, 'System.String'), '') <> '')", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(\[[^\]]+\]|[\w.]+)\s+Is\s+blank", "(IsNull(Convert($1, 'System.String'), '') = '')", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(\[[^\]]+\]|[\w.]+)\s+Is\s+not\s+null", "($1 IS NOT NULL)", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "(\[[^\]]+\]|[\w.]+)\s+Is\s+null", "($1 IS NULL)", RegexOptions.IgnoreCase)
            Return s
        End Function

        ''' <summary>Sets the text of a column's cell in the auto filter row (rows whose text starts with it).</summary>
        Public Sub SetAutoFilterValue(ByVal column As GridColumn, ByVal text As String)
            If column Is Nothing Then Return
            If String.IsNullOrEmpty(text) Then
                _autoFilter.Remove(column)
            Else
                _autoFilter(column) = text
            End If
            ApplySortAndFilter()
        End Sub

        Public Sub ClearColumnsFilter()
            _autoFilter.Clear()
            For Each c As GridColumn In _columns
                c.FilterInfo = New ColumnFilterInfo
            Next
            ApplySortAndFilter()
        End Sub

        Public Property ActiveFilterString() As String
            Get
                If _view Is Nothing Then Return ""
                ' The stub returns the DataView's RowFilter expression, including the LIKE clauses
                ' that BuildFilter makes for the auto filter row. XtraGrid returns the filter as
                ' criteria-language text.
                Return _view.RowFilter
            End Get
            Set(ByVal value As String)
                If _view IsNot Nothing Then _view.RowFilter = TranslateCriteria(If(value, ""))
            End Set
        End Property

        Public Sub ClearSorting()
            For Each c As GridColumn In _columns
                c.SortIndex = -1
            Next
            If _view IsNot Nothing Then _view.Sort = ""
        End Sub

        ''' <summary>Recomputes the total summaries the columns ask for.</summary>
        Public Sub UpdateTotalSummary()
            ComputeSummaries()
        End Sub

        Protected Sub ComputeSummaries()
            _summaries.Clear()
            If _view Is Nothing Then
                OnSummariesUpdated()
                Return
            End If
            For Each c As GridColumn In _columns
                If c.SummaryItem.SummaryType = SummaryItemType.None Then Continue For
                Dim fieldName As String = If(c.SummaryItem.FieldName <> "", c.SummaryItem.FieldName, c.FieldName)
                Dim dc As DataColumn = DataColumnOf(fieldName)
                Dim values As New List(Of Object)
                If dc IsNot Nothing Then
                    For i As Integer = 0 To _view.Count - 1
                        Dim v As Object = _view(i)(dc.Ordinal)
                        If v IsNot Nothing AndAlso Not IsDBNull(v) Then values.Add(v)
                    Next
                End If
                Dim total As Object = Aggregate(c.SummaryItem.SummaryType, values)
                If TypeOf total Is Decimal AndAlso dc IsNot Nothing AndAlso c.SummaryItem.SummaryType = SummaryItemType.Sum AndAlso
                   (dc.DataType Is GetType(Double) OrElse dc.DataType Is GetType(Single) OrElse dc.DataType Is GetType(Integer) OrElse dc.DataType Is GetType(Long) OrElse dc.DataType Is GetType(Short)) Then
                    total = Convert.ChangeType(total, If(dc.DataType Is GetType(Single), GetType(Double), If(dc.DataType Is GetType(Double), GetType(Double), GetType(Long))))
                End If
                _summaries(c) = total
            Next
            OnSummariesUpdated()
        End Sub

        Private Shared Function Aggregate(ByVal kind As SummaryItemType, ByVal values As List(Of Object)) As Object
            Select Case kind
                Case SummaryItemType.Count
                    Return values.Count
                Case SummaryItemType.Sum, SummaryItemType.Average
                    Dim total As Decimal = 0
                    For Each v As Object In values
                        Dim d As Decimal
                        If TypeOf v Is IConvertible Then
                            Try
                                d = Convert.ToDecimal(v)
                            Catch ex As Exception
                                d = 0
                            End Try
                        End If
                        total += d
                    Next
                    If kind = SummaryItemType.Average Then Return If(values.Count = 0, 0D, total / values.Count)
                    Return total
                Case SummaryItemType.Min, SummaryItemType.Max
                    Dim best As Object = Nothing
                    For Each v As Object In values
                        If best Is Nothing OrElse (Comparer.Default.Compare(v, best) < 0) = (kind = SummaryItemType.Min) AndAlso Comparer.Default.Compare(v, best) <> 0 Then best = v
                    Next
                    Return best
                Case Else
                    Return Nothing
            End Select
        End Function

        Public Function GetSummaryValue(ByVal column As GridColumn) As Object
            Dim v As Object = Nothing
            _summaries.TryGetValue(column, v)
            Return v
        End Function

        Friend Function GetSummaryText(ByVal column As GridColumn) As String
            Dim v As Object = GetSummaryValue(column)
            If v Is Nothing Then Return ""
            If column.SummaryItem.DisplayFormat <> "" Then
                Try
                    Return String.Format(column.SummaryItem.DisplayFormat, v)
                Catch ex As FormatException
                End Try
            End If
            Return v.ToString()
        End Function

        Protected Overridable Sub OnSummariesUpdated()
        End Sub

        Public Overrides Sub RefreshData()
            ComputeSummaries()
            If _dgv IsNot Nothing Then _dgv.Invalidate()
        End Sub

#End Region

#Region "Behaviour"

        ''' <summary>Copies editability and selection mode onto the DataGridView.</summary>
        Protected Overridable Sub ApplyBehavior()
            If _dgv Is Nothing Then Return
            _dgv.ReadOnly = Not _editable
            _dgv.MultiSelect = _multiSelect
            ' The new item row is the stand-in's own (a bar under the rows and Down on the last
            ' row), not the DataGridView's, so InitNewRow fires once the row exists.
            _dgv.AllowUserToAddRows = False
            If GridControl IsNot Nothing Then GridControl.ShowNewRowBar(CanAddInline(), NewItemRowCaption())
        End Sub

        Private Function CanAddInline() As Boolean
            Return _editable AndAlso AllowInlineNewRow() AndAlso _view IsNot Nothing AndAlso _view.AllowNew
        End Function

        Protected Overridable Function NewItemRowCaption() As String
            Return ""
        End Function

        Protected Overridable Function AllowInlineNewRow() As Boolean
            Return False
        End Function

        ''' <summary>Focuses the grid.</summary>
        Public Sub Focus()
            If _dgv IsNot Nothing AndAlso _dgv.CanFocus Then _dgv.Focus()
        End Sub

        Public ReadOnly Property IsFocusedView() As Boolean
            Get
                Return _dgv IsNot Nothing AndAlso _dgv.Focused
            End Get
        End Property

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub

        Public Sub MoveNext()
            If FocusedRowHandle >= 0 Then FocusedRowHandle = FocusedRowHandle + 1
        End Sub

        Public Sub MovePrev()
            If FocusedRowHandle > 0 Then FocusedRowHandle = FocusedRowHandle - 1
        End Sub

        ''' <summary>Colour rules applied per cell (format conditions, appearances).</summary>
        Protected Overridable Sub FormatCell(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal e As DataGridViewCellFormattingEventArgs)
        End Sub

        Protected Overridable Sub OnGridLayoutChanged()
        End Sub

#End Region

#Region "DataGridView events"

        Private Sub Cm_PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
            CheckFocusChange()
        End Sub

        Private Sub View_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _settingValue > 0 Then Return
            ' The bound table's columns changed (added, removed, cleared): the grid's columns are bound again.
            If e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                If _dgv IsNot Nothing Then _dgv.DataSource = Nothing
                RebuildGridColumns()
            End If
            If e.ListChangedType = ListChangedType.ItemChanged OrElse e.ListChangedType = ListChangedType.ItemAdded OrElse
               e.ListChangedType = ListChangedType.ItemDeleted OrElse e.ListChangedType = ListChangedType.Reset Then
                ComputeSummaries()
            End If
        End Sub

        Private Sub Dgv_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            CheckFocusChange()
        End Sub

        Private Sub Dgv_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            _editRow = e.RowIndex
            _editCol = e.ColumnIndex
            _editOrig = _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        End Sub

        Private Sub Dgv_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If _settingValue > 0 OrElse _quiet > 0 OrElse e.RowIndex < 0 Then Return
            Dim c As GridColumn = ColumnOf(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim v As Object = _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            If e.RowIndex = _editRow AndAlso e.ColumnIndex = _editCol Then
                Dim same As Boolean = Object.Equals(_editOrig, v)
                _editRow = -1
                If same Then Return
            End If
            If e.RowIndex < _view.Count Then _editedRow = _view(e.RowIndex).Row
            ComputeSummaries()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(HandleOfIndex(e.RowIndex), c, v))
        End Sub

        Private Sub Dgv_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _dgv.CurrentCell Is Nothing OrElse Not _dgv.IsCurrentCellDirty Then Return
            If TypeOf _dgv.CurrentCell Is DataGridViewCheckBoxCell Then
                Dim c As GridColumn = ColumnOf(_dgv.CurrentCell.ColumnIndex)
                Dim v As Object = _dgv.CurrentCell.EditedFormattedValue
                If c IsNot Nothing Then RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(FocusedRowHandle, c, v))
                _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private _editingControl As Control

        Private Sub Dgv_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
            If _editingControl IsNot Nothing Then RemoveHandler _editingControl.TextChanged, AddressOf EditingControl_TextChanged
            If TypeOf _editingControl Is ComboBox AndAlso TypeOf CType(_editingControl, ComboBox).Tag Is ComboEditColumn Then
                CType(CType(_editingControl, ComboBox).Tag, ComboEditColumn).Detach(CType(_editingControl, ComboBox))
            End If
            _editingControl = e.Control
            If TypeOf e.Control Is ComboBox AndAlso _dgv.CurrentCell IsNot Nothing AndAlso TypeOf _dgv.Columns(_dgv.CurrentCell.ColumnIndex) Is ComboEditColumn Then
                CType(_dgv.Columns(_dgv.CurrentCell.ColumnIndex), ComboEditColumn).Attach(CType(e.Control, ComboBox))
            End If
            If _editingControl IsNot Nothing Then AddHandler _editingControl.TextChanged, AddressOf EditingControl_TextChanged
        End Sub

        Private Sub EditingControl_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _dgv Is Nothing OrElse Not _dgv.IsCurrentCellInEditMode OrElse _dgv.CurrentCell Is Nothing Then Return
            Dim c As GridColumn = ColumnOf(_dgv.CurrentCell.ColumnIndex)
            If c Is Nothing Then Return
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(FocusedRowHandle, c, CType(sender, Control).Text))
        End Sub

        ''' <summary>The user (or code through the DataGridView) leaves a row: ValidateRow may keep the focus in it.</summary>
        Private Sub Dgv_RowLeaving(ByVal sender As Object, ByVal e As CancelEventArgs)
            If _quiet > 0 Then Return
            If Not ValidateCurrentRow() Then e.Cancel = True
        End Sub

        Private Sub Dgv_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.Exception IsNot Nothing Then
                _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = e.Exception.Message
            End If
            If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 OrElse (e.Context And DataGridViewDataErrorContexts.Parsing) <> 0 Then e.Cancel = True
        End Sub

        Private Sub Dgv_UserAddedRow(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs)
            CheckFocusChange()
            OnInitNewRow(GridControl.NewItemRowHandle)
        End Sub

        Private Sub Dgv_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _quiet > 0 Then Return
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(System.ComponentModel.CollectionChangeAction.Refresh, FocusedRowHandle))
        End Sub

        Private Sub Dgv_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim c As GridColumn = ColumnOf(e.ColumnIndex)
            If c Is Nothing Then Return
            If c.GridColumnControl IsNot Nothing AndAlso c.GridColumnControl.DataPropertyName = "" AndAlso Not TypeOf c.GridColumnControl Is DataGridViewCheckBoxColumn Then
                ' Unbound column (no such field): nothing to show.
                If e.Value Is Nothing Then e.Value = ""
            End If
            FormatCell(HandleOfIndex(e.RowIndex), c, e)
        End Sub

        Private Sub Dgv_ColumnWidthChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs)
            Dim c As GridColumn = TryCast(e.Column.Tag, GridColumn)
            If c IsNot Nothing AndAlso e.Column.Visible AndAlso e.Column.AutoSizeMode <> DataGridViewAutoSizeColumnMode.Fill Then c.StoredWidth = e.Column.Width
            OnGridLayoutChanged()
        End Sub

        Private Sub Dgv_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs)
            OnGridLayoutChanged()
        End Sub

        Private Sub Dgv_Sorted(ByVal sender As Object, ByVal e As EventArgs)
            CheckFocusChange()
        End Sub

        Private Sub Dgv_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If e.Handled Then Return
            ' Down on the last row opens the new item row, as in the view being stood in for.
            If e.KeyCode = Keys.Down AndAlso e.Modifiers = Keys.None AndAlso CanAddInline() AndAlso
               FocusedRowHandle = RowCount - 1 AndAlso PendingIndex() < 0 Then
                AddNewRow()
                e.Handled = True
            End If
        End Sub

        Private Sub Dgv_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub

        Private Sub Dgv_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub

        Private Sub Dgv_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Private Sub Dgv_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Private Sub Dgv_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub

        Private Sub Dgv_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub

        Private Sub Dgv_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent GotFocus(Me, e)
        End Sub

        Private Sub Dgv_LostFocus(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent LostFocus(Me, e)
        End Sub

        ''' <summary>
        ''' The focus goes to a control outside the grid (not to its own cell editor): the edited row is validated and
        ''' saved, as the view does when the user clicks outside it; a row ValidateRow refuses keeps the focus. Mono also
        ''' validates the grid when a form is shown or activated (the focus passes through the grid control on its way
        ''' back to the grid), so a new row nothing was typed in is left as it is (the point of sale's next line).
        ''' </summary>
        Private Sub Dgv_Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
            If _quiet > 0 Then Return
            Dim rv As DataRowView = GetRowView(FocusedRowHandle)
            If rv IsNot Nothing AndAlso rv.IsNew AndAlso _editedRow IsNot rv.Row Then Return
            If Not UpdateCurrentRow() Then e.Cancel = True
        End Sub

        ''' <summary>Focuses the clicked row before a cell button raises its editor's ButtonClick.</summary>
        Friend Sub FocusCell(ByVal rowIndex As Integer, ByVal columnIndex As Integer)
            Dim c As GridColumn = ColumnOf(columnIndex)
            If c IsNot Nothing Then _focusedColumn = c
            Dim h As Integer = HandleOfIndex(rowIndex)
            If h <> FocusedRowHandle AndAlso Not ValidateCurrentRow() Then Return
            MoveTo(rowIndex)
        End Sub

#End Region

    End Class

End Namespace

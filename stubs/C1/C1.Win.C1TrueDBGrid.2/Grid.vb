' Stand-in for C1.Win.C1TrueDBGrid.C1TrueDBGrid: a DataGridView that shows and edits its DataSource with C1's rows, columns, splits and events.
Imports System.ComponentModel

Namespace C1.Win.C1TrueDBGrid

    ''' <summary>
    ''' The grid. Row is the index of the current row in the (sorted, filtered) rows shown, Col the
    ''' index of the current column in Columns; Bookmark is the same row index.
    ''' </summary>
    Public Class C1TrueDBGrid
        Inherits UserControl
        Implements ISupportInitialize, IColumnHost

        Private ReadOnly _dgv As New C1GridView
        Private ReadOnly _filterBar As New C1GridView
        Private ReadOnly _captionLabel As New Label
        Private ReadOnly _columns As C1DataColumnCollection
        Private ReadOnly _splits As New SplitCollection
        Private ReadOnly _selectedRows As New SelectedRowCollection
        Private ReadOnly _styles As New GridStyleCollection
        Private ReadOnly _headingStyle As New Style
        Private ReadOnly _images As New GridImages
        Private ReadOnly _previewInfo As New PreviewInfo
        Private ReadOnly _printInfo As PrintInfo
        Private ReadOnly _rowDivider As New GridLines
        Private ReadOnly _vScroll As New GridScrollBar
        Private _dataSource As Object
        Private _table As DataTable
        Private _view As System.Data.DataView
        Private _shown As New ShownRows
        Private _cm As CurrencyManager
        Private _quiet As Integer
        Private _lastRow As Integer = -1
        Private _lastCol As Integer = -1
        Private _caption As String = ""
        Private _filterBarOn As Boolean
        Private _allowUpdate As Boolean = True
        Private _allowAddNew As Boolean
        Private _allowDelete As Boolean
        Private _marquee As MarqueeEnum = MarqueeEnum.DottedCellBorder
        Private _multiSelect As MultiSelectEnum = MultiSelectEnum.Simple
        Private _addedRow As DataRowView
        Private ReadOnly _newRowBar As New LinkLabel
        Private _rowDirty As Boolean
        Private _rowWasNew As Boolean
        Private _editOld As Object
        Private _syncingFilter As Boolean

        Public Event RowColChange As RowColChangeEventHandler
        Public Event BeforeColUpdate As BeforeColUpdateEventHandler
        Public Event AfterColUpdate As ColEventHandler
        Public Event BeforeInsert As CancelEventHandler
        Public Event AfterInsert As EventHandler
        Public Event BeforeDelete As CancelEventHandler
        Public Event AfterDelete As EventHandler
        Public Event BeforeUpdate As CancelEventHandler
        Public Event AfterUpdate As EventHandler
        Public Event SelChange As CancelEventHandler
        Public Event FilterChange As EventHandler

        Public Sub New()
            _columns = New C1DataColumnCollection(Me)
            _columns.Changed = Sub() RebuildColumns()
            _printInfo = New PrintInfo(Me)
            Dim split As New Split(_columns, Function() RowCount)
            split.Changed = Sub() ApplyStyles()
            _splits.Add(split)
            _selectedRows.Changed = Sub() _dgv.Invalidate()
            AddHandler _headingStyle.Changed, Sub(s, e) ApplyStyles()
            BindingContext = New BindingContext

            _dgv.Dock = DockStyle.Fill
            _dgv.AutoGenerateColumns = False
            _dgv.AllowUserToAddRows = False
            _dgv.AllowUserToDeleteRows = False
            _dgv.AllowUserToResizeRows = False
            _dgv.RowHeadersWidth = 22
            _dgv.BackgroundColor = SystemColors.Window
            _dgv.BorderStyle = System.Windows.Forms.BorderStyle.None
            _dgv.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            _dgv.SelectionMode = DataGridViewSelectionMode.CellSelect
            _dgv.MultiSelect = False
            _filterBar.Dock = DockStyle.Top
            _filterBar.Height = 24
            _filterBar.ColumnHeadersVisible = False
            _filterBar.AllowUserToAddRows = False
            _filterBar.AllowUserToDeleteRows = False
            _filterBar.AllowUserToResizeRows = False
            _filterBar.AllowUserToResizeColumns = False
            _filterBar.ScrollBars = ScrollBars.None
            _filterBar.RowHeadersWidth = 22
            _filterBar.BackgroundColor = SystemColors.Info
            _filterBar.TabStop = False
            _filterBar.Visible = False
            _captionLabel.Dock = DockStyle.Top
            _captionLabel.Height = 18
            _captionLabel.TextAlign = ContentAlignment.MiddleCenter
            _captionLabel.Visible = False
            _captionLabel.Font = New Font(Font, FontStyle.Bold)
            _newRowBar.Dock = DockStyle.Bottom
            _newRowBar.Height = 20
            _newRowBar.Text = "Haga clic aquí para añadir una fila"
            _newRowBar.TextAlign = ContentAlignment.MiddleLeft
            _newRowBar.Visible = False
            _newRowBar.TabStop = False
            AddHandler _newRowBar.LinkClicked, Sub(s, e) RequestInsert()
            Controls.Add(_dgv)
            Controls.Add(_newRowBar)
            Controls.Add(_filterBar)
            Controls.Add(_captionLabel)
            Size = New Size(300, 150)

            AddHandler _dgv.CurrentCellChanged, AddressOf Dgv_CurrentCellChanged
            AddHandler _dgv.CellBeginEdit, AddressOf Dgv_CellBeginEdit
            AddHandler _dgv.CellValidating, AddressOf Dgv_CellValidating
            AddHandler _dgv.CellValueChanged, AddressOf Dgv_CellValueChanged
            AddHandler _dgv.CurrentCellDirtyStateChanged, AddressOf Dgv_CurrentCellDirtyStateChanged
            AddHandler _dgv.RowLeaving, AddressOf Dgv_RowLeaving
            AddHandler _dgv.DataError, AddressOf Dgv_DataError
            AddHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler _dgv.CellPainting, AddressOf Dgv_CellPainting
            AddHandler _dgv.CellClick, AddressOf Dgv_CellClick
            AddHandler _dgv.MouseDown, AddressOf Dgv_RecordSelectorClick
            AddHandler _dgv.EditingControlShowing, AddressOf Dgv_EditingControlShowing
            AddHandler _dgv.Leave, AddressOf Dgv_Leave
            AddHandler _dgv.ColumnWidthChanged, Sub(s, e) LayoutFilterBar()
            AddHandler _dgv.ColumnDisplayIndexChanged, Sub(s, e) LayoutFilterBar()
            AddHandler _dgv.Scroll, Sub(s, e) LayoutFilterBar()
            AddHandler _dgv.Click, Sub(s, e) OnClick(e)
            AddHandler _dgv.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler _dgv.KeyDown, AddressOf Dgv_KeyDown
            AddHandler _dgv.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler _dgv.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler _dgv.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler _dgv.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler _filterBar.CellValueChanged, AddressOf FilterBar_CellValueChanged
            AddHandler _filterBar.CurrentCellDirtyStateChanged, Sub(s, e) If _filterBar.IsCurrentCellDirty Then _filterBar.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        ''' <summary>The DataGridView that shows the grid.</summary>
        Public ReadOnly Property InnerGrid() As DataGridView
            Get
                Return _dgv
            End Get
        End Property

#Region "Data"

        ''' <summary>The DataTable (or DataView/DataSet) shown; setting it re-creates the columns from its fields.</summary>
        <DefaultValue(CType(Nothing, Object))>
        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Bind(False)
            End Set
        End Property

        Public Property DataMember As String = ""

        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String, ByVal holdFields As Boolean)
            _dataSource = dataSource
            Me.DataMember = If(dataMember, "")
            Bind(holdFields)
        End Sub

        ''' <summary>Binds the data again; holdFields keeps the columns as they are.</summary>
        Public Sub Rebind(ByVal holdFields As Boolean)
            Bind(holdFields)
        End Sub

        Public Sub Rebind()
            Bind(False)
        End Sub

        ''' <summary>Removes all columns (the next binding creates them from the data).</summary>
        Public Sub ClearFields()
            _columns.Clear()
        End Sub

        Private Sub Bind(ByVal holdFields As Boolean)
            _quiet += 1
            Try
                If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf Cm_PositionChanged
                If _view IsNot Nothing Then RemoveHandler _view.ListChanged, AddressOf View_ListChanged
                _cm = Nothing
                _table = Nothing
                _view = Nothing
                Dim src As Object = _dataSource
                If TypeOf src Is DataSet Then
                    Dim ds As DataSet = CType(src, DataSet)
                    If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then
                        src = ds.Tables(DataMember)
                    ElseIf ds.Tables.Count > 0 Then
                        src = ds.Tables(0)
                    End If
                End If
                If TypeOf src Is DataTable Then
                    _table = CType(src, DataTable)
                    _view = New System.Data.DataView(_table)
                ElseIf TypeOf src Is System.Data.DataView Then
                    _view = CType(src, System.Data.DataView)
                    _table = _view.Table
                End If
                _selectedRows.Clear()
                If Not holdFields OrElse _columns.Count = 0 Then
                    _columns.Changed = Nothing
                    _columns.Clear()
                    If _table IsNot Nothing Then
                        For Each dc As DataColumn In _table.Columns
                            Dim c As New C1DataColumn
                            c.Caption = dc.ColumnName
                            c.DataField = dc.ColumnName
                            _columns.Add(c)
                        Next
                    End If
                    _columns.Changed = Sub() RebuildColumns()
                End If
                _shown = New ShownRows With {.View = _view}
                If _view IsNot Nothing Then AddHandler _view.ListChanged, AddressOf View_ListChanged
                ApplyFilter()
                RebuildColumns()
                If _view IsNot Nothing Then
                    _cm = CType(BindingContext(_shown), CurrencyManager)
                    AddHandler _cm.PositionChanged, AddressOf Cm_PositionChanged
                End If
                ApplyBehavior()
            Finally
                _quiet -= 1
            End Try
            _lastRow = -1
            CheckRowColChange()
            LayoutFilterBar()
        End Sub

        Private Function DataColumnOf(ByVal column As C1DataColumn) As DataColumn
            If _table Is Nothing OrElse column Is Nothing OrElse column.DataField = "" Then Return Nothing
            If _table.Columns.Contains(column.DataField) Then Return _table.Columns(column.DataField)
            Return Nothing
        End Function

        ''' <summary>Number of data rows (the add-new row not counted).</summary>
        Public ReadOnly Property RowCount() As Integer
            Get
                If _view Is Nothing Then Return 0
                Dim n As Integer = _shown.Count
                If n > 0 AndAlso _shown(n - 1).IsNew Then n -= 1
                Return n
            End Get
        End Property

        Private Function RowView(ByVal row As Integer) As DataRowView
            If _view Is Nothing OrElse row < 0 OrElse row >= _shown.Count Then Return Nothing
            Return _shown(row)
        End Function

        Friend Function GetCellValue(ByVal row As Integer, ByVal column As C1DataColumn) As Object Implements IColumnHost.GetCellValue
            Dim rv As DataRowView = RowView(row)
            Dim dc As DataColumn = DataColumnOf(column)
            If rv Is Nothing OrElse dc Is Nothing Then Return Nothing
            Return rv(dc.Ordinal)
        End Function

        Friend Sub SetCellValue(ByVal row As Integer, ByVal column As C1DataColumn, ByVal value As Object) Implements IColumnHost.SetCellValue
            Dim rv As DataRowView = RowView(row)
            Dim dc As DataColumn = DataColumnOf(column)
            If rv Is Nothing OrElse dc Is Nothing Then Return
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso dc.DataType IsNot GetType(String)) Then value = DBNull.Value
            rv(dc.Ordinal) = value
            _dgv.InvalidateRow(Math.Min(row, Math.Max(0, _dgv.Rows.Count - 1)))
        End Sub

        ''' <summary>The bound row (a DataRowView) at a row index, e.g. grid(grid.Bookmark).</summary>
        Default Public ReadOnly Property Item(ByVal row As Integer) As Object
            Get
                Return RowView(row)
            End Get
        End Property

        ''' <summary>The value at a row and column (index or name); settable.</summary>
        Default Public Property Item(ByVal row As Integer, ByVal col As Object) As Object
            Get
                Dim c As C1DataColumn = ColumnOf(col)
                Dim v As Object = GetCellValue(row, c)
                Return If(v, DBNull.Value)
            End Get
            Set(ByVal value As Object)
                SetCellValue(row, ColumnOf(col), value)
            End Set
        End Property

        Private Function ColumnOf(ByVal col As Object) As C1DataColumn
            If TypeOf col Is C1DataColumn Then Return CType(col, C1DataColumn)
            If TypeOf col Is String Then Return _columns(CStr(col))
            Return _columns(CInt(col))
        End Function

        Public ReadOnly Property Columns() As C1DataColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property Splits() As SplitCollection
            Get
                Return _splits
            End Get
        End Property

        Public ReadOnly Property SelectedRows() As SelectedRowCollection
            Get
                Return _selectedRows
            End Get
        End Property

        ''' <summary>The visible columns in display order (used for printing).</summary>
        Friend Function VisibleDataColumns() As List(Of C1DataColumn)
            Return _columns.Where(Function(c) c.Display.Visible).OrderBy(Function(c) If(c.GridColumn Is Nothing, 0, c.GridColumn.DisplayIndex)).ToList()
        End Function

#End Region

#Region "Current row and column"

        Private ReadOnly Property CurrentRowForColumns() As Integer Implements IColumnHost.CurrentRow
            Get
                Return Row
            End Get
        End Property

        ''' <summary>Index of the current row (RowCount on the add-new row).</summary>
        Public Property Row() As Integer
            Get
                If _dgv.CurrentCell IsNot Nothing AndAlso _dgv.DataSource Is _shown AndAlso _view IsNot Nothing Then Return _dgv.CurrentCell.RowIndex
                If _cm IsNot Nothing AndAlso _cm.Position >= 0 Then Return _cm.Position
                Return 0
            End Get
            Set(ByVal value As Integer)
                MoveToRow(value, -1)
            End Set
        End Property

        ''' <summary>Index in Columns of the current column.</summary>
        Public Property Col() As Integer
            Get
                If _dgv.CurrentCell IsNot Nothing Then
                    Dim c As C1DataColumn = TryCast(_dgv.Columns(_dgv.CurrentCell.ColumnIndex).Tag, C1DataColumn)
                    If c IsNot Nothing Then Return _columns.IndexOf(c)
                End If
                Return 0
            End Get
            Set(ByVal value As Integer)
                MoveToRow(Row, value)
            End Set
        End Property

        Public Property Bookmark() As Object
            Get
                Return Row
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then Return
                Row = CInt(value)
            End Set
        End Property

        Public Function RowBookmark(ByVal row As Integer) As Integer
            Return row
        End Function

        Private Sub MoveToRow(ByVal row As Integer, ByVal col As Integer)
            If _view Is Nothing Then Return
            Dim maxRow As Integer = _dgv.Rows.Count - 1
            If row < 0 OrElse row > maxRow Then Return
            Dim colIndex As Integer = -1
            If col >= 0 AndAlso col < _columns.Count AndAlso _columns(col).GridColumn IsNot Nothing AndAlso _columns(col).GridColumn.Visible Then
                colIndex = _columns(col).GridColumn.Index
            ElseIf _dgv.CurrentCell IsNot Nothing AndAlso _dgv.Columns(_dgv.CurrentCell.ColumnIndex).Visible Then
                colIndex = _dgv.CurrentCell.ColumnIndex
            Else
                Dim first As DataGridViewColumn = _dgv.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
                If first IsNot Nothing Then colIndex = first.Index
            End If
            Try
                If colIndex >= 0 Then
                    _dgv.CurrentCell = _dgv.Rows(row).Cells(colIndex)
                ElseIf _cm IsNot Nothing AndAlso row < _cm.Count Then
                    _cm.Position = row
                End If
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: " & ex.Message)
            End Try
            CheckRowColChange()
        End Sub

        Public Sub MoveFirst()
            Row = 0
        End Sub

        Public Sub MoveLast()
            If RowCount > 0 Then Row = RowCount - 1
        End Sub

        Public Sub MoveNext()
            If Row < RowCount - 1 Then Row = Row + 1
        End Sub

        Public Sub MovePrevious()
            If Row > 0 Then Row = Row - 1
        End Sub

        Public Sub MoveRelative(ByVal offset As Integer)
            Row = Math.Max(0, Math.Min(RowCount - 1, Row + offset))
        End Sub

        Private Sub CheckRowColChange()
            ' An empty grid has no current cell, so it changes none.
            If _quiet > 0 OrElse RowCount = 0 Then Return
            Dim r As Integer = Row
            Dim c As Integer = Col
            If r = _lastRow AndAlso c = _lastCol Then Return
            Dim lr As Integer = _lastRow
            Dim lc As Integer = _lastCol
            _lastRow = r
            _lastCol = c
            RaiseEvent RowColChange(Me, New RowColChangeEventArgs(lr, lc))
        End Sub

        Private Sub Cm_PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
            CheckRowColChange()
        End Sub

        Private Sub Dgv_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            CheckRowColChange()
        End Sub

#End Region

#Region "Columns on the DataGridView"

        Private Sub OnColumnChanged(ByVal column As C1DataColumn, ByVal structural As Boolean) Implements IColumnHost.OnColumnChanged
            If structural Then
                RebuildColumns()
            Else
                UpdateGridColumn(column)
            End If
        End Sub

        Private Sub RebuildColumns()
            _quiet += 1
            Dim row As Integer = If(_dgv.CurrentCell IsNot Nothing, _dgv.CurrentCell.RowIndex, -1)
            Try
                If _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
                _dgv.DataSource = Nothing
                _dgv.ScrollToFirstColumn()
                _dgv.Columns.Clear()
                For Each c As C1DataColumn In _columns
                    Dim gc As DataGridViewColumn = CreateGridColumn(c)
                    c.GridColumn = gc
                    _dgv.Columns.Add(gc)
                    UpdateGridColumn(c)
                Next
                _dgv.DataSource = If(_view Is Nothing, Nothing, _shown)
                ApplyStyles()
                If row >= 0 AndAlso row < _dgv.Rows.Count Then MoveToRow(row, -1)
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: " & ex.Message)
            Finally
                _quiet -= 1
            End Try
            LayoutFilterBar()
        End Sub

        Private Function CreateGridColumn(ByVal c As C1DataColumn) As DataGridViewColumn
            Dim data As DataColumn = DataColumnOf(c)
            Dim gc As DataGridViewColumn
            If c.DropDown IsNot Nothing AndAlso c.DropDown.DataView IsNot Nothing Then
                Dim cb As New DataGridViewComboBoxColumn
                Dim dd As C1TrueDBDropdown = c.DropDown
                cb.DataSource = dd.DataView
                cb.ValueMember = If(dd.DataField <> "", dd.DataField, c.DataField)
                cb.DisplayMember = If(dd.ValueTranslate AndAlso dd.ListField <> "", dd.ListField, cb.ValueMember)
                cb.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
                cb.DisplayStyleForCurrentCellOnly = True
                gc = cb
            ElseIf c.ValueItems.Presentation = PresentationEnum.CheckBox OrElse (data IsNot Nothing AndAlso data.DataType Is GetType(Boolean)) Then
                Dim chk As New DataGridViewCheckBoxColumn
                If data IsNot Nothing AndAlso data.DataType IsNot GetType(Boolean) Then
                    chk.TrueValue = 1
                    chk.FalseValue = 0
                End If
                gc = chk
            Else
                gc = New DataGridViewTextBoxColumn
            End If
            gc.Name = If(c.DataField <> "", c.DataField, c.Caption)
            If data IsNot Nothing Then
                gc.DataPropertyName = data.ColumnName
                gc.SortMode = DataGridViewColumnSortMode.Automatic
            Else
                gc.SortMode = DataGridViewColumnSortMode.NotSortable
            End If
            gc.Tag = c
            gc.Width = c.Display.StoredWidth
            Return gc
        End Function

        Private Sub UpdateGridColumn(ByVal c As C1DataColumn)
            Dim gc As DataGridViewColumn = c.GridColumn
            If gc Is Nothing OrElse gc.DataGridView Is Nothing Then Return
            Try
                gc.HeaderText = c.Caption
                gc.Visible = c.Display.Visible
                gc.ReadOnly = c.Display.Locked
                gc.DefaultCellStyle.Format = c.NetFormat()
                Dim fallback As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft
                Dim data As DataColumn = DataColumnOf(c)
                If data IsNot Nothing AndAlso (data.DataType Is GetType(Decimal) OrElse data.DataType Is GetType(Double) OrElse data.DataType Is GetType(Integer) OrElse data.DataType Is GetType(Single) OrElse data.DataType Is GetType(Long)) Then fallback = DataGridViewContentAlignment.MiddleRight
                gc.DefaultCellStyle.Alignment = c.Display.Style.Alignment(fallback)
                If Not c.Display.Style.BackColor.IsEmpty Then gc.DefaultCellStyle.BackColor = c.Display.Style.BackColor
                If Not c.Display.Style.ForeColor.IsEmpty Then gc.DefaultCellStyle.ForeColor = c.Display.Style.ForeColor
                If c.Display.Style.Font IsNot Nothing Then gc.DefaultCellStyle.Font = c.Display.Style.Font
                gc.HeaderCell.Style.Alignment = c.Display.HeadingStyle.Alignment(DataGridViewContentAlignment.MiddleLeft)
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: " & ex.Message)
            End Try
            LayoutFilterBar()
        End Sub

#End Region

#Region "Behaviour and styles"

        Public Property AllowUpdate() As Boolean
            Get
                Return _allowUpdate
            End Get
            Set(ByVal value As Boolean)
                _allowUpdate = value
                ApplyBehavior()
            End Set
        End Property

        Public Property AllowAddNew() As Boolean
            Get
                Return _allowAddNew
            End Get
            Set(ByVal value As Boolean)
                _allowAddNew = value
                ApplyBehavior()
            End Set
        End Property

        Public Property AllowDelete() As Boolean
            Get
                Return _allowDelete
            End Get
            Set(ByVal value As Boolean)
                _allowDelete = value
                ApplyBehavior()
            End Set
        End Property

        Public Property MarqueeStyle() As MarqueeEnum
            Get
                Return _marquee
            End Get
            Set(ByVal value As MarqueeEnum)
                _marquee = value
                ApplyBehavior()
            End Set
        End Property

        Public Property MultiSelect() As MultiSelectEnum
            Get
                Return _multiSelect
            End Get
            Set(ByVal value As MultiSelectEnum)
                _multiSelect = value
                ApplyBehavior()
            End Set
        End Property

        ''' <summary>Shows a row of filter boxes above the rows.</summary>
        Public Property FilterBar() As Boolean
            Get
                Return _filterBarOn
            End Get
            Set(ByVal value As Boolean)
                _filterBarOn = value
                _filterBar.Visible = value
                LayoutFilterBar()
            End Set
        End Property

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                ApplyStyles()
            End Set
        End Property

        Public Property RecordSelectors() As Boolean
            Get
                Return _dgv.RowHeadersVisible
            End Get
            Set(ByVal value As Boolean)
                _dgv.RowHeadersVisible = value
                LayoutFilterBar()
            End Set
        End Property

        Public Property RowHeight() As Integer
            Get
                Return _dgv.RowTemplate.Height
            End Get
            Set(ByVal value As Integer)
                If value <= 0 Then Return
                ' Mono's DataGridView draws no text in a row lower than the font and its padding.
                value = Math.Max(value, _dgv.Font.Height + 5)
                _dgv.RowTemplate.Height = value
                For Each r As DataGridViewRow In _dgv.Rows
                    r.Height = value
                Next
            End Set
        End Property

        Public Property AllowColMove() As Boolean
            Get
                Return _dgv.AllowUserToOrderColumns
            End Get
            Set(ByVal value As Boolean)
                _dgv.AllowUserToOrderColumns = value
            End Set
        End Property

        Public Property AllowRowSizing() As RowSizingEnum
            Get
                ' IndividualRows reads back as AllRows, and either value lets the DataGridView
                ' resize rows one at a time; in C1, AllRows resizes every row together.
                Return If(_dgv.AllowUserToResizeRows, RowSizingEnum.AllRows, RowSizingEnum.None)
            End Get
            Set(ByVal value As RowSizingEnum)
                _dgv.AllowUserToResizeRows = value <> RowSizingEnum.None
            End Set
        End Property

        Public Property SpringMode() As Boolean
            Get
                Return _dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End Get
            Set(ByVal value As Boolean)
                _dgv.AutoSizeColumnsMode = If(value, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            End Set
        End Property

        Public Property CellTips() As CellTipEnum
            Get
                ' Anchored and ShowAlways read back as Floating, because only the DataGridView's
                ' on/off tool tips are kept; C1 returns the value that was set and places the tips
                ' according to it.
                Return If(_dgv.ShowCellToolTips, CellTipEnum.Floating, CellTipEnum.NoCellTips)
            End Get
            Set(ByVal value As CellTipEnum)
                _dgv.ShowCellToolTips = value <> CellTipEnum.NoCellTips
            End Set
        End Property

        Public Property TabAction() As TabActionEnum
            Get
                ' GridNavigation and GridColumnNavigation read back as ColumnNavigation, because
                ' only the DataGridView's StandardTab is set, so Tab moves between cells the same
                ' way under all three; C1 handles each value differently at the end of a row.
                Return If(_dgv.StandardTab, TabActionEnum.ControlNavigation, TabActionEnum.ColumnNavigation)
            End Get
            Set(ByVal value As TabActionEnum)
                _dgv.StandardTab = value = TabActionEnum.ControlNavigation
            End Set
        End Property

        ''' <summary>
        ''' The values from here to EmptyRows are only stored and change nothing in the grid.
        ''' Header-click sorting stays on when AllowSort is False, the filter bar still filters when
        ''' AllowFilter is False, and no footer row, extended column, grouped or hierarchical view,
        ''' or FetchRowStyle event appears, all of which C1 provides for these settings.
        ''' </summary>
        Public Property AllowArrows As Boolean = True
        Public Property AllowColSelect As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowUpdateOnBlur As Boolean = True
        Public Property CaptionHeight As Integer = 18
        Public Property CellTipsDelay As Integer
        Public Property ColumnFooters As Boolean
        Public Property DataView As DataViewEnum = DataViewEnum.Normal
        Public Property ExtendRightColumn As Boolean
        Public Property FetchRowStyles As Boolean
        Public Property GroupByCaption As String = ""
        Public Property LinesPerRow As Integer = 1
        Public Property MaintainRowCurrency As Boolean
        Public Property PictureHeaderRow As Image
        Public Property RowSubDividerColor As Color
        Public Property ViewCaptionWidth As Integer
        Public Property ViewColumnWidth As Integer
        Public Property EmptyRows As Boolean

        ''' <summary>The designer's serialized layout (kept; the columns come from the data).</summary>
        Public Property PropBag As String = ""

        Public ReadOnly Property HeadingStyle() As Style
            Get
                Return _headingStyle
            End Get
        End Property

        Public ReadOnly Property Styles() As GridStyleCollection
            Get
                Return _styles
            End Get
        End Property

        Public ReadOnly Property Images() As GridImages
            Get
                Return _images
            End Get
        End Property

        Public ReadOnly Property PreviewInfo() As PreviewInfo
            Get
                Return _previewInfo
            End Get
        End Property

        Public ReadOnly Property PrintInfo() As PrintInfo
            Get
                Return _printInfo
            End Get
        End Property

        Public ReadOnly Property RowDivider() As GridLines
            Get
                Return _rowDivider
            End Get
        End Property

        Public ReadOnly Property VScrollBar() As GridScrollBar
            Get
                Return _vScroll
            End Get
        End Property

        Private Sub ApplyBehavior()
            _dgv.ReadOnly = Not _allowUpdate
            _dgv.AllowUserToAddRows = False
            _newRowBar.Visible = _allowAddNew AndAlso _view IsNot Nothing AndAlso _view.AllowNew
            ' Rows are deleted by the stand-in (Delete key) so BeforeDelete can cancel on every runtime.
            _dgv.AllowUserToDeleteRows = False
            ' Only the two HighlightRow styles change anything, switching to full-row selection.
            ' Every other MarqueeStyle, NoMarquee and FloatingEditor included, looks like the
            ' default cell selection, while C1 draws each style its own way.
            _dgv.SelectionMode = If(_marquee = MarqueeEnum.HighlightRow OrElse _marquee = MarqueeEnum.HighlightRowRaiseCell,
                                    DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
        End Sub

        ''' <summary>Copies the split's and grid's styles onto the DataGridView.</summary>
        Private Sub ApplyStyles()
            ' Only the first split is read and one pane is shown, whereas C1 shows each split as a
            ' pane of its own.
            Dim s As Split = _splits(0)
            s.StyleValue.ApplyTo(_dgv.DefaultCellStyle)
            If Not s.HeadingStyleValue.BackColor.IsEmpty OrElse Not _headingStyle.BackColor.IsEmpty Then _dgv.EnableHeadersVisualStyles = False
            _headingStyle.ApplyTo(_dgv.ColumnHeadersDefaultCellStyle)
            s.HeadingStyleValue.ApplyTo(_dgv.ColumnHeadersDefaultCellStyle)
            If Not s.RecordSelectorStyleValue.BackColor.IsEmpty Then _dgv.RowHeadersDefaultCellStyle.BackColor = s.RecordSelectorStyleValue.BackColor
            s.HighLightRowStyleValue.ApplyTo(_dgv.DefaultCellStyle, True)
            Dim caption As String = If(_caption <> "", _caption, s.Caption)
            _captionLabel.Text = caption
            _captionLabel.Visible = caption <> ""
            If Not s.CaptionStyleValue.BackColor.IsEmpty Then _captionLabel.BackColor = s.CaptionStyleValue.BackColor
            If Not s.CaptionStyleValue.ForeColor.IsEmpty Then _captionLabel.ForeColor = s.CaptionStyleValue.ForeColor
            If s.CaptionStyleValue.Font IsNot Nothing Then _captionLabel.Font = s.CaptionStyleValue.Font
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyStyles()
            ApplyBehavior()
        End Sub

        Public Sub RefreshRow()
            If _dgv.CurrentCell IsNot Nothing Then _dgv.InvalidateRow(_dgv.CurrentCell.RowIndex)
        End Sub

        Public Sub RefreshRow(ByVal row As Integer)
            If row >= 0 AndAlso row < _dgv.Rows.Count Then _dgv.InvalidateRow(row)
        End Sub

        Public Sub RefreshCol()
            If _dgv.CurrentCell IsNot Nothing Then _dgv.InvalidateColumn(_dgv.CurrentCell.ColumnIndex)
        End Sub

        Public Sub RefreshCol(ByVal col As Integer)
            If col >= 0 AndAlso col < _columns.Count AndAlso _columns(col).GridColumn IsNot Nothing Then _dgv.InvalidateColumn(_columns(col).GridColumn.Index)
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            _dgv.Invalidate()
        End Sub

        ''' <summary>Reads column captions from a layout file: elements with DataField and Caption attributes.</summary>
        Public Sub LoadLayout(ByVal fileName As String)
            ' Only the captions of columns already present are taken from the file; C1's
            ' LoadLayout restores the whole layout that SaveLayout wrote, including columns,
            ' splits and styles.
            If Not IO.File.Exists(fileName) Then Throw New IO.FileNotFoundException("No se encuentra el diseño.", fileName)
            Dim doc As XDocument = XDocument.Load(fileName)
            For Each el As XElement In doc.Descendants()
                Dim field As XAttribute = el.Attribute("DataField")
                Dim cap As XAttribute = el.Attribute("Caption")
                If field Is Nothing OrElse cap Is Nothing Then Continue For
                Dim c As C1DataColumn = _columns.Find(field.Value)
                If c IsNot Nothing Then c.Caption = cap.Value
            Next
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            If _dgv.CanFocus Then _dgv.Focus()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            _dgv.ContextMenuStrip = ContextMenuStrip
        End Sub

#End Region

#Region "Filter bar"

        Private Sub OnFilterChanged() Implements IColumnHost.OnFilterChanged
            ' The filter gives other rows, as a binding does: the old row index names none of them.
            _lastRow = -1
            ApplyFilter()
            RaiseEvent FilterChange(Me, EventArgs.Empty)
            CheckRowColChange()
        End Sub

        ''' <summary>Rows whose column text starts with each column's FilterText.</summary>
        Private Sub ApplyFilter()
            If _view Is Nothing Then Return
            Dim parts As New List(Of String)
            For Each c As C1DataColumn In _columns
                Dim dc As DataColumn = DataColumnOf(c)
                If dc Is Nothing OrElse c.FilterText = "" Then Continue For
                Dim text As String = c.FilterText.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]")
                If c.FilterEscape <> "" Then text = text.Replace(c.FilterEscape, "%") Else text = text.Replace("*", "[*]")
                parts.Add("(Convert([" & dc.ColumnName.Replace("]", "\]") & "], 'System.String') LIKE '" & text & "%')")
            Next
            Try
                _view.RowFilter = String.Join(" AND ", parts.ToArray())
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: filter " & ex.Message)
            End Try
            If _shown.Count <> _view.Count Then ShowRows()
        End Sub

        ''' <summary>The rows shown become the view's rows again, the current one kept current.</summary>
        Private Sub ShowRows()
            Dim current As DataRowView = RowView(Row)
            _quiet += 1
            Try
                _shown.RaiseListChangedEvents = False
                _shown.Clear()
                For Each rv As DataRowView In _view
                    _shown.Add(rv)
                Next
                _shown.RaiseListChangedEvents = True
                _shown.ResetBindings()
                If current IsNot Nothing AndAlso _shown.Contains(current) Then MoveToRow(_shown.IndexOf(current), -1)
            Finally
                _quiet -= 1
            End Try
        End Sub

        ''' <summary>
        ''' The view's changes reach the rows shown, save that a row an edit takes out of the filter stays
        ''' shown, and at its index, until the row is left (CommitRow): Mono's DataGridView ends the program
        ''' when its row goes while it ends the edit or moves to another row.
        ''' </summary>
        Private Sub View_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Select Case e.ListChangedType
                Case ListChangedType.ItemAdded
                    If e.NewIndex = _view.Count - 1 AndAlso Not _shown.Contains(_view(e.NewIndex)) Then _shown.Add(_view(e.NewIndex)) Else ShowRows()
                Case ListChangedType.ItemDeleted
                    For i As Integer = _shown.Count - 1 To 0 Step -1
                        If Not _shown(i).IsNew AndAlso (_shown(i).Row.RowState = DataRowState.Deleted OrElse _shown(i).Row.RowState = DataRowState.Detached) Then _shown.RemoveAt(i)
                    Next
                Case ListChangedType.ItemChanged, ListChangedType.ItemMoved
                Case Else
                    ShowRows()
                    CheckRowColChange()
            End Select
        End Sub

        Private Sub LayoutFilterBar()
            If Not _filterBarOn OrElse _syncingFilter Then Return
            _syncingFilter = True
            Try
                Dim same As Boolean = _filterBar.Columns.Count = _dgv.Columns.Count
                If same Then
                    For i As Integer = 0 To _dgv.Columns.Count - 1
                        If _filterBar.Columns(i).Tag IsNot _dgv.Columns(i).Tag Then same = False : Exit For
                    Next
                End If
                If Not same Then
                    _filterBar.Rows.Clear()
                    _filterBar.Columns.Clear()
                    For Each gc As DataGridViewColumn In _dgv.Columns
                        Dim fc As New DataGridViewTextBoxColumn
                        fc.Name = gc.Name
                        fc.Tag = gc.Tag
                        fc.SortMode = DataGridViewColumnSortMode.NotSortable
                        _filterBar.Columns.Add(fc)
                    Next
                    If _filterBar.Columns.Count > 0 Then
                        _filterBar.Rows.Add()
                        For i As Integer = 0 To _filterBar.Columns.Count - 1
                            Dim c As C1DataColumn = TryCast(_filterBar.Columns(i).Tag, C1DataColumn)
                            If c IsNot Nothing Then _filterBar.Rows(0).Cells(i).Value = c.FilterText
                        Next
                    End If
                End If
                _filterBar.RowHeadersVisible = _dgv.RowHeadersVisible
                _filterBar.RowHeadersWidth = _dgv.RowHeadersWidth
                For i As Integer = 0 To _dgv.Columns.Count - 1
                    _filterBar.Columns(i).Visible = _dgv.Columns(i).Visible
                    _filterBar.Columns(i).Width = _dgv.Columns(i).Width
                    _filterBar.Columns(i).DisplayIndex = _dgv.Columns(i).DisplayIndex
                Next
                _filterBar.HorizontalScrollingOffset = _dgv.HorizontalScrollingOffset
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: filter bar " & ex.Message)
            Finally
                _syncingFilter = False
            End Try
        End Sub

        Private Sub FilterBar_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If _syncingFilter OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As C1DataColumn = TryCast(_filterBar.Columns(e.ColumnIndex).Tag, C1DataColumn)
            If c Is Nothing Then Return
            Dim v As Object = _filterBar.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            c.FilterText = If(v Is Nothing, "", v.ToString())
        End Sub

#End Region

#Region "Editing events"

        Private Function DisplayColumnAt(ByVal gridColumnIndex As Integer) As C1DisplayColumn
            Dim c As C1DataColumn = TryCast(_dgv.Columns(gridColumnIndex).Tag, C1DataColumn)
            If c Is Nothing Then Return Nothing
            Return c.Display
        End Function

        Private Sub Dgv_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            _editOld = _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        End Sub

        ''' <summary>
        ''' The add-new row (the bar under the rows, or Down on the last row): BeforeInsert may
        ''' cancel; otherwise a new row is started and focused. Left untouched, it is dropped.
        ''' </summary>
        Private Sub RequestInsert()
            If Not _allowAddNew OrElse _view Is Nothing OrElse Not _view.AllowNew Then Return
            Dim args As New CancelEventArgs
            RaiseEvent BeforeInsert(Me, args)
            If args.Cancel Then Return
            Try
                If _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
                If _cm IsNot Nothing Then _cm.AddNew() Else _view.AddNew()
                Dim last As Integer = _shown.Count - 1
                If last >= 0 AndAlso _shown(last).IsNew Then
                    _addedRow = _shown(last)
                    MoveToRow(last, Col)
                    If _dgv.CanFocus Then _dgv.Focus()
                End If
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: " & ex.Message)
            End Try
        End Sub

        ''' <summary>Drops the row RequestInsert started when the user left it without typing.</summary>
        Private Sub DropUntouchedNewRow()
            Dim rv As DataRowView = _addedRow
            _addedRow = Nothing
            If rv Is Nothing Then Return
            Try
                If rv.IsNew Then
                    rv.CancelEdit()
                ElseIf rv.Row.RowState = DataRowState.Added Then
                    rv.Row.Delete()
                End If
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: " & ex.Message)
            End Try
        End Sub

        Private Sub Dgv_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
            If _quiet > 0 OrElse Not _dgv.IsCurrentCellInEditMode Then Return
            Dim dcol As C1DisplayColumn = DisplayColumnAt(e.ColumnIndex)
            If dcol Is Nothing Then Return
            If String.Equals(Convert.ToString(e.FormattedValue), Convert.ToString(_dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).FormattedValue)) Then Return
            Dim args As New BeforeColUpdateEventArgs(_columns.IndexOf(dcol.DataColumn), dcol, _editOld)
            RaiseEvent BeforeColUpdate(Me, args)
            If args.Cancel Then
                e.Cancel = True
                _dgv.CancelEdit()
            End If
        End Sub

        Private Sub Dgv_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If _quiet > 0 OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim dcol As C1DisplayColumn = DisplayColumnAt(e.ColumnIndex)
            If dcol Is Nothing Then Return
            If Object.Equals(_editOld, _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then Return
            _rowDirty = True
            Dim rv As DataRowView = RowView(e.RowIndex)
            _rowWasNew = rv IsNot Nothing AndAlso rv.IsNew
            RaiseEvent AfterColUpdate(Me, New ColEventArgs(_columns.IndexOf(dcol.DataColumn), dcol))
        End Sub

        Private Sub Dgv_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _dgv.IsCurrentCellDirty AndAlso TypeOf _dgv.CurrentCell Is DataGridViewCheckBoxCell Then _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Private Sub Dgv_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            OnKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Delete AndAlso e.Modifiers = Keys.None AndAlso _allowDelete AndAlso Not _dgv.IsCurrentCellInEditMode Then
                e.Handled = True
                Dim rows As List(Of DataRowView) = RowsToDelete()
                If rows.Count > 0 AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() RequestDelete(rows)))
                Return
            End If
            If e.KeyCode = Keys.Down AndAlso e.Modifiers = Keys.None AndAlso _allowAddNew AndAlso _addedRow Is Nothing AndAlso RowCount > 0 AndAlso Row = RowCount - 1 Then
                e.Handled = True
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf RequestInsert))
            End If
        End Sub

        ''' <summary>After a changed row is left it is saved to the DataTable, then AfterUpdate (and AfterInsert) fire.</summary>
        Private Sub Dgv_RowLeaving(ByVal sender As Object, ByVal e As EventArgs)
            If _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
            If _addedRow IsNot Nothing AndAlso Not _rowDirty Then
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf DropUntouchedNewRow)) Else DropUntouchedNewRow()
                Return
            End If
            If Not _rowDirty Then Return
            _addedRow = Nothing
            Dim wasNew As Boolean = _rowWasNew
            _rowDirty = False
            _rowWasNew = False
            If IsHandleCreated Then
                BeginInvoke(New MethodInvoker(Sub() CommitRow(wasNew)))
            Else
                CommitRow(wasNew)
            End If
        End Sub

        Private Sub CommitRow(ByVal wasNew As Boolean)
            Try
                If _cm IsNot Nothing AndAlso _cm.Count > 0 Then _cm.EndCurrentEdit()
                If _view IsNot Nothing Then
                    For i As Integer = 0 To _view.Count - 1
                        If _view(i).IsEdit OrElse _view(i).IsNew Then _view(i).EndEdit()
                    Next
                End If
            Catch ex As Exception
                Trace.WriteLine("C1TrueDBGrid stand-in: " & ex.Message)
            End Try
            RaiseEvent AfterUpdate(Me, EventArgs.Empty)
            If wasNew Then RaiseEvent AfterInsert(Me, EventArgs.Empty)
            ' The row left is saved: the filter now leaves out a row the edit took out of it.
            If _view IsNot Nothing AndAlso _shown.Count <> _view.Count Then
                ShowRows()
                _lastRow = -1
                CheckRowColChange()
            End If
        End Sub

        Private Sub Dgv_Leave(ByVal sender As Object, ByVal e As EventArgs)
            If Not AllowUpdateOnBlur OrElse Not _rowDirty Then Return
            If _dgv.IsCurrentCellInEditMode Then _dgv.EndEdit()
            Dim wasNew As Boolean = _rowWasNew
            _rowDirty = False
            _rowWasNew = False
            CommitRow(wasNew)
        End Sub

        ''' <summary>The rows the Delete key removes: the selected rows, else the current one.</summary>
        Private Function RowsToDelete() As List(Of DataRowView)
            Dim rows As New List(Of DataRowView)
            For Each i As Integer In _selectedRows
                Dim rv As DataRowView = RowView(i)
                If rv IsNot Nothing Then rows.Add(rv)
            Next
            If rows.Count = 0 Then
                Dim rv As DataRowView = RowView(Row)
                If rv IsNot Nothing Then rows.Add(rv)
            End If
            Return rows
        End Function

        Private Sub RequestDelete(ByVal rows As List(Of DataRowView))
            Dim args As New CancelEventArgs
            RaiseEvent BeforeDelete(Me, args)
            If args.Cancel Then Return
            For Each rv As DataRowView In rows
                If rv.Row.RowState <> DataRowState.Deleted AndAlso rv.Row.RowState <> DataRowState.Detached Then rv.Delete()
            Next
            _selectedRows.Clear()
            RaiseEvent AfterDelete(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Deletes the current row as the Delete key does (BeforeDelete may cancel).</summary>
        Public Sub Delete()
            Dim rv As DataRowView = RowView(Row)
            If rv IsNot Nothing Then RequestDelete(New List(Of DataRowView) From {rv})
        End Sub

        Private Sub Dgv_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.Exception IsNot Nothing AndAlso (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
                _dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = e.Exception.Message
                e.Cancel = True
            End If
        End Sub

        Private Sub Dgv_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
            Dim cb As ComboBox = TryCast(e.Control, ComboBox)
            If cb Is Nothing OrElse _dgv.CurrentCell Is Nothing Then Return
            Dim c As C1DataColumn = TryCast(_dgv.Columns(_dgv.CurrentCell.ColumnIndex).Tag, C1DataColumn)
            RemoveHandler cb.SelectionChangeCommitted, AddressOf DropDown_SelectionChangeCommitted
            If c IsNot Nothing AndAlso c.DropDown IsNot Nothing Then
                cb.Tag = c
                AddHandler cb.SelectionChangeCommitted, AddressOf DropDown_SelectionChangeCommitted
            End If
        End Sub

        ''' <summary>A value picked from a column's drop-down: the drop-down moves to it and raises SelChange.</summary>
        Private Sub DropDown_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs)
            Dim cb As ComboBox = CType(sender, ComboBox)
            Dim c As C1DataColumn = TryCast(cb.Tag, C1DataColumn)
            If c Is Nothing OrElse c.DropDown Is Nothing Then Return
            c.DropDown.Row = cb.SelectedIndex
            If c.DropDown.RaiseSelChange() Then
                _dgv.CancelEdit()
            Else
                _dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

#End Region

#Region "Painting, value items and selection"

        Private Sub Dgv_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As C1DataColumn = TryCast(_dgv.Columns(e.ColumnIndex).Tag, C1DataColumn)
            If c Is Nothing Then Return
            If c.ValueItems.Translate AndAlso Not TypeOf _dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn AndAlso Not TypeOf _dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                Dim vi As ValueItem = c.ValueItems.Find(e.Value)
                If vi IsNot Nothing Then
                    If TypeOf vi.DisplayValue Is Image Then
                        e.Value = ""
                    Else
                        e.Value = If(vi.DisplayValue Is Nothing, "", vi.DisplayValue.ToString())
                    End If
                    e.FormattingApplied = True
                End If
            End If
            If c.DropDown IsNot Nothing AndAlso c.DropDown.ValueTranslate AndAlso TypeOf _dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                Dim shown As String = c.DropDown.TranslateValue(e.Value)
                If shown IsNot Nothing Then
                    e.Value = shown
                    e.FormattingApplied = True
                End If
            End If
            If _selectedRows.Contains(e.RowIndex) Then
                Dim sel As Style = _splits(0).SelectedStyleValue
                e.CellStyle.BackColor = If(sel.BackColor.IsEmpty, SystemColors.Highlight, sel.BackColor)
                e.CellStyle.ForeColor = If(sel.ForeColor.IsEmpty, SystemColors.HighlightText, sel.ForeColor)
            End If
        End Sub

        ''' <summary>Draws the picture of a translated value.</summary>
        Private Sub Dgv_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As C1DataColumn = TryCast(_dgv.Columns(e.ColumnIndex).Tag, C1DataColumn)
            If c Is Nothing OrElse Not c.ValueItems.Translate Then Return
            Dim vi As ValueItem = c.ValueItems.Find(e.Value)
            If vi Is Nothing OrElse Not TypeOf vi.DisplayValue Is Image Then Return
            e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim img As Image = CType(vi.DisplayValue, Image)
            Dim s As Integer = Math.Min(16, Math.Min(e.CellBounds.Width, e.CellBounds.Height) - 2)
            e.Graphics.DrawImage(img, New Rectangle(e.CellBounds.X + (e.CellBounds.Width - s) \ 2, e.CellBounds.Y + (e.CellBounds.Height - s) \ 2, s, s))
            e.Handled = True
        End Sub

        ''' <summary>CycleOnClick: a click moves an editable cell to the next value item.</summary>
        Private Sub Dgv_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse Not _allowUpdate Then Return
            Dim c As C1DataColumn = TryCast(_dgv.Columns(e.ColumnIndex).Tag, C1DataColumn)
            If c Is Nothing OrElse Not c.ValueItems.CycleOnClick OrElse c.ValueItems.Values.Count = 0 OrElse c.Display.Locked Then Return
            Dim current As ValueItem = c.ValueItems.Find(GetCellValue(e.RowIndex, c))
            Dim i As Integer = If(current Is Nothing, 0, (c.ValueItems.Values.IndexOf(current) + 1) Mod c.ValueItems.Values.Count)
            _editOld = GetCellValue(e.RowIndex, c)
            SetCellValue(e.RowIndex, c, c.ValueItems.Values(i).Value)
            _rowDirty = True
            RaiseEvent AfterColUpdate(Me, New ColEventArgs(_columns.IndexOf(c), c.Display))
        End Sub

        ''' <summary>Clicking a record selector adds or removes the row from SelectedRows.</summary>
        Private Sub Dgv_RecordSelectorClick(ByVal sender As Object, ByVal e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim hit As DataGridView.HitTestInfo = _dgv.HitTest(e.X, e.Y)
            If hit.Type <> DataGridViewHitTestType.RowHeader OrElse hit.RowIndex < 0 OrElse hit.RowIndex >= RowCount Then Return
            Dim r As Integer = hit.RowIndex
            If r <> Row Then MoveToRow(r, -1)
            If _multiSelect = MultiSelectEnum.None Then Return
            If _multiSelect = MultiSelectEnum.Extended AndAlso (ModifierKeys And Keys.Control) = 0 Then _selectedRows.Clear()
            If _selectedRows.Contains(r) Then
                _selectedRows.Remove(r)
            Else
                _selectedRows.Add(r)
            End If
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' The DataGridView inside the grid. RowLeaving is raised before the current cell moves to
    ''' another row, on every runtime (Mono raises no RowValidated).
    ''' </summary>
    Public Class C1GridView
        Inherits DataGridView

        Public Event RowLeaving As EventHandler

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Private Shared ReadOnly FirstColumn As Reflection.FieldInfo =
            GetType(DataGridView).GetField("first_col_index", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        ''' <summary>
        ''' Scrolls back to the first column before the columns are replaced: Mono's DataGridView keeps the column it shows
        ''' first in a field of its own (.NET has none) and paints the new columns from there, past their end.
        ''' </summary>
        Friend Sub ScrollToFirstColumn()
            If FirstColumn IsNot Nothing Then FirstColumn.SetValue(Me, 0)
            HorizontalScrollingOffset = 0
            HorizontalScrollBar.Value = 0
        End Sub

        ''' <summary>Takes the focus when clicked (Mono leaves it where it was).</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If Not ContainsFocus AndAlso CanFocus Then Focus()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean,
                                                               ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            If CurrentCellAddress.Y >= 0 AndAlso rowIndex <> CurrentCellAddress.Y Then RaiseEvent RowLeaving(Me, EventArgs.Empty)
            ' A row its table refuses (a repeated key) stays in edit with the grid's message, as C1 does.
            Dim fuente As Object = DataSource
            Try
                Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            Catch ex As DataException
                MessageBox.Show(ex.Message, "C1TrueDBGrid", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Catch ex As ArgumentOutOfRangeException When DataSource IsNot fuente
                ' The row change's handler bound the grid again: the cell being entered belongs to the old rows.
                Return False
            End Try
        End Function
    End Class

    ''' <summary>
    ''' The rows a grid shows, each the view's DataRowView (the grid keeps them in step with the view).
    ''' New rows and sorting go to the view.
    ''' </summary>
    Friend Class ShownRows
        Inherits BindingList(Of DataRowView)
        Implements ITypedList

        Friend Property View As System.Data.DataView

        Public Sub New()
            AllowNew = True
        End Sub

        Public Function GetItemProperties(ByVal listAccessors() As PropertyDescriptor) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
            If View Is Nothing Then Return New PropertyDescriptorCollection(Nothing)
            Return CType(View, ITypedList).GetItemProperties(listAccessors)
        End Function

        Public Function GetListName(ByVal listAccessors() As PropertyDescriptor) As String Implements ITypedList.GetListName
            Return ""
        End Function

        ''' <summary>The view's new row (the view's ItemAdded puts it in the list).</summary>
        Protected Overrides Function AddNewCore() As Object
            Return View.AddNew()
        End Function

        ''' <summary>A cancelled new row leaves the view, and so the list.</summary>
        Public Overrides Sub CancelNew(ByVal itemIndex As Integer)
        End Sub

        Protected Overrides ReadOnly Property SupportsSortingCore() As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub ApplySortCore(ByVal prop As PropertyDescriptor, ByVal direction As ListSortDirection)
            View.Sort = "[" & prop.Name.Replace("]", "\]") & "]" & If(direction = ListSortDirection.Descending, " DESC", "")
        End Sub
    End Class

    ''' <summary>
    ''' A list a grid column drops down to pick a value: rows of its DataSource, DataField the
    ''' value stored, ListField the text shown (ValueTranslate). It is not shown on the form.
    ''' </summary>
    Public Class C1TrueDBDropdown
        Inherits Control
        Implements ISupportInitialize, IColumnHost

        Private ReadOnly _columns As C1DataColumnCollection
        Private ReadOnly _display As C1DisplayColumnCollection
        Private ReadOnly _images As New GridImages
        Private ReadOnly _rowDivider As New GridLines
        Private _dataSource As Object
        Private _view As System.Data.DataView
        Private _row As Integer

        Public Event SelChange As CancelEventHandler

        Public Sub New()
            _columns = New C1DataColumnCollection(Me)
            _display = New C1DisplayColumnCollection(_columns)
        End Sub

        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            MyBase.SetVisibleCore(False)
        End Sub

        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                _view = Nothing
                If TypeOf value Is DataTable Then
                    _view = New System.Data.DataView(CType(value, DataTable))
                ElseIf TypeOf value Is System.Data.DataView Then
                    _view = CType(value, System.Data.DataView)
                ElseIf TypeOf value Is DataSet AndAlso CType(value, DataSet).Tables.Count > 0 Then
                    _view = New System.Data.DataView(CType(value, DataSet).Tables(0))
                End If
                _columns.Clear()
                If _view IsNot Nothing Then
                    For Each dc As DataColumn In _view.Table.Columns
                        Dim c As New C1DataColumn
                        c.Caption = dc.ColumnName
                        c.DataField = dc.ColumnName
                        _columns.Add(c)
                    Next
                End If
                _row = 0
            End Set
        End Property

        ''' <summary>The rows offered.</summary>
        Public ReadOnly Property DataView() As System.Data.DataView
            Get
                Return _view
            End Get
        End Property

        Public ReadOnly Property Columns() As C1DataColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property DisplayColumns() As C1DisplayColumnCollection
            Get
                Return _display
            End Get
        End Property

        ''' <summary>The row last picked.</summary>
        Public Property Row() As Integer
            Get
                Return _row
            End Get
            Set(ByVal value As Integer)
                _row = value
            End Set
        End Property

        Public ReadOnly Property RowCount() As Integer
            Get
                Return If(_view Is Nothing, 0, _view.Count)
            End Get
        End Property

        Public Property DataField As String = ""
        Public Property ListField As String = ""
        Public Property ValueTranslate As Boolean
        ''' <summary>
        ''' The drop-down opens as a DataGridView combo box listing one field, so the properties
        ''' from here down are only stored. In C1 the drop-down is a grid of its own, and these
        ''' properties set its columns, sizes and styles.
        ''' </summary>
        Public Property AllowColMove As Boolean
        Public Property AllowColSelect As Boolean
        Public Property AllowRowSizing As RowSizingEnum
        Public Property AlternatingRows As Boolean
        Public Property CaptionHeight As Integer
        Public Property ColumnCaptionHeight As Integer
        Public Property ColumnFooterHeight As Integer
        Public Property DropdownWidth As DropdownWidthEnum
        Public Property FetchRowStyles As Boolean
        Public Property RowHeight As Integer
        Public Property RowSubDividerColor As Color
        Public Property ScrollTips As Boolean
        Public Property PropBag As String = ""
        Public Property CaptionStyle As New Style
        Public Property EvenRowStyle As New Style
        Public Property FooterStyle As New Style
        Public Property HeadingStyle As New Style
        Public Property HighLightRowStyle As New Style
        Public Property OddRowStyle As New Style
        Public Property RecordSelectorStyle As New Style
        Public Property Style As New Style

        Public ReadOnly Property Images() As GridImages
            Get
                Return _images
            End Get
        End Property

        Public ReadOnly Property RowDivider() As GridLines
            Get
                Return _rowDivider
            End Get
        End Property

        ''' <summary>The ListField text of the row whose DataField holds a value, or Nothing.</summary>
        Friend Function TranslateValue(ByVal value As Object) As String
            If _view Is Nothing OrElse value Is Nothing OrElse IsDBNull(value) OrElse DataField = "" OrElse ListField = "" Then Return Nothing
            If Not _view.Table.Columns.Contains(DataField) OrElse Not _view.Table.Columns.Contains(ListField) Then Return Nothing
            For Each rv As DataRowView In _view
                If Object.Equals(rv(DataField), value) OrElse Convert.ToString(rv(DataField)) = Convert.ToString(value) Then Return Convert.ToString(rv(ListField))
            Next
            Return Nothing
        End Function

        ''' <summary>Raises SelChange; True when a handler cancelled the pick.</summary>
        Friend Function RaiseSelChange() As Boolean
            Dim e As New CancelEventArgs
            RaiseEvent SelChange(Me, e)
            Return e.Cancel
        End Function

        Private Function GetCellValue(ByVal row As Integer, ByVal column As C1DataColumn) As Object Implements IColumnHost.GetCellValue
            If _view Is Nothing OrElse row < 0 OrElse row >= _view.Count OrElse Not _view.Table.Columns.Contains(column.DataField) Then Return Nothing
            Return _view(row)(column.DataField)
        End Function

        Private Sub SetCellValue(ByVal row As Integer, ByVal column As C1DataColumn, ByVal value As Object) Implements IColumnHost.SetCellValue
            If _view Is Nothing OrElse row < 0 OrElse row >= _view.Count OrElse Not _view.Table.Columns.Contains(column.DataField) Then Return
            _view(row)(column.DataField) = If(value, DBNull.Value)
        End Sub

        Private ReadOnly Property CurrentRow() As Integer Implements IColumnHost.CurrentRow
            Get
                Return _row
            End Get
        End Property

        Private Sub OnColumnChanged(ByVal column As C1DataColumn, ByVal structural As Boolean) Implements IColumnHost.OnColumnChanged
        End Sub

        Private Sub OnFilterChanged() Implements IColumnHost.OnFilterChanged
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

' Stand-in for DevExpress.XtraGrid.GridControl (v9.1): a control that shows its DataSource through its main view, on a DataGridView.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Enum FormatConditionEnum
        None = 0
        Equal = 1
        NotEqual = 2
        Between = 3
        NotBetween = 4
        Less = 5
        Greater = 6
        GreaterOrEqual = 7
        LessOrEqual = 8
        Expression = 9
    End Enum

    ''' <summary>Colours the cells (or rows) whose Column value meets Condition against Value1/Value2.</summary>
    Public Class StyleFormatCondition
        Private ReadOnly _appearance As New AppearanceObject

        Public Sub New()
        End Sub

        Public Sub New(ByVal condition As FormatConditionEnum, ByVal column As GridColumn, ByVal tag As Object, ByVal value1 As Object)
            Me.Condition = condition
            Me.Column = column
            Me.Tag = tag
            Me.Value1 = value1
        End Sub

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum = FormatConditionEnum.None
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Tag As Object
        Public Property Enabled As Boolean = True

        ''' <summary>True when a cell value meets the condition.</summary>
        Public Function Matches(ByVal value As Object) As Boolean
            If Not Enabled Then Return False
            Select Case Condition
                Case FormatConditionEnum.Equal : Return Compare(value, Value1) = 0
                Case FormatConditionEnum.NotEqual : Return Compare(value, Value1) <> 0
                Case FormatConditionEnum.Less : Return Compare(value, Value1) < 0
                Case FormatConditionEnum.Greater : Return Compare(value, Value1) > 0
                Case FormatConditionEnum.LessOrEqual : Return Compare(value, Value1) <= 0
                Case FormatConditionEnum.GreaterOrEqual : Return Compare(value, Value1) >= 0
                Case FormatConditionEnum.Between : Return Compare(value, Value1) >= 0 AndAlso Compare(value, Value2) <= 0
                Case FormatConditionEnum.NotBetween : Return Compare(value, Value1) < 0 OrElse Compare(value, Value2) > 0
                Case Else : Return False
            End Select
        End Function

        ''' <summary>Compares as numbers when both sides read as numbers, else as text (ignoring case).</summary>
        Private Shared Function Compare(ByVal a As Object, ByVal b As Object) As Integer
            Dim sa As String = If(a Is Nothing OrElse IsDBNull(a), "", a.ToString())
            Dim sb As String = If(b Is Nothing OrElse IsDBNull(b), "", b.ToString())
            Dim da, db As Double
            If Double.TryParse(sa, da) AndAlso Double.TryParse(sb, db) Then Return da.CompareTo(db)
            Dim ba, bb As Boolean
            If Boolean.TryParse(sa, ba) AndAlso Boolean.TryParse(sb, bb) Then Return ba.CompareTo(bb)
            Return String.Compare(sa, sb, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class StyleFormatConditionCollection
        Inherits Collection(Of StyleFormatCondition)

        Friend Changed As Action

        Public Sub AddRange(ByVal conditions() As StyleFormatCondition)
            For Each c As StyleFormatCondition In conditions
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As StyleFormatCondition)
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

    ''' <summary>The views registered with a grid control.</summary>
    Public Class ViewRepositoryCollection
        Inherits Collection(Of BaseView)

        Public Sub AddRange(ByVal views() As BaseView)
            For Each v As BaseView In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    ''' <summary>The record navigator settings (the stand-in shows no navigator).</summary>
    Public Class ControlNavigator
        Public Property ButtonStyle As BorderStyles = BorderStyles.Default
        Public Property Name As String = ""
        Public Property Visible As Boolean
    End Class

    ''' <summary>The grid control: hosts the DataGridView its main view fills from DataSource.</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>Handle of the row being added (the new item row).</summary>
        Public Const NewItemRowHandle As Integer = -2147483647
        ''' <summary>Handle returned when there is no row.</summary>
        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const AutoFilterRowHandle As Integer = -2147483646

        Private ReadOnly _grid As New GridDataGridView
        Private ReadOnly _footer As New Panel
        Private ReadOnly _newRowBar As New LinkLabel
        Private ReadOnly _filterRow As New FocusingDataGridView
        Private ReadOnly _views As New ViewRepositoryCollection
        Private ReadOnly _navigator As New ControlNavigator
        Private ReadOnly _lookAndFeel As New UserLookAndFeel
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _syncingFilter As Boolean

        Public Sub New()
            BindingContext = New BindingContext
            _grid.Dock = DockStyle.Fill
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.AllowUserToResizeRows = False
            _grid.AutoGenerateColumns = False
            _grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _grid.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            _grid.RowHeadersWidth = 24
            _grid.BackgroundColor = SystemColors.Window
            _grid.BorderStyle = System.Windows.Forms.BorderStyle.None
            _footer.Dock = DockStyle.Bottom
            _footer.Height = 22
            _footer.Visible = False
            _footer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            _filterRow.Dock = DockStyle.Top
            _filterRow.ColumnHeadersVisible = False
            _filterRow.AllowUserToAddRows = False
            _filterRow.AllowUserToDeleteRows = False
            _filterRow.AllowUserToResizeRows = False
            _filterRow.AllowUserToResizeColumns = False
            _filterRow.ScrollBars = ScrollBars.None
            _filterRow.RowHeadersWidth = 24
            _filterRow.Height = 24
            _filterRow.Visible = False
            _filterRow.BackgroundColor = SystemColors.Info
            _filterRow.EditMode = DataGridViewEditMode.EditOnEnter
            _filterRow.TabStop = False
            _newRowBar.Dock = DockStyle.Bottom
            _newRowBar.Height = 20
            _newRowBar.TextAlign = ContentAlignment.MiddleLeft
            _newRowBar.Visible = False
            _newRowBar.TabStop = False
            AddHandler _newRowBar.LinkClicked, AddressOf NewRowBar_Clicked
            Controls.Add(_grid)
            Controls.Add(_filterRow)
            Controls.Add(_newRowBar)
            Controls.Add(_footer)
            Size = New Size(400, 200)
            AddHandler _grid.Click, Sub(s, e) OnClick(e)
            AddHandler _grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler _grid.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler _grid.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler _grid.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler _grid.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler _grid.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler _grid.ColumnDisplayIndexChanged, Sub(s, e) LayoutFilterRow()
            AddHandler _grid.ColumnStateChanged, Sub(s, e) LayoutFilterRow()
            AddHandler _filterRow.CellValueChanged, AddressOf FilterRow_CellValueChanged
            AddHandler _filterRow.CurrentCellDirtyStateChanged, Sub(s, e) If _filterRow.IsCurrentCellDirty Then _filterRow.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        ''' <summary>The DataGridView that shows the main view.</summary>
        Public ReadOnly Property InnerGrid() As DataGridView
            Get
                Return _grid
            End Get
        End Property

        ''' <summary>The DataTable (or DataView) shown; Nothing or "" clears the grid.</summary>
        <DefaultValue(CType(Nothing, Object))>
        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is String AndAlso CStr(value) = "" Then value = Nothing
                _dataSource = value
                If _mainView Is Nothing AndAlso value IsNot Nothing Then MainView = New DevExpress.XtraGrid.Views.Grid.GridView
                If _mainView IsNot Nothing Then _mainView.SetDataSource(value)
                LayoutFilterRow()
                OnDataSourceChanged(EventArgs.Empty)
            End Set
        End Property

        Public Event DataSourceChanged As EventHandler

        Protected Overridable Sub OnDataSourceChanged(ByVal e As EventArgs)
            RaiseEvent DataSourceChanged(Me, e)
        End Sub

        Public Property DataMember As String = ""

        ''' <summary>The view that shows the data.</summary>
        Public Property MainView() As BaseView
            Get
                Return _mainView
            End Get
            Set(ByVal value As BaseView)
                If _mainView Is value Then Return
                If _mainView IsNot Nothing Then _mainView.Detach()
                _mainView = value
                If value IsNot Nothing Then
                    If Not _views.Contains(value) Then _views.Add(value)
                    value.Attach(Me)
                End If
            End Set
        End Property

        Public ReadOnly Property DefaultView() As BaseView
            Get
                Return _mainView
            End Get
        End Property

        Public ReadOnly Property FocusedView() As BaseView
            Get
                Return _mainView
            End Get
        End Property

        Public ReadOnly Property ViewCollection() As ViewRepositoryCollection
            Get
                Return _views
            End Get
        End Property

        Public ReadOnly Property Views() As ViewRepositoryCollection
            Get
                Return _views
            End Get
        End Property

        Public ReadOnly Property EmbeddedNavigator() As ControlNavigator
            Get
                Return _navigator
            End Get
        End Property

        Public ReadOnly Property LookAndFeel() As UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Public Property UseEmbeddedNavigator As Boolean

        Public Sub RefreshDataSource()
            If _mainView IsNot Nothing Then _mainView.RefreshData()
        End Sub

        Public Sub ForceInitialize()
        End Sub

        Public Sub BeginUpdate()
            _grid.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            _grid.ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _mainView IsNot Nothing Then _mainView.Attach(Me)
        End Sub

        ''' <summary>
        ''' The view lets go of the inner grid before the controls go: Mono's DataGridView, disposed still bound, leaves its
        ''' current row while clearing its rows, and the view's row checks there would take away the row being added under
        ''' it (Index out of range when the point of sale closes with its next line open).
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _mainView IsNot Nothing Then _mainView.Detach()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            If _grid.CanFocus Then _grid.Focus()
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If Not _grid.Focused AndAlso Not _filterRow.Focused AndAlso _grid.CanFocus Then _grid.Focus()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(ByVal e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            _grid.ContextMenuStrip = ContextMenuStrip
        End Sub

        Public Overrides Sub Refresh()
            MyBase.Refresh()
            If _mainView IsNot Nothing Then _mainView.RefreshData()
        End Sub

#Region "Footer and auto filter row"

        Friend Sub ShowFooter(ByVal visible As Boolean, ByVal appearance As AppearanceObject)
            _footer.Visible = visible
            If Not appearance.UsedBackColor().IsEmpty Then _footer.BackColor = appearance.UsedBackColor()
            If Not appearance.UsedForeColor().IsEmpty Then _footer.ForeColor = appearance.UsedForeColor()
        End Sub

        ''' <summary>Shows each summary text under its column.</summary>
        Friend Sub UpdateFooter(ByVal texts As List(Of KeyValuePair(Of GridColumn, String)))
            _footer.SuspendLayout()
            _footer.Controls.Clear()
            For Each kv As KeyValuePair(Of GridColumn, String) In texts
                Dim dc As DataGridViewColumn = kv.Key.GridColumnControl
                If dc Is Nothing OrElse dc.DataGridView IsNot _grid Then Continue For
                Dim r As Rectangle = _grid.GetColumnDisplayRectangle(dc.Index, False)
                If r.Width <= 0 Then Continue For
                Dim l As New Label
                l.AutoSize = False
                l.TextAlign = ContentAlignment.MiddleRight
                l.Text = kv.Value
                l.SetBounds(r.X, 1, r.Width, _footer.Height - 4)
                l.Name = "footer_" & dc.Name
                _footer.Controls.Add(l)
            Next
            _footer.ResumeLayout()
        End Sub

        ''' <summary>Shows the "new row" bar under the rows (the view's new item row).</summary>
        Friend Sub ShowNewRowBar(ByVal visible As Boolean, ByVal text As String)
            _newRowBar.Visible = visible
            _newRowBar.Text = If(String.IsNullOrEmpty(text), "Haga clic aquí para añadir una fila", text)
        End Sub

        Private Sub NewRowBar_Clicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
            Dim view As ColumnView = TryCast(_mainView, ColumnView)
            If view Is Nothing Then Return
            If _grid.CanFocus Then _grid.Focus()
            Try
                view.AddNewRow()
            Catch ex As DevExpress.Utils.HideException
                ' The cell being edited refuses its value: its editor stays open and no row is added.
            End Try
        End Sub

        Friend Sub ShowFilterRow(ByVal visible As Boolean)
            _filterRow.Visible = visible
            LayoutFilterRow()
        End Sub

        ''' <summary>Keeps the filter row's cells under the grid's columns.</summary>
        Friend Sub LayoutFilterRow()
            If Not _filterRow.Visible OrElse _syncingFilter Then Return
            _syncingFilter = True
            Try
                Dim same As Boolean = _filterRow.Columns.Count = _grid.Columns.Count
                If same Then
                    For i As Integer = 0 To _grid.Columns.Count - 1
                        If _filterRow.Columns(i).Tag IsNot _grid.Columns(i).Tag Then same = False : Exit For
                    Next
                End If
                If Not same Then
                    _filterRow.Rows.Clear()
                    _filterRow.Columns.Clear()
                    For Each dc As DataGridViewColumn In _grid.Columns
                        Dim fc As New DataGridViewTextBoxColumn
                        fc.Name = dc.Name
                        fc.Tag = dc.Tag
                        fc.SortMode = DataGridViewColumnSortMode.NotSortable
                        fc.ReadOnly = dc.DataPropertyName = ""
                        _filterRow.Columns.Add(fc)
                    Next
                    ' The new row would open its first cell's editor and take the focus from the box being left (a date whose
                    ' LostFocus reloads the grid, which would then be rebuilt inside its own rebuilding, its columns twice).
                    _filterRow.EditMode = DataGridViewEditMode.EditProgrammatically
                    If _filterRow.Columns.Count > 0 Then _filterRow.Rows.Add()
                    _filterRow.EditMode = DataGridViewEditMode.EditOnEnter
                End If
                _filterRow.RowHeadersWidth = _grid.RowHeadersWidth
                _filterRow.RowHeadersVisible = _grid.RowHeadersVisible
                For i As Integer = 0 To _grid.Columns.Count - 1
                    Dim dc As DataGridViewColumn = _grid.Columns(i)
                    Dim fc As DataGridViewColumn = _filterRow.Columns(i)
                    fc.Visible = dc.Visible
                    fc.Width = dc.Width
                    fc.DisplayIndex = dc.DisplayIndex
                Next
                _filterRow.HorizontalScrollingOffset = _grid.HorizontalScrollingOffset
            Catch ex As Exception
                Trace.WriteLine("XtraGrid stand-in: filter row " & ex.Message)
            Finally
                _syncingFilter = False
            End Try
        End Sub

        Private Sub FilterRow_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If _syncingFilter OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim view As ColumnView = TryCast(_mainView, ColumnView)
            Dim col As GridColumn = TryCast(_filterRow.Columns(e.ColumnIndex).Tag, GridColumn)
            If view Is Nothing OrElse col Is Nothing Then Return
            Dim v As Object = _filterRow.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            view.SetAutoFilterValue(col, If(v Is Nothing, "", v.ToString()))
        End Sub

#End Region

    End Class

    ''' <summary>A DataGridView that takes the focus when clicked (Mono leaves it where it was).</summary>
    Public Class FocusingDataGridView
        Inherits DataGridView

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If Not ContainsFocus AndAlso CanFocus Then Focus()
            MyBase.OnMouseDown(e)
        End Sub
    End Class

    ''' <summary>
    ''' The DataGridView inside a grid control. RowLeaving is raised (cancelable) before the
    ''' current cell moves to another row, on every runtime (Mono raises no RowValidating).
    ''' </summary>
    Public Class GridDataGridView
        Inherits FocusingDataGridView

        Public Event RowLeaving As CancelEventHandler
        Public Event EditorKeyDown As KeyEventHandler

        Public Sub New()
            DoubleBuffered = True
        End Sub

        ''' <summary>
        ''' Enter in the cell being edited closes the editor with its value and reaches the view's KeyDown, as
        ''' the view's own editor hands its keys on (the point of sale adds its next line there); the
        ''' DataGridView keeps Enter to itself while it edits.
        ''' </summary>
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso IsCurrentCellInEditMode Then
                EndEdit()
                Dim e As New KeyEventArgs(keyData)
                RaiseEvent EditorKeyDown(Me, e)
                If e.Handled Then Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Private Shared ReadOnly PrimeraColumna As Reflection.FieldInfo =
            GetType(DataGridView).GetField("first_col_index", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        ''' <summary>
        ''' Mono's DataGridView scrolls by whole columns to show the current cell and counts in it the hidden columns it
        ''' finds before it: a grid whose visible columns all fit would be left with its first columns scrolled away and no
        ''' scroll bar to bring them back (the tick column of the shops' orders, after the warehouse button). While they all fit,
        ''' the grid shows them from the first one (Mono keeps that column in a field of its own; .NET has none).
        ''' </summary>
        Protected Overrides Sub OnScroll(ByVal e As ScrollEventArgs)
            If e.ScrollOrientation = ScrollOrientation.HorizontalScroll AndAlso PrimeraColumna IsNot Nothing Then
                Dim ancho As Integer = If(RowHeadersVisible, RowHeadersWidth, 0)
                For Each c As DataGridViewColumn In Columns
                    If c.Visible Then ancho += c.Width
                Next
                If ancho <= ClientSize.Width - If(VerticalScrollBar.Visible, VerticalScrollBar.Width, 0) AndAlso CInt(PrimeraColumna.GetValue(Me)) <> 0 Then
                    PrimeraColumna.SetValue(Me, 0)
                    HorizontalScrollingOffset = 0
                    Invalidate()
                End If
            End If
            MyBase.OnScroll(e)
        End Sub

        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean,
                                                               ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            If CurrentCellAddress.Y >= 0 AndAlso rowIndex <> CurrentCellAddress.Y Then
                Dim e As New CancelEventArgs
                RaiseEvent RowLeaving(Me, e)
                If e.Cancel Then Return False
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function
    End Class

End Namespace

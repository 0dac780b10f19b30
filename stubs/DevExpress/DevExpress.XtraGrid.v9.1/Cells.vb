' Stand-in for the XtraGrid in-place editors (v9.1): DataGridView cells for the button and combo repository items.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    ''' <summary>A column whose cells show their text with the editor's buttons at the right.</summary>
    Public Class ButtonEditColumn
        Inherits DataGridViewColumn

        Private ReadOnly _item As RepositoryItemButtonEdit
        Private ReadOnly _view As ColumnView

        Public Sub New()
            Me.New(Nothing, New RepositoryItemButtonEdit)
        End Sub

        Public Sub New(ByVal view As ColumnView, ByVal item As RepositoryItemButtonEdit)
            MyBase.New(New ButtonEditCell)
            _view = view
            _item = item
        End Sub

        Public ReadOnly Property Item() As RepositoryItemButtonEdit
            Get
                Return _item
            End Get
        End Property

        Public ReadOnly Property View() As ColumnView
            Get
                Return _view
            End Get
        End Property

        Public Overrides Function Clone() As Object
            Dim c As ButtonEditColumn = CType(MyBase.Clone(), ButtonEditColumn)
            Return c
        End Function
    End Class

    ''' <summary>Text plus buttons; clicking a button focuses the row and raises the editor's ButtonClick.</summary>
    Public Class ButtonEditCell
        Inherits DataGridViewTextBoxCell

        Private Const ButtonWidth As Integer = 20

        Private Function Item() As RepositoryItemButtonEdit
            Dim col As ButtonEditColumn = TryCast(OwningColumn, ButtonEditColumn)
            If col Is Nothing Then Return Nothing
            Return col.Item
        End Function

        Private Function VisibleButtons() As List(Of EditorButton)
            Dim result As New List(Of EditorButton)
            Dim it As RepositoryItemButtonEdit = Item()
            If it Is Nothing Then Return result
            For Each b As EditorButton In it.Buttons
                If b.Visible Then result.Add(b)
            Next
            Return result
        End Function

        ''' <summary>Bounds of each button relative to the cell.</summary>
        Private Function ButtonRects(ByVal cellSize As Size) As List(Of KeyValuePair(Of EditorButton, Rectangle))
            Dim result As New List(Of KeyValuePair(Of EditorButton, Rectangle))
            Dim buttons As List(Of EditorButton) = VisibleButtons()
            Dim it As RepositoryItemButtonEdit = Item()
            If buttons.Count = 0 Then Return result
            If it IsNot Nothing AndAlso it.TextEditStyle = TextEditStyles.HideTextEditor Then
                Dim w As Integer = Math.Max(1, (cellSize.Width - 2) \ buttons.Count)
                For i As Integer = 0 To buttons.Count - 1
                    result.Add(New KeyValuePair(Of EditorButton, Rectangle)(buttons(i), New Rectangle(1 + i * w, 1, w, cellSize.Height - 3)))
                Next
            Else
                Dim x As Integer = cellSize.Width - 1 - buttons.Count * ButtonWidth
                For Each b As EditorButton In buttons
                    result.Add(New KeyValuePair(Of EditorButton, Rectangle)(b, New Rectangle(Math.Max(0, x), 1, ButtonWidth, cellSize.Height - 3)))
                    x += ButtonWidth
                Next
            End If
            Return result
        End Function

        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer,
                                      ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String,
                                      ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            Dim it As RepositoryItemButtonEdit = Item()
            Dim shown As Object = formattedValue
            If it IsNot Nothing AndAlso it.TextEditStyle = TextEditStyles.HideTextEditor Then shown = ""
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, shown, errorText, cellStyle, advancedBorderStyle, paintParts)
            For Each kv As KeyValuePair(Of EditorButton, Rectangle) In ButtonRects(cellBounds.Size)
                Dim r As Rectangle = kv.Value
                r.Offset(cellBounds.Location)
                ControlPaint.DrawButton(graphics, r, If(kv.Key.Enabled, ButtonState.Normal, ButtonState.Inactive))
                If kv.Key.Image IsNot Nothing Then
                    Dim s As Integer = Math.Min(16, Math.Min(r.Width, r.Height) - 2)
                    graphics.DrawImage(kv.Key.Image, New Rectangle(r.X + (r.Width - s) \ 2, r.Y + (r.Height - s) \ 2, s, s))
                Else
                    TextRenderer.DrawText(graphics, kv.Key.DisplayText(), cellStyle.Font, r, SystemColors.ControlText,
                                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            MyBase.OnMouseClick(e)
            If DataGridView Is Nothing OrElse e.RowIndex < 0 OrElse e.Button <> MouseButtons.Left Then Return
            Dim bounds As Rectangle = DataGridView.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            For Each kv As KeyValuePair(Of EditorButton, Rectangle) In ButtonRects(bounds.Size)
                If kv.Value.Contains(e.X, e.Y) AndAlso kv.Key.Enabled Then
                    PressButton(e.RowIndex, kv.Key, bounds)
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>Focuses the cell's row and raises ButtonClick with an editor holding the cell value.</summary>
        Public Sub PressButton(ByVal rowIndex As Integer, ByVal button As EditorButton, ByVal bounds As Rectangle)
            Dim col As ButtonEditColumn = TryCast(OwningColumn, ButtonEditColumn)
            If col Is Nothing Then Return
            If col.View IsNot Nothing Then col.View.FocusCell(rowIndex, ColumnIndex)
            Dim editor As New ButtonEdit(col.Item)
            editor.Bounds = bounds
            editor.EditValue = DataGridView.Rows(rowIndex).Cells(ColumnIndex).Value
            col.Item.RaiseButtonClick(editor, New ButtonPressedEventArgs(button))
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs, ByVal rowIndex As Integer)
            MyBase.OnKeyDown(e, rowIndex)
            If e.KeyCode = Keys.Enter AndAlso e.Control AndAlso VisibleButtons().Count > 0 Then
                PressButton(rowIndex, VisibleButtons()(0), DataGridView.GetCellDisplayRectangle(ColumnIndex, rowIndex, False))
                e.Handled = True
            End If
        End Sub
    End Class

    ''' <summary>A column edited through a combo box filled from a RepositoryItemComboBox.</summary>
    Public Class ComboEditColumn
        Inherits DataGridViewColumn

        Private ReadOnly _item As RepositoryItemComboBox

        Public Sub New()
            Me.New(New RepositoryItemComboBox)
        End Sub

        Public Sub New(ByVal item As RepositoryItemComboBox)
            MyBase.New(New ComboEditCell)
            _item = item
        End Sub

        Public ReadOnly Property Item() As RepositoryItemComboBox
            Get
                Return _item
            End Get
        End Property
    End Class

    Public Class ComboEditCell
        Inherits DataGridViewTextBoxCell

        Public Overrides ReadOnly Property EditType() As Type
            Get
                Return GetType(ComboEditingControl)
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim ctl As ComboEditingControl = TryCast(DataGridView.EditingControl, ComboEditingControl)
            Dim col As ComboEditColumn = TryCast(OwningColumn, ComboEditColumn)
            If ctl Is Nothing OrElse col Is Nothing Then Return
            ctl.Load(col.Item, If(initialFormattedValue Is Nothing, "", initialFormattedValue.ToString()))
        End Sub
    End Class

    ''' <summary>The combo box shown while a combo cell is edited; raises the item's SelectedIndexChanged.</summary>
    Public Class ComboEditingControl
        Inherits ComboBox
        Implements IDataGridViewEditingControl

        Private _grid As DataGridView
        Private _changed As Boolean
        Private _rowIndex As Integer
        Private _item As RepositoryItemComboBox
        Private _loading As Boolean

        Friend Sub Load(ByVal item As RepositoryItemComboBox, ByVal text As String)
            _loading = True
            Try
                _item = item
                Items.Clear()
                For Each o As Object In item.Items
                    Items.Add(o)
                Next
                DropDownStyle = If(item.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                Dim i As Integer = -1
                For k As Integer = 0 To Items.Count - 1
                    If String.Equals(Items(k).ToString(), text, StringComparison.Ordinal) Then i = k : Exit For
                Next
                If i >= 0 Then
                    SelectedIndex = i
                ElseIf DropDownStyle = ComboBoxStyle.DropDown Then
                    Me.Text = text
                End If
            Finally
                _loading = False
            End Try
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _loading Then Return
            NotifyChange()
            If _item IsNot Nothing Then _item.RaiseSelectedIndexChanged(Me, e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not _loading Then NotifyChange()
        End Sub

        Private Sub NotifyChange()
            _changed = True
            If _grid IsNot Nothing Then _grid.NotifyCurrentCellDirty(True)
        End Sub

        Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return _grid
            End Get
            Set(ByVal value As DataGridView)
                _grid = value
            End Set
        End Property

        Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property

        Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return _rowIndex
            End Get
            Set(ByVal value As Integer)
                _rowIndex = value
            End Set
        End Property

        Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return _changed
            End Get
            Set(ByVal value As Boolean)
                _changed = value
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = dataGridViewCellStyle.Font
        End Sub

        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.F4
                    Return True
                Case Keys.Left, Keys.Right, Keys.Home, Keys.End
                    Return DropDownStyle = ComboBoxStyle.DropDown
                Case Else
                    Return Not dataGridViewWantsInputKey
            End Select
        End Function

        Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return Text
        End Function

        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        End Sub
    End Class

End Namespace

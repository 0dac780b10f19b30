' Stand-in for the XtraGrid in-place editors (v9.1): DataGridView cells for the button and combo repository items and number columns.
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
            Return MyBase.Clone()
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
            ' The sender of ButtonClick is a new ButtonEdit that is never shown and only holds the
            ' cell value, while in XtraGrid it is the grid's active in-place editor.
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

    ''' <summary>
    ''' A text cell whose number column reads a typed figure as the culture writes it ("1.200", "12,5"), as the text
    ''' boxes do (Mono's DataGridView raises no CellParsing); anything else is parsed as before.
    ''' </summary>
    Public Class NumberTextCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Dim n As Decimal
            Dim tipo As TypeCode = Type.GetTypeCode(OwningColumn.ValueType)
            If tipo >= TypeCode.Single AndAlso tipo <= TypeCode.Decimal AndAlso TypeOf formattedValue Is String AndAlso
               Decimal.TryParse(CStr(formattedValue), Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, n) Then Return Convert.ChangeType(n, OwningColumn.ValueType)
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    ''' <summary>
    ''' A column edited through a combo box listing a RepositoryItemComboBox's items; picking
    ''' one raises the item's SelectedIndexChanged with the combo box as sender.
    ''' </summary>
    Public Class ComboEditColumn
        Inherits DataGridViewComboBoxColumn

        Private ReadOnly _item As RepositoryItemComboBox

        Public Sub New()
            Me.New(New RepositoryItemComboBox)
        End Sub

        Public Sub New(ByVal item As RepositoryItemComboBox)
            _item = item
            DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            DisplayStyleForCurrentCellOnly = True
            LoadItems()
            AddHandler item.Items.Changed, Sub(s, e) LoadItems()
        End Sub

        Public ReadOnly Property Item() As RepositoryItemComboBox
            Get
                Return _item
            End Get
        End Property

        Private Sub LoadItems()
            Items.Clear()
            For Each o As Object In _item.Items
                If o IsNot Nothing AndAlso Not IsDBNull(o) Then Items.Add(o.ToString())
            Next
        End Sub

        Public Overrides Function Clone() As Object
            Return New ComboEditColumn(_item)
        End Function

        ''' <summary>Hooks the editing combo box of a cell of this column (called when it is shown).</summary>
        Friend Sub Attach(ByVal combo As ComboBox)
            RemoveHandler combo.SelectionChangeCommitted, AddressOf Combo_SelectionChangeCommitted
            AddHandler combo.SelectionChangeCommitted, AddressOf Combo_SelectionChangeCommitted
            combo.Tag = Me
        End Sub

        Friend Sub Detach(ByVal combo As ComboBox)
            RemoveHandler combo.SelectionChangeCommitted, AddressOf Combo_SelectionChangeCommitted
        End Sub

        Private Sub Combo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs)
            Dim combo As ComboBox = CType(sender, ComboBox)
            If combo.Tag IsNot Me Then Return
            If DataGridView IsNot Nothing Then DataGridView.NotifyCurrentCellDirty(True)
            _item.RaiseSelectedIndexChanged(combo, e)
        End Sub
    End Class

End Namespace

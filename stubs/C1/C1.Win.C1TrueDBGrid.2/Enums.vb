' Stand-in for the C1.Win.C1TrueDBGrid enums and event data (TrueDBGrid 2.0 for WinForms).
Namespace C1.Win.C1TrueDBGrid

    Public Enum AlignHorzEnum
        General = 0
        Near = 1
        Center = 2
        Far = 3
        Justify = 4
    End Enum

    Public Enum CellTipEnum
        NoCellTips = 0
        Anchored = 1
        Floating = 2
        ShowAlways = 3
    End Enum

    Public Enum ColumnMergeEnum
        None = 0
        Free = 1
        Restricted = 2
    End Enum

    Public Enum DataViewEnum
        Normal = 0
        Hierarchical = 1
        GroupBy = 2
        Form = 3
        Inverted = 4
        MultipleLines = 5
    End Enum

    Public Enum DropdownWidthEnum
        [Default] = 0
        Column = 1
        Editor = 2
    End Enum

    Public Enum GradientModeEnum
        None = 0
        Horizontal = 1
        Vertical = 2
        ForwardDiagonal = 3
        BackwardDiagonal = 4
        Radial = 5
        HorizontalCenter = 6
        VerticalCenter = 7
    End Enum

    Public Enum LineStyleEnum
        None = 0
        [Single] = 1
        [Double] = 2
        Raised = 3
        Inset = 4
        Transparent = 5
    End Enum

    Public Enum MarqueeEnum
        DottedCellBorder = 0
        SolidCellBorder = 1
        HighlightCell = 2
        HighlightRow = 3
        HighlightRowRaiseCell = 4
        NoMarquee = 5
        FloatingEditor = 6
        DottedRowBorder = 7
    End Enum

    Public Enum MultiSelectEnum
        None = 0
        Simple = 1
        Extended = 2
    End Enum

    Public Enum PresentationEnum
        Normal = 0
        RadioButton = 1
        SortedComboBox = 2
        ComboBox = 3
        CheckBox = 4
    End Enum

    Public Enum RowSizingEnum
        None = 0
        AllRows = 1
        IndividualRows = 2
    End Enum

    Public Enum ScrollBarStyleEnum
        None = 0
        Always = 1
        Automatic = 2
    End Enum

    Public Enum TabActionEnum
        ControlNavigation = 0
        ColumnNavigation = 1
        GridNavigation = 2
        GridColumnNavigation = 3
    End Enum

    ''' <summary>Event data of the cancelable grid events (BeforeInsert, BeforeDelete, SelChange).</summary>
    Public Class CancelEventArgs
        Inherits EventArgs

        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub CancelEventHandler(ByVal sender As Object, ByVal e As CancelEventArgs)

    ''' <summary>The row and column the grid left.</summary>
    Public Class RowColChangeEventArgs
        Inherits EventArgs
        Private ReadOnly _lastRow As Integer
        Private ReadOnly _lastCol As Integer

        Public Sub New(ByVal lastRow As Integer, ByVal lastCol As Integer)
            _lastRow = lastRow
            _lastCol = lastCol
        End Sub

        Public ReadOnly Property LastRow() As Integer
            Get
                Return _lastRow
            End Get
        End Property

        Public ReadOnly Property LastCol() As Integer
            Get
                Return _lastCol
            End Get
        End Property
    End Class

    Public Delegate Sub RowColChangeEventHandler(ByVal sender As Object, ByVal e As RowColChangeEventArgs)

    ''' <summary>A column event: the column index and its display column.</summary>
    Public Class ColEventArgs
        Inherits EventArgs
        Private ReadOnly _colIndex As Integer
        Private ReadOnly _column As C1DisplayColumn

        Public Sub New(ByVal colIndex As Integer, ByVal column As C1DisplayColumn)
            _colIndex = colIndex
            _column = column
        End Sub

        Public ReadOnly Property ColIndex() As Integer
            Get
                Return _colIndex
            End Get
        End Property

        Public ReadOnly Property Column() As C1DisplayColumn
            Get
                Return _column
            End Get
        End Property
    End Class

    Public Delegate Sub ColEventHandler(ByVal sender As Object, ByVal e As ColEventArgs)

    ''' <summary>Raised before an edited cell is saved; Cancel keeps the old value.</summary>
    Public Class BeforeColUpdateEventArgs
        Inherits ColEventArgs
        Private ReadOnly _oldValue As Object

        Public Sub New(ByVal colIndex As Integer, ByVal column As C1DisplayColumn, ByVal oldValue As Object)
            MyBase.New(colIndex, column)
            _oldValue = oldValue
        End Sub

        Public ReadOnly Property OldValue() As Object
            Get
                Return _oldValue
            End Get
        End Property

        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub BeforeColUpdateEventHandler(ByVal sender As Object, ByVal e As BeforeColUpdateEventArgs)

End Namespace

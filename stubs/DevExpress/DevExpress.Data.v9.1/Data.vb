' Stand-in for DevExpress.Data (v9.1): the summary kinds and selection event data the grid uses.
Namespace DevExpress.Data

    ''' <summary>Aggregate a column summary computes.</summary>
    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Class SelectionChangedEventArgs
        Inherits EventArgs
        Private ReadOnly _action As System.ComponentModel.CollectionChangeAction
        Private ReadOnly _row As Integer

        Public Sub New()
            Me.New(System.ComponentModel.CollectionChangeAction.Refresh, -2147483648)
        End Sub

        Public Sub New(ByVal action As System.ComponentModel.CollectionChangeAction, ByVal controllerRow As Integer)
            _action = action
            _row = controllerRow
        End Sub

        Public ReadOnly Property Action() As System.ComponentModel.CollectionChangeAction
            Get
                Return _action
            End Get
        End Property

        Public ReadOnly Property ControllerRow() As Integer
            Get
                Return _row
            End Get
        End Property
    End Class

    Public Delegate Sub SelectionChangedEventHandler(ByVal sender As Object, ByVal e As SelectionChangedEventArgs)

End Namespace

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

End Namespace

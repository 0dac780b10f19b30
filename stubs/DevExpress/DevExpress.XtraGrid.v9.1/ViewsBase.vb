' Stand-in for DevExpress.XtraGrid.Views.Base (v9.1): views over a grid's data, row handles, and the event data they raise.
Imports System.ComponentModel

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ScrollVisibility
        Never = 0
        Always = 1
        Auto = 2
    End Enum

    Public Enum ShowButtonModeEnum
        [Default] = 0
        ShowAlways = 1
        ShowForFocusedRow = 2
        ShowForFocusedCell = 3
        ShowOnlyInEditor = 4
    End Enum

    Public Enum ShowFilterPanelMode
        [Default] = 0
        ShowAlways = 1
        Never = 2
    End Enum

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Private ReadOnly _rowHandle As Integer
        Private ReadOnly _column As DevExpress.XtraGrid.Columns.GridColumn
        Private ReadOnly _value As Object

        Public Sub New(ByVal rowHandle As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn, ByVal value As Object)
            _rowHandle = rowHandle
            _column = column
            _value = value
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return _rowHandle
            End Get
        End Property

        Public ReadOnly Property Column() As DevExpress.XtraGrid.Columns.GridColumn
            Get
                Return _column
            End Get
        End Property

        Public ReadOnly Property Value() As Object
            Get
                Return _value
            End Get
        End Property
    End Class

    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Private ReadOnly _prev As Integer
        Private ReadOnly _focused As Integer

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            _prev = prevFocusedRowHandle
            _focused = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle() As Integer
            Get
                Return _prev
            End Get
        End Property

        Public ReadOnly Property FocusedRowHandle() As Integer
            Get
                Return _focused
            End Get
        End Property
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Private ReadOnly _prev As DevExpress.XtraGrid.Columns.GridColumn
        Private ReadOnly _focused As DevExpress.XtraGrid.Columns.GridColumn

        Public Sub New(ByVal prevFocusedColumn As DevExpress.XtraGrid.Columns.GridColumn, ByVal focusedColumn As DevExpress.XtraGrid.Columns.GridColumn)
            _prev = prevFocusedColumn
            _focused = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn() As DevExpress.XtraGrid.Columns.GridColumn
            Get
                Return _prev
            End Get
        End Property

        Public ReadOnly Property FocusedColumn() As DevExpress.XtraGrid.Columns.GridColumn
            Get
                Return _focused
            End Get
        End Property
    End Class

    Public Delegate Sub FocusedColumnChangedEventHandler(ByVal sender As Object, ByVal e As FocusedColumnChangedEventArgs)

    ''' <summary>Raised before a changed row is saved; Valid = False keeps the user in the row.</summary>
    Public Class ValidateRowEventArgs
        Inherits EventArgs
        Private ReadOnly _rowHandle As Integer
        Private ReadOnly _row As Object

        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object)
            _rowHandle = rowHandle
            _row = row
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return _rowHandle
            End Get
        End Property

        Public ReadOnly Property Row() As Object
            Get
                Return _row
            End Get
        End Property

        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Delegate Sub ValidateRowEventHandler(ByVal sender As Object, ByVal e As ValidateRowEventArgs)

    ''' <summary>Raised after ValidateRow failed; ExceptionMode says what the view does next.</summary>
    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs
        Private ReadOnly _rowHandle As Integer
        Private ReadOnly _row As Object

        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object, ByVal errorText As String)
            _rowHandle = rowHandle
            _row = row
            Me.ErrorText = errorText
        End Sub

        Public ReadOnly Property RowHandle() As Integer
            Get
                Return _rowHandle
            End Get
        End Property

        Public ReadOnly Property Row() As Object
            Get
                Return _row
            End Get
        End Property

        Public Property ErrorText As String
        Public Property WindowCaption As String = "Error"
        Public Property ExceptionMode As DevExpress.XtraEditors.Controls.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
    End Class

    Public Delegate Sub InvalidRowExceptionEventHandler(ByVal sender As Object, ByVal e As InvalidRowExceptionEventArgs)

    ''' <summary>A view of a grid control's data.</summary>
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl
        Private _initCount As Integer

        Public Property Name As String = ""
        Public Property ViewCaption As String = ""
        Public Property Tag As Object

        ''' <summary>The grid control the view belongs to.</summary>
        Public Property GridControl() As GridControl
            Get
                Return _gridControl
            End Get
            Set(ByVal value As GridControl)
                _gridControl = value
            End Set
        End Property

        ''' <summary>
        ''' Always 0 in this stub, whatever data is bound. In DevExpress, RowCount gives the number
        ''' of rows the view shows.
        ''' </summary>
        Public Overridable ReadOnly Property RowCount() As Integer
            Get
                Return 0
            End Get
        End Property

        Protected ReadOnly Property IsInitializing() As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
        End Sub

        ''' <summary>Called by the grid control when its data source changes.</summary>
        Friend Overridable Sub SetDataSource(ByVal source As Object)
        End Sub

        ''' <summary>Called when the view becomes (or stops being) the grid control's main view.</summary>
        Friend Overridable Sub Attach(ByVal grid As GridControl)
            _gridControl = grid
        End Sub

        Friend Overridable Sub Detach()
        End Sub

        ''' <summary>
        ''' Empty in this stub, so no rows are reloaded. In DevExpress, RefreshData reloads the
        ''' view's data from its data source.
        ''' </summary>
        Public Overridable Sub RefreshData()
        End Sub

        ''' <summary>
        ''' Empty in this stub, so nothing is recalculated or redrawn. In DevExpress, LayoutChanged
        ''' updates the view's layout and repaints it.
        ''' </summary>
        Public Overridable Sub LayoutChanged()
        End Sub
    End Class

End Namespace

' Stand-in for DevExpress.XtraEditors.Controls (v9.1): editor buttons, their click event and the editors' enums.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Ok = 6
        Plus = 7
        Minus = 8
        Undo = 9
        Redo = 10
        Delete = 11
        Combo = 12
        SpinUp = 13
        SpinDown = 14
        SpinRight = 15
        SpinLeft = 16
        Ellipsis = 17
        DropDown = 18
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum

    ''' <summary>What a view does after its row validation fails.</summary>
    Public Enum ExceptionMode
        DisplayError = 0
        ThrowException = 1
        NoAction = 2
        Ignore = 3
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    ''' <summary>A button of a button editor.</summary>
    Public Class EditorButton
        Private ReadOnly _appearance As New AppearanceObject

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property Caption As String = ""
        Public Property Image As Image
        Public Property ImageLocation As DevExpress.XtraEditors.ImageLocation = DevExpress.XtraEditors.ImageLocation.Default
        Public Property Kind As ButtonPredefines
        Public Property ToolTip As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Tag As Object

        ''' <summary>The text a plain button shows for this kind.</summary>
        Public Function DisplayText() As String
            ' A button's kind is shown as a plain text symbol on an ordinary button, while
            ' DevExpress paints a glyph for each predefined kind.
            If Kind = ButtonPredefines.Glyph AndAlso Caption <> "" AndAlso Image Is Nothing Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown : Return "▼"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "▲"
                Case ButtonPredefines.Close, ButtonPredefines.Delete : Return "X"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Ok : Return "OK"
                Case ButtonPredefines.Glyph : Return If(Image Is Nothing, "...", "")
                Case Else : Return "..."
            End Select
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)

        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b As EditorButton In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Private ReadOnly _button As EditorButton

        Public Sub New(ByVal button As EditorButton)
            _button = button
        End Sub

        Public ReadOnly Property Button() As EditorButton
            Get
                Return _button
            End Get
        End Property
    End Class

    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    ''' <summary>The items a combo editor lists.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        Public Event Changed As EventHandler

        Public Sub AddRange(ByVal items() As Object)
            For Each i As Object In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

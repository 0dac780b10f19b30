' Stand-in for DevExpress.XtraEditors.Repository (v9.1): the editor settings a grid column or bar item uses in its cells.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings and events of an in-place editor; the host raises its events.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _appearance As New AppearanceObject
        Private ReadOnly _appearanceFocused As New AppearanceObject
        Private ReadOnly _lookAndFeel As New UserLookAndFeel

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        ''' <summary>
        ''' ReadOnly and MaxLength are only stored and none of the editors here applies them, while
        ''' DevExpress editors block or limit typing by them.
        ''' </summary>
        Public Property [ReadOnly] As Boolean
        Public Property Tag As Object

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property AppearanceFocused() As AppearanceObject
            Get
                Return _appearanceFocused
            End Get
        End Property

        Public ReadOnly Property LookAndFeel() As UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Public Event Click As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub RaiseClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Public Sub RaiseEditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public Property MaxLength As Integer
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Private _acceptsTab As Boolean
        ''' <summary>Raised when a setting the owning editor mirrors changes.</summary>
        Public Event PropertiesChanged As EventHandler

        Public Property AcceptsTab() As Boolean
            Get
                Return _acceptsTab
            End Get
            Set(ByVal value As Boolean)
                _acceptsTab = value
                RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>A text cell with buttons; ButtonClick fires when one is pressed.</summary>
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly _buttons As New EditorButtonCollection
        Private _defaultButton As EditorButton

        ''' <summary>A new editor has one button; a designer (BeginInit ... EndInit) sets its own buttons.</summary>
        Public Sub New()
            _defaultButton = New EditorButton(DefaultButtonKind())
            _buttons.Add(_defaultButton)
        End Sub

        Public Overrides Sub BeginInit()
            If _defaultButton IsNot Nothing AndAlso _buttons.Count = 1 AndAlso _buttons(0) Is _defaultButton Then _buttons.Clear()
            _defaultButton = Nothing
        End Sub

        Public Overrides Sub EndInit()
            If _buttons.Count = 0 Then _buttons.Add(New EditorButton(DefaultButtonKind()))
        End Sub

        Protected Overridable Function DefaultButtonKind() As ButtonPredefines
            Return ButtonPredefines.Ellipsis
        End Function

        Public ReadOnly Property Buttons() As EditorButtonCollection
            Get
                Return _buttons
            End Get
        End Property

        Public Property ButtonsStyle As BorderStyles = BorderStyles.Default
        Public Property TextEditStyle As TextEditStyles = TextEditStyles.Standard
        Public Property ValidateOnEnterKey As Boolean
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode = EditValueChangedFiringMode.Default

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        ''' <summary>Called by the host editor when the user presses one of the buttons.</summary>
        Public Sub RaiseButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            ' Both events fire together on the click here, while DevExpress raises ButtonPressed
            ' on mouse down and ButtonClick only on a completed click.
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private ReadOnly _items As New ComboBoxItemCollection

        Protected Overrides Function DefaultButtonKind() As ButtonPredefines
            Return ButtonPredefines.Combo
        End Function

        Public ReadOnly Property Items() As ComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Event SelectedIndexChanged As EventHandler

        Public Sub RaiseSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemButtonEdit

        Protected Overrides Function DefaultButtonKind() As ButtonPredefines
            Return ButtonPredefines.Combo
        End Function
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)

        Public Sub AddRange(ByVal items() As RepositoryItem)
            For Each i As RepositoryItem In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace

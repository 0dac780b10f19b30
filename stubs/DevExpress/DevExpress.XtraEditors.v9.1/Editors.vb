' Stand-in for DevExpress.XtraEditors controls (v9.1): PanelControl, MemoEdit and ButtonEdit on plain WinForms controls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        NearText = 10
    End Enum

    ''' <summary>A panel; its appearance back colour becomes the panel's BackColor.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _appearance As New AppearanceObject
        ''' <summary>
        ''' This look-and-feel object is never read here, so skin or style settings have no effect
        ''' on the panel, unlike DevExpress, where they decide how it is painted.
        ''' </summary>
        Private ReadOnly _lookAndFeel As New UserLookAndFeel
        Private _borderStyle As BorderStyles = BorderStyles.Default

        Public Sub New()
            AddHandler _appearance.Changed, AddressOf AppearanceChanged
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel() As UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Public Shadows Property BorderStyle() As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As BorderStyles)
                _borderStyle = value
                Select Case value
                    Case BorderStyles.NoBorder : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                    Case BorderStyles.Style3D : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Case Else : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                End Select
            End Set
        End Property

        Private Sub AppearanceChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not _appearance.UsedBackColor().IsEmpty Then BackColor = _appearance.UsedBackColor()
            If Not _appearance.UsedForeColor().IsEmpty Then ForeColor = _appearance.UsedForeColor()
            If _appearance.UsedFont() IsNot Nothing Then Font = _appearance.UsedFont()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A multi-line text box.</summary>
    Public Class MemoEdit
        Inherits TextBox
        Implements ISupportInitialize

        Private ReadOnly _properties As New RepositoryItemMemoEdit

        Public Sub New()
            Multiline = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            AddHandler _properties.PropertiesChanged, Sub(s, e) AcceptsTab = _properties.AcceptsTab
        End Sub

        Public ReadOnly Property Properties() As RepositoryItemMemoEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue() As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                ' Reading EditValue back always gives the Text string, so a null or DBNull set
                ' here returns "", while DevExpress editors return the object that was assigned.
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A text box with the buttons of its Properties (a RepositoryItemButtonEdit); pressing one
    ''' raises Properties.ButtonClick with this editor as sender.
    ''' </summary>
    Public Class ButtonEdit
        Inherits UserControl

        Private _properties As RepositoryItemButtonEdit
        Private ReadOnly _text As New TextBox
        Private ReadOnly _buttons As New List(Of Button)
        Private ReadOnly _tips As New ToolTip

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemButtonEdit)
        End Sub

        Public Sub New(ByVal properties As RepositoryItemButtonEdit)
            _properties = properties
            _text.BorderStyle = System.Windows.Forms.BorderStyle.None
            Controls.Add(_text)
            BackColor = SystemColors.Window
            Size = New Size(120, 20)
            AddHandler _text.TextChanged, AddressOf TextChangedInner
            AddHandler _text.KeyDown, Sub(s, e) OnKeyDown(e)
            BuildButtons()
        End Sub

        Public Property Properties() As RepositoryItemButtonEdit
            Get
                Return _properties
            End Get
            Set(ByVal value As RepositoryItemButtonEdit)
                _properties = If(value, New RepositoryItemButtonEdit)
                BuildButtons()
            End Set
        End Property

        Public Property EditValue() As Object
            Get
                Return _text.Text
            End Get
            Set(ByVal value As Object)
                ' As in MemoEdit, null or DBNull comes back as "" and any other value as its
                ' string, not as the assigned object.
                _text.Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Public Overrides Property Text() As String
            Get
                Return _text.Text
            End Get
            Set(ByVal value As String)
                _text.Text = value
            End Set
        End Property

        ''' <summary>Rebuilds the buttons from Properties.Buttons.</summary>
        Public Sub BuildButtons()
            For Each b As Button In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            ' DisableTextEditor and HideTextEditor both just make the text read-only and it stays
            ' visible, whereas DevExpress hides the text box under HideTextEditor.
            _text.ReadOnly = _properties.TextEditStyle <> TextEditStyles.Standard
            For Each b As EditorButton In _properties.Buttons
                If Not b.Visible Then Continue For
                Dim btn As New Button
                btn.Text = b.DisplayText()
                btn.Image = b.Image
                btn.Enabled = b.Enabled
                btn.FlatStyle = FlatStyle.Flat
                btn.Tag = b
                btn.TabStop = False
                If b.ToolTip <> "" Then _tips.SetToolTip(btn, b.ToolTip)
                AddHandler btn.Click, AddressOf ButtonPressedInner
                _buttons.Add(btn)
                Controls.Add(btn)
            Next
            PerformLayout()
        End Sub

        ''' <summary>Buttons at the right edge, the text box in the rest.</summary>
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim w As Integer = ClientSize.Width
            Dim h As Integer = ClientSize.Height
            Dim x As Integer = w
            For i As Integer = _buttons.Count - 1 To 0 Step -1
                x -= 22
                _buttons(i).SetBounds(x, 0, 22, h)
            Next
            _text.SetBounds(2, Math.Max(0, (h - _text.PreferredHeight) \ 2), Math.Max(10, x - 4), _text.PreferredHeight)
        End Sub

        ''' <summary>Presses a button as the user would.</summary>
        Public Sub PerformClick(ByVal button As EditorButton)
            _properties.RaiseButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub

        Private Sub ButtonPressedInner(ByVal sender As Object, ByVal e As EventArgs)
            PerformClick(CType(CType(sender, Button).Tag, EditorButton))
        End Sub

        Private Sub TextChangedInner(ByVal sender As Object, ByVal e As EventArgs)
            ' This fires on every text change whatever EditValueChangedFiringMode says, while
            ' DevExpress delays the event in Buffered mode.
            RaiseEvent EditValueChanged(Me, e)
            _properties.RaiseEditValueChanged(Me, e)
        End Sub
    End Class

End Namespace

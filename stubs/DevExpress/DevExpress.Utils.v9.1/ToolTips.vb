' Stand-in for DevExpress.Utils tool tips (v9.1): ToolTipController and SuperToolTip over a WinForms ToolTip.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
    End Enum

    Public Enum ToolTipIconType
        None = 0
        Application = 1
        Asterisk = 2
        [Error] = 3
        Exclamation = 4
        Hand = 5
        Information = 6
        Question = 7
        Warning = 8
        WindLogo = 9
    End Enum

    ''' <summary>A line of a super tool tip.</summary>
    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
    End Class

    ''' <summary>A tool tip made of a title and text lines.</summary>
    Public Class SuperToolTip
        Private ReadOnly _items As New ToolTipItemCollection

        Public ReadOnly Property Items() As ToolTipItemCollection
            Get
                Return _items
            End Get
        End Property

        ''' <summary>Title on the first line, then each item's text.</summary>
        Public Function ToText() As String
            Return String.Join(Environment.NewLine, _items.Select(Function(i) i.Text).Where(Function(t) t <> "").ToArray())
        End Function
    End Class

    ''' <summary>Shows tool tips for controls through a WinForms ToolTip.</summary>
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _tip As New ToolTip
        Private ReadOnly _texts As New Dictionary(Of Control, String)
        Private ReadOnly _titles As New Dictionary(Of Control, String)
        Private ReadOnly _icons As New Dictionary(Of Control, ToolTipIconType)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Rounded and ToolTipType are only stored and the WinForms ToolTip draws every tip alike,
        ''' whereas in DevExpress they give the tip rounded corners and choose between a standard
        ''' tip and a super tip.
        ''' </summary>
        Public Property Rounded As Boolean
        Public Property ToolTipType As ToolTipType = ToolTipType.Default

        Public Sub SetSuperTip(ByVal control As Control, ByVal tip As SuperToolTip)
            If control Is Nothing Then Return
            If tip Is Nothing Then
                _texts.Remove(control)
            Else
                _texts(control) = tip.ToText()
            End If
            Apply(control)
        End Sub

        Public Sub SetToolTip(ByVal control As Control, ByVal text As String)
            If control Is Nothing Then Return
            _texts(control) = If(text, "")
            Apply(control)
        End Sub

        Public Function GetToolTip(ByVal control As Control) As String
            Dim t As String = Nothing
            If control IsNot Nothing AndAlso _texts.TryGetValue(control, t) Then Return t
            Return ""
        End Function

        Public Sub SetTitle(ByVal control As Control, ByVal title As String)
            If control Is Nothing Then Return
            _titles(control) = If(title, "")
            Apply(control)
        End Sub

        Public Sub SetToolTipIconType(ByVal control As Control, ByVal icon As ToolTipIconType)
            If control Is Nothing Then Return
            ' The icon is only stored, because Apply never reads _icons, so tips here show no
            ' icon, whereas the DevExpress controller draws the chosen icon beside the text.
            _icons(control) = icon
        End Sub

        Private Sub Apply(ByVal control As Control)
            Dim text As String = Nothing
            Dim title As String = Nothing
            _texts.TryGetValue(control, text)
            _titles.TryGetValue(control, title)
            If String.IsNullOrEmpty(title) Then
                _tip.SetToolTip(control, If(text, ""))
            Else
                _tip.SetToolTip(control, title & Environment.NewLine & If(text, ""))
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

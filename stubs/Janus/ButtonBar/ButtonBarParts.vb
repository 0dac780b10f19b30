' Stand-in for the groups, items, collections, format styles and event arguments of Janus.Windows.ButtonBar.
Namespace Janus.Windows.ButtonBar

    Public Class ButtonBarFormatStyle
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorGradient As Color = Color.Empty
        ''' <summary>
        ''' Gradient, bold, italic and alpha settings are only kept here; the bar's buttons take
        ''' just Font, BackColor and ForeColor, while Janus paints with all of them.
        ''' </summary>
        Public Property BackgroundGradientMode As BackgroundGradientMode = BackgroundGradientMode.Solid
        Public Property Font As Font
        Public Property FontBold As TriState = TriState.Default
        Public Property FontItalic As TriState = TriState.Default
        Public Property ForeColor As Color = Color.Empty
        Public Property ForeColorAlphaMode As AlphaMode = AlphaMode.Opaque
    End Class

    Public Class ButtonBarVisualStyleAreas
        Public Property BackgroundStyle As VisualStyle = VisualStyle.Default
        Public Property ControlBorderStyle As VisualStyle = VisualStyle.Default
        Public Property GroupsStyle As VisualStyle = VisualStyle.Default
        Public Property ItemsStyle As VisualStyle = VisualStyle.Default
    End Class

    Public Class ButtonBarItem
        Private mText As String = ""
        Private mImage As Image
        Private mIcon As Icon
        Private mVisible As Boolean = True
        Private mToolTipText As String = ""

        Friend Grupo As ButtonBarGroup

        Public Property Key As String = ""
        Public Property Tag As Object
        Public Property TagString As String = ""
        Public ReadOnly Property FormatStyle As New ButtonBarFormatStyle()

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = If(value, "")
                Cambiado()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(ByVal value As Image)
                mImage = value
                Cambiado()
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return mIcon
            End Get
            Set(ByVal value As Icon)
                mIcon = value
                Cambiado()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Cambiado()
            End Set
        End Property

        Public Property ToolTipText As String
            Get
                Return mToolTipText
            End Get
            Set(ByVal value As String)
                mToolTipText = If(value, "")
                Cambiado()
            End Set
        End Property

        Private Sub Cambiado()
            If Grupo IsNot Nothing Then Grupo.Cambiado()
        End Sub
    End Class

    Public Class ButtonBarGroup
        Private mText As String = ""
        Private mVisible As Boolean = True
        Private mView As ButtonBarView = ButtonBarView.Default
        Private ReadOnly mItems As ButtonBarItemCollection

        Friend Barra As ButtonBar
        Friend Expandido As Boolean = True

        Public Sub New()
            mItems = New ButtonBarItemCollection(Me)
        End Sub

        Public Sub New(ByVal text As String)
            Me.New()
            mText = If(text, "")
        End Sub

        Public Property Key As String = ""
        Public Property TextAlignment As Alignment = Alignment.Default
        Public ReadOnly Property FormatStyle As New ButtonBarFormatStyle()

        Public ReadOnly Property Items As ButtonBarItemCollection
            Get
                Return mItems
            End Get
        End Property

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = If(value, "")
                Cambiado()
            End Set
        End Property

        Public Property View As ButtonBarView
            Get
                Return mView
            End Get
            Set(ByVal value As ButtonBarView)
                mView = value
                Cambiado()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Cambiado()
            End Set
        End Property

        Friend Sub Cambiado()
            If Barra IsNot Nothing Then Barra.Cambiado()
        End Sub
    End Class

    ''' <summary>The items of a group, by position or by Key.</summary>
    Public Class ButtonBarItemCollection
        Implements IEnumerable(Of ButtonBarItem)

        Private ReadOnly mGrupo As ButtonBarGroup
        Private ReadOnly mLista As New List(Of ButtonBarItem)

        Public Sub New(ByVal grupo As ButtonBarGroup)
            mGrupo = grupo
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As ButtonBarItem
            Get
                Return mLista(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As ButtonBarItem
            Get
                Return mLista.FirstOrDefault(Function(i) String.Equals(i.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return mLista.Count
            End Get
        End Property

        Public Function Add(ByVal item As ButtonBarItem) As ButtonBarItem
            item.Grupo = mGrupo
            mLista.Add(item)
            mGrupo.Cambiado()
            Return item
        End Function

        Public Function Add(ByVal text As String) As ButtonBarItem
            Dim item As New ButtonBarItem()
            item.Text = text
            Return Add(item)
        End Function

        Public Sub RemoveAt(ByVal index As Integer)
            mLista(index).Grupo = Nothing
            mLista.RemoveAt(index)
            mGrupo.Cambiado()
        End Sub

        Public Sub Clear()
            For Each item As ButtonBarItem In mLista
                item.Grupo = Nothing
            Next
            mLista.Clear()
            mGrupo.Cambiado()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ButtonBarItem) Implements IEnumerable(Of ButtonBarItem).GetEnumerator
            Return mLista.ToList().GetEnumerator()
        End Function

        Private Function GetEnumeratorNoGenerico() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>The groups of a ButtonBar, by position or by Key.</summary>
    Public Class ButtonBarGroupCollection
        Implements IEnumerable(Of ButtonBarGroup)

        Private ReadOnly mBarra As ButtonBar
        Private ReadOnly mLista As New List(Of ButtonBarGroup)

        Public Sub New(ByVal barra As ButtonBar)
            mBarra = barra
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As ButtonBarGroup
            Get
                Return mLista(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As ButtonBarGroup
            Get
                Return mLista.FirstOrDefault(Function(g) String.Equals(g.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return mLista.Count
            End Get
        End Property

        Public Function Add(ByVal group As ButtonBarGroup) As ButtonBarGroup
            group.Barra = mBarra
            mLista.Add(group)
            mBarra.Cambiado()
            Return group
        End Function

        Public Sub AddRange(ByVal groups() As ButtonBarGroup)
            For Each group As ButtonBarGroup In groups
                Add(group)
            Next
        End Sub

        Public Sub Clear()
            For Each group As ButtonBarGroup In mLista
                group.Barra = Nothing
            Next
            mLista.Clear()
            mBarra.Cambiado()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ButtonBarGroup) Implements IEnumerable(Of ButtonBarGroup).GetEnumerator
            Return mLista.ToList().GetEnumerator()
        End Function

        Private Function GetEnumeratorNoGenerico() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class ItemCancelEventArgs
        Inherits System.ComponentModel.CancelEventArgs

        Private ReadOnly mItem As ButtonBarItem

        Public Sub New(ByVal item As ButtonBarItem)
            mItem = item
        End Sub

        Public ReadOnly Property Item As ButtonBarItem
            Get
                Return mItem
            End Get
        End Property
    End Class

End Namespace

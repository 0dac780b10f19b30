' Stand-in for ComponentFactory.Krypton.Navigator.KryptonNavigator: a WinForms TabControl holding KryptonPages.
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Navigator

    Public Class KryptonNavigator
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize

        Private ReadOnly mPages As KryptonPageCollection

        ''' <summary>Raised after a page becomes the selected one.</summary>
        Public Shadows Event Selected(ByVal sender As Object, ByVal e As KryptonPageEventArgs)
        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            mPages = New KryptonPageCollection(Me)
        End Sub

        ''' <summary>
        ''' NavigatorMode, PageBackStyle and the Bar, Button, Group, Header, Panel and State objects
        ''' are only stored in this stub, so the TabControl draws its usual tabs whatever they hold,
        ''' whereas Krypton lays out and paints the navigator from them.
        ''' </summary>
        Public Property NavigatorMode As NavigatorMode = NavigatorMode.BarTabGroup
        Public Property PageBackStyle As PaletteBackStyle = PaletteBackStyle.ControlClient
        Public ReadOnly Property Bar As New NavigatorBar()
        Public ReadOnly Property Button As New NavigatorButton()
        Public ReadOnly Property Group As New NavigatorGroup()
        Public ReadOnly Property Header As New NavigatorHeader()
        Public ReadOnly Property Panel As New NavigatorPanel()
        Public ReadOnly Property StateNormal As New PaletteNavigator()
        Public ReadOnly Property StatePressed As New PaletteNavigator()
        Public ReadOnly Property StateSelected As New PaletteNavigator()

        Public ReadOnly Property Pages As KryptonPageCollection
            Get
                Return mPages
            End Get
        End Property

        Public Property SelectedPage As KryptonPage
            Get
                Return TryCast(SelectedTab, KryptonPage)
            End Get
            Set(ByVal value As KryptonPage)
                SelectedTab = value
            End Set
        End Property

        ' A disabled page keeps its tab but cannot be opened.
        Protected Overrides Sub OnSelecting(ByVal e As TabControlCancelEventArgs)
            If e.TabPage IsNot Nothing AndAlso Not e.TabPage.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelected(ByVal e As TabControlEventArgs)
            MyBase.OnSelected(e)
            If Not mIniciando Then RaiseEvent Selected(Me, New KryptonPageEventArgs(TryCast(e.TabPage, KryptonPage), e.TabPageIndex))
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not mIniciando Then RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        ' Between BeginInit and EndInit (the designer building the form) no selection event is raised.
        Private mIniciando As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mIniciando = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mIniciando = False
        End Sub
    End Class

    ''' <summary>The pages of a KryptonNavigator, by position or by Name.</summary>
    Public Class KryptonPageCollection
        Implements IEnumerable(Of KryptonPage)

        Private ReadOnly mOwner As KryptonNavigator

        Public Sub New(ByVal owner As KryptonNavigator)
            mOwner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As KryptonPage
            Get
                Return CType(mOwner.TabPages(index), KryptonPage)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As KryptonPage
            Get
                Return CType(mOwner.TabPages(name), KryptonPage)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return mOwner.TabPages.Count
            End Get
        End Property

        Public Sub Add(ByVal page As KryptonPage)
            mOwner.TabPages.Add(page)
        End Sub

        Public Sub AddRange(ByVal pages() As KryptonPage)
            For Each page As KryptonPage In pages
                Add(page)
            Next
        End Sub

        Public Sub Clear()
            mOwner.TabPages.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of KryptonPage) Implements IEnumerable(Of KryptonPage).GetEnumerator
            Return mOwner.TabPages.OfType(Of KryptonPage)().GetEnumerator()
        End Function

        Private Function GetEnumeratorNoGenerico() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class KryptonPageEventArgs
        Inherits EventArgs

        Private ReadOnly mItem As KryptonPage
        Private ReadOnly mIndex As Integer

        Public Sub New(ByVal item As KryptonPage, ByVal index As Integer)
            mItem = item
            mIndex = index
        End Sub

        Public ReadOnly Property Item As KryptonPage
            Get
                Return mItem
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return mIndex
            End Get
        End Property
    End Class

End Namespace

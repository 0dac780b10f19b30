' Stand-in for Janus.Windows.UI.Tab.UITab: a WinForms TabControl whose UITabPages are found by key and can be hidden
' (TabVisible) and shown again in their place.
Imports Janus.Windows.UI

Namespace Janus.Windows.UI.Tab

    Public Class UITab
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize

        ' Every page the tab holds, hidden ones too, in their order.
        Private ReadOnly mPaginas As New List(Of UITabPage)
        Private ReadOnly mTabPages As UITabPageCollection
        Private mShowTabs As Boolean = True
        Private mMoviendo As Boolean

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs)

        Public Sub New()
            mTabPages = New UITabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As UITabPageCollection
            Get
                Return mTabPages
            End Get
        End Property

        Public Shadows Property SelectedTab As UITabPage
            Get
                Return TryCast(MyBase.SelectedTab, UITabPage)
            End Get
            Set(ByVal value As UITabPage)
                MyBase.SelectedTab = value
            End Set
        End Property

        ''' <summary>False hides the tab strip; the selected page fills the control.</summary>
        Public Property ShowTabs As Boolean
            Get
                Return mShowTabs
            End Get
            Set(ByVal value As Boolean)
                mShowTabs = value
                If value Then
                    Appearance = TabAppearance.Normal
                    SizeMode = TabSizeMode.Normal
                Else
                    Appearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property

        ''' <summary>The control's inner padding (TabControl's own Padding is the tab caption's).</summary>
        Public Shadows Property Padding As System.Windows.Forms.Padding
            Get
                Return DirectCast(Me, Control).Padding
            End Get
            Set(ByVal value As System.Windows.Forms.Padding)
                DirectCast(Me, Control).Padding = value
            End Set
        End Property

        Public Property FlatBorderColor As Color = Color.Empty
        Public Property PageBorder As PageBorder = PageBorder.None
        Public Property ShowFocusRectangle As Boolean = True
        Public Property TabDisplay As TabDisplay = TabDisplay.Text
        Public Property VisualStyle As TabVisualStyle = TabVisualStyle.Office2003
        Public ReadOnly Property TabsStateStyles As New TabStateStyles()
        Public ReadOnly Property TabStripFormatStyle As New JanusFormatStyle()

        Friend ReadOnly Property Paginas As List(Of UITabPage)
            Get
                Return mPaginas
            End Get
        End Property

        ''' <summary>Takes a page into the tab; a page with TabVisible False is kept but not shown.</summary>
        Friend Sub Registrar(ByVal pagina As UITabPage)
            If Not mPaginas.Contains(pagina) Then
                mPaginas.Add(pagina)
                pagina.Propietario = Me
            End If
            MostrarPagina(pagina, pagina.TabVisible)
        End Sub

        Friend Sub MostrarPagina(ByVal pagina As UITabPage, ByVal visible As Boolean)
            Dim mostrada As Boolean = MyBase.TabPages.Contains(pagina)
            If visible = mostrada Then Return
            ' The selected page stays selected when another tab comes or goes; the event tells only a real change.
            Dim seleccionada As TabPage = MyBase.SelectedTab
            mMoviendo = True
            If visible Then
                ' Back in its place: after the shown pages that come before it.
                Dim posicion As Integer = 0
                For Each otra As UITabPage In mPaginas
                    If otra Is pagina Then Exit For
                    If MyBase.TabPages.Contains(otra) Then posicion += 1
                Next
                MyBase.TabPages.Insert(posicion, pagina)
            Else
                ' The focus leaves the page first: Mono moves it into the tab, which may have no page left.
                If pagina.ContainsFocus Then Me.Focus()
                MyBase.TabPages.Remove(pagina)
            End If
            If seleccionada IsNot Nothing AndAlso MyBase.TabPages.Contains(seleccionada) Then MyBase.SelectedTab = seleccionada
            ' Mono leaves hidden the page it selects in place of a removed one.
            Dim indice As Integer = MyBase.SelectedIndex
            If indice >= 0 AndAlso Not MyBase.TabPages(indice).Visible Then MyBase.SelectedIndex = -1 : MyBase.SelectedIndex = indice
            mMoviendo = False
            If MyBase.SelectedTab IsNot seleccionada Then OnSelectedIndexChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim pagina As UITabPage = TryCast(e.Control, UITabPage)
            If pagina IsNot Nothing AndAlso Not mPaginas.Contains(pagina) Then
                ' Added through Controls: it is shown already, so only a hidden one is taken out.
                mPaginas.Add(pagina)
                pagina.Propietario = Me
                If Not pagina.TabVisible Then MostrarPagina(pagina, False)
            End If
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not mIniciando AndAlso Not mMoviendo Then RaiseEvent SelectedTabChanged(Me, New TabEventArgs(SelectedTab))
        End Sub

        ' Janus lets other controls (buttons) sit on the tab; a TabControl takes only pages, so those go to the
        ' tab's parent, in front of it.
        Private ReadOnly mSuperpuestos As New List(Of Control)

        Protected Overrides Function CreateControlsInstance() As Control.ControlCollection
            Return New UITabControles(Me)
        End Function

        Friend Sub Superponer(ByVal c As Control)
            If Not mSuperpuestos.Contains(c) Then mSuperpuestos.Add(c)
            ColocarSuperpuestos()
        End Sub

        Friend Function EsSuperpuesto(ByVal c As Control) As Boolean
            Return mSuperpuestos.Contains(c)
        End Function

        Private Sub ColocarSuperpuestos()
            If Parent Is Nothing Then Exit Sub
            For Each c As Control In mSuperpuestos
                If c.Parent IsNot Parent Then Parent.Controls.Add(c)
                c.BringToFront()
            Next
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            ColocarSuperpuestos()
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

    ' The controls of a UITab: pages as in a TabControl, anything else laid over the tab.
    Friend Class UITabControles
        Inherits TabControl.ControlCollection

        Private ReadOnly mTab As UITab

        Public Sub New(ByVal owner As UITab)
            MyBase.New(owner)
            mTab = owner
        End Sub

        Public Overrides Sub Add(ByVal value As Control)
            If TypeOf value Is TabPage Then MyBase.Add(value) Else mTab.Superponer(value)
        End Sub

        Public Overrides Sub SetChildIndex(ByVal child As Control, ByVal newIndex As Integer)
            If mTab.EsSuperpuesto(child) Then child.BringToFront() Else MyBase.SetChildIndex(child, newIndex)
        End Sub
    End Class

    ''' <summary>All the pages of a UITab (hidden ones too), by position or by Key.</summary>
    Public Class UITabPageCollection
        Implements IEnumerable(Of UITabPage)

        Private ReadOnly mOwner As UITab

        Public Sub New(ByVal owner As UITab)
            mOwner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As UITabPage
            Get
                Return mOwner.Paginas(index)
            End Get
        End Property

        ''' <summary>The page whose Key (else Name) is this text; Nothing when there is none.</summary>
        Default Public ReadOnly Property Item(ByVal key As String) As UITabPage
            Get
                For Each pagina As UITabPage In mOwner.Paginas
                    If String.Equals(pagina.Key, key, StringComparison.OrdinalIgnoreCase) Then Return pagina
                Next
                For Each pagina As UITabPage In mOwner.Paginas
                    If String.Equals(pagina.Name, key, StringComparison.OrdinalIgnoreCase) Then Return pagina
                Next
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return mOwner.Paginas.Count
            End Get
        End Property

        Public Sub Add(ByVal page As UITabPage)
            mOwner.Registrar(page)
        End Sub

        Public Sub AddRange(ByVal pages() As UITabPage)
            For Each page As UITabPage In pages
                Add(page)
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of UITabPage) Implements IEnumerable(Of UITabPage).GetEnumerator
            Return mOwner.Paginas.ToList().GetEnumerator()
        End Function

        Private Function GetEnumeratorNoGenerico() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class TabStateStyles
        Public ReadOnly Property HotFormatStyle As New JanusFormatStyle()
        Public ReadOnly Property PressedFormatStyle As New JanusFormatStyle()
    End Class

    Public Class TabEventArgs
        Inherits EventArgs

        Private ReadOnly mPage As UITabPage

        Public Sub New(ByVal page As UITabPage)
            mPage = page
        End Sub

        Public ReadOnly Property Page As UITabPage
            Get
                Return mPage
            End Get
        End Property
    End Class

End Namespace

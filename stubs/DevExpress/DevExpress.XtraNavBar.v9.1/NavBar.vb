' Stand-in for DevExpress.XtraNavBar (v9.1): NavBarControl with groups of item links, drawn with plain WinForms buttons.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Enum NavBarGroupStyle
        [Default] = 0
        LargeIconsText = 1
        SmallIconsText = 2
        LargeIconsList = 3
        SmallIconsList = 4
        ControlContainer = 5
    End Enum

    ''' <summary>What groups and items share: caption, name, tag, images, visibility.</summary>
    Public Class NavElement
        Inherits Component

        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _largeImage As Image
        Private _smallImage As Image
        Friend Changed As Action

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Hint As String = ""

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                OnChanged()
            End Set
        End Property

        Public Property LargeImage() As Image
            Get
                Return _largeImage
            End Get
            Set(ByVal value As Image)
                _largeImage = value
                OnChanged()
            End Set
        End Property

        Public Property SmallImage() As Image
            Get
                Return _smallImage
            End Get
            Set(ByVal value As Image)
                _smallImage = value
                OnChanged()
            End Set
        End Property

        Protected Sub OnChanged()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    ''' <summary>A command shown through links in groups; LinkClicked fires when one is clicked.</summary>
    Public Class NavBarItem
        Inherits NavElement

        Public Property Enabled As Boolean = True

        Public Event LinkClicked As NavBarLinkEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal caption As String)
            Me.Caption = caption
        End Sub

        Friend Sub RaiseLinkClicked(ByVal e As NavBarLinkEventArgs)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    ''' <summary>An item's appearance in a group.</summary>
    Public Class NavBarItemLink
        Private ReadOnly _item As NavBarItem
        Private ReadOnly _group As NavBarGroup

        Friend Sub New(ByVal item As NavBarItem, ByVal group As NavBarGroup)
            _item = item
            _group = group
        End Sub

        Public ReadOnly Property Item() As NavBarItem
            Get
                Return _item
            End Get
        End Property

        Public ReadOnly Property Group() As NavBarGroup
            Get
                Return _group
            End Get
        End Property

        Public ReadOnly Property ItemName() As String
            Get
                Return _item.Name
            End Get
        End Property

        Public ReadOnly Property Caption() As String
            Get
                Return _item.Caption
            End Get
        End Property

        Public Property Visible As Boolean = True
    End Class

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Private ReadOnly _link As NavBarItemLink

        Public Sub New(ByVal link As NavBarItemLink)
            _link = link
        End Sub

        Public ReadOnly Property Link() As NavBarItemLink
            Get
                Return _link
            End Get
        End Property
    End Class

    Public Delegate Sub NavBarLinkEventHandler(ByVal sender As Object, ByVal e As NavBarLinkEventArgs)

    Public Class NavLinkCollection
        Inherits Collection(Of NavBarItemLink)

        Private ReadOnly _group As NavBarGroup

        Friend Sub New(ByVal group As NavBarGroup)
            _group = group
        End Sub

        Public Overloads Function Add(ByVal item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item, _group)
            MyBase.Add(l)
            Return l
        End Function

        Public Sub AddRange(ByVal items() As NavBarItem)
            For Each i As NavBarItem In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As NavBarItemLink)
            MyBase.InsertItem(index, item)
            _group.NotifyChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _group.NotifyChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _group.NotifyChanged()
        End Sub
    End Class

    ''' <summary>A group of links with a header that expands or collapses it.</summary>
    Public Class NavBarGroup
        Inherits NavElement

        Private ReadOnly _itemLinks As NavLinkCollection
        Private _expanded As Boolean
        Private _groupStyle As NavBarGroupStyle = NavBarGroupStyle.Default
        Friend Owner As NavBarControl

        Public Sub New()
            _itemLinks = New NavLinkCollection(Me)
            Changed = Sub() NotifyChanged()
        End Sub

        Public Sub New(ByVal caption As String)
            Me.New()
            Me.Caption = caption
        End Sub

        Public ReadOnly Property ItemLinks() As NavLinkCollection
            Get
                Return _itemLinks
            End Get
        End Property

        Public Property Expanded() As Boolean
            Get
                Return _expanded
            End Get
            Set(ByVal value As Boolean)
                _expanded = value
                NotifyChanged()
            End Set
        End Property

        Public Property GroupStyle() As NavBarGroupStyle
            Get
                Return _groupStyle
            End Get
            Set(ByVal value As NavBarGroupStyle)
                ' Setting this only triggers a rebuild in this stub, because Rebuild lays out
                ' every link as one full-width button whatever the style. In DevExpress,
                ' GroupStyle chooses how links are shown, such as large or small icons with text.
                _groupStyle = value
                NotifyChanged()
            End Set
        End Property

        ''' <summary>
        ''' Only stored in this stub: nothing reads it and the group never scrolls to it. In
        ''' DevExpress, it holds the index of the top visible link in the group.
        ''' </summary>
        Public Property TopVisibleLinkIndex As Integer

        Friend Sub NotifyChanged()
            If Owner IsNot Nothing Then Owner.LayoutChanged()
        End Sub
    End Class

    ''' <summary>The groups of a nav bar; CollectionBase as the callers count them through it.</summary>
    Public Class NavBarGroupCollection
        Inherits CollectionBase
        Implements IEnumerable(Of NavBarGroup)

        Private ReadOnly _owner As NavBarControl

        Friend Sub New(ByVal owner As NavBarControl)
            _owner = owner
        End Sub

        Public Function Add(ByVal group As NavBarGroup) As NavBarGroup
            List.Add(group)
            Return group
        End Function

        Public Function Add() As NavBarGroup
            Return Add(New NavBarGroup)
        End Function

        Public Sub AddRange(ByVal groups() As NavBarGroup)
            For Each g As NavBarGroup In groups
                Add(g)
            Next
        End Sub

        Public Function Contains(ByVal group As NavBarGroup) As Boolean
            Return List.Contains(group)
        End Function

        Public Sub Remove(ByVal group As NavBarGroup)
            List.Remove(group)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As NavBarGroup
            Get
                Return CType(List(index), NavBarGroup)
            End Get
        End Property

        ''' <summary>The group with this Name, or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As NavBarGroup
            Get
                For Each g As NavBarGroup In List
                    If g.Name = name Then Return g
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
            CType(value, NavBarGroup).Owner = _owner
            _owner.LayoutChanged()
        End Sub

        Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
            CType(value, NavBarGroup).Owner = Nothing
            _owner.LayoutChanged()
        End Sub

        Protected Overrides Sub OnClearComplete()
            _owner.LayoutChanged()
        End Sub

        Private Function GetTypedEnumerator() As IEnumerator(Of NavBarGroup) Implements IEnumerable(Of NavBarGroup).GetEnumerator
            Return InnerList.Cast(Of NavBarGroup)().GetEnumerator()
        End Function
    End Class

    Public Class NavPaneOptions
        ''' <summary>
        ''' Neither option is read by this stub's layout. In DevExpress, they set the navigation
        ''' pane's expanded width and whether its expand button is shown.
        ''' </summary>
        Public Property ExpandedWidth As Integer = 120
        Public Property ShowExpandButton As Boolean = True
    End Class

    ''' <summary>The appearances of a nav bar's parts; GroupHeader and Item colours are painted.</summary>
    Public Class NavBarAppearances
        ''' <summary>
        ''' Each appearance object is made on its first read and then kept by name. Of them all,
        ''' only GroupHeader's back colour is read when this stub builds its buttons, unlike
        ''' DevExpress, where these appearances style the matching parts of the bar when it paints.
        ''' </summary>
        Private ReadOnly _all As New Dictionary(Of String, AppearanceObject)

        Private Function Part(ByVal name As String) As AppearanceObject
            Dim a As AppearanceObject = Nothing
            If Not _all.TryGetValue(name, a) Then
                a = New AppearanceObject
                _all(name) = a
            End If
            Return a
        End Function

        Public ReadOnly Property Background() As AppearanceObject
            Get
                Return Part("Background")
            End Get
        End Property
        Public ReadOnly Property Button() As AppearanceObject
            Get
                Return Part("Button")
            End Get
        End Property
        Public ReadOnly Property ButtonDisabled() As AppearanceObject
            Get
                Return Part("ButtonDisabled")
            End Get
        End Property
        Public ReadOnly Property ButtonHotTracked() As AppearanceObject
            Get
                Return Part("ButtonHotTracked")
            End Get
        End Property
        Public ReadOnly Property ButtonPressed() As AppearanceObject
            Get
                Return Part("ButtonPressed")
            End Get
        End Property
        Public ReadOnly Property GroupBackground() As AppearanceObject
            Get
                Return Part("GroupBackground")
            End Get
        End Property
        Public ReadOnly Property GroupHeader() As AppearanceObject
            Get
                Return Part("GroupHeader")
            End Get
        End Property
        Public ReadOnly Property GroupHeaderActive() As AppearanceObject
            Get
                Return Part("GroupHeaderActive")
            End Get
        End Property
        Public ReadOnly Property GroupHeaderHotTracked() As AppearanceObject
            Get
                Return Part("GroupHeaderHotTracked")
            End Get
        End Property
        Public ReadOnly Property GroupHeaderPressed() As AppearanceObject
            Get
                Return Part("GroupHeaderPressed")
            End Get
        End Property
        Public ReadOnly Property Hint() As AppearanceObject
            Get
                Return Part("Hint")
            End Get
        End Property
        Public ReadOnly Property Item() As AppearanceObject
            Get
                Return Part("Item")
            End Get
        End Property
        Public ReadOnly Property ItemActive() As AppearanceObject
            Get
                Return Part("ItemActive")
            End Get
        End Property
        Public ReadOnly Property ItemDisabled() As AppearanceObject
            Get
                Return Part("ItemDisabled")
            End Get
        End Property
        Public ReadOnly Property ItemHotTracked() As AppearanceObject
            Get
                Return Part("ItemHotTracked")
            End Get
        End Property
        Public ReadOnly Property ItemPressed() As AppearanceObject
            Get
                Return Part("ItemPressed")
            End Get
        End Property
        Public ReadOnly Property LinkDropTarget() As AppearanceObject
            Get
                Return Part("LinkDropTarget")
            End Get
        End Property
        Public ReadOnly Property NavigationPaneHeader() As AppearanceObject
            Get
                Return Part("NavigationPaneHeader")
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The side bar: each visible group is a header button followed, when expanded (or active),
    ''' by a button per link; clicking a link selects it and raises LinkClicked.
    ''' </summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _groups As NavBarGroupCollection
        Private ReadOnly _appearance As New NavBarAppearances
        Private ReadOnly _optionsNavPane As New NavPaneOptions
        Private ReadOnly _tips As New ToolTip
        Private _activeGroup As NavBarGroup
        Private _selectedLink As NavBarItemLink
        Private _initCount As Integer
        Private _layoutPending As Boolean

        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Public Event SelectedLinkChanged As EventHandler
        Public Event ActiveGroupChanged As EventHandler

        Public Sub New()
            _groups = New NavBarGroupCollection(Me)
            AutoScroll = True
            BackColor = SystemColors.Window
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Groups() As NavBarGroupCollection
            Get
                Return _groups
            End Get
        End Property

        Public ReadOnly Property Appearance() As NavBarAppearances
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property OptionsNavPane() As NavPaneOptions
            Get
                Return _optionsNavPane
            End Get
        End Property

        Public Property ContentButtonHint As Object
        ''' <summary>
        ''' Only stored in this stub: the buttons are laid out the same way for any value. In
        ''' DevExpress, View picks the paint style the bar is drawn with.
        ''' </summary>
        Public Property View As DevExpress.XtraNavBar.ViewInfo.BaseViewInfoRegistrator

        ''' <summary>The group shown open; Nothing opens the first visible group.</summary>
        Public Property ActiveGroup() As NavBarGroup
            Get
                If _activeGroup Is Nothing OrElse Not _groups.Contains(_activeGroup) Then
                    Return _groups.Cast(Of NavBarGroup)().FirstOrDefault(Function(g) g.Visible)
                End If
                Return _activeGroup
            End Get
            Set(ByVal value As NavBarGroup)
                _activeGroup = value
                LayoutChanged()
                RaiseEvent ActiveGroupChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedLink() As NavBarItemLink
            Get
                Return _selectedLink
            End Get
            Set(ByVal value As NavBarItemLink)
                _selectedLink = value
                LayoutChanged()
                RaiseEvent SelectedLinkChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property Items() As IEnumerable(Of NavBarItem)
            Get
                Return _groups.Cast(Of NavBarGroup)().SelectMany(Function(g) g.ItemLinks.Select(Function(l) l.Item)).Distinct()
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            LayoutChanged()
        End Sub

        Public Sub BeginUpdate()
            _initCount += 1
        End Sub

        Public Sub EndUpdate()
            EndInit()
        End Sub

        ''' <summary>Rebuilds the buttons (once, when the control next has time).</summary>
        Public Sub LayoutChanged()
            If _initCount > 0 Then Return
            If IsHandleCreated Then
                If _layoutPending Then Return
                _layoutPending = True
                BeginInvoke(New MethodInvoker(AddressOf Rebuild))
            Else
                _layoutPending = True
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _layoutPending OrElse Controls.Count = 0 Then
                _layoutPending = True
                BeginInvoke(New MethodInvoker(AddressOf Rebuild))
            End If
        End Sub

        ''' <summary>Lays out header and link buttons from the groups.</summary>
        Public Sub Rebuild()
            ' DevExpress paints the nav bar itself. This stub instead disposes and removes every
            ' child control on each rebuild and adds fresh header and link buttons, so any control
            ' a caller put inside the bar is disposed too.
            _layoutPending = False
            SuspendLayout()
            Try
                For Each c As Control In Controls.Cast(Of Control)().ToArray()
                    c.Dispose()
                Next
                Controls.Clear()
                Dim y As Integer = 0
                Dim w As Integer = Math.Max(20, ClientSize.Width)
                Dim active As NavBarGroup = ActiveGroup
                Dim headBack As Color = _appearance.GroupHeader.UsedBackColor()
                For Each g As NavBarGroup In _groups
                    If Not g.Visible Then Continue For
                    Dim header As New Button
                    header.Text = g.Caption
                    header.Tag = g
                    header.FlatStyle = FlatStyle.Flat
                    header.TextAlign = ContentAlignment.MiddleLeft
                    header.Font = New Font(Font, FontStyle.Bold)
                    header.BackColor = If(headBack.IsEmpty, SystemColors.ControlDark, headBack)
                    header.SetBounds(0, y, w, 24)
                    header.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                    AddHandler header.Click, AddressOf Header_Click
                    Controls.Add(header)
                    y += 24
                    If Not (g.Expanded OrElse g Is active) Then Continue For
                    For Each l As NavBarItemLink In g.ItemLinks
                        If Not l.Visible OrElse Not l.Item.Visible Then Continue For
                        Dim b As New Button
                        b.Text = l.Caption
                        b.Tag = l
                        b.Name = l.ItemName
                        b.FlatStyle = FlatStyle.Flat
                        b.FlatAppearance.BorderSize = 0
                        b.TextAlign = ContentAlignment.MiddleLeft
                        b.Enabled = l.Item.Enabled
                        Dim img As Image = If(l.Item.SmallImage, l.Item.LargeImage)
                        If img IsNot Nothing Then
                            b.Image = New Bitmap(img, 16, 16)
                            b.ImageAlign = ContentAlignment.MiddleLeft
                            b.TextImageRelation = TextImageRelation.ImageBeforeText
                        End If
                        If l Is _selectedLink Then b.BackColor = SystemColors.Highlight : b.ForeColor = SystemColors.HighlightText
                        b.SetBounds(0, y, w, 22)
                        b.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                        If l.Item.Hint <> "" Then _tips.SetToolTip(b, l.Item.Hint)
                        AddHandler b.Click, AddressOf Link_Click
                        Controls.Add(b)
                        y += 22
                    Next
                Next
            Finally
                ResumeLayout()
            End Try
        End Sub

        Private Sub Header_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim g As NavBarGroup = CType(CType(sender, Control).Tag, NavBarGroup)
            If g Is ActiveGroup Then
                g.Expanded = Not g.Expanded
            Else
                ActiveGroup = g
            End If
        End Sub

        Private Sub Link_Click(ByVal sender As Object, ByVal e As EventArgs)
            PerformLinkClick(CType(CType(sender, Control).Tag, NavBarItemLink))
        End Sub

        ''' <summary>Selects a link and raises LinkPressed and LinkClicked, as a user click does.</summary>
        Public Sub PerformLinkClick(ByVal link As NavBarItemLink)
            If link Is Nothing OrElse Not link.Item.Enabled Then Return
            SelectedLink = link
            Dim args As New NavBarLinkEventArgs(link)
            RaiseEvent LinkPressed(Me, args)
            link.Item.RaiseLinkClicked(args)
            RaiseEvent LinkClicked(Me, args)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo

    ''' <summary>A nav bar paint style (kept by name).</summary>
    Public Class BaseViewInfoRegistrator
        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String)
            Me.ViewName = name
        End Sub

        Public Property ViewName As String = ""
    End Class

    Public Class StandardSkinNavigationPaneViewInfoRegistrator
        Inherits BaseViewInfoRegistrator

        Public Sub New()
        End Sub

        Public Sub New(ByVal skinName As String)
            MyBase.New(skinName)
        End Sub
    End Class

End Namespace

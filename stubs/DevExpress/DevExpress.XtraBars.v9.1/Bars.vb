' Stand-in for DevExpress.XtraBars (v9.1): BarManager, bars and bar items, shown as WinForms ToolStrips and context menus.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum AnimationType
        [Default] = 0
        None = 1
        Unfold = 2
        Slide = 3
        Fade = 4
        Random = 5
        System = 6
    End Enum

    Public Enum BarButtonStyle
        [Default] = 0
        DropDown = 1
        Check = 2
    End Enum

    Public Enum BarDockStyle
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Standalone = 5
    End Enum

    Public Enum BarItemCaptionAlignment
        Left = 0
        Top = 1
        Right = 2
        Bottom = 3
    End Enum

    Public Enum BarItemLinkAlignment
        [Default] = 0
        Left = 1
        Right = 2
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionInMenu = 2
        CaptionGlyph = 3
    End Enum

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    <Flags()>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
        KeyTip = 16
    End Enum

    Public Enum MenuDrawMode
        [Default] = 0
        LargeImagesText = 1
        SmallImagesText = 2
        LargeImagesTextDescription = 3
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Private ReadOnly _item As BarItem
        Private ReadOnly _link As BarItemLink

        Public Sub New(ByVal item As BarItem, ByVal link As BarItemLink)
            _item = item
            _link = link
        End Sub

        Public ReadOnly Property Item() As BarItem
            Get
                Return _item
            End Get
        End Property

        Public ReadOnly Property Link() As BarItemLink
            Get
                Return _link
            End Get
        End Property
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ''' <summary>A category items are filed under (kept).</summary>
    Public Class BarManagerCategory
        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal guid As Guid)
            Me.Name = name
            Me.Guid = guid
        End Sub

        Public Property Name As String = ""
        Public Property Guid As Guid
    End Class

    Public Class BarManagerCategoryCollection
        Inherits Collection(Of BarManagerCategory)

        Public Sub AddRange(ByVal categories() As BarManagerCategory)
            For Each c As BarManagerCategory In categories
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A command: a button, check button, edit box or sub menu wherever it is linked. ItemClick
    ''' fires here and on the manager when the user clicks one of its links.
    ''' </summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _glyph As Image
        Private _largeGlyph As Image
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _paintStyle As BarItemPaintStyle = BarItemPaintStyle.Standard
        Private _hint As String = ""
        Private ReadOnly _links As New List(Of BarItemLink)

        Public Event ItemClick As ItemClickEventHandler

        Public Property Manager As BarManager
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property CategoryGuid As Guid
        Public Property Alignment As BarItemLinkAlignment = BarItemLinkAlignment.Default
        Public Property CaptionAlignment As BarItemCaptionAlignment = BarItemCaptionAlignment.Bottom
        Public Property Description As String = ""
        Public Property SuperTip As SuperToolTip

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                UpdateLinks()
            End Set
        End Property

        Public Property Hint() As String
            Get
                Return _hint
            End Get
            Set(ByVal value As String)
                _hint = If(value, "")
                UpdateLinks()
            End Set
        End Property

        Public Property Enabled() As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                UpdateLinks()
            End Set
        End Property

        Public Property Glyph() As Image
            Get
                Return _glyph
            End Get
            Set(ByVal value As Image)
                _glyph = value
                UpdateLinks()
            End Set
        End Property

        Public Property LargeGlyph() As Image
            Get
                Return _largeGlyph
            End Get
            Set(ByVal value As Image)
                _largeGlyph = value
                UpdateLinks()
            End Set
        End Property

        Public Property Visibility() As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                _visibility = value
                UpdateLinks()
            End Set
        End Property

        Public Property PaintStyle() As BarItemPaintStyle
            Get
                Return _paintStyle
            End Get
            Set(ByVal value As BarItemPaintStyle)
                _paintStyle = value
                UpdateLinks()
            End Set
        End Property

        ''' <summary>The links showing this item.</summary>
        Public ReadOnly Property Links() As ReadOnlyCollection(Of BarItemLink)
            Get
                Return _links.AsReadOnly()
            End Get
        End Property

        Friend Sub AddLink(ByVal link As BarItemLink)
            _links.Add(link)
        End Sub

        Friend Sub RemoveLink(ByVal link As BarItemLink)
            _links.Remove(link)
        End Sub

        Friend Overridable Function CreateLink(ByVal owner As Object) As BarItemLink
            Return New BarItemLink(Me, owner)
        End Function

        ''' <summary>The image a link shows: the large glyph when asked and set, else the glyph.</summary>
        Friend Function ImageFor(ByVal large As Boolean) As Image
            If large AndAlso _largeGlyph IsNot Nothing Then Return _largeGlyph
            Return If(_glyph, _largeGlyph)
        End Function

        Protected Sub UpdateLinks()
            For Each l As BarItemLink In _links.ToArray()
                l.UpdateToolStripItem()
            Next
        End Sub

        ''' <summary>Clicks the item as the user would (through its first link when none is given).</summary>
        Public Sub PerformClick()
            PerformClick(If(_links.Count > 0, _links(0), Nothing))
        End Sub

        Public Sub PerformClick(ByVal link As BarItemLink)
            OnClick(link)
        End Sub

        Protected Friend Overridable Sub OnClick(ByVal link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            If Manager IsNot Nothing Then Manager.RaiseItemClick(e)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Private _buttonStyle As BarButtonStyle = BarButtonStyle.Default
        Private _dropDown As PopupMenu

        Public Sub New()
        End Sub

        Public Sub New(ByVal manager As BarManager, ByVal caption As String)
            Me.Manager = manager
            Me.Caption = caption
            If manager IsNot Nothing Then manager.Items.Add(Me)
        End Sub

        Public Property ButtonStyle() As BarButtonStyle
            Get
                Return _buttonStyle
            End Get
            Set(ByVal value As BarButtonStyle)
                _buttonStyle = value
                UpdateLinks()
            End Set
        End Property

        Public Property DropDownControl() As PopupMenu
            Get
                Return _dropDown
            End Get
            Set(ByVal value As PopupMenu)
                _dropDown = value
                UpdateLinks()
            End Set
        End Property

        ''' <summary>
        ''' ActAsDropDown is only stored. A click on the button part still raises ItemClick, and
        ''' only the arrow opens the menu, whereas in DevExpress it makes a click anywhere on the
        ''' button open the drop-down.
        ''' </summary>
        Public Property ActAsDropDown As Boolean
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
    End Class

    ''' <summary>A button that stays pressed; items sharing a GroupIndex act as one radio group.</summary>
    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property AllowAllUp As Boolean = True
        Public Property ButtonStyle As BarButtonStyle = BarButtonStyle.Check
        Public Property GroupIndex As Integer

        Public Property Checked() As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If _checked = value Then Return
                _checked = value
                If value AndAlso GroupIndex <> 0 AndAlso Manager IsNot Nothing Then
                    For Each other As BarItem In Manager.Items
                        Dim c As BarCheckItem = TryCast(other, BarCheckItem)
                        If c IsNot Nothing AndAlso c IsNot Me AndAlso c.GroupIndex = GroupIndex Then c.Checked = False
                    Next
                End If
                UpdateLinks()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Protected Friend Overrides Sub OnClick(ByVal link As BarItemLink)
            If Not Enabled Then Return
            If Checked Then
                If AllowAllUp OrElse GroupIndex = 0 Then Checked = False
            Else
                Checked = True
            End If
            MyBase.OnClick(link)
        End Sub
    End Class

    ''' <summary>An editor (a repository item) placed on a bar.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _edit As RepositoryItem
        Private _editValue As Object
        Private _width As Integer = 100

        Public Event EditValueChanged As EventHandler

        Public Property Edit() As RepositoryItem
            Get
                Return _edit
            End Get
            Set(ByVal value As RepositoryItem)
                _edit = value
                UpdateLinks()
            End Set
        End Property

        Public Property EditValue() As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                _editValue = value
                For Each l As BarItemLink In Links
                    Dim el As BarEditItemLink = TryCast(l, BarEditItemLink)
                    If el IsNot Nothing Then el.ShowValue(value)
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                UpdateLinks()
            End Set
        End Property

        Public Property IEBehavior As Boolean

        Friend Overrides Function CreateLink(ByVal owner As Object) As BarItemLink
            Return New BarEditItemLink(Me, owner)
        End Function
    End Class

    ''' <summary>A sub menu holding its own links.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Private ReadOnly _itemLinks As BarItemLinkCollection

        Public Sub New()
            _itemLinks = New BarItemLinkCollection(Me)
            AddHandler _itemLinks.Changed, Sub(s, e) UpdateLinks()
        End Sub

        Public ReadOnly Property ItemLinks() As BarItemLinkCollection
            Get
                Return _itemLinks
            End Get
        End Property

        Public Sub AddItem(ByVal item As BarItem)
            _itemLinks.Add(item)
        End Sub

        Public Sub ClearLinks()
            _itemLinks.Clear()
        End Sub
    End Class

    Public Class BarLinkContainerItem
        Inherits BarSubItem
    End Class

    ''' <summary>
    ''' A static item gets no branch of its own in CreateToolStripItem, so on a tool bar it is drawn
    ''' as a ToolStripButton, whereas DevExpress shows a static item as plain caption text rather
    ''' than as a button.
    ''' </summary>
    Public Class BarStaticItem
        Inherits BarItem
    End Class

    ''' <summary>An item shown in a bar, sub menu or popup menu; owns the ToolStripItem that shows it.</summary>
    Public Class BarItemLink
        Private ReadOnly _item As BarItem
        Private ReadOnly _owner As Object
        Private _beginGroup As Boolean
        Private _toolItem As ToolStripItem
        Private _caption As String
        Private _width As Integer = -1
        Private _paintStyle As BarItemPaintStyle = BarItemPaintStyle.Standard
        Private _userPaintStyle As Boolean

        Friend Sub New(ByVal item As BarItem, ByVal owner As Object)
            _item = item
            _owner = owner
            item.AddLink(Me)
        End Sub

        Public ReadOnly Property Item() As BarItem
            Get
                Return _item
            End Get
        End Property

        ''' <summary>The bar, sub item or popup menu the link is in.</summary>
        Public ReadOnly Property LinkedObject() As Object
            Get
                Return _owner
            End Get
        End Property

        Public Property BeginGroup() As Boolean
            Get
                Return _beginGroup
            End Get
            Set(ByVal value As Boolean)
                _beginGroup = value
                OwnerChanged()
            End Set
        End Property

        Public ReadOnly Property Caption() As String
            Get
                Return If(_caption, _item.Caption)
            End Get
        End Property

        Public Property UserCaption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(String.IsNullOrEmpty(value), Nothing, value)
                UpdateToolStripItem()
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                UpdateToolStripItem()
            End Set
        End Property

        Public Property UserPaintStyle() As BarItemPaintStyle
            Get
                Return _paintStyle
            End Get
            Set(ByVal value As BarItemPaintStyle)
                _paintStyle = value
                _userPaintStyle = True
                UpdateToolStripItem()
            End Set
        End Property

        Public Property Visible As Boolean = True

        Private Sub OwnerChanged()
            Dim bar As Bar = TryCast(_owner, Bar)
            If bar IsNot Nothing Then bar.Rebuild()
        End Sub

        Protected Sub SetToolStripItem(ByVal t As ToolStripItem)
            _toolItem = t
        End Sub

        ''' <summary>The ToolStripItem currently showing the link.</summary>
        Public ReadOnly Property ToolStripItem() As ToolStripItem
            Get
                Return _toolItem
            End Get
        End Property

        ''' <summary>Creates the ToolStripItem for a tool bar (inMenu False) or a menu.</summary>
        Friend Overridable Function CreateToolStripItem(ByVal inMenu As Boolean) As ToolStripItem
            Dim t As ToolStripItem
            Dim sub_ As BarSubItem = TryCast(_item, BarSubItem)
            Dim btn As BarButtonItem = TryCast(_item, BarButtonItem)
            If sub_ IsNot Nothing Then
                Dim dd As ToolStripDropDownItem = If(inMenu, CType(New ToolStripMenuItem, ToolStripDropDownItem), New ToolStripDropDownButton)
                For Each l As BarItemLink In sub_.ItemLinks
                    If l.BeginGroup AndAlso dd.DropDownItems.Count > 0 Then dd.DropDownItems.Add(New ToolStripSeparator)
                    dd.DropDownItems.Add(l.CreateToolStripItem(True))
                Next
                t = dd
            ElseIf inMenu Then
                t = New ToolStripMenuItem
                AddHandler t.Click, Sub(s, e) _item.OnClick(Me)
            ElseIf btn IsNot Nothing AndAlso btn.ButtonStyle = BarButtonStyle.DropDown AndAlso btn.DropDownControl IsNot Nothing Then
                Dim split As New ToolStripSplitButton
                AddHandler split.ButtonClick, Sub(s, e) _item.OnClick(Me)
                AddHandler split.DropDownOpening, Sub(s, e) btn.DropDownControl.FillDropDown(split.DropDownItems)
                split.DropDownItems.Add(New ToolStripMenuItem(" "))
                t = split
            Else
                t = New ToolStripButton
                AddHandler t.Click, Sub(s, e) _item.OnClick(Me)
            End If
            _toolItem = t
            UpdateToolStripItem()
            Return t
        End Function

        Friend Overridable Sub UpdateToolStripItem()
            Dim t As ToolStripItem = _toolItem
            If t Is Nothing Then Return
            t.Text = Caption
            t.Name = _item.Name
            t.Tag = _item.Tag
            t.Enabled = _item.Enabled
            t.Visible = Visible AndAlso _item.Visibility <> BarItemVisibility.Never AndAlso _item.Visibility <> BarItemVisibility.OnlyInCustomizing
            t.Alignment = If(_item.Alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            Dim large As Boolean = TypeOf _item Is BarLargeButtonItem
            t.Image = _item.ImageFor(large)
            If large AndAlso t.Image IsNot Nothing Then t.ImageScaling = ToolStripItemImageScaling.None
            Dim style As BarItemPaintStyle = If(_userPaintStyle, _paintStyle, _item.PaintStyle)
            If TypeOf t Is ToolStripMenuItem Then
                t.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            ElseIf style = BarItemPaintStyle.Caption OrElse t.Image Is Nothing Then
                t.DisplayStyle = ToolStripItemDisplayStyle.Text
            ElseIf style = BarItemPaintStyle.Standard AndAlso Not large Then
                t.DisplayStyle = ToolStripItemDisplayStyle.Image
            Else
                ' CaptionInMenu also reaches this branch and shows both caption and image on a
                ' tool bar, whereas in DevExpress that style shows the caption only in menus and
                ' leaves just the glyph on a bar.
                t.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            End If
            Select Case _item.CaptionAlignment
                Case BarItemCaptionAlignment.Right : t.TextImageRelation = TextImageRelation.ImageBeforeText
                Case BarItemCaptionAlignment.Left : t.TextImageRelation = TextImageRelation.TextBeforeImage
                Case BarItemCaptionAlignment.Top : t.TextImageRelation = TextImageRelation.TextAboveImage
                Case Else : t.TextImageRelation = If(large, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            End Select
            Dim tip As String = If(_item.SuperTip IsNot Nothing, _item.SuperTip.ToText(), _item.Hint)
            If tip <> "" Then t.ToolTipText = tip
            Dim chk As BarCheckItem = TryCast(_item, BarCheckItem)
            If chk IsNot Nothing AndAlso TypeOf t Is ToolStripButton Then CType(t, ToolStripButton).Checked = chk.Checked
            If chk IsNot Nothing AndAlso TypeOf t Is ToolStripMenuItem Then CType(t, ToolStripMenuItem).Checked = chk.Checked
        End Sub

        ''' <summary>Gives the keyboard focus to the link's control.</summary>
        Public Overridable Sub Focus()
            If _toolItem IsNot Nothing AndAlso _toolItem.Owner IsNot Nothing Then _toolItem.Select()
        End Sub

        Public ReadOnly Property Bounds() As Rectangle
            Get
                If _toolItem Is Nothing Then Return Rectangle.Empty
                Return _toolItem.Bounds
            End Get
        End Property
    End Class

    ''' <summary>The link of a BarEditItem: a ButtonEdit hosted in the tool bar.</summary>
    Public Class BarEditItemLink
        Inherits BarItemLink

        Private _editor As ButtonEdit
        Private _showing As Boolean

        Friend Sub New(ByVal item As BarEditItem, ByVal owner As Object)
            MyBase.New(item, owner)
        End Sub

        Public ReadOnly Property Editor() As Control
            Get
                Return _editor
            End Get
        End Property

        Friend Overrides Function CreateToolStripItem(ByVal inMenu As Boolean) As ToolStripItem
            Dim item As BarEditItem = CType(Me.Item, BarEditItem)
            ' Whatever kind of repository item Edit holds, the bar shows a ButtonEdit. Any other
            ' kind is replaced by a button edit with its buttons cleared, so a combo or date
            ' editor loses its drop-down, whereas DevExpress creates the editor that matches the
            ' repository item.
            Dim props As RepositoryItemButtonEdit = TryCast(item.Edit, RepositoryItemButtonEdit)
            If props Is Nothing Then
                props = New RepositoryItemButtonEdit
                props.Buttons.Clear()
            End If
            _editor = New ButtonEdit(props)
            AddHandler _editor.EditValueChanged, AddressOf Editor_EditValueChanged
            Dim host As New ToolStripControlHost(_editor)
            host.AutoSize = False
            SetToolStripItem(host)
            If item.EditValue IsNot Nothing Then ShowValue(item.EditValue)
            UpdateToolStripItem()
            Return host
        End Function

        Friend Overrides Sub UpdateToolStripItem()
            Dim host As ToolStripControlHost = TryCast(ToolStripItem, ToolStripControlHost)
            If host Is Nothing Then Return
            Dim item As BarEditItem = CType(Me.Item, BarEditItem)
            host.Name = item.Name
            host.Enabled = item.Enabled
            ' Unlike the base link, this ignores the link's own Visible and shows items set to
            ' OnlyInCustomizing, which DevExpress hides at run time.
            host.Visible = item.Visibility <> BarItemVisibility.Never
            host.Alignment = If(item.Alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            host.Width = If(Width > 0, Width, item.Width)
            host.Height = 20
            If item.SuperTip IsNot Nothing Then host.ToolTipText = item.SuperTip.ToText()
        End Sub

        Friend Sub ShowValue(ByVal value As Object)
            If _editor Is Nothing Then Return
            _showing = True
            Try
                If Not Object.Equals(_editor.EditValue, If(value Is Nothing, "", value.ToString())) Then _editor.EditValue = value
            Finally
                _showing = False
            End Try
        End Sub

        ''' <summary>Typing in the box updates the item's EditValue.</summary>
        Private Sub Editor_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _showing Then Return
            _showing = True
            Try
                CType(Item, BarEditItem).EditValue = _editor.EditValue
            Finally
                _showing = False
            End Try
        End Sub

        ''' <summary>Focuses the hosted editor, caret at the end.</summary>
        Public Overrides Sub Focus()
            If _editor IsNot Nothing AndAlso _editor.CanFocus Then
                _editor.Focus()
                Dim tb As TextBox = _editor.Controls.OfType(Of TextBox)().FirstOrDefault()
                If tb IsNot Nothing Then
                    tb.Focus()
                    tb.SelectionStart = tb.TextLength
                End If
            End If
        End Sub
    End Class

    ''' <summary>The links of a bar, sub item or popup menu.</summary>
    Public Class BarItemLinkCollection
        Inherits Collection(Of BarItemLink)

        Private ReadOnly _owner As Object
        Friend Event Changed As EventHandler

        Public Sub New(ByVal owner As Object)
            _owner = owner
        End Sub

        Public Overloads Function Add(ByVal item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(ByVal item As BarItem, ByVal beginGroup As Boolean) As BarItemLink
            ' An item with no manager takes the popup's, as DevExpress does, so its clicks reach ItemClick.
            If item.Manager Is Nothing AndAlso TypeOf _owner Is PopupMenu Then item.Manager = CType(_owner, PopupMenu).Manager
            Dim link As BarItemLink = item.CreateLink(_owner)
            link.BeginGroup = beginGroup
            MyBase.Add(link)
            Return link
        End Function

        Public Sub AddRange(ByVal items() As BarItem)
            For Each i As BarItem In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarItemLink)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Item.RemoveLink(Me(index))
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each l As BarItemLink In Me
                l.Item.RemoveLink(l)
            Next
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>How a designer stores a link: the item, a new group flag and user settings.</summary>
    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal userCaption As String, ByVal beginGroup As Boolean,
                       ByVal visible As Boolean, ByVal mostRecentlyUsed As Boolean, ByVal userWidth As Integer, ByVal userGlyph As Image,
                       ByVal userPaintStyle As BarItemPaintStyle)
            Me.New(item, beginGroup)
            Me.UserDefine = userDefine
            Me.UserCaption = userCaption
            Me.Visible = visible
            Me.MostRecentlyUsed = mostRecentlyUsed
            Me.UserWidth = userWidth
            Me.UserGlyph = userGlyph
            Me.UserPaintStyle = userPaintStyle
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property UserDefine As BarLinkUserDefines
        Public Property UserCaption As String = ""
        Public Property Visible As Boolean = True
        Public Property MostRecentlyUsed As Boolean = True
        Public Property UserWidth As Integer
        Public Property UserGlyph As Image
        Public Property UserPaintStyle As BarItemPaintStyle

        ''' <summary>Adds the link this info describes to a link collection.</summary>
        Friend Sub AddTo(ByVal links As BarItemLinkCollection)
            If Item Is Nothing Then Return
            Dim l As BarItemLink = links.Add(Item, BeginGroup)
            l.Visible = Visible
            If (UserDefine And BarLinkUserDefines.Caption) <> 0 Then l.UserCaption = UserCaption
            If (UserDefine And BarLinkUserDefines.Width) <> 0 Then l.Width = UserWidth
            ' UserGlyph and the Glyph and KeyTip flags are not applied, so the link shows the
            ' item's own glyph, whereas DevExpress shows a glyph set on the link. MostRecentlyUsed
            ' likewise never hides a link from a menu.
            If (UserDefine And BarLinkUserDefines.PaintStyle) <> 0 Then l.UserPaintStyle = UserPaintStyle
        End Sub
    End Class

    ''' <summary>Designer-stored links: turned into links when the owner's initialization ends.</summary>
    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)

        Public Sub AddRange(ByVal infos() As LinkPersistInfo)
            For Each i As LinkPersistInfo In infos
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property RotateWhenVertical As Boolean = True
        ''' <summary>
        ''' These are only kept, so each ToolStrip holds one line of items at its own width, whereas
        ''' in DevExpress UseWholeRow stretches the bar across its dock row and MultiLine wraps
        ''' items onto further lines.
        ''' </summary>
        Public Property UseWholeRow As Boolean
        Public Property MultiLine As Boolean
    End Class

    ''' <summary>A tool bar: its links shown in a ToolStrip docked in the manager's form.</summary>
    Public Class Bar
        Private ReadOnly _itemLinks As BarItemLinkCollection
        Private ReadOnly _linksInfo As New LinksInfo
        Private ReadOnly _options As New BarOptions
        Private ReadOnly _appearance As New AppearanceObject
        Private ReadOnly _strip As New ToolStrip
        Private _manager As BarManager
        Private _visible As Boolean = True
        Private _text As String = ""

        Public Sub New()
            _itemLinks = New BarItemLinkCollection(Me)
            AddHandler _itemLinks.Changed, Sub(s, e) Rebuild()
            ' The grip is hidden whatever DrawDragBorder says, so bars cannot be dragged or
            ' floated, unlike DevExpress, where the drag border lets the user move a bar.
            _strip.GripStyle = ToolStripGripStyle.Hidden
            _strip.Dock = DockStyle.Top
            AddHandler _appearance.Changed, Sub(s, e)
                                                If Not _appearance.UsedBackColor().IsEmpty Then _strip.BackColor = _appearance.UsedBackColor()
                                                If Not _appearance.UsedForeColor().IsEmpty Then _strip.ForeColor = _appearance.UsedForeColor()
                                            End Sub
        End Sub

        Public Sub New(ByVal manager As BarManager, ByVal name As String)
            Me.New()
            BarName = name
            If manager IsNot Nothing Then manager.Bars.Add(Me)
        End Sub

        Public Property Manager() As BarManager
            Get
                Return _manager
            End Get
            Friend Set(ByVal value As BarManager)
                _manager = value
            End Set
        End Property

        ''' <summary>The ToolStrip that shows the bar.</summary>
        Public ReadOnly Property ToolStrip() As ToolStrip
            Get
                Return _strip
            End Get
        End Property

        Public ReadOnly Property ItemLinks() As BarItemLinkCollection
            Get
                Return _itemLinks
            End Get
        End Property

        Public ReadOnly Property LinksPersistInfo() As LinksInfo
            Get
                Return _linksInfo
            End Get
        End Property

        Public ReadOnly Property OptionsBar() As BarOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property BarName As String = ""
        Public Property BarItemHorzIndent As Integer
        Public Property BarItemVertIndent As Integer
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property FloatSize As Size

        Public Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                _strip.Text = _text
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                _strip.Visible = value
            End Set
        End Property

        Public Sub AddItem(ByVal item As BarItem)
            _itemLinks.Add(item)
        End Sub

        Public Sub ClearLinks()
            _itemLinks.Clear()
        End Sub

        ''' <summary>Turns the designer-stored links into links.</summary>
        Friend Sub ApplyLinksInfo()
            For Each info As LinkPersistInfo In _linksInfo
                info.AddTo(_itemLinks)
            Next
            _linksInfo.Clear()
        End Sub

        ''' <summary>Re-creates the ToolStrip items from the links.</summary>
        Friend Sub Rebuild()
            If _manager IsNot Nothing AndAlso _manager.IsInitializing Then Return
            _strip.SuspendLayout()
            Try
                _strip.Items.Clear()
                For Each l As BarItemLink In _itemLinks
                    If l.BeginGroup AndAlso _strip.Items.Count > 0 Then _strip.Items.Add(New ToolStripSeparator)
                    _strip.Items.Add(l.CreateToolStripItem(False))
                Next
            Finally
                _strip.ResumeLayout()
            End Try
        End Sub
    End Class

    Public Class Bars
        Inherits Collection(Of Bar)

        Private ReadOnly _manager As BarManager

        Friend Sub New(ByVal manager As BarManager)
            _manager = manager
        End Sub

        Public Sub AddRange(ByVal bars() As Bar)
            For Each b As Bar In bars
                Add(b)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal barName As String) As Bar
            Get
                Return Me.FirstOrDefault(Function(b) b.BarName = barName)
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Bar)
            MyBase.InsertItem(index, item)
            item.Manager = _manager
            _manager.LayoutBars()
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)

        Private ReadOnly _manager As BarManager

        Friend Sub New(ByVal manager As BarManager)
            _manager = manager
        End Sub

        Public Sub AddRange(ByVal items() As BarItem)
            For Each i As BarItem In items
                Add(i)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property

        Public Function FindById(ByVal id As Integer) As BarItem
            Return Me.FirstOrDefault(Function(i) i.Id = id)
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarItem)
            MyBase.InsertItem(index, item)
            item.Manager = _manager
        End Sub
    End Class

    ''' <summary>A form area bars dock in (a panel at one edge).</summary>
    Public Class BarDockControl
        Inherits Panel

        Private ReadOnly _appearance As New AppearanceObject

        Public Sub New()
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            CausesValidation = False
            AddHandler _appearance.Changed, Sub(s, e) If Not _appearance.UsedBackColor().IsEmpty Then BackColor = _appearance.UsedBackColor()
        End Sub

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property Manager As BarManager
    End Class

    Public Class BarDockControls
        Inherits Collection(Of BarDockControl)

        Private ReadOnly _manager As BarManager

        Friend Sub New(ByVal manager As BarManager)
            _manager = manager
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarDockControl)
            MyBase.InsertItem(index, item)
            item.Manager = _manager
        End Sub
    End Class

    Public Class BarAppearances
        Private ReadOnly _bar As New AppearanceObject
        Private ReadOnly _dock As New AppearanceObject
        Private ReadOnly _mainMenu As New AppearanceObject

        Public ReadOnly Property Bar() As AppearanceObject
            Get
                Return _bar
            End Get
        End Property

        Public ReadOnly Property Dock() As AppearanceObject
            Get
                Return _dock
            End Get
        End Property

        Public ReadOnly Property MainMenu() As AppearanceObject
            Get
                Return _mainMenu
            End Get
        End Property
    End Class

    Public Class BarManagerProperties
        Public Property AllowLinkLighting As Boolean = True
        ''' <summary>
        ''' MenuAnimationType is only stored, so menus open as plain ContextMenuStrip drop-downs
        ''' without the DevExpress unfold, slide or fade animation.
        ''' </summary>
        Public Property MenuAnimationType As AnimationType = AnimationType.Default
    End Class

    ''' <summary>Shared look of the bars (colours of Bar are applied to the tool strips).</summary>
    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _appearances As New BarAppearances
        Private ReadOnly _lookAndFeel As New UserLookAndFeel
        Private ReadOnly _properties As New BarManagerProperties

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property AppearancesBar() As BarAppearances
            Get
                Return _appearances
            End Get
        End Property

        Public ReadOnly Property LookAndFeel() As UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Public ReadOnly Property PropertiesBar() As BarManagerProperties
            Get
                Return _properties
            End Get
        End Property

        Public Property PaintStyleName As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Owns the bars and items of a form; ItemClick fires for a click on any item.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _bars As Bars
        Private ReadOnly _items As BarItems
        ''' <summary>
        ''' Categories are only kept, whereas DevExpress uses them to group items in its
        ''' customization form.
        ''' </summary>
        Private ReadOnly _categories As New BarManagerCategoryCollection
        Private ReadOnly _dockControls As BarDockControls
        Private ReadOnly _repositoryItems As New RepositoryItemCollection
        Private _form As Control
        Private _initCount As Integer
        Private _controller As BarAndDockingController

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            _bars = New Bars(Me)
            _items = New BarItems(Me)
            _dockControls = New BarDockControls(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars() As Bars
            Get
                Return _bars
            End Get
        End Property

        Public ReadOnly Property Items() As BarItems
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property Categories() As BarManagerCategoryCollection
            Get
                Return _categories
            End Get
        End Property

        Public ReadOnly Property DockControls() As BarDockControls
            Get
                Return _dockControls
            End Get
        End Property

        Public ReadOnly Property RepositoryItems() As RepositoryItemCollection
            Get
                Return _repositoryItems
            End Get
        End Property

        Public Property Controller() As BarAndDockingController
            Get
                Return _controller
            End Get
            Set(ByVal value As BarAndDockingController)
                _controller = value
            End Set
        End Property

        ''' <summary>The form (or container) the bars are docked in.</summary>
        Public Property Form() As Control
            Get
                Return _form
            End Get
            Set(ByVal value As Control)
                _form = value
                LayoutBars()
            End Set
        End Property

        ''' <summary>
        ''' Nothing reads these options. The stub offers no customization form, tool bar list popup
        ''' or bar moving, which DevExpress's manager provides at run time when they are set.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True
        Public Property CloseButtonAffectAllTabs As Boolean = True
        Public Property MaxItemId As Integer
        Public Property ShowFullMenus As Boolean

        Friend ReadOnly Property IsInitializing() As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Friend Sub RaiseItemClick(ByVal e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then ForceInitialize()
        End Sub

        ''' <summary>Applies designer-stored links and shows the bars.</summary>
        Public Sub ForceInitialize()
            If _initCount > 0 Then Return
            For Each b As Bar In _bars
                b.ApplyLinksInfo()
                b.Rebuild()
            Next
            LayoutBars()
        End Sub

        ''' <summary>Puts each bar's ToolStrip in the dock control of its edge (or the form), by DockRow.</summary>
        Friend Sub LayoutBars()
            If _initCount > 0 OrElse _form Is Nothing Then Return
            ' Each strip docked Top takes the full width of its host, so bars that share a DockRow
            ' still sit on separate lines, one per DockCol, whereas DevExpress puts the bars of
            ' one DockRow side by side.
            Dim ordered As List(Of Bar) = _bars.OrderBy(Function(b) b.DockRow).ThenBy(Function(b) b.DockCol).ToList()
            ' Controls docked Top stack upward as they are added, so add the last row first.
            ordered.Reverse()
            For Each b As Bar In ordered
                Dim host As Control = DockHost(b.DockStyle)
                Dim ts As ToolStrip = b.ToolStrip
                Select Case b.DockStyle
                    Case BarDockStyle.Bottom : ts.Dock = DockStyle.Bottom
                    Case BarDockStyle.Left : ts.Dock = DockStyle.Left
                    Case BarDockStyle.Right : ts.Dock = DockStyle.Right
                    ' BarDockStyle.None and Standalone also land at the top here, and DockHost
                    ' treats them as Top too, whereas in DevExpress None makes a floating bar and
                    ' Standalone places it in a standalone dock control.
                    Case Else : ts.Dock = DockStyle.Top
                End Select
                If _controller IsNot Nothing Then
                    ' Of the controller's appearances only the Bar back colour is used, and only
                    ' for bars with no back colour of their own. The Dock and MainMenu
                    ' appearances, the look and feel and PaintStyleName change nothing here,
                    ' whereas DevExpress applies them to the dock areas and the main menu.
                    Dim back As Color = _controller.AppearancesBar.Bar.UsedBackColor()
                    If Not back.IsEmpty AndAlso b.Appearance.UsedBackColor().IsEmpty Then ts.BackColor = back
                End If
                If ts.Parent IsNot host Then
                    If ts.Parent IsNot Nothing Then ts.Parent.Controls.Remove(ts)
                    host.Controls.Add(ts)
                End If
                ts.BringToFront()
            Next
        End Sub

        Private Function DockHost(ByVal style As BarDockStyle) As Control
            Dim wanted As DockStyle
            Select Case style
                Case BarDockStyle.Bottom : wanted = DockStyle.Bottom
                Case BarDockStyle.Left : wanted = DockStyle.Left
                Case BarDockStyle.Right : wanted = DockStyle.Right
                Case Else : wanted = DockStyle.Top
            End Select
            For Each d As BarDockControl In _dockControls
                If d.Dock = wanted Then Return d
            Next
            ' The designers leave the dock controls' Dock unset: take them in Top, Bottom, Left, Right order.
            Dim index As Integer = Array.IndexOf({DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right}, wanted)
            If index < _dockControls.Count Then
                Dim d As BarDockControl = _dockControls(index)
                d.Dock = wanted
                Return d
            End If
            Return _form
        End Function
    End Class

    ''' <summary>A context menu of bar item links, shown with ShowPopup.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _itemLinks As BarItemLinkCollection
        Private ReadOnly _linksInfo As New LinksInfo
        Private ReadOnly _menu As New ContextMenuStrip
        Private _initCount As Integer

        Public Sub New()
            _itemLinks = New BarItemLinkCollection(Me)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Manager As BarManager
        Public Property MenuDrawMode As MenuDrawMode = MenuDrawMode.Default
        Public Property Name As String = ""

        Public ReadOnly Property ItemLinks() As BarItemLinkCollection
            Get
                Return _itemLinks
            End Get
        End Property

        Public ReadOnly Property LinksPersistInfo() As LinksInfo
            Get
                Return _linksInfo
            End Get
        End Property

        ''' <summary>The context menu the links are shown in.</summary>
        Public ReadOnly Property Menu() As ContextMenuStrip
            Get
                Return _menu
            End Get
        End Property

        Public Function AddItem(ByVal item As BarItem) As BarItemLink
            Return _itemLinks.Add(item)
        End Function

        Public Sub ClearLinks()
            _itemLinks.Clear()
        End Sub

        Friend Sub FillDropDown(ByVal items As ToolStripItemCollection)
            items.Clear()
            For Each l As BarItemLink In _itemLinks
                If l.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator)
                Dim t As ToolStripItem = l.CreateToolStripItem(True)
                ' Only LargeImagesText changes how items are drawn, and only by leaving their
                ' images unscaled. In LargeImagesTextDescription the item's Description is not
                ' shown, whereas DevExpress draws it under the caption.
                If MenuDrawMode = MenuDrawMode.LargeImagesText Then t.ImageScaling = ToolStripItemImageScaling.None
                items.Add(t)
            Next
        End Sub

        ''' <summary>Shows the menu at a screen point.</summary>
        Public Sub ShowPopup(ByVal p As Point)
            FillDropDown(_menu.Items)
            If _menu.Items.Count > 0 Then _menu.Show(p)
        End Sub

        Public Sub HidePopup()
            _menu.Close()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then
                For Each info As LinkPersistInfo In _linksInfo
                    info.AddTo(_itemLinks)
                Next
                _linksInfo.Clear()
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

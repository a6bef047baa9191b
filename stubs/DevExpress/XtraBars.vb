' Stand-in for DevExpress.XtraBars (bar manager, bars, bar items, popup menus) as called by 003 and 007.
' Not the vendor's code: written from our callers. Each bar becomes a real ToolStrip / MenuStrip / StatusStrip and
' each item link a real ToolStripItem whose click raises the item's ItemClick.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionInMenu = 2
        CaptionGlyph = 3
    End Enum

    Public Enum BarItemLinkAlignment
        [Default] = 0
        Left = 1
        Right = 2
    End Enum

    Public Enum BarItemImageToTextAlignment
        None = 0
        BeforeText = 1
        AfterText = 2
        AboveText = 3
        BelowText = 4
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        Glyph = 2
        PaintStyle = 4
        Width = 8
        KeyTip = 16
    End Enum

    Public Enum BarDockStyle
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Standalone = 5
    End Enum

    Public Enum BarButtonStyle
        [Default] = 0
        Check = 1
        DropDown = 2
        CheckDropDown = 3
    End Enum

    Public Enum BarStaticItemSize
        None = 0
        Content = 1
        Spring = 2
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
    End Class
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemAppearance
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
    End Class

    Public Class BarItemImageOptions
        Inherits ImageOptions
        Private _large As Image
        Public Property LargeImage As Image
            Get
                Return _large
            End Get
            Set(value As Image)
                _large = value
            End Set
        End Property
    End Class

    ''' <summary>One place an item is shown (a bar, a sub menu, a ribbon group).</summary>
    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        ''' <summary>
        ''' Caption is stored but never shown in this stub, because ApplyTo always takes the text
        ''' from the item's Caption; DevExpress shows a link caption that has been set as
        ''' user-defined.
        ''' </summary>
        Public Property Caption As String
        Public Property PaintStyle As BarItemPaintStyle
        ''' <summary>
        ''' Visible is stored but AddLinks never reads it, so a hidden link still gets a
        ''' ToolStripItem in this stub, unlike DevExpress, which does not show a link whose Visible
        ''' is false.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public Property UserDefine As BarLinkUserDefines
        Public Property Width As Integer
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub PerformClick()
            Item.RaiseItemClick(Me)
        End Sub
        ''' <summary>
        ''' Focus does nothing in this stub, unlike DevExpress, which moves keyboard focus to the
        ''' link.
        ''' </summary>
        Public Sub Focus()
        End Sub
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Public Event CollectionChanged As EventHandler
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function
        Public Overloads Function Insert(index As Integer, item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Insert(Math.Max(0, Math.Min(index, Count)), l)
            Return l
        End Function
        Public Overloads Function Insert(link As BarItemLink, item As BarItem) As BarItemLink
            Return Insert(IndexOf(link), item)
        End Function
        Public Overloads Function IndexOf(item As BarItem) As Integer
            For i = 0 To Count - 1
                If Me(i).Item Is item Then Return i
            Next
            Return -1
        End Function
        Public Overloads Sub Remove(item As BarItem)
            Dim i = IndexOf(item)
            If i >= 0 Then RemoveAt(i)
        End Sub
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>How the designer writes a link: item, begin-group and paint style.</summary>
    Public Class LinkPersistInfo
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property PaintStyle As BarItemPaintStyle
        Public Property UserDefine As BarLinkUserDefines
        Public Sub New()
        End Sub
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>
        ''' Only userDefine, item, beginGroup and paintStyle are kept in this stub; customCaption,
        ''' mostRecentlyUsed, visible, width and imageUri are dropped, while DevExpress passes them
        ''' on to the link it creates.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, customCaption As String, beginGroup As Boolean, mostRecentlyUsed As Boolean,
                       visible As Boolean, width As Integer, imageUri As Object, paintStyle As BarItemPaintStyle)
            Me.UserDefine = userDefine : Me.Item = item : Me.BeginGroup = beginGroup : Me.PaintStyle = paintStyle
        End Sub
    End Class

    ''' <summary>The designer's list of links; kept in step with the owner's ItemLinks.</summary>
    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Private ReadOnly _links As BarItemLinkCollection
        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub
        Public Sub AddRange(infos As LinkPersistInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item)
            If item?.Item IsNot Nothing Then
                Dim l = _links.Add(item.Item, item.BeginGroup)
                l.PaintStyle = item.PaintStyle
                l.UserDefine = item.UserDefine
            End If
        End Sub
    End Class

    ''' <summary>A command shown on bars, menus and ribbons; each shown link is a ToolStripItem.</summary>
    Public Class BarItem
        Inherits Component
        Private _caption As String = "", _enabled As Boolean = True, _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _manager As BarManager
        Private ReadOnly _views As New List(Of ToolStripItem)
        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemDoubleClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler

        Public Sub New()
            AddHandler ImageOptions.Changed, Sub() UpdateViews()
            AddHandler ItemAppearance.Normal.Changed, Sub() UpdateViews()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.New()
            Me.Manager = manager
            _caption = caption
            manager?.Items.Add(Me)
        End Sub
        ''' <summary>
        ''' imageIndex is ignored in this stub, so ImageIndex stays -1, unlike DevExpress, which
        ''' stores it on the item.
        ''' </summary>
        Public Sub New(manager As BarManager, caption As String, imageIndex As Integer)
            Me.New(manager, caption)
        End Sub

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Alignment As BarItemLinkAlignment
        Public Property MergeOrder As Integer
        Public Property AllowHtmlText As DefaultBoolean
        Public Property AllowFocus As DefaultBoolean
        Public Property ShowItemShortcut As DefaultBoolean
        Public Property LargeWidth As Integer
        Public Property SmallWithoutTextWidth As Integer
        Public Property RibbonStyle As Integer
        Public Property ImageIndex As Integer = -1
        Public Property AccessibleName As String
        Public Property ImageToTextAlignment As BarItemImageToTextAlignment
        Public Property ShowImageInToolbar As Boolean = True
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public ReadOnly Property ItemAppearance As New BarItemAppearance()
        Public ReadOnly Property ItemInMenuAppearance As New BarItemAppearance()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property Glyph As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property

        Public Property Manager As BarManager
            Get
                Return _manager
            End Get
            Set(value As BarManager)
                _manager = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                UpdateViews()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateViews()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                UpdateViews()
            End Set
        End Property
        ''' <summary>
        ''' Links here lists the ToolStripItems made for the item, while in DevExpress Links is a
        ''' collection of BarItemLink objects.
        ''' </summary>
        Public ReadOnly Property Links As IList(Of ToolStripItem)
            Get
                Return _views.AsReadOnly()
            End Get
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>Makes the ToolStripItem that shows one link of this item.</summary>
        Friend Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v = CreateViewCore(link, inMenu)
            v.Tag = link
            v.DoubleClickEnabled = True
            AddHandler v.DoubleClick, Sub() RaiseEvent ItemDoubleClick(Me, New ItemClickEventArgs(Me, link))
            _views.Add(v)
            AddHandler v.Disposed, Sub() _views.Remove(v)
            ApplyTo(v)
            Return v
        End Function

        Protected Overridable Function CreateViewCore(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripButton(), ToolStripItem))
            AddHandler v.Click, Sub() RaiseItemClick(link)
            Return v
        End Function

        Protected Overridable Sub ApplyTo(v As ToolStripItem)
            v.Text = _caption
            v.Enabled = _enabled
            v.Visible = IsShown
            v.ToolTipText = Hint
            If ImageOptions.Image IsNot Nothing AndAlso ShowImageInToolbar Then v.Image = ImageOptions.Image
            If ImageToTextAlignment = BarItemImageToTextAlignment.AfterText Then v.TextImageRelation = TextImageRelation.TextBeforeImage
            If ImageToTextAlignment = BarItemImageToTextAlignment.AboveText Then v.TextImageRelation = TextImageRelation.ImageAboveText
            If ImageToTextAlignment = BarItemImageToTextAlignment.BelowText Then v.TextImageRelation = TextImageRelation.TextAboveImage
            If ItemAppearance.Normal.FontSet Then v.Font = ItemAppearance.Normal.Font
            If Not ItemAppearance.Normal.ForeColor.IsEmpty Then v.ForeColor = ItemAppearance.Normal.ForeColor
            If Not ItemAppearance.Normal.BackColor.IsEmpty Then v.BackColor = ItemAppearance.Normal.BackColor
            If Alignment = BarItemLinkAlignment.Right Then v.Alignment = ToolStripItemAlignment.Right
            Dim link = TryCast(v.Tag, BarItemLink)
            Dim ps = If(link IsNot Nothing AndAlso link.UserDefine.HasFlag(BarLinkUserDefines.PaintStyle), link.PaintStyle, PaintStyle)
            If TypeOf v Is ToolStripButton OrElse TypeOf v Is ToolStripDropDownButton Then
                ' With the Standard paint style, a toolbar button that has an image shows both
                ' image and caption in this stub, whereas DevExpress shows only the image on a
                ' toolbar.
                v.DisplayStyle = If(ps = BarItemPaintStyle.CaptionGlyph OrElse v.Image Is Nothing, ToolStripItemDisplayStyle.ImageAndText,
                                    If(ps = BarItemPaintStyle.Caption, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.ImageAndText))
            End If
        End Sub

        Protected Sub UpdateViews()
            For Each v In _views.ToArray()
                ApplyTo(v)
            Next
        End Sub

        Public Sub Refresh()
            UpdateViews()
        End Sub

        Friend Sub RaiseItemClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemPress(Me, e)
            OnClick(link)
            RaiseEvent ItemClick(Me, e)
            _manager?.RaiseItemClick(e)
        End Sub

        Protected Overridable Sub OnClick(link As BarItemLink)
        End Sub

        ''' <summary>Acts as if the item was clicked.</summary>
        Public Sub PerformClick()
            RaiseItemClick(New BarItemLink(Me))
        End Sub

    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Private _down As Boolean
        Public Event DownChanged As ItemClickEventHandler
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
        End Sub
        Public Sub New(manager As BarManager, caption As String, imageIndex As Integer)
            MyBase.New(manager, caption, imageIndex)
        End Sub
        Public Property ButtonStyle As BarButtonStyle
        Public Property DropDownControl As Object
        Public Property ActAsDropDown As Boolean
        Public Property AllowAllUp As Boolean
        Public Property GroupIndex As Integer
        Public ReadOnly Property LinksPersistInfo As New LinksInfo(New BarItemLinkCollection())
        Public Property Down As Boolean
            Get
                Return _down
            End Get
            Set(value As Boolean)
                _down = value
                UpdateViews()
            End Set
        End Property
        Protected Overrides Sub OnClick(link As BarItemLink)
            If ButtonStyle = BarButtonStyle.Check OrElse ButtonStyle = BarButtonStyle.CheckDropDown Then
                ' A Check button with a non-zero GroupIndex goes down here, but other buttons with
                ' the same GroupIndex are not released in this stub, unlike DevExpress, where
                ' pressing one button of a group releases the others.
                Down = Not _down OrElse Not AllowAllUp AndAlso GroupIndex <> 0
                RaiseEvent DownChanged(Me, New ItemClickEventArgs(Me, link))
            End If
            Dim pm = TryCast(DropDownControl, PopupMenu)
            If pm IsNot Nothing AndAlso ActAsDropDown Then pm.ShowPopup(Control.MousePosition)
        End Sub
        Protected Overrides Sub ApplyTo(v As ToolStripItem)
            MyBase.ApplyTo(v)
            Dim b = TryCast(v, ToolStripButton)
            If b IsNot Nothing Then b.Checked = _down
            Dim m = TryCast(v, ToolStripMenuItem)
            If m IsNot Nothing Then m.Checked = _down
        End Sub
    End Class

    ''' <summary>A text shown on a bar (ToolStripLabel / status label).</summary>
    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property Width As Integer
        Public Property Border As Integer
        Protected Overrides Function CreateViewCore(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripStatusLabel(), ToolStripItem))
            AddHandler v.Click, Sub() RaiseItemClick(link)
            Return v
        End Function
        Protected Overrides Sub ApplyTo(v As ToolStripItem)
            MyBase.ApplyTo(v)
            v.Padding = New Padding(LeftIndent, 0, RightIndent, 0)
            Dim l = TryCast(v, ToolStripStatusLabel)
            If l IsNot Nothing AndAlso AutoSize = BarStaticItemSize.Spring Then l.Spring = True
        End Sub
        ''' <summary>The caption (what the code writes as Text).</summary>
        Public Property Text As String
            Get
                Return Caption
            End Get
            Set(value As String)
                Caption = value
            End Set
        End Property
    End Class

    Public Class BarHeaderItem
        Inherits BarStaticItem
        Public Property MultiColumn As DefaultBoolean
    End Class

    ''' <summary>A sub menu: its links drop down under it.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Private ReadOnly _links As New BarItemLinkCollection()
        Private ReadOnly _info As LinksInfo
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Public Sub New()
            _info = New LinksInfo(_links)
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            MyBase.New(manager, caption)
            _info = New LinksInfo(_links)
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property
        Public ReadOnly Property LinksPersistInfo As LinksInfo
            Get
                Return _info
            End Get
        End Property
        Public ReadOnly Property MenuAppearance As New BarSubItemMenuAppearance()
        Public Property PopupMinWidth As Integer
        Public Property DrawMenuSideStrip As DefaultBoolean
        Public Property DrawMenuRightIndent As DefaultBoolean
        Public Property AllowSerializeChildren As DefaultBoolean
        Public Function AddItem(item As BarItem) As BarItemLink
            Return _links.Add(item)
        End Function

        Protected Overrides Function CreateViewCore(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripDropDownButton(), ToolStripDropDownItem))
            FillDropDown(v)
            AddHandler v.DropDownOpening, Sub()
                                              FillDropDown(v)
                                              RaiseEvent Popup(Me, EventArgs.Empty)
                                          End Sub
            AddHandler v.DropDownClosed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            Return v
        End Function

        Private Sub FillDropDown(v As ToolStripDropDownItem)
            BarManager.Refill(v.DropDownItems, _links, True)
            If PopupMinWidth > 0 Then v.DropDown.MinimumSize = New Size(PopupMinWidth, 0)
            Dim normal = MenuAppearance.AppearanceMenu.Normal
            If Not normal.BackColor.IsEmpty Then v.DropDown.BackColor = normal.BackColor
            For Each child As ToolStripItem In v.DropDownItems
                If normal.FontSet Then child.Font = normal.Font
                If Not normal.ForeColor.IsEmpty Then child.ForeColor = normal.ForeColor
            Next
            If v.DropDownItems.Count = 0 Then v.DropDownItems.Add(New ToolStripMenuItem("") With {.Visible = False})
        End Sub
    End Class

    Public Class BarSubItemMenuAppearance
        Public ReadOnly Property AppearanceMenu As New BarItemAppearance()
        Public ReadOnly Property HeaderItemAppearance As New AppearanceObject()
        Public ReadOnly Property Menu As New AppearanceObject()
    End Class

    Public Class SkinBarSubItem
        Inherits BarSubItem
    End Class
    Public Class SkinDropDownButtonItem
        Inherits BarButtonItem
    End Class
    Public Class SkinPaletteDropDownButtonItem
        Inherits BarButtonItem
    End Class

    ''' <summary>A toolbar, main menu or status bar of a BarManager.</summary>
    Public Class Bar
        Private ReadOnly _links As New BarItemLinkCollection()
        Private ReadOnly _info As LinksInfo
        Friend Strip As ToolStrip
        Public Sub New()
            _info = New LinksInfo(_links)
            AddHandler _links.CollectionChanged, Sub() Manager?.RebuildBar(Me)
        End Sub
        Public Sub New(manager As BarManager, name As String)
            Me.New()
            BarName = name : Text = name
            manager?.Bars.Add(Me)
        End Sub
        Public Property Manager As BarManager
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property Visible As Boolean = True
        Public Property StandaloneBarDockControl As Control
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property
        Public ReadOnly Property LinksPersistInfo As LinksInfo
            Get
                Return _info
            End Get
        End Property
        Public Function AddItem(item As BarItem) As BarItemLink
            Return _links.Add(item)
        End Function
    End Class

    Public Class BarCollection
        Inherits System.Collections.ObjectModel.Collection(Of Bar)
        Friend Owner As BarManager
        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Bar)
            MyBase.InsertItem(index, item)
            item.Manager = Owner
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As Bar
            Get
                Return Me.FirstOrDefault(Function(b) b.BarName = name)
            End Get
        End Property
    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Friend Owner As BarManager
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If item.Manager Is Nothing Then item.Manager = Owner
        End Sub
    End Class

    ''' <summary>The edge areas where bars dock.</summary>
    Public Class BarDockControl
        Inherits Panel
        Public Sub New()
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            TabStop = False
        End Sub
        Public Property Manager As BarManager
    End Class

    Public Class BarDockControls
        Inherits System.Collections.ObjectModel.Collection(Of BarDockControl)
    End Class

    ''' <summary>Owns the bars and items of a form; builds a real ToolStrip per bar in the dock control of its side.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Private _form As Control
        Private _initializing As Integer
        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            Bars.Owner = Me
            Items.Owner = Me
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New BarCollection()
        Public ReadOnly Property Items As New BarItems()
        Public ReadOnly Property DockControls As New BarDockControls()
        Public ReadOnly Property RepositoryItems As New XtraEditors.Repository.RepositoryItemCollection()
        Public Property MaxItemId As Integer
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property Images As Object
        Public Property ToolTipController As ToolTipController
        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If value IsNot Nothing AndAlso _initializing = 0 Then AddHandler value.HandleCreated, Sub() BuildAll()
            End Set
        End Property

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing -= 1
            If _initializing = 0 Then BuildAll()
        End Sub
        Public Sub BeginUpdate()
            _initializing += 1
        End Sub
        Public Sub EndUpdate()
            EndInit()
        End Sub
        Public Sub ForceInitialize()
            BuildAll()
        End Sub

        Private Function DockFor(style As BarDockStyle) As Control
            Dim want = If(style = BarDockStyle.Bottom, DockStyle.Bottom, If(style = BarDockStyle.Left, DockStyle.Left, If(style = BarDockStyle.Right, DockStyle.Right, DockStyle.Top)))
            Dim dc = DockControls.FirstOrDefault(Function(d) d.Dock = want)
            Return If(dc, _form)
        End Function

        Private Sub BuildAll()
            If _form Is Nothing Then Return
            For Each b In Bars
                RebuildBar(b)
            Next
        End Sub

        ''' <summary>(Re)makes the ToolStrip that shows a bar.</summary>
        Friend Sub RebuildBar(b As Bar)
            If _initializing > 0 OrElse _form Is Nothing Then Return
            Dim host = If(b.StandaloneBarDockControl, DockFor(b.DockStyle))
            If host Is Nothing Then Return
            If b.Strip Is Nothing Then
                b.Strip = If(b Is StatusBar OrElse b.DockStyle = BarDockStyle.Bottom, New StatusStrip(), If(b Is MainMenu, New MenuStrip(), New ToolStrip()))
                ' A bar whose DockStyle is Left or Right still gets a horizontal strip docked at
                ' the top of its host in this stub, unlike DevExpress, which lays such a bar out
                ' vertically along that edge.
                b.Strip.Dock = If(TypeOf host Is BarDockControl, DockStyle.Top, If(b.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top))
                If TypeOf b.Strip Is StatusStrip Then b.Strip.Dock = If(TypeOf host Is BarDockControl, DockStyle.Top, DockStyle.Bottom)
                b.Strip.GripStyle = ToolStripGripStyle.Hidden
                b.Strip.Text = b.Text
                host.Controls.Add(b.Strip)
            End If
            b.Strip.Visible = b.Visible
            BarManager.Refill(b.Strip.Items, b.ItemLinks, b Is MainMenu)
        End Sub

        ''' <summary>Puts a fresh ToolStripItem per link in place of what the strip held.</summary>
        Friend Shared Sub Refill(target As ToolStripItemCollection, links As BarItemLinkCollection, inMenu As Boolean)
            For Each old In target.Cast(Of ToolStripItem)().ToArray()
                old.Dispose()
            Next
            target.Clear()
            AddLinks(target, links, inMenu)
        End Sub

        ''' <summary>Adds a ToolStripItem per link (with separators for BeginGroup).</summary>
        Friend Shared Sub AddLinks(target As ToolStripItemCollection, links As BarItemLinkCollection, inMenu As Boolean)
            For Each l In links
                If l.Item Is Nothing Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(l.Item.CreateView(l, inMenu))
            Next
        End Sub

    End Class

    ''' <summary>A context menu of bar items (a ContextMenuStrip built from its links when shown).</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly _links As New BarItemLinkCollection()
        Private ReadOnly _info As LinksInfo
        Private _menu As ContextMenuStrip
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Public Event BeforePopup As CancelEventHandler
        Public Sub New()
            _info = New LinksInfo(_links)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub
        Public Sub New(manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub
        Public Property Name As String = ""
        Public Property Manager As BarManager
        Public Property Ribbon As Object
        Public Property ShowCaption As Boolean
        Public Property DrawMenuSideStrip As DefaultBoolean
        Public Property MinWidth As Integer
        Public ReadOnly Property MenuAppearance As New BarSubItemMenuAppearance()
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property
        Public ReadOnly Property LinksPersistInfo As LinksInfo
            Get
                Return _info
            End Get
        End Property
        Public Function AddItem(item As BarItem) As BarItemLink
            Return _links.Add(item)
        End Function

        ''' <summary>A ContextMenuStrip showing the links as they are now.</summary>
        Friend Function BuildMenu() As ContextMenuStrip
            Dim m As New ContextMenuStrip()
            AddHandler m.Opening, Sub(s, e)
                                      Dim c As New CancelEventArgs()
                                      RaiseEvent BeforePopup(Me, c)
                                      If c.Cancel Then e.Cancel = True : Return
                                      BarManager.Refill(m.Items, _links, True)
                                      RaiseEvent Popup(Me, EventArgs.Empty)
                                  End Sub
            AddHandler m.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            m.Items.Add(New ToolStripMenuItem(""))
            Return m
        End Function

        Public Sub ShowPopup(p As Point)
            _menu?.Dispose()
            _menu = BuildMenu()
            _menu.Show(p)
        End Sub
        ''' <summary>
        ''' The manager argument is ignored in this stub, unlike DevExpress, which uses it as the
        ''' menu's manager.
        ''' </summary>
        Public Sub ShowPopup(manager As BarManager, p As Point)
            ShowPopup(p)
        End Sub
        Public ReadOnly Property Visible As Boolean
            Get
                Return _menu IsNot Nothing AndAlso _menu.Visible
            End Get
        End Property
    End Class

    ''' <summary>Keeps designer's form-assistant settings (no behaviour of its own).</summary>
    Public Class FormAssistant
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property Form As Form
    End Class

End Namespace

' Stand-in for DevExpress.XtraBars.Ribbon, FluentDesignSystem, Navigation (accordion) and Alerter as called by 003 and
' 007. Not the vendor's code: written from our callers. A ribbon is a real ToolStrip (quick access items) over a
' TabControl of pages; the fluent title bar is a ToolStrip of its title links; the accordion is a TreeView.
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlColorScheme
        [Default] = 0
        Yellow = 1
        Blue = 2
        Green = 3
        Orange = 4
        DarkBlue = 5
        Teal = 6
        Purple = 7
        Red = 8
    End Enum

    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
        MacOffice = 4
        TabletOffice = 5
        OfficeUniversal = 6
        Office2019 = 7
        Office2007Compact = 8
    End Enum

    Public Enum ShowPageHeadersMode
        [Default] = 0
        Show = 1
        ShowOnMultiplePages = 2
        Hide = 3
    End Enum

    Public Enum RibbonVisibility
        Auto = 0
        Visible = 1
        Hidden = 2
    End Enum

    Public Enum SearchItemPosition
        [Default] = 0
        Caption = 1
        PageHeader = 2
        None = 3
    End Enum

    Public Class RibbonPageGroup
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property ImageOptions As New ImageOptions()
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property Groups As New RibbonPageGroupCollection()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property ImageOptions As New ImageOptions()
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Friend Sub New(links As BarItemLinkCollection)
            ItemLinks = links
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    ''' <summary>The ribbon: quick-access items on a ToolStrip and, below it, a tab per page holding its groups' items.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _manager As New BarManager()
        Private ReadOnly _qat As New BarItemLinkCollection()
        Private ReadOnly _strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private _tabs As TabControl
        Private _init As Integer

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(_strip)
            Toolbar = New RibbonQuickAccessToolbar(_qat)
            ExpandCollapseItem = New BarButtonItem() With {.Visibility = BarItemVisibility.Never}
            AddHandler _qat.CollectionChanged, Sub() Rebuild()
            Height = 44
        End Sub

        Public ReadOnly Property Manager As BarManager
            Get
                Return _manager
            End Get
        End Property
        Public ReadOnly Property Items As BarItems
            Get
                Return _manager.Items
            End Get
        End Property
        Public ReadOnly Property RepositoryItems As XtraEditors.Repository.RepositoryItemCollection
            Get
                Return _manager.RepositoryItems
            End Get
        End Property
        Public ReadOnly Property Pages As New RibbonPageCollection()
        Public ReadOnly Property QuickToolbarItemLinks As BarItemLinkCollection
            Get
                Return _qat
            End Get
        End Property
        Public ReadOnly Property Toolbar As RibbonQuickAccessToolbar
        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
        ''' <summary>
        ''' From MaxItemId through Minimized these settings are only kept, so none of them changes
        ''' this ribbon's colour, layout, captions or collapsed state, whereas DevExpress applies
        ''' them.
        ''' </summary>
        Public Property MaxItemId As Integer
        Public Property ColorScheme As RibbonControlColorScheme
        Public Property RibbonStyle As RibbonControlStyle
        Public Property AutoUpdateMergedRibbons As DefaultBoolean
        Public Property ButtonGroupsVertAlign As VertAlignment
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DefaultBoolean
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowItemCaptionsInQAT As Boolean
        Public Property ShowItemCaptionsInPageHeader As Boolean
        Public Property ShowItemCaptionsInCaptionBar As Boolean
        Public Property ShowMoreCommandsButton As DefaultBoolean
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowQatLocationSelector As Boolean
        Public Property ShowToolbarCustomizeItem As Boolean
        Public Property SearchItemPosition As SearchItemPosition
        Public Property StatusBar As RibbonStatusBar
        Public Property Minimized As Boolean
        Private _visibility As RibbonVisibility
        Public Property RibbonVisibility As RibbonVisibility
            Get
                Return _visibility
            End Get
            Set(value As RibbonVisibility)
                _visibility = value
                Visible = value <> RibbonVisibility.Hidden
            End Set
        End Property
        Public Property SelectedPage As RibbonPage
            Get
                If _tabs Is Nothing OrElse _tabs.SelectedTab Is Nothing Then Return Pages.FirstOrDefault()
                Return TryCast(_tabs.SelectedTab.Tag, RibbonPage)
            End Get
            Set(value As RibbonPage)
                If _tabs Is Nothing Then Return
                For Each t As TabPage In _tabs.TabPages
                    If t.Tag Is value Then _tabs.SelectedTab = t
                Next
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init -= 1
            Rebuild()
        End Sub
        Public Sub ForceInitialize()
            Rebuild()
        End Sub
        Public Overrides Sub Refresh()
            Rebuild()
            MyBase.Refresh()
        End Sub

        Private Sub Rebuild()
            If _init > 0 Then Return
            BarManager.Refill(_strip.Items, _qat, False)
            _strip.Visible = _qat.Count > 0
            Dim shownPages = Pages.Where(Function(p) p.Visible).ToList()
            If shownPages.Count > 0 Then
                If _tabs Is Nothing Then
                    _tabs = New TabControl With {.Dock = DockStyle.Fill}
                    Controls.Add(_tabs)
                    _tabs.BringToFront()
                End If
                _tabs.TabPages.Clear()
                For Each p In shownPages
                    Dim tp As New TabPage(p.Text) With {.Tag = p}
                    Dim ts As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .ImageScalingSize = New Size(32, 32)}
                    For Each g In p.Groups.Where(Function(x) x.Visible)
                        If ts.Items.Count > 0 Then ts.Items.Add(New ToolStripSeparator())
                        BarManager.AddLinks(ts.Items, g.ItemLinks, False)
                    Next
                    For Each b In ts.Items.OfType(Of ToolStripButton)()
                        b.TextImageRelation = TextImageRelation.ImageAboveText
                    Next
                    tp.Controls.Add(ts)
                    _tabs.TabPages.Add(tp)
                Next
                Height = If(_strip.Visible, _strip.Height, 0) + 100
            ElseIf _tabs IsNot Nothing Then
                _tabs.Dispose()
                _tabs = Nothing
            End If
            If _tabs Is Nothing Then Height = If(_strip.Visible, Math.Max(_strip.PreferredSize.Height, 30), 0)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub
    End Class

    ''' <summary>A status bar of bar item links (a StatusStrip).</summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip
        Private ReadOnly _links As New BarItemLinkCollection()
        Public Sub New()
            Dock = DockStyle.Bottom
            AddHandler _links.CollectionChanged, Sub() Rebuild()
        End Sub
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property
        Private Sub Rebuild()
            BarManager.Refill(Items, _links, False)
        End Sub
    End Class

    ''' <summary>A form with a ribbon at its top.</summary>
    Public Class RibbonForm
        Inherits XtraEditors.XtraForm
        ''' <summary>
        ''' Setting Ribbon, StatusBar or RibbonVisibility here changes nothing on the form, whereas
        ''' DevExpress's RibbonForm merges the ribbon into its title bar and honours
        ''' RibbonVisibility.
        ''' </summary>
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property RibbonVisibility As RibbonVisibility
    End Class

End Namespace

Namespace DevExpress.XtraBars.FluentDesignSystem

    ''' <summary>The content area of a fluent form.</summary>
    Public Class FluentDesignFormContainer
        Inherits Panel
    End Class

    ''' <summary>The title bar of a fluent form: a ToolStrip of its title item links.</summary>
    Public Class FluentDesignFormControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _manager As New BarManager()
        Private ReadOnly _links As New BarItemLinkCollection()
        Private ReadOnly _strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
        Private _init As Integer
        Public Sub New()
            Dock = DockStyle.Top
            Height = 38
            Controls.Add(_strip)
            AddHandler _links.CollectionChanged, Sub() Rebuild()
        End Sub
        Public Property FluentDesignForm As Form
        Public ReadOnly Property Manager As BarManager
            Get
                Return _manager
            End Get
        End Property
        Public ReadOnly Property Items As BarItems
            Get
                Return _manager.Items
            End Get
        End Property
        Public ReadOnly Property TitleItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property
        Public ReadOnly Property RepositoryItems As XtraEditors.Repository.RepositoryItemCollection
            Get
                Return _manager.RepositoryItems
            End Get
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init -= 1
            Rebuild()
        End Sub
        Public Overrides Sub Refresh()
            Rebuild()
            MyBase.Refresh()
        End Sub
        Private Sub Rebuild()
            If _init > 0 Then Return
            BarManager.Refill(_strip.Items, _links, False)
        End Sub
    End Class

    ''' <summary>A form with a fluent title bar, a navigation pane and a content container.</summary>
    Public Class FluentDesignForm
        Inherits XtraEditors.XtraForm
        ''' <summary>
        ''' These are only kept, so the form does not arrange its title bar, navigation pane or
        ''' container, whereas DevExpress's FluentDesignForm lays them out itself.
        ''' </summary>
        Public Property FluentDesignFormControl As FluentDesignFormControl
        Public Property NavigationControl As Control
        Public Property FluentDesignFormContainer As FluentDesignFormContainer
        Public Property ShowText As Boolean = True
        Public Property ControlContainer As FluentDesignFormContainer
            Get
                Return FluentDesignFormContainer
            End Get
            Set(value As FluentDesignFormContainer)
                FluentDesignFormContainer = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraBars.Navigation

    Public Enum ElementStyle
        Group = 0
        Item = 1
    End Enum
    Public Enum ExpandElementMode
        [Single] = 0
        Multiple = 1
    End Enum
    Public Enum ShowFilterControl
        Never = 0
        Always = 1
        Auto = 2
    End Enum
    Public Enum AnimationType
        [Default] = 0
        None = 1
        Standard = 2
        Spline = 3
    End Enum
    Public Enum AccordionControlViewType
        Standard = 0
        HamburgerMenu = 1
    End Enum

    Public Class AccordionElementStateAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
        Public ReadOnly Property [Default] As New AppearanceObject()
    End Class

    Public Class AccordionControlAppearances
        Public ReadOnly Property Item As New AccordionElementStateAppearances()
        Public ReadOnly Property Group As New AccordionElementStateAppearances()
        Public ReadOnly Property ItemWithContainer As New AccordionElementStateAppearances()
        Public ReadOnly Property AccordionControl As New AppearanceObject()
    End Class

    Public Class AccordionContextButtonOptions
        Public Property AnimationType As ContextAnimationType
        Public Property AllowHtmlText As Boolean
        Public Property AllowGlyphSkinning As Boolean
    End Class

    Public Class OptionsHamburgerMenu
        Public Property HighlightRootElements As DefaultBoolean
    End Class

    Public Class AccordionControlElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of AccordionControlElement)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(elements As AccordionControlElement())
            For Each e In elements
                Add(e)
            Next
        End Sub
        ''' <summary>
        ''' Only inserts raise CollectionChanged here, so removing or replacing elements, or
        ''' changing an element after it was added, does not rebuild the tree, whereas DevExpress's
        ''' accordion reflects such changes.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As AccordionControlElement)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A group or item of an accordion; clicking an item raises Click.</summary>
    Public Class AccordionControlElement
        Inherits Component
        Public Event Click As EventHandler
        Public Sub New()
        End Sub
        Public Sub New(style As ElementStyle)
            Me.Style = style
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property Style As ElementStyle = ElementStyle.Group
        ''' <summary>
        ''' Read only when the tree is built, so setting it later neither expands nor collapses the
        ''' node, whereas DevExpress expands or collapses the element at once.
        ''' </summary>
        Public Property Expanded As Boolean
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public ReadOnly Property Elements As New AccordionControlElementCollection()
        Public ReadOnly Property ImageOptions As New ImageOptions()
        Public ReadOnly Property Appearance As New AccordionElementStateAppearances()
        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ElementClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Element As AccordionControlElement
        Public Sub New(element As AccordionControlElement)
            Me.Element = element
        End Sub
    End Class
    Public Delegate Sub ElementClickEventHandler(sender As Object, e As ElementClickEventArgs)

    ''' <summary>A navigation tree of groups and items (a TreeView).</summary>
    Public Class AccordionControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _tree As New TreeView With {.Dock = DockStyle.Fill, .FullRowSelect = True, .ShowLines = False, .HideSelection = False}
        Public Event ElementClick As ElementClickEventHandler
        Public Sub New()
            Controls.Add(_tree)
            Dock = DockStyle.Left
            Width = 250
            AddHandler Elements.CollectionChanged, Sub() Rebuild()
            AddHandler _tree.NodeMouseClick, Sub(s, e)
                                                 Dim el = TryCast(e.Node.Tag, AccordionControlElement)
                                                 If el Is Nothing OrElse Not el.Enabled Then Return
                                                 RaiseEvent ElementClick(Me, New ElementClickEventArgs(el))
                                                 el.RaiseClick()
                                             End Sub
        End Sub
        Public ReadOnly Property Elements As New AccordionControlElementCollection()
        Public ReadOnly Property Appearance As New AccordionControlAppearances()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property ContextButtonsOptions As New AccordionContextButtonOptions()
        Public ReadOnly Property OptionsHamburgerMenu As New OptionsHamburgerMenu()
        ''' <summary>
        ''' ViewType, UseDirectXPaint, ShowFilterControl, ExpandElementMode and AnimationType are
        ''' only kept here, so the tree has no hamburger view, search box or single-expand rule,
        ''' whereas DevExpress provides these through them.
        ''' </summary>
        Public Property ViewType As AccordionControlViewType
        Public Property UseDirectXPaint As DefaultBoolean
        Public Property ShowFilterControl As ShowFilterControl
        Public Property ExpandElementMode As ExpandElementMode
        Public Property AnimationType As AnimationType
        ''' <summary>
        ''' Does nothing here, so each element added during designer initialisation rebuilds the
        ''' tree at once, whereas DevExpress defers updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub
        Private Sub Rebuild()
            _tree.BeginUpdate()
            _tree.Nodes.Clear()
            AddNodes(_tree.Nodes, Elements)
            _tree.EndUpdate()
        End Sub
        Private Sub AddNodes(target As TreeNodeCollection, els As AccordionControlElementCollection)
            For Each el In els.Where(Function(x) x.Visible)
                Dim n As New TreeNode(el.Text) With {.Tag = el, .ToolTipText = el.Hint}
                target.Add(n)
                AddNodes(n.Nodes, el.Elements)
                If el.Expanded Then n.Expand()
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    ''' <summary>Small notification windows at the bottom right of the screen that close by themselves.</summary>
    Public Class AlertControl
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property AutoFormDelay As Integer = 7000
        Public Property AllowHtmlText As Boolean
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public Event AlertClick As EventHandler

        Public Sub Show(owner As Form, caption As String, text As String)
            Show(owner, caption, text, Nothing)
        End Sub
        ''' <summary>
        ''' The image, AllowHtmlText and AppearanceCaption are not used, and each window opens at
        ''' the same corner, so several alerts cover each other, whereas DevExpress shows the image
        ''' and stacks its alert windows.
        ''' </summary>
        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Dim f As New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .TopMost = True,
                                    .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 110), .Text = caption}
            Dim l As New Label With {.Dock = DockStyle.Fill, .Text = text, .Padding = New Padding(8)}
            AddHandler l.Click, Sub() RaiseEvent AlertClick(Me, EventArgs.Empty)
            f.Controls.Add(l)
            Dim wa = Screen.PrimaryScreen.WorkingArea
            f.Location = New Point(wa.Right - f.Width - 8, wa.Bottom - f.Height - 8)
            Dim t As New Timer With {.Interval = Math.Max(1000, AutoFormDelay)}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   f.Close()
                               End Sub
            f.Show(owner)
            t.Start()
        End Sub
    End Class

End Namespace

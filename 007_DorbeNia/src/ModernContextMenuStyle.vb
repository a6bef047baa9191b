Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public NotInheritable Class ModernContextMenuStyle
    ''' <summary>
    ''' These fonts and colours are single shared instances assigned to every styled menu, button
    ''' and item, so changing one here changes all of them.
    ''' </summary>
    Private Shared ReadOnly ContextMenuFont As New System.Drawing.Font("Segoe UI", 9.75F, FontStyle.Regular)
    Private Shared ReadOnly ContextMenuBoldFont As New System.Drawing.Font("Segoe UI", 9.75F, FontStyle.Bold)
    Private Shared ReadOnly MenuBackground As Color = Color.FromArgb(246, 249, 253)
    Private Shared ReadOnly MenuText As Color = Color.FromArgb(30, 41, 59)
    Private Shared ReadOnly MenuHover As Color = Color.FromArgb(219, 234, 254)
    Private Shared ReadOnly MenuHoverText As Color = Color.FromArgb(29, 78, 216)

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Styles only the items present at call time; items added later stay unstyled until Apply runs
    ''' again, which ShowResponsive does before every show. Width floor is 220 whatever is passed.
    ''' </summary>
    Public Shared Sub Apply(ByVal menu As ContextMenuStrip, Optional minimumWidth As Integer = 300)
        If menu Is Nothing Then Exit Sub

        menu.AutoSize = True
        menu.MinimumSize = New Size(Math.Max(220, minimumWidth), 0)
        menu.Font = ContextMenuFont
        menu.BackColor = MenuBackground
        menu.ForeColor = MenuText
        menu.ShowImageMargin = False
        menu.DropShadowEnabled = True
        menu.RenderMode = ToolStripRenderMode.Professional
        ' Each call builds its own renderer over a fresh colour table, so menus never share
        ' renderer state.
        menu.Renderer = New ToolStripProfessionalRenderer(New ModernMenuColorTable())

        ' StyleItem recurses into each item's drop-down, so nested sections get the same look.
        For Each item As ToolStripItem In menu.Items
            StyleItem(item)
        Next item
    End Sub

    ''' <summary>
    ''' Width is floored at 132 while height is fixed at 34; hovered and pressed states each set
    ''' their own back, border and text colours, and each Use flag is needed for its colour to take
    ''' effect.
    ''' </summary>
    Public Shared Sub ConfigureMenuButton(ByVal button As SimpleButton, ByVal caption As String, Optional width As Integer = 154)
        If button Is Nothing Then Exit Sub

        ' Trimming the caption keeps the spacing around the leading and trailing glyphs the same
        ' whatever the caller passes.
        button.Text = "≡  " & caption.Trim() & "  ▾"
        button.Size = New Size(Math.Max(132, width), 34)
        button.Cursor = Cursors.Hand
        button.ButtonStyle = BorderStyles.Flat
        button.Appearance.BackColor = Color.FromArgb(241, 245, 249)
        button.Appearance.BorderColor = Color.FromArgb(203, 213, 225)
        button.Appearance.ForeColor = Color.FromArgb(30, 41, 59)
        button.Appearance.Font = ContextMenuBoldFont
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseBorderColor = True
        button.Appearance.Options.UseForeColor = True
        button.Appearance.Options.UseFont = True
        button.AppearanceHovered.BackColor = Color.FromArgb(226, 232, 240)
        button.AppearanceHovered.BorderColor = Color.FromArgb(148, 163, 184)
        button.AppearanceHovered.ForeColor = Color.FromArgb(15, 23, 42)
        button.AppearanceHovered.Options.UseBackColor = True
        button.AppearanceHovered.Options.UseBorderColor = True
        button.AppearanceHovered.Options.UseForeColor = True
        button.AppearancePressed.BackColor = Color.FromArgb(219, 234, 254)
        button.AppearancePressed.BorderColor = Color.FromArgb(96, 165, 250)
        button.AppearancePressed.ForeColor = Color.FromArgb(30, 64, 175)
        button.AppearancePressed.Options.UseBackColor = True
        button.AppearancePressed.Options.UseBorderColor = True
        button.AppearancePressed.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' Sub-items are only attached here, not styled; they pick up the style when Apply reaches the
    ''' section. A Nothing or empty item list gives a section with no drop-down items.
    ''' </summary>
    Public Shared Function CreateSection(ByVal caption As String, ByVal ParamArray items() As ToolStripItem) As ToolStripMenuItem
        Dim section As New ToolStripMenuItem(caption)
        If items IsNot Nothing AndAlso items.Length > 0 Then
            section.DropDownItems.AddRange(items)
        End If
        Return section
    End Function

    Public Shared Sub ShowResponsive(ByVal menu As ContextMenuStrip, ByVal anchor As Control)
        If menu Is Nothing OrElse anchor Is Nothing Then Exit Sub
        ' Re-applies with the menu's current minimum width, so a menu first styled at 300 keeps
        ' 300, while one never styled has width 0 and becomes 220.
        Apply(menu, menu.MinimumSize.Width)
        ' Clears any height cap left by an earlier show so the next line measures the full,
        ' unclipped menu height.
        menu.MaximumSize = Size.Empty

        Dim screenBounds = Screen.FromControl(anchor).WorkingArea
        Dim anchorTopLeft = anchor.PointToScreen(Point.Empty)
        Dim belowTop = anchorTopLeft.Y + anchor.Height
        ' Both spaces keep an 8-pixel gap to the screen edge and never drop below 80. Example:
        ' working area bottom 1040, anchor top 900, height 34 gives belowTop 934 and spaceBelow
        ' 1040 - 934 - 8 = 98.
        Dim spaceBelow = Math.Max(80, screenBounds.Bottom - belowTop - 8)
        Dim spaceAbove = Math.Max(80, anchorTopLeft.Y - screenBounds.Top - 8)
        Dim preferredSize = menu.GetPreferredSize(Size.Empty)

        ' Below is tried first; above is used only when the menu fits there but not below.
        If preferredSize.Height <= spaceBelow Then
            menu.Show(anchor, New Point(0, anchor.Height))
        ElseIf preferredSize.Height <= spaceAbove Then
            ' A negative offset of the full height puts the menu's bottom edge on the anchor's top
            ' edge.
            menu.Show(anchor, New Point(0, -preferredSize.Height))
        Else
            ' Neither side fits, so the larger side wins (ties go below) and the menu is capped in
            ' height to it.
            Dim openBelow = spaceBelow >= spaceAbove
            Dim availableHeight = If(openBelow, spaceBelow, spaceAbove)
            ' Width 0 leaves width unlimited; the height cap never drops below 120 even if less
            ' space is available.
            menu.MaximumSize = New Size(0, Math.Max(120, availableHeight))
            Dim visibleHeight = Math.Min(preferredSize.Height, menu.MaximumSize.Height)
            ' Opening above uses the capped height so the clipped menu still ends at the anchor's
            ' top edge.
            Dim location = New Point(0, If(openBelow, anchor.Height, -visibleHeight))
            menu.Show(anchor, location)
        End If
    End Sub

    ''' <summary>
    ''' DevExpress counterpart of Apply: width floor 220 from a default of 260, and nested submenus
    ''' are styled through StyleBarSubMenu starting at depth 0 with an empty visited list.
    ''' </summary>
    Public Shared Sub Apply(ByVal menu As BarSubItem, Optional minimumWidth As Integer = 260)
        If menu Is Nothing Then Exit Sub

        menu.PopupMinWidth = Math.Max(220, minimumWidth)
        menu.DrawMenuSideStrip = DefaultBoolean.False
        menu.DrawMenuRightIndent = DefaultBoolean.False
        StyleBarSubMenu(menu, minimumWidth, New List(Of BarSubItem)(), 0)
    End Sub

    Public Shared Sub AddSectionBefore(ByVal menu As ContextMenuStrip, ByVal item As ToolStripItem)
        If menu Is Nothing OrElse item Is Nothing Then Exit Sub
        Dim index As Integer = menu.Items.IndexOf(item)
        ' An index of -1 (item not in the menu) or 0 (first item) adds nothing, and neither does a
        ' separator already before the item, so repeated calls never stack separators.
        If index <= 0 OrElse TypeOf menu.Items(index - 1) Is ToolStripSeparator Then Exit Sub

        menu.Items.Insert(index, New ToolStripSeparator() With {.Margin = New Padding(8, 4, 8, 4)})
    End Sub

    Private Shared Sub StyleItem(ByVal item As ToolStripItem)
        If item Is Nothing Then Exit Sub

        ' Separators only get margins and background; the padding and colour rules below apply to
        ' real items.
        If TypeOf item Is ToolStripSeparator Then
            item.Margin = New Padding(8, 4, 8, 4)
            item.BackColor = MenuBackground
            Exit Sub
        End If

        item.AutoSize = True
        ' Vertical padding is 6 when the primary working area is at least 800 pixels tall or no
        ' primary screen is reported, otherwise 4, to fit more rows on short screens.
        Dim edgePadding As Integer = If(Screen.PrimaryScreen Is Nothing OrElse Screen.PrimaryScreen.WorkingArea.Height >= 800, 6, 4)
        item.Padding = New Padding(14, edgePadding, 14, edgePadding)
        item.Margin = New Padding(3, 1, 3, 1)
        item.BackColor = MenuBackground
        item.ForeColor = MenuText

        ' Only menu items own a drop-down; other item types stop here after their own styling.
        Dim sectionItem = TryCast(item, ToolStripMenuItem)
        If sectionItem Is Nothing Then Exit Sub

        sectionItem.DropDown.Font = ContextMenuFont
        sectionItem.DropDown.BackColor = MenuBackground
        sectionItem.DropDown.Renderer = New ToolStripProfessionalRenderer(New ModernMenuColorTable())

        For Each subItem As ToolStripItem In sectionItem.DropDownItems
            StyleItem(subItem)
        Next subItem
    End Sub

    Private Shared Sub StyleBarSubMenu(ByVal menu As BarSubItem, ByVal minimumWidth As Integer,
                                       ByVal visited As IList(Of BarSubItem), ByVal depth As Integer)
        ' Recursion stops past depth 4, so at most five levels are styled, and the shared visited
        ' list skips menus already styled, which also ends cycles where a submenu contains itself.
        If menu Is Nothing OrElse depth > 4 Then Exit Sub
        For Each item As BarSubItem In visited
            If ReferenceEquals(item, menu) Then Exit Sub
        Next item
        visited.Add(menu)

        menu.PopupMinWidth = Math.Max(220, minimumWidth)
        menu.DrawMenuSideStrip = DefaultBoolean.False
        menu.DrawMenuRightIndent = DefaultBoolean.False

        ' Normal state sets the regular font and base colours; Hovered below switches to the bold
        ' font and highlight colours. Each Use flag makes DevExpress honour the matching value.
        With menu.MenuAppearance.AppearanceMenu.Normal
            .Font = ContextMenuFont
            .ForeColor = MenuText
            .BackColor = MenuBackground
            .Options.UseFont = True
            .Options.UseForeColor = True
            .Options.UseBackColor = True
        End With

        With menu.MenuAppearance.AppearanceMenu.Hovered
            .Font = ContextMenuBoldFont
            .ForeColor = MenuHoverText
            .BackColor = MenuHover
            .Options.UseFont = True
            .Options.UseForeColor = True
            .Options.UseBackColor = True
        End With

        ' A BarItem linked in several places is restyled for each link with the same values, and
        ' links with no item are skipped.
        For Each itemLink As BarItemLink In menu.ItemLinks
            Dim item As BarItem = itemLink.Item
            If item Is Nothing Then Continue For

            With item.ItemInMenuAppearance.Normal
                .Font = ContextMenuFont
                .ForeColor = MenuText
                .BackColor = MenuBackground
                .Options.UseFont = True
                .Options.UseForeColor = True
                .Options.UseBackColor = True
            End With

            With item.ItemInMenuAppearance.Hovered
                .Font = ContextMenuBoldFont
                .ForeColor = MenuHoverText
                .BackColor = MenuHover
                .Options.UseFont = True
                .Options.UseForeColor = True
                .Options.UseBackColor = True
            End With

            ' Nested submenus pass on the same minimum width and visited list so the depth limit
            ' and duplicate check hold across the whole tree.
            Dim subItem As BarSubItem = TryCast(item, BarSubItem)
            If subItem IsNot Nothing Then
                StyleBarSubMenu(subItem, minimumWidth, visited, depth + 1)
            End If
        Next itemLink
    End Sub

    ''' <summary>
    ''' Supplies the colours that ToolStripProfessionalRenderer draws with; properties not
    ''' overridden keep the base table's values.
    ''' </summary>
    Private NotInheritable Class ModernMenuColorTable
        Inherits ProfessionalColorTable

        Public Overrides ReadOnly Property ToolStripDropDownBackground As Color
            Get
                Return ModernContextMenuStyle.MenuBackground
            End Get
        End Property

        Public Overrides ReadOnly Property MenuBorder As Color
            Get
                Return Color.FromArgb(203, 213, 225)
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemBorder As Color
            Get
                Return Color.FromArgb(147, 197, 253)
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemSelected As Color
            Get
                Return ModernContextMenuStyle.MenuHover
            End Get
        End Property

        ''' <summary>
        ''' Selected items draw a gradient from this lighter tone to the hover colour, and pressed
        ''' items below use the reverse order.
        ''' </summary>
        Public Overrides ReadOnly Property MenuItemSelectedGradientBegin As Color
            Get
                Return Color.FromArgb(229, 240, 255)
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemSelectedGradientEnd As Color
            Get
                Return ModernContextMenuStyle.MenuHover
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemPressedGradientBegin As Color
            Get
                Return ModernContextMenuStyle.MenuHover
            End Get
        End Property

        Public Overrides ReadOnly Property MenuItemPressedGradientEnd As Color
            Get
                Return Color.FromArgb(229, 240, 255)
            End Get
        End Property

        Public Overrides ReadOnly Property SeparatorDark As Color
            Get
                Return Color.FromArgb(226, 232, 240)
            End Get
        End Property

        Public Overrides ReadOnly Property SeparatorLight As Color
            Get
                Return ModernContextMenuStyle.MenuBackground
            End Get
        End Property
    End Class
End Class

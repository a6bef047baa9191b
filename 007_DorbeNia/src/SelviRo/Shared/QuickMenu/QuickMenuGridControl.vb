Imports DorbeNia
Namespace Global.SelviRo.Shared.QuickMenu

''' <summary>
''' A user control with a header of title, page arrows and page label above a scrollable grid of
''' QuickMenuProductButton cells. ApplyData, SelectSlot, the page buttons and clicks all rebuild the
''' grid through RenderGrid. Clicks are reported through the three events.
''' </summary>
Public Class QuickMenuGridControl
    Inherits UserControl

    Private ReadOnly _header As New Panel()
    Private ReadOnly _titleLabel As New Label()
    Private ReadOnly _pageLabel As New Label()
    Private ReadOnly _previousButton As Button
    Private ReadOnly _nextButton As Button
    Private ReadOnly _scrollPanel As New Panel()
    Private ReadOnly _grid As New TableLayoutPanel()
    Private ReadOnly _toolTip As New ToolTip()
    ''' <summary>
    ''' After ApplyData this holds a normalized clone, so later changes made by the caller to its
    ''' own settings object do not affect this control.
    ''' </summary>
    Private _settings As QuickMenuSettings
    ''' <summary>
    ''' The list is kept sorted by SlotId. Pages take items by their position in this list, not by
    ''' their SlotId.
    ''' </summary>
    Private _items As List(Of QuickMenuItem)
    ''' <summary>
    ''' A zero-based page index.
    ''' </summary>
    Private _currentPage As Integer
    Private _selectedSlotId As Integer
    Private _adjustingResponsiveLayout As Boolean
    Private Const GridCellMargin As Integer = 4

    ''' <summary>
    ''' Only suppresses ItemActivated; selection events still fire.
    ''' </summary>
    Public Property PreviewMode As Boolean

    ''' <summary>
    ''' This and SelectionEnabled take effect only on the next RenderGrid, because setting them does
    ''' not re-render.
    ''' </summary>
    Public Property ShowEmptySlots As Boolean = True

    Public Property SelectionEnabled As Boolean = False

    Public ReadOnly Property SelectedSlotId As Integer
        Get
            Return _selectedSlotId
        End Get
    End Property

    Public Sub New()
        DoubleBuffered = True
        BackColor = Color.White
        _settings = QuickMenuSettings.LegacyCompatibleDefaults()
        _items = New List(Of QuickMenuItem)()

        _header.Dock = DockStyle.Top
        _header.Height = 52
        _header.Padding = New Padding(16, 9, 10, 9)

        _titleLabel.Dock = DockStyle.Fill
        _titleLabel.AutoEllipsis = True
        _titleLabel.Font = New Font("Segoe UI", 10.5!, FontStyle.Bold)
        _titleLabel.ForeColor = Color.White
        _titleLabel.TextAlign = ContentAlignment.MiddleLeft
        _titleLabel.Text = "Sürətli menyu"

        _nextButton = CreateNavigationButton("›")
        _nextButton.Dock = DockStyle.Right
        AddHandler _nextButton.Click, AddressOf NextPage

        _pageLabel.Dock = DockStyle.Right
        _pageLabel.Width = 54
        _pageLabel.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        _pageLabel.ForeColor = Color.White
        _pageLabel.TextAlign = ContentAlignment.MiddleCenter

        _previousButton = CreateNavigationButton("‹")
        _previousButton.Dock = DockStyle.Right
        AddHandler _previousButton.Click, AddressOf PreviousPage

        ' Right-docked controls are laid out from the last one added, so the header reads title,
        ' previous, page label, next, from left to right.
        _header.Controls.Add(_titleLabel)
        _header.Controls.Add(_previousButton)
        _header.Controls.Add(_pageLabel)
        _header.Controls.Add(_nextButton)

        _grid.Dock = DockStyle.Fill
        _grid.AutoSize = False
        _grid.Margin = New Padding(0)
        _grid.Padding = New Padding(5, 5, 5, 6)

        _scrollPanel.Dock = DockStyle.Fill
        _scrollPanel.AutoScroll = True
        _scrollPanel.Controls.Add(_grid)
        AddHandler _scrollPanel.ClientSizeChanged, AddressOf ScrollPanelClientSizeChanged

        ' The header is added last so it docks first at the top, and the scroll panel fills what
        ' remains.
        Controls.Add(_scrollPanel)
        Controls.Add(_header)

        ' Builds an initial single page from the defaults and an empty list.
        ApplyData(_settings, _items)
    End Sub

    Public Event ItemActivated As EventHandler(Of QuickMenuItemEventArgs)
    Public Event SlotSelected As EventHandler(Of QuickMenuItemEventArgs)
    Public Event SlotContextRequested As EventHandler(Of QuickMenuItemEventArgs)

    ''' <summary>
    ''' The page is computed as if slot ids were positions in the list. With a page size of 12, slot
    ''' 13 gives (13-1)\12 = 1, the second page. A slotId of 0 or less only changes the highlight.
    ''' </summary>
    Public Sub SelectSlot(slotId As Integer)
        _selectedSlotId = slotId
        If slotId > 0 Then
            Dim pageSize = Math.Max(1, _settings.PageSize)
            _currentPage = Math.Min(Math.Max(0, (slotId - 1) \ pageSize), PageCount() - 1)
        End If
        RenderGrid()
    End Sub

    Public Sub ApplyData(settings As QuickMenuSettings, items As IList(Of QuickMenuItem))
        ' The incoming list is copied into a new list, but the items themselves are shared with
        ' the caller.
        _settings = If(settings, QuickMenuSettings.LegacyCompatibleDefaults()).Clone()
        _settings.Normalize()
        _items = New List(Of QuickMenuItem)()
        If items IsNot Nothing Then
            For Each item In items
                _items.Add(item)
            Next
        End If
        _items.Sort(Function(first, second) first.SlotId.CompareTo(second.SlotId))
        ' Keeps the current page when possible, otherwise clamps it. If the control was on page
        ' index 3 and now has only 2 pages, it moves to index 1.
        _currentPage = Math.Min(_currentPage, Math.Max(0, PageCount() - 1))

        ApplyPalette()
        RenderGrid()
    End Sub

    Private Sub ApplyPalette()
        Dim palette = QuickMenuThemePalette.Resolve(_settings)
        BackColor = palette.PanelBackColor
        _scrollPanel.BackColor = palette.PanelBackColor
        _grid.BackColor = palette.PanelBackColor
        _header.BackColor = palette.HeaderBackColor
    End Sub

    Private Sub RenderGrid()
        ' Old buttons are disposed, not just removed, so their handles and fonts are released.
        ' Removing index 0 repeatedly avoids changing the collection while looping over it.
        SuspendLayout()
        _grid.SuspendLayout()
        While _grid.Controls.Count > 0
            Dim childControl = _grid.Controls(0)
            Dim childFont = childControl.Font
            _grid.Controls.RemoveAt(0)
            childControl.Dispose()
            childFont.Dispose()
        End While

        _grid.ColumnStyles.Clear()
        _grid.RowStyles.Clear()
        _grid.ColumnCount = _settings.ColumnCount
        _grid.RowCount = _settings.RowCount
        For columnIndex = 0 To _settings.ColumnCount - 1
            _grid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / _settings.ColumnCount))
        Next

        Dim pageSize = Math.Max(1, _settings.PageSize)
        Dim firstSlotIndex = _currentPage * pageSize
        Dim palette = QuickMenuThemePalette.Resolve(_settings)
        ' Positions past the end of the list get a placeholder item whose SlotId is the next slot
        ' id not used by any item.
        For slotIndex = 0 To pageSize - 1
            Dim itemIndex = firstSlotIndex + slotIndex
            Dim item As QuickMenuItem = Nothing
            If itemIndex < _items.Count Then
                item = _items(itemIndex)
            End If

            If item Is Nothing Then
                item = New QuickMenuItem() With {.SlotId = FreeSlotId(itemIndex - _items.Count)}
            End If

            ' When ShowEmptySlots is False, unassigned cells are skipped and leave a blank grid
            ' cell.
            If item.IsAssigned OrElse ShowEmptySlots Then
                Dim itemButton = CreateItemButton(item, palette)
                ' With 4 columns, slotIndex 6 goes to column 2, row 1.
                _grid.Controls.Add(itemButton, slotIndex Mod _settings.ColumnCount, slotIndex \ _settings.ColumnCount)
            End If
        Next

        Dim totalPages = PageCount()
        _pageLabel.Text = (_currentPage + 1).ToString() & "/" & totalPages.ToString()
        _previousButton.Enabled = _currentPage > 0
        _nextButton.Enabled = _currentPage < totalPages - 1
        _pageLabel.Visible = totalPages > 1
        _previousButton.Visible = totalPages > 1
        _nextButton.Visible = totalPages > 1
        _grid.ResumeLayout(True)
        ' Row heights are set after the grid resumes, because they depend on the scroll panel's
        ' current client height.
        ApplyResponsiveGridSizing()
        ResumeLayout(True)
    End Sub

    Private Sub ScrollPanelClientSizeChanged(sender As Object, e As EventArgs)
        ApplyResponsiveGridSizing()
    End Sub

    Private Sub ApplyResponsiveGridSizing()
        ' The flag stops re-entry: changing the grid height can show or hide the scrollbar, which
        ' fires ClientSizeChanged again.
        If _adjustingResponsiveLayout OrElse
           _settings Is Nothing OrElse
           _grid.RowCount <= 0 Then
            Return
        End If

        _adjustingResponsiveLayout = True
        Try
            Const minimumReadableButtonHeight As Integer = 56
            Dim rowCount = Math.Max(1, _settings.RowCount)
            ' Padding.Vertical here is 11 (5 plus 6).
            Dim availableHeight = Math.Max(0, CInt(_scrollPanel.ClientSize.Height - _grid.Padding.Vertical))
            Dim requiredReadableHeight = CInt(rowCount * minimumReadableButtonHeight)
            ' With 4 rows, a client height of 250 leaves 239, which is at least 224, so the rows
            ' share the space by percent. A height of 200 leaves 189, which is less than 224, so
            ' the fixed scrolling rows are used.
            Dim fitAllRowsInViewport = availableHeight >= requiredReadableHeight

            _grid.SuspendLayout()
            _grid.AutoSize = False
            _grid.RowStyles.Clear()

            If fitAllRowsInViewport Then
                _grid.Dock = DockStyle.Fill
                For rowIndex = 0 To rowCount - 1
                    _grid.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / rowCount))
                Next
            Else
                ' Each row is ButtonHeight plus 8, but at least 56. With a ButtonHeight of 70 the
                ' rows are 78px and the grid is 11 + 4*78 = 323px. Docking the grid to the top
                ' lets the AutoScroll panel show a scrollbar.
                Dim scrollableRowHeight = CInt(Math.Max(minimumReadableButtonHeight, CInt(_settings.ButtonHeight + 8)))
                _grid.Dock = DockStyle.Top
                _grid.Height = CInt(_grid.Padding.Vertical + (rowCount * scrollableRowHeight))
                For rowIndex = 0 To rowCount - 1
                    _grid.RowStyles.Add(New RowStyle(SizeType.Absolute, CSng(scrollableRowHeight)))
                Next
            End If

            _grid.ResumeLayout(True)
        Finally
            _adjustingResponsiveLayout = False
        End Try
    End Sub

    Private Function CreateItemButton(item As QuickMenuItem, palette As QuickMenuThemePalette) As Button
        Dim isAssigned = item.IsAssigned
        Dim itemButton = New QuickMenuProductButton()
        itemButton.Dock = DockStyle.Fill
        itemButton.Margin = New Padding(GridCellMargin)
        itemButton.Font = New Font("Segoe UI", 9.2!, If(isAssigned, FontStyle.Bold, FontStyle.Regular))
        itemButton.Cursor = If(isAssigned OrElse SelectionEnabled, Cursors.Hand, Cursors.Default)
        ' The click handlers read the item back from Tag; Item is used only for painting.
        itemButton.Tag = item
        ' Empty slots are disabled unless selection is on, so they raise no clicks in normal use.
        itemButton.Enabled = isAssigned OrElse SelectionEnabled
        itemButton.Item = item
        itemButton.ShowPrice = _settings.ShowPrice
        itemButton.FillColor = palette.ButtonBackColor
        itemButton.HoverColor = palette.ButtonHoverColor
        itemButton.ItemTextColor = palette.ButtonForeColor
        itemButton.EmptyFillColor = palette.EmptyBackColor
        ' The selected slot is marked by an accent border 3px thick.
        itemButton.ItemBorderColor = If(item.SlotId = _selectedSlotId, palette.AccentColor, Color.FromArgb(203, 213, 225))
        itemButton.ItemBorderThickness = If(item.SlotId = _selectedSlotId, 3, 1)
        AddHandler itemButton.Click, AddressOf ItemButtonClick
        AddHandler itemButton.MouseUp, AddressOf ItemButtonMouseUp
        If isAssigned Then
            _toolTip.SetToolTip(itemButton, item.ProductName & Environment.NewLine & _
                                        "Barkod: " & item.Barcode & Environment.NewLine & _
                                        "Xana: " & item.SlotId.ToString())
        End If
        Return itemButton
    End Function

    ''' <summary>
    ''' RenderGrid disposes the button that raised this event, so only the item is used afterward.
    ''' In selection mode, one click on an assigned item raises SlotSelected and then ItemActivated.
    ''' </summary>
    Private Sub ItemButtonClick(sender As Object, e As EventArgs)
        Dim clickedButton = TryCast(sender, Button)
        Dim item = If(clickedButton Is Nothing, Nothing, TryCast(clickedButton.Tag, QuickMenuItem))
        If item Is Nothing Then Return

        If SelectionEnabled Then
            _selectedSlotId = item.SlotId
            RenderGrid()
            RaiseEvent SlotSelected(Me, New QuickMenuItemEventArgs(item))
        End If

        If item.IsAssigned AndAlso Not PreviewMode Then
            RaiseEvent ItemActivated(Me, New QuickMenuItemEventArgs(item))
        End If
    End Sub

    Private Sub ItemButtonMouseUp(sender As Object, e As MouseEventArgs)
        ' Only right-clicks are handled here, and only in selection mode; left-clicks go through
        ' Click.
        If e.Button <> MouseButtons.Right OrElse Not SelectionEnabled Then Return
        Dim clickedButton = TryCast(sender, Button)
        Dim item = If(clickedButton Is Nothing, Nothing, TryCast(clickedButton.Tag, QuickMenuItem))
        If item Is Nothing Then Return
        _selectedSlotId = item.SlotId
        RenderGrid()
        RaiseEvent SlotContextRequested(Me, New QuickMenuItemEventArgs(item))
    End Sub

    ''' <summary>
    ''' There is always at least one page, even with no items. 25 items with a page size of 12 gives
    ''' ceiling(2.08), which is 3.
    ''' </summary>
    Private Function PageCount() As Integer
        Return Math.Max(1, CInt(Math.Ceiling(Math.Max(1, _items.Count) / CDbl(Math.Max(1, _settings.PageSize)))))
    End Function

    Private Function FreeSlotId(freeIndex As Integer) As Integer
        Dim candidate = 0
        Dim remaining = freeIndex
        Do
            candidate += 1
            If Not _items.Exists(Function(existing) existing.SlotId = candidate) Then
                If remaining = 0 Then Return candidate
                remaining -= 1
            End If
        Loop
    End Function

    Private Sub PreviousPage(sender As Object, e As EventArgs)
        ' Guards calls made at the first page, on top of the button being disabled there.
        If _currentPage <= 0 Then Return
        _currentPage -= 1
        RenderGrid()
    End Sub

    Private Sub NextPage(sender As Object, e As EventArgs)
        ' Guards calls made at the last page, on top of the button being disabled there.
        If _currentPage >= PageCount() - 1 Then Return
        _currentPage += 1
        RenderGrid()
    End Sub

    Private Shared Function CreateNavigationButton(textValue As String) As Button
        Return New QuickMenuNavigationButton(textValue)
    End Function

End Class

End Namespace

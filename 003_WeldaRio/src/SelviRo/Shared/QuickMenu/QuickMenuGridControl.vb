Imports WeldaRio
Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' Shows quick-menu items as a paged grid of QuickMenuProductButton tiles under a header with a
''' title and page navigation. ApplyData copies and normalizes the settings, sorts the items by
''' SlotId and calls RenderGrid, which discards every tile and rebuilds the current page. Paging,
''' selection and SelectSlot all re-render the same way. ApplyResponsiveGridSizing then sets row
''' heights after each render and whenever the scroll area resizes. Clicks raise ItemActivated for
''' assigned products unless PreviewMode is set, while SlotSelected and SlotContextRequested are
''' raised only when SelectionEnabled is on.
''' </summary>
Public Class QuickMenuGridControl
    Inherits UserControl

    Public Event ItemActivated As EventHandler(Of QuickMenuItemEventArgs)
    Public Event SlotSelected As EventHandler(Of QuickMenuItemEventArgs)
    Public Event SlotContextRequested As EventHandler(Of QuickMenuItemEventArgs)

    Private Const GridCellMargin As Integer = 4

    Private ReadOnly _header As Panel
    Private ReadOnly _titleLabel As Label
    Private ReadOnly _pageLabel As Label
    Private ReadOnly _previousButton As Button
    Private ReadOnly _nextButton As Button
    Private ReadOnly _scrollPanel As Panel
    Private ReadOnly _grid As TableLayoutPanel
    Private ReadOnly _toolTip As ToolTip
    Private _settings As QuickMenuSettings
    ''' <summary>
    ''' Items sorted by SlotId; the tile in cell i of page p comes from index p * PageSize + i.
    ''' </summary>
    Private _items As List(Of QuickMenuItem)
    Private _currentPage As Integer
    ''' <summary>
    ''' Starts at 0, which matches no placeholder tile because placeholders are numbered from 1.
    ''' </summary>
    Private _selectedSlotId As Integer
    ''' <summary>
    ''' Re-entrancy guard: changing the grid's Dock and Height can resize the scroll panel's client
    ''' area, for example when a scrollbar appears, and that calls ApplyResponsiveGridSizing again.
    ''' </summary>
    Private _adjustingResponsiveLayout As Boolean
    Public Property PreviewMode As Boolean
    Public Property ShowEmptySlots As Boolean = True
    Public Property SelectionEnabled As Boolean = False

    Public ReadOnly Property SelectedSlotId As Integer
        Get
            Return _selectedSlotId
        End Get
    End Property

    ''' <summary>
    ''' Moves to the page holding the slot before rendering: with PageSize 12, slot 13 gives (13 -
    ''' 1) \ 12 = page 1, the second page. A slot id of 0 or less only changes the selection.
    ''' </summary>
    Public Sub SelectSlot(slotId As Integer)
        _selectedSlotId = slotId
        If slotId > 0 Then
            Dim pageSize = Math.Max(1, _settings.PageSize)
            _currentPage = Math.Min(Math.Max(0, (slotId - 1) \ pageSize), PageCount() - 1)
        End If
        RenderGrid()
    End Sub

    Public Sub New()
        DoubleBuffered = True
        BackColor = Color.White
        _settings = QuickMenuSettings.LegacyCompatibleDefaults()
        _items = New List(Of QuickMenuItem)
        _toolTip = New ToolTip()

        _header = New Panel() With {
            .Dock = DockStyle.Top,
            .Height = 52,
            .Padding = New Padding(16, 9, 10, 9)
        }

        _titleLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .AutoEllipsis = True,
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            .ForeColor = Color.White,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Text = "Sürətli menyu"
        }

        _nextButton = CreateNavigationButton("›")
        _nextButton.Dock = DockStyle.Right
        AddHandler _nextButton.Click, AddressOf NextPage

        _pageLabel = New Label() With {
            .Dock = DockStyle.Right,
            .Width = 54,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .ForeColor = Color.White,
            .TextAlign = ContentAlignment.MiddleCenter
        }

        _previousButton = CreateNavigationButton("‹")
        _previousButton.Dock = DockStyle.Right
        AddHandler _previousButton.Click, AddressOf PreviousPage

        ' WinForms docks the last-added control first, so right-to-left the header reads next,
        ' page label, previous, and the title fills what is left.
        _header.Controls.Add(_titleLabel)
        _header.Controls.Add(_previousButton)
        _header.Controls.Add(_pageLabel)
        _header.Controls.Add(_nextButton)

        _grid = New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .AutoSize = False,
            .Margin = New Padding(0),
            .Padding = New Padding(5, 5, 5, 6)
        }
        _scrollPanel = New Panel() With {
            .Dock = DockStyle.Fill,
            .AutoScroll = True
        }
        _scrollPanel.Controls.Add(_grid)
        AddHandler _scrollPanel.ClientSizeChanged, AddressOf ScrollPanelClientSizeChanged

        ' The header is added last so it docks to the top first and the scroll panel fills the
        ' space beneath it.
        Controls.Add(_scrollPanel)
        Controls.Add(_header)

        ApplyData(_settings, _items)
    End Sub

    Public Sub ApplyData(settings As QuickMenuSettings, items As IList(Of QuickMenuItem))
        ' Null settings fall back to LegacyCompatibleDefaults; the cloned, normalized copy is what
        ' every later render and SelectSlot read.
        _settings = If(settings, QuickMenuSettings.LegacyCompatibleDefaults()).Clone()
        _settings.Normalize()

        _items = New List(Of QuickMenuItem)
        If items IsNot Nothing Then
            For Each item In items
                _items.Add(item)
            Next
        End If
        _items.Sort(Function(first, second) first.SlotId.CompareTo(second.SlotId))

        ' Keeps the current page if it still exists, otherwise clamps to the last one: being on
        ' page 3 when the data shrinks to one page lands on page 0.
        Dim maxPage = Math.Max(0, PageCount() - 1)
        _currentPage = Math.Min(_currentPage, maxPage)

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
        SuspendLayout()
        _grid.SuspendLayout()

        ' Removed tiles are disposed one by one, since each holds its own Font and event handlers.
        Do While _grid.Controls.Count > 0
            Dim control = _grid.Controls(0)
            _grid.Controls.RemoveAt(0)
            control.Dispose()
        Loop
        _grid.ColumnStyles.Clear()
        _grid.RowStyles.Clear()

        _grid.ColumnCount = _settings.ColumnCount
        _grid.RowCount = _settings.RowCount

        For i = 0 To _settings.ColumnCount - 1
            _grid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / _settings.ColumnCount))
        Next

        Dim pageSize = Math.Max(1, _settings.PageSize)
        Dim firstItemIndex = _currentPage * pageSize
        Dim palette = QuickMenuThemePalette.Resolve(_settings)

        For i = 0 To pageSize - 1
            Dim itemIndex = firstItemIndex + i
            Dim item As QuickMenuItem = Nothing

            ' Tiles are filled by list position, not by SlotId value. Positions past the end of
            ' the list become unassigned placeholders numbered itemIndex + 1.
            If itemIndex < _items.Count Then
                item = _items(itemIndex)
            End If

            If item Is Nothing Then
                item = New QuickMenuItem() With {
                    .SlotId = itemIndex + 1
                }
            End If

            If item.IsAssigned OrElse ShowEmptySlots Then
                Dim button = CreateItemButton(item, palette)
                ' Cells are placed explicitly: with four columns, cell 6 goes to column 2, row 1.
                ' A hidden empty slot leaves its cell blank instead of shifting later tiles.
                _grid.Controls.Add(button, i Mod _settings.ColumnCount, i \ _settings.ColumnCount)
            End If
        Next

        Dim totalPages = PageCount()
        _pageLabel.Text = (_currentPage + 1).ToString() & "/" & totalPages.ToString()
        _previousButton.Enabled = _currentPage > 0
        ' Previous and next disable at the ends; all three navigation controls hide when there is
        ' only one page.
        _nextButton.Enabled = _currentPage < totalPages - 1
        _pageLabel.Visible = totalPages > 1
        _previousButton.Visible = totalPages > 1
        _nextButton.Visible = totalPages > 1

        _grid.ResumeLayout(True)
        ' RenderGrid cleared the row styles, so they are rebuilt here for the new tiles.
        ApplyResponsiveGridSizing()
        ResumeLayout(True)
    End Sub

    Private Sub ScrollPanelClientSizeChanged(sender As Object, e As EventArgs)
        ApplyResponsiveGridSizing()
    End Sub

    Private Sub ApplyResponsiveGridSizing()
        If _adjustingResponsiveLayout OrElse _settings Is Nothing OrElse _grid.RowCount <= 0 Then
            Return
        End If

        _adjustingResponsiveLayout = True
        Try
            Dim rowCount = Math.Max(1, _settings.RowCount)
            Dim availableHeight = Math.Max(0, _scrollPanel.ClientSize.Height - _grid.Padding.Vertical)
            Dim minimumControlledHeight = 56
            ' Rows share the panel in equal percentages only if each can be at least 56 pixels
            ' tall. With three rows and padding 11, a client height of 200 leaves 189 ≥ 168 and
            ' fits; 150 leaves 139 and does not.
            Dim canFitInside = availableHeight >= rowCount * minimumControlledHeight

            _grid.SuspendLayout()
            _grid.AutoSize = False
            _grid.RowStyles.Clear()

            If canFitInside Then
                _grid.Dock = DockStyle.Fill

                For row = 0 To rowCount - 1
                    _grid.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / rowCount))
                Next
            Else
                ' Otherwise each row gets a fixed ButtonHeight + 8 (at least 56) and the grid
                ' docks to the top at its full height. The AutoScroll panel then scrolls instead
                ' of squeezing the tiles.
                Dim controlledRowHeight = Math.Max(minimumControlledHeight, _settings.ButtonHeight + 8)

                _grid.Dock = DockStyle.Top
                _grid.Height = _grid.Padding.Vertical + (rowCount * controlledRowHeight)

                For row = 0 To rowCount - 1
                    _grid.RowStyles.Add(New RowStyle(SizeType.Absolute, controlledRowHeight))
                Next
            End If

            _grid.ResumeLayout(True)
        Finally
            _adjustingResponsiveLayout = False
        End Try
    End Sub

    Private Function CreateItemButton(item As QuickMenuItem, palette As QuickMenuThemePalette) As Button
        Dim isAssigned = item.IsAssigned

        Dim button As New QuickMenuProductButton() With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(GridCellMargin),
            .Font = New Font("Segoe UI", 9.2F, If(isAssigned, FontStyle.Bold, FontStyle.Regular)),
            .Cursor = If(isAssigned OrElse SelectionEnabled, Cursors.Hand, Cursors.Default),
            .Tag = item,
            .Enabled = isAssigned OrElse SelectionEnabled,
            .Item = item,
            .ShowPrice = _settings.ShowPrice,
            .FillColor = palette.ButtonBackColor,
            .HoverColor = palette.ButtonHoverColor,
            .ItemTextColor = palette.ButtonForeColor,
            .EmptyFillColor = palette.EmptyBackColor,
            .ItemBorderColor = If(item.SlotId = _selectedSlotId, palette.AccentColor, Color.FromArgb(203, 213, 225)),
            .ItemBorderThickness = If(item.SlotId = _selectedSlotId, 3, 1)
        }

        AddHandler button.Click, AddressOf ItemButtonClick
        AddHandler button.MouseUp, AddressOf ItemButtonMouseUp

        If isAssigned Then
            _toolTip.SetToolTip(button, item.ProductName & Environment.NewLine & "Barkod: " & item.Barcode & Environment.NewLine & "Xana: " & item.SlotId.ToString())
        End If

        Return button
    End Function

    Private Sub ItemButtonClick(sender As Object, e As EventArgs)
        Dim button = TryCast(sender, Button)
        Dim item = If(button Is Nothing, Nothing, TryCast(button.Tag, QuickMenuItem))

        If item Is Nothing Then
            Return
        End If

        ' RenderGrid disposes the clicked button, so the item is read first and the events carry
        ' the item. An assigned tile in selection mode raises SlotSelected and then ItemActivated
        ' unless PreviewMode is set.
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
        ' Only a right-click in selection mode selects the slot and raises SlotContextRequested.
        If e.Button <> MouseButtons.Right OrElse Not SelectionEnabled Then
            Return
        End If

        Dim button = TryCast(sender, Button)
        Dim item = If(button Is Nothing, Nothing, TryCast(button.Tag, QuickMenuItem))
        If item Is Nothing Then Return

        _selectedSlotId = item.SlotId
        RenderGrid()
        RaiseEvent SlotContextRequested(Me, New QuickMenuItemEventArgs(item))
    End Sub

    Private Function PageCount() As Integer
        ' There is at least one page even with no items; 25 items with PageSize 12 give Ceiling(25
        ' / 12) = 3 pages.
        Return Math.Max(1, CInt(Math.Ceiling(Math.Max(1, _items.Count) / CDbl(Math.Max(1, _settings.PageSize)))))
    End Function

    Private Sub PreviousPage(sender As Object, e As EventArgs)
        If _currentPage <= 0 Then
            Return
        End If

        _currentPage -= 1
        RenderGrid()
    End Sub

    Private Sub NextPage(sender As Object, e As EventArgs)
        ' Stops at the last page even if this handler is called while the button should be
        ' disabled.
        If _currentPage >= PageCount() - 1 Then
            Return
        End If

        _currentPage += 1
        RenderGrid()
    End Sub

    Private Shared Function CreateNavigationButton(textValue As String) As Button
        Return New QuickMenuNavigationButton(textValue)
    End Function

End Class
End Namespace

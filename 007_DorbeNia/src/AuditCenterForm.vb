''' <summary>
''' Window with a summary tab and four read-only detail tabs. The summary and the detail tabs share
''' the same datasets and grids, so a summary refresh also binds today's rows into the detail grids.
''' </summary>
Public Class AuditCenterForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Section chosen by the caller. It is read only in OnLoad, after the summary has loaded, to
    ''' pick the tab to show first.
    ''' </summary>
    Private ReadOnly _initialSection As AuditCenterSection
    ''' <summary>
    ''' Typed dataset that holds deleted document headers (silinenhereketler) and their lines
    ''' (silinensatislar). RefreshSummary and the deleted-documents tab both fill it, and the lines
    ''' grid filters its silinensatislar table by document id.
    ''' </summary>
    Private ReadOnly _deletedData As New set_silinensenedler
    Private ReadOnly _deletedDocumentsAdapter As New set_silinensenedlerTableAdapters.silinenhereketlerTableAdapter
    Private ReadOnly _deletedLinesAdapter As New set_silinensenedlerTableAdapters.silinensatislarTableAdapter
    ''' <summary>
    ''' Dataset for cancelled till rows. The cancelled grid binds directly to its imtinacedvel
    ''' table, so clearing that table before each FillBy means the grid shows only the latest load.
    ''' </summary>
    Private ReadOnly _cancelledData As New setkassaimtina
    Private ReadOnly _cancelledAdapter As New setkassaimtinaTableAdapters.imtinacedvelTableAdapter

    Private _tabs As DevExpress.XtraTab.XtraTabControl
    Private _summaryPage As DevExpress.XtraTab.XtraTabPage
    Private _deletedPage As DevExpress.XtraTab.XtraTabPage
    Private _cancelledPage As DevExpress.XtraTab.XtraTabPage
    Private _returnsPage As DevExpress.XtraTab.XtraTabPage
    Private _stockPage As DevExpress.XtraTab.XtraTabPage

    ''' <summary>
    ''' Summary cards, one per section. Each card's CardClick switches to its tab, and
    ''' RefreshSummary writes today's count onto it.
    ''' </summary>
    Private _deletedCard As AuditSummaryCard
    Private _cancelledCard As AuditSummaryCard
    Private _returnsCard As AuditSummaryCard
    Private _stockCard As AuditSummaryCard

    Private _summaryStatus As DevExpress.XtraEditors.LabelControl
    Private _deletedStart As DevExpress.XtraEditors.DateEdit
    Private _deletedEnd As DevExpress.XtraEditors.DateEdit
    Private _deletedGrid As DevExpress.XtraGrid.GridControl
    Private _deletedView As DevExpress.XtraGrid.Views.Grid.GridView
    Private _deletedLinesGrid As DevExpress.XtraGrid.GridControl
    Private _deletedLinesView As DevExpress.XtraGrid.Views.Grid.GridView
    Private _deletedStatus As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Split between the deleted documents grid on top and the selected document's lines below. Its
    ''' panel ratio is reapplied on every resize.
    ''' </summary>
    Private _deletedSplit As SplitContainer
    Private _cancelledStart As DevExpress.XtraEditors.DateEdit
    Private _cancelledEnd As DevExpress.XtraEditors.DateEdit
    Private _cancelledGrid As DevExpress.XtraGrid.GridControl
    Private _cancelledView As DevExpress.XtraGrid.Views.Grid.GridView
    Private _cancelledStatus As DevExpress.XtraEditors.LabelControl
    Private _returnsStart As DevExpress.XtraEditors.DateEdit
    Private _returnsEnd As DevExpress.XtraEditors.DateEdit
    Private _returnsUser As DevExpress.XtraEditors.ComboBoxEdit
    Private _returnsGrid As DevExpress.XtraGrid.GridControl
    Private _returnsView As DevExpress.XtraGrid.Views.Grid.GridView
    Private _returnsStatus As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Unfiltered result of the last returns load. The grid shows this table's DefaultView, whose
    ''' RowFilter narrows it to one user, so every reload rebuilds both the user list and the filter
    ''' from this table.
    ''' </summary>
    Private _returnsTable As DataTable
    ''' <summary>
    ''' Set while the user combo's items are being rebuilt, so the EditValueChanged handler does not
    ''' refilter against a half-built list.
    ''' </summary>
    Private _updatingReturnUsers As Boolean
    ''' <summary>
    ''' Sentinel first item of the user combo. Choosing it, or leaving the value empty, clears the
    ''' returns row filter instead of matching a user with this text.
    ''' </summary>
    Private Const AllReturnUsers As String = "Bütün istifadəçilər"
    Private _stockStart As DevExpress.XtraEditors.DateEdit
    Private _stockEnd As DevExpress.XtraEditors.DateEdit
    Private _stockGrid As DevExpress.XtraGrid.GridControl
    Private _stockView As DevExpress.XtraGrid.Views.Grid.GridView
    Private _stockStatus As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Builds all controls immediately. No data is read until OnLoad.
    ''' </summary>
    Public Sub New(Optional initialSection As AuditCenterSection = AuditCenterSection.Summary)
        _initialSection = initialSection
        InitializeAuditCenter()
    End Sub

    ''' <summary>
    ''' Shows the window modally and disposes it once it closes. With no owner it is shown without
    ''' an explicit parent window.
    ''' </summary>
    Public Shared Sub ShowAudit(owner As IWin32Window, Optional initialSection As AuditCenterSection = AuditCenterSection.Summary)
        Using form As New AuditCenterForm(initialSection)
            If owner Is Nothing Then
                form.ShowDialog()
            Else
                form.ShowDialog(owner)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Order matters here. RefreshSummary loads today's data into every section's grid before
    ''' SelectSection switches tab, so the tab-change handler finds the grid already bound and does
    ''' not load it a second time.
    ''' </summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        RefreshSummary()
        SelectSection(_initialSection)
    End Sub

    ''' <summary>
    ''' Layout is suspended while the tab pages are built, so docking is worked out once at
    ''' ResumeLayout.
    ''' </summary>
    Private Sub InitializeAuditCenter()
        SuspendLayout()
        Text = "Nəzarət və arxiv"
        StartPosition = FormStartPosition.CenterParent
        WindowState = FormWindowState.Maximized
        MinimumSize = New Size(1120, 700)
        MinimizeBox = False
        ShowInTaskbar = False
        KeyPreview = True
        BackColor = Color.FromArgb(244, 247, 251)
        LookAndFeel.SkinName = "WXI"
        LookAndFeel.UseDefaultLookAndFeel = False

        Dim headerPanel = BuildHeader()

        _tabs = New DevExpress.XtraTab.XtraTabControl With {.Dock = DockStyle.Fill}
        _tabs.AppearancePage.Header.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        _tabs.AppearancePage.Header.Options.UseFont = True
        _tabs.AppearancePage.HeaderActive.ForeColor = Color.FromArgb(37, 99, 235)
        _tabs.AppearancePage.HeaderActive.Options.UseForeColor = True
        _summaryPage = New DevExpress.XtraTab.XtraTabPage With {.Text = "Bu gün baş verənlər"}
        _deletedPage = New DevExpress.XtraTab.XtraTabPage With {.Text = "Silinən sənədlər"}
        _cancelledPage = New DevExpress.XtraTab.XtraTabPage With {.Text = "İmtina satışları"}
        _returnsPage = New DevExpress.XtraTab.XtraTabPage With {.Text = "Qaytarmalar"}
        _stockPage = New DevExpress.XtraTab.XtraTabPage With {.Text = "Stok dəyişiklikləri"}

        _summaryPage.Controls.Add(BuildSummaryPage())
        _deletedPage.Controls.Add(BuildDeletedDocumentsPage())
        _cancelledPage.Controls.Add(BuildCancelledSalesPage())
        _returnsPage.Controls.Add(BuildRetailReturnsPage())
        _stockPage.Controls.Add(BuildStockChangesPage())

        ' Page order here is the visual tab order. SelectSection refers to pages by field, not by
        ' index, so reordering them does not change which section opens.
        _tabs.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {_summaryPage, _deletedPage, _cancelledPage, _returnsPage, _stockPage})
        ' The handler is attached only after the pages are added, so any page change raised while
        ' adding them cannot start a lazy load before the form is shown.
        AddHandler _tabs.SelectedPageChanged, AddressOf Tabs_SelectedPageChanged

        ' The Fill tab control is added before the Top header. WinForms docks the last-added
        ' control first, so the header takes its strip at the top and the tabs fill the rest.
        Controls.Add(_tabs)
        Controls.Add(headerPanel)
        ResumeLayout(True)
    End Sub

    Private Function BuildHeader() As Control
        Dim root As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 88,
            .Padding = New Padding(24, 14, 24, 10),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        root.Appearance.BackColor = Color.White
        root.Appearance.Options.UseBackColor = True
        Dim title As New DevExpress.XtraEditors.LabelControl With {
            .Dock = DockStyle.Top,
            .Height = 34,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical,
            .Text = "Nəzarət və arxiv"
        }
        title.Appearance.Font = New Font("Segoe UI", 18.0F, FontStyle.Bold)
        title.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        title.Appearance.Options.UseFont = True
        title.Appearance.Options.UseForeColor = True
        Dim subtitle As New DevExpress.XtraEditors.LabelControl With {
            .Dock = DockStyle.Top,
            .Height = 26,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical,
            .Text = "Silinən, imtina olunan, qaytarılan və dəyişdirilən məlumatları bir pəncərədən izləyin"
        }
        subtitle.Appearance.Font = New Font("Segoe UI", 10.0F)
        subtitle.Appearance.ForeColor = Color.FromArgb(100, 116, 139)
        subtitle.Appearance.Options.UseFont = True
        subtitle.Appearance.Options.UseForeColor = True
        ' The subtitle is added before the title. Both dock Top and the later-added control docks
        ' first, so the title ends up above the subtitle.
        root.Controls.Add(subtitle)
        root.Controls.Add(title)
        Return root
    End Function

    Private Function BuildSummaryPage() As Control
        Dim root As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(24),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        root.Appearance.BackColor = Color.FromArgb(244, 247, 251)
        root.Appearance.Options.UseBackColor = True

        Dim header As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 92,
            .Padding = New Padding(20, 14, 20, 10),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        header.Appearance.BackColor = Color.White
        header.Appearance.Options.UseBackColor = True
        Dim title As New DevExpress.XtraEditors.LabelControl With {
            .Dock = DockStyle.Top,
            .Height = 32,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical,
            .Text = "Bu gün baş verənlər"
        }
        title.Appearance.Font = New Font("Segoe UI", 15.0F, FontStyle.Bold)
        title.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        title.Appearance.Options.UseFont = True
        title.Appearance.Options.UseForeColor = True
        Dim hint As New DevExpress.XtraEditors.LabelControl With {
            .Dock = DockStyle.Top,
            .Height = 26,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical,
            .Text = "Detallara baxmaq üçün uyğun kartı seçin. Məlumatlar yalnız oxunur."
        }
        hint.Appearance.Font = New Font("Segoe UI", 10.0F)
        hint.Appearance.ForeColor = Color.FromArgb(100, 116, 139)
        hint.Appearance.Options.UseFont = True
        hint.Appearance.Options.UseForeColor = True
        header.Controls.Add(hint)
        header.Controls.Add(title)

        ' Two-by-two table of equal cells. Each card is placed at a fixed column and row below.
        Dim cardsPanel As New TableLayoutPanel With {
            .Dock = DockStyle.Top,
            .Height = 356,
            .Padding = New Padding(0, 18, 0, 12),
            .ColumnCount = 2,
            .RowCount = 2
        }
        cardsPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0F))
        cardsPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0F))
        cardsPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0F))
        cardsPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0F))

        _deletedCard = New AuditSummaryCard("Silinən sənədlər", "Bu gün silinən alış və satış sənədləri", "S", Color.FromArgb(239, 68, 68))
        _cancelledCard = New AuditSummaryCard("İmtina satışları", "Kassada bu gün imtina olunan məhsullar", "İ", Color.FromArgb(245, 158, 11))
        _returnsCard = New AuditSummaryCard("Qaytarmalar", "Bu gün pərakəndə satışda qaytarılan məhsullar", "Q", Color.FromArgb(14, 165, 233))
        _stockCard = New AuditSummaryCard("Stok dəyişiklikləri", "Bu gün stok kartlarında edilən dəyişikliklər", "D", Color.FromArgb(37, 99, 235))
        ' A card click only switches tabs. Loading then happens in Tabs_SelectedPageChanged, and
        ' only if that grid has never been bound.
        AddHandler _deletedCard.CardClick, Sub() SelectSection(AuditCenterSection.DeletedDocuments)
        AddHandler _cancelledCard.CardClick, Sub() SelectSection(AuditCenterSection.CancelledSales)
        AddHandler _returnsCard.CardClick, Sub() SelectSection(AuditCenterSection.RetailReturns)
        AddHandler _stockCard.CardClick, Sub() SelectSection(AuditCenterSection.StockChanges)

        cardsPanel.Controls.Add(_deletedCard, 0, 0)
        cardsPanel.Controls.Add(_cancelledCard, 1, 0)
        cardsPanel.Controls.Add(_returnsCard, 0, 1)
        cardsPanel.Controls.Add(_stockCard, 1, 1)

        Dim footer As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 58,
            .Padding = New Padding(16, 11, 16, 8),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        footer.Appearance.BackColor = Color.FromArgb(239, 246, 255)
        footer.Appearance.Options.UseBackColor = True
        ' Placeholder text that RefreshSummary replaces once loading finishes: green with the time
        ' on success, red with the failed sections otherwise.
        _summaryStatus = New DevExpress.XtraEditors.LabelControl With {
            .Dock = DockStyle.Fill,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical,
            .Text = "Məlumatlar hazırlanır..."
        }
        _summaryStatus.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        _summaryStatus.Appearance.ForeColor = Color.FromArgb(30, 64, 175)
        _summaryStatus.Appearance.Options.UseFont = True
        _summaryStatus.Appearance.Options.UseForeColor = True
        _summaryStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        ' Reruns the four today-only loads. This also rebinds the detail grids to today's rows,
        ' replacing whatever range was shown there, while the date editors keep their values.
        Dim refreshButton = CreatePrimaryButton("Xülasəni yenilə", 150)
        refreshButton.Dock = DockStyle.Right
        AddHandler refreshButton.Click, Sub() RefreshSummary()
        footer.Controls.Add(_summaryStatus)
        footer.Controls.Add(refreshButton)

        ' Added in reverse order so the header docks first at the top, then the cards, then the
        ' footer beneath them.
        root.Controls.Add(footer)
        root.Controls.Add(cardsPanel)
        root.Controls.Add(header)
        Return root
    End Function

    Private Function BuildDeletedDocumentsPage() As Control
        Dim root As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Fill, .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder}
        root.Appearance.BackColor = Color.White
        root.Appearance.Options.UseBackColor = True
        ' Passes the page's editor and status fields ByRef so BuildFilterPanel creates and stores
        ' them. Those fields are Nothing until this call returns.
        Dim filters = BuildFilterPanel("Silinən sənədlər", "Silinmiş sənədi seçdikdə aşağıda məhsulları görünür.", _deletedStart, _deletedEnd, _deletedStatus, AddressOf DeletedRefresh_Click)
        _deletedSplit = New SplitContainer With {
            .Dock = DockStyle.Fill,
            .Orientation = Orientation.Horizontal,
            .SplitterWidth = 6,
            .BackColor = Color.FromArgb(226, 232, 240)
        }
        ' Each resize recomputes the splitter position as a ratio of the height rather than
        ' keeping a fixed pixel distance.
        AddHandler _deletedSplit.SizeChanged, AddressOf DeletedSplit_SizeChanged
        ' CreateGrid assigns the views ByRef, so _deletedView exists only after this line. The
        ' FocusedRowChanged handler must therefore be attached after it.
        _deletedGrid = CreateGrid(_deletedView)
        _deletedLinesGrid = CreateGrid(_deletedLinesView)
        _deletedGrid.Dock = DockStyle.Fill
        _deletedLinesGrid.Dock = DockStyle.Fill
        AddHandler _deletedView.FocusedRowChanged, AddressOf DeletedView_FocusedRowChanged
        ' Each grid (Fill) is added before its caption (Top), so the caption docks first and the
        ' grid fills the space below it.
        _deletedSplit.Panel1.Controls.Add(_deletedGrid)
        _deletedSplit.Panel1.Controls.Add(CreateGridCaption("Silinmiş sənədlər"))
        _deletedSplit.Panel2.Controls.Add(_deletedLinesGrid)
        _deletedSplit.Panel2.Controls.Add(CreateGridCaption("Seçilmiş sənədin məhsulları"))
        root.Controls.Add(_deletedSplit)
        root.Controls.Add(filters)
        Return root
    End Function

    Private Sub DeletedSplit_SizeChanged(sender As Object, e As EventArgs)
        ' Gives the documents grid 62% of the usable height and the lines grid the rest.
        ApplyResponsiveSplitDistance(_deletedSplit, 0.62)
    End Sub

    ''' <summary>
    ''' Sets the splitter so Panel1 gets panel1Ratio of the usable height, clamped to the panels'
    ''' minimum sizes. Example: a client height of 606 with a 6-pixel splitter leaves 600, and 600 *
    ''' 0.62 = 372. With minimum sizes of 25 the allowed range is 25 to 575, so 372 is used.
    ''' </summary>
    Private Shared Sub ApplyResponsiveSplitDistance(split As SplitContainer, panel1Ratio As Double)
        ' SizeChanged can fire while the container is being built or torn down.
        If split Is Nothing OrElse split.IsDisposed Then Return

        Dim availableHeight As Integer = split.ClientSize.Height - split.SplitterWidth
        ' A collapsed or not-yet-sized container has no room to split, so nothing is set.
        If availableHeight <= 0 Then Return

        Dim minDistance As Integer = split.Panel1MinSize
        Dim maxDistance As Integer = availableHeight - split.Panel2MinSize
        ' When the container is smaller than both minimum sizes together, no valid distance exists
        ' and the current one is left alone.
        If maxDistance < minDistance Then Return

        Dim targetDistance As Integer = CInt(availableHeight * panel1Ratio)
        Dim safeDistance As Integer = Math.Max(minDistance, Math.Min(targetDistance, maxDistance))

        ' Writes only when the value differs, which avoids a needless relayout on every resize.
        If split.SplitterDistance <> safeDistance Then
            split.SplitterDistance = safeDistance
        End If
    End Sub

    Private Function BuildCancelledSalesPage() As Control
        Dim root As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Fill, .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder}
        root.Appearance.BackColor = Color.White
        root.Appearance.Options.UseBackColor = True
        Dim filters = BuildFilterPanel("İmtina satışları", "Kassa satış ekranında imtina olunan məhsullar.", _cancelledStart, _cancelledEnd, _cancelledStatus, AddressOf CancelledRefresh_Click)
        _cancelledGrid = CreateGrid(_cancelledView)
        root.Controls.Add(_cancelledGrid)
        root.Controls.Add(filters)
        Return root
    End Function


    Private Function BuildRetailReturnsPage() As Control
        Dim root As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Fill, .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder}
        root.Appearance.BackColor = Color.White
        root.Appearance.Options.UseBackColor = True

        ' The combo is created before BuildFilterPanel so it can be placed as the third filter
        ' block. Typing is disabled, so only listed entries can be chosen.
        _returnsUser = New DevExpress.XtraEditors.ComboBoxEdit()
        _returnsUser.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        _returnsUser.Properties.Items.Add(AllReturnUsers)
        _returnsUser.SelectedIndex = 0
        ' Changing the user refilters the already loaded table in memory; it does not query again.
        AddHandler _returnsUser.EditValueChanged, AddressOf ReturnsUser_EditValueChanged

        Dim filters = BuildFilterPanel("Pərakəndə qaytarmaları", "Qaytarılan məhsulları tarixə və qaytarmanı edən istifadəçiyə görə izləyin.", _returnsStart, _returnsEnd, _returnsStatus, AddressOf ReturnsRefresh_Click, "İstifadəçi", _returnsUser)
        _returnsGrid = CreateGrid(_returnsView)
        root.Controls.Add(_returnsGrid)
        root.Controls.Add(filters)
        Return root
    End Function

    Private Function BuildStockChangesPage() As Control
        Dim root As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Fill, .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder}
        root.Appearance.BackColor = Color.White
        root.Appearance.Options.UseBackColor = True
        Dim filters = BuildFilterPanel("Stok dəyişiklikləri", "Məhsul kartlarında edilən dəyişikliklərin arxivi.", _stockStart, _stockEnd, _stockStatus, AddressOf StockRefresh_Click)
        _stockGrid = CreateGrid(_stockView)
        root.Controls.Add(_stockGrid)
        root.Controls.Add(filters)
        Return root
    End Function

    ''' <summary>
    ''' Builds the shared filter strip: title and hint on the left, two date editors plus an
    ''' optional captioned control, a status line, and Back and Show buttons docked right. The ByRef
    ''' editor and status parameters receive the new controls, so the caller's fields point at them
    ''' afterwards.
    ''' </summary>
    Private Function BuildFilterPanel(titleText As String,
                                      subtitleText As String,
                                      ByRef startEditor As DevExpress.XtraEditors.DateEdit,
                                      ByRef endEditor As DevExpress.XtraEditors.DateEdit,
                                      ByRef statusLabel As DevExpress.XtraEditors.LabelControl,
                                      refreshHandler As EventHandler,
                                      Optional extraCaption As String = Nothing,
                                      Optional extraControl As Control = Nothing) As Control
        Dim root As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 106,
            .Padding = New Padding(18, 10, 18, 10),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        root.Appearance.BackColor = Color.FromArgb(248, 250, 252)
        root.Appearance.Options.UseBackColor = True
        ' The back button returns to the summary tab without reloading anything.
        Dim backButton = CreateLightButton("Xülasəyə qayıt", 132)
        backButton.Dock = DockStyle.Right
        AddHandler backButton.Click, Sub() SelectSection(AuditCenterSection.Summary)
        Dim refreshButton = CreatePrimaryButton("Göstər", 112)
        refreshButton.Dock = DockStyle.Right
        refreshButton.Margin = New Padding(8, 0, 8, 0)
        ' The caller's handler runs that page's guarded load using the current editor dates.
        AddHandler refreshButton.Click, refreshHandler
        Dim infoPanel As New Panel With {.Dock = DockStyle.Fill}
        Dim title As New Label With {
            .AutoSize = False,
            .Location = New Point(0, 0),
            .Size = New Size(360, 28),
            .Text = titleText,
            .Font = New Font("Segoe UI", 12.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42)
        }
        Dim hint As New Label With {
            .AutoSize = False,
            .Location = New Point(0, 29),
            .Size = New Size(370, 22),
            .Text = subtitleText,
            .Font = New Font("Segoe UI", 9.0F),
            .ForeColor = Color.FromArgb(100, 116, 139)
        }
        ' The width fits the filter blocks. Each block is 145 wide plus 2 + 2 margin, so two
        ' blocks take 298 of 300 and three take 447 of 450.
        Dim filters As New FlowLayoutPanel() With {
            .Dock = DockStyle.Right,
            .Width = If(extraControl Is Nothing, 300, 450),
            .Height = 56,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = False,
            .Margin = New Padding(0),
            .Padding = New Padding(0)
        }

        startEditor = CreateDateEditor(Point.Empty)
        endEditor = CreateDateEditor(Point.Empty)
        filters.Controls.Add(CreateFilterEditorBlock("İlk tarix", startEditor))
        filters.Controls.Add(CreateFilterEditorBlock("Son tarix", endEditor))
        ' The extra block is added only when both a control and a non-blank caption are given.
        If extraControl IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(extraCaption) Then
            filters.Controls.Add(CreateFilterEditorBlock(extraCaption, extraControl))
        End If

        ' Placed below the 56-pixel filter row and anchored left, right and bottom, so it
        ' stretches with the panel.
        statusLabel = New DevExpress.XtraEditors.LabelControl With {
            .Location = New Point(0, 60),
            .Size = New Size(780, 24),
            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical,
            .Text = "Məlumatlar hazırlanır..."
        }
        statusLabel.Appearance.Font = New Font("Segoe UI", 9.0F)
        statusLabel.Appearance.ForeColor = Color.FromArgb(5, 150, 105)
        statusLabel.Appearance.Options.UseFont = True
        statusLabel.Appearance.Options.UseForeColor = True
        infoPanel.Controls.AddRange(New Control() {title, hint, filters, statusLabel})
        ' The refresh button is added last, so it docks first at the far right. The back button
        ' docks to its left and infoPanel fills what remains.
        root.Controls.Add(infoPanel)
        root.Controls.Add(backButton)
        root.Controls.Add(refreshButton)
        Return root
    End Function

    ''' <summary>
    ''' Stacks a bold 24-pixel caption above an editor inside a 145 x 56 block, with the editor
    ''' docked to the bottom.
    ''' </summary>
    Private Function CreateFilterEditorBlock(captionText As String, editor As Control) As Control
        Dim block As New Panel With {
            .Size = New Size(145, 56),
            .Margin = New Padding(2, 0, 2, 0)
        }

        Dim caption As New Label With {
            .Dock = DockStyle.Top,
            .Height = 24,
            .Text = captionText,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }

        ' Overrides the size the editor was created with, so date editors and the user combo all
        ' end up 24 pixels high.
        editor.Dock = DockStyle.Bottom
        editor.Height = 24
        block.Controls.Add(editor)
        block.Controls.Add(caption)
        Return block
    End Function

    ''' <summary>
    ''' Date editors start on today, so a tab's first load without user input covers today only,
    ''' matching the summary cards.
    ''' </summary>
    Private Function CreateDateEditor(location As Point) As DevExpress.XtraEditors.DateEdit
        Dim editor As New DevExpress.XtraEditors.DateEdit With {
            .Location = location,
            .Size = New Size(145, 24),
            .EditValue = Date.Today
        }
        editor.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        editor.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Return editor
    End Function

    ''' <summary>
    ''' Creates a grid and a GridView owned by it, and makes that view the main view. The view is
    ''' handed back through the ByRef parameter so the caller's field holds it.
    ''' </summary>
    Private Function CreateGrid(ByRef view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.GridControl
        Dim grid As New DevExpress.XtraGrid.GridControl() With {.Dock = DockStyle.Fill}
        view = New DevExpress.XtraGrid.Views.Grid.GridView(grid)
        grid.MainView = view
        grid.ViewCollection.Add(view)
        ConfigureGrid(view)
        Return grid
    End Function

    Private Sub ConfigureGrid(view As DevExpress.XtraGrid.Views.Grid.GridView)
        ' Every grid is read-only. Footers are turned on so the count and sum summaries added by
        ' the column setup are visible.
        view.OptionsBehavior.Editable = False
        view.OptionsSelection.EnableAppearanceFocusedCell = False
        view.OptionsView.ShowGroupPanel = False
        view.OptionsView.ShowFooter = True
        view.OptionsView.EnableAppearanceOddRow = True
        view.OptionsView.ColumnAutoWidth = True
        ' The find panel is always shown. It filters the already loaded rows 350 ms after typing
        ' stops.
        view.OptionsFind.AlwaysVisible = True
        view.OptionsFind.FindDelay = 350
        view.OptionsFind.FindNullPrompt = "Axtar..."
        view.RowHeight = 30
        view.ColumnPanelRowHeight = 34
        view.Appearance.Row.Font = New Font("Segoe UI", 9.5F)
        view.Appearance.Row.Options.UseFont = True
        view.Appearance.HeaderPanel.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        view.Appearance.HeaderPanel.ForeColor = Color.FromArgb(30, 64, 175)
        view.Appearance.HeaderPanel.Options.UseFont = True
        view.Appearance.HeaderPanel.Options.UseForeColor = True
        view.Appearance.OddRow.BackColor = Color.FromArgb(248, 250, 252)
        view.Appearance.OddRow.Options.UseBackColor = True
        view.Appearance.FocusedRow.BackColor = Color.FromArgb(219, 234, 254)
        view.Appearance.FocusedRow.ForeColor = Color.FromArgb(15, 23, 42)
        view.Appearance.FocusedRow.Options.UseBackColor = True
        view.Appearance.FocusedRow.Options.UseForeColor = True
    End Sub

    Private Function CreateGridCaption(text As String) As Control
        Return New Label With {
            .Dock = DockStyle.Top,
            .Height = 34,
            .Padding = New Padding(12, 7, 0, 0),
            .Text = text,
            .BackColor = Color.FromArgb(239, 246, 255),
            .ForeColor = Color.FromArgb(30, 64, 175),
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        }
    End Function

    Private Function CreatePrimaryButton(text As String, width As Integer) As DevExpress.XtraEditors.SimpleButton
        Dim button As New DevExpress.XtraEditors.SimpleButton With {.Text = text, .Width = width}
        button.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        button.Appearance.BackColor = Color.FromArgb(37, 99, 235)
        button.Appearance.ForeColor = Color.White
        button.Appearance.Options.UseFont = True
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseForeColor = True
        Return button
    End Function

    Private Function CreateLightButton(text As String, width As Integer) As DevExpress.XtraEditors.SimpleButton
        Dim button As New DevExpress.XtraEditors.SimpleButton With {.Text = text, .Width = width}
        button.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        button.Appearance.BackColor = Color.FromArgb(226, 232, 240)
        button.Appearance.ForeColor = Color.FromArgb(51, 65, 85)
        button.Appearance.Options.UseFont = True
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseForeColor = True
        Return button
    End Function

    ''' <summary>
    ''' Loads today's data for each section and shows the counts on the cards. Each section has its
    ''' own Try, so one failing source marks only its own card unavailable and adds its name to
    ''' errors while the others still load. Because the loaders bind the detail grids, today's rows
    ''' also appear in the detail tabs.
    ''' </summary>
    Private Sub RefreshSummary()
        Cursor = Cursors.WaitCursor
        _summaryStatus.Text = "Bu günün məlumatları yenilənir..."
        Dim errors As New List(Of String)

        Try
            ' Start and end are both today. The loader widens the end to the day's last datetime value,
            ' so the whole day is covered.
            LoadDeletedDocuments(Date.Today, Date.Today)
            _deletedCard.SetValue(_deletedData.silinenhereketler.Rows.Count, "sənəd")
        Catch ex As Exception
            _deletedCard.SetUnavailable()
            errors.Add("silinən sənədlər")
        End Try

        Try
            LoadCancelledSales(Date.Today, Date.Today)
            _cancelledCard.SetValue(_cancelledData.imtinacedvel.Rows.Count, "imtina")
        Catch ex As Exception
            _cancelledCard.SetUnavailable()
            errors.Add("imtina satışları")
        End Try

        Try
            Dim returnsTable = LoadRetailReturns(Date.Today, Date.Today)
            _returnsCard.SetValue(returnsTable.Rows.Count, "qaytarma")
        Catch ex As Exception
            _returnsCard.SetUnavailable()
            errors.Add("qaytarmalar")
        End Try

        Try
            ' When stock history is unreadable or turned off, the card is shown inactive rather
            ' than as an error. Passing False leaves the stock tab's status label untouched.
            If Not CanReadStockAudit(False) Then
                _stockCard.SetInactive()
            Else
                Dim stockTable = LoadStockChanges(Date.Today, Date.Today)
                _stockCard.SetValue(stockTable.Rows.Count, "dəyişiklik")
            End If
        Catch ex As Exception
            _stockCard.SetUnavailable()
            errors.Add("stok dəyişiklikləri")
        End Try

        ' Green status with the time when every section loaded. Otherwise the text is red and
        ' lists the failed sections, for example two failures give both names joined by a comma.
        If errors.Count = 0 Then
            _summaryStatus.Text = "Son yenilənmə: " & Date.Now.ToString("HH:mm") & "  •  Kartı seçərək detallara baxın"
            _summaryStatus.Appearance.ForeColor = Color.FromArgb(5, 150, 105)
            _summaryStatus.Appearance.Options.UseForeColor = True
        Else
            _summaryStatus.Text = "Bəzi məlumatlar oxunmadı: " & String.Join(", ", errors.ToArray())
            _summaryStatus.Appearance.ForeColor = Color.FromArgb(185, 28, 28)
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Any value not listed, including Summary, selects the summary tab.
    ''' </summary>
    Private Sub SelectSection(section As AuditCenterSection)
        Select Case section
            Case AuditCenterSection.DeletedDocuments
                _tabs.SelectedTabPage = _deletedPage
            Case AuditCenterSection.CancelledSales
                _tabs.SelectedTabPage = _cancelledPage
            Case AuditCenterSection.RetailReturns
                _tabs.SelectedTabPage = _returnsPage
            Case AuditCenterSection.StockChanges
                _tabs.SelectedTabPage = _stockPage
            Case Else
                _tabs.SelectedTabPage = _summaryPage
        End Select
    End Sub

    ''' <summary>
    ''' Lazy load: a detail tab loads only when it is shown and its grid has no data source yet.
    ''' After a successful load or a summary refresh the grid is bound, so later visits keep what
    ''' was shown until Show is clicked. A first load that throws before binding leaves DataSource
    ''' Nothing, so the next visit tries again.
    ''' </summary>
    Private Sub Tabs_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs)
        If _tabs.SelectedTabPage Is _deletedPage AndAlso _deletedGrid.DataSource Is Nothing Then
            SafeLoadDeleted()
        ElseIf _tabs.SelectedTabPage Is _cancelledPage AndAlso _cancelledGrid.DataSource Is Nothing Then
            SafeLoadCancelled()
        ElseIf _tabs.SelectedTabPage Is _returnsPage AndAlso _returnsGrid.DataSource Is Nothing Then
            SafeLoadReturns()
        ElseIf _tabs.SelectedTabPage Is _stockPage AndAlso _stockGrid.DataSource Is Nothing Then
            SafeLoadStock()
        End If
    End Sub

    Private Sub DeletedRefresh_Click(sender As Object, e As EventArgs)
        SafeLoadDeleted()
    End Sub

    Private Sub CancelledRefresh_Click(sender As Object, e As EventArgs)
        SafeLoadCancelled()
    End Sub

    Private Sub ReturnsRefresh_Click(sender As Object, e As EventArgs)
        SafeLoadReturns()
    End Sub

    ''' <summary>
    ''' Ignores changes raised while PopulateReturnUsers rebuilds the list. LoadRetailReturns
    ''' applies the filter once afterwards.
    ''' </summary>
    Private Sub ReturnsUser_EditValueChanged(sender As Object, e As EventArgs)
        If _updatingReturnUsers Then Return
        ApplyReturnUserFilter()
    End Sub

    Private Sub StockRefresh_Click(sender As Object, e As EventArgs)
        SafeLoadStock()
    End Sub

    ''' <summary>
    ''' Wraps the load so database errors and an inverted date range show as red status text instead
    ''' of escaping the click or tab-change handler.
    ''' </summary>
    Private Sub SafeLoadDeleted()
        Try
            LoadDeletedDocuments(GetStartDate(_deletedStart), GetEndDate(_deletedEnd))
        Catch ex As Exception
            SetError(_deletedStatus, "Silinən sənədlər oxunmadı: " & ex.Message)
        End Try
    End Sub

    Private Sub SafeLoadCancelled()
        Try
            LoadCancelledSales(GetStartDate(_cancelledStart), GetEndDate(_cancelledEnd))
        Catch ex As Exception
            SetError(_cancelledStatus, "İmtina satışları oxunmadı: " & ex.Message)
        End Try
    End Sub

    Private Sub SafeLoadReturns()
        Try
            LoadRetailReturns(GetStartDate(_returnsStart), GetEndDate(_returnsEnd))
        Catch ex As Exception
            SetError(_returnsStatus, "Qaytarmalar oxunmadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When stock history is not available the grid is unbound, so CanReadStockAudit's message
    ''' stays in the status and the next tab visit checks again.
    ''' </summary>
    Private Sub SafeLoadStock()
        Try
            If Not CanReadStockAudit(True) Then
                _stockGrid.DataSource = Nothing
                Return
            End If
            LoadStockChanges(GetStartDate(_stockStart), GetEndDate(_stockEnd))
        Catch ex As Exception
            SetError(_stockStatus, "Stok dəyişiklikləri oxunmadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads deleted documents in the range and rebinds both grids. Headers are limited to the
    ''' deletion range by FillBy. Lines are filled with the adapter's plain Fill and narrowed to one
    ''' document in UpdateDeletedLines.
    ''' </summary>
    Private Sub LoadDeletedDocuments(startDate As Date, endDate As Date)
        ValidateRange(startDate, endDate)
        ' Both tables are cleared first, so only this load's rows remain in them.
        _deletedData.silinenhereketler.Clear()
        _deletedData.silinensatislar.Clear()
        ' The end day becomes its last datetime value: an end day D is passed as D at 23:59:59.997. Rows
        ' stamped late on D still match, while the following midnight does not.
        _deletedDocumentsAdapter.FillBy(_deletedData.silinenhereketler, startDate.Date, endDate.Date.AddDays(1).AddMilliseconds(-3))
        _deletedLinesAdapter.Fill(_deletedData.silinensatislar)
        _deletedGrid.DataSource = _deletedData.silinenhereketler
        ConfigureDeletedColumns()
        ' Refreshes the lines pane for whichever row is focused after rebinding, since
        ' FocusedRowChanged may not fire when the focused handle stays the same.
        UpdateDeletedLines()
        ' The count covers all loaded header rows, before any find-panel filtering.
        SetSuccess(_deletedStatus, _deletedData.silinenhereketler.Rows.Count.ToString() & " sənəd tapıldı")
    End Sub

    Private Sub LoadCancelledSales(startDate As Date, endDate As Date)
        ValidateRange(startDate, endDate)
        _cancelledData.imtinacedvel.Clear()
        ' Uses the same inclusive day range as the deleted documents load.
        _cancelledAdapter.FillBy(_cancelledData.imtinacedvel, startDate.Date, endDate.Date.AddDays(1).AddTicks(-1))
        _cancelledGrid.DataSource = _cancelledData.imtinacedvel
        ConfigureCancelledColumns()
        SetSuccess(_cancelledStatus, _cancelledData.imtinacedvel.Rows.Count.ToString() & " imtina qeydi tapıldı")
    End Sub

    ''' <summary>
    ''' Returns the full table so RefreshSummary can count it, while the grid shows a view of it
    ''' that may be filtered by user.
    ''' </summary>
    Private Function LoadRetailReturns(startDate As Date, endDate As Date) As DataTable
        ValidateRange(startDate, endDate)
        _returnsTable = RetailReturnAuditService.Load(startDate, endDate)
        ' The user list is rebuilt from the new rows before filtering, so a previously chosen user
        ' who is no longer present falls back to the all-users entry.
        PopulateReturnUsers()
        ApplyReturnUserFilter()
        Return _returnsTable
    End Function

    ''' <summary>
    ''' Rebuilds the combo from distinct, trimmed, non-empty Istifadeci values, sorted
    ''' case-insensitively in the current culture. Spellings that differ only in case, such as ABC
    ''' and abc, collapse into the first one seen. The previous selection is kept when it is still
    ''' in the list.
    ''' </summary>
    Private Sub PopulateReturnUsers()
        If _returnsUser Is Nothing Then Return

        ' Read before Items.Clear, which would otherwise lose the current choice.
        Dim selected As String = Convert.ToString(_returnsUser.EditValue)
        Dim users As New SortedSet(Of String)(StringComparer.CurrentCultureIgnoreCase)
        If _returnsTable IsNot Nothing AndAlso _returnsTable.Columns.Contains("Istifadeci") Then
            For Each row As DataRow In _returnsTable.Rows
                Dim user As String = Convert.ToString(row("Istifadeci")).Trim()
                If user.Length > 0 Then users.Add(user)
            Next
        End If

        ' The guard flag is reset in Finally, so an exception during the rebuild cannot leave
        ' later user changes ignored.
        _updatingReturnUsers = True
        Try
            _returnsUser.Properties.Items.Clear()
            _returnsUser.Properties.Items.Add(AllReturnUsers)
            For Each user In users
                _returnsUser.Properties.Items.Add(user)
            Next

            ' An empty or missing selection maps to all users.
            Dim target As String = If(String.IsNullOrWhiteSpace(selected), AllReturnUsers, selected)
            If Not _returnsUser.Properties.Items.Contains(target) Then target = AllReturnUsers
            ' Setting EditValue here raises EditValueChanged; the flag makes that handler return
            ' without filtering.
            _returnsUser.EditValue = target
        Finally
            _updatingReturnUsers = False
        End Try
    End Sub

    ''' <summary>
    ''' Filters the returns DataView by user and rebinds it. The table's default view is reused, so
    ''' each call replaces the previous RowFilter rather than adding to it.
    ''' </summary>
    Private Sub ApplyReturnUserFilter()
        ' There is nothing to filter before the first returns load or before the grid exists.
        If _returnsGrid Is Nothing OrElse _returnsTable Is Nothing Then Return

        Dim view As DataView = _returnsTable.DefaultView
        Dim selected As String = If(_returnsUser Is Nothing, AllReturnUsers, Convert.ToString(_returnsUser.EditValue))

        If String.IsNullOrWhiteSpace(selected) OrElse String.Equals(selected, AllReturnUsers, StringComparison.CurrentCultureIgnoreCase) Then
            view.RowFilter = String.Empty
        Else
            ' Single quotes are doubled for DataView filter syntax, so a user text a'b becomes
            ' Istifadeci = 'a''b'.
            view.RowFilter = "Istifadeci = '" & selected.Replace("'", "''") & "'"
        End If

        ' Totals are taken from this same filtered view, so the status line matches the rows the
        ' grid lists, apart from find-panel searches.
        _returnsGrid.DataSource = view
        ConfigureReturnColumns()
        UpdateReturnTotals(view)
    End Sub

    ''' <summary>
    ''' Sums quantity and amount over the view's visible rows. With a user filter set, only that
    ''' user's rows are counted.
    ''' </summary>
    Private Sub UpdateReturnTotals(view As DataView)
        Dim totalQty As Decimal = 0D
        Dim totalAmount As Decimal = 0D
        For Each drv As DataRowView In view
            totalQty += ToDecimal(drv("QaytarilanMiqdar"))
            totalAmount += ToDecimal(drv("QaytarmaMeblegi"))
        Next

        ' Formatted with the az-Latn-AZ culture, so N3 and N2 use that culture's group and decimal
        ' separators.
        SetSuccess(_returnsStatus, String.Format(Globalization.CultureInfo.GetCultureInfo("az-Latn-AZ"),
                                                  "{0} qeyd  •  Qaytarılan miqdar: {1:N3}  •  Ümumi məbləğ: {2:N2} ₼",
                                                  view.Count, totalQty, totalAmount))
    End Sub

    ''' <summary>
    ''' Converts a cell to Decimal and returns 0 for null, DBNull or values that cannot be read. The
    ''' value is first formatted and parsed with the invariant culture and NumberStyles.Any, so a
    ''' stored 12.5 or the text "1,234.50" reads the same on any machine culture. Anything else is
    ''' left to Convert.ToDecimal.
    ''' </summary>
    Private Shared Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D
        Dim n As Decimal
        If Decimal.TryParse(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, n) Then
            Return n
        End If
        ' Fallback for values whose invariant text does not parse. Any conversion error yields 0
        ' instead of failing the totals.
        Try
            Return Convert.ToDecimal(value)
        Catch
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' The service receives the day boundaries as plain dates. The result table is bound directly
    ''' and returned for the summary count.
    ''' </summary>
    Private Function LoadStockChanges(startDate As Date, endDate As Date) As DataTable
        ValidateRange(startDate, endDate)
        Dim table As DataTable = StokAuditLogService.LoadLog(Nothing, startDate.Date, endDate.Date)
        _stockGrid.DataSource = table
        ConfigureStockColumns()
        SetSuccess(_stockStatus, table.Rows.Count.ToString() & " dəyişiklik tapıldı")
        Return table
    End Function

    ''' <summary>
    ''' Checks stock history availability in two steps. Settings that cannot be read return False
    ''' with the reason as a red error; settings read as disabled return False with an amber note.
    ''' Messages reach the stock status only when showReason is True.
    ''' </summary>
    Private Function CanReadStockAudit(showReason As Boolean) As Boolean
        Dim enabled As Boolean = True
        Dim reason As String = ""

        If Not MehsulAuditLogSettingsService.TryLoadEnabled(enabled, reason) Then
            If showReason Then
                SetError(_stockStatus, "Stok tarixçəsi hazır deyil: " & reason)
            End If
            Return False
        End If

        ' The settings were read, but history is turned off.
        If Not enabled Then
            If showReason Then
                SetInfo(_stockStatus, "Stok dəyişiklik tarixçəsi parametrlərdə deaktivdir.")
            End If
            Return False
        End If

        Return True
    End Function

    Private Sub DeletedView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        UpdateDeletedLines()
    End Sub

    ''' <summary>
    ''' Shows the lines of the focused deleted document. With no focused data row, or an id that is
    ''' not an integer, the lines grid is cleared.
    ''' </summary>
    Private Sub UpdateDeletedLines()
        ' FocusedRowHandle is negative when the grid is empty or focus is on a non-data row.
        If _deletedView Is Nothing OrElse _deletedView.FocusedRowHandle < 0 Then
            _deletedLinesGrid.DataSource = Nothing
            Return
        End If

        Dim rawId = _deletedView.GetFocusedRowCellValue("idqaime")
        Dim documentId As Integer
        If rawId Is Nothing OrElse rawId Is DBNull.Value OrElse Not Integer.TryParse(Convert.ToString(rawId), documentId) Then
            _deletedLinesGrid.DataSource = Nothing
            Return
        End If

        ' A new DataView is created each time, so this filter never affects other views of
        ' silinensatislar.
        Dim view As New DataView(_deletedData.silinensatislar)
        ' Invariant formatting keeps the id a plain integer literal inside the filter expression.
        view.RowFilter = "idqaime = " & documentId.ToString(Globalization.CultureInfo.InvariantCulture)
        _deletedLinesGrid.DataSource = view
        ConfigureDeletedLineColumns()
    End Sub

    ''' <summary>
    ''' PopulateColumns rebuilds the columns from the current source, then all are hidden and only
    ''' the listed fields are shown in the given order. Fields missing from the source are skipped
    ''' by ShowColumn.
    ''' </summary>
    Private Sub ConfigureDeletedColumns()
        _deletedView.PopulateColumns()
        HideAllColumns(_deletedView)
        ShowColumn(_deletedView, "silinmesaat", "Silinmə vaxtı", 150, 0, "dd.MM.yyyy HH:mm")
        ShowColumn(_deletedView, "herekettip", "Əməliyyat", 120, 1)
        ShowColumn(_deletedView, "cariad", "Cari hesab", 210, 2)
        ShowColumn(_deletedView, "istifadeci", "İstifadəçi", 120, 3)
        ShowColumn(_deletedView, "gorunenmebleg", "Məbləğ", 110, 4, "n2")
        ShowColumn(_deletedView, "tarix1", "Sənəd tarixi", 110, 5, "dd.MM.yyyy")
        ShowColumn(_deletedView, "saat", "Sənəd saatı", 100, 6, "HH:mm")
        ShowColumn(_deletedView, "qaimeno", "Sənəd №", 95, 7)
        ShowColumn(_deletedView, "qeydler", "Qeyd", 180, 8)
        AddCountSummary(_deletedView, "herekettip")
    End Sub

    Private Sub ConfigureDeletedLineColumns()
        _deletedLinesView.PopulateColumns()
        HideAllColumns(_deletedLinesView)
        ShowColumn(_deletedLinesView, "mehsul", "Məhsul", 260, 0)
        ShowColumn(_deletedLinesView, "barkod", "Barkod", 150, 1)
        ShowColumn(_deletedLinesView, "miqdar", "Miqdar", 90, 2, "n2")
        ShowColumn(_deletedLinesView, "olcu", "Ölçü", 90, 3)
        ShowColumn(_deletedLinesView, "qiymet", "Qiymət", 100, 4, "n2")
        ShowColumn(_deletedLinesView, "satici", "Satıcı", 120, 5)
        AddCountSummary(_deletedLinesView, "mehsul")
    End Sub

    Private Sub ConfigureCancelledColumns()
        _cancelledView.PopulateColumns()
        HideAllColumns(_cancelledView)
        ShowColumn(_cancelledView, "tarix2", "Tarix", 105, 0, "dd.MM.yyyy")
        ShowColumn(_cancelledView, "saat", "Saat", 85, 1, "HH:mm")
        ShowColumn(_cancelledView, "kassaad", "Kassa", 120, 2)
        ShowColumn(_cancelledView, "istifadeci", "İstifadəçi", 120, 3)
        ShowColumn(_cancelledView, "mehsul", "Məhsul", 260, 4)
        ShowColumn(_cancelledView, "barkod", "Barkod", 145, 5)
        ShowColumn(_cancelledView, "silinme", "İmtina miqdarı", 115, 6, "n2")
        ShowColumn(_cancelledView, "qiymet", "Qiymət", 100, 7, "n2")
        ShowColumn(_cancelledView, "qeydler", "Qeyd", 220, 8)
        ' Reuses a column with this field name if one exists, otherwise adds one. It is an unbound
        ' Decimal column computed per row as silinme * qiymet; for example, 2 cancelled at 3.50
        ' shows 7.00, and the footer sums these amounts.
        Dim amountColumn = _cancelledView.Columns.ColumnByFieldName("ImtinaMeblegi")
        If amountColumn Is Nothing Then amountColumn = _cancelledView.Columns.AddField("ImtinaMeblegi")
        amountColumn.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        amountColumn.UnboundExpression = "[silinme] * [qiymet]"
        amountColumn.Caption = "Məbləğ"
        amountColumn.Visible = True
        amountColumn.VisibleIndex = 9
        amountColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        amountColumn.DisplayFormat.FormatString = "n2"
        ' The column's summaries are cleared first, so repeated loads do not stack footer items.
        amountColumn.Summary.Clear()
        amountColumn.Summary.Add(DevExpress.Data.SummaryItemType.Sum, "ImtinaMeblegi", "Cəm: {0:n2}")
        AddCountSummary(_cancelledView, "mehsul")
    End Sub

    ''' <summary>
    ''' Quantity is shown with three decimals. The footer counts products and sums quantity and
    ''' amount over the rows the grid shows.
    ''' </summary>
    Private Sub ConfigureReturnColumns()
        _returnsView.PopulateColumns()
        HideAllColumns(_returnsView)
        ShowColumn(_returnsView, "Tarix", "Tarix", 105, 0, "dd.MM.yyyy")
        ShowColumn(_returnsView, "Saat", "Saat", 82, 1, "HH:mm")
        ShowColumn(_returnsView, "SenedNo", "Sənəd №", 100, 2)
        ShowColumn(_returnsView, "Kassa", "Kassa", 110, 3)
        ShowColumn(_returnsView, "Istifadeci", "Qaytaran istifadəçi", 145, 4)
        ShowColumn(_returnsView, "Mehsul", "Qaytarılan məhsul", 260, 5)
        ShowColumn(_returnsView, "Barkod", "Barkod", 140, 6)
        ShowColumn(_returnsView, "QaytarilanMiqdar", "Qaytarılan miqdar", 125, 7, "n3")
        ShowColumn(_returnsView, "Qiymet", "Qiymət", 95, 8, "n2")
        ShowColumn(_returnsView, "QaytarmaMeblegi", "Qaytarma məbləği", 135, 9, "n2")
        ShowColumn(_returnsView, "Qeyd", "Qeyd", 180, 10)
        AddCountSummary(_returnsView, "Mehsul")
        AddSumSummary(_returnsView, "QaytarilanMiqdar", "Cəm: {0:n3}")
        AddSumSummary(_returnsView, "QaytarmaMeblegi", "Cəm: {0:n2} ₼")
    End Sub

    ''' <summary>
    ''' The stock log shows the changed field with its previous and new values. The row count
    ''' summary sits on MehsulAdi.
    ''' </summary>
    Private Sub ConfigureStockColumns()
        _stockView.PopulateColumns()
        HideAllColumns(_stockView)
        ShowColumn(_stockView, "TarixSaat", "Tarix / saat", 150, 0, "dd.MM.yyyy HH:mm")
        ShowColumn(_stockView, "MehsulAdi", "Məhsul", 230, 1)
        ShowColumn(_stockView, "Barkod", "Barkod", 140, 2)
        ShowColumn(_stockView, "Emeliyyat", "Əməliyyat", 155, 3)
        ShowColumn(_stockView, "SaheAdi", "Dəyişən məlumat", 160, 4)
        ShowColumn(_stockView, "EvvelkiDeyer", "Əvvəlki məlumat", 190, 5)
        ShowColumn(_stockView, "YeniDeyer", "Yeni məlumat", 190, 6)
        ShowColumn(_stockView, "AppIstifadeci", "İstifadəçi", 120, 7)
        ShowColumn(_stockView, "HostAdi", "Kompüter", 120, 8)
        AddCountSummary(_stockView, "MehsulAdi")
    End Sub

    ''' <summary>
    ''' Also turns off editing on each column, in addition to the view-wide read-only setting.
    ''' </summary>
    Private Sub HideAllColumns(view As DevExpress.XtraGrid.Views.Grid.GridView)
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
            c.Visible = False
            c.OptionsColumn.AllowEdit = False
        Next
    End Sub

    ''' <summary>
    ''' Shows and formats one column when its field exists. The format string decides the type: any
    ''' 'y' or 'H', as in "dd.MM.yyyy" or "HH:mm", marks a date/time format, and anything else, such
    ''' as "n2", is treated as numeric.
    ''' </summary>
    Private Sub ShowColumn(view As DevExpress.XtraGrid.Views.Grid.GridView,
                           fieldName As String,
                           caption As String,
                           width As Integer,
                           visibleIndex As Integer,
                           Optional formatString As String = Nothing)
        Dim column = view.Columns.ColumnByFieldName(fieldName)
        If column Is Nothing Then Return
        column.Caption = caption
        column.Width = width
        column.Visible = True
        column.VisibleIndex = visibleIndex
        If Not String.IsNullOrWhiteSpace(formatString) Then
            column.DisplayFormat.FormatString = formatString
            If formatString.Contains("y") OrElse formatString.Contains("H") Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            Else
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces any existing summary on the column with a row count shown as "Say: {0}".
    ''' </summary>
    Private Sub AddCountSummary(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String)
        Dim column = view.Columns.ColumnByFieldName(fieldName)
        If column Is Nothing Then Return
        column.Summary.Clear()
        column.Summary.Add(DevExpress.Data.SummaryItemType.Count, fieldName, "Say: {0}")
    End Sub

    Private Sub AddSumSummary(view As DevExpress.XtraGrid.Views.Grid.GridView, fieldName As String, displayFormat As String)
        Dim column = view.Columns.ColumnByFieldName(fieldName)
        If column Is Nothing Then Return
        column.Summary.Clear()
        column.Summary.Add(DevExpress.Data.SummaryItemType.Sum, fieldName, displayFormat)
    End Sub

    ''' <summary>
    ''' Reads the editor's date with the time dropped and falls back to today when the editor is
    ''' empty. Widening the end to the close of the day is done by the loaders.
    ''' </summary>
    Private Function GetStartDate(editor As DevExpress.XtraEditors.DateEdit) As Date
        If editor Is Nothing OrElse editor.EditValue Is Nothing Then Return Date.Today
        Return Convert.ToDateTime(editor.EditValue).Date
    End Function

    Private Function GetEndDate(editor As DevExpress.XtraEditors.DateEdit) As Date
        If editor Is Nothing OrElse editor.EditValue Is Nothing Then Return Date.Today
        Return Convert.ToDateTime(editor.EditValue).Date
    End Function

    ''' <summary>
    ''' An end day equal to the start day is allowed; only a start after the end throws. The guarded
    ''' loaders show that message as an error.
    ''' </summary>
    Private Sub ValidateRange(startDate As Date, endDate As Date)
        If startDate.Date > endDate.Date Then
            Throw New InvalidOperationException("İlk tarix son tarixdən böyük ola bilməz.")
        End If
    End Sub

    ''' <summary>
    ''' Success text always gets the current time appended, so the same count still shows when it
    ''' was last loaded.
    ''' </summary>
    Private Sub SetSuccess(label As DevExpress.XtraEditors.LabelControl, text As String)
        If label Is Nothing Then Return
        label.Text = text & "  •  Son yenilənmə: " & Date.Now.ToString("HH:mm")
        label.Appearance.ForeColor = Color.FromArgb(5, 150, 105)
        label.Appearance.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' Amber text for notices that are not errors, such as stock history being turned off.
    ''' </summary>
    Private Sub SetInfo(label As DevExpress.XtraEditors.LabelControl, text As String)
        If label Is Nothing Then Return
        label.Text = text
        label.Appearance.ForeColor = Color.FromArgb(180, 83, 9)
        label.Appearance.Options.UseForeColor = True
    End Sub

    Private Sub SetError(label As DevExpress.XtraEditors.LabelControl, text As String)
        If label Is Nothing Then Return
        label.Text = text
        label.Appearance.ForeColor = Color.FromArgb(185, 28, 28)
        label.Appearance.Options.UseForeColor = True
    End Sub
End Class

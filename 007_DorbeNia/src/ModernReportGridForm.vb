Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.Text
Imports DevExpress.Data
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

''' <summary>
''' Abstract base form for date-filtered reports. The constructor builds every control once. OnShown
''' picks the first range. Each reload goes ResolveRangeFromEditors or a period shortcut, then
''' LoadResolvedRangeAsync, then LoadReportData on a worker thread, then ApplyReportResult back on
''' the UI thread. Derived forms supply LoadReportData and may tune the columns, the action links,
''' the idle state and the custom PDF, Excel or print output through the overridable hooks.
''' </summary>
Public MustInherit Class ModernReportGridForm

    ''' <summary>
    ''' Title and subtitle fixed at construction. The subtitle is the fallback status text whenever
    ''' a result or idle state gives none.
    ''' </summary>
    Private ReadOnly formTitle As String
    Private ReadOnly formSubtitle As String
    ''' <summary>
    ''' Copied from the constructor argument. It both hides the print button and makes
    ''' PrintButton_Click return early, so a hidden button can never print.
    ''' </summary>
    Private ReadOnly allowPrint As Boolean

    ''' <summary>
    ''' The range of the last load or editor update. It feeds the status text fallback, the PDF page
    ''' header, the export file name and the detail context text.
    ''' </summary>
    Private currentRange As ReportDateRange
    Private currentResult As ModernReportResult
    ''' <summary>
    ''' Set only inside LoadResolvedRangeAsync, on the UI thread, before the first await. Every
    ''' reload entry point checks it, so clicks that arrive while a report is loading are ignored
    ''' instead of starting overlapping loads.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Makes the initial range and the first load in OnShown happen at most once for the life of
    ''' the form.
    ''' </summary>
    Private loadedOnce As Boolean

    ''' <summary>
    ''' The build order matters. The layout comes before the overlay so that the overlay is added
    ''' later and brought in front of it. The base grid options come before the handlers, and the
    ''' menus come before WireEvents. CreateHeader reads the overridable SupportsTimeFilter during
    ''' this constructor, before any derived constructor body has run. A derived override must
    ''' therefore return a value that does not depend on fields the derived class sets.
    ''' </summary>
    Protected Sub New(title As String, subtitle As String, allowPrintButton As Boolean)
        formTitle = title
        formSubtitle = subtitle
        allowPrint = allowPrintButton

        Text = title
        StartPosition = FormStartPosition.CenterScreen
        WindowState = FormWindowState.Maximized
        MinimumSize = New Size(1080, 720)
        ShowInTaskbar = False
        MinimizeBox = False
        BackColor = Color.FromArgb(244, 247, 251)
        Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        IconOptions.ShowIcon = False
        LookAndFeel.UseDefaultLookAndFeel = False
        LookAndFeel.SkinName = "WXI"

        BuildLayout()
        BuildLoadingOverlay()
        ConfigureBaseGrid()
        ConfigureDetailButton()
        AddHandler View.RowStyle, AddressOf GridView_RowStyle
        AddHandler View.RowCellStyle, AddressOf GridView_RowCellStyle
        AddHandler View.RowClick, AddressOf GridView_RowClick
        AddHandler Grid.KeyDown, AddressOf Grid_KeyDown
        BuildPeriodMenu()
        WireEvents()
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread through Task.Run, so implementations must not touch controls.
    ''' An exception thrown here is caught by LoadResolvedRangeAsync and shown as a message. A
    ''' Nothing result clears the grid data and metrics in ApplyReportResult.
    ''' </summary>
    Protected MustOverride Function LoadReportData(range As ReportDateRange) As ModernReportResult

    ''' <summary>
    ''' Called once from OnShown. The range it returns is written to the editors before the first
    ''' load, or before the idle state when auto-load is off.
    ''' </summary>
    Protected Overridable Function GetInitialRange() As ReportDateRange
        Return ReportPeriodHelper.ThisMonth(Date.Today)
    End Function

    ''' <summary>
    ''' When True, CreateHeader adds the time editors and narrower buttons. ResolveRangeFromEditors
    ''' then combines date and time, instead of widening the dates to whole days.
    ''' </summary>
    Protected Overridable ReadOnly Property SupportsTimeFilter As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' When False, the form opens in the idle state from ConfigureInitialIdleState and waits for
    ''' the user to press apply or pick a period.
    ''' </summary>
    Protected Overridable ReadOnly Property AutoLoadOnShown As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overridable Sub ConfigureInitialIdleState()
        SetIdleState(formSubtitle, String.Empty, ModernReportInsightKind.Info)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the busy overlay is shown and just before the worker starts. It
    ''' is the place to read option controls that LoadReportData must not touch from its thread.
    ''' </summary>
    Protected Overridable Sub BeforeLoadReportData(range As ReportDateRange)
    End Sub

    ''' <summary>
    ''' Called after the columns are populated and the base options are reapplied, but before
    ''' BestFitColumns. Captions, widths and visibility set here therefore take part in the
    ''' automatic sizing.
    ''' </summary>
    Protected Overridable Sub ConfigureResultGrid(view As GridView, table As DataTable)
    End Sub

    ''' <summary>
    ''' The default adds one link that clears any grid filter and restores the result's status text.
    ''' Overrides normally call SetActionLinks with their own filter links; the detail button is
    ''' always kept first.
    ''' </summary>
    Protected Overridable Sub ConfigureResultActions(result As ModernReportResult)
        SetActionLinks(New ReportActionLink("Hamısı", Sub() ClearGridFilter(result.StatusText)))
    End Sub

    Protected Overridable Sub ConfigureResultPresentation(result As ModernReportResult)
    End Sub

    ''' <summary>
    ''' When True for a given kind, the export and print handlers skip their grid-based path and
    ''' their empty-grid check, and call HandleCustomOutput instead.
    ''' </summary>
    Protected Overridable Function CanHandleCustomOutput(kind As ModernReportOutputKind) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reached only when CanHandleCustomOutput returned True. For print preview the file path is
    ''' empty. Exceptions from here are caught by the callers and shown with the message text.
    ''' </summary>
    Protected Overridable Sub HandleCustomOutput(kind As ModernReportOutputKind, filePath As String)
        Throw New NotSupportedException("Bu hesabat üçün xüsusi çıxış formatı təyin edilməyib.")
    End Sub

    ''' <summary>
    ''' The base call comes first so Shown subscribers still run. The range is applied to the
    ''' editors even when auto-load is off, so the user sees the suggested dates.
    ''' </summary>
    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        If loadedOnce Then
            Return
        End If

        loadedOnce = True
        ApplyRangeToEditors(GetInitialRange())

        If AutoLoadOnShown Then
            ReloadFromCurrentEditors()
        Else
            ConfigureInitialIdleState()
        End If
    End Sub

    ''' <summary>
    ''' The five rows are the header (82), an optional options strip (0 until SetOptionsPanel sets
    ''' it), the metric cards (72), the insight bar (58) and the grid host, which takes the rest.
    ''' SetSummaryMetricsVisible and SetInsightPanelVisible restore these exact heights.
    ''' </summary>
    Private Sub BuildLayout()
        rootLayout = New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(244, 247, 251),
            .ColumnCount = 1,
            .RowCount = 5,
            .Padding = New Padding(22, 16, 22, 16)
        }

        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 82.0F))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 0.0F))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 72.0F))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 58.0F))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        Controls.Add(rootLayout)
        rootLayout.Controls.Add(CreateHeader(), 0, 0)
        rootLayout.Controls.Add(CreateMetricPanel(), 0, 2)
        rootLayout.Controls.Add(CreateInsightPanel(), 0, 3)
        rootLayout.Controls.Add(CreateGridPanel(), 0, 4)
    End Sub

    ''' <summary>
    ''' The overlay fills the whole form and is hidden until SetBusy shows it. The inner box is
    ''' centred by hand on each resize. With a 1000×600 overlay and a 360×118 box, Left = 640 \ 2 =
    ''' 320 and Top = 482 \ 2 = 241. Math.Max keeps the box at 0 when the form is smaller than the
    ''' box.
    ''' </summary>
    Private Sub BuildLoadingOverlay()
        loadingOverlay = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(236, 244, 250),
            .Visible = False
        }

        Dim progressBox As New Panel() With {
            .Size = New Size(360, 118),
            .BackColor = Color.White
        }

        AddHandler loadingOverlay.Resize,
            Sub()
                progressBox.Left = Math.Max(0, (loadingOverlay.Width - progressBox.Width) \ 2)
                progressBox.Top = Math.Max(0, (loadingOverlay.Height - progressBox.Height) \ 2)
            End Sub

        loadingLabel.Dock = DockStyle.Top
        loadingLabel.Height = 64
        loadingLabel.Padding = New Padding(24, 14, 24, 0)
        loadingLabel.Text = "Hesabat hazirlanir. Boyuk melumatlarda bu bir qeder vaxt apara biler..."
        loadingLabel.ForeColor = Color.FromArgb(31, 41, 55)
        loadingLabel.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        loadingLabel.TextAlign = ContentAlignment.MiddleCenter

        loadingProgress.Dock = DockStyle.Top
        loadingProgress.Height = 20
        loadingProgress.Margin = New Padding(24, 0, 24, 0)

        ' With both controls docked to the top, the one added last is placed at the top edge. The
        ' label therefore sits above the progress bar even though it is added second.
        progressBox.Controls.Add(loadingProgress)
        progressBox.Controls.Add(loadingLabel)
        loadingOverlay.Controls.Add(progressBox)
        Controls.Add(loadingOverlay)
        ' The overlay is added after rootLayout. BringToFront puts it above the layout in the
        ' z-order, so it covers the whole form when visible.
        loadingOverlay.BringToFront()
    End Sub

    ''' <summary>
    ''' The split between caption and filters depends on SupportsTimeFilter: 27/73 with time editors
    ''' and 36/64 without. This gives the wider date-time blocks more room.
    ''' </summary>
    Private Function CreateHeader() As Control
        Dim header As New ReportGradientPanel() With {
            .Dock = DockStyle.Fill,
            .StartColor = Color.FromArgb(20, 103, 210),
            .EndColor = Color.FromArgb(0, 178, 169),
            .Padding = New Padding(20, 8, 20, 8),
            .Margin = New Padding(0, 0, 0, 8)
        }

        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .BackColor = Color.Transparent
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, If(SupportsTimeFilter, 27.0F, 36.0F)))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, If(SupportsTimeFilter, 73.0F, 64.0F)))
        header.Controls.Add(layout)

        Dim captionPanel As New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent
        }

        titleLabel.Dock = DockStyle.Top
        titleLabel.Height = 32
        titleLabel.Text = formTitle
        titleLabel.ForeColor = Color.White
        titleLabel.Font = New Font("Segoe UI", 17.0F, FontStyle.Bold)
        titleLabel.TextAlign = ContentAlignment.MiddleLeft

        statusLabel.Dock = DockStyle.Top
        statusLabel.Height = 24
        statusLabel.Text = formSubtitle
        statusLabel.ForeColor = Color.FromArgb(224, 247, 250)
        statusLabel.Font = New Font("Segoe UI", 9.25F, FontStyle.Regular)
        statusLabel.TextAlign = ContentAlignment.MiddleLeft
        statusLabel.AutoEllipsis = True

        ' Added in reverse because of dock order, so the title ends up on the top line and the
        ' status text under it.
        captionPanel.Controls.Add(statusLabel)
        captionPanel.Controls.Add(titleLabel)
        layout.Controls.Add(captionPanel, 0, 0)

        headerFilterPanel = New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = True,
            .BackColor = Color.Transparent,
            .Padding = New Padding(0, 0, 0, 0)
        }

        ConfigureDateEdit(dateStart)
        ConfigureDateEdit(dateEnd)
        If SupportsTimeFilter Then
            ConfigureTimeEdit(timeStart)
            ConfigureTimeEdit(timeEnd)
        End If

        ' With time editors the filter strip is wider, so every button gets a narrower fixed
        ' width. For example, the today button is 78 wide instead of 90.
        Dim compactActions As Boolean = SupportsTimeFilter
        ConfigureButton(todayButton, "Bu gün", Color.White, Color.FromArgb(21, 101, 192), If(compactActions, 78, 90))
        ConfigureButton(periodButton, "Dövr seç ▼", Color.FromArgb(255, 248, 225), Color.FromArgb(92, 58, 0), If(compactActions, 95, 112))
        ConfigureButton(applyButton, "Hesabla", Color.FromArgb(255, 193, 7), Color.FromArgb(40, 40, 40), If(compactActions, 82, 96))
        ConfigureButton(exportButton, "Çıxarış ▼", Color.White, Color.FromArgb(21, 101, 192), If(compactActions, 82, 96))
        ConfigureButton(printButton, "Çap", Color.White, Color.FromArgb(69, 90, 100), If(compactActions, 60, 72))
        ' Visibility is fixed by the constructor argument. SetBusy still toggles Enabled on this
        ' button, which has no effect while it is hidden.
        printButton.Visible = allowPrint

        If SupportsTimeFilter Then
            headerFilterPanel.Controls.Add(CreateDateTimeBlock("Başlanğıc", dateStart, timeStart))
            headerFilterPanel.Controls.Add(CreateDateTimeBlock("Son", dateEnd, timeEnd))
        Else
            headerFilterPanel.Controls.Add(CreateDateBlock("Başlanğıc", dateStart))
            headerFilterPanel.Controls.Add(CreateDateBlock("Son", dateEnd))
        End If
        headerFilterPanel.Controls.Add(todayButton)
        headerFilterPanel.Controls.Add(periodButton)
        headerFilterPanel.Controls.Add(applyButton)
        headerFilterPanel.Controls.Add(exportButton)
        headerFilterPanel.Controls.Add(printButton)
        layout.Controls.Add(headerFilterPanel, 1, 0)

        Return header
    End Function

    ''' <summary>
    ''' metricPanel is a field that ApplyMetrics rebuilds for every result. Here it only gets one
    ''' column and one row, so the empty card strip has a valid layout before the first load.
    ''' </summary>
    Private Function CreateMetricPanel() As Control
        Dim cardPanel As New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(4, 0, 4, 0),
            .Margin = New Padding(0, 0, 0, 8)
        }
        metricPanel.Dock = DockStyle.Fill
        metricPanel.ColumnCount = 1
        metricPanel.RowCount = 1
        metricPanel.BackColor = Color.White
        cardPanel.Controls.Add(metricPanel)
        Return cardPanel
    End Function

    ''' <summary>
    ''' The 62/38 split keeps the insight text on the left and the action links on the right.
    ''' ApplyInsightColor later replaces the starting colours.
    ''' </summary>
    Private Function CreateInsightPanel() As Control
        insightPanel = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(255, 248, 225),
            .Padding = New Padding(16, 6, 12, 6),
            .Margin = New Padding(0, 0, 0, 8)
        }

        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .BackColor = Color.Transparent
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 62.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 38.0F))
        insightPanel.Controls.Add(layout)

        insightLabel.Dock = DockStyle.Fill
        insightLabel.Font = New Font("Segoe UI", 9.25F, FontStyle.Bold)
        insightLabel.ForeColor = Color.FromArgb(92, 58, 0)
        insightLabel.TextAlign = ContentAlignment.MiddleLeft
        insightLabel.AutoEllipsis = False
        layout.Controls.Add(insightLabel, 0, 0)

        ' WrapContents is off, so many action links stay on one line and are clipped rather than
        ' pushed onto a second row that the fixed 58-pixel row could not show.
        actionPanel.Dock = DockStyle.Fill
        actionPanel.FlowDirection = FlowDirection.LeftToRight
        actionPanel.WrapContents = False
        actionPanel.BackColor = Color.Transparent
        actionPanel.Padding = New Padding(0, 4, 0, 0)
        layout.Controls.Add(actionPanel, 1, 0)

        Return insightPanel
    End Function

    ''' <summary>
    ''' contentHost is the only parent of the grid. SetPrimaryContent can swap in another control,
    ''' and ShowReportGrid puts the grid back.
    ''' </summary>
    Private Function CreateGridPanel() As Control
        contentHost = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(14, 12, 14, 12)
        }
        Grid.Dock = DockStyle.Fill
        Grid.MainView = View
        Grid.ViewCollection.Add(View)
        contentHost.Controls.Add(Grid)
        Return contentHost
    End Function

    ''' <summary>
    ''' The edit mask and both formats use the same day-first pattern, so typed and displayed dates
    ''' agree.
    ''' </summary>
    Private Sub ConfigureDateEdit(editor As DateEdit)
        editor.Width = 150
        editor.Height = 26
        editor.Margin = New Padding(0, 0, 10, 0)
        editor.Properties.Buttons.AddRange(New EditorButton() {New EditorButton(ButtonPredefines.Combo)})
        editor.Properties.CalendarTimeProperties.Buttons.AddRange(New EditorButton() {New EditorButton(ButtonPredefines.Combo)})
        editor.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.DisplayFormat.FormatType = FormatType.DateTime
        editor.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.EditFormat.FormatType = FormatType.DateTime
        editor.Properties.Mask.EditMask = "dd.MM.yyyy"
    End Sub

    ''' <summary>
    ''' UseMaskAsDisplayFormat makes the display follow the HH:mm mask, so only hours and minutes
    ''' show. ApplyRangeToEditors assigns full DateTime values to these editors.
    ''' </summary>
    Private Sub ConfigureTimeEdit(editor As TimeEdit)
        editor.Width = 70
        editor.Height = 26
        editor.Properties.DisplayFormat.FormatString = "HH:mm"
        editor.Properties.DisplayFormat.FormatType = FormatType.DateTime
        editor.Properties.EditFormat.FormatString = "HH:mm"
        editor.Properties.EditFormat.FormatType = FormatType.DateTime
        editor.Properties.Mask.EditMask = "HH:mm"
        editor.Properties.Mask.UseMaskAsDisplayFormat = True
    End Sub

    ''' <summary>
    ''' The shared width of 184 is set for the pair: the date editor is narrowed to 108 here,
    ''' overriding the 150 from ConfigureDateEdit, and the time editor keeps its 70.
    ''' </summary>
    Private Function CreateDateTimeBlock(caption As String, dateEditor As DateEdit, timeEditor As TimeEdit) As Control
        Dim pnl As New Panel() With {
            .Width = 184,
            .Height = 48,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0, 0, 8, 0)
        }

        Dim lbl As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 18,
            .Text = caption & " tarixi və saatı",
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 8.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim controlsPanel As New FlowLayoutPanel() With {
            .Dock = DockStyle.Bottom,
            .Height = 26,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = False,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0)
        }
        dateEditor.Width = 108
        dateEditor.Margin = New Padding(0, 0, 6, 0)
        timeEditor.Margin = New Padding(0)

        controlsPanel.Controls.Add(dateEditor)
        controlsPanel.Controls.Add(timeEditor)
        pnl.Controls.Add(controlsPanel)
        pnl.Controls.Add(lbl)
        Return pnl
    End Function

    ''' <summary>
    ''' Caption on top and editor docked to the bottom of a 48-pixel block. The 18-pixel caption and
    ''' 26-pixel editor leave a few pixels between them.
    ''' </summary>
    Private Function CreateDateBlock(caption As String, editor As DateEdit) As Control
        Dim pnl As New Panel() With {
            .Width = 160,
            .Height = 48,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0, 0, 10, 0)
        }

        Dim lbl As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 18,
            .Text = caption,
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 8.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        editor.Dock = DockStyle.Bottom
        pnl.Controls.Add(editor)
        pnl.Controls.Add(lbl)
        Return pnl
    End Function

    ''' <summary>
    ''' The 20-pixel top margin pushes the 32-pixel buttons down to the level of the editors, which
    ''' sit under the 18-pixel captions of the date blocks.
    ''' </summary>
    Private Sub ConfigureButton(button As SimpleButton, text As String, backColor As Color, foreColor As Color, width As Integer)
        button.Text = text
        button.Width = width
        button.Height = 32
        button.Margin = New Padding(0, 20, 10, 0)
        button.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.Appearance.BackColor = backColor
        button.Appearance.ForeColor = foreColor
        button.Appearance.Font = New Font("Segoe UI", 8.5F, FontStyle.Bold)
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseForeColor = True
        button.Appearance.Options.UseFont = True

        If button Is periodButton Then
            button.ToolTip = "Dövr seçmək üçün klikləyin"
        End If
    End Sub

    ''' <summary>
    ''' Called once from the constructor and again after every PopulateColumns. This restores fonts,
    ''' the footer and AutoWidth = True, which the print and Excel paths switch off.
    ''' </summary>
    Private Sub ConfigureBaseGrid()
        View.OptionsBehavior.Editable = False
        View.OptionsView.ShowGroupPanel = False
        View.OptionsView.ShowIndicator = True
        View.OptionsView.ShowFooter = True
        View.OptionsView.ColumnAutoWidth = True
        View.OptionsPrint.AutoWidth = True
        View.OptionsFind.AlwaysVisible = True
        View.OptionsFind.FindNullPrompt = "Axtarış"
        View.Appearance.HeaderPanel.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        View.Appearance.Row.Font = New Font("Segoe UI", 9.0F, FontStyle.Regular)
        View.Appearance.FooterPanel.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        View.RowHeight = 28
    End Sub

    ''' <summary>
    ''' Each period item builds its range from Date.Today when clicked, not when the menu is built.
    ''' A form left open past midnight therefore still gets the current day.
    ''' </summary>
    Private Sub BuildPeriodMenu()
        periodMenu.ShowImageMargin = False
        periodMenu.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)

        AddPeriodMenuItem("Bu gün", Function() ReportPeriodHelper.Today(Date.Today))
        AddPeriodMenuItem("Bu ay", Function() ReportPeriodHelper.ThisMonth(Date.Today))
        AddPeriodMenuItem("Keçən ay", Function() ReportPeriodHelper.PreviousMonth(Date.Today))
        AddPeriodMenuItem("Bu il", Function() ReportPeriodHelper.ThisYear(Date.Today))
        AddPeriodMenuItem("Bütün dövrlər", Function() ReportPeriodHelper.AllPeriods())

        exportMenu.ShowImageMargin = False
        exportMenu.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)

        Dim pdfItem As New ToolStripMenuItem("PDF çıxar") With {
            .Padding = New Padding(14, 6, 14, 6)
        }
        AddHandler pdfItem.Click, AddressOf ExportToPdf
        Dim excelItem As New ToolStripMenuItem("Excel çıxar") With {
            .Padding = New Padding(14, 6, 14, 6)
        }
        AddHandler excelItem.Click, AddressOf ExportToExcel
        exportMenu.Items.Add(pdfItem)
        exportMenu.Items.Add(excelItem)
    End Sub

    ''' <summary>
    ''' The isLoading check stops a menu click from changing the editors while a load is running.
    ''' The editors are updated before reloading so they always show the range being loaded.
    ''' </summary>
    Private Sub AddPeriodMenuItem(caption As String, rangeFactory As Func(Of ReportDateRange))
        Dim item As New ToolStripMenuItem(caption) With {
            .Padding = New Padding(14, 6, 14, 6)
        }
        AddHandler item.Click,
            Sub()
                If isLoading Then
                    Return
                End If

                Dim newRange = rangeFactory()
                ApplyRangeToEditors(newRange)
                ReloadForRange(newRange)
            End Sub
        periodMenu.Items.Add(item)
    End Sub

    ''' <summary>
    ''' Row 1 of the root layout is 0 high until this is called. A control set earlier is removed
    ''' and disposed, so the form owns the new control and callers must not reuse the old one. A
    ''' negative height is clamped to 0.
    ''' </summary>
    Protected Sub SetOptionsPanel(control As Control, height As Integer)
        If rootLayout Is Nothing OrElse control Is Nothing Then
            Return
        End If

        If optionsPanelControl IsNot Nothing Then
            rootLayout.Controls.Remove(optionsPanelControl)
            optionsPanelControl.Dispose()
        End If

        optionsPanelControl = control
        optionsPanelControl.Dock = DockStyle.Fill
        rootLayout.RowStyles(1).Height = Math.Max(0, height)
        rootLayout.Controls.Add(optionsPanelControl, 0, 1)
    End Sub

    ''' <summary>
    ''' A blank caption is ignored. The width has a floor of 72, so SetApplyButtonCaption("X", 40)
    ''' still gives a 72-pixel button.
    ''' </summary>
    Protected Sub SetApplyButtonCaption(caption As String, Optional width As Integer = 96)
        If String.IsNullOrWhiteSpace(caption) Then
            Return
        End If

        applyButton.Text = caption
        applyButton.Width = Math.Max(72, width)
    End Sub

    Protected Sub SetHeaderFilterPanelVisible(visible As Boolean)
        If headerFilterPanel IsNot Nothing Then
            headerFilterPanel.Visible = visible
        End If
    End Sub

    ''' <summary>
    ''' Hiding means both collapsing row 2 to 0 and hiding the card panel. Showing again restores
    ''' the 72 used in BuildLayout.
    ''' </summary>
    Protected Sub SetSummaryMetricsVisible(visible As Boolean)
        If rootLayout Is Nothing Then
            Return
        End If

        rootLayout.RowStyles(2).Height = If(visible, 72.0F, 0.0F)
        Dim panelControl = rootLayout.GetControlFromPosition(0, 2)
        If panelControl IsNot Nothing Then
            panelControl.Visible = visible
        End If
    End Sub

    Protected Sub SetInsightPanelVisible(visible As Boolean)
        If rootLayout Is Nothing Then
            Return
        End If

        rootLayout.RowStyles(3).Height = If(visible, 58.0F, 0.0F)
        If insightPanel IsNot Nothing Then
            insightPanel.Visible = visible
        End If
    End Sub

    ''' <summary>
    ''' Replaces whatever the host shows, the grid included, inside a suspended layout so the swap
    ''' is laid out once. The removed controls are only removed, not disposed, which is why
    ''' ShowReportGrid can put the same Grid back.
    ''' </summary>
    Protected Sub SetPrimaryContent(control As Control)
        If contentHost Is Nothing OrElse control Is Nothing Then
            Return
        End If

        contentHost.SuspendLayout()
        Try
            contentHost.Controls.Clear()
            control.Dock = DockStyle.Fill
            contentHost.Controls.Add(control)
        Finally
            contentHost.ResumeLayout(True)
        End Try
    End Sub

    Protected Sub ShowReportGrid()
        SetPrimaryContent(Grid)
    End Sub

    ''' <summary>
    ''' The today button loads at once instead of waiting for apply. The period and export buttons
    ''' open their menus just under themselves, aligned to the left edge.
    ''' </summary>
    Private Sub WireEvents()
        AddHandler applyButton.Click, AddressOf ReloadFromCurrentEditors
        AddHandler todayButton.Click,
            Sub()
                Dim newRange = ReportPeriodHelper.Today(Date.Today)
                ApplyRangeToEditors(newRange)
                ReloadForRange(newRange)
            End Sub
        AddHandler periodButton.Click,
            Sub()
                periodMenu.Show(periodButton, 0, periodButton.Height)
            End Sub
        AddHandler exportButton.Click,
            Sub()
                exportMenu.Show(exportButton, 0, exportButton.Height)
            End Sub
        AddHandler printButton.Click, AddressOf PrintButton_Click
        AddHandler detailButton.Click, AddressOf ShowFocusedRowDetail
    End Sub

    ''' <summary>
    ''' A range with no date filter, such as the all-periods range, clears the editors.
    ''' ResolveRangeFromEditors maps empty editors back to AllPeriods, so the round trip keeps the
    ''' meaning.
    ''' </summary>
    Protected Sub ApplyRangeToEditors(range As ReportDateRange)
        currentRange = range

        If range IsNot Nothing AndAlso range.HasDateFilter Then
            dateStart.EditValue = range.StartDate.Value.Date
            dateEnd.EditValue = range.EndDate.Value.Date
            If SupportsTimeFilter Then
                timeStart.EditValue = range.StartDate.Value
                timeEnd.EditValue = range.EndDate.Value
            End If
        Else
            dateStart.EditValue = Nothing
            dateEnd.EditValue = Nothing
            If SupportsTimeFilter Then
                timeStart.EditValue = Nothing
                timeEnd.EditValue = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing after showing a message when start is after end, and callers then skip the
    ''' load. With time editors, an empty start time becomes 00:00:00 and an empty end time
    ''' 23:59:59. For example, date 05.03 with time 09:30 and an end date of 05.03 with an empty
    ''' time gives 09:30:00 to 23:59:59. Without time editors the dates are widened by StartOfDay
    ''' and EndOfDay.
    ''' </summary>
    Private Function ResolveRangeFromEditors() As ReportDateRange
        If dateStart.EditValue Is Nothing OrElse dateEnd.EditValue Is Nothing Then
            Return ReportPeriodHelper.AllPeriods()
        End If

        ' CDate works because the DateEdit holds a Date here. The time part is dropped so only the
        ' time editors, or StartOfDay and EndOfDay, decide the hours.
        Dim startDate As Date = CDate(dateStart.EditValue).Date
        Dim endDate As Date = CDate(dateEnd.EditValue).Date

        If SupportsTimeFilter Then
            Dim startTime As TimeSpan = If(timeStart.EditValue Is Nothing, TimeSpan.Zero, CDate(timeStart.EditValue).TimeOfDay)
            Dim endTime As TimeSpan = If(timeEnd.EditValue Is Nothing, New TimeSpan(23, 59, 59), CDate(timeEnd.EditValue).TimeOfDay)
            startDate = startDate.Add(startTime)
            endDate = endDate.Add(endTime)
        Else
            startDate = ReportPeriodHelper.StartOfDay(startDate)
            endDate = ReportPeriodHelper.EndOfDay(endDate)
        End If

        If startDate > endDate Then
            ShowInfo("Başlanğıc tarix və saat son tarix və saatdan böyük ola bilməz.")
            Return Nothing
        End If

        Return New ReportDateRange(startDate, endDate, "Seçilən dövr")
    End Function

    ''' <summary>
    ''' Clears the result, data, columns, cards and links, so exports see zero rows until the next
    ''' load. A blank status falls back to the subtitle, and a Nothing insight becomes empty text.
    ''' </summary>
    Protected Sub SetIdleState(statusText As String, insightText As String, kind As ModernReportInsightKind)
        currentResult = Nothing
        Grid.DataSource = Nothing
        View.Columns.Clear()
        DisposeMetricCards()
        actionPanel.Controls.Clear()
        statusLabel.Text = If(String.IsNullOrWhiteSpace(statusText), formSubtitle, statusText)
        insightLabel.Text = If(insightText, String.Empty)
        ApplyInsightColor(kind)
    End Sub

    ''' <summary>
    ''' Called with True before the worker starts and with False in the Finally block, so the
    ''' controls are enabled again even after a failed load. The detail button is not disabled here.
    ''' </summary>
    Private Sub SetBusy(value As Boolean)
        Cursor = If(value, Cursors.WaitCursor, Cursors.Default)
        If loadingOverlay IsNot Nothing Then
            loadingOverlay.Visible = value
            If value Then
                loadingOverlay.BringToFront()
            End If
        End If
        applyButton.Enabled = Not value
        todayButton.Enabled = Not value
        periodButton.Enabled = Not value
        exportButton.Enabled = Not value
        printButton.Enabled = Not value
        If optionsPanelControl IsNot Nothing Then
            optionsPanelControl.Enabled = Not value
        End If
    End Sub

    ''' <summary>
    ''' A Nothing result clears the data, status, insight and cards. The action links and the
    ''' insight colour from the previous result are left as they were.
    ''' </summary>
    Private Sub ApplyReportResult(result As ModernReportResult)
        If result Is Nothing Then
            Grid.DataSource = Nothing
            statusLabel.Text = formSubtitle
            insightLabel.Text = String.Empty
            DisposeMetricCards()
            Return
        End If

        ' A blank status from the report falls back to a text built from currentRange.
        statusLabel.Text = If(String.IsNullOrWhiteSpace(result.StatusText), ReportPeriodHelper.BuildReportRangeText(currentRange), result.StatusText)
        insightLabel.Text = result.InsightText
        ApplyInsightColor(result.InsightKind)
        ApplyMetrics(result.Metrics)
        ' The order matters. The columns are rebuilt from the new table, the base options are
        ' reapplied, the derived form configures the columns, and only then are the widths fitted.
        ' The links and the presentation are set last, when the grid already holds its final
        ' columns.
        Grid.DataSource = result.Table
        View.PopulateColumns()
        ConfigureBaseGrid()
        ConfigureResultGrid(View, result.Table)
        View.BestFitColumns()
        ConfigureResultActions(result)
        ConfigureResultPresentation(result)
    End Sub

    ''' <summary>
    ''' Any kind other than Good, Warning or Bad, including Info, gets the blue palette. The same
    ''' four background colours are used for rows in GridView_RowStyle.
    ''' </summary>
    Private Sub ApplyInsightColor(kind As ModernReportInsightKind)
        Select Case kind
            Case ModernReportInsightKind.Good
                insightPanel.BackColor = Color.FromArgb(232, 245, 233)
                insightLabel.ForeColor = Color.FromArgb(27, 94, 32)
            Case ModernReportInsightKind.Warning
                insightPanel.BackColor = Color.FromArgb(255, 248, 225)
                insightLabel.ForeColor = Color.FromArgb(92, 58, 0)
            Case ModernReportInsightKind.Bad
                insightPanel.BackColor = Color.FromArgb(255, 235, 238)
                insightLabel.ForeColor = Color.FromArgb(183, 28, 28)
            Case Else
                insightPanel.BackColor = Color.FromArgb(232, 242, 253)
                insightLabel.ForeColor = Color.FromArgb(21, 101, 192)
        End Select
    End Sub

    ''' <summary>
    ''' At most six cards are shown. With 8 metrics there are 6 columns of 100/6 ≈ 16.67% each, and
    ''' the 7th and 8th are dropped. Nothing or an empty list gives a single blank grey card, so the
    ''' strip never has zero columns.
    ''' </summary>
    Private Sub ApplyMetrics(metrics As IList(Of ReportMetric))
        DisposeMetricCards()
        metricPanel.ColumnStyles.Clear()
        metricPanel.RowStyles.Clear()

        Dim columnCount As Integer = If(metrics Is Nothing OrElse metrics.Count = 0, 1, Math.Min(metrics.Count, 6))
        metricPanel.ColumnCount = columnCount
        metricPanel.RowCount = 1
        metricPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        For i As Integer = 0 To columnCount - 1
            metricPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / columnCount))
            Dim metric = If(metrics IsNot Nothing AndAlso i < metrics.Count, metrics(i), New ReportMetric("", "", Color.Gray))
            metricPanel.Controls.Add(New ReportMetricItem(metric), i, 0)
        Next
    End Sub

    Private Sub DisposeMetricCards()
        Dim oldCards As List(Of Control) = metricPanel.Controls.Cast(Of Control)().ToList()
        metricPanel.Controls.Clear()
        For Each card In oldCards
            Dim ownFonts As List(Of Font) = card.Controls.OfType(Of Label)().Select(Function(l) l.Font).ToList()
            card.Dispose()
            For Each ownFont In ownFonts
                ownFont.Dispose()
            Next
        Next
    End Sub

    ''' <summary>
    ''' The detail button is always re-added first, so overrides cannot lose it. Links that are
    ''' Nothing or have a blank caption are skipped. Each handler captures its own loop variable, so
    ''' every label runs its own OnClick.
    ''' </summary>
    Protected Sub SetActionLinks(ParamArray links() As ReportActionLink)
        actionPanel.Controls.Clear()
        actionPanel.Controls.Add(detailButton)

        If links Is Nothing Then
            Return
        End If

        For Each actionLink In links
            If actionLink Is Nothing OrElse String.IsNullOrWhiteSpace(actionLink.Caption) Then
                Continue For
            End If

            Dim linkLabel As New LinkLabel() With {
                .AutoSize = True,
                .Text = actionLink.Caption,
                .LinkColor = Color.FromArgb(0, 93, 180),
                .ActiveLinkColor = Color.FromArgb(198, 40, 40),
                .VisitedLinkColor = Color.FromArgb(0, 93, 180),
                .Font = New Font("Segoe UI", 8.75F, FontStyle.Bold),
                .Margin = New Padding(10, 0, 0, 0),
                .TextAlign = ContentAlignment.MiddleLeft
            }
            AddHandler linkLabel.LinkClicked,
                Sub()
                    actionLink.OnClick.Invoke()
                End Sub
            actionPanel.Controls.Add(linkLabel)
        Next
    End Sub

    Private Sub ConfigureDetailButton()
        detailButton.Text = "İzah / Detal"
        detailButton.Width = 112
        detailButton.Height = 28
        detailButton.Margin = New Padding(0, 0, 14, 0)
        detailButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        detailButton.ToolTip = "Seçili sətrin sadə izahını açır. Sətirə iki dəfə klikləməklə də açmaq olar."
        detailButton.Appearance.BackColor = Color.FromArgb(255, 193, 7)
        detailButton.Appearance.ForeColor = Color.FromArgb(40, 40, 40)
        detailButton.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        detailButton.Appearance.Options.UseBackColor = True
        detailButton.Appearance.Options.UseForeColor = True
        detailButton.Appearance.Options.UseFont = True
    End Sub

    ''' <summary>
    ''' Nothing is treated as an empty filter string, which removes the filter. The status is
    ''' changed only when a non-blank text is given.
    ''' </summary>
    Protected Sub ApplyGridFilter(filterExpression As String, statusText As String)
        View.ActiveFilterString = If(filterExpression, String.Empty)
        If Not String.IsNullOrWhiteSpace(statusText) Then
            statusLabel.Text = statusText
        End If
    End Sub

    Protected Sub ClearGridFilter(Optional statusText As String = Nothing)
        View.ActiveFilter.Clear()
        View.ActiveFilterString = String.Empty
        If Not String.IsNullOrWhiteSpace(statusText) Then
            statusLabel.Text = statusText
        End If
    End Sub

    Protected Sub HideColumn(fieldName As String)
        Dim col As GridColumn = View.Columns.ColumnByFieldName(fieldName)
        If col IsNot Nothing Then
            col.Visible = False
        End If
    End Sub

    Protected Sub ConfigureTextColumn(fieldName As String, caption As String, visibleIndex As Integer, width As Integer)
        Dim col As GridColumn = View.Columns.ColumnByFieldName(fieldName)
        If col Is Nothing Then
            Return
        End If

        col.Caption = caption
        col.Visible = True
        col.VisibleIndex = visibleIndex
        col.Width = width
    End Sub

    ''' <summary>
    ''' Summary.Clear runs before the optional Sum is added, so calling this twice on the same
    ''' column never stacks two footer totals. The footer is visible because ConfigureBaseGrid turns
    ''' ShowFooter on.
    ''' </summary>
    Protected Sub ConfigureMoneyColumn(fieldName As String, caption As String, visibleIndex As Integer, width As Integer, Optional includeSummary As Boolean = True)
        Dim col As GridColumn = View.Columns.ColumnByFieldName(fieldName)
        If col Is Nothing Then
            Return
        End If

        col.Caption = caption
        col.Visible = True
        col.VisibleIndex = visibleIndex
        col.Width = width
        col.DisplayFormat.FormatType = FormatType.Numeric
        col.DisplayFormat.FormatString = "n2"
        col.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
        col.AppearanceHeader.Options.UseTextOptions = True
        col.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
        col.Summary.Clear()
        If includeSummary Then
            col.Summary.Add(New GridColumnSummaryItem(SummaryItemType.Sum, fieldName, "{0:n2}"))
        End If
    End Sub

    ''' <summary>
    ''' Unlike money columns, the header alignment and footer summary are left alone. Pass a format
    ''' such as "n0" for whole numbers.
    ''' </summary>
    Protected Sub ConfigureNumberColumn(fieldName As String, caption As String, visibleIndex As Integer, width As Integer, Optional format As String = "n2")
        Dim col As GridColumn = View.Columns.ColumnByFieldName(fieldName)
        If col Is Nothing Then
            Return
        End If

        col.Caption = caption
        col.Visible = True
        col.VisibleIndex = visibleIndex
        col.Width = width
        col.DisplayFormat.FormatType = FormatType.Numeric
        col.DisplayFormat.FormatString = format
        col.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
    End Sub

    ''' <summary>
    ''' Called from GridView_RowCellStyle for data rows only, after the row colour from
    ''' GridView_RowStyle has been chosen, so a cell setting made here is applied on top of the row
    ''' colour.
    ''' </summary>
    Protected Overridable Sub CustomizeRowCellStyle(view As GridView, e As RowCellStyleEventArgs)
    End Sub

    ''' <summary>
    ''' The first non-blank value among the explanation columns becomes the heading section. Every
    ''' visible column is then listed in on-screen order, with null and DBNull shown as empty.
    ''' </summary>
    Protected Overridable Function BuildRowDetailText(row As DataRow) As String
        If row Is Nothing Then
            Return String.Empty
        End If

        Dim sb As New StringBuilder()
        Dim explanation As String = FirstExistingText(row, "HesabIzah", "Izah", "Sebeb", "Sadə izah", "Sade izah")
        If Not String.IsNullOrWhiteSpace(explanation) Then
            sb.AppendLine("Əsas izah")
            sb.AppendLine(explanation)
            sb.AppendLine()
        End If

        sb.AppendLine("Sətirdə görünən məlumatlar")
        For Each col In View.Columns.Cast(Of GridColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex)
            Dim value As Object = row(col.FieldName)
            Dim text As String = If(value Is Nothing OrElse value Is DBNull.Value, "", FormatRowDetailValue(value))
            sb.AppendLine($"{col.Caption}: {text}")
        Next

        Return sb.ToString().Trim()
    End Function

    ''' <summary>
    ''' Picks the first non-blank value from the listed name-like columns and uses a fixed caption
    ''' when none has text.
    ''' </summary>
    Protected Overridable Function BuildRowDetailTitle(row As DataRow) As String
        Dim title As String = FirstExistingText(row, "CariDisplay", "Tedarukcu", "Gosterici", "MehsulAdi", "QaimeCari", "Bolme")
        Return If(String.IsNullOrWhiteSpace(title), "Sətir detalı", title)
    End Function

    ''' <summary>
    ''' The custom output takes priority and is tried even when the grid is empty. The grid path
    ''' turns AutoWidth off so the preview keeps the grid's column widths. The next
    ''' ConfigureBaseGrid turns it back on.
    ''' </summary>
    Private Sub PrintButton_Click(sender As Object, e As EventArgs)
        If Not allowPrint Then
            Return
        End If

        If CanHandleCustomOutput(ModernReportOutputKind.PrintPreview) Then
            Try
                HandleCustomOutput(ModernReportOutputKind.PrintPreview, String.Empty)
            Catch ex As Exception
                ShowInfo("Çap görünüşü hazırlanmadı: " & ex.Message)
            End Try
        ElseIf View.RowCount = 0 Then
            ShowInfo("Çap etmək üçün məlumat yoxdur.")
        Else
            View.OptionsPrint.AutoWidth = False
            View.ShowPrintPreview()
        End If
    End Sub

    ''' <summary>
    ''' The empty check is skipped when a custom PDF handler exists, because that handler may not
    ''' use the grid rows. A cancelled save dialog returns an empty path and ends the export
    ''' quietly.
    ''' </summary>
    Private Sub ExportToPdf()
        If View.RowCount = 0 AndAlso Not CanHandleCustomOutput(ModernReportOutputKind.Pdf) Then
            ShowInfo("PDF yaratmaq üçün məlumat yoxdur.")
            Return
        End If

        Dim filePath As String = AskFilePath("PDF faylı (*.pdf)|*.pdf", formTitle & " PDF kimi saxla", "pdf")
        If String.IsNullOrWhiteSpace(filePath) Then
            Return
        End If

        Try
            If CanHandleCustomOutput(ModernReportOutputKind.Pdf) Then
                HandleCustomOutput(ModernReportOutputKind.Pdf, filePath)
                ShowInfo("PDF hazırlandı: " & filePath)
                Return
            End If

            ' The grid is printed through a component link so the page header from
            ' BuildHeaderFooter can be added. Both Using blocks release the printing objects even
            ' when the export throws.
            Using printSystem As New PrintingSystem()
                Using link As New PrintableComponentLink(printSystem)
                    link.Component = Grid
                    link.PageHeaderFooter = BuildHeaderFooter()
                    link.CreateDocument()
                    link.ExportToPdf(filePath)
                End Using
            End Using
            ShowInfo("PDF hazırlandı: " & filePath)
        Catch ex As Exception
            ShowInfo("PDF hazırlanmadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same order as the PDF export. The only grid-specific step is turning AutoWidth
    ''' off, so the sheet keeps the on-screen column widths.
    ''' </summary>
    Private Sub ExportToExcel()
        If View.RowCount = 0 AndAlso Not CanHandleCustomOutput(ModernReportOutputKind.Excel) Then
            ShowInfo("Excel yaratmaq üçün məlumat yoxdur.")
            Return
        End If

        Dim filePath As String = AskFilePath("Excel faylı (*.xlsx)|*.xlsx", formTitle & " Excel kimi saxla", "xlsx")
        If String.IsNullOrWhiteSpace(filePath) Then
            Return
        End If

        Try
            If CanHandleCustomOutput(ModernReportOutputKind.Excel) Then
                HandleCustomOutput(ModernReportOutputKind.Excel, filePath)
                ShowInfo("Excel hazırlandı: " & filePath)
                Return
            End If

            View.OptionsPrint.AutoWidth = False
            View.ExportToXlsx(filePath)
            ShowInfo("Excel hazırlandı: " & filePath)
        Catch ex As Exception
            ShowInfo("Excel hazırlanmadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Three header slots: the form title, the range text (empty if no range is loaded yet) and the
    ''' time of export. There is no footer area.
    ''' </summary>
    Private Function BuildHeaderFooter() As PageHeaderFooter
        Dim headerArea As New PageHeaderArea()
        headerArea.Content.Add(formTitle)
        headerArea.Content.Add(If(currentRange Is Nothing, "", ReportPeriodHelper.BuildReportRangeText(currentRange)))
        headerArea.Content.Add(Date.Now.ToString("dd.MM.yyyy HH:mm", CultureInfo.CurrentCulture))
        headerArea.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        headerArea.LineAlignment = BrickAlignment.Near
        Return New PageHeaderFooter(headerArea, Nothing)
    End Function

    ''' <summary>
    ''' Returns an empty string when the dialog is cancelled. Both export handlers treat that as
    ''' abort.
    ''' </summary>
    Private Function AskFilePath(filter As String, title As String, extension As String) As String
        Using dialog As New SaveFileDialog()
            dialog.Filter = filter
            dialog.Title = title
            dialog.FileName = BuildReportFileBaseName(extension)
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                Return dialog.FileName
            End If
        End Using
        Return String.Empty
    End Function

    ''' <summary>
    ''' Spaces become underscores, and the listed letters with diacritics are replaced by plain
    ''' letters. For example, a title "Satış hesabatı" becomes "Satis_hesabati". Dated ranges add
    ''' the start and end as yyyyMMdd, and ranges with no date filter add a fixed suffix instead.
    ''' </summary>
    Private Function BuildReportFileBaseName(extension As String) As String
        Dim baseName As String = formTitle.Replace(" ", "_").Replace("ə", "e").Replace("Ə", "E").Replace("ı", "i").Replace("İ", "I").Replace("ö", "o").Replace("Ö", "O").Replace("ü", "u").Replace("Ü", "U").Replace("ğ", "g").Replace("Ğ", "G").Replace("ç", "c").Replace("Ç", "C").Replace("ş", "s").Replace("Ş", "S")
        If currentRange Is Nothing OrElse Not currentRange.HasDateFilter Then
            Return baseName & "_Butun_Dovrler." & extension
        End If

        Return baseName & "_" & currentRange.StartDate.Value.ToString("yyyyMMdd") & "_" & currentRange.EndDate.Value.ToString("yyyyMMdd") & "." & extension
    End Function

    ''' <summary>
    ''' Negative handles, such as group and special rows, are skipped. Rows are coloured only when
    ''' the table has a ReportRowKind column. The text must match a case exactly; any other value
    ''' keeps the default row look.
    ''' </summary>
    Private Sub GridView_RowStyle(sender As Object, e As RowStyleEventArgs)
        If e.RowHandle < 0 Then
            Return
        End If

        Dim senderView As GridView = CType(sender, GridView)
        Dim kindColumn As GridColumn = senderView.Columns.ColumnByFieldName("ReportRowKind")
        If kindColumn Is Nothing Then
            Return
        End If

        Dim kind As String = Convert.ToString(senderView.GetRowCellValue(e.RowHandle, kindColumn), CultureInfo.CurrentCulture)
        Select Case kind
            Case "Good"
                e.Appearance.BackColor = Color.FromArgb(232, 245, 233)
            Case "Warning"
                e.Appearance.BackColor = Color.FromArgb(255, 248, 225)
            Case "Bad"
                e.Appearance.BackColor = Color.FromArgb(255, 235, 238)
            Case "Info"
                e.Appearance.BackColor = Color.FromArgb(232, 242, 253)
        End Select
    End Sub

    Private Sub GridView_RowCellStyle(sender As Object, e As RowCellStyleEventArgs)
        If e.RowHandle < 0 Then
            Return
        End If

        CustomizeRowCellStyle(CType(sender, GridView), e)
    End Sub

    ''' <summary>
    ''' Single clicks are ignored, so only a double click on a data row opens the detail.
    ''' </summary>
    Private Sub GridView_RowClick(sender As Object, e As RowClickEventArgs)
        If e.RowHandle < 0 OrElse e.Clicks < 2 Then
            Return
        End If

        ShowRowDetail(e.RowHandle)
    End Sub

    ''' <summary>
    ''' Only Enter on a focused data row is handled. Setting Handled stops the grid from also acting
    ''' on the key.
    ''' </summary>
    Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode <> Keys.Return Then
            Return
        End If

        If View.FocusedRowHandle < 0 Then
            Return
        End If

        e.Handled = True
        ShowRowDetail(View.FocusedRowHandle)
    End Sub

    Private Sub ShowFocusedRowDetail()
        If View.FocusedRowHandle < 0 Then
            ShowInfo("Detal üçün əvvəlcə cədvəldə bir sətir seçin.")
        Else
            ShowRowDetail(View.FocusedRowHandle)
        End If
    End Sub

    ''' <summary>
    ''' The first list matches the title columns of BuildRowDetailTitle, and the second the
    ''' explanation columns of BuildRowDetailText plus DetailText. This keeps the dialog consistent
    ''' with those overridable methods. The range text is passed as context.
    ''' </summary>
    Private Sub ShowRowDetail(rowHandle As Integer)
        ModernGridDetailDialog.Show(Me, formTitle, View, rowHandle,
            New String() {"CariDisplay", "Tedarukcu", "Gosterici", "MehsulAdi", "QaimeCari", "Bolme"},
            New String() {"DetailText", "HesabIzah", "Izah", "Sebeb", "Sadə izah", "Sade izah"},
            BuildDetailContextText())
    End Sub

    Private Function BuildDetailContextText() As String
        If currentRange Is Nothing Then
            Return String.Empty
        End If

        Return ReportPeriodHelper.BuildReportRangeText(currentRange) & " üzrə baxırsınız."
    End Function

    ''' <summary>
    ''' Grid rows bound to a DataTable come back as DataRowView. A direct DataRow is also accepted,
    ''' and any other row object gives Nothing.
    ''' </summary>
    Private Function GetDataRowForDetail(rowHandle As Integer) As DataRow
        Dim rowObject As Object = View.GetRow(rowHandle)
        Dim rowView As DataRowView = TryCast(rowObject, DataRowView)
        If rowView IsNot Nothing Then
            Return rowView.Row
        End If

        Return TryCast(rowObject, DataRow)
    End Function

    ''' <summary>
    ''' The subtitle only changes wording depending on whether an explanation text exists. The title
    ''' label is docked last so it sits above the subtitle.
    ''' </summary>
    Private Function CreateDetailHeader(title As String, explanation As String) As Control
        Dim header As New ReportGradientPanel() With {
            .Dock = DockStyle.Fill,
            .StartColor = Color.FromArgb(20, 103, 210),
            .EndColor = Color.FromArgb(0, 178, 169),
            .Padding = New Padding(22, 16, 22, 12)
        }

        Dim titleText As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 34,
            .Text = title,
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 17.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }

        Dim subtitle As String = If(String.IsNullOrWhiteSpace(explanation), "Bu sətirdə görünən məlumatların oxunaqlı açıqlaması.", "Aşağıda bu sətirin hesabı və bütün görünən göstəriciləri var.")
        Dim subtitleLabel As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 30,
            .Text = subtitle,
            .ForeColor = Color.FromArgb(224, 247, 250),
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Regular),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }

        header.Controls.Add(subtitleLabel)
        header.Controls.Add(titleText)
        Return header
    End Function

    ''' <summary>
    ''' AutoSize together with the 820-pixel MaximumSize lets long explanations wrap and grow the
    ''' panel downwards instead of running off to the right.
    ''' </summary>
    Private Function CreateExplanationPanel(explanation As String) As Control
        Dim pnl As New Panel() With {
            .Dock = DockStyle.Top,
            .AutoSize = True,
            .BackColor = Color.White,
            .Padding = New Padding(16, 12, 16, 14),
            .Margin = New Padding(0, 0, 0, 10)
        }

        Dim accent As New Panel() With {
            .Dock = DockStyle.Left,
            .Width = 5,
            .BackColor = Color.FromArgb(30, 136, 229)
        }

        Dim captionLabel As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 24,
            .Text = "Hesabın sadə izahı",
            .ForeColor = Color.FromArgb(30, 64, 175),
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim explanationLabel As New Label() With {
            .Dock = DockStyle.Top,
            .AutoSize = True,
            .MaximumSize = New Size(820, 0),
            .Text = explanation,
            .ForeColor = Color.FromArgb(31, 41, 55),
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Regular),
            .TextAlign = ContentAlignment.TopLeft,
            .Padding = New Padding(0, 4, 0, 0)
        }

        pnl.Controls.Add(explanationLabel)
        pnl.Controls.Add(captionLabel)
        pnl.Controls.Add(accent)
        Return pnl
    End Function

    ''' <summary>
    ''' Number-like values get a larger 13-point font than text values. Long values are cut with an
    ''' ellipsis because the card has a fixed 390×78 size.
    ''' </summary>
    Private Function CreateDetailItemCard(item As RowDetailItem) As Control
        Dim card As New Panel() With {
            .Width = 390,
            .Height = 78,
            .BackColor = Color.White,
            .Padding = New Padding(12, 9, 12, 8),
            .Margin = New Padding(0, 0, 12, 12)
        }

        Dim captionLabel As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 22,
            .Text = item.Caption,
            .ForeColor = Color.FromArgb(71, 85, 105),
            .Font = New Font("Segoe UI", 8.75F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }

        Dim valueLabel As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = item.Value,
            .ForeColor = Color.FromArgb(17, 24, 39),
            .Font = New Font("Segoe UI", If(item.IsMoneyOrNumber, 13.0F, 10.75F), FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }

        card.Controls.Add(valueLabel)
        card.Controls.Add(captionLabel)
        Return card
    End Function

    ''' <summary>
    ''' Explanation columns are left out, because they are shown separately. The remaining visible
    ''' columns become cards in on-screen order. IsMoneyOrNumber is tested on the raw value, so
    ''' DBNull is never counted as numeric.
    ''' </summary>
    Private Function BuildRowDetailItems(row As DataRow) As List(Of RowDetailItem)
        Dim items As New List(Of RowDetailItem)()
        For Each col In View.Columns.Cast(Of GridColumn).Where(Function(c) c.Visible AndAlso Not IsDetailExplanationColumn(c.FieldName)).OrderBy(Function(c) c.VisibleIndex)
            Dim value As Object = row(col.FieldName)
            items.Add(New RowDetailItem() With {
                .Caption = col.Caption,
                .Value = If(value Is Nothing OrElse value Is DBNull.Value, "", FormatRowDetailValue(value)),
                .IsMoneyOrNumber = IsNumericValue(value)
            })
        Next
        Return items
    End Function

    ''' <summary>
    ''' The comparison ignores case and covers only these three names. Other explanation-like names
    ''' used elsewhere, such as DetailText, would still appear as cards.
    ''' </summary>
    Private Shared Function IsDetailExplanationColumn(fieldName As String) As Boolean
        Return String.Equals(fieldName, "HesabIzah", StringComparison.OrdinalIgnoreCase) OrElse
            String.Equals(fieldName, "Izah", StringComparison.OrdinalIgnoreCase) OrElse
            String.Equals(fieldName, "Sebeb", StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function IsNumericValue(value As Object) As Boolean
        Return TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Integer OrElse TypeOf value Is Long
    End Function

    ''' <summary>
    ''' Missing columns, nulls and values that are blank after trimming are all skipped. Empty is
    ''' returned only when no listed column has text, so callers can use IsNullOrWhiteSpace to fall
    ''' back.
    ''' </summary>
    Private Shared Function FirstExistingText(row As DataRow, ParamArray columnNames() As String) As String
        For Each columnName In columnNames
            If row.Table.Columns.Contains(columnName) AndAlso Not row.IsNull(columnName) Then
                Dim text As String = Convert.ToString(row(columnName), CultureInfo.CurrentCulture).Trim()
                If text.Length > 0 Then
                    Return text
                End If
            End If
        Next
        Return String.Empty
    End Function

    ''' <summary>
    ''' Floating and decimal values always get two decimals in the current culture; for example
    ''' 1234.5 shows as 1,234.50 under en-US. Dates include hours and minutes. Integers go through
    ''' Convert.ToString, so they show no group separators.
    ''' </summary>
    Private Shared Function FormatRowDetailValue(value As Object) As String
        If TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single Then
            Return Convert.ToDecimal(value).ToString("n2", CultureInfo.CurrentCulture)
        ElseIf TypeOf value Is Date Then
            Return DirectCast(value, Date).ToString("dd.MM.yyyy HH:mm", CultureInfo.CurrentCulture)
        Else
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End If
    End Function

    Private Sub ShowInfo(message As String)
        MessageBox.Show(Me, message, formTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Class RowDetailItem
        Public Property Caption As String
        Public Property Value As String
        Public Property IsMoneyOrNumber As Boolean
    End Class

    ''' <summary>
    ''' OnPaint fills the whole client area with a left-to-right gradient and does not call the base
    ''' painting. The child labels must be transparent or have their own colour for the gradient to
    ''' show behind them.
    ''' </summary>
    Private Class ReportGradientPanel
        Inherits Panel

        Public Sub New()
            StartColor = Color.FromArgb(20, 103, 210)
            EndColor = Color.FromArgb(0, 178, 169)
        End Sub

        Public Property StartColor As Color
        Public Property EndColor As Color

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using brush As New Drawing2D.LinearGradientBrush(ClientRectangle, StartColor, EndColor, Drawing2D.LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' One card per metric. The value is added first, with Fill, so it takes the space left after
    ''' the top title and the 4-pixel left accent bar are docked.
    ''' </summary>
    Private Class ReportMetricItem
        Inherits Panel

        Public Sub New(metric As ReportMetric)
            Dock = DockStyle.Fill
            BackColor = Color.White
            Margin = New Padding(0)
            Padding = New Padding(14, 8, 10, 6)

            Dim accent As New Panel() With {
                .Dock = DockStyle.Left,
                .Width = 4,
                .BackColor = metric.AccentColor
            }

            Dim title As New Label() With {
                .Dock = DockStyle.Top,
                .Height = 22,
                .Text = metric.Title,
                .ForeColor = Color.FromArgb(71, 85, 105),
                .Font = New Font("Segoe UI", 8.25F, FontStyle.Bold),
                .TextAlign = ContentAlignment.MiddleLeft,
                .AutoEllipsis = True
            }

            Dim value As New Label() With {
                .Dock = DockStyle.Fill,
                .Text = metric.Value,
                .ForeColor = Color.FromArgb(31, 41, 55),
                .Font = New Font("Segoe UI", 14.0F, FontStyle.Bold),
                .TextAlign = ContentAlignment.MiddleLeft,
                .AutoEllipsis = True
            }

            Controls.Add(value)
            Controls.Add(title)
            Controls.Add(accent)
        End Sub
    End Class

    ''' <summary>
    ''' Async Sub so it can be a Click handler. The isLoading check runs before the editors are
    ''' read, so a click during a load shows no range error and changes nothing.
    ''' </summary>
    Protected Async Sub ReloadFromCurrentEditors()
        If isLoading Then
            Return
        End If

        Dim newRange = ResolveRangeFromEditors()
        If newRange Is Nothing Then
            Return
        End If

        Await LoadResolvedRangeAsync(newRange)
    End Sub

    ''' <summary>
    ''' Used by the period menu and the today button after they have already written the range to
    ''' the editors.
    ''' </summary>
    Private Async Sub ReloadForRange(range As ReportDateRange)
        If isLoading OrElse range Is Nothing Then
            Return
        End If

        Await LoadResolvedRangeAsync(range)
    End Sub

    ''' <summary>
    ''' Everything before the Await runs on the UI thread. Only LoadReportData runs on the worker,
    ''' and the code after the Await returns to the UI thread, so applying the result may touch
    ''' controls. The Finally block always clears isLoading and the busy state, even when the load
    ''' throws.
    ''' </summary>
    Private Async Function LoadResolvedRangeAsync(range As ReportDateRange) As Task
        Try
            isLoading = True
            SetBusy(True)
            ' currentRange is set before loading, so the status text fallback in ApplyReportResult
            ' describes the range just loaded.
            currentRange = range
            statusLabel.Text = "Hesabat hazırlanır..."
            BeforeLoadReportData(range)

            Dim report = Await Task.Run(Function() LoadReportData(range))

            currentResult = report
            ApplyReportResult(report)
        Catch ex As Exception
            ShowInfo("Hesabat yüklənmədi: " & ex.Message)
        Finally
            isLoading = False
            SetBusy(False)
        End Try
    End Function
End Class

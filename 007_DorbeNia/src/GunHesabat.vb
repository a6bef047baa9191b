Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

Public Class GunHesabat
    Inherits ModernReportGridForm

    ''' <summary>
    ''' Picks what fills the main area. Cards shows the dashboard control. Details shows the base
    ''' form's report grid.
    ''' </summary>
    Private Enum GunHesabatViewMode
        Cards
        Details
    End Enum

    ''' <summary>
    ''' One dashboard instance is made and kept for the form's life. Each load rebinds it in
    ''' ConfigureResultPresentation rather than replacing it.
    ''' </summary>
    Private ReadOnly dashboard As New GunHesabatDashboard()
    Private ReadOnly cardsButton As New Button()
    Private ReadOnly detailsButton As New Button()
    ''' <summary>
    ''' Outlives reloads. ConfigureResultPresentation reapplies it after every bind, and
    ''' CanHandleCustomOutput reads it to decide whether card export is offered.
    ''' </summary>
    Private currentViewMode As GunHesabatViewMode = GunHesabatViewMode.Cards

    Public Sub New()
        MyBase.New("Gün Hesabatı", "Satış, kampaniya, alış, ödəniş, xərc, kassa, cari və depo nəticəsi bir ekranda", True)
        ' The base form's own metric strip and insight panel are hidden, although LoadReportData
        ' still fills Metrics and InsightText on the result.
        SetSummaryMetricsVisible(False)
        SetInsightPanelVisible(False)
        SetOptionsPanel(CreateViewSwitcher(), 50)
        ' Runs after the switcher is built so both buttons get their selected and unselected
        ' styling. Until the first load, the dashboard is shown without data.
        SetViewMode(GunHesabatViewMode.Cards)
    End Sub

    Protected Overrides Function GetInitialRange() As ReportDateRange
        ' The report opens on today's range, and SupportsTimeFilter lets the user change it
        ' afterwards.
        Return ReportPeriodHelper.Today(Date.Today)
    End Function

    Protected Overrides ReadOnly Property SupportsTimeFilter As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Function LoadReportData(range As ReportDateRange) As ModernReportResult
        ' Everything comes from one service call. data.Rows feeds the grid, data itself becomes
        ' PresentationData for the dashboard, and data.Summary drives the status line, insight and
        ' metrics.
        Dim data = GunHesabatReportService.Load(range)
        Dim summary = data.Summary
        Dim result As New ModernReportResult With {
            .Table = data.Rows,
            .StatusText = String.Format("{0} üzrə nəticələr", ReportPeriodHelper.BuildReportRangeText(data.Range)),
            .InsightText = summary.StatusTitle & ": " & summary.StatusText,
            .InsightKind = ResolveInsightKind(summary),
            .PresentationData = data
        }

        ' Every metric except the margin goes through Money. The margin is shown as a two-decimal
        ' percentage under the current culture, so 12.5 becomes "12.50 %" in an en-US culture.
        result.Metrics.Add(New ReportMetric("Net satış", Money(summary.NetSales), Color.FromArgb(0, 150, 136)))
        result.Metrics.Add(New ReportMetric("Xərcdən sonra qazanc", Money(summary.ProfitAfterExpense), Color.FromArgb(30, 136, 229)))
        result.Metrics.Add(New ReportMetric("Qazanc faizi", summary.ProfitMargin.ToString("n2") & " %", Color.FromArgb(142, 68, 173)))
        result.Metrics.Add(New ReportMetric("Sair xərc", Money(summary.ExpenseTotal), Color.FromArgb(245, 124, 0)))
        result.Metrics.Add(New ReportMetric("Bizə borcludurlar", Money(summary.ReceivableTotal), Color.FromArgb(46, 125, 50)))
        result.Metrics.Add(New ReportMetric("Biz borcluyuq", Money(summary.PayableTotal), Color.FromArgb(198, 40, 40)))
        Return result
    End Function

    Protected Overrides Sub ConfigureResultGrid(view As GridView, table As DataTable)
        view.OptionsView.ShowFooter = False
        view.OptionsView.ShowAutoFilterRow = True
        view.RowHeight = 32
        view.Appearance.Row.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        view.Appearance.HeaderPanel.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)

        ' These columns stay in the table for other uses but are kept out of the grid. Only the
        ' four columns below are visible, ordered by their index argument from 0 to 3.
        HideColumn("Sira")
        HideColumn("DetailText")
        HideColumn("ReportPeriodText")
        HideColumn("ReportRowKind")
        HideColumn("ReportGroup")
        HideColumn("Izah")
        ConfigureTextColumn("Bolme", "Bölmə", 0, 150)
        ConfigureTextColumn("Gosterici", "Göstərici", 1, 340)
        ConfigureMoneyColumn("Mebleg", "Məbləğ", 2, 160, False)
        ConfigureTextColumn("Elave", "Qısa qeyd", 3, 420)
    End Sub

    Protected Overrides Sub ConfigureResultActions(result As ModernReportResult)
        ' Passes an empty array, so this report shows no action links.
        SetActionLinks(New ReportActionLink() {})
    End Sub

    Protected Overrides Sub ConfigureResultPresentation(result As ModernReportResult)
        ' TryCast leaves data as Nothing when PresentationData is not GunHesabatReportData, and
        ' that Nothing goes to Bind unchanged.
        Dim data = TryCast(result.PresentationData, GunHesabatReportData)
        dashboard.Bind(data)
        ' Reapplying the stored mode keeps the user's chosen view after a reload. It also re-shows
        ' the dashboard now that it has fresh data.
        SetViewMode(currentViewMode)
    End Sub

    Protected Overrides Function CanHandleCustomOutput(kind As ModernReportOutputKind) As Boolean
        ' Card export is claimed only in Cards mode, with a bound presentation that has cards. In
        ' Details mode, or with no cards, this returns False.
        Return currentViewMode = GunHesabatViewMode.Cards AndAlso dashboard.Presentation IsNot Nothing AndAlso dashboard.Presentation.HasCards
    End Function

    Protected Overrides Sub HandleCustomOutput(kind As ModernReportOutputKind, filePath As String)
        ' Relies on CanHandleCustomOutput having already checked that Presentation is not Nothing.
        ' The form itself is passed as the last argument.
        GunHesabatCardReportService.CreateOutput(kind, dashboard.Presentation, filePath, Me)
    End Sub

    Private Function CreateViewSwitcher() As Control
        Dim shell As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(12, 6, 12, 6),
            .Margin = New Padding(0, 0, 0, 8)
        }

        Dim titleLabel As New Label With {
            .Dock = DockStyle.Left,
            .Width = 320,
            .Text = "Görünüş",
            .ForeColor = Color.FromArgb(51, 65, 85),
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        ConfigureViewButton(cardsButton, "Kart görünüşü")
        ConfigureViewButton(detailsButton, "Ətraflı cədvəl")
        ' A click only calls SetViewMode. No data is reloaded; the shown control is simply
        ' swapped.
        AddHandler cardsButton.Click, Sub() SetViewMode(GunHesabatViewMode.Cards)
        AddHandler detailsButton.Click, Sub() SetViewMode(GunHesabatViewMode.Details)

        Dim buttonRow As New FlowLayoutPanel With {
            .Dock = DockStyle.Right,
            .Width = 350,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = False,
            .BackColor = Color.White,
            .Padding = New Padding(0)
        }
        buttonRow.Controls.Add(cardsButton)
        buttonRow.Controls.Add(detailsButton)

        shell.Controls.Add(buttonRow)
        shell.Controls.Add(titleLabel)
        Return shell
    End Function

    Private Shared Sub ConfigureViewButton(button As Button, caption As String)
        button.Text = caption
        button.Width = 164
        button.Height = 34
        button.Margin = New Padding(0, 0, 8, 0)
        button.FlatStyle = FlatStyle.Flat
        button.FlatAppearance.BorderSize = 1
        button.Cursor = Cursors.Hand
        button.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
    End Sub

    Private Sub SetViewMode(mode As GunHesabatViewMode)
        currentViewMode = mode
        ' One flag styles both buttons, so exactly one of them always looks selected.
        Dim isCards = mode = GunHesabatViewMode.Cards
        ApplyViewButtonState(cardsButton, isCards)
        ApplyViewButtonState(detailsButton, Not isCards)
        If isCards Then
            SetPrimaryContent(dashboard)
        Else
            ShowReportGrid()
        End If
    End Sub

    Private Shared Sub ApplyViewButtonState(button As Button, selected As Boolean)
        button.BackColor = If(selected, Color.FromArgb(13, 99, 200), Color.White)
        button.ForeColor = If(selected, Color.White, Color.FromArgb(51, 65, 85))
        button.FlatAppearance.BorderColor = If(selected, Color.FromArgb(13, 99, 200), Color.FromArgb(203, 213, 225))
    End Sub

    ''' <summary>
    ''' Rules are checked in order and the first match wins. For example, ProfitAfterExpense of -50
    ''' returns Bad before the margin is even checked, and ProfitAfterExpense of 30 with
    ''' ProfitMargin 3 returns Warning.
    ''' </summary>
    Private Shared Function ResolveInsightKind(summary As GunHesabatSummary) As ModernReportInsightKind
        If summary.ProfitAfterExpense < 0 Then
            Return ModernReportInsightKind.Bad
        End If

        ' A margin of exactly 0 or exactly 5 is not caught by this rule and falls through to the
        ' next check.
        If summary.ProfitMargin > 0 AndAlso summary.ProfitMargin < 5 Then
            Return ModernReportInsightKind.Warning
        End If

        ' Warns when there are no sales, or when expenses equal or exceed a positive gross profit.
        ' Because of the GrossProfit > 0 guard, a zero or negative gross profit never triggers the
        ' expense comparison on its own.
        If summary.NetSales <= 0 OrElse (summary.ExpenseTotal >= summary.GrossProfit AndAlso summary.GrossProfit > 0) Then
            Return ModernReportInsightKind.Warning
        End If

        Return ModernReportInsightKind.Good
    End Function

    Private Shared Function Money(value As Decimal) As String
        ' Gives two decimals with group separators under the current culture, then the manat sign.
        ' For example, 1234.5 becomes "1,234.50 ₼" in an en-US culture.
        Return value.ToString("n2") & " ₼"
    End Function
End Class

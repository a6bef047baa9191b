Imports System.Net.Http
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Globalization
Partial Public Class homeusercontrol
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The timer is created lazily by StartAutoRefresh and set back to Nothing by StopAutoRefresh,
    ''' so Nothing means no periodic refresh is running. Its Tick handler is attached with
    ''' AddHandler, not a Handles clause, so it is detached explicitly when the timer stops.
    ''' </summary>
    Private WithEvents _refreshTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' The grid is recalculated on every resize. The header is positioned again here because
    ''' ApplyResponsiveDashboardLayout exits early, before its own PositionHeaderElements call,
    ''' while any of its tables is still Nothing.
    ''' </summary>
    Private Sub homeusercontrol_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ApplyResponsiveDashboardLayout()
        PositionHeaderElements(True)
    End Sub

    ''' <summary>
    ''' Replaces the designer contents of the six dashboard panels with the composite views and
    ''' wires their events. The flag makes this a one-time operation.
    ''' </summary>
    Private Sub BuildApprovedDashboardLayout()
        ' Without this guard a second call would create fresh views and attach every handler
        ' again, so each click would open its dialog twice.
        If _approvedDashboardBuilt Then Exit Sub

        _weeklySalesView = New DashboardWeeklySalesControl()
        _stockAlertsView = New DashboardStockAlertsControl()
        ' Both product lists are the same control type; only the title text and accent color tell
        ' them apart.
        _topProductsView = New DashboardProductSalesListControl() With {
            .TitleText = "Ən çox satılan məhsullar",
            .AccentColor = Color.FromArgb(16, 185, 129)
        }
        _weakProductsView = New DashboardProductSalesListControl() With {
            .TitleText = "Zəif satılan məhsullar",
            .AccentColor = Color.FromArgb(249, 115, 22)
        }
        _recentOperationsView = New DashboardRecentOperationsControl()
        _homeActionsView = New DashboardHomeActionsControl()

        ' The campaign and audit handlers take no parameters. VB relaxed delegate conversion lets
        ' AddressOf bind them to these events anyway.
        AddHandler _homeActionsView.CampaignsRequested, AddressOf Campaigns_OpenRequested
        AddHandler _homeActionsView.AuditRequested, AddressOf AuditCenter_OpenRequested
        AddHandler _topProductsView.DetailsRequested, AddressOf TopProducts_OpenRequested
        AddHandler _weakProductsView.DetailsRequested, AddressOf WeakProducts_OpenRequested
        AddHandler _recentOperationsView.DetailsRequested, AddressOf RecentOperations_OpenRequested

        ' Clearing first leaves each panel hosting exactly one view. Zero padding keeps the
        ' panel's inset from shrinking the hosted control.
        pnlAnalytics.Controls.Clear()
        pnlAnalytics.Padding = New Padding(0)
        pnlAnalytics.Controls.Add(_weeklySalesView)

        pnlRisk.Controls.Clear()
        pnlRisk.Padding = New Padding(0)
        pnlRisk.Controls.Add(_stockAlertsView)
        ' Stock alert selection is the only view event wired after its view is placed; it is
        ' routed to StockAlertSelected.
        AddHandler _stockAlertsView.AlertSelected, AddressOf StockAlertSelected

        pnlTopProducts.Controls.Clear()
        pnlTopProducts.Padding = New Padding(0)
        pnlTopProducts.Controls.Add(_topProductsView)

        pnlWeakSold.Controls.Clear()
        pnlWeakSold.Padding = New Padding(0)
        pnlWeakSold.Controls.Add(_weakProductsView)

        pnlStaffCash.Controls.Clear()
        pnlStaffCash.Padding = New Padding(0)
        pnlStaffCash.Controls.Add(_recentOperationsView)

        pnlSystem.Controls.Clear()
        pnlSystem.Padding = New Padding(0)
        pnlSystem.Controls.Add(_homeActionsView)
        pnlSystem.Visible = True

        ' The subtitle is hidden for this layout, and tblAdmin loses its padding so the surface
        ' panels define the spacing.
        lblHeaderSub.Visible = False
        tblAdmin.Padding = New Padding(0)

        ' The flag is set only after every view is placed and wired. If a step above throws, the
        ' flag stays False and a later call builds again.
        _approvedDashboardBuilt = True
    End Sub

    Private Sub TopProducts_OpenRequested(sender As Object, e As EventArgs)
        ShowDashboardDetail(DashboardDetailKind.TopProducts)
    End Sub

    Private Sub WeakProducts_OpenRequested(sender As Object, e As EventArgs)
        ShowDashboardDetail(DashboardDetailKind.WeakProducts)
    End Sub

    Private Sub RecentOperations_OpenRequested(sender As Object, e As EventArgs)
        ShowDashboardDetail(DashboardDetailKind.RecentOperations)
    End Sub

    ''' <summary>
    ''' Opens the list as a modal dialog owned by the hosting form. Using disposes it once it
    ''' closes. Any failure while constructing or showing the dialog is reported in an error box
    ''' instead of propagating.
    ''' </summary>
    Private Sub ShowDashboardDetail(kind As DashboardDetailKind)
        Try
            Using frm As New DashboardDetailListForm(kind)
                frm.ShowDialog(FindForm())
            End Using
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(FindForm(), "Siyahı açıla bilmədi." & Environment.NewLine & ex.Message, "Dashboard", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the static look of the screen. The root padding set here matches the wide layout;
    ''' ApplyResponsiveDashboardLayout later overrides it for narrow windows.
    ''' </summary>
    Private Sub ApplyDashboardVisualStyle()
        AutoScroll = True
        BackColor = Color.FromArgb(244, 247, 251)
        tblRoot.BackColor = BackColor
        tblRoot.Padding = New Padding(22, 12, 22, 14)
        tblKpi.Padding = New Padding(0, 5, 0, 7)
        tblAdmin.Padding = New Padding(0)

        ' Six KPI cards, each with its own accent color and icon kind. Only the profit card passes
        ' a detail label.
        StyleKpiCard(Guna2CustomGradientPanel1, Label1, Labelsales, Nothing, Color.FromArgb(16, 185, 129), DashboardKpiIconKind.Sales)
        StyleKpiCard(Guna2CustomGradientPanel6, Labelmenfetlabel, Labelmenfetvalue, bugunfaizlabel, Color.FromArgb(37, 99, 235), DashboardKpiIconKind.Profit)
        StyleKpiCard(Guna2CustomGradientPanel2, Label4, Labelnagdvalue, Nothing, Color.FromArgb(245, 158, 11), DashboardKpiIconKind.Cash)
        StyleKpiCard(Guna2CustomGradientPanel3, Label6, Labelnagdsizvalue, Nothing, Color.FromArgb(14, 165, 233), DashboardKpiIconKind.Card)
        StyleKpiCard(Guna2CustomGradientPanel4, Label8, Labelbonusvalue, Nothing, Color.FromArgb(217, 119, 6), DashboardKpiIconKind.Bonus)
        StyleKpiCard(Guna2CustomGradientPanel5, Labelmuster, Labelmustericount, Nothing, Color.FromArgb(71, 85, 105), DashboardKpiIconKind.Customer)

        StyleSurfacePanel(pnlRisk)
        StyleSurfacePanel(pnlAnalytics)
        StyleSurfacePanel(pnlTopProducts)
        StyleSurfacePanel(pnlWeakSold)
        StyleSurfacePanel(pnlStaffCash)
        StyleSurfacePanel(pnlSystem)
        lblHeaderTitle.Appearance.Font = New Font("Segoe UI", 15.0F, FontStyle.Bold)
        lblHeaderTitle.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        lblHeaderTitle.Appearance.Options.UseFont = True
        lblHeaderTitle.Appearance.Options.UseForeColor = True
        StyleChip(lblHeaderChip, Color.FromArgb(236, 253, 245), Color.FromArgb(187, 247, 208), Color.FromArgb(5, 150, 105))
        StyleChip(lblCurrencyRate, Color.FromArgb(255, 247, 237), Color.FromArgb(251, 191, 36), Color.FromArgb(180, 83, 9))
    End Sub

    ''' <summary>
    ''' Can be called repeatedly: the accent bar and icon are looked up by Name and created only
    ''' when missing, so restyling never stacks duplicates. Label widths come from the panel width
    ''' at call time, and right anchoring lets them stretch afterwards.
    ''' </summary>
    Private Sub StyleKpiCard(panel As Guna.UI2.WinForms.Guna2CustomGradientPanel,
                             title As Label,
                             value As Label,
                             detail As Label,
                             accentColor As Color,
                             iconKind As DashboardKpiIconKind)
        panel.FillColor = Color.White
        panel.FillColor2 = Color.White
        panel.FillColor3 = Color.White
        panel.FillColor4 = Color.White
        panel.BorderColor = Color.FromArgb(226, 232, 240)
        panel.BorderThickness = 1
        panel.BorderRadius = 9
        panel.Margin = New Padding(6)
        panel.Padding = New Padding(12)

        ' Controls(String) looks up a child by its Name. TryCast yields Nothing when the child is
        ' absent or has another type, which sends control into the create branch.
        Dim accentBar = TryCast(panel.Controls("accentBar"), Panel)
        If accentBar Is Nothing Then
            accentBar = New Panel() With {.Name = "accentBar", .Dock = DockStyle.Bottom, .Height = 3}
            panel.Controls.Add(accentBar)
        End If
        accentBar.Dock = DockStyle.Bottom
        accentBar.Height = 3
        accentBar.BackColor = accentColor
        ' BringToFront keeps the bar above the card's other children so the labels cannot cover
        ' the accent stripe.
        accentBar.BringToFront()

        Dim iconControl = TryCast(panel.Controls("dashboardKpiIcon"), DashboardKpiIconControl)
        If iconControl Is Nothing Then
            iconControl = New DashboardKpiIconControl() With {.Name = "dashboardKpiIcon"}
            panel.Controls.Add(iconControl)
        End If
        iconControl.AccentColor = accentColor
        iconControl.IconKind = iconKind
        ' The icon takes the left column starting at x=14. Every text label starts at x=68 to
        ' clear it.
        iconControl.Location = New Point(14, 24)
        iconControl.BringToFront()

        title.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        title.ForeColor = Color.FromArgb(71, 85, 105)
        title.BackColor = Color.Transparent
        title.TextAlign = ContentAlignment.MiddleLeft
        title.Location = New Point(68, 17)
        ' The width leaves 68 px on the left and 10 px on the right. For example, a 250 px card
        ' gives 250-78=172 px, and any card narrower than 138 px is clamped to 60 px.
        title.Size = New Size(Math.Max(60, panel.Width - 78), 22)
        title.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

        value.Font = New Font("Segoe UI", 17.0F, FontStyle.Bold)
        value.ForeColor = Color.FromArgb(15, 23, 42)
        value.BackColor = Color.Transparent
        value.TextAlign = ContentAlignment.MiddleLeft
        value.AutoEllipsis = True
        value.Location = New Point(68, 39)
        value.Size = New Size(Math.Max(60, panel.Width - 78), 34)
        value.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

        If detail IsNot Nothing Then
            detail.Font = New Font("Segoe UI", 8.5F, FontStyle.Bold)
            detail.ForeColor = Color.FromArgb(100, 116, 139)
            detail.BackColor = Color.Transparent
            detail.TextAlign = ContentAlignment.MiddleLeft
            detail.AutoEllipsis = True
            detail.Location = New Point(68, 70)
            detail.Size = New Size(Math.Max(60, panel.Width - 78), 20)
            detail.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        End If
    End Sub

    ''' <summary>
    ''' Zero padding here matches the zero padding BuildApprovedDashboardLayout sets, so hosted
    ''' views reach the rounded border.
    ''' </summary>
    Private Sub StyleSurfacePanel(panel As Guna.UI2.WinForms.Guna2Panel)
        panel.FillColor = Color.White
        panel.BorderColor = Color.FromArgb(226, 232, 240)
        panel.BorderThickness = 1
        panel.BorderRadius = 9
        panel.Margin = New Padding(6)
        panel.Padding = New Padding(0)
    End Sub

    ''' <summary>
    ''' Gives a panel a muted fill and writes a fixed "Hazırlanır" text into the given label.
    ''' </summary>
    Private Sub StylePlaceholderPanel(panel As Guna.UI2.WinForms.Guna2Panel, label As Label)
        panel.FillColor = Color.FromArgb(248, 250, 252)
        panel.BorderColor = Color.FromArgb(226, 232, 240)
        panel.BorderThickness = 1
        panel.BorderRadius = 8
        panel.Margin = New Padding(6)
        panel.Padding = New Padding(16, 14, 16, 14)
        label.Text = "Hazırlanır"
        label.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        label.ForeColor = Color.FromArgb(100, 116, 139)
        label.TextAlign = ContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' DevExpress LabelControl ignores Appearance font and color unless the matching Options.Use
    ''' flags are on, so both flags are set with the values.
    ''' </summary>
    Private Sub StyleSectionTitle(label As DevExpress.XtraEditors.LabelControl, titleText As String)
        label.Text = titleText
        label.Appearance.Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)
        label.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
    End Sub

    Private Sub StyleListTitle(label As Label)
        label.Font = New Font("Segoe UI", 10.25F, FontStyle.Bold)
        label.ForeColor = Color.FromArgb(15, 23, 42)
        label.TextAlign = ContentAlignment.MiddleLeft
    End Sub

    Private Sub StyleInventoryLabel(label As DevExpress.XtraEditors.LabelControl, labelForeColor As Color)
        label.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        label.Appearance.ForeColor = labelForeColor
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
        label.Padding = New Padding(4, 0, 4, 0)
    End Sub

    Private Sub StyleAnalyticsRow(row As FlowLayoutPanel)
        row.BackColor = Color.FromArgb(248, 250, 252)
        row.Margin = New Padding(0, 4, 0, 4)
        row.Padding = New Padding(10, 8, 10, 6)
    End Sub

    ''' <summary>
    ''' ParamArray accepts any number of labels. Each label gets its own new Font instance.
    ''' </summary>
    Private Sub StyleProductListLabels(ParamArray labels() As Label)
        For Each label In labels
            label.Font = New Font("Segoe UI", 9.25F, FontStyle.Regular)
            label.ForeColor = Color.FromArgb(51, 65, 85)
            label.AutoEllipsis = True
        Next
    End Sub

    ''' <summary>
    ''' Each Appearance value is paired with its Use option, and UseTextOptions is needed for the
    ''' centered HAlignment to take effect.
    ''' </summary>
    Private Sub StyleChip(label As DevExpress.XtraEditors.LabelControl, chipBackColor As Color, borderColor As Color, chipForeColor As Color)
        label.Appearance.BackColor = chipBackColor
        label.Appearance.BorderColor = borderColor
        label.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        label.Appearance.ForeColor = chipForeColor
        label.Appearance.Options.UseBackColor = True
        label.Appearance.Options.UseBorderColor = True
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
        label.Appearance.Options.UseTextOptions = True
        label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        label.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    End Sub

    ''' <summary>
    ''' Rebuilds the KPI grid, the analytics/risk row and the bottom panel grid for the current
    ''' client width. It does nothing while any of the four tables is still Nothing.
    ''' </summary>
    Private Sub ApplyResponsiveDashboardLayout()
        If tblRoot Is Nothing OrElse tblKpi Is Nothing OrElse tblAdminTop Is Nothing OrElse tblAdminBottom Is Nothing Then Exit Sub

        ' Clamped to 1 so a minimized or zero-width control still takes the narrowest layout
        ' instead of computing with zero.
        Dim availableWidth = Math.Max(1, ClientSize.Width)
        ' Layout is suspended for the whole rebuild so clearing and re-adding cells does not
        ' trigger intermediate layouts. Finally resumes in reverse order even if a step throws.
        SuspendLayout()
        tblRoot.SuspendLayout()
        tblKpi.SuspendLayout()
        tblAdminTop.SuspendLayout()
        tblAdminBottom.SuspendLayout()

        Try
            tblRoot.Padding = If(availableWidth < 760, New Padding(12, 10, 12, 12), New Padding(22, 12, 22, 14))

            ' The breakpoints work like this: 1200 px gives 6 columns, 1000 px gives 3, 600 px
            ' gives 2 and 500 px gives 1.
            Dim kpiColumns = If(availableWidth < 1120, If(availableWidth < 760, If(availableWidth < 520, 1, 2), 3), 6)
            Dim kpiControls As Control() = {Guna2CustomGradientPanel1, Guna2CustomGradientPanel6, Guna2CustomGradientPanel2, Guna2CustomGradientPanel3, Guna2CustomGradientPanel4, Guna2CustomGradientPanel5}
            ConfigureGrid(tblKpi, kpiControls, kpiColumns)
            ' Six cards at 3 columns give 2 rows, so row 1 of tblRoot gets 106*2+8=220. At 1
            ' column it gets 6 rows and 644.
            Dim kpiRows = CInt(Math.Ceiling(kpiControls.Length / kpiColumns))
            tblRoot.RowStyles(1).Height = 106.0F * kpiRows + 8.0F

            ' At 900 px and wider, analytics and risk sit side by side; below that they stack.
            ConfigureDashboardTop(availableWidth >= 900)

            ' At 800 px the four bottom panels form a 2x2 grid. At 600 px they form a single
            ' column of 4 rows.
            Dim bottomColumns = If(availableWidth < 1120, If(availableWidth < 660, 1, 2), 4)
            ConfigureGrid(tblAdminBottom, {pnlTopProducts, pnlWeakSold, pnlStaffCash, pnlSystem}, bottomColumns)

            ' The row split is changed only when tblAdmin has both row styles. The two percentages
            ' always sum to 100.
            If tblAdmin.RowStyles.Count >= 2 Then
                tblAdmin.RowStyles(0).SizeType = SizeType.Percent
                tblAdmin.RowStyles(1).SizeType = SizeType.Percent
                tblAdmin.RowStyles(0).Height = If(availableWidth >= 900, 57.0F, 62.0F)
                tblAdmin.RowStyles(1).Height = If(availableWidth >= 900, 43.0F, 38.0F)
            End If

            PositionHeaderElements(True)
        Finally
            tblAdminBottom.ResumeLayout()
            tblAdminTop.ResumeLayout()
            tblKpi.ResumeLayout()
            tblRoot.ResumeLayout()
            ResumeLayout()
        End Try
    End Sub

    ''' <summary>
    ''' A failure to open the audit center is shown in an error box without an owner window.
    ''' </summary>
    Private Sub AuditCenter_OpenRequested()
        Try
            AuditCenterForm.ShowAudit(FindForm(), AuditCenterSection.Summary)
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message,
                                "Nəzarət və arxiv",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Campaigns can only open through the main form. If this control is hosted by any other form,
    ''' a warning is shown and nothing opens.
    ''' </summary>
    Private Sub Campaigns_OpenRequested()
        Dim mainForm = TryCast(FindForm(), Esasform)
        If mainForm Is Nothing Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Əsas pəncərə tapılmadı.",
                                "Satış kampaniyaları",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Warning)
            Exit Sub
        End If

        mainForm.OpenSatisKampaniyalari()
    End Sub

    ''' <summary>
    ''' Both panels are removed and re-added into fresh cells, giving a 69/31 side-by-side split or
    ''' a 55/45 vertical stack.
    ''' </summary>
    Private Sub ConfigureDashboardTop(horizontal As Boolean)
        tblAdminTop.Controls.Clear()
        tblAdminTop.ColumnStyles.Clear()
        tblAdminTop.RowStyles.Clear()

        If horizontal Then
            tblAdminTop.ColumnCount = 2
            tblAdminTop.RowCount = 1
            tblAdminTop.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 69.0F))
            tblAdminTop.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 31.0F))
            tblAdminTop.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
            tblAdminTop.Controls.Add(pnlAnalytics, 0, 0)
            tblAdminTop.Controls.Add(pnlRisk, 1, 0)
        Else
            tblAdminTop.ColumnCount = 1
            tblAdminTop.RowCount = 2
            tblAdminTop.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
            tblAdminTop.RowStyles.Add(New RowStyle(SizeType.Percent, 55.0F))
            tblAdminTop.RowStyles.Add(New RowStyle(SizeType.Percent, 45.0F))
            tblAdminTop.Controls.Add(pnlAnalytics, 0, 0)
            tblAdminTop.Controls.Add(pnlRisk, 0, 1)
        End If
    End Sub

    ''' <summary>
    ''' Lays controls out row-major in an evenly split grid. The caller must pass at least one
    ''' column. Controls.Clear detaches without disposing, so the same panels can be re-added on
    ''' each resize.
    ''' </summary>
    Private Sub ConfigureGrid(table As TableLayoutPanel, gridControls As Control(), columns As Integer)
        ' VB "/" is floating-point division, so Ceiling rounds partial rows up: 4 controls over 3
        ' columns give 2 rows.
        Dim rows = CInt(Math.Ceiling(gridControls.Length / columns))
        table.Controls.Clear()
        table.ColumnStyles.Clear()
        table.RowStyles.Clear()
        table.ColumnCount = columns
        table.RowCount = rows

        For i = 0 To columns - 1
            table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / columns))
        Next

        For i = 0 To rows - 1
            table.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / rows))
        Next

        For i = 0 To gridControls.Length - 1
            ' Index i goes to column i Mod columns and row i \ columns. For example, with 2
            ' columns, i=3 lands at column 1, row 1.
            table.Controls.Add(gridControls(i), i Mod columns, i \ columns)
        Next
    End Sub

    ''' <summary>
    ''' Stops the periodic timer and cancels in-flight work, so nothing touches the control after it
    ''' is disposed.
    ''' </summary>
    Private Sub homeusercontrol_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        StopAutoRefresh()
        CancelRunning()
    End Sub
    ''' <summary>
    ''' Markup is profit divided by cost, where cost = sales - profit. For example, sales 150 and
    ''' profit 50 give cost 100 and 50%. Zero cost returns 0 when profit is also zero, otherwise
    ''' Nothing because the ratio is undefined.
    ''' </summary>
    Private Function CalcMarkupPct(profit As Decimal, sales As Decimal) As Decimal?
        Dim cost As Decimal = sales - profit
        If cost = 0D Then
            If profit = 0D Then Return 0D
            Return Nothing
        End If
        Return (profit / cost) * 100D
    End Function
    ''' <summary>
    ''' Nothing shows as "--%". Otherwise "0.###" prints up to three decimals with the culture's
    ''' separator: 50 prints as "50" and 12.34567 rounds to 12.346.
    ''' </summary>
    Private Function BuildTodayMarkupText(pct As Decimal?, ci As CultureInfo) As String
        If Not pct.HasValue Then Return "Ortalama: --%"
        Return String.Format(ci, "Ortalama: {0:0.###}%", pct.Value)
    End Function
    ''' <summary>
    ''' The source is cancelled, disposed and cleared, so repeated calls do nothing. Any exception
    ''' from cancelling or disposing is swallowed.
    ''' </summary>
    Private Sub CancelRunning()
        Try
            If _cts IsNot Nothing Then
                _cts.Cancel()
                _cts.Dispose()
                _cts = Nothing
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The timer is created once and reused. The interval is set again on every start.
    ''' </summary>
    Private Sub StartAutoRefresh()
        ' 3 dəqiqəlik periodic refresh
        If _refreshTimer Is Nothing Then
            _refreshTimer = New System.Windows.Forms.Timer()
            AddHandler _refreshTimer.Tick, AddressOf RefreshTimer_Tick
        End If
        _refreshTimer.Interval = 180000 ' 180000 ms = 3 minutes
        _refreshTimer.Start()
    End Sub
    ''' <summary>
    ''' Finally clears the field even if Stop or Dispose throws, so a later StartAutoRefresh always
    ''' builds a fresh timer.
    ''' </summary>
    Private Sub StopAutoRefresh()
        If _refreshTimer Is Nothing Then Return
        Try
            _refreshTimer.Stop()
            RemoveHandler _refreshTimer.Tick, AddressOf RefreshTimer_Tick
            _refreshTimer.Dispose()
        Catch
        Finally
            _refreshTimer = Nothing
        End Try
    End Sub
    ' 1) Köməkçi: çipi yenilə
    Private Sub UpdateLastRefreshChip()
        ' The Azerbaijani culture is fixed regardless of the OS settings, and the time uses the
        ' 24-hour HH:mm pattern.
        Dim ci = CultureInfo.GetCultureInfo("az-Latn-AZ")
        lblHeaderChip.Text = String.Format(ci, "Yenilə • Son yenilənmə: {0}", DateTime.Now.ToString("HH:mm", ci))
        ' The chip text changes length, so the header is repositioned to fit it.
        PositionHeaderElements(True)
    End Sub

    Private Sub SetInventoryLookupLabels()
        stokdeyerlbl.Text = "Stok siyahısı - baxmaq üçün kliklə"
        Lblolsumehsul.Text = "Ölü stok - baxmaq üçün kliklə"
        LabelControl4.Text = "Mənfi stok - baxmaq üçün kliklə"
    End Sub
    ''' <summary>
    ''' Builds the header title from greeting, day and month, and weekday. At 09:30 on a Monday it
    ''' starts with "Sabahınız xeyir" and ends with "Bazar ertəsi".
    ''' </summary>
    Private Sub LoadHeaderTexts()
        Dim ci = CultureInfo.GetCultureInfo("az-Latn-AZ")
        Dim now = DateTime.Now
        Dim greeting = GetTimeGreeting(now)
        ' The month name comes from the Azerbaijani culture via the "MMMM" pattern.
        Dim dayMonth = now.ToString("dd MMMM", ci)
        ' The weekday comes from this file's own table rather than the culture, so its spelling is
        ' fixed here.
        Dim dayName = GetAzeriDayName(now.DayOfWeek)

        Dim combined = $"{greeting} — {dayMonth} • {dayName}"

        ' Başlığı yenilə
        lblHeaderTitle.Text = combined

        ' Currency chip-i tamam gizlət
        lblCurrencyRate.Visible = False
    End Sub

    ''' <summary>
    ''' Greetings by hour: 5–11, 12–17, 18–23, and everything else (0–4) falls through to the night
    ''' greeting. For example, 17:59 has hour 17 and still gets the afternoon text.
    ''' </summary>
    Private Function GetTimeGreeting(dt As DateTime) As String
        Dim h = dt.Hour
        If h >= 5 AndAlso h <= 11 Then Return "Sabahınız xeyir"
        If h >= 12 AndAlso h <= 17 Then Return "Gününüz xeyir"
        If h >= 18 AndAlso h <= 23 Then Return "Axşamınız xeyir"
        Return "Gecəniz xeyir" ' 00–04
    End Function
    ''' <summary>
    ''' All seven DayOfWeek values are covered. The empty string is returned only for a value
    ''' outside the enum's defined range.
    ''' </summary>
    Private Function GetAzeriDayName(dow As DayOfWeek) As String
        Select Case dow
            Case DayOfWeek.Monday : Return "Bazar ertəsi"
            Case DayOfWeek.Tuesday : Return "Çərşənbə axşamı"
            Case DayOfWeek.Wednesday : Return "Çərşənbə"
            Case DayOfWeek.Thursday : Return "Cümə axşamı"
            Case DayOfWeek.Friday : Return "Cümə"
            Case DayOfWeek.Saturday : Return "Şənbə"
            Case DayOfWeek.Sunday : Return "Bazar"
        End Select
        Return ""
    End Function

End Class

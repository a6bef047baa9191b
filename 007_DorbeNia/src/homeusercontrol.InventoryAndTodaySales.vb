#Region "Imports"
Imports System.Globalization
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Threading
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
#End Region

Partial Public Class homeusercontrol
    Inherits UserControl

#Region "Background workers (readers)"
    ''' <summary>
    ''' Fills the three stock labels from the snapshot, treating a Nothing snapshot as zero totals
    ''' and zero products. A cancellation is swallowed and leaves the labels as they were, even
    ''' partway through an animation. Any other failure resets them to zero.
    ''' </summary>
    Private Async Function LoadInventoryFromSnapshotAsync(snap As DashboardSnapshot,
                                                         ct As CancellationToken,
                                                         animate As Boolean) As Task
        Dim cultureAz = CultureInfo.GetCultureInfo("az-Latn-AZ")
        Try
            Dim purchaseTotal = If(snap Is Nothing, 0D, snap.StockPurchaseTotal)
            Dim salesTotal = If(snap Is Nothing, 0D, snap.StockSalesTotal)
            Dim productCount = If(snap Is Nothing, 0, snap.StockProductCount)
            ct.ThrowIfCancellationRequested()

            If Not animate Then
                Me.aq1.Text = $"Alış qiyməti ilə toplam - {purchaseTotal.ToString("N2", cultureAz)} ₼"
                Me.sq1.Text = $"Satış qiyməti ilə toplam - {salesTotal.ToString("N2", cultureAz)} ₼"
                Me.cq1.Text = $"Çeşid sayı - {productCount.ToString(cultureAz)}"

                SetInventoryLookupLabels()
                Return
            End If
            ' In the animated path the lookup labels are set before the counters start, so they
            ' appear at once instead of after the longest animation.
            SetInventoryLookupLabels()
            ' The three animations are started without awaiting each one, so they run side by side
            ' from zero. WhenAll then waits for the slowest, which is 650 ms here.
            Dim tPurchase = AnimateMoneyAsync(0D, purchaseTotal, 650,
                                          Sub(v) Me.aq1.Text = $"Alış qiyməti ilə toplam - {v.ToString("N2", cultureAz)} ₼",
                                          ct)

            Dim tSale = AnimateMoneyAsync(0D, salesTotal, 650,
                                      Sub(v) Me.sq1.Text = $"Satış qiyməti ilə toplam - {v.ToString("N2", cultureAz)} ₼",
                                      ct)

            Dim tCount = AnimateIntAsync(0, productCount, 550,
                                 Sub(v) Me.cq1.Text = $"Çeşid sayı - {v.ToString(cultureAz)}",
                                 ct)

            Await Task.WhenAll(tPurchase, tSale, tCount)

        Catch ex As OperationCanceledException
        Catch
            Me.aq1.Text = $"Alış qiyməti ilə toplam - {Decimal.Zero.ToString("N2", cultureAz)} ₼"
            Me.sq1.Text = $"Satış qiyməti ilə toplam - {Decimal.Zero.ToString("N2", cultureAz)} ₼"
            Me.cq1.Text = "Çeşid sayı - 0"
            SetInventoryLookupLabels()
        End Try
    End Function

    ''' <summary>
    ''' Takes no cancellation token. After the await, the control may already be closed or have no
    ''' window handle, so it returns without touching the label. A Nothing rate also leaves the
    ''' label as it was.
    ''' </summary>
    Private Async Function LoadCurrencyRateHeaderAsync() As Task
        Try
            Dim rate = Await _currencyRateService.GetUsdAznRateAsync()

            If rate Is Nothing OrElse Me.IsDisposed OrElse Not Me.IsHandleCreated Then
                Return
            End If

            Dim cultureAz = CultureInfo.GetCultureInfo("az-Latn-AZ")
            Me.lblCurrencyRate.Text = $"USD/AZN {rate.AznRate.ToString("N4", cultureAz)} ₼"
            Me.lblCurrencyRate.Visible = True
            PositionHeaderElements(True)
        Catch
            Me.lblCurrencyRate.Visible = False
            PositionHeaderElements(True)
        End Try
    End Function

    Private Async Function LoadTodaySalesAsync(ct As CancellationToken, animate As Boolean) As Task
        Dim cultureAz As CultureInfo = CultureInfo.GetCultureInfo("az-Latn-AZ")

        Dim dateBegin As Date = Date.Today
        ' The day's end is the last datetime value before the next midnight (23:59:59.997), so the
        ' inclusive range covers all of today and not the next midnight.
        Dim dateFinish As Date = Date.Today.AddDays(1).AddMilliseconds(-3)

        Dim currentDate As Date = Date.Now
        Dim nowMonthStart As New Date(currentDate.Year, currentDate.Month, 1)
        Dim nowMonthFinish As Date = dateFinish

        Dim prevMonthStart As Date = nowMonthStart.AddMonths(-1)
        ' The previous month is cut off at the same day number as today, so a partial month is
        ' compared with a partial month. For example, on the 15th the range is the 1st to the 15th
        ' of last month. On March 31 it is clipped to the last day of February, because February
        ' has only 28 or 29 days.
        Dim lastDayPrev As Integer = Math.Min(Date.Today.Day, Date.DaysInMonth(prevMonthStart.Year, prevMonthStart.Month))
        Dim prevMonthFinish As Date = New Date(prevMonthStart.Year, prevMonthStart.Month, lastDayPrev).AddDays(1).AddMilliseconds(-3)

        Try
            ' The three ranges are queried in parallel on the thread pool. The token only stops a
            ' task that has not started yet, so a query already running is not interrupted.
            Dim tToday = Task.Run(Function() Me.TodaySalesLoadInfoFastReport(dateBegin, dateFinish), ct)
            Dim tNowMonth = Task.Run(Function() Me.TodaySalesLoadInfoFastReport(nowMonthStart, nowMonthFinish), ct)
            Dim tPrevMonth = Task.Run(Function() Me.TodaySalesLoadInfoFastReport(prevMonthStart, prevMonthFinish), ct)

            ' If any query throws, WhenAll rethrows that failure and the general Catch shows
            ' placeholders.
            Await Task.WhenAll(tToday, tNowMonth, tPrevMonth)

            Dim today = tToday.Result
            Dim nowM = tNowMonth.Result
            Dim prevM = tPrevMonth.Result

            ' The token is checked again after the queries and before any label is written. A
            ' refresh cancelled while its queries ran therefore changes nothing.
            ct.ThrowIfCancellationRequested()

            ' The month comparison is written in both paths before the today figures, so it does
            ' not wait for the animations.
            Labelbuay.Text = BuildSalesMonthCompareText(nowM.NetYekunMeblegToplam, prevM.NetYekunMeblegToplam, cultureAz)

            If Not animate Then
                Labelsales.Text = $"{today.NetYekunMeblegToplam.ToString("N2", cultureAz)} ₼"
                Labelnagdvalue.Text = $"{today.NetNagdToplam.ToString("N2", cultureAz)} ₼"
                Labelnagdsizvalue.Text = $"{today.NetKartToplam.ToString("N2", cultureAz)} ₼"
                Labelbonusvalue.Text = $"{today.NetBonusToplam.ToString("N2", cultureAz)} ₼"

                Return
            End If

            ' All four amounts count up from zero over 700 ms at the same time.
            Dim tTotal = AnimateMoneyAsync(0D, today.NetYekunMeblegToplam, 700, Sub(v) Labelsales.Text = $"{v.ToString("N2", cultureAz)} ₼", ct)
            Dim tCash = AnimateMoneyAsync(0D, today.NetNagdToplam, 700, Sub(v) Labelnagdvalue.Text = $"{v.ToString("N2", cultureAz)} ₼", ct)
            Dim tCard = AnimateMoneyAsync(0D, today.NetKartToplam, 700, Sub(v) Labelnagdsizvalue.Text = $"{v.ToString("N2", cultureAz)} ₼", ct)
            Dim tBonus = AnimateMoneyAsync(0D, today.NetBonusToplam, 700, Sub(v) Labelbonusvalue.Text = $"{v.ToString("N2", cultureAz)} ₼", ct)

            Await Task.WhenAll(tTotal, tCash, tCard, tBonus)

        Catch ex As OperationCanceledException
        Catch
            ' Placeholders are shown only for non-cancellation errors, which includes a failure
            ' inside an animation callback.
            Labelsales.Text = "--"
            Labelnagdvalue.Text = "--"
            Labelnagdsizvalue.Text = "--"
            Labelbonusvalue.Text = "--"
            Labelbuay.Text = "Bu ay satış müqayisəsi yoxdur"
        End Try
    End Function

    ''' <summary>
    ''' Uses the same date windows as the sales loader, including the clipping of the previous month
    ''' to today's day number.
    ''' </summary>
    Private Async Function LoadTodayCustomerCountAsync(ct As CancellationToken, animate As Boolean) As Task
        Dim cultureAz As CultureInfo = CultureInfo.GetCultureInfo("az-Latn-AZ")
        Dim dateBegin As Date = Date.Today
        Dim dateFinish As Date = Date.Today.AddDays(1).AddMilliseconds(-3)
        Dim currentDate As Date = Date.Now
        Dim nowMonthStart As New Date(currentDate.Year, currentDate.Month, 1)
        Dim nowMonthFinish As Date = dateFinish
        Dim prevMonthStart As Date = nowMonthStart.AddMonths(-1)
        Dim lastDayPrev As Integer = Math.Min(Date.Today.Day, Date.DaysInMonth(prevMonthStart.Year, prevMonthStart.Month))
        Dim prevMonthFinish As Date = New Date(prevMonthStart.Year, prevMonthStart.Month, lastDayPrev).AddDays(1).AddMilliseconds(-3)
        Try
            Dim tToday = Task.Run(Function() Me.TodayLoadCustumerInfoFastReport(dateBegin, dateFinish), ct)
            Dim tNowMonth = Task.Run(Function() Me.TodayLoadCustumerInfoFastReport(nowMonthStart, nowMonthFinish), ct)
            Dim tPrevMonth = Task.Run(Function() Me.TodayLoadCustumerInfoFastReport(prevMonthStart, prevMonthFinish), ct)
            Await Task.WhenAll(tToday, tNowMonth, tPrevMonth)
            Dim todayCount As Integer = tToday.Result
            Dim nowMonthCount As Integer = tNowMonth.Result
            Dim prevMonthCount As Integer = tPrevMonth.Result
            ct.ThrowIfCancellationRequested()
            If animate Then
                ' The comparison text is written only after this animation finishes. If it is
                ' cancelled midway, the count stays at its partial value and the comparison label
                ' is left unchanged.
                Await AnimateIntAsync(0, todayCount, 650,
                    Sub(v) Me.Labelmustericount.Text = v.ToString(cultureAz),
                    ct)
            Else
                Me.Labelmustericount.Text = todayCount.ToString(cultureAz)
            End If
            Me.lblA31Text.Text = BuildCustomerCompareText(nowMonthCount, prevMonthCount, cultureAz)
        Catch ex As OperationCanceledException
        Catch
            Me.Labelmustericount.Text = "--"
            Me.lblA31Text.Text = "Müştəri: --"
        End Try
    End Function

#End Region
End Class

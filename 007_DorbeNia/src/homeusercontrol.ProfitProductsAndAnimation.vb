Imports System.Threading
Imports System.Globalization

Partial Public Class homeusercontrol
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fills the daily markup label and the today-profit labels from the snapshot, and compares
    ''' this month's net profit with the same span of last month. It runs two net-profit queries in
    ''' parallel while the today figure is shown, either at once or as a count-up animation. A null
    ''' snapshot counts as zero profit and zero sales.
    ''' </summary>
    Private Async Function LoadTodayProfitFromSnapshotAsync(snap As DashboardSnapshot, ct As CancellationToken, animate As Boolean) As Task
        Dim culture = CultureInfo.GetCultureInfo("az-Latn-AZ")
        ' Holds the last tick of today, not the start of tomorrow, so every range ending here
        ' includes all of today.
        Dim endExclusive As DateTime = DateTime.Today.AddDays(1).AddTicks(-1)

        Dim now = DateTime.Now
        Dim currentMonthStart As New DateTime(now.Year, now.Month, 1)
        Dim selectedMonthEnd As DateTime = endExclusive
        Dim lastMonthStart As DateTime = currentMonthStart.AddMonths(-1)
        ' Clamps today's day number to last month's length so the comparison span is valid; on 31
        ' March, February gives day 28 and the span ends at 28 February 23:59:59.9999999.
        Dim day As Integer = Math.Min(DateTime.Today.Day, DateTime.DaysInMonth(lastMonthStart.Year, lastMonthStart.Month))
        Dim lastSamePeriodEnd As DateTime = New DateTime(lastMonthStart.Year, lastMonthStart.Month, day).AddDays(1).AddTicks(-1)

        Try
            Dim totalProfit As Decimal = If(snap Is Nothing, 0D, snap.ProfitTotal)
            Dim totalSales As Decimal = If(snap Is Nothing, 0D, snap.SalesTotal)

            ' The markup label uses only the snapshot totals and is filled before either month
            ' query starts.
            Dim markupPct As Decimal? = CalcMarkupPct(totalProfit, totalSales)
            bugunfaizlabel.Text = BuildTodayMarkupText(markupPct, culture)

            ' The token only stops the task from starting if it is already canceled; the running
            ' query itself is not given the token and runs to completion.
            Dim menfeetTaskCur As Task(Of Decimal) = Task.Run(Function() _svc.GetProfitTotal(currentMonthStart, selectedMonthEnd), ct)
            Dim menfeetTaskPrev As Task(Of Decimal) = Task.Run(Function() _svc.GetProfitTotal(lastMonthStart, lastSamePeriodEnd), ct)

            ' Without animation the final today values are written at once, but the month
            ' comparison still waits for both queries.
            If Not animate Then
                Labelmenfetlabel.Text = MenfeetTitle(totalProfit)
                Labelmenfetvalue.Text = MenfeetAmount(totalProfit, culture)
                Await Task.WhenAll(menfeetTaskCur, menfeetTaskPrev)
            Else
                ' Counts the today profit up from zero over 700 ms while the two month queries
                ' run; each frame rewrites both labels through the callback.
                Dim todayProfitTask As Task = AnimateMoneyAsync(0D, totalProfit, 700, Sub(v)
                                                                                           Labelmenfetlabel.Text = MenfeetTitle(v)
                                                                                           Labelmenfetvalue.Text = MenfeetAmount(v, culture)
                                                                                       End Sub, ct)
                Await Task.WhenAll(todayProfitTask, menfeetTaskCur, menfeetTaskPrev)
            End If

            ' Reading Result cannot block here because WhenAll has finished, and a faulted query
            ' has already thrown into the catch below.
            Dim menfeetCur As Decimal = menfeetTaskCur.Result
            Dim menfeetPrev As Decimal = menfeetTaskPrev.Result

            Labelbuaymenfeet.Text = BuildProfitMonthCompareText(menfeetCur, menfeetPrev, culture)
        Catch ex As OperationCanceledException
        Catch ex As Exception
            ' Cancellation is swallowed by the empty handler above, so labels keep whatever frame
            ' was last drawn; only other failures replace all four labels with placeholders.
            Labelmenfetlabel.Text = "--"
            Labelmenfetvalue.Text = "--"
            Labelbuaymenfeet.Text = "Bu ay mənfəət müqayisəsi yoxdur"
            bugunfaizlabel.Text = "Ortalama: --%"
        End Try
    End Function

    ''' <summary>
    ''' Loads seven days of sales and the stock-alert counts in parallel, then hands them to
    ''' whichever of the two views exist.
    ''' </summary>
    Private Async Function LoadWeeklySalesAndAlertsAsync(ct As CancellationToken) As Task
        Try
            Dim weeklySalesTask = Task.Run(Function() _svc.GetDailySales(DateTime.Today, 7), ct)
            Dim stockAlertsTask = Task.Run(Function() _svc.GetStockAlerts(DateTime.Today), ct)
            Await Task.WhenAll(weeklySalesTask, stockAlertsTask)
            ' Checked again after both queries finish, so a load canceled during the wait writes
            ' nothing to the views.
            ct.ThrowIfCancellationRequested()

            If _weeklySalesView IsNot Nothing Then
                _weeklySalesView.SalesPoints = weeklySalesTask.Result
            End If

            If _stockAlertsView IsNot Nothing Then
                Dim stockAlerts = stockAlertsTask.Result
                _stockAlertsView.NegativeCount = stockAlerts.NegativeStockCount
                _stockAlertsView.DeadCount = stockAlerts.DeadStockCount
                _stockAlertsView.DecliningCount = stockAlerts.DecliningStockCount
            End If
        Catch ex As OperationCanceledException
            ' Unlike the profit loader, cancellation is rethrown so the caller sees it.
            Throw
        Catch
            ' Any other failure clears the chart and zeroes all three alert counts rather than
            ' leaving stale figures.
            If _weeklySalesView IsNot Nothing Then _weeklySalesView.SalesPoints = New List(Of DailySalesPoint)()
            If _stockAlertsView IsNot Nothing Then
                _stockAlertsView.NegativeCount = 0
                _stockAlertsView.DeadCount = 0
                _stockAlertsView.DecliningCount = 0
            End If
        End Try
    End Function

    ''' <summary>
    ''' Loads the month's top 8 and weak 8 products and the 5 most recent operations in parallel; an
    ''' error empties all three lists.
    ''' </summary>
    Private Async Function LoadTopAndWeakProductsAsync(ct As CancellationToken) As Task
        Dim now = DateTime.Now
        Dim monthStart As DateTime = New DateTime(now.Year, now.Month, 1)
        ' Ends at today's midnight, while the profit comparison ends at today's last tick.
        Dim dateEnd As DateTime = DateTime.Today
        Try
            Dim topProductsTask = Task.Run(Function() _svc.GetTopSoldProductSales(monthStart, dateEnd, 8), ct)
            Dim weakProductsTask = Task.Run(Function() _svc.GetWeakSoldProductSales(monthStart, dateEnd, 8), ct)
            Dim recentOperationsTask = Task.Run(Function() _svc.GetRecentOperations(5), ct)
            Await Task.WhenAll(topProductsTask, weakProductsTask, recentOperationsTask)
            ct.ThrowIfCancellationRequested()

            If _topProductsView IsNot Nothing Then _topProductsView.Items = topProductsTask.Result
            If _weakProductsView IsNot Nothing Then _weakProductsView.Items = weakProductsTask.Result
            If _recentOperationsView IsNot Nothing Then _recentOperationsView.Items = recentOperationsTask.Result
        Catch ex As OperationCanceledException
            Throw
        Catch
            If _topProductsView IsNot Nothing Then _topProductsView.Items = New List(Of DashboardProductSalesModel)()
            If _weakProductsView IsNot Nothing Then _weakProductsView.Items = New List(Of DashboardProductSalesModel)()
            If _recentOperationsView IsNot Nothing Then _recentOperationsView.Items = New List(Of DashboardRecentOperationModel)()
        End Try
    End Function

    ''' <summary>
    ''' Animates in whole cents as Long values, so each frame shows a two-decimal amount and the
    ''' callback fires only when the cent value changes.
    ''' </summary>
    Private Async Function AnimateMoneyAsync(fromValue As Decimal, toValue As Decimal, durationMs As Integer, onTick As Action(Of Decimal), ct As CancellationToken) As Task
        ' Durations below 100 ms are raised to 100 ms.
        If durationMs < 100 Then durationMs = 100

        ' Rounds half away from zero; 12.345 becomes 1234.5 and then 1235 cents.
        Dim fromCents As Long = CLng(Math.Round(fromValue * 100D, 0, MidpointRounding.AwayFromZero))
        Dim toCents As Long = CLng(Math.Round(toValue * 100D, 0, MidpointRounding.AwayFromZero))

        Dim sw As Stopwatch = Stopwatch.StartNew()
        Dim lastDrawn As Long = Long.MinValue

        While sw.ElapsedMilliseconds < durationMs
            ct.ThrowIfCancellationRequested()
            Dim t As Double = sw.ElapsedMilliseconds / durationMs
            If t < 0 Then t = 0
            If t > 1 Then t = 1
            ' Cubic ease-out that moves fast at first and slows near the end; t = 0.5 gives 0.875.
            Dim eased As Double = 1.0 - Math.Pow(1.0 - t, 3.0)
            ' From 0 to 1235 cents at t = 0.5 this is 1080.625, which CLng rounds to 1081.
            Dim frameCents As Long = CLng(fromCents + eased * (toCents - fromCents))
            If frameCents <> lastDrawn Then
                lastDrawn = frameCents
                onTick(frameCents / 100D)
            End If
            ' Waits about 15 ms between frames; cancellation during the wait throws and skips the
            ' final tick.
            Await Task.Delay(15, ct)
        End While

        ' Always draws the exact target once, because the loop can end before t reaches 1.
        onTick(toCents / 100D)
    End Function

    ''' <summary>
    ''' Uses the same easing as the money animation, but reports whole numbers only, rounded half
    ''' away from zero.
    ''' </summary>
    Private Async Function AnimateDecimalAsync(fromValue As Decimal, toValue As Decimal, durationMs As Integer, onTick As Action(Of Decimal), ct As CancellationToken) As Task
        If durationMs < 100 Then durationMs = 100

        Dim sw As Stopwatch = Stopwatch.StartNew()
        Dim lastVal As Decimal = Decimal.MinValue

        While sw.ElapsedMilliseconds < durationMs
            ct.ThrowIfCancellationRequested()
            Dim t As Double = sw.ElapsedMilliseconds / durationMs
            If t < 0 Then t = 0
            If t > 1 Then t = 1
            Dim eased As Double = 1.0 - Math.Pow(1.0 - t, 3.0)
            ' From 0 to 200 at t = 0.5 this gives 175.
            Dim frameVal As Decimal = fromValue + CDec(eased) * (toValue - fromValue)
            Dim rounded As Decimal = Decimal.Round(frameVal, 0, MidpointRounding.AwayFromZero)
            If rounded <> lastVal Then
                lastVal = rounded
                onTick(rounded)
            End If
            Await Task.Delay(15, ct)
        End While

        ' The final tick rounds the target too, so 99.5 ends at 100.
        onTick(Decimal.Round(toValue, 0, MidpointRounding.AwayFromZero))
    End Function

    ''' <summary>
    ''' Integer version of the same animation; the last tick is the exact target.
    ''' </summary>
    Private Async Function AnimateIntAsync(fromValue As Integer, toValue As Integer, durationMs As Integer, onTick As Action(Of Integer), ct As CancellationToken) As Task
        If durationMs < 100 Then durationMs = 100

        Dim sw As Stopwatch = Stopwatch.StartNew()
        Dim lastVal As Integer = Integer.MinValue

        While sw.ElapsedMilliseconds < durationMs
            ct.ThrowIfCancellationRequested()
            Dim t As Double = sw.ElapsedMilliseconds / durationMs
            If t < 0 Then t = 0
            If t > 1 Then t = 1
            Dim eased As Double = 1.0 - Math.Pow(1.0 - t, 3.0)
            ' CInt rounds half to even, so a frame value of 2.5 shows as 2.
            Dim frameVal As Integer = CInt(fromValue + eased * (toValue - fromValue))
            If frameVal <> lastVal Then
                lastVal = frameVal
                onTick(frameVal)
            End If
            Await Task.Delay(15, ct)
        End While

        onTick(toValue)
    End Function

End Class

Imports System.Drawing
Imports System.Globalization
Imports System.Threading
Imports System.Threading.Tasks
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Collections.Generic
Imports DevExpress.XtraGrid.Views.BandedGrid
Partial Public Class homeusercontrol
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Any pair where neither count is above zero prints fixed zeros rather than the real values.
    ''' Otherwise equality is tested before direction, and the difference is always shown as a
    ''' positive number after an explicit sign, e.g. cur 12, prev 9 gives "+3", and cur 9, prev 12
    ''' gives "-3".
    ''' </summary>
    Private Function BuildCustomerCompareText(cur As Integer, prev As Integer, ci As CultureInfo) As String
        If cur <= 0 AndAlso prev <= 0 Then
            Return "Müştəri: Bu ay 0 • Keçən ay 0"
        ElseIf cur = prev Then
            Return String.Format(ci, "Müştəri: Bu ay {0} • Keçən ay {1} (dəyişməyib)", cur, prev)
        ElseIf cur > prev Then
            Return String.Format(ci, "Müştəri: Bu ay {0} • Keçən ay {1} (artıb +{2})", cur, prev, cur - prev)
        Else
            Return String.Format(ci, "Müştəri: Bu ay {0} • Keçən ay {1} (azalıb -{2})", cur, prev, prev - cur)
        End If
    End Function
    ''' <summary>
    ''' A previous month of zero cannot be a divisor, so it gets fixed text or an infinity marker.
    ''' Otherwise the change is a percentage of last month, e.g. cur 1500, prev 1200 gives (300 /
    ''' 1200) * 100 = 25, shown as "+25%".
    ''' </summary>
    Private Function BuildSalesMonthCompareText(cur As Decimal, prev As Decimal, ci As CultureInfo) As String
        If prev = 0D Then
            If cur = 0D Then
                Return "Satış: 0 ₼ (Bu ay) | 0 ₼ (Keçən ay)"
            Else
                Return String.Format(ci, "Satış: +∞ (Bu ay {0:N0} ₼ | Keçən ay 0 ₼)", cur)
            End If
        Else
            Dim pct As Decimal = (cur - prev) / prev * 100D
            ' Only a positive change gets an added plus sign, because a negative pct already
            ' carries its own minus when formatted.
            Dim sign As String = If(pct > 0D, "+", "")
            Return String.Format(ci, "Satış: {0}{1:0.#}% (Bu ay {2:N0} ₼ | Keçən ay {3:N0} ₼)", sign, pct, cur, prev)
        End If
    End Function
    ''' <summary>
    ''' Dividing by the absolute previous value keeps the percentage's sign in step with the
    ''' direction of change, even when last month was a loss. For example, cur -50 and prev -200
    ''' gives 150 / 200 * 100 = +75%, since the loss shrank.
    ''' </summary>
    Private Function BuildProfitMonthCompareText(cur As Decimal, prev As Decimal, ci As CultureInfo) As String
        If prev = 0D Then
            If cur = 0D Then
                Return "Mənfəət: 0 ₼ | 0 ₼"
            Else
                Return String.Format(ci, "Nəticə: +∞ (Bu ay {0} | Keçən ay 0 ₼)", ProfitShort(cur, ci))
            End If
        Else
            Dim base As Decimal = Math.Abs(prev)
            If base = 0D Then base = 1D
            Dim pct As Decimal = (cur - prev) / base * 100D
            Dim sign As String = If(pct > 0D, "+", "")
            Return String.Format(ci, "Nəticə: {0}{1:0.#}% (Bu ay {2} | Keçən ay {3})", sign, pct, ProfitShort(cur, ci), ProfitShort(prev, ci))
        End If
    End Function
    ''' <summary>
    ''' A negative value is shown as a loss label with its absolute amount, so the number itself
    ''' never shows a minus sign.
    ''' </summary>
    Private Function ProfitShort(value As Decimal, ci As CultureInfo) As String
        If value < 0D Then
            Return String.Format(ci, "Zərər {0:N0} ₼", Math.Abs(value))
        Else
            Return String.Format(ci, "Mənfəət {0:N0} ₼", value)
        End If
    End Function
    ''' <summary>
    ''' MenfeetTitle and MenfeetAmount work as a pair: the title carries the sign as a profit or
    ''' loss word, and the amount is always absolute with two decimals.
    ''' </summary>
    Private Function MenfeetTitle(value As Decimal) As String
        Return If(value < 0D, "Zərər", "Mənfəət")
    End Function
    Private Function MenfeetAmount(value As Decimal, ci As CultureInfo) As String
        Return String.Format(ci, "{0:N2} ₼", Math.Abs(value))
    End Function
    ''' <summary>
    ''' Rank is 1-based and indexes rank - 1. A missing list or one shorter than the rank yields
    ''' "--", e.g. rank 3 with two items.
    ''' </summary>
    Private Function FormatTopProfitLine(rank As Integer, list As List(Of ProductStatModel), ci As CultureInfo) As String
        If list Is Nothing OrElse list.Count < rank Then Return "--"
        Dim item = list(rank - 1)
        Return String.Format(ci, "{0}. {1} — {2:N0} ₼", rank, item.Mehsul, item.Value)
    End Function
    Private Function FormatWeakSoldLine(rank As Integer, list As List(Of ProductStatModel), ci As CultureInfo) As String
        If list Is Nothing OrElse list.Count < rank Then Return "--"
        Dim item = list(rank - 1)
        ' The "0.###" format drops trailing zeros and keeps at most three decimals, so 2.500
        ' becomes "2.5" and 4 stays "4".
        Dim qtyText = item.Value.ToString("0.###", ci)
        Return String.Format(ci, "{0}. {1} — {2}", rank, item.Mehsul, qtyText)
    End Function
    Private Sub tblRiskLayout_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles tblRiskLayout.Paint
    End Sub
    Private Sub MenfeetPanel_Click(sender As Object, e As EventArgs) Handles Guna2CustomGradientPanel6.Click,
                                                                      Labelmenfetlabel.Click,
                                                                      Labelmenfetvalue.Click,
                                                                      bugunfaizlabel.Click
        ' Any failure while opening the profit window is shown in a message box, so a click on the
        ' panel or its labels never raises out of the handler.
        Try
            OpenMenfeetPanel()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub OpenMenfeetPanel()
        Using frm As New MenfeetHesablamaForm()
            ' The host form is used as dialog owner when there is one. FindForm returns Nothing
            ' while the control is not yet placed on a form, and then the dialog opens with no
            ' owner.
            Dim parent = Me.FindForm()
            If parent Is Nothing Then
                frm.ShowDialog()
            Else
                frm.ShowDialog(parent)
            End If
        End Using
    End Sub
    ''' <summary>
    ''' The filter is set before ShowDialog so the window opens already filtered, and Using disposes
    ''' the form once the modal dialog closes.
    ''' </summary>
    Private Sub ShowAmbarMehsullar(filter As Ambarmehsullar.QaliqFilterMode)
        Using f As New Ambarmehsullar()
            f.SetFilter(filter, True)
            f.ShowDialog()
        End Using
    End Sub

    Private Sub aq1_Click(sender As Object, e As EventArgs) Handles aq1.Click
        ShowAmbarMehsullar(Ambarmehsullar.QaliqFilterMode.Musbet)
    End Sub

    Private Sub sq1_Click(sender As Object, e As EventArgs) Handles sq1.Click
        ShowAmbarMehsullar(Ambarmehsullar.QaliqFilterMode.Musbet)
    End Sub

    Private Sub cq1_Click(sender As Object, e As EventArgs) Handles cq1.Click
        ShowAmbarMehsullar(Ambarmehsullar.QaliqFilterMode.Musbet)
    End Sub

    Private Sub stokdeyerlbl_Click(sender As Object, e As EventArgs) Handles stokdeyerlbl.Click
        ShowAmbarMehsullar(Ambarmehsullar.QaliqFilterMode.Musbet)
    End Sub
    Private Sub LabelControl4_Click(sender As Object, e As EventArgs) Handles LabelControl4.Click
        ShowAmbarMehsullar(Ambarmehsullar.QaliqFilterMode.Menfi)
    End Sub
    ''' <summary>
    ''' Each alert kind maps to a window: negative stock and declining stock open the stock list
    ''' with different filters, and dead stock opens its own form. Any other kind does nothing.
    ''' </summary>
    Private Sub StockAlertSelected(kind As DashboardStockAlertKind)

        Select Case kind

            Case DashboardStockAlertKind.NegativeStock
                ShowAmbarMehsullar(Ambarmehsullar.QaliqFilterMode.Menfi)

            Case DashboardStockAlertKind.DeadStock
                ShowDeadStock()
            Case DashboardStockAlertKind.DecliningStock
                ShowAmbarMehsullar(Ambarmehsullar.QaliqFilterMode.Hamisi)

        End Select

    End Sub
    Private Sub ShowDeadStock()

        Try

            Using f As New Olustokforum()

                Dim parent = Me.FindForm()

                If parent Is Nothing Then
                    f.ShowDialog()
                Else
                    f.ShowDialog(parent)
                End If

            End Using

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub Lblolsumehsul_Click_1(sender As Object, e As EventArgs) Handles Lblolsumehsul.Click
        ShowDeadStock()
    End Sub
    ''' <summary>
    ''' Chooses one of three header layouts from the available width. In the roomy layout, the
    ''' title, rate and chip share one 60-pixel row. In the middle layout (94), rate and chip drop
    ''' to y 58, right-aligned under a full-width title. In the very tight layout (126), the rate
    ''' goes left at y 58 and the chip goes right at y 88. With updateRowHeight False, the panel's
    ''' own width is used and the row height is left alone.
    ''' </summary>
    Private Sub PositionHeaderElements(Optional updateRowHeight As Boolean = True)
        If lblHeaderChip Is Nothing OrElse lblCurrencyRate Is Nothing OrElse lblHeaderTitle Is Nothing OrElse pnlHeader Is Nothing OrElse tblRoot Is Nothing Then Return
        Dim sourceWidth = If(updateRowHeight, Me.ClientSize.Width - tblRoot.Padding.Horizontal - pnlHeader.Margin.Horizontal, pnlHeader.ClientSize.Width)
        Dim w = Math.Max(6, sourceWidth - 6)
        Dim rightWidth = lblCurrencyRate.Width + 12 + lblHeaderChip.Width
        Dim titleWidth = TextRenderer.MeasureText(lblHeaderTitle.Text, lblHeaderTitle.Appearance.Font).Width
        ' Worked example: width 768, rate 150, chip 100, title 300 gives 762 >= 574, so the roomy
        ' layout applies. The chip goes at x 668, the rate at x 506, and the title is 488 wide.
        Dim roomySingleLine = w - 6 >= titleWidth + 12 + rightWidth
        Dim veryTight = w - 6 < rightWidth + 12
        Dim newHeight As Single = If(roomySingleLine, 60, If(veryTight, 126, 94))
        ' The row height is written only when it differs from the current one.
        If updateRowHeight AndAlso tblRoot.RowStyles.Count > 0 AndAlso tblRoot.RowStyles(0).Height <> newHeight Then
            tblRoot.RowStyles(0).Height = newHeight
        End If
        Dim chipTop As Integer = If(roomySingleLine, 15, 58)
        lblHeaderChip.Location = New Point(Math.Max(6, w - lblHeaderChip.Width), chipTop)
        lblCurrencyRate.Location = New Point(Math.Max(6, lblHeaderChip.Left - 12 - lblCurrencyRate.Width), chipTop + 1)
        ' In the tightest case the right-aligned positions set above are overridden, so rate and
        ' chip sit on separate rows.
        If veryTight Then
            lblCurrencyRate.Location = New Point(6, 58)
            lblHeaderChip.Location = New Point(Math.Max(6, w - lblHeaderChip.Width), 88)
        End If
        Dim titleRight As Integer = If(roomySingleLine, lblCurrencyRate.Left - 12, w)
        lblHeaderTitle.AutoSizeMode = LabelAutoSizeMode.None
        lblHeaderTitle.Location = New Point(6, 10)
        lblHeaderTitle.Size = New Size(Math.Max(1, titleRight - 6), 34)
    End Sub
    ''' <summary>
    ''' Order matters: the layout is built and styled before header positioning measures it, and
    ''' data is loaded last with animation.
    ''' </summary>
    Private Async Sub homeusercontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BuildApprovedDashboardLayout()
        ApplyDashboardVisualStyle()
        PositionHeaderElements()
        ApplyResponsiveDashboardLayout()
        Await RefreshNowAsync(True)
    End Sub
    ''' <summary>
    ''' The currency rate task starts before the dashboard load so both run at once. It is awaited
    ''' only at the end so its errors still reach the caller.
    ''' </summary>
    Private Async Function RefreshNowAsync(animate As Boolean) As Task
        LoadHeaderTexts()
        Dim exchangeTask As Task = LoadCurrencyRateHeaderAsync()
        Await LoadDashboardAsync(animate)
        UpdateLastRefreshChip()
        Await exchangeTask
    End Function
    ''' <summary>
    ''' The flag and the stopped timer keep ticks from overlapping a slow refresh. Finally clears
    ''' the flag and restarts the timer even after a failure, unless the control has been disposed.
    ''' </summary>
    Private Async Sub RefreshTimer_Tick(sender As Object, e As EventArgs)
        If _isRefreshing OrElse IsDisposed OrElse Not IsHandleCreated Then Return
        _isRefreshing = True
        If _refreshTimer IsNot Nothing Then _refreshTimer.Stop()
        Try
            Await RefreshNowAsync(False)
        Catch ex As OperationCanceledException
        Catch
        Finally
            _isRefreshing = False
            If _refreshTimer IsNot Nothing AndAlso Not IsDisposed Then _refreshTimer.Start()
        End Try
    End Sub
    ''' <summary>
    ''' Any earlier run is cancelled before a new token source is created, so stale loads can stop.
    ''' The snapshot is awaited first because the profit loader consumes it, and a null snapshot is
    ''' replaced with an empty one. The five loaders then run concurrently. Cancellation ends the
    ''' load silently, and any other exception is shown in a message box.
    ''' </summary>
    Public Async Function LoadDashboardAsync(Optional animate As Boolean = True) As Task
        CancelRunning()
        _cts = New CancellationTokenSource()
        Dim token = _cts.Token
        Try
            _lastSnap = Await _svc.GetTodaySnapshotAsync()
            If _lastSnap Is Nothing Then _lastSnap = New DashboardSnapshot()
            Dim salesTask = LoadTodaySalesAsync(token, animate)
            Dim profitTask = LoadTodayProfitFromSnapshotAsync(_lastSnap, token, animate)
            Dim customerTask = LoadTodayCustomerCountAsync(token, animate)
            Dim topWeakTask = LoadTopAndWeakProductsAsync(token)
            Dim weeklyTask = LoadWeeklySalesAndAlertsAsync(token)
            Await Task.WhenAll(salesTask, profitTask, customerTask, topWeakTask, weeklyTask)
        Catch ex As OperationCanceledException
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Function

End Class

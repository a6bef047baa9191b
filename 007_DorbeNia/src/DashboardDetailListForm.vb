Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Shows one of three dashboard drill-down lists in the shared report grid form: top-selling
''' products, weak-selling products or recent operations, chosen once by the constructor's kind. The
''' base form supplies the date range. LoadReportData fetches rows from DashboardService, turns them
''' into a DataTable with BuildProductTable or BuildRecentTable, and attaches count and total
''' metrics computed from that same table. ConfigureResultGrid then captions and sizes the columns
''' by field name, so the column names in the Build methods and the grid setup must stay in step.
''' </summary>
Public Class DashboardDetailListForm
    Inherits ModernReportGridForm

    ''' <summary>
    ''' Fixed per form instance and branched on by every override; in LoadReportData any kind other
    ''' than RecentOperations and TopProducts is loaded as the weak-products list.
    ''' </summary>
    Private ReadOnly _detailKind As DashboardDetailKind
    Private ReadOnly _service As New DashboardService()

    Public Sub New(kind As DashboardDetailKind)
        ' Title and subtitle come from shared functions because MyBase.New runs before _detailKind
        ' is assigned.
        MyBase.New(TitleFor(kind), SubtitleFor(kind), True)

        _detailKind = kind
        SetSummaryMetricsVisible(True)
        SetInsightPanelVisible(False)
        SetApplyButtonCaption("Göstər", 94)
    End Sub

    ''' <summary>
    ''' Recent operations open on today's date, while both product lists open on the current month.
    ''' </summary>
    Protected Overrides Function GetInitialRange() As ReportDateRange
        If _detailKind = DashboardDetailKind.RecentOperations Then
            Return ReportPeriodHelper.Today(DateTime.Today)
        End If
        Return ReportPeriodHelper.ThisMonth(DateTime.Today)
    End Function

    Protected Overrides Function LoadReportData(range As ReportDateRange) As ModernReportResult
        ' A missing range, or one without a date filter, falls back to the initial range before
        ' StartDate.Value and EndDate.Value are read below.
        If range Is Nothing OrElse Not range.HasDateFilter Then range = GetInitialRange()

        Dim table As DataTable
        Dim statusText As String

        If _detailKind = DashboardDetailKind.RecentOperations Then
            ' At most 200 operations are requested, while the product lists ask for 20, matching
            ' their subtitles.
            table = BuildRecentTable(_service.GetRecentOperations(range.StartDate.Value, range.EndDate.Value, 200))
            statusText = String.Format("{0} üzrə son əməliyyatlar", ReportPeriodHelper.BuildReportRangeText(range))
        Else
            Dim items As List(Of DashboardProductSalesModel)
            If _detailKind = DashboardDetailKind.TopProducts Then
                items = _service.GetTopSoldProductSales(range.StartDate.Value, range.EndDate.Value, 20)
            Else
                items = _service.GetWeakSoldProductSales(range.StartDate.Value, range.EndDate.Value, 20)
            End If

            table = BuildProductTable(items)
            statusText = String.Format("{0} üzrə ilk 20 məhsul", ReportPeriodHelper.BuildReportRangeText(range))
        End If

        ' Metrics are computed from the built table rather than the service lists, so they
        ' describe exactly the rows shown.
        Dim recordCount As Integer = table.Rows.Count
        Dim result As New ModernReportResult() With {
                .Table = table,
                .StatusText = statusText,
                .InsightKind = ModernReportInsightKind.Info
            }

        result.Metrics.Add(New ReportMetric("Göstərilən qeyd", recordCount.ToString("n0"), Color.FromArgb(37, 99, 235)))
        If _detailKind = DashboardDetailKind.RecentOperations Then
            ' Both counts split the rows on the hidden Musbet column, so together they equal the
            ' record count.
            result.Metrics.Add(New ReportMetric("Müsbət əməliyyat", CountRecent(table, True).ToString("n0"), Color.FromArgb(5, 150, 105)))
            result.Metrics.Add(New ReportMetric("Çıxış / qaytarma", CountRecent(table, False).ToString("n0"), Color.FromArgb(220, 38, 38)))
        Else
            ' Totals use the table's decimal columns; for example, quantities 2.5 and 1.25 show as
            ' 3.750 in n3 format.
            result.Metrics.Add(New ReportMetric("Ümumi miqdar", SumColumn(table, "Miqdar").ToString("n3"), Color.FromArgb(15, 118, 110)))
            result.Metrics.Add(New ReportMetric("Ümumi satış", SumColumn(table, "Mebleg").ToString("n2") & " ₼", Color.FromArgb(217, 119, 6)))
        End If

        Return result
    End Function

    Protected Overrides Sub ConfigureResultGrid(view As GridView, table As DataTable)
        view.OptionsView.ShowAutoFilterRow = True
        view.OptionsView.ShowFooter = True
        view.OptionsView.ColumnAutoWidth = True
        view.RowHeight = 32
        view.Appearance.Row.Font = New Font("Segoe UI", 10.0F)
        view.Appearance.HeaderPanel.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)

        If _detailKind = DashboardDetailKind.RecentOperations Then
            ConfigureTextColumn("Sira", "№", 0, 60)
            ConfigureTextColumn("Tarix", "Tarix və saat", 1, 180)
            Dim dateColumn = view.Columns.ColumnByFieldName("Tarix")
            If dateColumn IsNot Nothing Then
                dateColumn.DisplayFormat.FormatType = FormatType.DateTime
                dateColumn.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
            End If
            ConfigureTextColumn("Emeliyyat", "Əməliyyat", 2, 420)
            ConfigureMoneyColumn("Mebleg", "Məbləğ", 3, 150, True)
            ' Musbet stays in the table for CountRecent, but it is hidden because the sign of
            ' Mebleg already reflects it.
            HideColumn("Musbet")
        Else
            ConfigureTextColumn("Sira", "№", 0, 60)
            ConfigureTextColumn("Mehsul", "Məhsul", 1, 520)
            ConfigureNumberColumn("Miqdar", "Satılan miqdar", 2, 160, "n3")
            ConfigureMoneyColumn("Mebleg", "Satış məbləği", 3, 180, True)
        End If
    End Sub

    Private Shared Function BuildProductTable(items As IList(Of DashboardProductSalesModel)) As DataTable
        Dim table As New DataTable("MehsulSatisSiyahisi")
        table.Columns.Add("Sira", GetType(Integer))
        table.Columns.Add("Mehsul", GetType(String))
        table.Columns.Add("Miqdar", GetType(Decimal))
        table.Columns.Add("Mebleg", GetType(Decimal))

        If items Is Nothing Then Return table
        ' Sira is the 1-based position in the order the service returned, so the first item gets
        ' 1.
        For i = 0 To items.Count - 1
            Dim item = items(i)
            table.Rows.Add(i + 1, item.Mehsul, item.Quantity, item.Amount)
        Next

        Return table
    End Function

    Private Shared Function BuildRecentTable(items As IList(Of DashboardRecentOperationModel)) As DataTable
        Dim table As New DataTable("SonEmeliyyatlar")
        table.Columns.Add("Sira", GetType(Integer))
        table.Columns.Add("Tarix", GetType(DateTime))
        table.Columns.Add("Emeliyyat", GetType(String))
        table.Columns.Add("Mebleg", GetType(Decimal))
        table.Columns.Add("Musbet", GetType(Boolean))

        If items Is Nothing Then Return table
        For i = 0 To items.Count - 1
            Dim item = items(i)
            ' The sign of Mebleg comes from IsPositive, not from the stored amount: -50 with
            ' IsPositive True becomes 50, and 50 with IsPositive False becomes -50.
            table.Rows.Add(i + 1, item.OccurredAt, item.Description, If(item.IsPositive, Math.Abs(item.Amount), -Math.Abs(item.Amount)), item.IsPositive)
        Next

        Return table
    End Function

    ''' <summary>
    ''' An empty table gives 0.
    ''' </summary>
    Private Shared Function SumColumn(table As DataTable, columnName As String) As Decimal
        Dim total As Decimal
        For Each row As DataRow In table.Rows
            total += Convert.ToDecimal(row(columnName))
        Next
        Return total
    End Function

    Private Shared Function CountRecent(table As DataTable, positive As Boolean) As Integer
        Dim count As Integer
        For Each row As DataRow In table.Rows
            If Convert.ToBoolean(row("Musbet")) = positive Then count += 1
        Next
        Return count
    End Function

    Private Shared Function TitleFor(kind As DashboardDetailKind) As String
        Select Case kind
            Case DashboardDetailKind.TopProducts
                Return "Ən çox satılan məhsullar"
            Case DashboardDetailKind.WeakProducts
                Return "Zəif satılan məhsullar"
            Case Else
                Return "Son əməliyyatlar"
        End Select
    End Function

    Private Shared Function SubtitleFor(kind As DashboardDetailKind) As String
        Select Case kind
            Case DashboardDetailKind.TopProducts
                Return "Seçilmiş dövrdə miqdara görə ən çox satılan 20 məhsul"
            Case DashboardDetailKind.WeakProducts
                Return "Seçilmiş dövrdə satışı olan, lakin ən az satılan 20 məhsul"
            Case Else
                Return "Alış, satış və qaytarma əməliyyatlarını tarix aralığı ilə izləyin"
        End Select
    End Function
End Class

Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Carries the loaded report: a ready table plus the summary. LoadReportData keeps only Summary
''' and rebuilds the grid table from it with BuildSimpleRows.
''' </summary>
Public Class MuhasibatHesabatiData
    Public Property Rows As DataTable
    Public Property Summary As MuhasibatHesabatiSummary
End Class

''' <summary>
''' Groups the section results that every part of the screen reads. BuildSimpleRows,
''' BuildSimpleInsight and the metric tiles read Menfeet, Gun, Cari and Stock directly, so the
''' loader must fill them all.
''' </summary>
Public Class MuhasibatHesabatiSummary
    Public Property Range As ReportDateRange
    Public Property Gun As GunHesabatSummary
    Public Property Menfeet As MenfeetHesablamaResult
    Public Property Cari As CariHesabatSummary
    Public Property Tedarukcu As TedarukcuAlimSatisReportService.Summary
    Public Property Stock As MuhasibatStockSummary
    Public Property PlainText As String = String.Empty
End Class

''' <summary>
''' Current stock figures. The counts are shown as whole numbers, TotalQuantity with three
''' decimals, and PurchaseValue as both a tile and a grid row.
''' </summary>
Public Class MuhasibatStockSummary
    Public Property ProductCount As Integer
    Public Property StockedProductCount As Integer
    Public Property NegativeProductCount As Integer
    Public Property TotalQuantity As Decimal
    Public Property PurchaseValue As Decimal
    Public Property SaleValue As Decimal
End Class

Public Class MuhasibatHesabati
    Inherits ModernReportGridForm

    ''' <summary>
    ''' Replaced on every LoadReportData call, so it always holds the summary of the most
    ''' recently loaded range.
    ''' </summary>
    Private currentSummary As MuhasibatHesabatiSummary

    Public Sub New()
        MyBase.New("Mühasibat Hesabatı", "Mağazanın satış, qazanc, kassa, borc və anbar vəziyyəti bir ekranda", True)
    End Sub

    ''' <summary>
    ''' The screen opens on today's period; other ranges come from the base form.
    ''' </summary>
    Protected Overrides Function GetInitialRange() As ReportDateRange
        Return ReportPeriodHelper.Today(Date.Today)
    End Function

    ''' <summary>
    ''' Loads the summary once and derives everything from it: grid rows, status line, insight
    ''' sentence and colour kind, then six tiles in a fixed order. The result tile comes first,
    ''' and its title and colour switch on the sign of the net result.
    ''' </summary>
    Protected Overrides Function LoadReportData(ByVal range As ReportDateRange) As ModernReportResult
        Dim data = MuhasibatHesabatiService.Load(range)
        currentSummary = data.Summary

        Dim result As New ModernReportResult() With {
            .Table = BuildSimpleRows(currentSummary),
            .StatusText = ReportPeriodHelper.BuildReportRangeText(currentSummary.Range) & " üzrə sadə xülasə",
            .InsightText = BuildSimpleInsight(currentSummary),
            .InsightKind = ResolveInsightKind(currentSummary)
        }

        ' Net result is sales profit minus other expenses. For example, profit 1,200 and
        ' expenses 300 give 900, shown as "Təxmini qazanc". The same formula appears in
        ' BuildSimpleRows, BuildSimpleInsight and ResolveInsightKind, so all four must change
        ' together.
        Dim resultNet As Decimal = currentSummary.Menfeet.ProfitTotal - currentSummary.Gun.ExpenseTotal
        result.Metrics.Add(New ReportMetric(ResultMetricTitle(resultNet), Money(resultNet), ResultColor(resultNet)))
        result.Metrics.Add(New ReportMetric("Xalis satış", Money(currentSummary.Menfeet.SalesTotal), Color.FromArgb(37, 99, 235)))
        result.Metrics.Add(New ReportMetric("Satış mənfəəti", Money(currentSummary.Menfeet.ProfitTotal), Color.FromArgb(15, 118, 110)))
        result.Metrics.Add(New ReportMetric("Digər xərclər", Money(currentSummary.Gun.ExpenseTotal), Color.FromArgb(185, 28, 28)))
        result.Metrics.Add(New ReportMetric("Bizə borcludurlar", Money(currentSummary.Cari.AlacaqTotal), Color.FromArgb(180, 83, 9)))
        result.Metrics.Add(New ReportMetric("Anbar maya", Money(currentSummary.Stock.PurchaseValue), Color.FromArgb(234, 88, 12)))
        Return result
    End Function

    ''' <summary>
    ''' Shows only the four text columns, in positions 0 to 3 with the given widths. The helper
    ''' columns are hidden, not removed, because the quick filters and row kinds still read
    ''' them.
    ''' </summary>
    Protected Overrides Sub ConfigureResultGrid(ByVal view As GridView, ByVal table As DataTable)
        view.OptionsView.ShowFooter = False
        view.OptionsView.ColumnAutoWidth = True
        view.OptionsView.RowAutoHeight = True
        ' ReportGroup must stay in the table even when hidden, because the [ReportGroup]
        ' filter expressions in ConfigureResultActions test it.
        HideColumn("ReportGroup")
        HideColumn("ReportRowKind")
        HideColumn("DetailText")

        ConfigureTextColumn("Bolme", "Bölmə", 0, 150)
        ConfigureTextColumn("Gosterici", "Nə göstərir", 1, 280)
        ConfigureTextColumn("Deyer", "Nəticə", 2, 185)
        ConfigureTextColumn("QisaMelumat", "Sadə izah", 3, 520)
    End Sub

    ''' <summary>
    ''' Each quick filter matches one groupName passed to AddRow ("Sales", "Purchase", "Cash",
    ''' "Cari", "Stock"). Renaming a group in one place without the other leaves that filter
    ''' empty. The "Summary" row has no link of its own and appears only under "Hamısı", which
    ''' clears the filter and restores the load's status text.
    ''' </summary>
    Protected Overrides Sub ConfigureResultActions(ByVal result As ModernReportResult)
        SetActionLinks(New ReportActionLink() {
            New ReportActionLink("Hamısı", Sub() ClearGridFilter(result.StatusText)),
            New ReportActionLink("Satış", Sub() ApplyGridFilter("[ReportGroup] = 'Sales'", "Satış və satış ödənişləri")),
            New ReportActionLink("Alış", Sub() ApplyGridFilter("[ReportGroup] = 'Purchase'", "Alış və alış qaytarmaları")),
            New ReportActionLink("Kassa", Sub() ApplyGridFilter("[ReportGroup] = 'Cash'", "Kassaya girən və çıxan pul")),
            New ReportActionLink("Cari", Sub() ApplyGridFilter("[ReportGroup] = 'Cari'", "Açıq borc və alacaqlar")),
            New ReportActionLink("Hazırkı anbar", Sub() ApplyGridFilter("[ReportGroup] = 'Stock'", "Anbarın hazırkı vəziyyəti"))
        })
    End Sub

    ''' <summary>
    ''' Every column is a string and every value is formatted before it is stored, so the grid
    ''' shows the text exactly as built, and sorting on Nəticə compares text rather than
    ''' numbers. Rows appear in the order of the AddRow calls below.
    ''' </summary>
    Private Shared Function BuildSimpleRows(ByVal summary As MuhasibatHesabatiSummary) As DataTable
        Dim table As New DataTable("MuhasibatXulasesi")
        table.Columns.Add("Bolme", GetType(String))
        table.Columns.Add("Gosterici", GetType(String))
        table.Columns.Add("Deyer", GetType(String))
        table.Columns.Add("QisaMelumat", GetType(String))
        table.Columns.Add("ReportGroup", GetType(String))
        table.Columns.Add("ReportRowKind", GetType(String))
        table.Columns.Add("DetailText", GetType(String))

        Dim resultNet As Decimal = summary.Menfeet.ProfitTotal - summary.Gun.ExpenseTotal
        ' SalesTotal is treated as already net of returns, so adding returns back gives gross
        ' sales. For example, net 5,000 plus returns 200 gives 5,200.
        Dim grossSales As Decimal = summary.Menfeet.SalesTotal + summary.Menfeet.ReturnTotal

        AddRow(table, "Yekun", ResultMetricTitle(resultNet), Money(resultNet), "Satış mənfəətindən digər xərclər çıxıldıqdan sonra.", "Summary", ValueKind(resultNet, False))
        AddRow(table, "Satış", "Ümumi satış", Money(grossSales), "Qaytarma çıxılmamış satış məbləği.", "Sales", "Info")
        ' The Warning kind is set only when returns are positive. Zero or negative returns
        ' leave the kind empty, so the row gets no highlight.
        AddRow(table, "Satış", "Satış qaytarma", Money(summary.Menfeet.ReturnTotal), "Müştəridən geri qaytarılan satış.", "Sales", If(summary.Menfeet.ReturnTotal > 0D, "Warning", String.Empty))
        AddRow(table, "Satış", "Xalis satış", Money(summary.Menfeet.SalesTotal), "Satışdan qaytarma çıxıldıqdan sonra.", "Sales", "Good")
        AddRow(table, "Satış", "Nağd satış", Money(summary.Gun.CashSales), "Yalnız satışdan kassaya gələn nağd pul.", "Sales", "Info")
        AddRow(table, "Satış", "Bank satışı", Money(summary.Gun.CardSales), "Yalnız satışdan banka gələn pul.", "Sales", "Info")
        ' The bonus row is added for any non-zero amount, negative included. The unpaid row is
        ' added only when the amount is positive.
        If summary.Gun.BonusSales <> 0D Then AddRow(table, "Satış", "Bonusla satış", Money(summary.Gun.BonusSales), "Bonusla ödənilən satış.", "Sales", "Info")
        If summary.Gun.UnpaidSales > 0D Then AddRow(table, "Satış", "Ödənilməyən satış", Money(summary.Gun.UnpaidSales), "Satılıb, amma ödənişi tam bağlanmayıb.", "Sales", "Warning")
        AddRow(table, "Satış", "Satılan miqdar", Quantity(summary.Menfeet.SoldQuantity), "Satılmış məhsulların ümumi miqdarı.", "Sales", "Info")

        AddRow(table, "Alış", "Ümumi alış", Money(summary.Gun.PurchaseTotal), "Tədarükçülərdən alınan mallar.", "Purchase", "Info")
        AddRow(table, "Alış", "Alış qaytarma", Money(summary.Gun.PurchaseReturnTotal), "Tədarükçüyə geri qaytarılan mallar.", "Purchase", If(summary.Gun.PurchaseReturnTotal > 0D, "Warning", String.Empty))
        AddRow(table, "Alış", "Xalis alış", Money(summary.Gun.PurchaseNet), "Alışdan alış qaytarması çıxıldıqdan sonra.", "Purchase", "Good")

        AddRow(table, "Kassa", "Caridən alınan pul", Money(summary.Gun.PartnerIncome), "Cari hesabdan kassaya daxil olan ödəniş.", "Cash", "Info")
        AddRow(table, "Kassa", "Cariyə ödənən pul", Money(summary.Gun.PartnerPayment), "Cari hesaba kassadan edilən ödəniş.", "Cash", If(summary.Gun.PartnerPayment > 0D, "Warning", String.Empty))
        AddRow(table, "Kassa", "Digər xərclər", Money(summary.Gun.ExpenseTotal), "Satış və alışdan başqa kassadan çıxan xərclər.", "Cash", If(summary.Gun.ExpenseTotal > 0D, "Warning", String.Empty))
        ' Both balance rows pass negativeIsNeutral as True, so money flowing out of the till
        ' or bank shows as Info rather than Bad.
        AddRow(table, "Kassa", "Nağd kassanın xalis hərəkəti", Money(summary.Gun.CashBalance), "Kassaya girən nağd puldan çıxan nağd pul çıxılıb.", "Cash", ValueKind(summary.Gun.CashBalance, True))
        AddRow(table, "Kassa", "Bankın xalis hərəkəti", Money(summary.Gun.CardBalance), "Banka girən və çıxan pulun fərqi.", "Cash", ValueKind(summary.Gun.CardBalance, True))

        ' Both the count and the amount come from the Cari summary. A positive total marks the
        ' row Warning, and zero or less marks it Good.
        AddRow(table, "Cari", "Bizə borcludurlar", Money(summary.Cari.AlacaqTotal), summary.Cari.AlacaqliCariCount.ToString("n0") & " cari bizə pul ödəməlidir.", "Cari", If(summary.Cari.AlacaqTotal > 0D, "Warning", "Good"))
        AddRow(table, "Cari", "Biz borcluyuq", Money(summary.Cari.BorcTotal), summary.Cari.BorcluCariCount.ToString("n0") & " cariyə bizim borcumuz var.", "Cari", If(summary.Cari.BorcTotal > 0D, "Warning", "Good"))

        ' The counts are whole numbers formatted with n0, not Money, so they carry no currency
        ' sign.
        AddRow(table, "Hazırkı anbar", "Qalığı olan çeşid", summary.Stock.StockedProductCount.ToString("n0"), "Müsbət qalığı olan məhsul çeşidlərinin sayı.", "Stock", "Info")
        AddRow(table, "Hazırkı anbar", "Ümumi miqdar", Quantity(summary.Stock.TotalQuantity), "Anbarda görünən məhsul miqdarlarının cəmi.", "Stock", "Info")
        AddRow(table, "Hazırkı anbar", "Alış qiyməti ilə maya dəyəri", Money(summary.Stock.PurchaseValue), "Müsbət qalıqlar alış qiyməti ilə hesablanıb.", "Stock", "Good")
        AddRow(table, "Hazırkı anbar", "Mənfi stokda olan çeşid", summary.Stock.NegativeProductCount.ToString("n0"), "Sıfırdan aşağı qalıqda olan məhsullar yoxlanmalıdır.", "Stock", If(summary.Stock.NegativeProductCount > 0, "Warning", "Good"))

        Return table
    End Function

    ''' <summary>
    ''' Writes one row with all seven columns. DetailText repeats qisaMelumat, so the hidden
    ''' column and the visible explanation always hold the same text.
    ''' </summary>
    Private Shared Sub AddRow(ByVal table As DataTable, ByVal bolme As String, ByVal gosterici As String, ByVal deyer As String, ByVal qisaMelumat As String, ByVal groupName As String, ByVal kind As String)
        Dim row As DataRow = table.NewRow()
        row("Bolme") = bolme
        row("Gosterici") = gosterici
        row("Deyer") = deyer
        row("QisaMelumat") = qisaMelumat
        row("ReportGroup") = groupName
        row("ReportRowKind") = kind
        row("DetailText") = qisaMelumat
        table.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' A loss is shown by its absolute value with the loss wording. For example, a net of -150
    ''' reads "150.00 ₼ təxmini zərər görünür". A net of exactly zero counts as a gain.
    ''' </summary>
    Private Shared Function BuildSimpleInsight(ByVal summary As MuhasibatHesabatiSummary) As String
        Dim resultNet As Decimal = summary.Menfeet.ProfitTotal - summary.Gun.ExpenseTotal
        Dim verdict As String = If(resultNet >= 0D, Money(resultNet) & " təxmini qazanc qalır", Money(Math.Abs(resultNet)) & " təxmini zərər görünür")
        Return String.Format("Xalis satış {0}, satış mənfəəti {1}, digər xərclər {2}. Yekunda {3}.", Money(summary.Menfeet.SalesTotal), Money(summary.Menfeet.ProfitTotal), Money(summary.Gun.ExpenseTotal), verdict)
    End Function

    ''' <summary>
    ''' The checks run in priority order: a null summary or Gun gives Info, a loss gives Bad,
    ''' otherwise any negative-stock product gives Warning, and anything else gives Good. A loss
    ''' therefore hides the stock warning.
    ''' </summary>
    Private Shared Function ResolveInsightKind(ByVal summary As MuhasibatHesabatiSummary) As ModernReportInsightKind
        If summary Is Nothing OrElse summary.Gun Is Nothing Then Return ModernReportInsightKind.Info
        Dim resultNet As Decimal = summary.Menfeet.ProfitTotal - summary.Gun.ExpenseTotal
        If resultNet < 0D Then Return ModernReportInsightKind.Bad
        If summary.Stock IsNot Nothing AndAlso summary.Stock.NegativeProductCount > 0 Then Return ModernReportInsightKind.Warning
        Return ModernReportInsightKind.Good
    End Function

    ''' <summary>
    ''' Zero counts as a gain here, matching ResultColor and the verdict in BuildSimpleInsight.
    ''' </summary>
    Private Shared Function ResultMetricTitle(ByVal value As Decimal) As String
        Return If(value >= 0D, "Təxmini qazanc", "Təxmini zərər")
    End Function

    Private Shared Function ResultColor(ByVal value As Decimal) As Color
        Return If(value >= 0D, Color.FromArgb(15, 118, 110), Color.FromArgb(185, 28, 28))
    End Function

    ''' <summary>
    ''' Positive values give Good. Negative values give Bad, or Info when negativeIsNeutral is
    ''' set. Zero gives an empty kind, which carries no highlight.
    ''' </summary>
    Private Shared Function ValueKind(ByVal value As Decimal, ByVal negativeIsNeutral As Boolean) As String
        If value > 0D Then Return "Good"
        If value < 0D Then Return If(negativeIsNeutral, "Info", "Bad")
        Return String.Empty
    End Function

    ''' <summary>
    ''' Formats with two decimals and the current culture's digit grouping, then appends the ₼
    ''' sign. For example, 1234.5 becomes "1,234.50 ₼" under an English culture.
    ''' </summary>
    Private Shared Function Money(ByVal value As Decimal) As String
        Return value.ToString("n2") & " ₼"
    End Function

    ''' <summary>
    ''' Always three decimals with grouping, so 12.5 becomes "12.500" whether or not the product
    ''' is counted in whole units.
    ''' </summary>
    Private Shared Function Quantity(ByVal value As Decimal) As String
        Return value.ToString("n3")
    End Function
End Class

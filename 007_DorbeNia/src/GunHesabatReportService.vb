Imports System.Data.SqlClient

Public NotInheritable Class GunHesabatReportService
    ''' <summary>
    ''' The constructor is private and every member is Shared, so the class is never instantiated
    ''' and all calls go through Load.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Percent thresholds checked against ProfitMargin in ApplyExecutiveEvaluation. A positive
    ''' margin below 5 is rated weak, 5 up to just under 15 is normal, and 15 or more is healthy.
    ''' </summary>
    Private Const MinimumAcceptableMargin As Decimal = 5D
    Private Const MinimumGoodMargin As Decimal = 15D
    ''' <summary>
    ''' Percent change against the previous period of equal length that BuildSalesTrendText needs
    ''' before it calls sales higher or weaker. The limit is inclusive in both directions, so
    ''' exactly +10 or -10 already counts.
    ''' </summary>
    Private Const SalesTrendThreshold As Decimal = 10D

    ''' <summary>
    ''' Entry point. It fills the Set_Hesabat tables for one window, loads the summary, campaign and
    ''' cashier figures through their own queries, then turns everything into display rows.
    ''' BuildRows reads the finished summary, so the summary must be built first.
    ''' </summary>
    Public Shared Function Load(ByVal range As ReportDateRange) As GunHesabatReportData
        ' A missing range, or one without a date filter, falls back to today's period. The range
        ' returned in the result is this replaced one, not the caller's.
        If range Is Nothing OrElse Not range.HasDateFilter Then
            range = ReportPeriodHelper.Today(Date.Today)
        End If

        ' Both dates are read through .Value. After the fallback above, the code relies on
        ' HasDateFilter meaning both ends are set.
        Dim startDate = range.StartDate.Value
        Dim endDate = range.EndDate.Value
        Dim dataSet As New Set_Hesabat()

        ' Each adapter is filled for the same start and end instant, so every section of the
        ' report covers one identical window.
        Using adapter As New Set_HesabatTableAdapters.TbsatisTableAdapter()
            adapter.Fill(dataSet.Tbsatis, startDate, endDate)
        End Using

        Using adapter As New Set_HesabatTableAdapters.TbpartnyorTableAdapter()
            adapter.Fill(dataSet.Tbpartnyor, startDate, endDate)
        End Using

        Using adapter As New Set_HesabatTableAdapters.TbxerclerTableAdapter()
            adapter.Fill(dataSet.Tbxercler, startDate, endDate)
        End Using

        Using adapter As New Set_HesabatTableAdapters.TbkassaTableAdapter()
            adapter.Fill(dataSet.Tbkassa, startDate, endDate)
        End Using

        Using adapter As New Set_HesabatTableAdapters.TbalisTableAdapter()
            adapter.Fill(dataSet.Tbalis, startDate, endDate)
        End Using

        ' The stock table is filled with the end date only. The depot rows therefore show stock
        ' value as of the period end, not movement inside the period.
        Using adapter As New Set_HesabatTableAdapters.TbmalqaliqTableAdapter()
            adapter.Fill(dataSet.Tbmalqaliq, endDate)
        End Using

        ' Order matters. BuildSummary must finish before BuildRows because the rows and the row
        ' explanations read its computed fields. Campaign and cashier data are loaded separately
        ' because they come from their own queries rather than the typed dataset.
        Dim summary = BuildSummary(dataSet, startDate, endDate)
        Dim campaign = LoadCampaignSummary(startDate, endDate)
        Dim cashiers = LoadCashierSummaries(startDate, endDate)
        Dim rows = BuildRows(dataSet, summary, campaign, cashiers)

        Return New GunHesabatReportData With {
            .Rows = rows,
            .Summary = summary,
            .Range = range,
            .Campaign = campaign,
            .Cashiers = cashiers
        }
    End Function

    ''' <summary>
    ''' Copies the single-row totals from the filled tables, then adds the derived and separately
    ''' loaded figures. It finishes with the status evaluation, which needs every other field
    ''' already set.
    ''' </summary>
    Private Shared Function BuildSummary(ByVal dataSet As Set_Hesabat, ByVal startDate As Date, ByVal endDate As Date) As GunHesabatSummary
        ' PeriodDays counts calendar days inclusively, so a window inside one day gives 1 and
        ' 01.03 to 07.03 gives 7. Every ReadFirstDecimal call here reads only the first row, and a
        ' missing row or column yields 0.
        Dim summary As New GunHesabatSummary With {
            .PeriodDays = DateDiff(DateInterval.Day, startDate.Date, endDate.Date) + 1,
            .ReportRange = FormatDateTimeRange(startDate, endDate),
            .SalesTotal = ReadFirstDecimal(dataSet.Tbsatis, "Toplam_Satis"),
            .SalesReturnTotal = ReadFirstDecimal(dataSet.Tbsatis, "Toplam_Satis_Qaytarma"),
            .NetSales = ReadFirstDecimal(dataSet.Tbsatis, "Yekun_Satis"),
            .CashSales = ReadFirstDecimal(dataSet.Tbsatis, "Toplam_Nag_Satis"),
            .CardSales = ReadFirstDecimal(dataSet.Tbsatis, "Toplam_Kart_Satis"),
            .BonusSales = ReadFirstDecimal(dataSet.Tbsatis, "Toplam_Bonus_Satis"),
            .UnpaidSales = ReadFirstDecimal(dataSet.Tbsatis, "Odenilmeyen_Mebleg"),
            .ExpenseTotal = ReadFirstDecimal(dataSet.Tbsatis, "Toplam_Sair_Xercler"),
            .PurchaseTotal = ReadFirstDecimal(dataSet.Tbalis, "toplam_alis"),
            .PurchaseReturnTotal = ReadFirstDecimal(dataSet.Tbalis, "alis_qaytarma"),
            .PartnerIncome = ReadFirstDecimal(dataSet.Tbsatis, "Partnyorlardan_Medaxil"),
            .PartnerPayment = ReadFirstDecimal(dataSet.Tbsatis, "Partnyorlara_Odenis"),
            .CashBalance = ReadFirstDecimal(dataSet.Tbsatis, "Kassa_Toplam_Nagd"),
            .CardBalance = ReadFirstDecimal(dataSet.Tbsatis, "Kassa_Toplam_Kart"),
            .StockPurchaseValue = ReadFirstDecimal(dataSet.Tbmalqaliq, "ToplamAlis"),
            .StockSaleValue = ReadFirstDecimal(dataSet.Tbmalqaliq, "ToplamSatis"),
            .StockCollectValue = ReadFirstDecimal(dataSet.Tbmalqaliq, "ToplamToplan")
        }

        ' For example, a purchase of 5,000 with 300 returned to the supplier gives a PurchaseNet
        ' of 4,700.
        summary.PurchaseNet = summary.PurchaseTotal - summary.PurchaseReturnTotal
        summary.DiscountTotal = LoadDiscountTotal(startDate, endDate)
        ' LoadProfitSummary adds into SoldCostTotal and GrossProfit, so it must run exactly once
        ' per summary and before ProfitAfterExpense is computed below.
        LoadProfitSummary(summary, startDate, endDate)
        ' The comparison window has the same length and ends 3 ms before startDate, so it does not
        ' include the current period's start. A 7-day report starting 01.03 00:00 compares with
        ' 22.02 00:00 up to just before 01.03.
        summary.PreviousSalesTotal = LoadSalesTotal(startDate.AddMilliseconds(-3).Subtract(endDate - startDate), startDate.AddMilliseconds(-3))
        ' For example, a GrossProfit of 1,200 with expenses of 200 gives a ProfitAfterExpense of
        ' 1,000.
        summary.ProfitAfterExpense = summary.GrossProfit - summary.ExpenseTotal
        ' Guards the division. With zero net sales ProfitMargin keeps its default, and
        ' ApplyExecutiveEvaluation handles that case through its separate no-sales branch.
        If summary.NetSales <> 0 Then
            ' Margin is taken after expenses and relative to net sales. For example, 1,000 / 8,000
            ' * 100 = 12.50.
            summary.ProfitMargin = Math.Round(summary.ProfitAfterExpense / summary.NetSales * 100D, 2)
        End If
        ' Receivables and payables are balances up to the end date, not movement inside the
        ' period. NetCariBalance can only be computed after they are loaded.
        LoadCariSummary(summary, endDate)
        summary.NetCariBalance = summary.ReceivableTotal - summary.PayableTotal
        ' Runs last because the status uses sales, profit, margin, expenses, the previous total
        ' and the receivable/payable balances.
        ApplyExecutiveEvaluation(summary)

        Return summary
    End Function

    ''' <summary>
    ''' Produces the flat table that the report view binds to. Each row carries a section (Bolme), a
    ''' label (Gosterici), an amount, a short note (Elave), a plain explanation, a longer detail
    ''' text, a row kind used for colouring, and a group name. Rows are appended in fixed section
    ''' order, and Sira records that order.
    ''' </summary>
    Private Shared Function BuildRows(ByVal dataSet As Set_Hesabat, ByVal summary As GunHesabatSummary, ByVal campaign As GunHesabatCampaignSummary, ByVal cashiers As IList(Of GunHesabatCashierSummary)) As DataTable
        Dim table As New DataTable("GunHesabat")
        table.Columns.Add("Sira", GetType(Integer))
        table.Columns.Add("Bolme", GetType(String))
        table.Columns.Add("Gosterici", GetType(String))
        table.Columns.Add("Mebleg", GetType(Decimal))
        table.Columns.Add("Elave", GetType(String))
        table.Columns.Add("Izah", GetType(String))
        table.Columns.Add("DetailText", GetType(String))
        table.Columns.Add("ReportPeriodText", GetType(String))
        table.Columns.Add("ReportRowKind", GetType(String))
        table.Columns.Add("ReportGroup", GetType(String))
        ' AddRow reads the period text from this extended property on every call, so it must be
        ' set before the first row is added.
        table.ExtendedProperties("ReportPeriodText") = summary.ReportRange

        ' Passed ByRef to AddRow, which increments it before writing. Sira therefore runs 1, 2, 3
        ' without gaps, in insertion order.
        Dim order = 0
        ' The headline row comes first. Its explanation is the full sentence from
        ' BuildPlainSummary, which BuildPlainGunRowExplanation returns unchanged for this label.
        AddRow(table, order, "Yekun", "Ümumi nəticə", summary.ProfitAfterExpense, "Qazanc faizi: " & summary.ProfitMargin.ToString("n2") & " %", BuildPlainSummary(summary), RowKind(summary.ProfitAfterExpense, False), "Summary")
        AddRow(table, order, "Satış", "Net satış", summary.NetSales, "Qaytarmadan sonra", "Müştərilərə satılan mallardan qaytarmalar çıxılandan sonra qalan satış məbləği.", RowKind(summary.NetSales, False), "Sales")
        AddRow(table, order, "Satış", "Ümumi satış", summary.SalesTotal, "Qaytarma çıxılmadan", "Müştərilərə yazılan satışın qaytarma çıxılmamış məbləği.", "Info", "Sales")
        ' Returns get the Warning kind only when positive. A zero return leaves the kind empty
        ' instead of Info.
        AddRow(table, order, "Satış", "Satış qaytarması", summary.SalesReturnTotal, "", "Müştərinin geri qaytardığı malların satış məbləği. Bu satış deyil, satışdan çıxılan qaytarmadır.", If(summary.SalesReturnTotal > 0, "Warning", ""), "Sales")

        AddRow(table, order, "Ödəniş", "Nağd satış ödənişi", summary.CashSales, "", "Satışa görə kassaya nağd daxil olan pul.", "Info", "Sales")
        AddRow(table, order, "Ödəniş", "Kart satış ödənişi", summary.CardSales, "", "Satışa görə kartla daxil olan pul.", "Info", "Sales")
        AddRow(table, order, "Ödəniş", "Bonus satış ödənişi", summary.BonusSales, "", "Bonus kartla bağlanan satış ödənişi.", "Info", "Sales")
        ' Unpaid sales above zero are flagged, because that part of the sale has no matching
        ' payment.
        AddRow(table, order, "Ödəniş", "Açıq qalan satış", summary.UnpaidSales, "", "Satış yazılıb, amma bu hissənin ödənişi tam görünmür.", If(summary.UnpaidSales > 0, "Warning", ""), "Sales")

        AddRow(table, order, "Satış", "Ümumi endirim", summary.DiscountTotal, "", "Seçilən dövrdə satışlara tətbiq olunmuş net endirim məbləği.", If(summary.DiscountTotal > 0, "Warning", ""), "Sales")

        ' Campaign rows appear only when LoadCampaignSummary found its table and read it.
        ' Otherwise the whole campaign block is omitted.
        If campaign IsNot Nothing AndAlso campaign.IsAvailable Then
            Dim campaignNote = campaign.SaleReceiptCount.ToString() & " satış qəbzi, " & campaign.AppliedCampaignCount.ToString() & " kampaniya"
            AddRow(table, order, "Kampaniya", "Kampaniyalı satış", campaign.NetSalesAmount, campaignNote, "Kampaniya tətbiq olunan məhsulların qaytarma və ləğvlər çıxıldıqdan sonrakı satış məbləği.", "Info", "Campaign")
            ' The net discount row is a Warning when positive and Info otherwise. The note shows
            ' the average discount that LoadCampaignSummary computed against the gross amount.
            AddRow(table, order, "Kampaniya", "Kampaniya endirimi", campaign.NetDiscountAmount, "Orta endirim: " & campaign.AverageDiscountPercent.ToString("n2") & " %", "Kampaniya ilə verilən endirimdən qaytarma və ləğv zamanı geri alınan endirim çıxılıb.", If(campaign.NetDiscountAmount > 0D, "Warning", "Info"), "Campaign")
            AddRow(table, order, "Kampaniya", "Endirimdən əvvəl məbləğ", campaign.GrossAmount, "Kampaniyalı miqdar: " & QuantityText(campaign.NetQuantity), "Kampaniya tətbiq olunan məhsullar endirimsiz qiymətlə satılsaydı görünəcək net məbləğ.", "Info", "Campaign")
            ' The reversed discount row is added only when some campaign discount was returned or
            ' cancelled in the window.
            If campaign.ReversedDiscountAmount <> 0D Then
                AddRow(table, order, "Kampaniya", "Geri qaytarılan kampaniya endirimi", campaign.ReversedDiscountAmount, campaign.ReturnOrCancellationCount.ToString() & " qaytarma/ləğv sənədi", "Qaytarılan və ya ləğv olunan kampaniyalı satışlara aid endirim məbləği.", "Info", "Campaign")
            End If
        End If

        ' One row per cashier, in the order the stored procedure returned them. An empty list from
        ' a failed load simply adds nothing.
        If cashiers IsNot Nothing Then
            For Each cashier In cashiers
                ' Cash, bank, bonus and return totals are folded into the note, while the row
                ' amount is the cashier's net total.
                Dim cashierNote = String.Format("Nağd {0}, bank {1}, bonus {2}, qaytarma {3}", MoneyText(cashier.CashTotal), MoneyText(cashier.CardTotal), MoneyText(cashier.BonusTotal), MoneyText(cashier.ReturnTotal))
                AddRow(table, order, "Kassir", cashier.Name, cashier.NetTotal, cashierNote, "Bu kassirin seçilən dövr üzrə qaytarmadan sonrakı satış yekunu.", "Info", "Sales")
            Next
        End If

        AddRow(table, order, "Mənfəət", "Satılan malın maya dəyəri", summary.SoldCostTotal, "", "Bu dövrdə satılan malların bizə alış/maya dəyəri.", "Info", "Profit")
        ' With allowNeutralNegative False, a negative gross profit is marked Bad and a positive
        ' one Good.
        AddRow(table, order, "Mənfəət", "Satışdan qalan qazanc", summary.GrossProfit, "", "Net satışdan satılan malın maya dəyəri çıxılandan sonra qalan məbləğ.", RowKind(summary.GrossProfit, False), "Profit")
        AddRow(table, order, "Mənfəət", "Sair xərclər", summary.ExpenseTotal, "", "Bu dövrdə satış və alışdan başqa yazılan əlavə xərclər.", If(summary.ExpenseTotal > 0, "Warning", ""), "Expense")
        AddRow(table, order, "Mənfəət", "Xərcdən sonra qazanc", summary.ProfitAfterExpense, "Qazanc faizi: " & summary.ProfitMargin.ToString("n2") & " %", "Satışdan qalan qazancdan sair xərclər çıxılandan sonra qalan yekun nəticə.", RowKind(summary.ProfitAfterExpense, False), "Profit")

        AddRow(table, order, "Alış", "Firmadan alış", summary.PurchaseTotal, "", "Tədarükçülərdən alınan malların ümumi məbləği.", "Info", "Purchase")
        AddRow(table, order, "Alış", "Firmaya qaytarılan mal", summary.PurchaseReturnTotal, "", "Tədarükçüyə geri qaytarılan malların məbləği. Bu alış deyil, alışdan çıxılan qaytarmadır.", If(summary.PurchaseReturnTotal > 0, "Warning", ""), "Purchase")
        AddRow(table, order, "Alış", "Net alış", summary.PurchaseNet, "", "Firmadan alışdan firmaya qaytarılan mal çıxılandan sonra qalan alış məbləği.", "Info", "Purchase")

        ' Cash differences use allowNeutralNegative True, so more money out than in shows as a
        ' Warning, not Bad, since it is a period difference rather than a loss.
        AddRow(table, order, "Kassa", "Nağd kassa fərqi", summary.CashBalance, "Bu dövrün fərqi", "Nağd kassaya girən və kassadan çıxan pulun seçilən dövr üzrə fərqi. Bu, kassanın bütün tarix üzrə son qalığı kimi oxunmamalıdır.", RowKind(summary.CashBalance, True), "Cash")
        AddRow(table, order, "Kassa", "Kart kassa fərqi", summary.CardBalance, "Bu dövrün fərqi", "Kart üzrə daxil olan və çıxan məbləğlərin seçilən dövr üzrə fərqi.", RowKind(summary.CardBalance, True), "Cash")
        ' Adds one cash and one card difference row for each register in Tbkassa. A register with
        ' a blank or missing name is labelled "Kassa".
        For Each row As DataRow In dataSet.Tbkassa.Rows
            Dim kassaAd = ReadText(row, "kassaad", "Kassa")
            AddRow(table, order, "Kassa", kassaAd & " - nağd fərq", ReadDecimal(row, "kassa_nagd"), "", "Bu kassada nağd giriş-çıxış fərqi.", "Info", "Cash")
            AddRow(table, order, "Kassa", kassaAd & " - kart fərq", ReadDecimal(row, "kassa_kart"), "", "Bu kassada kart giriş-çıxış fərqi.", "Info", "Cash")
        Next

        ' Receivables and payables are flagged as Warning whenever any open amount exists,
        ' regardless of direction.
        AddRow(table, order, "Cari", "Bizə borcludurlar", summary.ReceivableTotal, "Son tarixə görə", "Seçilən son tarixə qədər müştəri və carilərin bizə ödəməli olduğu açıq məbləğ.", If(summary.ReceivableTotal > 0, "Warning", ""), "Cari")
        AddRow(table, order, "Cari", "Biz borcluyuq", summary.PayableTotal, "Son tarixə görə", "Seçilən son tarixə qədər bizim carilərə və tədarükçülərə ödəməli olduğumuz açıq məbləğ.", If(summary.PayableTotal > 0, "Warning", ""), "Cari")
        AddRow(table, order, "Cari", "Net borc-alacaq", summary.NetCariBalance, "Bizə borc - bizim borc", "Bizə borcludurlar məbləğindən bizim borcumuz çıxılıb. Müsbət rəqəm bizə pul qalır, mənfi rəqəm bizim ödəməli olduğumuz pul var deməkdir.", RowKind(summary.NetCariBalance, True), "Cari")
        AddRow(table, order, "Partnyor", "Partnyordan daxil olan", summary.PartnerIncome, "", "Partnyor carilərindən daxil olan məbləğ.", "Info", "Cari")
        AddRow(table, order, "Partnyor", "Partnyora ödənən", summary.PartnerPayment, "", "Partnyorlara ödənən məbləğ.", "Info", "Cari")
        ' One row per partner account in Tbpartnyor. The amount is income minus payment, so 800 in
        ' and 300 out gives 500. The payment type text becomes the note.
        For Each row As DataRow In dataSet.Tbpartnyor.Rows
            Dim partnyorAdi = ReadText(row, "cariad", "(adsız cari)")
            Dim xalisMedaxil = ReadDecimal(row, "medaxil") - ReadDecimal(row, "mexaric")
            AddRow(table, order, "Partnyor detal", partnyorAdi, xalisMedaxil, ReadText(row, "odemetip", ""), "Bu partnyor üzrə daxil olan puldan çıxan pul çıxılandan sonra qalan xalis məbləğ.", RowKind(xalisMedaxil, True), "Cari")
        Next

        ' Stock is shown at three price bases (purchase, sale and the alternative price), all from
        ' the end-date snapshot. These rows are always Info because they are not money.
        AddRow(table, order, "Depo", "Depoda qalan malın maya dəyəri", summary.StockPurchaseValue, "", "Depoda qalan malların alış qiyməti ilə təxmini dəyəri.", "Info", "Stock")
        AddRow(table, order, "Depo", "Depoda qalan malın satış dəyəri", summary.StockSaleValue, "", "Depoda qalan mallar satılsa, satış qiyməti ilə görünən təxmini dəyər.", "Info", "Stock")
        AddRow(table, order, "Depo", "Alternativ qiymətlə depo dəyəri", summary.StockCollectValue, "", "Depoda qalan malların alternativ/toplanmalı qiymət ilə dəyəri.", "Info", "Stock")

        ' Every expense entry is listed separately with Warning kind, after the stock rows. Its
        ' notes column becomes the row note.
        For Each row As DataRow In dataSet.Tbxercler.Rows
            Dim xercAdi = ReadText(row, "teyinatad", "Xərc")
            Dim qeyd = ReadText(row, "qeydler", "")
            AddRow(table, order, "Xərc detal", xercAdi, ReadDecimal(row, "mexaric"), qeyd, "Bu dövrdə yazılmış ayrıca xərc sətri.", "Warning", "Expense")
        Next

        Return table
    End Function

    ''' <summary>
    ''' Appends one fully populated row. It builds the plain explanation first and then the detail
    ''' text from it, so the detail always contains the same explanation shown in Izah. Null note
    ''' and kind are stored as empty strings.
    ''' </summary>
    Private Shared Sub AddRow(ByVal table As DataTable, ByRef order As Integer, ByVal bolme As String, ByVal gosterici As String, ByVal mebleg As Decimal, ByVal elave As String, ByVal izah As String, ByVal kind As String, ByVal groupName As String)
        order += 1
        ' Reads the period text stored by BuildRows. If that property were never set, every row
        ' would carry an empty period.
        Dim periodText As String = Convert.ToString(table.ExtendedProperties("ReportPeriodText"))
        Dim izahText As String = BuildPlainGunRowExplanation(bolme, gosterici, mebleg, elave, izah)
        Dim row = table.NewRow()
        row("Sira") = order
        row("Bolme") = bolme
        row("Gosterici") = gosterici
        row("Mebleg") = mebleg
        row("Elave") = If(elave, String.Empty)
        row("Izah") = izahText
        ' The detail text is built from the already generated explanation (izahText), not the raw
        ' izah argument.
        row("DetailText") = BuildGunRowDetailText(periodText, bolme, gosterici, mebleg, elave, izahText)
        row("ReportPeriodText") = periodText
        row("ReportRowKind") = If(kind, String.Empty)
        row("ReportGroup") = groupName
        table.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Builds the headline sentence for the summary row from net sales, sold cost, gross profit,
    ''' expenses, the after-expense result and the receivable/payable position.
    ''' </summary>
    Private Shared Function BuildPlainSummary(ByVal summary As GunHesabatSummary) As String
        Dim cariText As String
        ' A positive NetCariBalance means others owe us more than we owe. A negative one is
        ' described with its absolute value as an amount we must pay. Zero produces the "no open
        ' balance" sentence.
        If summary.NetCariBalance > 0 Then
            cariText = "Cari tərəfdə nəticə bizim xeyrimizədir: bizə " & MoneyText(summary.NetCariBalance) & " ödənməli açıq məbləğ qalır."
        ElseIf summary.NetCariBalance < 0 Then
            cariText = "Cari tərəfdə nəticə bizim borcumuzdur: " & MoneyText(Math.Abs(summary.NetCariBalance)) & " ödəməli açıq məbləğ görünür."
        Else
            cariText = "Cari tərəfdə açıq borc-alacaq görünmür."
        End If

        ' Zero counts as profit, so a result of exactly 0 is described as "0.00 ₼ qazanc" rather
        ' than a loss.
        Dim sonucText = If(summary.ProfitAfterExpense >= 0,
                           "xərcdən sonra " & MoneyText(summary.ProfitAfterExpense) & " qazanc qalır",
                           "xərcdən sonra " & MoneyText(Math.Abs(summary.ProfitAfterExpense)) & " zərər görünür")

        Return summary.ReportRange & " üzrə net satış " & MoneyText(summary.NetSales) & ", satılan malın maya dəyəri " & MoneyText(summary.SoldCostTotal) &
               ", satışdan qalan qazanc " & MoneyText(summary.GrossProfit) & ", sair xərclər " & MoneyText(summary.ExpenseTotal) &
               " və nəticə olaraq " & sonucText & ". " &
               "Qazanc faizi net satışa görə hesablanır. " & cariText
    End Function

    ''' <summary>
    ''' Chooses a readable sentence for a row. A match on the label (gosterici) is checked first and
    ''' wins over the section (bolme). Those label-specific sentences replace the caller's izah text
    ''' entirely, and only the note is appended.
    ''' </summary>
    Private Shared Function BuildPlainGunRowExplanation(ByVal bolme As String, ByVal gosterici As String, ByVal mebleg As Decimal, ByVal elave As String, ByVal izah As String) As String
        ' Non-blank notes are trimmed and appended as " Qeyd: ...". Blank or null notes add
        ' nothing.
        Dim noteText = If(String.IsNullOrWhiteSpace(elave), String.Empty, " Qeyd: " & elave.Trim() & ".")
        Dim baseText = If(String.IsNullOrWhiteSpace(izah), String.Empty, " " & izah.Trim())
        Dim sum = MoneyText(mebleg)

        Select Case gosterici
            Case "Ümumi nəticə"
                ' For the headline row a non-blank izah is returned as it is, without the note,
                ' because BuildPlainSummary already holds the complete sentence.
                Return If(String.IsNullOrWhiteSpace(izah), "Seçilən dövrün yekunu " & sum & " göstərir." & noteText, izah)
            Case "Net satış"
                Return "Net satış " & sum & "-dir. Bu, müştərilərə satılan mallardan satış qaytarmaları çıxılandan sonra qalan satış məbləğidir." & noteText
            Case "Ümumi satış"
                Return "Ümumi satış " & sum & "-dir. Bu rəqəmdə qaytarmalar hələ çıxılmayıb." & noteText
            Case "Satış qaytarması"
                Return "Satış qaytarması " & sum & "-dir. Bu, müştərinin geri qaytardığı maldır; satış kimi deyil, satışdan çıxılan məbləğ kimi oxunmalıdır." & noteText
            Case "Satışdan qalan qazanc"
                Return "Satışdan qalan qazanc " & sum & "-dir. Net satışdan satılan malın maya dəyəri çıxılanda bu məbləğ qalır." & noteText
            Case "Xərcdən sonra qazanc"
                Return "Xərcdən sonra nəticə " & sum & "-dir. Satışdan qalan qazancdan sair xərclər çıxılandan sonra bu rəqəm alınır." & noteText
            Case "Net borc-alacaq"
                Return "Net borc-alacaq " & sum & "-dir. Bizə borcludurlar məbləğindən bizim borcumuz çıxılıb; müsbət rəqəm bizə ödənməli pul, mənfi rəqəm bizim ödəməli olduğumuz pul deməkdir." & noteText
        End Select

        ' Section-based sentences keep the caller's izah after the note. For example, a Satış row
        ' for "Ümumi endirim" gets the generic sales sentence followed by its own discount
        ' explanation.
        Select Case bolme
            Case "Satış"
                Return "Satışda " & gosterici & " məbləği " & sum & "-dir. Bu, seçilən dövrdə müştərilərlə bağlı satış pulunu göstərir." & noteText & baseText
            Case "Ödəniş"
                Return "Ödənişdə " & gosterici & " məbləği " & sum & "-dir. Bu, həmin ödəniş növü ilə daxil olan və ya satışa yazılan puldur." & noteText & baseText
            Case "Mənfəət"
                Return "Mənfəətdə " & gosterici & " məbləği " & sum & "-dir. Bu sətir satışdan sonra bizə nə qaldığını sadə şəkildə göstərir." & noteText & baseText
            Case "Alış"
                Return "Alışda " & gosterici & " məbləği " & sum & "-dir. Bu, seçilən dövrdə tədarükçüdən alınan və ya geri qaytarılan mal puludur." & noteText & baseText
            Case "Kassa"
                Return "Kassada " & gosterici & " məbləği " & sum & "-dir. Bu, seçilən dövrdə kassaya girən və kassadan çıxan pulun fərqidir." & noteText & baseText
            Case "Cari"
                Return "Caridə " & gosterici & " məbləği " & sum & "-dir. Bu, müştəri və tədarükçülərlə açıq qalan borc-alacağı göstərir." & noteText & baseText
            Case "Partnyor", "Partnyor detal"
                Return "Partnyorda " & gosterici & " məbləği " & sum & "-dir. Bu, partnyordan gələn və ya partnyora ödənən pul hərəkətidir." & noteText & baseText
            Case "Depo"
                Return "Depoda " & gosterici & " məbləği " & sum & "-dir. Bu, depoda qalan malın dəyəridir; kassa pulu deyil." & noteText & baseText
            Case "Xərc detal"
                Return "Xərcdə " & gosterici & " üçün " & sum & " yazılıb." & noteText & baseText
            Case "Yekun"
                Return If(String.IsNullOrWhiteSpace(izah), "Seçilən dövrün yekunu " & sum & " göstərir." & noteText, izah)
            ' Sections without a case of their own, such as Kampaniya and Kassir rows, get a
            ' generic amount sentence plus the note and izah.
            Case Else
                Return gosterici & " sətrində görünən məbləğ " & sum & "-dir." & noteText & baseText
        End Select
    End Function

    ''' <summary>
    ''' Assembles the longer text shown for a selected row: the period, the plain explanation, a
    ''' section hint and the short note. Parts are separated by a blank line, and empty parts are
    ''' dropped so no stray blank paragraphs appear.
    ''' </summary>
    Private Shared Function BuildGunRowDetailText(ByVal periodText As String, ByVal bolme As String, ByVal gosterici As String, ByVal mebleg As Decimal, ByVal elave As String, ByVal plainText As String) As String
        Dim parts As New List(Of String) From {
            periodText & " üzrə baxırsınız.",
            plainText,
            BuildDetailHint(bolme, gosterici, mebleg)
        }

        If Not String.IsNullOrWhiteSpace(elave) Then
            parts.Add("Qısa qeyd: " & elave.Trim() & ".")
        End If

        Return String.Join(Environment.NewLine & Environment.NewLine, parts.Where(Function(part) Not String.IsNullOrWhiteSpace(part)))
    End Function

    ''' <summary>
    ''' Returns an extra reading hint for a row. As in BuildPlainGunRowExplanation, a label match
    ''' wins over the section. Rows matching neither, such as Satış or Ödəniş rows not listed by
    ''' label, get an empty string that BuildGunRowDetailText then drops.
    ''' </summary>
    Private Shared Function BuildDetailHint(ByVal bolme As String, ByVal gosterici As String, ByVal mebleg As Decimal) As String
        Select Case gosterici
            Case "Ümumi nəticə"
                Return "Bu sətir bütün hesabatın yekunudur. Satış, satılan malın maya dəyəri və sair xərclər birlikdə nəzərə alınır."
            Case "Net satış"
                Return "Net satış pulun kassaya tam girib-girmədiyini göstərmir; o, satılan malların qaytarmadan sonrakı satış məbləğidir."
            ' Sales returns and supplier returns share one hint even though they sit in different
            ' sections.
            Case "Satış qaytarması", "Firmaya qaytarılan mal"
                Return "Qaytarma ayrıca göstərilir ki, satış və alış rəqəmləri şişmiş görünməsin."
            Case "Satışdan qalan qazanc"
                Return "Bu hələ son qazanc deyil; çünki sair xərclər bundan sonra çıxılır."
            Case "Xərcdən sonra qazanc"
                ' The after-expense hint depends on the sign. Zero takes the positive wording.
                Return If(mebleg < 0D,
                          "Bu rəqəm mənfidirsə, həmin dövrdə xərclər və maya satışdan qalan məbləği keçib.",
                          "Bu rəqəm müsbətdirsə, satışdan və xərclərdən sonra biznesin həmin dövr üzrə qazancı qalır.")
            Case "Net borc-alacaq"
                Return "Bu rəqəm dövr satışından ayrı məsələdir: seçilən son tarixə qədər yığılan açıq borc-alacaq vəziyyətini göstərir."
        End Select

        Select Case bolme
            Case "Kassa"
                Return "Kassa sətirləri bu dövrün giriş-çıxış fərqidir; bütün tarix üzrə kassanın yekun qalığı kimi oxunmamalıdır."
            ' Partner rows share the receivable/payable hint, so they are read as open balances up
            ' to the end date.
            Case "Cari", "Partnyor", "Partnyor detal"
                Return "Cari sətirlər seçilən son tarixə qədər açıq qalan borc-alacağı göstərir."
            Case "Depo"
                Return "Depo sətirləri real pul deyil; depoda qalan malların qiymətə görə hesablanmış dəyəridir."
            Case "Xərc detal"
                Return "Bu, yekun xərci böyüdən ayrıca xərc sətridir."
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Formats with two decimals in the current culture's number format and appends the ₼ sign. For
    ''' example, 1234.5 becomes "1,234.50 ₼" under an invariant-style culture.
    ''' </summary>
    Private Shared Function MoneyText(ByVal value As Decimal) As String
        Return value.ToString("n2") & " ₼"
    End Function

    ''' <summary>
    ''' Sums the endirim column over documents of type 5 and 6 in the window. Type 5 adds the
    ''' discount and type 6 subtracts it, so a type-5 discount of 100 and a type-6 discount of 30
    ''' give 70.
    ''' </summary>
    Private Shared Function LoadDiscountTotal(ByVal startDate As Date, ByVal endDate As Date) As Decimal
        Try
            Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
                ' A document's time is saat when present and otherwise tarix1. Both ends of the
                ' window are inclusive, and ISNULL makes an empty window return 0 rather than
                ' NULL.
                Using command As New SqlCommand("SELECT CAST(ISNULL(SUM(CASE WHEN idqaimetip = 5 THEN ISNULL(endirim, 0) WHEN idqaimetip = 6 THEN -ISNULL(endirim, 0) ELSE 0 END), 0) AS decimal(18,2)) FROM dbo.Qaimeler WHERE idqaimetip IN (5, 6) AND COALESCE(saat, CAST(tarix1 AS datetime)) >= @StartDate AND COALESCE(saat, CAST(tarix1 AS datetime)) <= @EndDate;", connection)
                    command.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = startDate
                    command.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = endDate
                    ' A 60-second limit. A timeout raises an exception, and the Catch below turns
                    ' it into a zero discount.
                    command.CommandTimeout = 60

                    connection.Open()
                    Dim value = command.ExecuteScalar()
                    If value Is Nothing OrElse value Is DBNull.Value Then
                        Return 0D
                    End If

                    Return Convert.ToDecimal(value)
                End Using
            End Using
        Catch
            ' Any failure (connection, timeout or conversion) yields 0, so the report still builds
            ' with a zero discount row instead of failing.
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Shows times only when the window is not whole days. A start at exactly midnight together
    ''' with an end at 23:59 or later prints dates only, for example "01.03.2024 - 07.03.2024".
    ''' Otherwise it prints "dd.MM.yyyy HH:mm" on both ends.
    ''' </summary>
    Private Shared Function FormatDateTimeRange(ByVal startDate As Date, ByVal endDate As Date) As String
        Dim showTime = startDate.TimeOfDay <> TimeSpan.Zero OrElse endDate.TimeOfDay < New TimeSpan(23, 59, 0)
        If showTime Then
            Return String.Format("{0:dd.MM.yyyy HH:mm} - {1:dd.MM.yyyy HH:mm}", startDate, endDate)
        End If

        Return String.Format("{0:dd.MM.yyyy} - {1:dd.MM.yyyy}", startDate, endDate)
    End Function

    ''' <summary>
    ''' Loads the campaign totals for the window from one aggregate query on a single connection. It
    ''' first checks that the campaign table exists and stops early, with IsAvailable false, when it
    ''' does not.
    ''' </summary>
    Private Shared Function LoadCampaignSummary(ByVal startDate As Date, ByVal endDate As Date) As GunHesabatCampaignSummary
        Dim campaign As New GunHesabatCampaignSummary()
        Try
            Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
                connection.Open()
                ' OBJECT_ID with type U returns NULL when no such user table exists. This lets the
                ' report run on databases that lack the campaign table.
                Using checkCommand As New SqlCommand("SELECT CASE WHEN OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi', N'U') IS NULL THEN 0 ELSE 1 END;", connection)
                    campaign.IsAvailable = Convert.ToInt32(checkCommand.ExecuteScalar()) = 1
                End Using

                If Not campaign.IsAvailable Then
                    Return campaign
                End If

                ' Rows with operation 1 add to the totals, and every other operation subtracts.
                ' Campaigns and receipts are counted only over operation 1, and reversal documents
                ' over operations 2 and 3. The reversed discount is the positive sum of operations
                ' 2 and 3, so it is also contained, with a minus sign, in the net discount.
                Using command As New SqlCommand("SELECT COUNT(DISTINCT CASE WHEN EmeliyyatNovu = 1 THEN KampaniyaId END) AS KampaniyaSayi, COUNT(DISTINCT CASE WHEN EmeliyyatNovu = 1 THEN QaimeId END) AS SatisSenedSayi, COUNT(DISTINCT CASE WHEN EmeliyyatNovu IN (2, 3) THEN QaimeId END) AS GeriEmeliyyatSayi, ISNULL(SUM(CASE WHEN EmeliyyatNovu = 1 THEN Miqdar ELSE -Miqdar END), 0) AS NetMiqdar, ISNULL(SUM(CASE WHEN EmeliyyatNovu = 1 THEN EsasVahidQiymet * Miqdar ELSE -(EsasVahidQiymet * Miqdar) END), 0) AS EsasMebleg, ISNULL(SUM(CASE WHEN EmeliyyatNovu = 1 THEN KampaniyaliVahidQiymet * Miqdar ELSE -(KampaniyaliVahidQiymet * Miqdar) END), 0) AS NetSatisMeblegi, ISNULL(SUM(CASE WHEN EmeliyyatNovu = 1 THEN EndirimMeblegi ELSE -EndirimMeblegi END), 0) AS NetEndirimMeblegi, ISNULL(SUM(CASE WHEN EmeliyyatNovu IN (2, 3) THEN EndirimMeblegi ELSE 0 END), 0) AS GeriQaytarilanEndirim FROM dbo.SatisKampaniyaTetbiqi WHERE Yaradildi >= @StartDate AND Yaradildi <= @EndDate;", connection)
                    command.CommandTimeout = 60
                    command.Parameters.Add("@StartDate", SqlDbType.DateTime2).Value = startDate
                    command.Parameters.Add("@EndDate", SqlDbType.DateTime2).Value = endDate

                    ' An aggregate without GROUP BY returns one row even for an empty window.
                    ' Empty sums become 0 through ISNULL, and counts become 0.
                    Using reader = command.ExecuteReader()
                        If reader.Read() Then
                            campaign.AppliedCampaignCount = ReaderInt32(reader, "KampaniyaSayi")
                            campaign.SaleReceiptCount = ReaderInt32(reader, "SatisSenedSayi")
                            campaign.ReturnOrCancellationCount = ReaderInt32(reader, "GeriEmeliyyatSayi")
                            campaign.NetQuantity = ReaderDecimal(reader, "NetMiqdar")
                            campaign.GrossAmount = ReaderDecimal(reader, "EsasMebleg")
                            campaign.NetSalesAmount = ReaderDecimal(reader, "NetSatisMeblegi")
                            campaign.NetDiscountAmount = ReaderDecimal(reader, "NetEndirimMeblegi")
                            campaign.ReversedDiscountAmount = ReaderDecimal(reader, "GeriQaytarilanEndirim")
                        End If
                    End Using
                End Using
            End Using

            ' The average is taken only over a positive gross amount. For example, a net discount
            ' of 150 on a gross of 1,000 gives 15.00, rounded half away from zero.
            If campaign.GrossAmount > 0D Then
                campaign.AverageDiscountPercent = Math.Round(campaign.NetDiscountAmount * 100D / campaign.GrossAmount, 2, MidpointRounding.AwayFromZero)
            End If
        Catch ex As SqlException
            ' Only SqlException is caught. It discards any partly filled values and returns a new
            ' GunHesabatCampaignSummary, while other exception types propagate out of Load.
            Return New GunHesabatCampaignSummary()
        End Try

        Return campaign
    End Function

    ''' <summary>
    ''' A NULL column reads as 0. GetOrdinal throws when the column is absent, so the name must
    ''' match the query alias exactly.
    ''' </summary>
    Private Shared Function ReaderInt32(ByVal reader As SqlDataReader, ByVal columnName As String) As Integer
        Dim ordinal = reader.GetOrdinal(columnName)
        If reader.IsDBNull(ordinal) Then
            Return 0
        End If

        Return Convert.ToInt32(reader.GetValue(ordinal))
    End Function

    Private Shared Function ReaderDecimal(ByVal reader As SqlDataReader, ByVal columnName As String) As Decimal
        Dim ordinal = reader.GetOrdinal(columnName)
        If reader.IsDBNull(ordinal) Then
            Return 0D
        End If

        Return Convert.ToDecimal(reader.GetValue(ordinal))
    End Function

    ''' <summary>
    ''' Formats with three decimals, then strips trailing zeros and a trailing separator. For
    ''' example, 12.500 becomes "12.5" and 3.000 becomes "3".
    ''' </summary>
    Private Shared Function QuantityText(ByVal value As Decimal) As String
        Return value.ToString("n3").TrimEnd("0"c).TrimEnd(","c, "."c)
    End Function

    ''' <summary>
    ''' Runs the per-user sales stored procedure and maps each result row to one cashier summary.
    ''' Because the procedure's column names are matched against several alternatives, the mapping
    ''' tolerates differently named result sets.
    ''' </summary>
    Private Shared Function LoadCashierSummaries(ByVal startDate As Date, ByVal endDate As Date) As List(Of GunHesabatCashierSummary)
        Dim cashiers As New List(Of GunHesabatCashierSummary)()
        Try
            Dim table As New DataTable()
            Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
                Using command As New SqlCommand("dbo.p_Api_satis_hesabat_istifadeci", connection)
                    command.CommandType = CommandType.StoredProcedure
                    ' This procedure gets a 120-second limit, twice the 60 used by the other
                    ' direct queries here.
                    command.CommandTimeout = 120
                    command.Parameters.Add("@ilktarix", SqlDbType.DateTime).Value = startDate
                    command.Parameters.Add("@sontarix", SqlDbType.DateTime).Value = endDate
                    Using adapter As New SqlDataAdapter(command)
                        adapter.Fill(table)
                    End Using
                End Using
            End Using

            ' Rows are converted after the connection is closed, since the adapter has already
            ' copied the result into the local table.
            For Each row As DataRow In table.Rows
                ' The first listed column that exists and holds non-blank text supplies the name.
                ' A row without any such column is labelled "Kassir".
                Dim cashierName = ReadFirstText(row, "istifadeci", "İstifadəçi", "Istifadeci", "ad", "Ad")
                If String.IsNullOrWhiteSpace(cashierName) Then
                    cashierName = "Kassir"
                End If

                ' For each amount, ReadFirstDecimal takes the first listed column that exists and
                ' is not NULL, even when its value is 0. Later alternatives are consulted only
                ' when earlier ones are missing or NULL.
                cashiers.Add(New GunHesabatCashierSummary With {
                    .Name = cashierName,
                    .SalesTotal = ReadFirstDecimal(row, "Api Satis Toplam", "Satış", "Satis", "Satis Toplam", "Satış Toplam"),
                    .ReturnTotal = ReadFirstDecimal(row, "Api Iade Toplam", "Iade Mebleg Toplam", "İade Məbləğ Toplam", "Iade Toplam"),
                    .NetTotal = ReadFirstDecimal(row, "Api Net YekunMebleg Toplam", "Net Mebleg Toplam", "Net Məbləğ Toplam", "Yekun"),
                    .CashTotal = ReadFirstDecimal(row, "Api Nagd Toplam", "Nağd", "Nagd"),
                    .CardTotal = ReadFirstDecimal(row, "Api Kart Toplam", "Kart", "Bank"),
                    .BonusTotal = ReadFirstDecimal(row, "Api Bonus Toplam", "Bonus"),
                    .DiscountTotal = ReadFirstDecimal(row, "Net Endirim Toplam", "Endirim Toplam", "Endirim")
                })
            Next
        Catch
        End Try

        ' Every exception is swallowed. A failed query returns an empty list, while a failure
        ' during conversion returns the cashiers mapped before it.
        Return cashiers
    End Function

    ''' <summary>
    ''' Reuses the same sales adapter for an arbitrary window and returns only Yekun_Satis from the
    ''' first row. Any failure gives 0, which BuildSalesTrendText treats as having no previous
    ''' sales.
    ''' </summary>
    Private Shared Function LoadSalesTotal(ByVal startDate As Date, ByVal endDate As Date) As Decimal
        Try
            Dim dataSet As New Set_Hesabat()
            Using adapter As New Set_HesabatTableAdapters.TbsatisTableAdapter()
                adapter.Fill(dataSet.Tbsatis, startDate, endDate)
            End Using
            Return ReadFirstDecimal(dataSet.Tbsatis, "Yekun_Satis")
        Catch
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Adds sold cost and profit over every row the profit procedure returns, on top of whatever
    ''' the summary already holds. An exception is passed on to the caller, so no partial sums are
    ''' reported.
    ''' </summary>
    Private Shared Sub LoadProfitSummary(ByVal summary As GunHesabatSummary, ByVal startDate As Date, ByVal endDate As Date)
        Try
            Dim profitData As New datamagazaDataSet()
            Using adapter As New datamagazaDataSetTableAdapters.pmenfeet_lifoTableAdapter()
                adapter.Fill(profitData.pmenfeet_lifo, startDate, endDate)
            End Using

            For Each row As DataRow In profitData.pmenfeet_lifo.Rows
                summary.SoldCostTotal += ReadDecimal(row, "Satis Oncesi Alis Tutar")
                summary.GrossProfit += ReadDecimal(row, "Kar-Zarar")
            Next
        Catch
            Throw
        End Try
    End Sub

    Private Shared Sub LoadCariSummary(ByVal summary As GunHesabatSummary, ByVal endDate As Date)
        Try
            ' No start date is given, so the balances accumulate from the beginning up to endDate
            ' rather than covering only the report window.
            Dim rangeForCari = New ReportDateRange(Nothing, endDate, "Dövr sonu")
            Dim balances = CariHesabatReportService.LoadCariBalancesAsOf(rangeForCari)

            ' Splits the per-account balances by sign. For example, balances 500, -200 and 0 give
            ' receivables of 500 and payables of 200, and zero balances are skipped. Any failure
            ' leaves both totals at their existing values.
            For Each balance In balances.Values
                If balance > 0D Then
                    summary.ReceivableTotal += balance
                ElseIf balance < 0D Then
                    summary.PayableTotal += Math.Abs(balance)
                End If
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sets StatusTitle and StatusText with a fixed precedence: no net sales first, then a loss,
    ''' then the two margin thresholds. Each text joins the relevant sentence with the trend,
    ''' expense and receivable/payable notes, and JoinStatusParts drops the empty ones.
    ''' </summary>
    Private Shared Sub ApplyExecutiveEvaluation(ByVal summary As GunHesabatSummary)
        Dim trendText = BuildSalesTrendText(summary)
        Dim cariText = BuildCariBalanceText(summary)
        Dim expenseText = BuildExpensePressureText(summary)

        ' With zero or negative net sales the margin is not meaningful. The status is then decided
        ' by net purchases, then by expenses, and otherwise reports an inactive period.
        If summary.NetSales <= 0D Then
            If summary.PurchaseNet > 0D Then
                summary.StatusTitle = "Satış gözlənilir"
                summary.StatusText = JoinStatusParts(
                    "Bu dövrdə " & MoneyText(summary.PurchaseNet) & " net alış var, amma satış dövriyyəsi görünmür.",
                    trendText,
                    "Malların satışa çıxmasını və qiymətləri yoxlamaq lazımdır.",
                    cariText)
            ElseIf summary.ExpenseTotal > 0D Then
                summary.StatusTitle = "Satış yoxdur"
                summary.StatusText = JoinStatusParts(
                    "Satış görünmür, amma " & MoneyText(summary.ExpenseTotal) & " xərc yazılıb.",
                    trendText,
                    "Xərcin səbəbini ayrıca yoxlamaq lazımdır.",
                    cariText)
            Else
                summary.StatusTitle = "Hərəkət zəifdir"
                summary.StatusText = JoinStatusParts(
                    summary.PeriodDays & " gün üzrə satış və alış hərəkəti görünmür.",
                    cariText)
            End If
            Return
        End If

        ' A negative after-expense result outranks the margin checks. For a positive result, 12.50
        ' % falls between 5 and 15 and becomes "Normal vəziyyət".
        If summary.ProfitAfterExpense < 0D Then
            summary.StatusTitle = "Zərər var"
            summary.StatusText = JoinStatusParts(
                "Xərclər çıxılandan sonra nəticə mənfidir (" & summary.ProfitMargin.ToString("n2") & "%).",
                trendText,
                expenseText,
                cariText)
        ElseIf summary.ProfitMargin < MinimumAcceptableMargin Then
            summary.StatusTitle = "Qazanc zəifdir"
            summary.StatusText = JoinStatusParts(
                "Nəticə müsbətdir, amma qazanc faizi zəifdir (" & summary.ProfitMargin.ToString("n2") & "%).",
                trendText,
                "Satış qiyməti, endirim və xərc nəzarəti yoxlanmalıdır.",
                expenseText,
                cariText)
        ElseIf summary.ProfitMargin < MinimumGoodMargin Then
            summary.StatusTitle = "Normal vəziyyət"
            summary.StatusText = JoinStatusParts(
                "Xərcdən sonra qazanc normaldır (" & summary.ProfitMargin.ToString("n2") & "%).",
                trendText,
                expenseText,
                cariText)
        Else
            summary.StatusTitle = "Sağlam qazanc"
            summary.StatusText = JoinStatusParts(
                "Xərcdən sonra qazanc sağlam görünür (" & summary.ProfitMargin.ToString("n2") & "%).",
                trendText,
                expenseText,
                cariText)
        End If
    End Sub

    ''' <summary>
    ''' Compares current net sales with the previous window's total. With no previous sales, a trend
    ''' sentence is returned only if there are current sales. For example, a previous total of
    ''' 10,000 and a current 8,500 give -15.00 %, reported as 15.00 % weaker.
    ''' </summary>
    Private Shared Function BuildSalesTrendText(ByVal summary As GunHesabatSummary) As String
        If summary.PreviousSalesTotal <= 0D Then
            Return If(summary.NetSales > 0D, "Əvvəlki eyni dövrdə satış olmadığı üçün artım faizi hesablanmadı.", String.Empty)
        End If

        ' The division is safe because the earlier check ensures PreviousSalesTotal is positive.
        ' The result is rounded to two decimals before the threshold test.
        Dim changePercent = Math.Round(((summary.NetSales - summary.PreviousSalesTotal) / summary.PreviousSalesTotal) * 100D, 2)
        If changePercent >= SalesTrendThreshold Then
            Return "Satış əvvəlki eyni dövrdən " & changePercent.ToString("n2") & "% yüksəkdir."
        End If

        If changePercent <= -SalesTrendThreshold Then
            Return "Satış əvvəlki eyni dövrdən " & Math.Abs(changePercent).ToString("n2") & "% zəifdir."
        End If

        Return "Satış əvvəlki eyni dövrlə təxminən sabitdir (" & changePercent.ToString("n2") & "%)."
    End Function

    ''' <summary>
    ''' Returns a sentence only when expenses weigh on gross profit. It returns nothing with no
    ''' expenses, a fixed sentence when gross profit is missing or fully consumed, and otherwise the
    ''' share when it reaches 50 %. For example, 600 against 1,000 gives 60 %, and 400 gives no
    ''' sentence.
    ''' </summary>
    Private Shared Function BuildExpensePressureText(ByVal summary As GunHesabatSummary) As String
        If summary.ExpenseTotal <= 0D Then
            Return String.Empty
        End If

        If summary.GrossProfit <= 0D Then
            Return "Satışdan qalan qazanc formalaşmadan xərc yazılıb."
        End If

        If summary.ExpenseTotal >= summary.GrossProfit Then
            Return "Xərclər satışdan qalan qazancı tam bağlayır."
        End If

        Dim expenseShare = Math.Round((summary.ExpenseTotal / summary.GrossProfit) * 100D, 0)
        If expenseShare >= 50D Then
            Return "Xərclər satışdan qalan qazancın " & expenseShare.ToString("n0") & "%-ni götürür."
        End If

        Return String.Empty
    End Function

    Private Shared Function BuildCariBalanceText(ByVal summary As GunHesabatSummary) As String
        If summary.PayableTotal <= 0D AndAlso summary.ReceivableTotal <= 0D Then
            Return "Açıq borc-alacaq qalığı görünmür."
        End If

        ' The larger of the two balances is the denominator, floored at 1 to avoid dividing by
        ' zero. For example, payables of 1,000 and receivables of 980 differ by 2 %, which counts
        ' as roughly equal.
        Dim baseAmount = Math.Max(Math.Max(summary.PayableTotal, summary.ReceivableTotal), 1D)
        Dim diffPercent = Math.Abs(summary.PayableTotal - summary.ReceivableTotal) / baseAmount * 100D
        If diffPercent < 5D Then
            Return "Bizə olan borcla bizim borcumuz bir-birinə yaxındır."
        End If

        If summary.PayableTotal > summary.ReceivableTotal Then
            Return "Bizim borcumuz bizə olan borcdan yüksəkdir; ödəniş planını izləmək lazımdır."
        End If

        Return "Bizə borclu olan məbləğ bizim borcumuzdan yüksəkdir; yığım tempini izləmək lazımdır."
    End Function

    ''' <summary>
    ''' Drops null or blank parts, trims the rest and joins them with single spaces, so optional
    ''' sentences leave no double spaces.
    ''' </summary>
    Private Shared Function JoinStatusParts(ByVal ParamArray parts As String()) As String
        Return String.Join(" ", parts.Where(Function(part) Not String.IsNullOrWhiteSpace(part)).Select(Function(part) part.Trim()))
    End Function

    ''' <summary>
    ''' Maps an amount's sign to the row kind: positive is Good and zero is empty. Negative is Bad,
    ''' or Warning when allowNeutralNegative is set for values such as cash differences where a
    ''' negative is not a loss.
    ''' </summary>
    Private Shared Function RowKind(ByVal value As Decimal, ByVal allowNeutralNegative As Boolean) As String
        If value > 0D Then
            Return "Good"
        End If

        If value < 0D Then
            Return If(allowNeutralNegative, "Warning", "Bad")
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' Reads a column from the first row only, because the report tables are read as single-row
    ''' totals. A null or empty table gives 0.
    ''' </summary>
    Private Shared Function ReadFirstDecimal(ByVal table As DataTable, ByVal columnName As String) As Decimal
        If table Is Nothing OrElse table.Rows.Count = 0 Then
            Return 0D
        End If

        Return ReadDecimal(table.Rows(0), columnName)
    End Function

    ''' <summary>
    ''' Tries the column names in order and returns the first that exists with a non-NULL value. If
    ''' none qualify, the result is 0.
    ''' </summary>
    Private Shared Function ReadFirstDecimal(ByVal row As DataRow, ParamArray columnNames() As String) As Decimal
        If row Is Nothing OrElse columnNames Is Nothing Then
            Return 0D
        End If

        For Each columnName In columnNames
            If row.Table.Columns.Contains(columnName) AndAlso Not row.IsNull(columnName) Then
                Return Convert.ToDecimal(row(columnName))
            End If
        Next

        Return 0D
    End Function

    ''' <summary>
    ''' Like the decimal version, but a column holding only whitespace is skipped in favour of the
    ''' next candidate.
    ''' </summary>
    Private Shared Function ReadFirstText(ByVal row As DataRow, ParamArray columnNames() As String) As String
        If row Is Nothing OrElse columnNames Is Nothing Then
            Return String.Empty
        End If

        For Each columnName In columnNames
            If row.Table.Columns.Contains(columnName) AndAlso Not row.IsNull(columnName) Then
                Dim value = Convert.ToString(row(columnName)).Trim()
                If Not String.IsNullOrWhiteSpace(value) Then
                    Return value
                End If
            End If
        Next

        Return String.Empty
    End Function

    ''' <summary>
    ''' A missing column or NULL gives Nothing, which for Date is the default value 01.01.0001
    ''' 00:00.
    ''' </summary>
    Private Shared Function ReadDate(ByVal row As DataRow, ByVal columnName As String) As Date
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return Nothing
        End If

        Return Convert.ToDateTime(row(columnName))
    End Function

    ''' <summary>
    ''' Missing columns and NULLs both read as 0, so a renamed column silently shows as a zero
    ''' amount.
    ''' </summary>
    Private Shared Function ReadDecimal(ByVal row As DataRow, ByVal columnName As String) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return 0D
        End If

        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' Returns the trimmed text, or the fallback when the column is missing, NULL or blank.
    ''' </summary>
    Private Shared Function ReadText(ByVal row As DataRow, ByVal columnName As String, ByVal fallback As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return fallback
        End If

        Dim value = Convert.ToString(row(columnName)).Trim()
        Return If(String.IsNullOrWhiteSpace(value), fallback, value)
    End Function
End Class

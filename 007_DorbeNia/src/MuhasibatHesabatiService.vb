Imports System.Data
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' Gathers a period's sales, profit, cash, account, supplier and stock figures into one explained
''' report table plus a short narrative string. Load is the only public entry point. It settles the
''' date range and fetches profit from MenfeetHesablamaService first, because the cash summary
''' copies its sales, cost and profit figures. It then runs separate SQL aggregates for movements,
''' account balances and stock, and takes supplier figures from TedarukcuAlimSatisReportService.
''' BuildRows and BuildPlainText read the same summary objects, so both outputs agree on every
''' total, and any NULL read from the database becomes zero, so an empty period yields zeros instead
''' of an error.
''' </summary>
Public NotInheritable Class MuhasibatHesabatiService
    ''' <summary>
    ''' The private constructor, together with NotInheritable, leaves only the Shared members
    ''' usable; the class holds no instance state.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Callers get back both the row table and the summary object, and both are built from one set
    ''' of loaded figures. Each loader opens its own connection, so the figures come from separate
    ''' queries rather than one consistent snapshot.
    ''' </summary>
    Public Shared Function Load(ByVal range As ReportDateRange) As MuhasibatHesabatiData
        ' Every later step reads StartDate.Value and EndDate.Value, so the range must be
        ' normalized before anything else runs.
        Dim activeRange = NormalizeRange(range)
        ' Profit is loaded before the cash summary because LoadGunSummary copies SalesTotal,
        ' PurchaseTotal and ProfitTotal from this result into NetSales, SoldCostTotal and
        ' GrossProfit.
        Dim profit = LoadProfit(activeRange)
        Dim cash = LoadGunSummary(activeRange, profit)
        Dim cari = LoadCariSummary(activeRange)
        ' The supplier figures come from another service's report table, which is then summarized
        ' over the same active range, so the supplier rows cover the same period as the rest.
        Dim supplierTable = TedarukcuAlimSatisReportService.LoadReport(activeRange, 0)
        Dim supplier = TedarukcuAlimSatisReportService.BuildSummary(supplierTable, activeRange, New DataTable())
        ' Stock takes no range: it reflects the current remaining quantities whatever period is
        ' selected.
        Dim stock = LoadStockSummary()
        ' The table rows and the narrative below are both computed from the same five summary
        ' objects, so any change to a total shows up in both outputs.
        Dim rows = BuildRows(activeRange, cash, profit, cari, supplier, stock)
        ' The summary keeps the raw figure objects alongside the narrative text, so callers can
        ' use the numbers without parsing the table.
        Dim summary As New MuhasibatHesabatiSummary() With {
            .Range = activeRange,
            .Gun = cash,
            .Menfeet = profit,
            .Cari = cari,
            .Tedarukcu = supplier,
            .Stock = stock,
            .PlainText = BuildPlainText(activeRange, cash, profit, cari, supplier, stock)
        }

        Return New MuhasibatHesabatiData() With {
            .Rows = rows,
            .Summary = summary
        }
    End Function

    ''' <summary>
    ''' Supplies the "all periods" range whenever the caller gives no usable date filter.
    ''' </summary>
    Private Shared Function NormalizeRange(ByVal range As ReportDateRange) As ReportDateRange
        ' A range is kept as given only when it exists and reports a date filter; a Nothing range
        ' falls through to the default instead of failing.
        If range IsNot Nothing AndAlso range.HasDateFilter Then
            Return range
        End If

        ' The fallback runs from the start of 1900-01-01 to the end of today, labelled "Bütün
        ' dövrlər", so the queries effectively cover all recorded history up to today.
        Dim minDate = New Date(1900, 1, 1)
        Return New ReportDateRange(ReportPeriodHelper.StartOfDay(minDate), ReportPeriodHelper.EndOfDay(Date.Today), "Bütün dövrlər")
    End Function

    ''' <summary>
    ''' Produces the report table in a fixed order: the headline result, then sales, purchase,
    ''' profit, cash, account, supplier and stock rows. Each row carries an amount, an optional
    ''' count note, a short verdict, an explanation, a combined detail text, a group key and a kind
    ''' used for styling.
    ''' </summary>
    Private Shared Function BuildRows(ByVal range As ReportDateRange,
                                      ByVal gun As GunHesabatSummary,
                                      ByVal menfeet As MenfeetHesablamaResult,
                                      ByVal cari As CariHesabatSummary,
                                      ByVal tedarukcu As TedarukcuAlimSatisReportService.Summary,
                                      ByVal stock As MuhasibatStockSummary) As DataTable
        Dim table As New DataTable("MuhasibatHesabati")
        table.Columns.Add("Sira", GetType(Integer))
        table.Columns.Add("Bolme", GetType(String))
        table.Columns.Add("Gosterici", GetType(String))
        table.Columns.Add("Mebleg", GetType(Decimal))
        table.Columns.Add("Say", GetType(String))
        table.Columns.Add("Netice", GetType(String))
        table.Columns.Add("Izah", GetType(String))
        table.Columns.Add("DetailText", GetType(String))
        table.Columns.Add("ReportGroup", GetType(String))
        table.Columns.Add("ReportRowKind", GetType(String))
        ' AddRow reads RangeText from ExtendedProperties to build each row's detail text, so this
        ' must be set before the first AddRow call.
        table.ExtendedProperties("RangeText") = range.DisplayText

        ' Passed ByRef to AddRow, which increments it before writing, so Sira numbers run 1, 2, 3
        ' in the order the rows are added.
        Dim order = 0
        ' Net result is sales profit minus expenses; for example a profit of 500 with expenses of
        ' 120 leaves 380. The same formula is repeated in BuildPlainText and matches
        ' GunHesabatSummary.ProfitAfterExpense.
        Dim netQazanc = menfeet.ProfitTotal - gun.ExpenseTotal

        ' The headline row repeats the later "Xərcdən sonra qazanc" figure so the final result
        ' appears first; its kind is Good when positive, Bad when negative and empty when zero.
        AddRow(table, order, "Yekun", "Satışdan qalan nəticə", netQazanc, "", ResultText(netQazanc),
               $"Seçilən dövrdə satışdan gələn mənfəətdən xərclər çıxılandan sonra {Money(netQazanc)} qalır.", "Summary", RowKind(netQazanc, False))
        AddRow(table, order, "Satış", "Net satış", menfeet.SalesTotal, menfeet.RowCount.ToString("n0") & " sətir", "Satış",
               $"Müştərilərə satılan mallardan qaytarmalar çıxılandan sonra qalan satış məbləği {Money(menfeet.SalesTotal)}-dir.", "Sales", RowKind(menfeet.SalesTotal, False))
        ' A nonzero return total gets the Warning kind and the verdict "Qaytarma var"; when there
        ' are no returns the kind stays empty.
        AddRow(table, order, "Satış", "Satış qaytarması", menfeet.ReturnTotal, menfeet.ReturnRowCount.ToString("n0") & " sətir",
               If(menfeet.ReturnTotal > 0D, "Qaytarma var", "Yoxdur"),
               $"Müştərilər tərəfindən qaytarılan malların məbləği {Money(menfeet.ReturnTotal)}-dir. Bu satış kimi yox, satışdan çıxılan qaytarma kimi oxunmalıdır.", "Sales", If(menfeet.ReturnTotal > 0D, "Warning", ""))
        AddRow(table, order, "Satış", "Nağd satış ödənişi", gun.CashSales, "", "Nağd",
               $"Müştərilərdən nağd alınan satış ödənişi {Money(gun.CashSales)}-dir.", "Sales", "Info")
        AddRow(table, order, "Satış", "Kart satış ödənişi", gun.CardSales, "", "Kart",
               $"Müştərilərdən kartla alınan satış ödənişi {Money(gun.CardSales)}-dir.", "Sales", "Info")
        ' UnpaidSales is never negative because LoadGunSummary clamps it at zero, so this row
        ' warns only when some sales amount is not covered by the recorded payments.
        AddRow(table, order, "Satış", "Ödənilməyən satış", gun.UnpaidSales, "", If(gun.UnpaidSales > 0D, "Açıq qalır", "Yoxdur"),
               $"Satış yazılıb, amma ödənişi tam görünməyən məbləğ {Money(gun.UnpaidSales)}-dir.", "Sales", If(gun.UnpaidSales > 0D, "Warning", ""))
        AddRow(table, order, "Alış", "Ümumi alış", gun.PurchaseTotal, "", "Alış",
               $"Tədarükçülərdən alınan malların qaytarma çıxılmadan ümumi məbləği {Money(gun.PurchaseTotal)}-dir.", "Purchase", "Info")
        AddRow(table, order, "Alış", "Net alış", gun.PurchaseNet, "", "Alış",
               $"Tədarükçülərdən alınan mallardan alış qaytarmaları çıxılandan sonra {Money(gun.PurchaseNet)} alış görünür.", "Purchase", "Info")
        AddRow(table, order, "Alış", "Alış qaytarması", gun.PurchaseReturnTotal, "", If(gun.PurchaseReturnTotal > 0D, "Qaytarma var", "Yoxdur"),
               $"Tədarükçüyə qaytarılan malların məbləği {Money(gun.PurchaseReturnTotal)}-dir.", "Purchase", If(gun.PurchaseReturnTotal > 0D, "Warning", ""))
        AddRow(table, order, "Mənfəət", "Satılan malın mayası", menfeet.PurchaseTotal, menfeet.SoldQuantity.ToString("n2") & " ədəd", "Maya",
               $"Satılan malların bizə alış/maya dəyəri {Money(menfeet.PurchaseTotal)}-dir.", "Profit", "Info")
        AddRow(table, order, "Mənfəət", "Satış mənfəəti", menfeet.ProfitTotal, menfeet.ProfitPercent.ToString("n2") & " %", ResultText(menfeet.ProfitTotal),
               $"Satış məbləğindən satılan malların maya dəyəri çıxılanda {Money(menfeet.ProfitTotal)} qalır.", "Profit", RowKind(menfeet.ProfitTotal, False))
        AddRow(table, order, "Mənfəət", "Xərclər", gun.ExpenseTotal, "", If(gun.ExpenseTotal > 0D, "Xərc var", "Xərc yoxdur"),
               $"Bu dövrdə yazılan digər xərclər {Money(gun.ExpenseTotal)}-dir.", "Expense", If(gun.ExpenseTotal > 0D, "Warning", ""))
        AddRow(table, order, "Mənfəət", "Xərcdən sonra qazanc", netQazanc, "", ResultText(netQazanc),
               $"Satış mənfəətindən xərclər çıxılandan sonra yekun nəticə {Money(netQazanc)} olur.", "Profit", RowKind(netQazanc, False))
        ' The cash and card balance rows pass True to RowKind, so a negative balance is styled
        ' Info rather than Bad; money going out is not treated as a loss.
        AddRow(table, order, "Kassa", "Nağd kassa fərqi", gun.CashBalance, "", ResultText(gun.CashBalance),
               $"Nağd kassaya daxil olan puldan çıxan pul çıxılanda {Money(gun.CashBalance)} fərq qalır.", "Cash", RowKind(gun.CashBalance, True))
        AddRow(table, order, "Kassa", "Kart kassa fərqi", gun.CardBalance, "", ResultText(gun.CardBalance),
               $"Kartla daxil olan və çıxan məbləğlərin fərqi {Money(gun.CardBalance)}-dir.", "Cash", RowKind(gun.CardBalance, True))
        ' AlacaqTotal and BorcTotal are cumulative balances up to the end date, not movements
        ' within the period. A zero total is marked Good and any positive total is marked Warning.
        AddRow(table, order, "Cari", "Bizə borcludurlar", cari.AlacaqTotal, cari.AlacaqliCariCount.ToString("n0") & " cari", If(cari.AlacaqTotal > 0D, "Alacaq var", "Yoxdur"),
               $"Son tarixə görə müştəri/carilər bizə ümumilikdə {Money(cari.AlacaqTotal)} borcludur.", "Cari", If(cari.AlacaqTotal > 0D, "Warning", "Good"))
        AddRow(table, order, "Cari", "Biz borcluyuq", cari.BorcTotal, cari.BorcluCariCount.ToString("n0") & " cari", If(cari.BorcTotal > 0D, "Borc var", "Yoxdur"),
               $"Son tarixə görə bizim carilərə və tədarükçülərə açıq borcumuz {Money(cari.BorcTotal)} görünür.", "Cari", If(cari.BorcTotal > 0D, "Warning", "Good"))
        ' The net account position is also shown with negatives as Info, since owing more than is
        ' owed to us is reported as a state rather than a loss.
        AddRow(table, order, "Cari", "Net cari vəziyyət", cari.NetBalance, "", ResultText(cari.NetBalance),
               $"Bizə olan borclardan bizim borclar çıxılanda net cari vəziyyət {Money(cari.NetBalance)} olur.", "Cari", RowKind(cari.NetBalance, True))
        AddRow(table, order, "Cari", "Bizə ödəniş edilib", cari.OdenisAlinibTotal, "", "Daxilolma",
               $"Müştəri/carilərdən aldığımız ödənişlərin toplamı {Money(cari.OdenisAlinibTotal)}-dir.", "Cari", "Info")
        ' Unlike the balance rows above, this row and the two after it sum only the movements
        ' inside the selected period.
        AddRow(table, order, "Cari", "Carilərə ödənən pul", cari.OdenisOlunubTotal, "", "Çıxış",
               $"Bu dövrdə cari hesablardan çıxan bütün ödənişlərin toplamı {Money(cari.OdenisOlunubTotal)}-dir. Bu ümumi pul çıxışıdır: tədarükçüyə ödəniş də buranın içində görünə bilər.", "Cari", "Info")
        AddRow(table, order, "Cari", "Müştəriyə satış", cari.NetSatisTotal, "", "Satış",
               $"Cari hesabla müştərilərə net satış məbləği {Money(cari.NetSatisTotal)}-dir.", "Cari", "Info")
        AddRow(table, order, "Cari", "Firmalardan alış", cari.NetAlisTotal, "", "Alış",
               $"Cari hesabla firmalardan/tədarükçülərdən net alış məbləği {Money(cari.NetAlisTotal)}-dir.", "Cari", "Info")
        AddRow(table, order, "Tədarükçü", "Tədarükçüdən aldıq", tedarukcu.AlinanMalTotal, tedarukcu.SupplierCount.ToString("n0") & " tədarükçü", "Alış",
               $"Məhsul kartındakı tədarükçüyə görə bu dövrdə {Money(tedarukcu.AlinanMalTotal)} dəyərində mal alınıb.", "Supplier", "Info")
        AddRow(table, order, "Tədarükçü", "Satılan malın mayası", tedarukcu.SatilanMalMayaDeyeriTotal, "", "Maya",
               $"Satılan malların tədarükçü hesabına düşən maya dəyəri {Money(tedarukcu.SatilanMalMayaDeyeriTotal)}-dir.", "Supplier", "Info")
        ' The verdict "Bağlı/artıq" covers both zero and negative amounts owed to suppliers; only
        ' a positive amount turns the row into a Warning.
        AddRow(table, order, "Tədarükçü", "Satışa görə ödəməliyik", tedarukcu.OdenilecekMeblegTotal, tedarukcu.SupplierCount.ToString("n0") & " tədarükçü", If(tedarukcu.OdenilecekMeblegTotal > 0D, "Ödəniləcək var", "Bağlı/artıq"),
               $"Satılan malların maya dəyərinə görə tədarükçülərə hələ {Money(tedarukcu.OdenilecekMeblegTotal)} ödənilməli görünür.", "Supplier", If(tedarukcu.OdenilecekMeblegTotal > 0D, "Warning", "Info"))
        ' This row only explains how the supplier amount above is derived, and its explanation
        ' text tells readers not to count it as a second expense.
        AddRow(table, order, "Tədarükçü", "Ödəniş hesabında nəzərə alınan pul", tedarukcu.OdenilenMeblegTotal, "", "Təkrar xərc deyil",
               "Bu məbləğ yeni xərc kimi oxunmamalıdır. Tədarükçü bölməsində yalnız 'Satışa görə ödəməliyik' hesabını izah etmək üçün göstərilir: satılan malın mayasından tədarükçü ödənişi çıxılır.", "Supplier", "Info")
        AddRow(table, order, "Anbar", "Depoda qalan malın maya dəyəri", stock.PurchaseValue, stock.StockedProductCount.ToString("n0") & " çeşid", "Anbar",
               $"Hal-hazırda depoda qalan malların alış/maya dəyəri ilə təxmini dəyəri {Money(stock.PurchaseValue)}-dir.", "Stock", "Info")
        AddRow(table, order, "Anbar", "Depoda qalan malın satış dəyəri", stock.SaleValue, stock.TotalQuantity.ToString("n2") & " ədəd", "Anbar",
               $"Depodakı mallar satış qiyməti ilə satılsa təxmini {Money(stock.SaleValue)} satış dəyəri görünür.", "Stock", "Info")
        ' The negative-stock row puts a product count into the decimal Mebleg column. The Integer
        ' is widened to Decimal, and a count of zero is marked Good.
        AddRow(table, order, "Anbar", "Mənfi stok", stock.NegativeProductCount, stock.NegativeProductCount.ToString("n0") & " çeşid", If(stock.NegativeProductCount > 0, "Yoxlanmalıdır", "Problem yoxdur"),
               $"Mənfi qalıqda olan məhsul sayı {stock.NegativeProductCount:n0}-dır. Bu rəqəm sıfır deyilsə, anbar düzəlişi yoxlanmalıdır.", "Stock", If(stock.NegativeProductCount > 0, "Warning", "Good"))

        Return table
    End Function

    ''' <summary>
    ''' Adds one row to the table. Any Nothing text argument is stored as an empty string, so later
    ''' readers of the string columns never receive DBNull.
    ''' </summary>
    Private Shared Sub AddRow(ByVal table As DataTable,
                              ByRef order As Integer,
                              ByVal bolme As String,
                              ByVal gosterici As String,
                              ByVal mebleg As Decimal,
                              ByVal say As String,
                              ByVal netice As String,
                              ByVal izah As String,
                              ByVal groupName As String,
                              ByVal kind As String)
        order += 1
        Dim row = table.NewRow()
        ' order has already been incremented at this point, so the first row gets 1.
        row("Sira") = order
        row("Bolme") = bolme
        row("Gosterici") = gosterici
        row("Mebleg") = mebleg
        ' The If(x, String.Empty) coalescing keeps the string columns free of DBNull when a caller
        ' passes Nothing.
        row("Say") = If(say, String.Empty)
        row("Netice") = If(netice, String.Empty)
        row("Izah") = If(izah, String.Empty)
        ' The detail text is rebuilt from the raw arguments rather than from the coalesced cells;
        ' BuildDetailText checks each optional part with IsNullOrWhiteSpace, so Nothing is handled
        ' there too.
        row("DetailText") = BuildDetailText(Convert.ToString(table.ExtendedProperties("RangeText")), bolme, gosterici, mebleg, say, netice, izah)
        row("ReportGroup") = If(groupName, String.Empty)
        row("ReportRowKind") = If(kind, String.Empty)
        table.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Composes the multi-line explanation for one row. It starts with the range and the amount,
    ''' adds the count and verdict lines only when they have text, then the row's own explanation,
    ''' and finally a fixed plain-language paragraph chosen by section name.
    ''' </summary>
    Private Shared Function BuildDetailText(ByVal rangeText As String, ByVal bolme As String, ByVal gosterici As String, ByVal mebleg As Decimal, ByVal say As String, ByVal netice As String, ByVal izah As String) As String
        Dim builder As New StringBuilder()
        ' A blank or missing range label is replaced by the generic phrase "seçilən dövr", so the
        ' opening sentence always reads whole.
        If String.IsNullOrWhiteSpace(rangeText) Then rangeText = "seçilən dövr"

        builder.AppendLine(rangeText & " üzrə bu sətrə baxırsınız.")
        builder.AppendLine()
        ' The amount always passes through Money, so the detail text for every row, including the
        ' stock-count row, is written with two decimals and the currency sign.
        builder.AppendLine($"{bolme} bölməsində ""{gosterici}"" göstəricisi {Money(mebleg)} göstərir.")
        If Not String.IsNullOrWhiteSpace(say) Then builder.AppendLine("Bu rəqəmin yanında görünən say/qeyd: " & say.Trim() & ".")
        If Not String.IsNullOrWhiteSpace(netice) Then builder.AppendLine("Sistemin bu sətir üçün verdiyi nəticə: " & netice.Trim() & ".")
        If Not String.IsNullOrWhiteSpace(izah) Then
            builder.AppendLine()
            builder.AppendLine(izah.Trim())
        End If
        builder.AppendLine()
        ' The section text must match exactly for a paragraph to be added; a section name with no
        ' matching Case gets no closing paragraph.
        Select Case bolme
            Case "Satış"
                builder.AppendLine("Sadə dillə: bu hissə müştərilərə satılan mallar, qaytarılan satışlar və satışa görə alınan pulları göstərir. Qaytarma varsa, onu yeni satış kimi yox, satışdan geri çıxılan mal kimi oxumaq lazımdır.")
            Case "Alış"
                builder.AppendLine("Sadə dillə: bu hissə firmalardan/tədarükçülərdən aldığımız malları və onlara geri qaytardığımız malları göstərir. Net alış dedikdə alışdan alış qaytarması çıxıldıqdan sonra qalan məbləğ nəzərdə tutulur.")
            Case "Mənfəət", "Yekun"
                builder.AppendLine("Sadə dillə: əvvəl satış pulu götürülür, sonra satılan malın bizə başa gələn maya dəyəri çıxılır. Daha sonra yazılmış xərclər çıxılır və yekunda qazanc, sıfır nəticə və ya mənfi nəticə görünür.")
            Case "Xərc"
                builder.AppendLine("Sadə dillə: bu, satış və alışdan başqa yazılmış əlavə xərclərdir. Mənfəəti hesablamaq üçün bu məbləğ satışdan qalan mənfəətdən çıxılır.")
            Case "Kassa"
                builder.AppendLine("Sadə dillə: bu hissə kassaya girən pulla kassadan çıxan pulun fərqini göstərir. Bu rəqəm malın dəyəri deyil, pul hərəkətinin nəticəsidir.")
            Case "Cari"
                builder.AppendLine("Sadə dillə: bu hissə müştəri və firmalarla açıq qalan hesabı göstərir. 'Bizə borcludurlar' bizə ödənməli pulu, 'Biz borcluyuq' isə bizim ödəməli olduğumuz pulu bildirir.")
            Case "Tədarükçü"
                builder.AppendLine("Sadə dillə: bu hissə məhsul kartındakı tədarükçüyə görə alınan malı, satılan malın maya dəyərini və buna görə hələ ödənməli məbləği göstərir. Bu cari borc hesabatından fərqli məntiqdir.")
            Case "Anbar"
                builder.AppendLine("Sadə dillə: bu hissə hazırda depoda qalan malların təxmini dəyərini göstərir. Alış dəyəri malın bizə başa gəldiyi qiyməti, satış dəyəri isə satılsa alınacaq təxmini məbləği bildirir.")
        End Select

        ' The final Trim removes the trailing newline left by the last AppendLine, along with the
        ' blank line when no section paragraph was added.
        Return builder.ToString().Trim()
    End Function

    ''' <summary>
    ''' Builds the one-paragraph narrative summary from the same figures as the table: sales, cost,
    ''' profit, expenses, net result, returns, account balances, stock value and the amount still
    ''' owed to suppliers.
    ''' </summary>
    Private Shared Function BuildPlainText(ByVal range As ReportDateRange,
                                           ByVal gun As GunHesabatSummary,
                                           ByVal menfeet As MenfeetHesablamaResult,
                                           ByVal cari As CariHesabatSummary,
                                           ByVal tedarukcu As TedarukcuAlimSatisReportService.Summary,
                                           ByVal stock As MuhasibatStockSummary) As String
        ' Uses the same net formula as BuildRows, so the narrative and the headline row always
        ' show the same result.
        Dim netQazanc = menfeet.ProfitTotal - gun.ExpenseTotal
        ' The sign picks the wording, and a negative result is shown through Math.Abs. For
        ' example, -200 becomes "yekunda 200.00 ₼ mənfi nəticə var", and exactly zero gets the "no
        ' profit or loss" phrase with no amount.
        Dim netQazancText = If(netQazanc > 0D,
                               "yekunda " & Money(netQazanc) & " qazanc qalıb",
                               If(netQazanc < 0D,
                                  "yekunda " & Money(Math.Abs(netQazanc)) & " mənfi nəticə var",
                                  "yekunda qazanc və ya zərər görünmür"))

        Return $"{range.DisplayText} üzrə sadə mühasibat xülasəsi: net satış {Money(menfeet.SalesTotal)}, satılan malların maya dəyəri {Money(menfeet.PurchaseTotal)}, satışdan qalan mənfəət {Money(menfeet.ProfitTotal)}, digər xərclər {Money(gun.ExpenseTotal)} və {netQazancText}. Bu dövrdə satış qaytarması {Money(menfeet.ReturnTotal)} görünür. Müştəri/carilər bizə {Money(cari.AlacaqTotal)} borcludur, bizim açıq borcumuz {Money(cari.BorcTotal)} görünür. Depoda alış qiyməti ilə {Money(stock.PurchaseValue)} dəyərində mal qalır. Tədarükçü satışa görə ödəniş hesabında hələ {Money(tedarukcu.OdenilecekMeblegTotal)} ödəniləcək məbləğ görünür."
    End Function

    ''' <summary>
    ''' The profit service receives date-only values (Date strips the time), so the whole end day is
    ''' included according to that service's own rules.
    ''' </summary>
    Private Shared Function LoadProfit(ByVal range As ReportDateRange) As MenfeetHesablamaResult
        Dim service As New MenfeetHesablamaService()
        Return service.LoadSummary(range.StartDate.Value.Date, range.EndDate.Value.Date)
    End Function

    ''' <summary>
    ''' Combines the profit figures with one aggregate over dbo.hereketler, then derives net
    ''' purchases, unpaid sales and the margin. A period with no movements leaves the query figures
    ''' at zero.
    ''' </summary>
    Private Shared Function LoadGunSummary(ByVal range As ReportDateRange, ByVal menfeet As MenfeetHesablamaResult) As GunHesabatSummary
        ' PeriodDays counts both ends, so a start and end on the same day gives 1. The all-periods
        ' default from 1900 still fits in an Integer.
        Dim summary As New GunHesabatSummary() With {
            .PeriodDays = CInt(DateDiff(DateInterval.Day, range.StartDate.Value.Date, range.EndDate.Value.Date) + 1L),
            .ReportRange = range.DisplayText,
            .NetSales = menfeet.SalesTotal,
            .SoldCostTotal = menfeet.PurchaseTotal,
            .GrossProfit = menfeet.ProfitTotal
        }

        ' Each loader opens its own connection, read through DbConnectionStore, and the Using
        ' blocks close it even when the query throws.
        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            ' A single pass over dbo.hereketler splits the amounts into labelled totals with
            ' conditional SUMs keyed on idherekettip and idodeme. Each total takes either medaxil
            ' or mexaric depending on the type, while the two balance columns net medaxil minus
            ' mexaric over every type for one idodeme. The end bound uses less than the end date
            ' plus one day, so movements at any time on the end day are included.
            Using cmd As New SqlCommand("SELECT SUM(CASE WHEN idherekettip = 2 THEN ISNULL(mexaric,0) ELSE 0 END) AS SalesTotal, SUM(CASE WHEN idherekettip = 1016 THEN ISNULL(medaxil,0) ELSE 0 END) AS SalesReturnTotal, SUM(CASE WHEN idherekettip = 3 AND idodeme = 1 THEN ISNULL(medaxil,0) ELSE 0 END) AS CashSales, SUM(CASE WHEN idherekettip = 3 AND idodeme = 2 THEN ISNULL(medaxil,0) ELSE 0 END) AS CardSales, SUM(CASE WHEN idherekettip = 3 AND idodeme = 3 THEN ISNULL(medaxil,0) ELSE 0 END) AS BonusSales, SUM(CASE WHEN idherekettip = 1 THEN ISNULL(medaxil,0) ELSE 0 END) AS PurchaseTotal, SUM(CASE WHEN idherekettip = 1015 THEN ISNULL(mexaric,0) ELSE 0 END) AS PurchaseReturnTotal, SUM(CASE WHEN idherekettip = 1012 THEN ISNULL(mexaric,0) ELSE 0 END) AS ExpenseTotal, SUM(CASE WHEN idherekettip = 1009 THEN ISNULL(medaxil,0) ELSE 0 END) AS PartnerIncome, SUM(CASE WHEN idherekettip = 1010 THEN ISNULL(mexaric,0) ELSE 0 END) AS PartnerPayment, SUM(CASE WHEN idodeme = 1 THEN ISNULL(medaxil,0) - ISNULL(mexaric,0) ELSE 0 END) AS CashBalance, SUM(CASE WHEN idodeme = 2 THEN ISNULL(medaxil,0) - ISNULL(mexaric,0) ELSE 0 END) AS CardBalance FROM dbo.hereketler WHERE tarix1 >= @StartDate AND tarix1 < DATEADD(day, 1, @EndDate);", conn)
                cmd.CommandTimeout = 180
                ' Only the date part is passed, which matches the half-open window in the SQL:
                ' start at midnight, stop before the next midnight after the end day.
                cmd.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = range.StartDate.Value.Date
                cmd.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = range.EndDate.Value.Date
                conn.Open()

                Using dr As SqlDataReader = cmd.ExecuteReader()
                    ' An aggregate without GROUP BY returns one row even when nothing matches; the
                    ' SUMs are then NULL, and ReadDecimal turns them into zero.
                    If dr.Read() Then
                        summary.SalesTotal = ReadDecimal(dr, "SalesTotal")
                        summary.SalesReturnTotal = ReadDecimal(dr, "SalesReturnTotal")
                        summary.CashSales = ReadDecimal(dr, "CashSales")
                        summary.CardSales = ReadDecimal(dr, "CardSales")
                        summary.BonusSales = ReadDecimal(dr, "BonusSales")
                        summary.PurchaseTotal = ReadDecimal(dr, "PurchaseTotal")
                        summary.PurchaseReturnTotal = ReadDecimal(dr, "PurchaseReturnTotal")
                        summary.ExpenseTotal = ReadDecimal(dr, "ExpenseTotal")
                        summary.PartnerIncome = ReadDecimal(dr, "PartnerIncome")
                        summary.PartnerPayment = ReadDecimal(dr, "PartnerPayment")
                        summary.CashBalance = ReadDecimal(dr, "CashBalance")
                        summary.CardBalance = ReadDecimal(dr, "CardBalance")
                    End If
                End Using
            End Using
        End Using

        ' Net purchase is gross purchases minus purchase returns; for example 800 minus 50 gives
        ' 750.
        summary.PurchaseNet = summary.PurchaseTotal - summary.PurchaseReturnTotal
        ' Unpaid sales are the profit service's net sales minus cash, card and bonus payments,
        ' clamped at zero. For example 1000 − 600 − 300 − 50 gives 50, while payments of 1100
        ' against 1000 give 0 instead of −100.
        summary.UnpaidSales = Math.Max(0D, summary.NetSales - summary.CashSales - summary.CardSales - summary.BonusSales)
        summary.ProfitAfterExpense = summary.GrossProfit - summary.ExpenseTotal
        ' The margin is computed only when net sales are nonzero, which avoids dividing by zero
        ' and leaves ProfitMargin at its default. For example, 150 after expenses on 1000 sales
        ' gives 15.00.
        If summary.NetSales <> 0D Then
            summary.ProfitMargin = Math.Round(summary.ProfitAfterExpense / summary.NetSales * 100D, 2)
        End If
        Return summary
    End Function

    ''' <summary>
    ''' Summarizes the account (cari) ledger: counts of accounts by balance sign, period totals for
    ''' purchases, sales, returns and payments, and the total owed in each direction. NetAlisTotal,
    ''' NetSatisTotal and NetBalance are derived after the query.
    ''' </summary>
    Private Shared Function LoadCariSummary(ByVal range As ReportDateRange) As CariHesabatSummary
        Dim summary As New CariHesabatSummary()

        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            ' PeriodRows totals each account's movements inside the range, while BalanceRows has
            ' no start bound, so Qaliq is the cumulative mexaric minus medaxil up to the end day.
            ' Starting from dbo.cariler with LEFT JOINs counts every account with id above 1, even
            ' those without movements; their Qaliq of 0 lands in BagliCariCount. A positive Qaliq
            ' is summed into AlacaqTotal and a negative one, taken as ABS, into BorcTotal.
            Using cmd As New SqlCommand("WITH PeriodRows AS (SELECT idcari, SUM(CASE WHEN idherekettip = 1 THEN ISNULL(medaxil,0) ELSE 0 END) AS AlisTotal, SUM(CASE WHEN idherekettip = 1015 THEN ISNULL(mexaric,0) ELSE 0 END) AS AlisQaytarmaTotal, SUM(CASE WHEN idherekettip = 2 THEN ISNULL(mexaric,0) ELSE 0 END) AS SatisTotal, SUM(CASE WHEN idherekettip = 1016 THEN ISNULL(medaxil,0) ELSE 0 END) AS SatisQaytarmaTotal, SUM(CASE WHEN idherekettip IN (3,1009) THEN ISNULL(medaxil,0) ELSE 0 END) AS OdenisAlinibTotal, SUM(CASE WHEN idherekettip IN (4,1010) THEN ISNULL(mexaric,0) ELSE 0 END) AS OdenisOlunubTotal FROM dbo.hereketler WHERE idcari > 1 AND tarix1 >= @StartDate AND tarix1 < DATEADD(day, 1, @EndDate) GROUP BY idcari), BalanceRows AS (SELECT idcari, SUM(ISNULL(mexaric,0) - ISNULL(medaxil,0)) AS Qaliq FROM dbo.hereketler WHERE idcari > 1 AND tarix1 < DATEADD(day, 1, @EndDate) GROUP BY idcari), Rows AS (SELECT c.id, ISNULL(p.AlisTotal,0) AS AlisTotal, ISNULL(p.AlisQaytarmaTotal,0) AS AlisQaytarmaTotal, ISNULL(p.SatisTotal,0) AS SatisTotal, ISNULL(p.SatisQaytarmaTotal,0) AS SatisQaytarmaTotal, ISNULL(p.OdenisAlinibTotal,0) AS OdenisAlinibTotal, ISNULL(p.OdenisOlunubTotal,0) AS OdenisOlunubTotal, ISNULL(b.Qaliq,0) AS Qaliq FROM dbo.cariler c LEFT JOIN PeriodRows p ON p.idcari = c.id LEFT JOIN BalanceRows b ON b.idcari = c.id WHERE c.id > 1) SELECT COUNT(*) AS CariCount, SUM(CASE WHEN Qaliq > 0 THEN 1 ELSE 0 END) AS AlacaqliCariCount, SUM(CASE WHEN Qaliq < 0 THEN 1 ELSE 0 END) AS BorcluCariCount, SUM(CASE WHEN Qaliq = 0 THEN 1 ELSE 0 END) AS BagliCariCount, SUM(AlisTotal) AS AlisTotal, SUM(AlisQaytarmaTotal) AS AlisQaytarmaTotal, SUM(SatisTotal) AS SatisTotal, SUM(SatisQaytarmaTotal) AS SatisQaytarmaTotal, SUM(OdenisAlinibTotal) AS OdenisAlinibTotal, SUM(OdenisOlunubTotal) AS OdenisOlunubTotal, SUM(CASE WHEN Qaliq > 0 THEN Qaliq ELSE 0 END) AS AlacaqTotal, SUM(CASE WHEN Qaliq < 0 THEN ABS(Qaliq) ELSE 0 END) AS BorcTotal FROM Rows;", conn)
                cmd.CommandTimeout = 180
                cmd.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = range.StartDate.Value.Date
                cmd.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = range.EndDate.Value.Date
                conn.Open()

                Using dr As SqlDataReader = cmd.ExecuteReader()
                    ' If there are no accounts at all, the counts come back as 0 and the SUMs as
                    ' NULL, which ReadInt and ReadDecimal both turn into zero.
                    If dr.Read() Then
                        summary.CariCount = ReadInt(dr, "CariCount")
                        summary.AlacaqliCariCount = ReadInt(dr, "AlacaqliCariCount")
                        summary.BorcluCariCount = ReadInt(dr, "BorcluCariCount")
                        summary.BagliCariCount = ReadInt(dr, "BagliCariCount")
                        summary.AlisTotal = ReadDecimal(dr, "AlisTotal")
                        summary.AlisQaytarmaTotal = ReadDecimal(dr, "AlisQaytarmaTotal")
                        summary.SatisTotal = ReadDecimal(dr, "SatisTotal")
                        summary.SatisQaytarmaTotal = ReadDecimal(dr, "SatisQaytarmaTotal")
                        summary.OdenisAlinibTotal = ReadDecimal(dr, "OdenisAlinibTotal")
                        summary.OdenisOlunubTotal = ReadDecimal(dr, "OdenisOlunubTotal")
                        summary.AlacaqTotal = ReadDecimal(dr, "AlacaqTotal")
                        summary.BorcTotal = ReadDecimal(dr, "BorcTotal")
                    End If
                End Using
            End Using
        End Using

        ' The net figures subtract returns from the period totals; for example sales of 900 with
        ' returns of 100 give 800.
        summary.NetAlisTotal = summary.AlisTotal - summary.AlisQaytarmaTotal
        summary.NetSatisTotal = summary.SatisTotal - summary.SatisQaytarmaTotal
        ' The net balance is what others owe us minus what we owe. For example 400 − 650 gives
        ' −250, which BuildRows styles as Info rather than Bad.
        summary.NetBalance = summary.AlacaqTotal - summary.BorcTotal
        Return summary
    End Function

    ''' <summary>
    ''' Values current stock for active products; it is not tied to the report period.
    ''' </summary>
    Private Shared Function LoadStockSummary() As MuhasibatStockSummary
        Dim summary As New MuhasibatStockSummary()
        Using conn As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            ' A product with a NULL aktiv flag counts as active. Only positive remaining
            ' quantities add to the quantity and value totals, while negative quantities are only
            ' counted. Each row's value is cast to decimal(18,2) before summing.
            Using cmd As New SqlCommand("SELECT COUNT(*) AS ProductCount, SUM(CASE WHEN ISNULL(qalan,0) > 0 THEN 1 ELSE 0 END) AS StockedProductCount, SUM(CASE WHEN ISNULL(qalan,0) < 0 THEN 1 ELSE 0 END) AS NegativeProductCount, SUM(CAST(CASE WHEN ISNULL(qalan,0) > 0 THEN ISNULL(qalan,0) ELSE 0 END AS decimal(18,3))) AS TotalQuantity, SUM(CAST(CASE WHEN ISNULL(qalan,0) > 0 THEN ISNULL(qalan,0) * ISNULL(aqiymet,0) ELSE 0 END AS decimal(18,2))) AS PurchaseValue, SUM(CAST(CASE WHEN ISNULL(qalan,0) > 0 THEN ISNULL(qalan,0) * ISNULL(sqiymet,0) ELSE 0 END AS decimal(18,2))) AS SaleValue FROM dbo.mehsul WHERE ISNULL(aktiv, 1) = 1;", conn)
                cmd.CommandTimeout = 120
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    ' ProductCount counts every active product, including those with zero stock,
                    ' so it can exceed StockedProductCount plus NegativeProductCount.
                    If dr.Read() Then
                        summary.ProductCount = ReadInt(dr, "ProductCount")
                        summary.StockedProductCount = ReadInt(dr, "StockedProductCount")
                        summary.NegativeProductCount = ReadInt(dr, "NegativeProductCount")
                        summary.TotalQuantity = ReadDecimal(dr, "TotalQuantity")
                        summary.PurchaseValue = ReadDecimal(dr, "PurchaseValue")
                        summary.SaleValue = ReadDecimal(dr, "SaleValue")
                    End If
                End Using
            End Using
        End Using
        Return summary
    End Function

    ''' <summary>
    ''' Reads a column by name and returns 0 for DBNull, for example a SUM over no rows. Other
    ''' values go through Convert.ToDecimal, whatever their SQL numeric type.
    ''' </summary>
    Private Shared Function ReadDecimal(ByVal reader As SqlDataReader, ByVal columnName As String) As Decimal
        Dim ordinal = reader.GetOrdinal(columnName)
        ' This check is what makes an empty period produce zeros instead of a cast error.
        If reader.IsDBNull(ordinal) Then Return 0D
        Return Convert.ToDecimal(reader.GetValue(ordinal))
    End Function

    ''' <summary>
    ''' Same as ReadDecimal but for counts. A value outside Integer range would make Convert.ToInt32
    ''' throw.
    ''' </summary>
    Private Shared Function ReadInt(ByVal reader As SqlDataReader, ByVal columnName As String) As Integer
        Dim ordinal = reader.GetOrdinal(columnName)
        If reader.IsDBNull(ordinal) Then Return 0
        Return Convert.ToInt32(reader.GetValue(ordinal))
    End Function

    ''' <summary>
    ''' Maps a value's sign to the row style key: positive gives Good, zero gives an empty string,
    ''' and negative gives Bad unless allowNegativeGood is True, in which case it gives Info.
    ''' </summary>
    Private Shared Function RowKind(ByVal value As Decimal, ByVal allowNegativeGood As Boolean) As String
        If value > 0D Then Return "Good"
        If value < 0D Then Return If(allowNegativeGood, "Info", "Bad")
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns the short sign word for the Netice column; unlike RowKind, zero gets its own word
    ''' instead of an empty string.
    ''' </summary>
    Private Shared Function ResultText(ByVal value As Decimal) As String
        If value > 0D Then Return "Müsbət"
        If value < 0D Then Return "Mənfi"
        Return "Sıfır"
    End Function

    ''' <summary>
    ''' Formats with two decimals and group separators from the current culture, then adds the manat
    ''' sign; for example 1234.5 becomes "1,234.50 ₼" under an English culture.
    ''' </summary>
    Private Shared Function Money(ByVal value As Decimal) As String
        Return value.ToString("n2") & " ₼"
    End Function
End Class

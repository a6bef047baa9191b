/*
 * Turns a prepared StoreAssistantAnalyticsSnapshot into a fixed, ordered list of question cards
 * for the store owner. Each card has a headline, an answer, a note, a tone, a period label,
 * optional metrics and a ranked list of up to five items. Build calls one private builder per
 * question. Each builder filters and ranks snapshot rows, returns a no-data or reassuring card
 * when nothing qualifies, and otherwise formats the top row into the card. Every card passes
 * through Question, which flags profit-revealing cards by looking up their id in
 * ProfitSensitiveQuestionIds, so ids and that set must stay in step.
 */
using System.Globalization;

namespace gallaro.Services;

/// <summary>
/// Turns sourced analytics into fixed, Azerbaijani management questions.
/// </summary>
internal static class StoreAssistantQuestionsComposer
{
    /// <summary>
    /// Money, Count, Quantity and the explicit N0 metric strings all format with this culture, so
    /// separators and decimal marks follow its conventions. DateLabel is the only helper that
    /// deliberately uses the invariant culture instead.
    /// </summary>
    private static readonly CultureInfo AzCulture = CultureInfo.GetCultureInfo("az-Latn-AZ");
    /// <summary>
    /// Lists the ids whose cards show profit, margin, loss or a profit metric. Question sets
    /// RequiresProfitAmountPermission when a card's id is found here. Matching is ordinal, so an id
    /// must match exactly, including case. A renamed id, or a new question that shows a profit
    /// amount, needs this set updated, or the card goes out unflagged.
    /// </summary>
    private static readonly HashSet<string> ProfitSensitiveQuestionIds = new(StringComparer.Ordinal)
    {
        "top_profit_group",
        "best_margin_group",
        "loss_making_group",
        "yesterday_result",
        "week_comparison",
        "month_comparison",
        "top_profit_products",
        "loss_products",
        "low_margin_products",
        "supplier_top_profit",
        "supplier_best_margin",
        "supplier_losses",
        "month_result"
    };

    /// <summary>
    /// Assembles the report in a fixed order: the core cards, then the supplier cards, then the
    /// current-account cards. Every core and supplier builder returns exactly one card even when
    /// data is missing. The length and order of that part of the list therefore does not depend on
    /// what the snapshot contains.
    /// </summary>
    internal static StoreAssistantQuestionsReport Build(StoreAssistantAnalyticsSnapshot snapshot)
    {
        // The order of this initializer is the order the cards appear in Questions. The builders
        // only read the snapshot and never call one another, so reordering them changes
        // presentation only.
        var questions = new List<StoreAssistantQuestion>
        {
            BuildYesterday(snapshot),
            BuildBestDay(snapshot),
            BuildStrongestHours(snapshot),
            BuildWeakestHours(snapshot),
            BuildWeekComparison(snapshot),
            BuildMonthComparison(snapshot),
            BuildLargestSale(snapshot),
            BuildPaymentMix(snapshot),
            BuildCashiers(snapshot),
            BuildSellers(snapshot),
            BuildTopSalesGroup(snapshot),
            BuildTopProfitGroup(snapshot),
            BuildDeadProductGroup(snapshot),
            BuildTopProductsInStrongestGroup(snapshot),
            BuildReturnedProductGroup(snapshot),
            BuildBestMarginGroup(snapshot),
            BuildLossMakingGroup(snapshot),
            BuildWeakestSalesGroup(snapshot),
            BuildTopProducts(snapshot),
            BuildTopProfitProducts(snapshot),
            BuildReturnedProducts(snapshot),
            BuildWeakProducts(snapshot),
            BuildLossProducts(snapshot),
            BuildLowMarginProducts(snapshot),
            BuildSleepingInventory(snapshot),
            BuildMonthResult(snapshot)
        };

        // Supplier cards follow all core cards and keep the order set in BuildSupplierQuestions.
        questions.AddRange(BuildSupplierQuestions(snapshot));
        // Cards from the current-account composer are appended last, after the supplier cards.
        questions.AddRange(StoreAssistantCurrentAccountQuestionsComposer.Build(snapshot));

        // AnalysisDate and GeneratedAt are copied from the snapshot unchanged. CacheMinutes is a
        // fixed 60 whatever the content.
        return new StoreAssistantQuestionsReport
        {
            AnalysisDate = snapshot.AnalysisDate,
            GeneratedAt = snapshot.GeneratedAt,
            CacheMinutes = 60,
            Questions = questions
        };
    }

    /// <summary>
    /// Ranks product groups by net sales and reports the leader, with up to five groups listed as
    /// items ranked 1 to 5. Groups with zero or negative net sales are dropped before ranking, so a
    /// group whose returns outweigh its sales never appears here.
    /// </summary>
    private static StoreAssistantQuestion BuildTopSalesGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.GroupSales
            .Where(row => row.NetSalesAmount > 0)
            .OrderByDescending(row => row.NetSalesAmount)
            .Take(5)
            .ToArray();

        // When no group has positive net sales, the result is a neutral no-data card rather than a
        // ranking of zeros.
        if (rows.Length == 0)
            return NoDataQuestion(
                "top_sales_group",
                "groups",
                "Hansı məhsul qrupu üzrə daha çox satış etmişəm?",
                "Son 30 tamamlanmış gündə məhsul qrupları üzrə satış tapılmadı.",
                "Son 30 tamamlanmış gün",
                "group_sales",
                "Qrup satış hesabatına bax");

        // rows is non-empty and sorted descending at this point, so rows[0] is the top seller.
        // Ties keep the snapshot's order because OrderByDescending is a stable sort.
        var top = rows[0];
        return Question(
            "top_sales_group",
            "groups",
            "Hansı məhsul qrupu üzrə daha çox satış etmişəm?",
            $"Ən çox satış {top.GroupName} qrupunda olub",
            $"Bu qrup üzrə {Money(top.NetSalesAmount)} xalis satış və {Quantity(top.NetQuantity)} ədəd xalis məhsul satışı qeydə alınıb.",
            "Qaytarmalar nəticədən çıxılıb. Sıralama satış məbləğinə görə qurulub.",
            "positive",
            "Son 30 tamamlanmış gün",
            "group_sales",
            "Qrup satış hesabatına bax",
            metrics:
            [
                Metric("Xalis satış", Money(top.NetSalesAmount)),
                Metric("Xalis miqdar", Quantity(top.NetQuantity) + " ədəd")
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.GroupName,
                Quantity(row.NetQuantity) + " ədəd xalis satış",
                Money(row.NetSalesAmount))).ToArray());
    }

    /// <summary>
    /// Same shape as the sales ranking but keyed on ProfitAmount. Only groups with positive profit
    /// qualify; loss-making groups are left to BuildLossMakingGroup. Example: profits of 500, 0 and
    /// −40 leave one row, the 500 group.
    /// </summary>
    private static StoreAssistantQuestion BuildTopProfitGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.GroupSales
            .Where(row => row.ProfitAmount > 0)
            .OrderByDescending(row => row.ProfitAmount)
            .Take(5)
            .ToArray();

        if (rows.Length == 0)
            return NoDataQuestion(
                "top_profit_group",
                "groups",
                "Hansı məhsul qrupu mənə daha çox qazanc gətirib?",
                "Son 30 tamamlanmış gündə maya qiyməti məlum olan qruplar üzrə qazanc sıralaması hazırlamaq mümkün olmadı.",
                "Son 30 tamamlanmış gün",
                "group_sales",
                "Qrup satış hesabatına bax");

        var top = rows[0];
        // Each item shows profit as its value and net sales as its subtitle, matching the order of
        // the two metrics above.
        return Question(
            "top_profit_group",
            "groups",
            "Hansı məhsul qrupu mənə daha çox qazanc gətirib?",
            $"Ən çox qazancı {top.GroupName} qrupu gətirib",
            $"Bu qrupdan hesablanan qazanc {Money(top.ProfitAmount)}, " +
            $"xalis satış isə {Money(top.NetSalesAmount)} olub.",
            "Qazanc satış məbləğindən maya dəyəri və qaytarmalar çıxıldıqdan sonra hesablanır. Maya qiyməti yazılmayan məhsullar nəticəni zəiflədə bilər.",
            "positive",
            "Son 30 tamamlanmış gün",
            "group_sales",
            "Qrup satış hesabatına bax",
            metrics:
            [
                Metric("Qazanc", Money(top.ProfitAmount)),
                Metric("Xalis satış", Money(top.NetSalesAmount))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.GroupName,
                Money(row.NetSalesAmount) + " xalis satış",
                Money(row.ProfitAmount))).ToArray());
    }

    /// <summary>
    /// Ranks groups from DeadProducts.Groups by their number of inactive products, breaking ties by
    /// the cost of the remaining stock. Example: two groups with 4 inactive products each, costing
    /// 900 and 1 200, put the 1 200 group first.
    /// </summary>
    private static StoreAssistantQuestion BuildDeadProductGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.DeadProducts.Groups
            .Where(row => row.InactiveCount > 0)
            .OrderByDescending(row => row.InactiveCount)
            .ThenByDescending(row => row.InactiveInventoryCost)
            .Take(5)
            .ToArray();

        // Having no dead products is good news, so the empty case builds an ordinary card with a
        // positive tone instead of the neutral no-data card.
        if (rows.Length == 0)
            return Question(
                "dead_product_group",
                "groups",
                "Hansı qrupda ölü məhsul daha çoxdur?",
                "Ölü məhsulu olan qrup görünmür",
                "Girişi olub indiyədək heç satılmayan, qalığı müsbət məhsul tapılmadı.",
                "Burada zəif satılanlar deyil, yalnız heç vaxt satılmayan məhsullar sayılır.",
                "positive",
                "Hazırkı qalıq",
                "dead_products",
                "Ölü məhsullara bax");

        var top = rows[0];
        return Question(
            "dead_product_group",
            "groups",
            "Hansı qrupda ölü məhsul daha çoxdur?",
            $"{top.GroupName} qrupunda ölü məhsul daha çoxdur",
            $"Bu qrupda {top.InactiveCount:N0} adda ölü məhsul var. " +
            $"Onların hazırkı qalığının maya dəyəri {Money(top.InactiveInventoryCost)}-dir.",
            "Ölü məhsul girişi olan, qalığı müsbət qalan və indiyədək heç satılmayan məhsuldur. Zəif satılan məhsullar bu sayda yoxdur.",
            "warning",
            "Hazırkı qalıq",
            "dead_products",
            "Ölü məhsullara bax",
            metrics:
            [
                Metric("Ölü məhsul", top.InactiveCount.ToString("N0", AzCulture)),
                Metric("Qalıq maya dəyəri", Money(top.InactiveInventoryCost))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.GroupName,
                "Qalıq maya dəyəri: " + Money(row.InactiveInventoryCost),
                $"{row.InactiveCount:N0} məhsul")).ToArray());
    }

    /// <summary>
    /// Picks the strongest group from GroupSales using the same positive-net-sales rule as
    /// BuildTopSalesGroup. It then lists products from StrongestGroupProducts, ranked by net sales.
    /// The headline's group name comes only from the first source and the products only from the
    /// second; the two are not cross-checked here.
    /// </summary>
    private static StoreAssistantQuestion BuildTopProductsInStrongestGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var group = snapshot.GroupSales
            .Where(row => row.NetSalesAmount > 0)
            .OrderByDescending(row => row.NetSalesAmount)
            .FirstOrDefault();
        var rows = snapshot.StrongestGroupProducts
            .Where(row => row.NetSalesAmount > 0)
            .OrderByDescending(row => row.NetSalesAmount)
            .Take(5)
            .ToArray();

        // Both sources must yield something. A missing group or an empty product list each produce
        // the no-data card.
        if (group == null || rows.Length == 0)
            return NoDataQuestion(
                "top_products_in_group",
                "groups",
                "Ən güclü qrupumda ən çox satılan məhsullar hansılardır?",
                "Son 30 tamamlanmış gündə qrup daxilində məhsul sıralaması yaratmaq üçün məlumat yoxdur.",
                "Son 30 tamamlanmış gün",
                "group_sales",
                "Qrup satış hesabatına bax");

        // rows[0] is the product with the highest positive net sales; the headline joins its name
        // to the group found above.
        var top = rows[0];
        return Question(
            "top_products_in_group",
            "groups",
            "Ən güclü qrupumda ən çox satılan məhsullar hansılardır?",
            $"{group.GroupName} qrupunda ən çox {top.ProductName} satılıb",
            $"Bu məhsul üzrə {Money(top.NetSalesAmount)} xalis satış və {Quantity(top.NetQuantity)} ədəd xalis miqdar qeydə alınıb.",
            "Əvvəl ən yüksək xalis satış məbləği olan qrup seçilir, sonra həmin qrupun məhsulları xalis satış məbləğinə görə sıralanır.",
            "positive",
            "Son 30 tamamlanmış gün",
            "group_sales",
            "Qrup satış hesabatına bax",
            items: rows.Select((row, index) => Item(
                index + 1,
                row.ProductName,
                Quantity(row.NetQuantity) + " ədəd xalis satış",
                Money(row.NetSalesAmount))).ToArray());
    }

    /// <summary>
    /// A group qualifies if either its returned amount or its returned quantity is positive, so
    /// returned pieces with zero value still count. Ranking is by amount first, then quantity.
    /// Example: 300 AZN over 2 pieces beats 300 AZN over 1 piece, and both beat 250 AZN over 10
    /// pieces.
    /// </summary>
    private static StoreAssistantQuestion BuildReturnedProductGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.GroupSales
            .Where(row => row.ReturnAmount > 0 || row.ReturnQuantity > 0)
            .OrderByDescending(row => row.ReturnAmount)
            .ThenByDescending(row => row.ReturnQuantity)
            .Take(5)
            .ToArray();

        // No returns is treated as a positive outcome and reported with an ordinary card, not as
        // missing data.
        if (rows.Length == 0)
            return Question(
                "top_return_group",
                "groups",
                "Hansı məhsul qrupunda qaytarma daha çoxdur?",
                "Məhsul qrupları üzrə satış qaytarması görünmür",
                "Son 30 tamamlanmış gündə məhsul qrupları üzrə qaytarılan satış tapılmadı.",
                "Bu cavab satış qaytarmasının məbləğinə görə hazırlanır; bugünkü natamam gün daxil deyil.",
                "positive",
                "Son 30 tamamlanmış gün",
                "group_sales",
                "Qrup satış hesabatına bax");

        var top = rows[0];
        return Question(
            "top_return_group",
            "groups",
            "Hansı məhsul qrupunda qaytarma daha çoxdur?",
            $"Ən yüksək qaytarma {top.GroupName} qrupundadır",
            $"Bu qrupda {Quantity(top.ReturnQuantity)} ədəd məhsul qaytarılıb; " +
            $"qaytarılan satış məbləği {Money(top.ReturnAmount)} olub.",
            "Sıralama qaytarılan satış məbləğinə görədir. Eyni məbləğdə qaytarılan miqdar nəzərə alınır.",
            "warning",
            "Son 30 tamamlanmış gün",
            "group_sales",
            "Qrup satış hesabatına bax",
            metrics:
            [
                Metric("Qaytarılan məbləğ", Money(top.ReturnAmount)),
                Metric("Qaytarılan miqdar", Quantity(top.ReturnQuantity) + " ədəd")
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.GroupName,
                Quantity(row.ReturnQuantity) + " ədəd qaytarılıb",
                Money(row.ReturnAmount))).ToArray());
    }

    /// <summary>
    /// Margin is profit as a share of net sales: profit 300 on net sales 1 200 gives 300 / 1 200 ×
    /// 100 = 25. Requiring positive NetSalesAmount keeps the division defined. The cost and profit
    /// filters drop groups with unknown cost or no gain. Ties on margin go to the larger absolute
    /// profit.
    /// </summary>
    private static StoreAssistantQuestion BuildBestMarginGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        // The anonymous type carries each row together with its computed margin, so the ranking,
        // the headline, the metrics and the items all use the same value.
        var rows = snapshot.GroupSales
            .Where(row => row.NetSalesAmount > 0 && row.CostAmount > 0 && row.ProfitAmount > 0)
            .Select(row => new { Row = row, Margin = row.ProfitAmount / row.NetSalesAmount * 100m })
            .OrderByDescending(item => item.Margin)
            .ThenByDescending(item => item.Row.ProfitAmount)
            .Take(5)
            .ToArray();

        if (rows.Length == 0)
            return NoDataQuestion(
                "best_margin_group",
                "groups",
                "Hansı məhsul qrupunun qazanc faizi daha yüksəkdir?",
                "Qruplar üzrə qazanc faizini hesablamaq üçün xalis satış və maya məlumatı kifayət etmir.",
                "Son 30 tamamlanmış gün",
                "group_sales",
                "Qrup satış hesabatına bax");

        var best = rows[0];
        return Question(
            "best_margin_group",
            "groups",
            "Hansı məhsul qrupunun qazanc faizi daha yüksəkdir?",
            $"Ən yüksək qazanc faizi {best.Row.GroupName} qrupundadır",
            $"Bu qrupun hesablanan qazanc faizi {Percent(best.Margin)}, " +
            $"qazancı isə {Money(best.Row.ProfitAmount)} olub.",
            "Faiz qazancın xalis satış məbləğindəki payıdır. Yüksək faiz həmişə ən böyük ümumi qazanc demək deyil.",
            "positive",
            "Son 30 tamamlanmış gün",
            "group_sales",
            "Qrup satış hesabatına bax",
            metrics:
            [
                Metric("Qazanc faizi", Percent(best.Margin)),
                Metric("Qazanc", Money(best.Row.ProfitAmount))
            ],
            items: rows.Select((item, index) => Item(
                index + 1,
                item.Row.GroupName,
                Money(item.Row.ProfitAmount) + " qazanc",
                Percent(item.Margin))).ToArray());
    }

    /// <summary>
    /// Only groups with negative profit qualify. Ascending order puts the largest loss first: −800
    /// comes before −120. Every displayed amount passes through Math.Abs, so the text states the
    /// size of the loss without a minus sign.
    /// </summary>
    private static StoreAssistantQuestion BuildLossMakingGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.GroupSales
            .Where(row => row.ProfitAmount < 0)
            .OrderBy(row => row.ProfitAmount)
            .Take(5)
            .ToArray();

        // Finding no loss-making group is reported as a positive outcome rather than as missing
        // data.
        if (rows.Length == 0)
            return Question(
                "loss_making_group",
                "groups",
                "Hansı məhsul qrupu mənə zərər gətirir?",
                "Məhsul qrupları üzrə hesablanan zərər görünmür",
                "Son 30 tamamlanmış gündə maya məlumatı olan qruplar arasında qazancı mənfi qrup tapılmadı.",
                "Maya qiyməti yazılmayan məhsullar qrupun nəticəsini düzgün göstərməyə bilər.",
                "positive",
                "Son 30 tamamlanmış gün",
                "group_sales",
                "Qrup satış hesabatına bax");

        var worst = rows[0];
        return Question(
            "loss_making_group",
            "groups",
            "Hansı məhsul qrupu mənə zərər gətirir?",
            $"Ən çox zərər {worst.GroupName} qrupunda hesablanıb",
            $"Bu qrupun son 30 tamamlanmış gündə hesablanan zərəri {Money(Math.Abs(worst.ProfitAmount))}-dir.",
            "Nəticə xalis satış, qaytarma və maya dəyərinə əsaslanır. Maya qiymətlərinin düzgünlüyünü yoxlamaq vacibdir.",
            "danger",
            "Son 30 tamamlanmış gün",
            "group_sales",
            "Qrup satış hesabatına bax",
            metrics:
            [
                Metric("Hesablanan zərər", Money(Math.Abs(worst.ProfitAmount))),
                Metric("Xalis satış", Money(worst.NetSalesAmount))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.GroupName,
                Money(row.NetSalesAmount) + " xalis satış",
                Money(Math.Abs(row.ProfitAmount)))).ToArray());
    }

    /// <summary>
    /// Mirror image of the top-sales ranking: ascending net sales, with net quantity as the
    /// tie-breaker. Groups with zero or negative sales are excluded, so the weakest group shown is
    /// the smallest positive seller. Example: 40 AZN ranks ahead of 55 AZN, while a group with no
    /// sales never appears.
    /// </summary>
    private static StoreAssistantQuestion BuildWeakestSalesGroup(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.GroupSales
            .Where(row => row.NetSalesAmount > 0)
            .OrderBy(row => row.NetSalesAmount)
            .ThenBy(row => row.NetQuantity)
            .Take(5)
            .ToArray();

        if (rows.Length == 0)
            return NoDataQuestion(
                "weakest_sales_group",
                "groups",
                "Hansı məhsul qrupunun satışı daha zəifdir?",
                "Son 30 tamamlanmış gündə müqayisə edilə bilən qrup satışı tapılmadı.",
                "Son 30 tamamlanmış gün",
                "group_sales",
                "Qrup satış hesabatına bax");

        var weakest = rows[0];
        return Question(
            "weakest_sales_group",
            "groups",
            "Hansı məhsul qrupunun satışı daha zəifdir?",
            $"Ən aşağı satış {weakest.GroupName} qrupunda olub",
            $"Bu qrupda {Money(weakest.NetSalesAmount)} xalis satış və {Quantity(weakest.NetQuantity)} ədəd xalis miqdar qeydə alınıb.",
            "Yalnız satışı olan qruplar müqayisə edilir və sıralama satış məbləğinə görədir. Satışı olmayan qruplar bu cavaba daxil deyil.",
            "warning",
            "Son 30 tamamlanmış gün",
            "group_sales",
            "Qrup satış hesabatına bax",
            metrics:
            [
                Metric("Xalis satış", Money(weakest.NetSalesAmount)),
                Metric("Xalis miqdar", Quantity(weakest.NetQuantity) + " ədəd")
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.GroupName,
                Quantity(row.NetQuantity) + " ədəd xalis satış",
                Money(row.NetSalesAmount))).ToArray());
    }

    /// <summary>
    /// Compares the day before AnalysisDate with the same weekday in the four preceding weeks.
    /// Neither today's partial figures nor inactive weeks enter the baseline.
    /// </summary>
    private static StoreAssistantQuestion BuildYesterday(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var analysisDate = snapshot.AnalysisDate;
        var yesterday = analysisDate.AddDays(-1);
        // Rows are matched on row.Date.Date, so a row's time of day is ignored. A missing row
        // gives null and is handled below.
        var current = snapshot.DailyRows.FirstOrDefault(row => row.Date.Date == yesterday);
        // Range(1, 4) gives weeks 1 to 4, which means offsets of 7, 14, 21 and 28 days before
        // yesterday. A HashSet makes the membership test in the next query cheap.
        var matchingDates = Enumerable.Range(1, 4)
            .Select(week => yesterday.AddDays(-7 * week).Date)
            .ToHashSet();
        // Only matching days with activity count, so a weekday on which the store was closed does
        // not pull the baseline toward zero.
        var matchingDays = snapshot.DailyRows
            .Where(row => matchingDates.Contains(row.Date.Date) && row.HasActivity)
            .ToArray();

        // A missing row and a row without activity are treated alike. The card reports zero sales
        // and zero documents with a neutral tone, and no comparison is made.
        if (current == null || !current.HasActivity)
            return Question(
                "yesterday_result",
                "sales",
                "Dünən satışım necə olub?",
                "Dünən tamamlanmış satış qeydə alınmayıb",
                "Dünən üçün satış sənədi görünmür. Mağaza işləməyibsə bu normaldır; işləyibsə məlumatların yenilənməsini yoxlayın.",
                "Bu cavab yalnız tamamlanmış dünənki günə əsaslanır.",
                "neutral",
                "Dünən",
                "daily_sales",
                "Gün hesabatına bax",
                metrics: [Metric("Satış", Money(0)), Metric("Satış sənədi", "0")]);

        // The baseline is the plain average of net sales over the active matching days, or 0 when
        // there are none. Example: 900, 1 100 and 1 000 average to 1 000.
        var baseline = matchingDays.Length == 0
            ? 0m
            : matchingDays.Average(row => row.NetSales);
        // Continuing the example, 1 150 yesterday against a baseline of 1 000 gives ChangePercent
        // 15.0.
        var change = ChangePercent(current.NetSales, baseline);
        // A comparison headline needs at least two active matching days; with fewer, the headline
        // states the amount only. Otherwise a change above +5 is called higher, below −5 is called
        // lower, and anything from −5 to +5 inclusive is called close. Exactly 5.0 therefore reads
        // as close.
        var headline = matchingDays.Length < 2
            ? $"Dünən {Money(current.NetSales)} satış edilib"
            : change switch
            {
                > 5 => $"Dünən satışınız əvvəlki uyğun günlərdən {Percent(change)} yüksək olub",
                < -5 => $"Dünən satışınız əvvəlki uyğun günlərdən {Percent(change)} aşağı olub",
                _ => "Dünənki satış əvvəlki uyğun günlərə yaxın olub"
            };
        // The note reports how many matching days formed the baseline, and that baseline's
        // average, so the reader can judge how solid the comparison is.
        var note = matchingDays.Length < 2
            ? "Müqayisə üçün hələ kifayət qədər eyni həftə günü yoxdur."
            : $"Əvvəlki {matchingDays.Length} uyğun {DayName(yesterday.DayOfWeek)} günündə " +
              $"orta satış {Money(baseline)} olub.";

        // Tone uses the same ±5 bands as the headline. The profit metric in this card is why
        // yesterday_result appears in ProfitSensitiveQuestionIds.
        return Question(
            "yesterday_result",
            "sales",
            "Dünən satışım necə olub?",
            headline,
            $"Dünən {Money(current.NetSales)} satış və {Count(current.CustomerCount)} satış sənədi qeydə alınıb. {note}",
            "Bugünkü natamam nəticə bu müqayisəyə daxil edilmir. Qaytarmalar satış məbləğindən çıxılıb.",
            change < -5 ? "warning" : change > 5 ? "positive" : "neutral",
            DateLabel(yesterday),
            "daily_sales",
            "Gün hesabatına bax",
            isRecommended: true,
            metrics:
            [
                Metric("Dünənki satış", Money(current.NetSales)),
                Metric("Satış sənədi", Count(current.CustomerCount)),
                Metric("Mənfəət", Money(current.Profit))
            ]);
    }

    /// <summary>
    /// Ranks the completed days of the current Monday-based week by net sales, from
    /// StartOfWeek(AnalysisDate) through the day before AnalysisDate. On a Monday the window ends
    /// before it starts, nothing matches, and a no-data card is returned.
    /// </summary>
    private static StoreAssistantQuestion BuildBestDay(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var weekStart = StartOfWeek(snapshot.AnalysisDate);
        var completedEnd = snapshot.AnalysisDate.AddDays(-1);
        // Only days with activity take part, and the bounds are inclusive on both ends, compared
        // by date only.
        var rows = snapshot.DailyRows
            .Where(row => row.Date.Date >= weekStart &&
                          row.Date.Date <= completedEnd &&
                          row.HasActivity)
            .OrderByDescending(row => row.NetSales)
            .ToArray();

        if (rows.Length == 0)
            return NoDataQuestion(
                "best_day",
                "sales",
                "Bu həftənin ən yaxşı günü hansı olub?",
                "Bu həftədə müqayisə ediləcək tamamlanmış satış günü hələ yoxdur.",
                "Bu həftənin tamamlanmış günləri",
                "daily_sales",
                "Gün hesabatına bax");

        var best = rows[0];
        // rows itself is not capped; only the items are limited by Take(5). A week offers at most
        // six completed days, reached when AnalysisDate is a Sunday, so at most one day is left
        // out of the list.
        return Question(
            "best_day",
            "sales",
            "Bu həftənin ən yaxşı günü hansı olub?",
            $"Ən yüksək satış {DayName(best.Date.DayOfWeek)} günü olub",
            $"{DateLabel(best.Date)} tarixində {Money(best.NetSales)} satış və {Count(best.CustomerCount)} satış sənədi qeydə alınıb.",
            "Yalnız tamamlanmış günlər müqayisə edilir; bugünkü natamam nəticə sıralamaya daxil deyil.",
            "positive",
            "Bu həftənin tamamlanmış günləri",
            "daily_sales",
            "Gün hesabatına bax",
            metrics:
            [
                Metric("Ən yaxşı gün", DayName(best.Date.DayOfWeek)),
                Metric("Satış", Money(best.NetSales)),
                Metric("Satış sənədi", Count(best.CustomerCount))
            ],
            items: rows.Take(5).Select((row, index) => Item(
                index + 1,
                DayName(row.Date.DayOfWeek) + " · " + DateLabel(row.Date),
                Count(row.CustomerCount) + " satış sənədi",
                Money(row.NetSales))).ToArray());
    }

    /// <summary>
    /// Finds the hours of day with the highest average net sales, averaged per day on which that
    /// hour actually sold. Example: hour 18 selling 2 000 across 10 distinct days averages 200. An
    /// hour that sold 500 on a single day averages 500 and ranks above it.
    /// </summary>
    private static StoreAssistantQuestion BuildStrongestHours(StoreAssistantAnalyticsSnapshot snapshot)
    {
        // start is inclusive and AnalysisDate itself is excluded below, so the window is the 30
        // full days before the analysis day.
        var start = snapshot.AnalysisDate.AddDays(-30);
        // Rows with non-positive net sales are dropped before grouping. An hour made up only of
        // returns therefore adds no active day and no sales.
        var rows = snapshot.HourlyRows
            .Where(row => row.Date.Date >= start &&
                          row.Date.Date < snapshot.AnalysisDate &&
                          row.NetSales > 0)
            .GroupBy(row => row.Hour)
            .Select(group => new
            {
                Hour = group.Key,
                Sales = group.Sum(row => row.NetSales),
                Documents = group.Sum(row => row.CustomerCount),
                ActiveDays = group.Select(row => row.Date.Date).Distinct().Count()
            })
            .Where(row => row.ActiveDays > 0)
            .Select(row => new { row.Hour, row.Documents, AverageSales = row.Sales / row.ActiveDays })
            .OrderByDescending(row => row.AverageSales)
            .Take(5)
            .ToArray();

        if (rows.Length == 0)
            return NoDataQuestion(
                "strongest_hours",
                "sales",
                "Satışın ən çox olduğu saatlar hansılardır?",
                "Son 30 tamamlanmış gündə saatlıq satış məlumatı tapılmadı.",
                "Son 30 tamamlanmış gün",
                "daily_sales",
                "Gün hesabatına bax");

        var best = rows[0];
        // HourRange turns the hour number into a one-hour span, for example 18 into 18:00–19:00.
        return Question(
            "strongest_hours",
            "sales",
            "Satışın ən çox olduğu saatlar hansılardır?",
            $"Ən güclü vaxtınız adətən {HourRange(best.Hour)} arasıdır",
            $"Bu saat aralığında aktiv gün başına orta hesabla {Money(best.AverageSales)} satış edilir.",
            "Hesablama son 30 tamamlanmış günün saatlıq satışlarına əsaslanır. Bugünkü natamam saatlar daxil deyil.",
            "positive",
            "Son 30 tamamlanmış gün",
            "daily_sales",
            "Gün hesabatına bax",
            metrics:
            [
                Metric("Ən güclü saat", HourRange(best.Hour)),
                Metric("Orta satış", Money(best.AverageSales))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                HourRange(row.Hour),
                Count(row.Documents) + " satış sənədi",
                Money(row.AverageSales))).ToArray());
    }

    /// <summary>
    /// Finds the hours with the lowest average sales. The average is taken over every active
    /// trading day in the window, not over the hour's own days, so an hour that sells only now and
    /// then scores low. Example: 10 active days and hour 9 selling 300 in total gives 30 per day.
    /// </summary>
    private static StoreAssistantQuestion BuildWeakestHours(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var start = snapshot.AnalysisDate.AddDays(-30);
        // Active dates come from DailyRows rather than HourlyRows. The divisor therefore counts
        // every day the store traded at all in the 30 days before AnalysisDate.
        var activeDates = snapshot.DailyRows
            .Where(row => row.Date.Date >= start &&
                          row.Date.Date < snapshot.AnalysisDate &&
                          row.HasActivity)
            .Select(row => row.Date.Date)
            .Distinct()
            .ToHashSet();

        // Fewer than three active days is too little history, so a no-data card is returned before
        // any hour is judged.
        if (activeDates.Count < 3)
            return NoDataQuestion(
                "weakest_hours",
                "sales",
                "Satışın ən zəif olduğu saatlar hansılardır?",
                "Zəif satış saatını düzgün müəyyən etmək üçün ən azı 3 tamamlanmış satış günü lazımdır.",
                "Son 30 tamamlanmış gün",
                "daily_sales",
                "Gün hesabatına bax");

        // The minimum is 20 percent of active days, rounded up, but never below 3. Example: 30
        // active days require 6 distinct days, 12 give ceil(2.4) = 3, and 8 give ceil(1.6) = 2,
        // which is raised to 3.
        var minimumActiveDays = Math.Max(3, (int)Math.Ceiling(activeDates.Count * 0.20m));
        // Only hourly rows on active dates with positive net sales are used. Hours active on fewer
        // days than the minimum are removed, which keeps hours the shop is normally closed from
        // ranking as weakest. Ties on average go to the earlier hour.
        var rows = snapshot.HourlyRows
            .Where(row => activeDates.Contains(row.Date.Date) && row.NetSales > 0)
            .GroupBy(row => row.Hour)
            .Select(group => new
            {
                Hour = group.Key,
                ActiveDays = group.Select(row => row.Date.Date).Distinct().Count(),
                AverageSales = group.Sum(row => row.NetSales) / activeDates.Count,
                Documents = group.Sum(row => row.CustomerCount)
            })
            .Where(row => row.ActiveDays >= minimumActiveDays)
            .OrderBy(row => row.AverageSales)
            .ThenBy(row => row.Hour)
            .Take(5)
            .ToArray();

        // The list can still be empty when every hour falls under the minimum, for example when
        // sales are spread thinly over many hours.
        if (rows.Length == 0)
            return NoDataQuestion(
                "weakest_hours",
                "sales",
                "Satışın ən zəif olduğu saatlar hansılardır?",
                "Davamlı işləyən saatları ayırmaq üçün kifayət qədər saatlıq satış məlumatı yoxdur.",
                "Son 30 tamamlanmış gün",
                "daily_sales",
                "Gün hesabatına bax");

        var weakest = rows[0];
        // The note quotes the minimumActiveDays actually applied, so the stated rule matches the
        // filter used.
        return Question(
            "weakest_hours",
            "sales",
            "Satışın ən zəif olduğu saatlar hansılardır?",
            $"Adətən ən zəif satış {HourRange(weakest.Hour)} arasında olur",
            $"Bu saatda tamamlanmış satış günü başına orta hesabla {Money(weakest.AverageSales)} satış görünür.",
            "Mağazanın bağlı olduğu saatlar nəticəyə salınmır. Yalnız son 30 gündə " +
            $"ən az {minimumActiveDays} fərqli gündə satış görünən saatlar müqayisə edilir.",
            "neutral",
            "Son 30 tamamlanmış gün",
            "daily_sales",
            "Gün hesabatına bax",
            metrics:
            [
                Metric("Ən zəif saat", HourRange(weakest.Hour)),
                Metric("Günlük orta satış", Money(weakest.AverageSales))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                HourRange(row.Hour),
                $"{row.ActiveDays} gündə satış olub",
                Money(row.AverageSales))).ToArray());
    }

    /// <summary>
    /// Compares the completed days of this Monday-based week with the same weekdays one week
    /// earlier. Example: a Thursday AnalysisDate gives this Monday to Wednesday, a duration of 3
    /// days, and the previous Monday to Wednesday as the baseline.
    /// </summary>
    private static StoreAssistantQuestion BuildWeekComparison(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var currentStart = StartOfWeek(snapshot.AnalysisDate);
        var currentEnd = snapshot.AnalysisDate.AddDays(-1);
        // On a Monday the completed part of the week is empty because yesterday falls in the
        // previous week, so no comparison is attempted.
        if (currentEnd < currentStart)
            return NoDataQuestion(
                "week_comparison",
                "sales",
                "Bu həftə keçən həftəyə görə necə gedib?",
                "Həftənin ilk günü hələ tamamlanmadığı üçün düzgün müqayisə aparmaq tezdir.",
                "Tamamlanmış eyni həftə günləri",
                "daily_sales",
                "Gün hesabatına bax");

        // Adding 1 makes the day count include both ends: Monday to Wednesday is 2 days apart but
        // covers 3 days.
        var duration = (currentEnd - currentStart).Days + 1;
        var previousStart = currentStart.AddDays(-7);
        // The previous window has the same length and starts seven days earlier, so weekday is
        // compared with weekday.
        var previousEnd = previousStart.AddDays(duration - 1);
        // SumDaily includes both bounds and compares dates only, so each total covers exactly the
        // duration days.
        var current = SumDaily(snapshot.DailyRows, currentStart, currentEnd);
        var previous = SumDaily(snapshot.DailyRows, previousStart, previousEnd);

        // Both periods need some activity; otherwise a percentage against an empty week would
        // carry no meaning.
        if (!current.HasActivity || !previous.HasActivity)
            return NoDataQuestion(
                "week_comparison",
                "sales",
                "Bu həftə keçən həftəyə görə necə gedib?",
                "Hər iki həftənin eyni tamamlanmış günlərində satış olmadığı üçün müqayisə hazır deyil.",
                "Tamamlanmış eyni həftə günləri",
                "daily_sales",
                "Gün hesabatına bax");

        // The previous week is the baseline. Example: 4 200 against 3 500 gives 20.0, a "higher"
        // headline and a positive tone.
        var change = ChangePercent(current.NetSales, previous.NetSales);
        // The difference metric comes from SignedPercent, and the profit metric is why
        // week_comparison is profit-sensitive.
        return Question(
            "week_comparison",
            "sales",
            "Bu həftə keçən həftəyə görə necə gedib?",
            ComparisonHeadline("Bu həftənin satışı", "keçən həftənin eyni günlərindən", change),
            $"Bu həftənin tamamlanmış {duration} günündə {Money(current.NetSales)}, " +
            $"keçən həftənin eyni günlərində isə {Money(previous.NetSales)} xalis satış olub.",
            $"Bugünkü natamam gün daxil deyil. {DateLabel(currentStart)}–{DateLabel(currentEnd)} " +
            $"dövrü {DateLabel(previousStart)}–{DateLabel(previousEnd)} dövrü ilə müqayisə edilir.",
            ComparisonTone(change),
            "Tamamlanmış eyni həftə günləri",
            "daily_sales",
            "Gün hesabatına bax",
            metrics:
            [
                Metric("Bu həftə", Money(current.NetSales)),
                Metric("Keçən həftə", Money(previous.NetSales)),
                Metric("Fərq", SignedPercent(change)),
                Metric("Bu həftə mənfəət", Money(current.Profit))
            ]);
    }

    /// <summary>
    /// Compares the completed days of the current month with the same number of leading days in the
    /// previous month. Example: an AnalysisDate of 31 March covers 1 to 30 March, so completedDays
    /// is 30, and February is cut at its last day by the clamp below.
    /// </summary>
    private static StoreAssistantQuestion BuildMonthComparison(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var currentStart = new DateTime(snapshot.AnalysisDate.Year, snapshot.AnalysisDate.Month, 1);
        var currentEnd = snapshot.AnalysisDate.AddDays(-1);
        // On the 1st of the month, yesterday belongs to the previous month and lies before
        // currentStart, so it is too early to compare.
        if (currentEnd < currentStart)
            return NoDataQuestion(
                "month_comparison",
                "sales",
                "Bu ay keçən aya görə necə gedir?",
                "Ayın ilk günü hələ tamamlanmadığı üçün keçən ayla düzgün müqayisə aparmaq tezdir.",
                "Tamamlanmış eyni ay günləri",
                "daily_sales",
                "Gün hesabatına bax");

        // The current window starts on day 1, so the day number of yesterday equals the count of
        // completed days.
        var completedDays = currentEnd.Day;
        // currentStart is the 1st, so going back one month lands on the 1st of the previous month.
        // That date is also the start of the baseline window passed to SumDaily.
        var previousMonth = currentStart.AddMonths(-1);
        var previousMonthDays = DateTime.DaysInMonth(previousMonth.Year, previousMonth.Month);
        // Math.Min keeps the end date valid when the previous month is shorter. Example: 30
        // completed days against a 28-day February ends the baseline on the 28th.
        var previousEnd = new DateTime(previousMonth.Year, previousMonth.Month,
            Math.Min(completedDays, previousMonthDays));
        var current = SumDaily(snapshot.DailyRows, currentStart, currentEnd);
        var previous = SumDaily(snapshot.DailyRows, previousMonth, previousEnd);

        // Both windows need activity before the change percentage is computed.
        if (!current.HasActivity || !previous.HasActivity)
            return NoDataQuestion(
                "month_comparison",
                "sales",
                "Bu ay keçən aya görə necə gedir?",
                "Bu ay və keçən ayın eyni tamamlanmış günlərində müqayisə üçün kifayət qədər satış yoxdur.",
                "Tamamlanmış eyni ay günləri",
                "daily_sales",
                "Gün hesabatına bax");

        // The previous month's equal span is the baseline. Headline and tone use the shared ±5
        // bands.
        var change = ChangePercent(current.NetSales, previous.NetSales);
        return Question(
            "month_comparison",
            "sales",
            "Bu ay keçən aya görə necə gedir?",
            ComparisonHeadline("Bu ayın satışı", "keçən ayın eyni günlərindən", change),
            $"Bu ayın ilk {completedDays} tamamlanmış günündə {Money(current.NetSales)}, " +
            $"keçən ayın eyni hissəsində isə {Money(previous.NetSales)} xalis satış olub.",
            "Bugünkü natamam nəticə daxil deyil. Aylar yalnız eyni sayda tamamlanmış gün üzrə müqayisə edilir.",
            ComparisonTone(change),
            "Tamamlanmış eyni ay günləri",
            "daily_sales",
            "Gün hesabatına bax",
            metrics:
            [
                Metric("Bu ay", Money(current.NetSales)),
                Metric("Keçən ay", Money(previous.NetSales)),
                Metric("Fərq", SignedPercent(change)),
                Metric("Bu ay mənfəət", Money(current.Profit))
            ]);
    }

    /// <summary>
    /// Picks the hourly row with the single largest sale over the 30 completed days before
    /// AnalysisDate. The answer reports that row's date and hour. Ties keep the earlier row in
    /// snapshot order because the sort is stable.
    /// </summary>
    private static StoreAssistantQuestion BuildLargestSale(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var start = snapshot.AnalysisDate.AddDays(-30);
        var row = snapshot.HourlyRows
            .Where(item => item.Date.Date >= start &&
                           item.Date.Date < snapshot.AnalysisDate &&
                           item.LargestSale > 0)
            .OrderByDescending(item => item.LargestSale)
            .FirstOrDefault();

        // A null row means no hourly row in the window had a positive LargestSale.
        if (row == null)
            return NoDataQuestion(
                "largest_sale",
                "sales",
                "Ən böyük satışım nə vaxt və nə qədər olub?",
                "Son 30 tamamlanmış gündə ən böyük satış sənədini müəyyən etmək üçün məlumat yoxdur.",
                "Son 30 tamamlanmış gün",
                "daily_sales",
                "Gün hesabatına bax");

        return Question(
            "largest_sale",
            "sales",
            "Ən böyük satışım nə vaxt və nə qədər olub?",
            $"Ən böyük satış sənədi {Money(row.LargestSale)} olub",
            $"{DateLabel(row.Date)} tarixində, {HourRange(row.Hour)} arasında {Money(row.LargestSale)} məbləğində satış sənədi qeydə alınıb.",
            "Məbləğ bir satış sənədinin yekunudur. Bugünkü natamam gün müqayisəyə daxil deyil.",
            "positive",
            "Son 30 tamamlanmış gün",
            "daily_sales",
            "Gün hesabatına bax",
            metrics:
            [
                Metric("Məbləğ", Money(row.LargestSale)),
                Metric("Tarix", DateLabel(row.Date)),
                Metric("Saat", HourRange(row.Hour))
            ]);
    }

    /// <summary>
    /// Splits this month's payments into cash and card from the 1st through AnalysisDate inclusive.
    /// Unlike the comparisons, this counts today's payments so far. Shares are taken over cash plus
    /// bank only. Example: cash 600 and bank 400 give 60% and 40%.
    /// </summary>
    private static StoreAssistantQuestion BuildPaymentMix(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var start = new DateTime(snapshot.AnalysisDate.Year, snapshot.AnalysisDate.Month, 1);
        var month = SumDaily(snapshot.DailyRows, start, snapshot.AnalysisDate);
        var cashBank = month.Cash + month.Bank;
        // A non-positive total means no split can be shown. The same check keeps both divisions
        // below away from a zero divisor.
        if (cashBank <= 0)
            return NoDataQuestion(
                "payment_mix",
                "sales",
                "Nağd və kart satışım necə bölünüb?",
                "Bu ay üçün nağd və kart ödənişi məlumatı tapılmadı.",
                "Bu ay indiyədək",
                "daily_sales",
                "Gün hesabatına bax");

        var cashShare = month.Cash / cashBank * 100m;
        var bankShare = month.Bank / cashBank * 100m;
        // The >= comparison means an exact tie is reported as cash.
        var leading = month.Cash >= month.Bank ? "nağd" : "kart";

        // A non-zero bonus amount is mentioned in the note but stays out of both shares, so cash
        // and card shares still add up to 100.
        return Question(
            "payment_mix",
            "sales",
            "Nağd və kart satışım necə bölünüb?",
            $"Bu ay ödənişlərin daha böyük hissəsi {leading} olub",
            $"Nağd ödəniş {Money(month.Cash)} ({Percent(cashShare)}), " +
            $"kart ödənişi isə {Money(month.Bank)} ({Percent(bankShare)}) təşkil edib.",
            month.Bonus == 0
                ? "Nisbət yalnız nağd və kart ödənişləri arasında hesablanıb."
                : "Bonusla ödənilən əlavə məbləğ " + Money(month.Bonus) +
                  "-dir; nağd/kart nisbətinə daxil edilməyib.",
            "neutral",
            "Bu ay indiyədək",
            "daily_sales",
            "Gün hesabatına bax",
            metrics:
            [
                Metric("Nağd", Money(month.Cash) + " · " + Percent(cashShare)),
                Metric("Kart", Money(month.Bank) + " · " + Percent(bankShare))
            ]);
    }

    /// <summary>
    /// Wraps BuildWorkforce for snapshot.Cashiers. The secondary label decides how each cashier's
    /// SecondaryAmount is captioned in the items.
    /// </summary>
    private static StoreAssistantQuestion BuildCashiers(StoreAssistantAnalyticsSnapshot snapshot) =>
        BuildWorkforce("top_cashiers", "Hansı kassirim ən çox satış edib?",
            "Bu ay kassir üzrə satış tapılmadı",
            "Satış sənədlərində kassir məlumatı olmadığı üçün müqayisə aparmaq mümkün deyil.",
            snapshot.Cashiers, "kassir", "Nağd ödəniş",
            "Bu sıralama işçinin ümumi qiymətləndirilməsi deyil. İş saatları fərqli ola bilər; yalnız kassirdən keçən xalis satış məbləği göstərilir.");

    /// <summary>
    /// Wraps BuildWorkforce for snapshot.Sellers, with its own empty texts and a returns caption
    /// for SecondaryAmount.
    /// </summary>
    private static StoreAssistantQuestion BuildSellers(StoreAssistantAnalyticsSnapshot snapshot) =>
        BuildWorkforce("top_sellers", "Hansı satıcım ən çox satış edib?",
            "Satıcı seçilmiş satış tapılmadı",
            "Mağazada satıcı seçimi istifadə edilmirsə bu normaldır. Satıcı qeyd olunmayan satışlardan düzgün sıralama yaratmaq olmaz.",
            snapshot.Sellers, "satıcı", "Qaytarma",
            "Kassir və satıcı ayrı anlayışlardır. Burada yalnız satış sətrində satıcı seçilmiş əməliyyatlar hesablanır.");

    /// <summary>
    /// Shared ranking for cashiers and sellers: people with positive NetSales, sorted descending,
    /// top five. The empty case keeps the caller's headline, explanation and note with a neutral
    /// tone. NoDataQuestion is not used here because it would replace both the headline and the
    /// note with fixed text.
    /// </summary>
    private static StoreAssistantQuestion BuildWorkforce(
        string id,
        string title,
        string emptyHeadline,
        string emptyAnswer,
        IReadOnlyList<AssistantWorkforceRow> rows,
        string personLabel,
        string secondaryLabel,
        string note)
    {
        // Names with zero or negative net sales are dropped, so someone whose returns outweigh
        // their sales is not ranked.
        var ranked = rows.Where(row => row.NetSales > 0)
            .OrderByDescending(row => row.NetSales)
            .Take(5).ToArray();
        if (ranked.Length == 0)
            return Question(id, "sales", title, emptyHeadline, emptyAnswer, note,
                "neutral", "Bu ay indiyədək", "seller_sales",
                "Kassir və satıcı hesabatına bax");

        var top = ranked[0];
        // An item's subtitle shows the secondary amount under the caller's label only when that
        // amount is positive; otherwise it falls back to a plain net-sales caption.
        return Question(id, "sales", title,
            $"Ən çox satış edən {personLabel} {top.Name} olub",
            $"{top.Name} üzrə bu ay {Money(top.NetSales)} xalis satış qeydə alınıb.",
            note, "positive", "Bu ay indiyədək", "seller_sales",
            "Kassir və satıcı hesabatına bax",
            items: ranked.Select((row, index) => Item(index + 1, row.Name,
                row.SecondaryAmount > 0
                    ? secondaryLabel + ": " + Money(row.SecondaryAmount)
                    : "Xalis satış",
                Money(row.NetSales))).ToArray());
    }

    /// <summary>
    /// Takes the first five rows of snapshot.TopProducts as they come. No filtering or sorting
    /// happens here, so the ranking is whatever order the snapshot supplies. Action and action
    /// label are empty strings, so neither this card nor its no-data form links to a report.
    /// </summary>
    private static StoreAssistantQuestion BuildTopProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.TopProducts.Take(5).ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "top_products",
                "products",
                "Ən çox satılan məhsullarım hansılardır?",
                "Son 30 tamamlanmış gündə məhsul satışı tapılmadı.",
                "Son 30 tamamlanmış gün",
                "",
                "");
        // rows[0] is simply the first supplied row. The headline treats it as the best seller.
        var top = rows[0];
        return Question(
            "top_products",
            "products",
            "Ən çox satılan məhsullarım hansılardır?",
            $"Ən çox {top.ProductName} satılıb",
            $"Son 30 tamamlanmış gündə {Quantity(top.NetQuantity)} ədəd satılıb " +
            $"və {Money(top.NetSales)} xalis satış yaranıb.",
            "Sıralama qaytarmalar çıxıldıqdan sonrakı məhsul miqdarına əsaslanır.",
            "positive",
            "Son 30 tamamlanmış gün",
            "",
            "",
            isRecommended: true,
            items: ProductItems(rows, row => Quantity(row.NetQuantity) + " ədəd",
                                row => Money(row.NetSales) + " xalis satış"));
    }

    /// <summary>
    /// Keeps the snapshot's order and only drops rows whose profit is not positive before taking
    /// five. The first remaining row becomes the headline product.
    /// </summary>
    private static StoreAssistantQuestion BuildTopProfitProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.TopProfitProducts
            .Where(row => row.Profit > 0)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "top_profit_products",
                "products",
                "Bu ay mənə ən çox qazanc gətirən məhsullar hansılardır?",
                "Bu ay maya qiyməti məlum olan məhsullardan qazanc sıralaması yaratmaq üçün məlumat yoxdur.",
                "Bu ay indiyədək",
                "profit",
                "Mənfəət hesabatına bax");

        var top = rows[0];
        return Question(
            "top_profit_products",
            "products",
            "Bu ay mənə ən çox qazanc gətirən məhsullar hansılardır?",
            $"Bu ay ən çox qazancı {top.ProductName} gətirib",
            $"Bu məhsuldan hesablanan xalis qazanc {Money(top.Profit)}, " +
            $"xalis satış isə {Money(top.NetSales)} olub.",
            "Sıralama satış məbləğinə görə deyil, maya qiyməti çıxıldıqdan və qaytarmalar nəzərə alındıqdan sonra qalan qazanca görə qurulur.",
            "positive",
            "Bu ay indiyədək",
            "profit",
            "Mənfəət hesabatına bax",
            metrics:
            [
                Metric("Ən yüksək qazanc", Money(top.Profit)),
                Metric("Xalis satış", Money(top.NetSales))
            ],
            items: ProductItems(
                rows,
                row => Money(row.Profit),
                row => Money(row.NetSales) + " xalis satış"));
    }

    /// <summary>
    /// Keeps rows with a positive returned quantity, in snapshot order, and takes five. Rows with a
    /// return amount but no returned pieces are not listed here, unlike the group-level return
    /// ranking.
    /// </summary>
    private static StoreAssistantQuestion BuildReturnedProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.ReturnedProducts
            .Where(row => row.ReturnQuantity > 0)
            .Take(5)
            .ToArray();
        // No returns is reported as a positive card, not as missing data.
        if (rows.Length == 0)
            return Question(
                "returned_products",
                "products",
                "Ən çox qaytarılan məhsullar hansılardır?",
                "Son 30 gündə məhsul qaytarması görünmür",
                "Tamamlanmış dövrdə satış qaytarması olan məhsul tapılmadı.",
                "Bugünkü natamam gün daxil deyil. Nəticə satış qaytarması sənədlərinə əsaslanır.",
                "positive",
                "Son 30 tamamlanmış gün",
                "profit_returns",
                "Qaytarma hesabatına bax");

        var top = rows[0];
        return Question(
            "returned_products",
            "products",
            "Ən çox qaytarılan məhsullar hansılardır?",
            $"Ən çox {top.ProductName} geri qaytarılıb",
            $"Bu məhsuldan {Quantity(top.ReturnQuantity)} ədəd, {Money(top.ReturnAmount)} məbləğində satış qaytarması olub.",
            "Sıralama əvvəl qaytarılan ədədə, sonra qaytarma məbləğinə görə qurulur. Bugünkü natamam gün daxil deyil.",
            "warning",
            "Son 30 tamamlanmış gün",
            "profit_returns",
            "Qaytarma hesabatına bax",
            metrics:
            [
                Metric("Qaytarılan miqdar", Quantity(top.ReturnQuantity) + " ədəd"),
                Metric("Qaytarma məbləği", Money(top.ReturnAmount))
            ],
            items: ProductItems(
                rows,
                row => Quantity(row.ReturnQuantity) + " ədəd",
                row => Money(row.ReturnAmount) + " qaytarma"));
    }

    /// <summary>
    /// Lists the first five rows of snapshot.WeakProducts, but the headline count and the stock
    /// cost come from the DeadProducts overview. The headline can therefore name more products than
    /// are listed. Example: SlowMovingCount 37 with only five items shown.
    /// </summary>
    private static StoreAssistantQuestion BuildWeakProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.WeakProducts.Take(5).ToArray();
        // An empty list is treated as good news, giving a positive card that points to the same
        // report.
        if (rows.Length == 0)
            return Question(
                "weak_products",
                "products",
                "Ən zəif satılan məhsullarım hansılardır?",
                "Son 30 gündə zəif satılan məhsul görünmür",
                "Qalığı müsbət olub son 30 tamamlanmış gündə cəmi 1–5 ədəd satılan məhsul tapılmadı.",
                "Nəticə sistemdə qeyd olunan satış və qalıq məlumatına əsaslanır.",
                "positive",
                "Son 30 tamamlanmış gün",
                "dead_products",
                "Ölü və zəif məhsullara bax");

        return Question(
            "weak_products",
            "products",
            "Ən zəif satılan məhsullarım hansılardır?",
            $"{snapshot.DeadProducts.SlowMovingCount} məhsul zəif satılan siyahısındadır",
            "Bu məhsulların sistemdə görünən ümumi qalıq maya dəyəri " +
            Money(snapshot.DeadProducts.SlowMovingInventoryCost) + "-dir.",
            "Zəif məhsul son 30 gündə xalis 1–5 ədəd satılan və sistemdə qalığı müsbət görünən məhsuldur.",
            "warning",
            "Son 30 tamamlanmış gün",
            "dead_products",
            "Ölü və zəif məhsullara bax",
            items: ProductItems(
                rows,
                row => Quantity(row.NetQuantity) + " ədəd",
                row => "Qalıq maya dəyəri: " + Money(row.InventoryCost)));
    }

    /// <summary>
    /// Keeps rows with a positive LossAmount in snapshot order and takes five. Both the empty and
    /// the filled card are marked as recommended.
    /// </summary>
    private static StoreAssistantQuestion BuildLossProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.LossProducts
            .Where(row => row.LossAmount > 0)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return Question(
                "loss_products",
                "products",
                "Hansı məhsulları zərərlə satmışam?",
                "Son 30 gündə zərərlə satış tapılmadı",
                "Maya qiyməti məlum olan satışlarda qiymətin mayadan aşağı olduğu məhsul görünmür.",
                "Maya qiyməti sıfır və ya qeyd olunmayan məhsullar bu nəticəyə daxil edilmir.",
                "positive",
                "Son 30 tamamlanmış gün",
                "profit",
                "Mənfəət hesabatına bax",
                isRecommended: true);

        // The total covers only the listed rows, at most five, not the whole store. Example:
        // losses of 120, 80 and 15 give 215.
        var positions = rows.Sum(row => row.LossAmount);
        return Question(
            "loss_products",
            "products",
            "Hansı məhsulları zərərlə satmışam?",
            $"{rows.Length} əsas məhsul üzrə {Money(positions)} zərər görünür",
            "Aşağıdakı siyahı satış qiyməti maya qiymətindən aşağı olan məhsulları göstərir.",
            "Qaytarmalar nəticədən çıxılır. Siyahıda ən böyük zərər məbləği olan ilk 5 məhsul göstərilir.",
            "danger",
            "Son 30 tamamlanmış gün",
            "profit",
            "Mənfəət hesabatına bax",
            isRecommended: true,
            metrics: [Metric("Görünən zərər", Money(positions))],
            items: ProductItems(
                rows,
                row => Money(row.LossAmount),
                row => Quantity(row.NetQuantity) + " ədəd xalis satış"));
    }

    /// <summary>
    /// Takes the first five LowMarginProducts rows with no filter. The card's note assumes
    /// loss-making products are already absent from that list.
    /// </summary>
    private static StoreAssistantQuestion BuildLowMarginProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.LowMarginProducts.Take(5).ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "low_margin_products",
                "products",
                "Hansı məhsullar mənə az qazanc verir?",
                "Maya qiyməti məlum olan məhsullardan qazanc sıralaması yaratmaq üçün məlumat yoxdur.",
                "Son 30 tamamlanmış gün",
                "profit",
                "Mənfəət hesabatına bax");

        // rows[0] supplies the headline product and its margin percentage, formatted without a
        // sign by Percent.
        var top = rows[0];
        return Question(
            "low_margin_products",
            "products",
            "Hansı məhsullar mənə az qazanc verir?",
            $"Ən aşağı qazanc payı {top.ProductName} məhsulundadır",
            $"Bu məhsulun satışından hesablanan qazanc payı {Percent(top.MarginPercent)}, " +
            $"qazanc məbləği isə {Money(top.Profit)} olub.",
            "Zərərlə satılan məhsullar burada göstərilmir; onlar ayrıca zərər sualında verilir.",
            "warning",
            "Son 30 tamamlanmış gün",
            "profit",
            "Mənfəət hesabatına bax",
            items: ProductItems(
                rows,
                row => Percent(row.MarginPercent),
                row => Money(row.Profit) + " hesablanan qazanc"));
    }

    /// <summary>
    /// Reports the overview totals of dead and slow-moving stock directly, with no per-product
    /// ranking. A TotalCount of zero or less means nothing to report and gives a positive card.
    /// Both outcomes are marked recommended.
    /// </summary>
    private static StoreAssistantQuestion BuildSleepingInventory(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var overview = snapshot.DeadProducts;
        if (overview.TotalCount <= 0)
            return Question(
                "sleeping_inventory",
                "products",
                "Rəflərdə satılmadan qalan malın dəyəri nə qədərdir?",
                "Ölü və zəif satılan qalıq görünmür",
                "Girişi olub heç satılmayan və ya son 30 gündə cəmi 1–5 ədəd satılan müsbət qalıqlı məhsul tapılmadı.",
                "Nəticə sistemdə qeyd olunan qalıq və maya qiymətinə əsaslanır.",
                "positive",
                "Mövcud qalıq",
                "dead_products",
                "Ölü və zəif məhsullara bax",
                isRecommended: true);

        // The headline amount is TotalInventoryCost. The answer splits the product count into
        // never-sold and slow-moving parts, each taken from the overview.
        return Question(
            "sleeping_inventory",
            "products",
            "Rəflərdə satılmadan qalan malın dəyəri nə qədərdir?",
            $"{Money(overview.TotalInventoryCost)} vəsait ölü və zəif məhsullarda qalır",
            $"{overview.InactiveCount} məhsul heç satılmayıb, {overview.SlowMovingCount} məhsul isə zəif satılır.",
            "Bu məbləğ satış qiyməti deyil; sistemdəki müsbət qalıq ilə maya qiymətinin hasilidir.",
            "warning",
            "Mövcud qalıq",
            "dead_products",
            "Ölü və zəif məhsullara bax",
            isRecommended: true,
            metrics:
            [
                Metric("Heç satılmayan", overview.InactiveCount.ToString("N0", AzCulture)),
                Metric("Zəif satılan", overview.SlowMovingCount.ToString("N0", AzCulture)),
                Metric("Qalıq maya dəyəri", Money(overview.TotalInventoryCost))
            ]);
    }

    /// <summary>
    /// Builds the twelve supplier cards in display order. Each builder contributes exactly one card
    /// whatever the data.
    /// </summary>
    private static IReadOnlyList<StoreAssistantQuestion> BuildSupplierQuestions(
        StoreAssistantAnalyticsSnapshot snapshot) =>
    [
        BuildSupplierTopSales(snapshot),
        BuildSupplierTopProfit(snapshot),
        BuildSupplierPayable(snapshot),
        BuildSupplierStock(snapshot),
        BuildSupplierDeadProducts(snapshot),
        BuildSupplierWeakProducts(snapshot),
        BuildSupplierPurchases(snapshot),
        BuildSupplierReturns(snapshot),
        BuildSupplierBestMargin(snapshot),
        BuildSupplierLosses(snapshot),
        BuildSupplierSalesIncrease(snapshot),
        BuildSupplierSalesDecrease(snapshot)
    ];

    /// <summary>
    /// Ranks suppliers from SupplierInsights by positive net sales, descending, top five. Suppliers
    /// whose returns outweigh their sales are left out.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierTopSales(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.NetSales > 0)
            .OrderByDescending(row => row.NetSales)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_top_sales",
                "suppliers",
                "Hansı tədarükçünün məhsullarından daha çox satış etmişəm?",
                "Son 30 tamamlanmış gündə tədarükçüsü qeyd olunmuş məhsullar üzrə satış tapılmadı.",
                "Son 30 tamamlanmış gün",
                "profit",
                "Mənfəət hesabatına bax");
        // rows[0] is the supplier with the highest positive net sales. Items show sales as the
        // value and quantity as the subtitle.
        var top = rows[0];
        return Question(
            "supplier_top_sales",
            "suppliers",
            "Hansı tədarükçünün məhsullarından daha çox satış etmişəm?",
            $"Ən çox satış {top.SupplierName} mallarından olub",
            $"Bu tədarükçünün məhsullarından {Money(top.NetSales)} xalis satış " +
            $"və {Quantity(top.NetQuantity)} ədəd xalis miqdar qeydə alınıb.",
            "Qaytarmalar satışdan çıxılıb. Məhsul kartında tədarükçüsü seçilməyən mallar sıralamaya daxil edilmir.",
            "positive",
            "Son 30 tamamlanmış gün",
            "profit",
            "Mənfəət hesabatına bax",
            metrics:
            [
                Metric("Xalis satış", Money(top.NetSales)),
                Metric("Xalis miqdar", Quantity(top.NetQuantity) + " ədəd")
            ],
            items: SupplierInsightItems(
                rows,
                row => Money(row.NetSales),
                row => Quantity(row.NetQuantity) + " ədəd xalis satış"));
    }

    /// <summary>
    /// Same ranking keyed on positive Profit. Loss-making suppliers are covered separately by
    /// BuildSupplierLosses.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierTopProfit(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.Profit > 0)
            .OrderByDescending(row => row.Profit)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_top_profit",
                "suppliers",
                "Hansı tədarükçünün məhsulları mənə daha çox qazanc gətirib?",
                "Son 30 tamamlanmış gündə tədarükçülər üzrə müsbət qazanc hesablamaq üçün kifayət qədər satış və maya məlumatı yoxdur.",
                "Son 30 tamamlanmış gün",
                "profit",
                "Mənfəət hesabatına bax");
        var top = rows[0];
        return Question(
            "supplier_top_profit",
            "suppliers",
            "Hansı tədarükçünün məhsulları mənə daha çox qazanc gətirib?",
            $"Ən çox qazancı {top.SupplierName} malları gətirib",
            $"Bu mallardan hesablanan qazanc {Money(top.Profit)}, " +
            $"xalis satış isə {Money(top.NetSales)} olub.",
            "Qazanc xalis satışdan maya dəyəri çıxılaraq hesablanır. Maya qiyməti yazılmayan məhsullar nəticəyə təsir edə bilər.",
            "positive",
            "Son 30 tamamlanmış gün",
            "profit",
            "Mənfəət hesabatına bax",
            metrics:
            [
                Metric("Qazanc", Money(top.Profit)),
                Metric("Xalis satış", Money(top.NetSales))
            ],
            items: SupplierInsightItems(
                rows,
                row => Money(row.Profit),
                row => Money(row.NetSales) + " xalis satış"));
    }

    /// <summary>
    /// Only balances above 0.009 qualify, so a remaining 0.005 is left out while 0.01 is listed.
    /// The largest balance comes first.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierPayable(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.PayableBalance > 0.009m)
            .OrderByDescending(row => row.PayableBalance)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_payable",
                "suppliers",
                "Ən çox hansı tədarükçüyə borcum var?",
                "Məhsul kartlarında tədarükçü kimi istifadə olunan cari hesablar üzrə ödəniləcək müsbət qalıq tapılmadı.",
                "Hazırkı cari hesab qalığı",
                "supplier_payment",
                "Tədarükçü ödənişlərinə bax");
        // The headline supplier holds the largest payable balance. The period label marks this as
        // a current balance, not a 30-day figure.
        var top = rows[0];
        return Question(
            "supplier_payable",
            "suppliers",
            "Ən çox hansı tədarükçüyə borcum var?",
            $"Ən yüksək borc {top.SupplierName} hesabındadır",
            $"Cari hesab hərəkətlərinə görə bu tədarükçüyə {Money(top.PayableBalance)} borc görünür.",
            "Bu cavab satış məbləği deyil; tədarükçünün mövcud cari hesab qalığıdır. Son qərardan əvvəl cari hesabı yoxlayın.",
            "warning",
            "Hazırkı cari hesab qalığı",
            "supplier_payment",
            "Tədarükçü ödənişlərinə bax",
            metrics: [Metric("Borc", Money(top.PayableBalance))],
            items: SupplierInsightItems(
                rows,
                row => Money(row.PayableBalance),
                _ => "Ödəniləcək cari hesab qalığı"));
    }

    /// <summary>
    /// Ranks suppliers from DeadProducts.Suppliers by inactive product count, breaking ties by the
    /// cost of that stock, the same rule used for groups.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierDeadProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.DeadProducts.Suppliers
            .Where(row => row.InactiveCount > 0)
            .OrderByDescending(row => row.InactiveCount)
            .ThenByDescending(row => row.InactiveInventoryCost)
            .Take(5)
            .ToArray();
        // No supplier with dead products gives a positive card rather than a no-data card.
        if (rows.Length == 0)
            return Question(
                "supplier_dead_products",
                "suppliers",
                "Hansı tədarükçünün ölü məhsulları daha çoxdur?",
                "Tədarükçülər üzrə ölü məhsul görünmür",
                "Girişi olub indiyədək heç satılmayan və qalığı müsbət qalan tədarükçülü məhsul tapılmadı.",
                "Zəif satılan məhsullar bu cavaba daxil deyil.",
                "positive",
                "Hazırkı qalıq",
                "dead_products",
                "Ölü məhsullara bax");
        var top = rows[0];
        return Question(
            "supplier_dead_products",
            "suppliers",
            "Hansı tədarükçünün ölü məhsulları daha çoxdur?",
            $"{top.SupplierName} üzrə ölü məhsul daha çoxdur",
            $"Bu tədarükçüdə {top.InactiveCount:N0} adda ölü məhsul var. " +
            $"Onların qalıq maya dəyəri {Money(top.InactiveInventoryCost)}-dir.",
            "Ölü məhsul girişi olan, qalığı müsbət qalan və indiyədək heç satılmayan məhsuldur.",
            "warning",
            "Hazırkı qalıq",
            "dead_products",
            "Ölü məhsullara bax",
            metrics:
            [
                Metric("Ölü məhsul", top.InactiveCount.ToString("N0", AzCulture)),
                Metric("Qalıq maya dəyəri", Money(top.InactiveInventoryCost))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.SupplierName,
                "Qalıq maya dəyəri: " + Money(row.InactiveInventoryCost),
                $"{row.InactiveCount:N0} məhsul")).ToArray());
    }

    /// <summary>
    /// Ranks suppliers by slow-moving product count, breaking ties by the cost of that stock.
    /// Suppliers with only never-sold products are excluded because they have no slow-moving count.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierWeakProducts(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.DeadProducts.Suppliers
            .Where(row => row.SlowMovingCount > 0)
            .OrderByDescending(row => row.SlowMovingCount)
            .ThenByDescending(row => row.SlowMovingInventoryCost)
            .Take(5)
            .ToArray();
        // An empty result is reported positively, with a period label that combines the sales
        // window and current stock.
        if (rows.Length == 0)
            return Question(
                "supplier_weak_products",
                "suppliers",
                "Hansı tədarükçünün zəif satılan məhsulları daha çoxdur?",
                "Tədarükçülər üzrə zəif satılan məhsul görünmür",
                "Son 30 gündə 1–5 ədəd satılan və qalığı müsbət qalan tədarükçülü məhsul tapılmadı.",
                "Heç satılmayan ölü məhsullar bu cavaba daxil deyil.",
                "positive",
                "Son 30 gün və hazırkı qalıq",
                "dead_products",
                "Zəif satılan məhsullara bax");
        var top = rows[0];
        return Question(
            "supplier_weak_products",
            "suppliers",
            "Hansı tədarükçünün zəif satılan məhsulları daha çoxdur?",
            $"{top.SupplierName} üzrə zəif satılan məhsul daha çoxdur",
            $"Bu tədarükçüdə {top.SlowMovingCount:N0} adda zəif satılan məhsul var. " +
            $"Onların qalıq maya dəyəri {Money(top.SlowMovingInventoryCost)}-dir.",
            "Zəif satılan məhsul son 30 gündə cəmi 1–5 ədəd satılan və qalığı müsbət qalan məhsuldur.",
            "warning",
            "Son 30 gün və hazırkı qalıq",
            "dead_products",
            "Zəif satılan məhsullara bax",
            metrics:
            [
                Metric("Zəif satılan", top.SlowMovingCount.ToString("N0", AzCulture)),
                Metric("Qalıq maya dəyəri", Money(top.SlowMovingInventoryCost))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.SupplierName,
                "Qalıq maya dəyəri: " + Money(row.SlowMovingInventoryCost),
                $"{row.SlowMovingCount:N0} məhsul")).ToArray());
    }

    /// <summary>
    /// Ranks suppliers by positive PurchaseAmount over the period. Items carry a fixed subtitle
    /// because only one figure per supplier is shown.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierPurchases(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.PurchaseAmount > 0)
            .OrderByDescending(row => row.PurchaseAmount)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_purchases",
                "suppliers",
                "Son 30 gündə ən çox hansı tədarükçüdən mal almışam?",
                "Son 30 tamamlanmış gündə tədarükçüsü qeyd olunmuş alış tapılmadı.",
                "Son 30 tamamlanmış gün",
                "supplier_payment",
                "Tədarükçü hesabatına bax");
        var top = rows[0];
        return Question(
            "supplier_purchases",
            "suppliers",
            "Son 30 gündə ən çox hansı tədarükçüdən mal almışam?",
            $"Ən çox alış {top.SupplierName} üzrə olub",
            $"Bu tədarükçüdən alınan malların hesablanan maya məbləği {Money(top.PurchaseAmount)}-dir.",
            "Hesab alış qaimələrindəki miqdar və alış qiymətinə əsaslanır. Bugünkü yarımçıq gün daxil deyil.",
            "neutral",
            "Son 30 tamamlanmış gün",
            "supplier_payment",
            "Tədarükçü hesabatına bax",
            metrics: [Metric("Alış məbləği", Money(top.PurchaseAmount))],
            items: SupplierInsightItems(
                rows,
                row => Money(row.PurchaseAmount),
                _ => "Alışların maya məbləği"));
    }

    /// <summary>
    /// A supplier qualifies with either a positive returned amount or a positive returned quantity.
    /// Ranking is by amount, then quantity, as in the group-level return question.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierReturns(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.ReturnAmount > 0 || row.ReturnQuantity > 0)
            .OrderByDescending(row => row.ReturnAmount)
            .ThenByDescending(row => row.ReturnQuantity)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_returns",
                "suppliers",
                "Hansı tədarükçünün məhsulları daha çox qaytarılıb?",
                "Son 30 tamamlanmış gündə tədarükçüsü qeyd olunmuş məhsullar üzrə satış qaytarması tapılmadı.",
                "Son 30 tamamlanmış gün",
                "profit_returns",
                "Qaytarmalara bax");
        var top = rows[0];
        return Question(
            "supplier_returns",
            "suppliers",
            "Hansı tədarükçünün məhsulları daha çox qaytarılıb?",
            $"Ən yüksək qaytarma {top.SupplierName} mallarındadır",
            $"{Quantity(top.ReturnQuantity)} ədəd məhsul qaytarılıb; " +
            $"qaytarılan satış məbləği {Money(top.ReturnAmount)} olub.",
            "Bu, mağazaya edilən satış qaytarmasıdır və qaytarma məbləğinə görə sıralanır.",
            "warning",
            "Son 30 tamamlanmış gün",
            "profit_returns",
            "Qaytarmalara bax",
            metrics:
            [
                Metric("Qaytarılan miqdar", Quantity(top.ReturnQuantity) + " ədəd"),
                Metric("Qaytarılan məbləğ", Money(top.ReturnAmount))
            ],
            items: SupplierInsightItems(
                rows,
                row => Money(row.ReturnAmount),
                row => Quantity(row.ReturnQuantity) + " ədəd qaytarılıb"));
    }

    /// <summary>
    /// Uses each row's own MarginPercent rather than computing one here, unlike
    /// BuildBestMarginGroup. The filters still require positive sales, cost and profit, and ties on
    /// margin go to the larger profit.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierBestMargin(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.NetSales > 0 && row.Cost > 0 && row.Profit > 0)
            .OrderByDescending(row => row.MarginPercent)
            .ThenByDescending(row => row.Profit)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_best_margin",
                "suppliers",
                "Hansı tədarükçünün məhsullarında qazanc faizi daha yaxşıdır?",
                "Tədarükçülər üzrə qazanc faizini hesablamaq üçün xalis satış və maya məlumatı kifayət etmir.",
                "Son 30 tamamlanmış gün",
                "profit",
                "Mənfəət hesabatına bax");
        var top = rows[0];
        return Question(
            "supplier_best_margin",
            "suppliers",
            "Hansı tədarükçünün məhsullarında qazanc faizi daha yaxşıdır?",
            $"Ən yaxşı qazanc faizi {top.SupplierName} mallarındadır",
            $"Bu tədarükçünün satılan məhsullarında qazanc faizi {Percent(top.MarginPercent)}, " +
            $"hesablanan qazanc isə {Money(top.Profit)} olub.",
            "Faiz xalis satışa görə hesablanır. Az satışlı tədarükçüdə yüksək faiz ümumi qazancın da yüksək olması demək deyil.",
            "positive",
            "Son 30 tamamlanmış gün",
            "profit",
            "Mənfəət hesabatına bax",
            metrics:
            [
                Metric("Qazanc faizi", Percent(top.MarginPercent)),
                Metric("Qazanc", Money(top.Profit))
            ],
            items: SupplierInsightItems(
                rows,
                row => Percent(row.MarginPercent),
                row => Money(row.Profit) + " qazanc"));
    }

    /// <summary>
    /// Ranks suppliers by positive LossAmount, descending. An empty result is a positive card, not
    /// missing data.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierLosses(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.LossAmount > 0)
            .OrderByDescending(row => row.LossAmount)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return Question(
                "supplier_losses",
                "suppliers",
                "Hansı tədarükçünün məhsullarını zərərlə satmışam?",
                "Tədarükçülər üzrə zərərlə satış görünmür",
                "Son 30 tamamlanmış gündə satış qiyməti maya qiymətindən aşağı olan tədarükçülü məhsul satışı tapılmadı.",
                "Maya qiyməti olmayan məhsul bu yoxlamada düzgün qiymətləndirilə bilməz.",
                "positive",
                "Son 30 tamamlanmış gün",
                "profit",
                "Mənfəət hesabatına bax");
        var top = rows[0];
        return Question(
            "supplier_losses",
            "suppliers",
            "Hansı tədarükçünün məhsullarını zərərlə satmışam?",
            $"Ən çox zərər {top.SupplierName} mallarında hesablanıb",
            $"Alış qiymətindən aşağı satışlar üzrə hesablanan zərər {Money(top.LossAmount)}-dir.",
            "Yalnız satış anında maya qiyməti satış qiymətindən yüksək olan sətirlər hesablanır.",
            "danger",
            "Son 30 tamamlanmış gün",
            "profit",
            "Mənfəət hesabatına bax",
            metrics: [Metric("Hesablanan zərər", Money(top.LossAmount))],
            items: SupplierInsightItems(
                rows,
                row => Money(row.LossAmount),
                _ => "Alışdan aşağı satışların zərəri"));
    }

    /// <summary>
    /// Requires sales in the previous period, so every supplier shown has a baseline. SalesChange
    /// ranks absolute growth, while the percentage metric is computed for the leader only. Example:
    /// 2 000 before and 2 600 now, with SalesChange 600, give +30%.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierSalesIncrease(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.PreviousNetSales > 0 && row.SalesChange > 0)
            .OrderByDescending(row => row.SalesChange)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_sales_increase",
                "suppliers",
                "Hansı tədarükçünün satışı əvvəlki dövrə görə ən çox artıb?",
                "Ardıcıl iki tamamlanmış 30 günlük dövrdə müqayisə edilə bilən satış artımı tapılmadı.",
                "Son 30 gün və əvvəlki 30 gün",
                "profit",
                "Mənfəət hesabatına bax");
        var top = rows[0];
        // ChangePercent uses PreviousNetSales as the baseline, and SignedPercent adds the plus
        // sign for the metric.
        var change = ChangePercent(top.NetSales, top.PreviousNetSales);
        return Question(
            "supplier_sales_increase",
            "suppliers",
            "Hansı tədarükçünün satışı əvvəlki dövrə görə ən çox artıb?",
            $"{top.SupplierName} satışı ən çox artıb",
            $"Xalis satış əvvəlki 30 gündə {Money(top.PreviousNetSales)}, " +
            $"son 30 gündə {Money(top.NetSales)} olub. Artım {Money(top.SalesChange)} təşkil edir.",
            "Bugünkü yarımçıq gün daxil deyil. Əvvəlki dövrdə satışı olmayan tədarükçü faizlə müqayisəyə salınmır.",
            "positive",
            "Son 30 gün və əvvəlki 30 gün",
            "profit",
            "Mənfəət hesabatına bax",
            metrics:
            [
                Metric("Artım", Money(top.SalesChange)),
                Metric("Dəyişmə", SignedPercent(change))
            ],
            items: SupplierInsightItems(
                rows,
                row => "+" + Money(row.SalesChange),
                row => Money(row.PreviousNetSales) + " → " + Money(row.NetSales)));
    }

    /// <summary>
    /// Ascending order on negative SalesChange puts the largest drop first: −900 comes before −150.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierSalesDecrease(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierInsights
            .Where(row => row.PreviousNetSales > 0 && row.SalesChange < 0)
            .OrderBy(row => row.SalesChange)
            .Take(5)
            .ToArray();
        // No supplier with falling sales is reported with a positive tone.
        if (rows.Length == 0)
            return Question(
                "supplier_sales_decrease",
                "suppliers",
                "Hansı tədarükçünün satışı əvvəlki dövrə görə ən çox azalıb?",
                "Tədarükçülər üzrə müqayisə edilən satış azalması görünmür",
                "Ardıcıl iki tamamlanmış 30 günlük dövrdə satış məbləği azalan tədarükçü tapılmadı.",
                "Bugünkü yarımçıq gün daxil deyil. Əvvəlki dövrdə satışı olmayan tədarükçü müqayisəyə salınmır.",
                "positive",
                "Son 30 gün və əvvəlki 30 gün",
                "profit",
                "Mənfəət hesabatına bax");
        var top = rows[0];
        // The drop is shown as a positive amount. The items prefix a minus sign to the absolute
        // value themselves.
        var drop = Math.Abs(top.SalesChange);
        // The percentage is negative for a drop. SignedPercent prints it with a leading minus,
        // since Percent drops the sign.
        var change = ChangePercent(top.NetSales, top.PreviousNetSales);
        return Question(
            "supplier_sales_decrease",
            "suppliers",
            "Hansı tədarükçünün satışı əvvəlki dövrə görə ən çox azalıb?",
            $"{top.SupplierName} satışı ən çox azalıb",
            $"Xalis satış əvvəlki 30 gündə {Money(top.PreviousNetSales)}, " +
            $"son 30 gündə {Money(top.NetSales)} olub. Azalma {Money(drop)} təşkil edir.",
            "Bugünkü yarımçıq gün daxil deyil. Bu cavab satış məbləğindəki fərqi göstərir.",
            "warning",
            "Son 30 gün və əvvəlki 30 gün",
            "profit",
            "Mənfəət hesabatına bax",
            metrics:
            [
                Metric("Azalma", Money(drop)),
                Metric("Dəyişmə", SignedPercent(change))
            ],
            items: SupplierInsightItems(
                rows,
                row => "-" + Money(Math.Abs(row.SalesChange)),
                row => Money(row.PreviousNetSales) + " → " + Money(row.NetSales)));
    }

    /// <summary>
    /// Ranks SupplierStocks rows by PurchaseValue, descending, top five. Rows with GroupId 1 or
    /// lower, or with a non-positive value, are skipped. Each row's GroupName is shown as the
    /// supplier name.
    /// </summary>
    private static StoreAssistantQuestion BuildSupplierStock(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var rows = snapshot.SupplierStocks
            .Where(row => row.GroupId > 1 && row.PurchaseValue > 0)
            .OrderByDescending(row => row.PurchaseValue)
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
            return NoDataQuestion(
                "supplier_stock",
                "suppliers",
                "Hansı tədarükçünün mallarında daha çox pul qalıb?",
                "Tədarükçüsü qeyd olunmuş müsbət qalıqlı məhsul tapılmadı.",
                "Hazırkı qalıq",
                "supplier_stock",
                "Tədarükçüyə görə qalıqlara bax");
        // rows[0] holds the most stock value. Its product count, remaining quantity and value are
        // repeated both in the answer text and in the metrics.
        var top = rows[0];
        return Question(
            "supplier_stock",
            "suppliers",
            "Hansı tədarükçünün mallarında daha çox pul qalıb?",
            $"{top.GroupName} mallarında ən çox qalıq maya dəyəri var",
            $"{top.ProductCount:N0} adda məhsuldan {Quantity(top.RemainingQty)} qalıb. " +
            $"Bu qalığın maya dəyəri {Money(top.PurchaseValue)}-dir.",
            "Məbləğ satış qiyməti ilə deyil, hazırkı müsbət qalıq və alış qiyməti ilə hesablanır. Tədarükçüsü seçilməyən məhsullar bu sıralamaya daxil edilmir.",
            "warning",
            "Hazırkı qalıq",
            "supplier_stock",
            "Tədarükçüyə görə qalıqlara bax",
            metrics:
            [
                Metric("Məhsul sayı", top.ProductCount.ToString("N0", AzCulture)),
                Metric("Qalıq miqdarı", Quantity(top.RemainingQty)),
                Metric("Qalıq maya dəyəri", Money(top.PurchaseValue))
            ],
            items: rows.Select((row, index) => Item(
                index + 1,
                row.GroupName,
                $"{row.ProductCount:N0} adda məhsul · {Quantity(row.RemainingQty)} qalıq",
                Money(row.PurchaseValue))).ToArray());
    }

    /// <summary>
    /// Totals the month from the 1st through AnalysisDate inclusive, so today's sales up to the
    /// snapshot are included. The tone is danger only when profit is negative; zero profit counts
    /// as positive.
    /// </summary>
    private static StoreAssistantQuestion BuildMonthResult(StoreAssistantAnalyticsSnapshot snapshot)
    {
        // Midnight on the 1st of the AnalysisDate month, used as the inclusive start of the month
        // window.
        var start = new DateTime(snapshot.AnalysisDate.Year, snapshot.AnalysisDate.Month, 1);
        var month = SumDaily(snapshot.DailyRows, start, snapshot.AnalysisDate);
        if (!month.HasActivity)
            return NoDataQuestion(
                "month_result",
                "money",
                "Bu ay nə qədər satış və qazanc etmişəm?",
                "Bu ay üçün satış məlumatı tapılmadı.",
                "Bu ay indiyədək",
                "profit",
                "Mənfəət hesabatına bax");

        return Question(
            "month_result",
            "money",
            "Bu ay nə qədər satış və qazanc etmişəm?",
            $"Bu ay indiyədək {Money(month.NetSales)} xalis satış etmisiniz",
            $"Hesablanan mənfəət {Money(month.Profit)}, satış sənədi sayı isə {Count(month.CustomerCount)}-dir.",
            "Bugünkü satışlar hazırkı saata qədər daxildir. Qaytarmalar xalis satış və mənfəətdən çıxılır.",
            month.Profit < 0 ? "danger" : "positive",
            "Bu ay indiyədək",
            "profit",
            "Mənfəət hesabatına bax",
            metrics:
            [
                Metric("Xalis satış", Money(month.NetSales)),
                Metric("Mənfəət", Money(month.Profit)),
                Metric("Satış sənədi", Count(month.CustomerCount))
            ]);
    }

    /// <summary>
    /// Builds the shared "not enough data" card. The headline and note are fixed, the tone is
    /// neutral, and only the explanation and period differ per question. Action and label default
    /// to empty, so a call that omits them links nowhere. The id still passes through Question, so
    /// a profit-sensitive no-data card keeps its flag.
    /// </summary>
    private static StoreAssistantQuestion NoDataQuestion(
        string id,
        string groupId,
        string title,
        string explanation,
        string periodLabel,
        string action = "",
        string actionLabel = "") =>
        Question(
            id,
            groupId,
            title,
            "Düzgün cavab üçün kifayət qədər məlumat yoxdur",
            explanation,
            "Köməkçi rəqəm uydurmur. Lazımi məlumat yarandıqda cavab avtomatik tamamlanacaq.",
            "neutral",
            periodLabel,
            action,
            actionLabel);

    /// <summary>
    /// Single constructor for every card built in this class. It sets
    /// RequiresProfitAmountPermission from the id and turns null metrics or items into empty
    /// arrays. Cards built here therefore never carry null in those two properties.
    /// </summary>
    private static StoreAssistantQuestion Question(
        string id,
        string groupId,
        string title,
        string headline,
        string answer,
        string note,
        string tone,
        string periodLabel,
        string action = "",
        string actionLabel = "",
        bool isRecommended = false,
        IReadOnlyList<StoreAssistantQuestionMetric>? metrics = null,
        IReadOnlyList<StoreAssistantQuestionItem>? items = null) =>
        new()
        {
            Id = id,
            GroupId = groupId,
            Title = title,
            Headline = headline,
            Answer = answer,
            Note = note,
            Tone = tone,
            PeriodLabel = periodLabel,
            Action = action,
            ActionLabel = actionLabel,
            IsRecommended = isRecommended,
            RequiresProfitAmountPermission = ProfitSensitiveQuestionIds.Contains(id),
            Metrics = metrics ?? Array.Empty<StoreAssistantQuestionMetric>(),
            Items = items ?? Array.Empty<StoreAssistantQuestionItem>()
        };

    private static StoreAssistantQuestionMetric Metric(string label, string value) =>
        new() { Label = label, Value = value };

    /// <summary>
    /// Item rank is the 1-based position that callers derive from the Select index, so the first
    /// row gets rank 1.
    /// </summary>
    private static StoreAssistantQuestionItem Item(int rank, string title, string subtitle, string value) =>
        new() { Rank = rank, Title = title, Subtitle = subtitle, Value = value };

    /// <summary>
    /// Turns up to five product rows into ranked items numbered from 1. The parameter order is
    /// value then subtitle, while Item takes subtitle first, so callers pass the right-hand figure
    /// first. A blank product name falls back to a label built from the product id.
    /// </summary>
    private static IReadOnlyList<StoreAssistantQuestionItem> ProductItems(
        IReadOnlyList<AssistantProductInsightRow> rows,
        Func<AssistantProductInsightRow, string> value,
        Func<AssistantProductInsightRow, string> subtitle) =>
        rows.Take(5).Select((row, index) => Item(
            index + 1,
            string.IsNullOrWhiteSpace(row.ProductName) ? $"Məhsul #{row.ProductId}" : row.ProductName,
            subtitle(row),
            value(row))).ToArray();

    /// <summary>
    /// Supplier counterpart of ProductItems, with the same parameter order and a fallback to the
    /// supplier id when the name is blank.
    /// </summary>
    private static IReadOnlyList<StoreAssistantQuestionItem> SupplierInsightItems(
        IReadOnlyList<AssistantSupplierInsightRow> rows,
        Func<AssistantSupplierInsightRow, string> value,
        Func<AssistantSupplierInsightRow, string> subtitle) =>
        rows.Take(5).Select((row, index) => Item(
            index + 1,
            string.IsNullOrWhiteSpace(row.SupplierName) ? $"Tədarükçü #{row.SupplierId}" : row.SupplierName,
            subtitle(row),
            value(row))).ToArray();

    /// <summary>
    /// Folds the daily rows whose date lies between start and end into one AssistantAggregate. Both
    /// bounds are inclusive and compared by date only. The fold starts from
    /// AssistantAggregate.Empty and uses its + operator. An empty range or no matching rows yields
    /// Empty.
    /// </summary>
    private static AssistantAggregate SumDaily(
        IReadOnlyList<AssistantDailyRow> rows, DateTime start, DateTime end)
    {
        // end before start happens on the first day of a week or month when callers pass yesterday
        // as the end; returning Empty keeps those cases at zero totals.
        if (end < start) return AssistantAggregate.Empty;
        return rows
            .Where(row => row.Date.Date >= start.Date && row.Date.Date <= end.Date)
            .Aggregate(AssistantAggregate.Empty, (sum, row) => sum + row.ToAggregate());
    }

    private static DateTime StartOfWeek(DateTime date)
    {
        // DayOfWeek counts Sunday as 0. Adding 6 and taking the result mod 7 gives days since
        // Monday: Monday 0, Wednesday 2, Sunday 6.
        var mondayOffset = ((int)date.DayOfWeek + 6) % 7;
        // Subtracting the offset from the date part gives Monday at midnight, so the week bounds
        // carry no time of day.
        return date.Date.AddDays(-mondayOffset);
    }

    /// <summary>
    /// Percentage change of current against baseline, rounded to one decimal. Dividing by the
    /// absolute baseline keeps the direction right when the baseline is negative. Example: current
    /// −250 against −500 gives (−250 + 500) / 500 × 100 = 50.
    /// </summary>
    private static decimal ChangePercent(decimal current, decimal baseline)
    {
        // A baseline within 0.01 of zero is treated as no baseline. The result is 0 when current
        // is also near zero and 100 otherwise, which avoids dividing by nearly nothing.
        if (Math.Abs(baseline) < 0.01m)
            return Math.Abs(current) < 0.01m ? 0 : 100;
        // Math.Round with a digit count uses banker's rounding by default, so 12.25 becomes 12.2
        // and 12.35 becomes 12.4.
        return Math.Round((current - baseline) / Math.Abs(baseline) * 100m, 1);
    }

    /// <summary>
    /// Uses the same ±5 bands as ComparisonTone. Percent prints the magnitude only, so the word
    /// after it carries the direction.
    /// </summary>
    private static string ComparisonHeadline(string subject, string baseline, decimal change) =>
        change switch
        {
            > 5 => $"{subject} {baseline} {Percent(change)} yüksəkdir",
            < -5 => $"{subject} {baseline} {Percent(change)} aşağıdır",
            _ => subject + " " + baseline + " yaxındır"
        };

    /// <summary>
    /// Above +5 is positive, below −5 is a warning, and the band between, including exactly ±5, is
    /// neutral.
    /// </summary>
    private static string ComparisonTone(decimal change) =>
        change switch { > 5 => "positive", < -5 => "warning", _ => "neutral" };

    /// <summary>
    /// Percent returns the magnitude, so the sign is added here: 12.3 gives +12.3%, −4 gives -4%,
    /// and 0 gives 0%.
    /// </summary>
    private static string SignedPercent(decimal change) =>
        change > 0 ? "+" + Percent(change) : change < 0 ? "-" + Percent(change) : "0%";

    /// <summary>
    /// Two decimal places with AzCulture group separators, followed by the currency suffix.
    /// </summary>
    private static string Money(decimal value) =>
        value.ToString("N2", AzCulture) + " AZN";

    /// <summary>
    /// Math.Round with no mode uses banker's rounding, so 2.5 shows as 2 and 3.5 as 4 before N0
    /// formatting.
    /// </summary>
    private static string Count(decimal value) =>
        Math.Round(value).ToString("N0", AzCulture);

    /// <summary>
    /// Whole quantities show no decimals, and fractional ones show two. Example: 12 prints as 12,
    /// while 2.5 prints with two decimal places.
    /// </summary>
    private static string Quantity(decimal value) =>
        value.ToString(value == decimal.Truncate(value) ? "N0" : "N2", AzCulture);

    /// <summary>
    /// Drops the sign and keeps at most one decimal place with no group separator: 12.34 prints as
    /// 12.3%, 5 as 5%, and −7 as 7%.
    /// </summary>
    private static string Percent(decimal value) =>
        Math.Abs(value).ToString("0.#", AzCulture) + "%";

    /// <summary>
    /// The invariant culture keeps the dd.MM.yyyy pattern and separators fixed whatever the current
    /// culture is.
    /// </summary>
    private static string DateLabel(DateTime value) =>
        value.ToString("dd.MM.yyyy", CultureInfo.InvariantCulture);

    /// <summary>
    /// The end hour wraps with % 24, so 23 prints as 23:00–00:00. Leading zeros keep single-digit
    /// hours two characters wide.
    /// </summary>
    private static string HourRange(int hour) =>
        $"{hour:00}:00–{(hour + 1) % 24:00}:00";

    /// <summary>
    /// Maps each DayOfWeek to a fixed Azerbaijani name. The fallback arm only applies to values
    /// outside the seven defined days.
    /// </summary>
    private static string DayName(DayOfWeek day) =>
        day switch
        {
            DayOfWeek.Monday => "bazar ertəsi",
            DayOfWeek.Tuesday => "çərşənbə axşamı",
            DayOfWeek.Wednesday => "çərşənbə",
            DayOfWeek.Thursday => "cümə axşamı",
            DayOfWeek.Friday => "cümə",
            DayOfWeek.Saturday => "şənbə",
            DayOfWeek.Sunday => "bazar",
            _ => "gün"
        };
}

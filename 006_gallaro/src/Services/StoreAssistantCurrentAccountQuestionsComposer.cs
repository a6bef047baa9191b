/*
 * Turns one analytics snapshot into a fixed list of twenty ready answers about current-account
 * balances and movements. Build passes the snapshot's account rows to one builder per question,
 * and each builder filters, sorts and cuts the rows to its top entries. Every builder then hands
 * its texts to Question, directly or through NoData, so the same set of ids comes back every time,
 * even when there is no data. Money, SignedMoney, Date, Metric and Item shape every number and
 * list entry the same way. The class holds no state besides the culture used for formatting.
 */
using System.Globalization;

namespace gallaro.Services;

/// <summary>
/// Cari hesablar üzrə hazır açılan suallar siyahısını hazırlayır.
/// </summary>
internal static class StoreAssistantCurrentAccountQuestionsComposer
{
    /// <summary>
    /// Used by Money, Date and the metric counts so those amounts and dates follow Azerbaijani
    /// formatting whatever the server culture is; the interpolated counts in headlines and answers
    /// use the current culture instead.
    /// </summary>
    private static readonly CultureInfo AzCulture = CultureInfo.GetCultureInfo("az-Latn-AZ");

    /// <summary>
    /// Always returns twenty questions in this order, each built only from
    /// snapshot.CurrentAccounts, plus the analysis date for the inactive check; the
    /// receivable/payable and received/made pairs share one builder and differ only by the flag.
    /// </summary>
    internal static IReadOnlyList<StoreAssistantQuestion> Build(StoreAssistantAnalyticsSnapshot snapshot)
    {
        var accounts = snapshot.CurrentAccounts;

        return
        [
            BuildTotalBalance(accounts, receivable: true),
            BuildTotalBalance(accounts, receivable: false),
            BuildLargestBalance(accounts, receivable: true),
            BuildLargestBalance(accounts, receivable: false),
            BuildBalanceCount(accounts, receivable: true),
            BuildBalanceCount(accounts, receivable: false),
            BuildZeroBalanceCount(accounts),
            BuildNetPosition(accounts),
            BuildLastPayment(accounts, received: true),
            BuildLastPayment(accounts, received: false),
            BuildRecentAmount(accounts, "current_top_received_payment_30", "Son 30 gündə ən çox kimdən ödəniş almışıq?",
                row => row.PaymentsReceived30, "ən çox ödəniş alınıb", "Bizə etdiyi ödəniş", "alınan ödəniş"),
            BuildRecentAmount(accounts, "current_top_made_payment_30", "Son 30 gündə ən çox kimə ödəniş etmişik?",
                row => row.PaymentsMade30, "ən çox ödəniş edilib", "Bizim etdiyimiz ödəniş", "edilən ödəniş"),
            BuildRecentAmount(accounts, "current_top_sales_30", "Son 30 gündə ən çox hansı cari hesaba satış etmişik?",
                row => row.Sales30, "ən çox satış edilib", "Satış qaimələri", "satış məbləği"),
            BuildRecentAmount(accounts, "current_top_purchases_30", "Son 30 gündə ən çox hansı cari hesabdan alış etmişik?",
                row => row.Purchases30, "ən çox alış edilib", "Alış qaimələri", "alış məbləği"),
            BuildRecentAmount(accounts, "current_top_sales_returns_30", "Son 30 gündə ən çox satış qaytarması hansı cari hesabdadır?",
                row => row.SalesReturns30, "ən çox satış qaytarması var", "Satış qaytarması", "satış qaytarması"),
            BuildRecentAmount(accounts, "current_top_purchase_returns_30", "Son 30 gündə ən çox alış qaytarmasını kimə etmişik?",
                row => row.PurchaseReturns30, "ən çox alış qaytarması edilib", "Alış qaytarması", "alış qaytarması"),
            BuildDebtGrowth(accounts, receivable: true),
            BuildDebtGrowth(accounts, receivable: false),
            BuildInactiveReceivables(accounts, snapshot.AnalysisDate),
            BuildMostActiveAccount(accounts)
        ];
    }

    private static StoreAssistantQuestion BuildTotalBalance(IReadOnlyList<AssistantCurrentAccountRow> accounts, bool receivable)
    {
        // A positive Balance means the account owes us and a negative one means we owe it; the
        // 0.001 band drops rounding residue, so balances 150, -0.0005 and -80 give 150 on the
        // receivable side and -80 on the payable side.
        var filtered = accounts.Where(row => receivable ? row.Balance > 0.001m : row.Balance < -0.001m)
            .OrderByDescending(row => Math.Abs(row.Balance))
            .ToArray();
        // Absolute values keep the payable total positive, so "Money(total)" reads as an amount
        // owed rather than a negative sum.
        var total = filtered.Sum(row => Math.Abs(row.Balance));
        var title = receivable ? "Cari hesablar bizə ümumilikdə nə qədər borcludur?" : "Biz cari hesablara ümumilikdə nə qədər borcluyuq?";
        // With no matching account the question still appears, with the same id, as a no-data
        // answer instead of a zero total.
        if (filtered.Length == 0)
        {
            return NoData(receivable ? "current_total_receivable" : "current_total_payable", title,
                receivable ? "Hazırda sizə borclu aktiv cari hesab görünmür." : "Hazırda borclu olduğunuz aktiv cari hesab görünmür.",
                "customer_accounts");
        }

        return Question(
            receivable ? "current_total_receivable" : "current_total_payable",
            title,
            receivable ? $"Cari hesablardan {Money(total)} alacağınız var" : $"Cari hesablara {Money(total)} borcunuz var",
            receivable
                ? $"{filtered.Length:N0} cari hesabın sizə ümumi borcu {Money(total)}-dir."
                : $"{filtered.Length:N0} cari hesaba ümumi borcunuz {Money(total)}-dir.",
            "Məbləğ bütün tarix üzrə cari hərəkətlərin yekun qalığından hesablanır.",
            "warning", "Hazırkı vəziyyət", "customer_accounts", "Cari hesablara bax",
            new[] { Metric("Hesab sayı", filtered.Length.ToString("N0", AzCulture)), Metric(receivable ? "Ümumi alacaq" : "Ümumi borc", Money(total)) },
            BalanceItems(filtered, receivable));
    }

    private static StoreAssistantQuestion BuildLargestBalance(IReadOnlyList<AssistantCurrentAccountRow> accounts, bool receivable)
    {
        // The same filter and order as the totals question, cut to five so the first element is
        // the account with the largest absolute balance.
        var top = accounts.Where(row => receivable ? row.Balance > 0.001m : row.Balance < -0.001m)
            .OrderByDescending(row => Math.Abs(row.Balance))
            .Take(5)
            .ToArray();
        var title = receivable ? "Ən çox kimin bizə borcu var?" : "Ən çox kimə borcum var?";
        if (top.Length == 0)
        {
            return NoData(receivable ? "current_largest_receivable" : "current_largest_payable", title,
                receivable ? "Sizə borclu cari hesab tapılmadı." : "Borcunuz olan cari hesab tapılmadı.",
                "customer_accounts");
        }

        // For receivables first.Balance is already positive and is shown as is; for payables the
        // answer takes its absolute value.
        var first = top[0];
        return Question(
            receivable ? "current_largest_receivable" : "current_largest_payable",
            title,
            receivable ? $"Ən çox {first.AccountName} sizə borcludur" : $"Ən çox {first.AccountName} hesabına borclusunuz",
            receivable
                ? $"{first.AccountName} cari hesabının sizə borcu {Money(first.Balance)}-dir."
                : $"{first.AccountName} cari hesabına borcunuz {Money(Math.Abs(first.Balance))}-dir.",
            "Aşağıda hazırkı qalığa görə ilk 5 cari hesab göstərilir.",
            "warning", "Hazırkı vəziyyət", "customer_accounts", "Cari hesablara bax", items: BalanceItems(top, receivable));
    }

    /// <summary>
    /// Unlike the other balance questions this one never returns NoData: an empty result is a valid
    /// answer of zero accounts and gets the "positive" tone.
    /// </summary>
    private static StoreAssistantQuestion BuildBalanceCount(IReadOnlyList<AssistantCurrentAccountRow> accounts, bool receivable)
    {
        var filtered = accounts.Where(row => receivable ? row.Balance > 0.001m : row.Balance < -0.001m)
            .OrderByDescending(row => Math.Abs(row.Balance))
            .ToArray();
        var title = receivable ? "Neçə cari hesabın bizə borcu var?" : "Neçə cari hesaba borcumuz var?";
        var total = filtered.Sum(row => Math.Abs(row.Balance));
        return Question(
            receivable ? "current_receivable_count" : "current_payable_count",
            title,
            receivable ? $"{filtered.Length:N0} cari hesab sizə borcludur" : $"{filtered.Length:N0} cari hesaba borclusunuz",
            filtered.Length == 0 ? "Bu vəziyyətə uyğun aktiv cari hesab görünmür." : $"Bu hesabların ümumi məbləği {Money(total)}-dir.",
            "Sıfıra çox yaxın qalıqlar borc və ya alacaq sayına daxil edilmir.",
            filtered.Length == 0 ? "positive" : "neutral", "Hazırkı vəziyyət", "customer_accounts", "Cari hesablara bax",
            [Metric("Hesab sayı", filtered.Length.ToString("N0", AzCulture)), Metric("Ümumi məbləğ", Money(total))],
            BalanceItems(filtered.Take(5), receivable));
    }

    private static StoreAssistantQuestion BuildZeroBalanceCount(IReadOnlyList<AssistantCurrentAccountRow> accounts)
    {
        // The closed band |Balance| ≤ 0.001 is the exact complement of the two strict filters
        // above, so every account falls into exactly one of receivable, payable or zero; rows are
        // sorted by name because their amounts are all equal.
        var zero = accounts.Where(row => Math.Abs(row.Balance) <= 0.001m).OrderBy(row => row.AccountName).ToArray();
        return Question("current_zero_balance_count", "Neçə cari hesabın borc qalığı yoxdur?", $"{zero.Length:N0} cari hesabın qalığı sıfırdır",
            zero.Length == 0 ? "Qalığı sıfır olan aktiv cari hesab görünmür." : "Bu hesabların hazırda qarşılıqlı borc və alacaq qalığı yoxdur.",
            "Sıfıra çox yaxın texniki qəpik fərqləri qalıq kimi qəbul edilmir.", "positive", "Hazırkı vəziyyət", "customer_accounts", "Cari hesablara bax",
            [Metric("Qalıqsız hesab", zero.Length.ToString("N0", AzCulture))],
            zero.Take(5).Select((row, index) => Item(index + 1, row.AccountName, "Qalıq yoxdur", Money(0))).ToArray());
    }

    private static StoreAssistantQuestion BuildNetPosition(IReadOnlyList<AssistantCurrentAccountRow> accounts)
    {
        // These sums use plain > 0 and < 0 with no 0.001 band, so tiny residues that the count
        // questions ignore still add into the net position.
        var receivable = accounts.Where(row => row.Balance > 0).Sum(row => row.Balance);
        var payable = accounts.Where(row => row.Balance < 0).Sum(row => Math.Abs(row.Balance));
        // Example: receivable 500 and payable 700 give net -200, so the headline reports 200 AZN
        // more debt, the tone is "warning" and the metric shows "-200,00 AZN" through SignedMoney.
        var net = receivable - payable;
        return Question("current_net_position", "Cari hesablar üzrə xalis borc-alacaq vəziyyətimiz necədir?",
            net > 0.001m ? $"Xalis olaraq {Money(net)} alacağınız çoxdur" : net < -0.001m ? $"Xalis olaraq {Money(Math.Abs(net))} borcunuz çoxdur" : "Cari hesablar üzrə borc və alacaq tarazdır",
            $"Ümumi alacağınız {Money(receivable)}, ümumi borcunuz {Money(payable)}-dir.",
            "Xalis vəziyyət ümumi alacaqdan ümumi borc çıxılmaqla hesablanır.", net < -0.001m ? "warning" : "neutral",
            "Hazırkı vəziyyət", "customer_accounts", "Cari hesablara bax", [Metric("Alacağımız", Money(receivable)), Metric("Borcumuz", Money(payable)), Metric("Xalis fərq", SignedMoney(net))]);
    }

    private static StoreAssistantQuestion BuildLastPayment(IReadOnlyList<AssistantCurrentAccountRow> accounts, bool received)
    {
        // Rows without a date for the chosen direction are dropped first, so the null-forgiving
        // Value reads in the sort and below cannot fail.
        var rows = accounts.Where(row => received ? row.LastPaymentReceivedAt.HasValue : row.LastPaymentMadeAt.HasValue)
            .OrderByDescending(row => received ? row.LastPaymentReceivedAt!.Value : row.LastPaymentMadeAt!.Value)
            .Take(5)
            .ToArray();
        var title = received ? "Ən son kim bizə ödəniş edib?" : "Ən son kimə ödəniş etmişik?";
        if (rows.Length == 0)
        {
            return NoData(received ? "current_last_received_payment" : "current_last_made_payment", title,
                received ? "Alınmış cari hesab ödənişi tapılmadı." : "Edilmiş cari hesab ödənişi tapılmadı.", "customer_movements");
        }

        var first = rows[0];
        // The headline and metrics describe the newest payment, and the list repeats the same
        // date-and-amount choice for each of the up to five rows.
        var date = received ? first.LastPaymentReceivedAt!.Value : first.LastPaymentMadeAt!.Value;
        var amount = received ? first.LastPaymentReceivedAmount : first.LastPaymentMadeAmount;
        return Question(
            received ? "current_last_received_payment" : "current_last_made_payment",
            title,
            received ? $"Ən son ödənişi {first.AccountName} edib" : $"Ən son ödəniş {first.AccountName} hesabına edilib",
            $"{Date(date)} tarixində {Money(amount)} məbləğində ödəniş qeydə alınıb.",
            "Sıralama cari hesab ödəniş hərəkətinin tarixinə görə aparılır.",
            "neutral", "Bütün dövr üzrə son ödəniş", "customer_movements", "Cari hərəkətlərə bax",
            [Metric("Tarix", Date(date)), Metric("Məbləğ", Money(amount))],
            rows.Select((row, index) =>
            {
                var rowDate = received ? row.LastPaymentReceivedAt!.Value : row.LastPaymentMadeAt!.Value;
                var rowAmount = received ? row.LastPaymentReceivedAmount : row.LastPaymentMadeAmount;
                return Item(index + 1, row.AccountName, Date(rowDate), Money(rowAmount));
            }).ToArray());
    }

    /// <summary>
    /// Serves the six 30-day questions: the amount selector drives the filter, the order and every
    /// displayed value, and the three strings only shape wording, so a new measure needs only a new
    /// call in Build.
    /// </summary>
    private static StoreAssistantQuestion BuildRecentAmount(
        IReadOnlyList<AssistantCurrentAccountRow> accounts,
        string id,
        string title,
        Func<AssistantCurrentAccountRow, decimal> amount,
        string headlineSuffix,
        string itemSubtitle,
        string answerLabel)
    {
        // Only amounts above 0.001 count, so an account with zero or negative activity for this
        // measure is never ranked.
        var top = accounts.Where(row => amount(row) > 0.001m)
            .OrderByDescending(amount)
            .Take(5)
            .ToArray();
        if (top.Length == 0)
        {
            // NoData gets the 30-day period label here instead of its default current-status
            // label.
            return NoData(id, title, $"Son 30 gündə {answerLabel} tapılmadı.", "customer_movements", "Son 30 gün");
        }

        var first = top[0];
        return Question(id, title, $"{first.AccountName} hesabında {headlineSuffix}",
            $"{first.AccountName} üzrə {answerLabel} {Money(amount(first))}-dir.",
            "Məbləğ cari hərəkətlərdəki uyğun sənəd və ödəniş tiplərindən hesablanır.",
            "neutral", "Son 30 gün", "customer_movements", "Cari hərəkətlərə bax",
            [Metric("Məbləğ", Money(amount(first)))],
            top.Select((row, index) => Item(index + 1, row.AccountName, itemSubtitle, Money(amount(row)))).ToArray());
    }

    private static StoreAssistantQuestion BuildDebtGrowth(IReadOnlyList<AssistantCurrentAccountRow> accounts, bool receivable)
    {
        // The sign of RecentBalanceChange gives the direction: positive means what they owe us
        // grew, negative means what we owe grew, and ordering by absolute value puts the largest
        // growth first in both cases.
        var rows = accounts.Where(row => receivable ? row.RecentBalanceChange > 0.001m : row.RecentBalanceChange < -0.001m)
            .OrderByDescending(row => Math.Abs(row.RecentBalanceChange))
            .Take(5)
            .ToArray();
        var title = receivable ? "Son 30 gündə hansı cari hesabın bizə borcu ən çox artıb?" : "Son 30 gündə hansı cari hesaba borcumuz ən çox artıb?";
        if (rows.Length == 0)
        {
            return NoData(receivable ? "current_receivable_growth_30" : "current_payable_growth_30", title,
                "Son 30 gündə bu istiqamətdə artım görünmür.", "customer_movements", "Son 30 gün");
        }

        var first = rows[0];
        // Shown as a positive amount because the headline already names the direction; the metrics
        // below keep the signs of the previous period's change and the current balance.
        var amount = Math.Abs(first.RecentBalanceChange);
        return Question(
            receivable ? "current_receivable_growth_30" : "current_payable_growth_30",
            title,
            receivable ? $"{first.AccountName} hesabının sizə borcu ən çox artıb" : $"{first.AccountName} hesabına borcunuz ən çox artıb",
            $"Son 30 gündə qalıq bu istiqamətdə {Money(amount)} dəyişib.",
            "Dəyişiklik son 30 günün mədaxil və məxaric fərqidir; hazırkı yekun qalıq ayrıca göstərilir.",
            "warning", "Son 30 gün", "customer_movements", "Cari hərəkətlərə bax",
            [Metric("30 günlük dəyişiklik", Money(amount)), Metric("Əvvəlki 30 gün", SignedMoney(first.PreviousBalanceChange)), Metric("Hazırkı qalıq", SignedMoney(first.Balance))],
            rows.Select((row, index) => Item(index + 1, row.AccountName, $"Hazırkı qalıq: {SignedMoney(row.Balance)}", Money(Math.Abs(row.RecentBalanceChange)))).ToArray());
    }

    private static StoreAssistantQuestion BuildInactiveReceivables(IReadOnlyList<AssistantCurrentAccountRow> accounts, DateTime analysisDate)
    {
        // If the analysis date is day D, the cutoff is midnight of D minus 29, so D-29 through D
        // makes a 30-day window; any movement on D-29 keeps the account active, and an account
        // with no movement date is treated as inactive.
        var cutoff = analysisDate.Date.AddDays(-29);
        var rows = accounts.Where(row => row.Balance > 0.001m && (!row.LastMovementAt.HasValue || row.LastMovementAt.Value < cutoff))
            .OrderByDescending(row => row.Balance)
            .Take(5)
            .ToArray();
        // No idle debtors is reported as a positive finding through Question rather than as
        // missing data through NoData.
        if (rows.Length == 0)
        {
            return Question("current_inactive_receivables", "Borcu qalıb uzun müddətdir hərəkət etməyən cari hesab varmı?",
                "Belə cari hesab görünmür", "Sizə borcu qalan hesabların hamısında son 30 gündə hərəkət var və ya borc qalığı yoxdur.",
                "Yoxlama hazırkı müsbət qalıq və son hərəkət tarixinə əsaslanır.", "positive", "Son 30 gün", "customer_accounts", "Cari hesablara bax");
        }

        return Question("current_inactive_receivables", "Borcu qalıb uzun müddətdir hərəkət etməyən cari hesab varmı?",
            $"{rows.Length:N0} hesab diqqət tələb edir",
            "Bu hesabların sizə borcu qalır, amma son 30 gündə yeni cari hərəkəti görünmür.",
            "Aşağıda borc məbləğinə görə ilk 5 hesab göstərilir.", "warning", "Son 30 gün", "customer_accounts", "Cari hesablara bax",
            items: rows.Select((row, index) => Item(index + 1, row.AccountName,
                row.LastMovementAt.HasValue ? $"Son hərəkət: {Date(row.LastMovementAt.Value)}" : "Hərəkət tarixi yoxdur", Money(row.Balance))).ToArray());
    }

    private static StoreAssistantQuestion BuildMostActiveAccount(IReadOnlyList<AssistantCurrentAccountRow> accounts)
    {
        // Ties in movement count are broken by the larger absolute 30-day balance change, so of
        // two accounts with 12 movements each, the one whose balance moved more ranks first.
        var rows = accounts.Where(row => row.MovementCount30 > 0)
            .OrderByDescending(row => row.MovementCount30)
            .ThenByDescending(row => Math.Abs(row.RecentBalanceChange))
            .Take(5)
            .ToArray();
        if (rows.Length == 0)
        {
            return NoData("current_most_active_30", "Son 30 gündə ən çox hərəkət hansı cari hesabda olub?",
                "Son 30 gündə cari hesab hərəkəti tapılmadı.", "customer_movements", "Son 30 gün");
        }

        var first = rows[0];
        return Question("current_most_active_30", "Son 30 gündə ən çox hərəkət hansı cari hesabda olub?",
            $"{first.AccountName} ən aktiv cari hesabdır",
            $"Bu hesabda son 30 gündə {first.MovementCount30:N0} cari hərəkət qeydə alınıb.",
            "Say alış, satış, qaytarma, ödəniş və digər cari hərəkət tiplərinin hamısını əhatə edir.",
            "neutral", "Son 30 gün", "customer_movements", "Cari hərəkətlərə bax",
            [Metric("Hərəkət sayı", first.MovementCount30.ToString("N0", AzCulture)), Metric("Qalıq dəyişməsi", SignedMoney(first.RecentBalanceChange))],
            rows.Select((row, index) => Item(index + 1, row.AccountName, $"Qalıq dəyişməsi: {SignedMoney(row.RecentBalanceChange)}", $"{row.MovementCount30:N0} hərəkət")).ToArray());
    }

    /// <summary>
    /// Caps the list at five whatever the caller passes and shows absolute balances, so the payable
    /// side is listed without minus signs and the subtitle carries the direction.
    /// </summary>
    private static IReadOnlyList<StoreAssistantQuestionItem> BalanceItems(IEnumerable<AssistantCurrentAccountRow> accounts, bool receivable)
        => accounts.Take(5).Select((row, index) => Item(index + 1, row.AccountName, receivable ? "Bizə borcludur" : "Biz borcluyuq", Money(Math.Abs(row.Balance)))).ToArray();

    /// <summary>
    /// Every empty answer shares one headline and note; the action label follows the action key, so
    /// "customer_movements" links to movements and anything else to accounts.
    /// </summary>
    private static StoreAssistantQuestion NoData(
        string id,
        string title,
        string answer,
        string action,
        string periodLabel = "Hazırkı vəziyyət")
        => Question(id, title, "Bu suala uyğun cari hesab məlumatı tapılmadı", answer,
            "Köməkçi rəqəm uydurmur; nəticə cari hesab hərəkətlərindən hesablanır.", "neutral", periodLabel, action,
            action == "customer_movements" ? "Cari hərəkətlərə bax" : "Cari hesablara bax");

    /// <summary>
    /// Every question is put in the "accounts" group, and missing metrics or items become empty
    /// arrays, so consumers never get null lists.
    /// </summary>
    private static StoreAssistantQuestion Question(
        string id,
        string title,
        string headline,
        string answer,
        string note,
        string tone,
        string periodLabel,
        string? action,
        string? actionLabel,
        IReadOnlyList<StoreAssistantQuestionMetric>? metrics = null,
        IReadOnlyList<StoreAssistantQuestionItem>? items = null)
        => new()
        {
            Id = id,
            GroupId = "accounts",
            Title = title,
            Headline = headline,
            Answer = answer,
            Note = note,
            Tone = tone,
            PeriodLabel = periodLabel,
            Action = action,
            ActionLabel = actionLabel,
            Metrics = metrics ?? Array.Empty<StoreAssistantQuestionMetric>(),
            Items = items ?? Array.Empty<StoreAssistantQuestionItem>()
        };

    private static StoreAssistantQuestionMetric Metric(string label, string value)
        => new() { Label = label, Value = value };

    private static StoreAssistantQuestionItem Item(int rank, string title, string subtitle, string value)
        => new() { Rank = rank, Title = title, Subtitle = subtitle, Value = value };

    /// <summary>
    /// Always two decimals with Azerbaijani separators and an "AZN" suffix; the sign of a negative
    /// value is kept, so callers pass absolute values when they want a plain amount.
    /// </summary>
    private static string Money(decimal value)
        => value.ToString("N2", AzCulture) + " AZN";

    /// <summary>
    /// Adds an explicit sign outside the 0.001 band and shows near-zero values as an unsigned zero:
    /// -12.5 gives "-" plus Money(12.5), and 0.0004 gives Money(0).
    /// </summary>
    private static string SignedMoney(decimal value)
        => value > 0.001m ? "+" + Money(value) : value < -0.001m ? "-" + Money(Math.Abs(value)) : Money(0);

    /// <summary>
    /// Day, month and four-digit year separated by dots; the time of day is dropped.
    /// </summary>
    private static string Date(DateTime value)
        => value.ToString("dd.MM.yyyy", AzCulture);
}

/*
 * Turns pre-aggregated daily and hourly sales rows into a fixed, ordered list of
 * Azerbaijani-language question-and-answer cards for one analysis date, and marks four of them as
 * recommended. Build is the only entry point: it fixes the analysis day and the last hour to
 * count, then calls one Build* method per card. Each Build* method filters rows by date and hour
 * through SumHours or SumDaily, compares periods with ChangePercent or Percentile, and passes text
 * through the shared formatting helpers into Question. Nothing is stored between calls; every
 * result depends only on the arguments.
 */
using System.Globalization;

namespace gallaro.Services;

internal static class StoreAssistantInsightsComposer
{
    /// <summary>
    /// Hour of the current day from which the same-hour comparison against earlier weekdays is
    /// added. Before it, Build leaves that card out and recommends the yesterday card in its place.
    /// </summary>
    internal const int CurrentDayComparisonStartHour = 19;

    /// <summary>
    /// Cards are appended in a fixed order, so the array order is the display order the caller
    /// receives. dataFrom is only echoed into the report; it does not filter any rows.
    /// </summary>
    internal static StoreAssistantInsightsReport Build(
        DateTime analysisDate,
        DateTime now,
        DateTime dataFrom,
        IReadOnlyList<AssistantDailyRow> dailyRows,
        IReadOnlyList<AssistantHourlyRow> hourlyRows)
    {
        var today = analysisDate.Date;
        var isToday = today == now.Date;
        // For a live day the current, unfinished hour is included, so the snapshot,
        // strongest-hour, payment and largest-sale cards show figures up to now. For a past date
        // all 24 hours (0–23) are counted.
        var completedHour = isToday ? now.Hour : 23;
        var todayAggregate = SumHours(hourlyRows, today, completedHour);
        var questions = new List<StoreAssistantInsightQuestion>
        {
            BuildTodaySnapshot(todayAggregate, completedHour),
            BuildTodayStrongestHour(today, isToday ? completedHour : 24, hourlyRows),
            BuildTodayPaymentMix(todayAggregate),
            BuildLargestSaleFact(todayAggregate),
        };

        // A past date always has full coverage. For today, the comparison card is added only at or
        // after CurrentDayComparisonStartHour.
        var hasTodayComparisonCoverage = !isToday || now.Hour >= CurrentDayComparisonStartHour;
        if (hasTodayComparisonCoverage)
        {
            // The comparison passes now.Hour - 1 so the unfinished hour is left out of both sides.
            // The floor of 0 keeps the hour from going negative, although this branch only runs at
            // or after hour 19. For a past date it uses hour 23, the whole day.
            questions.Add(BuildTodayComparison(today, isToday ? Math.Max(0, now.Hour - 1) : 23, hourlyRows));
        }

        questions.Add(BuildYesterdayResult(today, dailyRows));
        questions.Add(BuildLastSevenDays(today, dailyRows));
        questions.Add(BuildCompletedWeek(today, dailyRows));
        questions.Add(BuildCompletedMonth(today, dailyRows));
        questions.Add(BuildCompletedCustomerFlow(today, dailyRows));
        questions.Add(BuildTomorrowExpectation(today, dailyRows));
        questions.Add(BuildTomorrowBusyHours(today, dailyRows, hourlyRows));
        questions.Add(BuildWeekdayStrength(today, dailyRows));
        questions.Add(BuildRecentProfit(today, dailyRows));
        questions.Add(BuildRecentReturns(today, dailyRows));

        // Ids that get IsRecommended. The second slot changes with comparison coverage, so exactly
        // one of today_comparison and yesterday_result is recommended, and it is always a card
        // that is present in the list.
        var recommendedIds = new HashSet<string>(StringComparer.Ordinal)
        {
            "today_snapshot",
            hasTodayComparisonCoverage ? "today_comparison" : "yesterday_result",
            "tomorrow_expectation",
            "tomorrow_busy_hours",
        };

        return new StoreAssistantInsightsReport
        {
            AnalysisDate = today,
            GeneratedAt = new DateTimeOffset(now),
            DataFrom = dataFrom,
            DataTo = today,
            CacheMinutes = 60,
            CurrentHour = completedHour,
            Questions = questions
                .Select(question => question with { IsRecommended = recommendedIds.Contains(question.Id) })
                .ToArray(),
        };
    }

    /// <summary>
    /// Confidence is high whenever any activity exists and low otherwise. The label ends at
    /// currentHour:59, so at 14:20 it reads up to 14:59 even though that hour is still running.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildTodaySnapshot(AssistantAggregate today, int currentHour)
    {
        var headline = today.HasActivity
            ? $"{Money(today.NetSales)} xalis satış qeydə alınıb"
            : "Bu gün üçün hələ satış görünmür";

        var answer = today.HasActivity
            ? $"{Count(today.CustomerCount)} tamamlanmış satış sənədi və {Money(today.Profit)} hesablanmış mənfəət var. " +
              (today.Returns > 0
                  ? $"Qaytarma məbləği {Money(today.Returns)}-dir."
                  : "Satış qaytarması görünmür.")
            : $"Satış başladıqca məbləğ, satış sənədi sayı, mənfəət və qaytarma burada görünəcək.";

        return Question(
            "today_snapshot",
            "today",
            "Bu gün indiyədək nə olub?",
            headline,
            answer,
            $"Bu cavab yalnız bugünkü faktları göstərir; natamam gün əvvəlki tam günlərlə müqayisə edilmir.",
            "neutral",
            today.HasActivity ? "yüksək" : "aşağı",
            $"bu gün saat {currentHour:00}:59-dək",
            Metric("Xalis satış", Money(today.NetSales)),
            Metric("Satış sənədi", Count(today.CustomerCount)),
            Metric("Mənfəət", Money(today.Profit)),
            Metric("Qaytarma", Money(today.Returns)));
    }

    /// <summary>
    /// Picks the single hour of the analysis date with the highest net sales, up to and including
    /// currentHour. Hours with zero or negative net sales are ignored. On equal sales,
    /// OrderByDescending keeps the row that came first in hourlyRows.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildTodayStrongestHour(
        DateTime analysisDate,
        int currentHour,
        IReadOnlyList<AssistantHourlyRow> hourlyRows)
    {
        var strongest = hourlyRows
            .Where(row => row.Date.Date == analysisDate && row.Hour <= currentHour && row.NetSales > 0)
            .OrderByDescending(row => row.NetSales)
            .FirstOrDefault();

        // With no positive hour, a low-confidence card without metrics is returned.
        if (strongest is null)
        {
            return Question(
                "today_strongest_hour",
                "today",
                "Bu günün ən güclü satış saatı hansıdır?",
                "Hələ güclü satış saatı formalaşmayıb",
                "Bu gün saatlıq satış yarandıqdan sonra ən yüksək nəticə avtomatik görünəcək.",
                "Cavab yalnız bugünkü real satışa əsaslanır.",
                "neutral",
                "aşağı",
                "bu gün");
        }

        return Question(
            "today_strongest_hour",
            "today",
            "Bu günün ən güclü satış saatı hansıdır?",
            $"{HourRange(strongest.Hour)} aralığı öndədir",
            $"Bu saatda {Money(strongest.NetSales)} xalis satış və {Count(strongest.CustomerCount)} satış sənədi qeydə alınıb.",
            strongest.Hour == currentHour
                ? "Cari saat hələ tamamlanmayıb; nəticə saat bitənədək dəyişə bilər."
                : "Bu, bugünkü saatların öz aralarındakı faktiki sıralamasıdır.",
            "neutral",
            "yüksək",
            "bu gün",
            Metric("Saat", HourRange(strongest.Hour)),
            Metric("Satış", Money(strongest.NetSales)));
    }

    /// <summary>
    /// The total is the sum of the absolute cash, bank and bonus amounts, so a day where negative
    /// amounts cancel out still counts as having payments. A total of zero gives the no-data card.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildTodayPaymentMix(AssistantAggregate today)
    {
        var totalPayment = Math.Abs(today.Cash) + Math.Abs(today.Bank) + Math.Abs(today.Bonus);
        if (totalPayment <= 0)
        {
            return Question(
                "today_payment_mix",
                "returns_payments",
                "Bu gün ödənişlər necə bölünüb?",
                "Ödəniş bölgüsü üçün məlumat yoxdur",
                "Satış ödənişləri yarandıqdan sonra nağd, bank və bonus bölgüsü görünəcək.",
                "Yalnız bugünkü qeydə alınmış ödənişlər göstərilir.",
                "neutral",
                "aşağı",
                "bu gün");
        }

        // Shares use the signed amounts over that absolute total. For example, cash 300, bank 700
        // and bonus 0 give 30% and 70%. The bonus share is shown only as an amount, not as a
        // percentage.
        var cashShare = today.Cash / totalPayment * 100m;
        var bankShare = today.Bank / totalPayment * 100m;
        // Bank is named dominant only when its share is strictly greater than cash, so a tie
        // reports cash.
        var dominant = bankShare > cashShare ? "bank" : "nağd";

        return Question(
            "today_payment_mix",
            "returns_payments",
            "Bu gün ödənişlər necə bölünüb?",
            $"Bu gün {dominant} ödənişi daha çoxdur",
            $"Nağd {Money(today.Cash)}, bank {Money(today.Bank)}, bonus {Money(today.Bonus)} qeydə alınıb.",
            $"Paylar təxminən nağd {PercentText(cashShare)}, bank {PercentText(bankShare)} təşkil edir.",
            "neutral",
            "yüksək",
            "bu gün",
            Metric("Nağd", Money(today.Cash)),
            Metric("Bank", Money(today.Bank)),
            Metric("Bonus", Money(today.Bonus)));
    }

    /// <summary>
    /// Needs both a positive largest sale and positive sales to avoid dividing by zero.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildLargestSaleFact(AssistantAggregate today)
    {
        if (today.LargestSale <= 0 || today.Sales <= 0)
        {
            return Question(
                "today_largest_sale",
                "today",
                "Bu gün böyük satış nəticəyə təsir edibmi?",
                "Böyük satış təsiri görünmür",
                "Bu gün üçün müqayisə ediləcək tamamlanmış satış məbləği yoxdur.",
                "Satış yarandıqca ən böyük satışın ümumi nəticədəki payı göstəriləcək.",
                "neutral",
                "aşağı",
                "bu gün");
        }

        // Share of the largest sale in total sales. For example, 420 out of 1,000 is 42%, which
        // reaches the 35% threshold and switches both the headline and the tone to warning.
        var share = today.LargestSale / today.Sales * 100m;
        return Question(
            "today_largest_sale",
            "today",
            "Bu gün böyük satış nəticəyə təsir edibmi?",
            share >= 35m ? "Bir böyük satış bugünkü məbləğə ciddi təsir edib" : "Bugünkü satış bir sənəddən asılı görünmür",
            $"Ən böyük satış {Money(today.LargestSale)} olub və ümumi satışın {PercentText(share)} hissəsini təşkil edib.",
            "Bu cavab satışın bir böyük sənəddən asılı olub-olmadığını göstərir.",
            share >= 35m ? "warning" : "neutral",
            "yüksək",
            "bu gün",
            Metric("Ən böyük satış", Money(today.LargestSale)),
            Metric("Ümumi satışdakı payı", PercentText(share)));
    }

    /// <summary>
    /// Compares today's hours 0..completedHour with the same hours on the previous 8 dates that
    /// share today's weekday, which reaches back 56 days.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildTodayComparison(
        DateTime analysisDate,
        int completedHour,
        IReadOnlyList<AssistantHourlyRow> hourlyRows)
    {
        var comparableDates = PreviousWeekdays(analysisDate, analysisDate.DayOfWeek, 8);
        var today = SumHours(hourlyRows, analysisDate, completedHour);
        // Dates with no activity in those hours are dropped, so the average is taken over active
        // matching days only.
        var comparableDays = comparableDates
            .Select(date => SumHours(hourlyRows, date, completedHour))
            .Where(value => value.HasActivity)
            .ToArray();
        var baseline = Average(comparableDays);
        var change = ChangePercent(today.NetSales, baseline.NetSales);
        // Math.Max keeps the label at "1" day when no matching day had activity.
        var timeScope = $"son {Math.Max(1, comparableDays.Length)} uyğun {DayName(analysisDate.DayOfWeek)} günü, {HourRange(completedHour)} daxil";

        return Question(
            "today_comparison",
            "today",
            "Bu gün əvvəlki eyni günlərlə müqayisədə necədir?",
            comparableDays.Length < 3
                ? "Sağlam müqayisə üçün məlumat azdır"
                : ChangeHeadline("Bugünkü satış", change),
            comparableDays.Length < 3
                ? "Ən azı 3 uyğun həftə gününün eyni saatları olmalıdır."
                : $"Bu gün tamamlanmış saatlarda {Money(today.NetSales)}, uyğun günlərdə orta {Money(baseline.NetSales)} satış olub.",
            $"Cari natamam saat daxil edilməyib. Müqayisə yalnız saat {completedHour:00}:59-dək eyni vaxt aralığına aiddir.",
            comparableDays.Length < 3 ? "neutral" : Direction(change),
            Confidence(comparableDays.Length),
            timeScope,
            Metric("Bu gün", Money(today.NetSales)),
            Metric("Uyğun günlərin ortası", Money(baseline.NetSales)));
    }

    /// <summary>
    /// Compares yesterday's full-day totals from dailyRows with the average of the 8 previous dates
    /// on yesterday's weekday that had activity.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildYesterdayResult(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var yesterday = analysisDate.AddDays(-1);
        var yesterdayAggregate = SumDaily(dailyRows, yesterday, yesterday);
        var comparableDates = PreviousWeekdays(yesterday, yesterday.DayOfWeek, 8);
        var comparableDays = comparableDates
            .Select(date => SumDaily(dailyRows, date, date))
            .Where(value => value.HasActivity)
            .ToArray();
        var baseline = Average(comparableDays);
        var change = ChangePercent(yesterdayAggregate.NetSales, baseline.NetSales);
        var timeScope = $"son {Math.Max(1, comparableDays.Length)} əvvəlki {DayName(yesterday.DayOfWeek)} günü";

        return Question(
            "yesterday_result",
            "week_month",
            "Dünən necə keçib?",
            !yesterdayAggregate.HasActivity ? "Dünən satış görünmür"
                : comparableDays.Length < 3 ? $"Dünən {Money(yesterdayAggregate.NetSales)} satış olub"
                : ChangeHeadline("Dünənki satış", change),
            !yesterdayAggregate.HasActivity
                ? "Dünən üçün satış hərəkəti tapılmadı."
                : $"Dünən {Money(yesterdayAggregate.NetSales)} satış, {Money(yesterdayAggregate.Profit)} mənfəət və {Count(yesterdayAggregate.CustomerCount)} satış sənədi qeydə alınıb.",
            comparableDays.Length < 3
                ? "Müqayisə üçün uyğun tamamlanmış gün sayı azdır; yalnız fakt göstərilir."
                : $"Tam gün nəticəsi {timeScope} ilə müqayisə edilib.",
            comparableDays.Length < 3 ? "neutral" : Direction(change),
            Confidence(comparableDays.Length),
            timeScope,
            Metric("Dünənki satış", Money(yesterdayAggregate.NetSales)),
            Metric("Dünənki mənfəət", Money(yesterdayAggregate.Profit)),
            Metric("Satış sənədi", Count(yesterdayAggregate.CustomerCount)));
    }

    /// <summary>
    /// Windows end yesterday, so today never enters them. With an analysis date on the 15th, the
    /// current window is the 8th–14th and the previous one the 1st–7th.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildLastSevenDays(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var end = analysisDate.AddDays(-1);
        var currentStart = end.AddDays(-6);
        var previousEnd = currentStart.AddDays(-1);
        var previousStart = previousEnd.AddDays(-6);
        var current = SumDaily(dailyRows, currentStart, end);
        var previous = SumDaily(dailyRows, previousStart, previousEnd);
        var change = ChangePercent(current.NetSales, previous.NetSales);

        // If the previous week is empty, ChangePercent returns 100 whenever the current week has
        // sales. Tone and confidence fall back to neutral and low in that case, but the headline
        // still shows the change text.
        return Question(
            "last_seven_days",
            "week_month",
            "Son 7 tamamlanmış gün necədir?",
            !current.HasActivity
                ? "Son 7 gündə satış görünmür"
                : ChangeHeadline("Son 7 günün satışı", change),
            $"Son 7 tamamlanmış gündə {Money(current.NetSales)}, əvvəlki 7 gündə {Money(previous.NetSales)} satış olub.",
            "Bu gün natamam olduğu üçün hər iki dövrə daxil edilməyib.",
            previous.HasActivity ? Direction(change) : "neutral",
            previous.HasActivity ? "yüksək" : "aşağı",
            "son 7 tamamlanmış gün və əvvəlki 7 gün",
            Metric("Son 7 gün", Money(current.NetSales)),
            Metric("Əvvəlki 7 gün", Money(previous.NetSales)));
    }

    /// <summary>
    /// Weeks start on Monday, as set by StartOfWeek. On Thursday the completed part is Monday to
    /// Wednesday (3 days), and it is set against Monday to Wednesday of the previous week.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildCompletedWeek(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var startOfCurrentWeek = StartOfWeek(analysisDate);
        var lastCompletedDate = analysisDate.AddDays(-1);
        // On a Monday, yesterday falls before the week start, so the day difference is -1, plus 1
        // gives 0. That leads to the early "week just started" card. Math.Max guards against
        // anything lower.
        var comparableDayCount = Math.Max(0, (lastCompletedDate - startOfCurrentWeek).Days + 1);
        if (comparableDayCount == 0)
        {
            return Question(
                "completed_week",
                "week_month",
                "Bu həftənin bitmiş günləri keçən həftədən necədir?",
                "Həftə yenicə başlayıb",
                "Bu həftədə hələ tamamlanmış gün yoxdur.",
                "İlk gün bitdikdən sonra keçən həftənin eyni günü ilə müqayisə görünəcək.",
                "neutral",
                "aşağı",
                "tamamlanmış həftə günləri");
        }

        var previousStart = startOfCurrentWeek.AddDays(-7);
        var previousEnd = previousStart.AddDays(comparableDayCount - 1);
        var current = SumDaily(dailyRows, startOfCurrentWeek, lastCompletedDate);
        var previous = SumDaily(dailyRows, previousStart, previousEnd);
        var change = ChangePercent(current.NetSales, previous.NetSales);

        return Question(
            "completed_week",
            "week_month",
            "Bu həftənin bitmiş günləri keçən həftədən necədir?",
            ChangeHeadline("Bu həftənin tamamlanmış hissəsi", change),
            $"Bu həftənin {comparableDayCount} bitmiş günündə {Money(current.NetSales)}, " +
            $"keçən həftənin eyni günlərində {Money(previous.NetSales)} satış olub.",
            "Bugünkü natamam nəticə müqayisəyə daxil edilməyib.",
            previous.HasActivity ? Direction(change) : "neutral",
            previous.HasActivity ? "yüksək" : "aşağı",
            $"{comparableDayCount} tamamlanmış həftə günü",
            Metric("Bu həftə", Money(current.NetSales)),
            Metric("Keçən həftə", Money(previous.NetSales)));
    }

    /// <summary>
    /// Compares days 1..(day-1) of this month with the same number of opening days of the previous
    /// month.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildCompletedMonth(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var monthStart = new DateTime(analysisDate.Year, analysisDate.Month, 1);
        // Day 1 has no completed days and returns the "month just started" card.
        var completedDays = analysisDate.Day - 1;
        if (completedDays == 0)
        {
            return Question(
                "completed_month",
                "week_month",
                "Bu ayın bitmiş günləri keçən ayla necədir?",
                "Ay yenicə başlayıb",
                "Cari ayda hələ tamamlanmış gün yoxdur.",
                "İlk gün bitdikdən sonra keçən ayın eyni sayda günü ilə müqayisə görünəcək.",
                "neutral",
                "aşağı",
                "tamamlanmış ay günləri");
        }

        var lastCompleted = analysisDate.AddDays(-1);
        var previousMonthStart = monthStart.AddMonths(-1);
        var previousMonthLength = DateTime.DaysInMonth(previousMonthStart.Year, previousMonthStart.Month);
        // Caps the comparison window at the length of the previous month. On 31 March, 30
        // completed days are set against February's 28 or 29 days, while the current side still
        // sums all 30 days.
        var comparableDays = Math.Min(completedDays, previousMonthLength);
        var current = SumDaily(dailyRows, monthStart, lastCompleted);
        var previous = SumDaily(dailyRows, previousMonthStart, previousMonthStart.AddDays(comparableDays - 1));
        var change = ChangePercent(current.NetSales, previous.NetSales);

        return Question(
            "completed_month",
            "week_month",
            "Bu ayın bitmiş günləri keçən ayla necədir?",
            ChangeHeadline("Bu ayın tamamlanmış hissəsi", change),
            $"Bu ayın {completedDays} bitmiş günündə {Money(current.NetSales)}, " +
            $"keçən ayın ilk {comparableDays} günündə {Money(previous.NetSales)} satış olub.",
            "Bugünkü natamam nəticə müqayisəyə daxil edilməyib.",
            previous.HasActivity ? Direction(change) : "neutral",
            previous.HasActivity ? "yüksək" : "aşağı",
            $"ayın ilk {comparableDays} tamamlanmış günü",
            Metric("Bu ay", Money(current.NetSales)),
            Metric("Keçən ay", Money(previous.NetSales)));
    }

    /// <summary>
    /// Uses the same two back-to-back 7-day windows as BuildLastSevenDays, but compares the
    /// CustomerCount totals instead of net sales.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildCompletedCustomerFlow(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var end = analysisDate.AddDays(-1);
        var currentStart = end.AddDays(-6);
        var previousEnd = currentStart.AddDays(-1);
        var previousStart = previousEnd.AddDays(-6);
        var current = SumDaily(dailyRows, currentStart, end);
        var previous = SumDaily(dailyRows, previousStart, previousEnd);
        var change = ChangePercent(current.CustomerCount, previous.CustomerCount);

        return Question(
            "completed_customer_flow",
            "customer_flow",
            "Son 7 gündə satış sənədi sayı necə dəyişib?",
            previous.HasActivity ? ChangeHeadline("Satış sənədi sayı", change) : $"{Count(current.CustomerCount)} satış sənədi qeydə alınıb",
            $"Son 7 tamamlanmış gündə {Count(current.CustomerCount)}, əvvəlki 7 gündə {Count(previous.CustomerCount)} tamamlanmış satış sənədi var.",
            "Buradakı say tamamlanmış satış sənədləridir; qaytarma sənədləri daxil edilmir.",
            previous.HasActivity ? Direction(change) : "neutral",
            previous.HasActivity ? "yüksək" : "aşağı",
            "iki tamamlanmış 7 günlük dövr",
            Metric("Son 7 gün", Count(current.CustomerCount)),
            Metric("Əvvəlki 7 gün", Count(previous.CustomerCount)));
    }

    /// <summary>
    /// Forecasts tomorrow from up to 8 of the most recent active days before the analysis date that
    /// share tomorrow's weekday. Only dailyRows is read, and today is excluded.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildTomorrowExpectation(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var tomorrow = analysisDate.AddDays(1);
        var matchingRows = dailyRows
            .Where(row => row.Date.Date < analysisDate && row.Date.DayOfWeek == tomorrow.DayOfWeek && row.HasActivity)
            .OrderByDescending(row => row.Date)
            .Take(8)
            .ToArray();
        var timeScope = $"son {Math.Max(1, matchingRows.Length)} aktiv {DayName(tomorrow.DayOfWeek)} günü";

        // Below 3 matching days no figures are shown; only the weekday and a low-confidence note
        // are returned.
        if (matchingRows.Length < 3)
        {
            return Question(
                "tomorrow_expectation",
                "week_month",
                "Sabah nə gözlənilir?",
                "Sabah üçün sağlam təxminə məlumat azdır",
                $"Sabah {DayName(tomorrow.DayOfWeek)} günüdür. Etibarlı aralıq üçün ən azı 3 uyğun tamamlanmış gün lazımdır.",
                "Dəqiq olmayan rəqəm göstərilmir; məlumat artdıqca bu cavab avtomatik tamamlanacaq.",
                "neutral",
                Confidence(matchingRows.Length),
                timeScope);
        }

        // The range is the 25th–75th percentile of sorted net sales. For example, sales of 100,
        // 200, 300 and 400 give 175–325. The low end is clamped at 0, and the high end is never
        // below the low end.
        var sales = matchingRows.Select(row => row.NetSales).Order().ToArray();
        var lowSales = Math.Max(0, Percentile(sales, 0.25m));
        var highSales = Math.Max(lowSales, Percentile(sales, 0.75m));
        // When the quartiles are less than 1 apart, for example when all days are equal, the range
        // widens to 90%–110% of the mean, still clamped at 0.
        if (Math.Abs(highSales - lowSales) < 1m)
        {
            var average = sales.Average();
            lowSales = Math.Max(0, average * 0.9m);
            highSales = Math.Max(lowSales, average * 1.1m);
        }

        var profits = matchingRows.Select(row => row.Profit).Order().ToArray();
        // Profit and count ranges use the same percentiles, but without clamping or widening, so a
        // profit range can be negative.
        var lowProfit = Percentile(profits, 0.25m);
        var highProfit = Percentile(profits, 0.75m);

        var counts = matchingRows.Select(row => row.CustomerCount).Order().ToArray();
        var lowCount = Percentile(counts, 0.25m);
        var highCount = Percentile(counts, 0.75m);

        return Question(
            "tomorrow_expectation",
            "week_month",
            "Sabah nə gözlənilir?",
            lowSales > 0 ? $"Əvvəlki {DayName(tomorrow.DayOfWeek)} günlərinə baxanda sabah satışınız {Money(lowSales)}-ni keçə bilər" : $"Sabah satışınız {MoneyRange(lowSales, highSales)} aralığında ola bilər",
            $"Ən çox rast gəlinən nəticə {MoneyRange(lowSales, highSales)} satışdır. " +
            $"Satış sənədi sayı təxminən {CountRange(lowCount, highCount)}, " +
            $"mənfəət isə {MoneyRange(lowProfit, highProfit)} arası ola bilər.",
            $"Bu bir vəd deyil. Biz əvvəlki {matchingRows.Length} uyğun günü müqayisə edib mümkün aralığı göstəririk.",
            "neutral",
            Confidence(matchingRows.Length),
            timeScope,
            Metric("Satış aralığı", MoneyRange(lowSales, highSales)),
            Metric("Mənfəət aralığı", MoneyRange(lowProfit, highProfit)),
            Metric("Satış sənədi", CountRange(lowCount, highCount)));
    }

    /// <summary>
    /// Selects the matching dates with the same filter and limit as BuildTomorrowExpectation, then
    /// ranks hours by their average net sales across those dates.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildTomorrowBusyHours(
        DateTime analysisDate,
        IReadOnlyList<AssistantDailyRow> dailyRows,
        IReadOnlyList<AssistantHourlyRow> hourlyRows)
    {
        var tomorrow = analysisDate.AddDays(1);
        var matchingDates = dailyRows
            .Where(row => row.Date.Date < analysisDate && row.Date.DayOfWeek == tomorrow.DayOfWeek && row.HasActivity)
            .OrderByDescending(row => row.Date)
            .Take(8)
            .Select(row => row.Date.Date)
            .ToHashSet();

        if (matchingDates.Count < 3)
        {
            return Question(
                "tomorrow_busy_hours",
                "customer_flow",
                "Sabah hansı saatlara hazır olum?",
                "Saatlıq hazırlıq üçün məlumat azdır",
                $"Ən azı 3 aktiv {DayName(tomorrow.DayOfWeek)} gününün saatlıq satışı lazımdır.",
                "Məlumat tamamlandıqda sabah üçün ən güclü üç saat göstəriləcək.",
                "neutral",
                Confidence(matchingDates.Count),
                $"əvvəlki {DayName(tomorrow.DayOfWeek)} günləri");
        }

        // Each hour's sum is divided by the number of matching dates, not by how many of them sold
        // in that hour, so a quiet day counts as zero. For example, 900 in hour 18 over 3 dates
        // averages 300. Only the top three positive averages are kept, highest first.
        var busyHours = hourlyRows
            .Where(row => matchingDates.Contains(row.Date.Date))
            .GroupBy(row => row.Hour)
            .Select(group => new
            {
                Hour = group.Key,
                Average = group.Sum(row => row.NetSales) / matchingDates.Count,
            })
            .Where(item => item.Average > 0)
            .OrderByDescending(item => item.Average)
            .Take(3)
            .ToArray();

        // This is reached when the matching days have daily activity but no positive hourly sales.
        if (busyHours.Length == 0)
        {
            return Question(
                "tomorrow_busy_hours",
                "customer_flow",
                "Sabah hansı saatlara hazır olum?",
                "Güclü satış saatı tapılmadı",
                "Uyğun günlərdə saatlıq satış məbləği görünmür.",
                "Saatlıq məlumat yarandıqca hazırlıq saatları göstəriləcək.",
                "neutral",
                "aşağı",
                $"əvvəlki {DayName(tomorrow.DayOfWeek)} günləri");
        }

        var hours = string.Join(", ", busyHours.Select(item => HourRange(item.Hour)));
        return Question(
            "tomorrow_busy_hours",
            "customer_flow",
            "Sabah hansı saatlara hazır olum?",
            $"Ən güclü saat adətən {HourRange(busyHours[0].Hour)} olur",
            $"Sabah üçün diqqət ediləcək saatlar: {hours}.",
            $"Bu saatlar son {matchingDates.Count} uyğun {DayName(tomorrow.DayOfWeek)} gününün satış məbləğinə görə seçilib.",
            "neutral",
            Confidence(matchingDates.Count),
            $"son {matchingDates.Count} uyğun gün",
            Metric("Ən güclü saat", HourRange(busyHours[0].Hour)),
            Metric("Orta satış", Money(busyHours[0].Average)));
    }

    /// <summary>
    /// Averages net sales per weekday over every active day before the analysis date, then sorts
    /// from strongest to weakest. A weekday with no active days is simply absent.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildWeekdayStrength(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var byWeekday = dailyRows
            .Where(row => row.Date.Date < analysisDate && row.HasActivity)
            .GroupBy(row => row.Date.DayOfWeek)
            .Select(group => new
            {
                Day = group.Key,
                Average = group.Average(row => row.NetSales),
                Count = group.Count(),
            })
            .OrderByDescending(item => item.Average)
            .ToArray();

        // At least 3 distinct weekdays are needed, so that the strongest and weakest are different
        // days.
        if (byWeekday.Length < 3)
        {
            return Question(
                "weekday_strength",
                "week_month",
                "Həftənin hansı günləri daha güclüdür?",
                "Günləri sıralamaq üçün məlumat azdır",
                "Bir neçə həftə tamamlandıqdan sonra güclü və zəif günlər görünəcək.",
                "Sıralama yalnız tamamlanmış günlərin satış məbləğinə əsaslanır.",
                "neutral",
                "aşağı",
                "son 70 gün");
        }

        var strongest = byWeekday[0];
        var weakest = byWeekday[^1];
        return Question(
            "weekday_strength",
            "week_month",
            "Həftənin hansı günləri daha güclüdür?",
            $"Ən güclü gün adətən {DayName(strongest.Day)} olur",
            $"{DayName(strongest.Day)} günləri orta {Money(strongest.Average)}, {DayName(weakest.Day)} günləri orta {Money(weakest.Average)} satış olub.",
            "Bu nəticə növbə, personal və mal hazırlığını planlamaq üçündür; bayram günləri fərqli ola bilər.",
            "neutral",
            Confidence(byWeekday.Min(item => item.Count)),
            "son 70 tamamlanmış gün",
            Metric("Güclü gün", DayName(strongest.Day)),
            Metric("Zəif gün", DayName(weakest.Day)));
    }

    /// <summary>
    /// Compares profit over the last 7 completed days with the 7 days before. The margin is profit
    /// as a percentage of the current window's net sales and is 0 when net sales are 0.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildRecentProfit(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var end = analysisDate.AddDays(-1);
        var currentStart = end.AddDays(-6);
        var previousEnd = currentStart.AddDays(-1);
        var previousStart = previousEnd.AddDays(-6);
        var current = SumDaily(dailyRows, currentStart, end);
        var previous = SumDaily(dailyRows, previousStart, previousEnd);
        var change = ChangePercent(current.Profit, previous.Profit);
        var margin = current.NetSales == 0 ? 0 : current.Profit / current.NetSales * 100m;

        return Question(
            "recent_profit",
            "profit",
            "Son 7 gündə mənfəət necədir?",
            previous.HasActivity ? ChangeHeadline("Mənfəət", change) : $"{Money(current.Profit)} mənfəət hesablanıb",
            $"Son 7 tamamlanmış gündə {Money(current.Profit)}, əvvəlki 7 gündə {Money(previous.Profit)} mənfəət hesablanıb.",
            $"Son dövrdə mənfəətin xalis satışdakı payı təxminən {PercentText(margin)}-dir.",
            previous.HasActivity ? Direction(change) : "neutral",
            previous.HasActivity ? "yüksək" : "aşağı",
            "iki tamamlanmış 7 günlük dövr",
            Metric("Son 7 gün", Money(current.Profit)),
            Metric("Mənfəət payı", PercentText(margin)));
    }

    /// <summary>
    /// Compares return amounts across the same two 7-day windows. The rate divides returns by Sales
    /// rather than NetSales and is 0 when Sales is 0.
    /// </summary>
    private static StoreAssistantInsightQuestion BuildRecentReturns(DateTime analysisDate, IReadOnlyList<AssistantDailyRow> dailyRows)
    {
        var end = analysisDate.AddDays(-1);
        var currentStart = end.AddDays(-6);
        var previousEnd = currentStart.AddDays(-1);
        var previousStart = previousEnd.AddDays(-6);
        var current = SumDaily(dailyRows, currentStart, end);
        var previous = SumDaily(dailyRows, previousStart, previousEnd);
        var change = ChangePercent(current.Returns, previous.Returns);
        var returnRate = current.Sales == 0 ? 0 : current.Returns / current.Sales * 100m;

        return Question(
            "recent_returns",
            "returns_payments",
            "Qaytarmalar son 7 gündə nə qədər təsir edib?",
            current.Returns <= 0 ? "Son 7 gündə satış qaytarması görünmür" : $"Qaytarmalar xalis satışı {Money(current.Returns)} azaldıb",
            current.Returns <= 0
                ? "Tamamlanmış 7 günlük dövrdə qaytarma məbləği yoxdur."
                : $"Qaytarma ümumi satışın {PercentText(returnRate)} hissəsidir. Əvvəlki 7 gündə {Money(previous.Returns)} olub.",
            "Bugünkü natamam nəticə bu hesablamaya daxil edilməyib.",
            current.Returns <= 0 ? "neutral" : change > 10 ? "warning" : "neutral",
            previous.HasActivity ? "yüksək" : "orta",
            "son 7 tamamlanmış gün",
            Metric("Qaytarma", Money(current.Returns)),
            Metric("Satışdakı payı", PercentText(returnRate)));
    }

    /// <summary>
    /// Shared builder that maps positional arguments onto a card. The order matters: id, group,
    /// title, headline, answer, note, tone, confidence, comparison label, then any number of
    /// metrics, possibly none.
    /// </summary>
    private static StoreAssistantInsightQuestion Question(
        string id,
        string groupId,
        string title,
        string headline,
        string answer,
        string note,
        string tone,
        string confidence,
        string comparisonLabel,
        params StoreAssistantInsightMetric[] metrics)
        => new()
        {
            Id = id,
            GroupId = groupId,
            Title = title,
            Headline = headline,
            Answer = answer,
            Note = note,
            Tone = tone,
            Confidence = confidence,
            ComparisonLabel = comparisonLabel,
            Metrics = metrics,
        };

    private static StoreAssistantInsightMetric Metric(string label, string value) => new()
    {
        Label = label,
        Value = value,
    };

    /// <summary>
    /// Walks back one day at a time starting from the day before date and collects the first count
    /// dates that fall on dayOfWeek. For count 8 this covers 50 to 56 days; for a count of 0 it
    /// returns an empty list right away.
    /// </summary>
    private static IReadOnlyList<DateTime> PreviousWeekdays(DateTime date, DayOfWeek dayOfWeek, int count)
    {
        var values = new List<DateTime>(count);
        var cursor = date.AddDays(-1);
        while (values.Count < count)
        {
            if (cursor.DayOfWeek == dayOfWeek)
            {
                values.Add(cursor.Date);
            }

            cursor = cursor.AddDays(-1);
        }

        return values;
    }

    /// <summary>
    /// Adds the hourly rows of one calendar date from hour 0 through inclusiveHour, starting from
    /// Empty, so a day with no rows yields Empty.
    /// </summary>
    private static AssistantAggregate SumHours(IReadOnlyList<AssistantHourlyRow> rows, DateTime date, int inclusiveHour)
        => rows
            .Where(row => row.Date.Date == date.Date && row.Hour <= inclusiveHour)
            .Aggregate(AssistantAggregate.Empty, (sum, row) => sum + row.ToAggregate());

    /// <summary>
    /// Inclusive date range. Comparing with .Date ignores time of day, and a reversed range returns
    /// Empty instead of matching nothing.
    /// </summary>
    private static AssistantAggregate SumDaily(IReadOnlyList<AssistantDailyRow> rows, DateTime start, DateTime end)
        => end < start
            ? AssistantAggregate.Empty
            : rows
                .Where(row => row.Date.Date >= start.Date && row.Date.Date <= end.Date)
                .Aggregate(AssistantAggregate.Empty, (sum, row) => sum + row.ToAggregate());

    /// <summary>
    /// Averages aggregates using the aggregate's addition and division operators. An empty input
    /// returns Empty, which gives a zero baseline, so ChangePercent reports 0 or 100.
    /// </summary>
    private static AssistantAggregate Average(IReadOnlyList<AssistantAggregate> values)
    {
        if (values.Count == 0)
        {
            return AssistantAggregate.Empty;
        }

        var sum = values.Aggregate(AssistantAggregate.Empty, (total, value) => total + value);
        return sum / values.Count;
    }

    private static DateTime StartOfWeek(DateTime date)
    {
        // Number of days back to the most recent Monday. Sunday (0) gives 6, Monday gives 0 and
        // Wednesday gives 2, so weeks always run Monday to Sunday.
        var diff = ((int)date.DayOfWeek + 6) % 7;
        return date.Date.AddDays(-diff);
    }

    /// <summary>
    /// Percentage change rounded to one decimal, measured against the absolute baseline so a
    /// negative baseline keeps the sign meaningful. For example, 1,200 against 1,000 gives 20.0,
    /// and 800 against -1,000 gives 180.0.
    /// </summary>
    private static decimal ChangePercent(decimal current, decimal baseline)
    {
        // A baseline under 0.01 in magnitude counts as zero. The result is then 0 if current is
        // also near zero, and otherwise a fixed 100.
        if (Math.Abs(baseline) < 0.01m)
        {
            return Math.Abs(current) < 0.01m ? 0m : 100m;
        }

        return Math.Round((current - baseline) / Math.Abs(baseline) * 100m, 1);
    }

    /// <summary>
    /// Linear-interpolation percentile over values already sorted ascending, which every caller
    /// does with Order(). An empty list returns 0 and a single value returns itself.
    /// </summary>
    private static decimal Percentile(IReadOnlyList<decimal> sortedValues, decimal percentile)
    {
        if (sortedValues.Count == 0)
        {
            return 0m;
        }

        if (sortedValues.Count == 1)
        {
            return sortedValues[0];
        }

        // For 4 values at 0.75, the position is 2.25, so the result is the third value plus a
        // quarter of the gap to the fourth.
        var position = percentile * (sortedValues.Count - 1);
        var lower = (int)Math.Floor(position);
        var upper = (int)Math.Ceiling(position);
        if (lower == upper)
        {
            return sortedValues[lower];
        }

        var weight = position - lower;
        return sortedValues[lower] + (sortedValues[upper] - sortedValues[lower]) * weight;
    }

    /// <summary>
    /// Changes between -5% and +5% inclusive are treated as close to the earlier period.
    /// PercentText drops the sign, so only the wording carries the direction.
    /// </summary>
    private static string ChangeHeadline(string subject, decimal change)
        => change switch
        {
            > 5m => $"{subject} {PercentText(change)} daha yüksəkdir",
            < -5m => $"{subject} {PercentText(change)} daha aşağıdır",
            _ => $"{subject} əvvəlki dövrə yaxındır",
        };

    /// <summary>
    /// Uses the same ±5% dead zone as ChangeHeadline, so headline and tone always agree.
    /// </summary>
    private static string Direction(decimal change)
        => change > 5m ? "up" : change < -5m ? "down" : "neutral";

    /// <summary>
    /// Maps a sample size to low (0–2), medium (3–5) or high (6 and above). Those words appear in
    /// the report as Azerbaijani strings.
    /// </summary>
    private static string Confidence(int sampleCount)
        => sampleCount switch
        {
            < 3 => "aşağı",
            < 6 => "orta",
            _ => "yüksək",
        };

    /// <summary>
    /// Two decimals using Azerbaijani culture separators, followed by the AZN code.
    /// </summary>
    private static string Money(decimal value)
        => value.ToString("N2", CultureInfo.GetCultureInfo("az-Latn-AZ")) + " AZN";

    /// <summary>
    /// Both ends are rounded to whole manats and joined with an en dash.
    /// </summary>
    private static string MoneyRange(decimal lower, decimal upper)
        => lower.ToString("N0", CultureInfo.GetCultureInfo("az-Latn-AZ")) +
           "–" +
           upper.ToString("N0", CultureInfo.GetCultureInfo("az-Latn-AZ")) +
           " AZN";

    /// <summary>
    /// Rounds first with Math.Round's default to-even rule (for example 2.5 becomes 2), then groups
    /// digits in Azerbaijani culture.
    /// </summary>
    private static string Count(decimal value)
        => Math.Round(value).ToString("N0", CultureInfo.GetCultureInfo("az-Latn-AZ"));

    private static string CountRange(decimal lower, decimal upper)
        => Count(lower) + "–" + Count(upper);

    /// <summary>
    /// Always shows the magnitude with at most one decimal and a dot separator. For example, -12.34
    /// becomes "12.3%".
    /// </summary>
    private static string PercentText(decimal value)
        => Math.Abs(value).ToString("0.#", CultureInfo.InvariantCulture) + "%";

    /// <summary>
    /// Formats one clock hour as a full-hour span. For example, 9 becomes "09:00–09:59".
    /// </summary>
    private static string HourRange(int hour)
        => $"{hour:00}:00–{hour:00}:59";

    /// <summary>
    /// Azerbaijani weekday names. The final branch only applies to values outside the seven
    /// DayOfWeek members.
    /// </summary>
    private static string DayName(DayOfWeek day)
        => day switch
        {
            DayOfWeek.Monday => "bazar ertəsi",
            DayOfWeek.Tuesday => "çərşənbə axşamı",
            DayOfWeek.Wednesday => "çərşənbə",
            DayOfWeek.Thursday => "cümə axşamı",
            DayOfWeek.Friday => "cümə",
            DayOfWeek.Saturday => "şənbə",
            DayOfWeek.Sunday => "bazar",
            _ => "gün",
        };
}

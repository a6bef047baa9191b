/*
 * Turns finished sales days from an analytics snapshot into at most five discount campaign
 * suggestions, each carrying staff text and campaign settings ready to save. Build filters out
 * today and days without sales. It derives one discount percent from the overall profit margin,
 * then lets four independent detectors append candidates to a shared list: weak weekdays with an
 * optional quiet hour, a recent drop, a basket threshold and a store-wide quiet hour. The list is
 * ranked by each candidate's fixed Order and trimmed, and the top entry also fills the report's
 * flat fields.
 */
using System.Globalization;

namespace gallaro.Services;

/// <summary>Bounded, staff-ready campaign opportunities derived from deterministic POS analytics.</summary>
internal static class StoreAssistantCampaignSuggestionComposer
{
    /// <summary>
    /// Copied into every report, the placeholder included; 1,440 minutes is one day.
    /// </summary>
    private const int CampaignCacheMinutes = 1_440;
    /// <summary>
    /// Caps the final list. With every detector firing there can be six candidates, and the one
    /// with the highest Order is the one cut.
    /// </summary>
    private const int MaximumSuggestionCount = 5;
    /// <summary>
    /// A weekday needs at least this many completed sales days before its average takes part in the
    /// comparison.
    /// </summary>
    private const int MinimumWeekdaySamples = 4;
    /// <summary>
    /// At least this many weekdays must pass the sample rule, so the median benchmark always comes
    /// from three or more values.
    /// </summary>
    private const int MinimumComparableWeekdays = 3;
    /// <summary>
    /// The basket detector needs this many completed sales days inside the last 28 days.
    /// </summary>
    private const int MinimumBasketDays = 10;
    /// <summary>
    /// Gaps are fractions of the benchmark: 0.15 means a weekday or the recent week must sell at
    /// least 15% below it.
    /// </summary>
    private static readonly decimal MinimumWeakDayGap = 0.15m;
    /// <summary>
    /// Quiet hours must fall at least 25% below the median hour, a higher bar than the one used for
    /// days.
    /// </summary>
    private static readonly decimal MinimumWeakHourGap = 0.25m;

    /// <summary>
    /// When history is empty or margins are thin, every detector returns early and the caller gets
    /// the placeholder report rather than an empty list.
    /// </summary>
    internal static StoreAssistantCampaignSuggestionReport Build(StoreAssistantAnalyticsSnapshot snapshot)
    {
        // Only days strictly before AnalysisDate count, so a partly finished today never lowers
        // any average; days without activity or with zero or negative net sales are also dropped.
        var completedDays = snapshot.DailyRows
            .Where(row => row.Date.Date < snapshot.AnalysisDate.Date && row.HasActivity && row.NetSales > 0)
            .OrderByDescending(row => row.Date)
            .ToArray();
        var completedDates = completedDays.Select(row => row.Date.Date).ToHashSet();
        // Hourly rows are kept only for those completed dates and only for hours 0 to 22 with
        // positive sales, so a chosen slot always ends by 23:00 and DailyEndMinutes never exceeds
        // 1,380.
        var completedHours = snapshot.HourlyRows
            .Where(row => completedDates.Contains(row.Date.Date) && row.Hour >= 0 && row.Hour <= 22 && row.NetSales > 0)
            .ToArray();
        // The margin is pooled across all completed days. For example, 1,200 profit on 10,000
        // sales gives 12.00%, which RecommendedDiscount turns into 2%.
        var marginPercent = MarginPercent(completedDays.Sum(row => row.Profit), completedDays.Sum(row => row.NetSales));
        // A null discount makes every detector return at once, so a margin under 5% always ends in
        // the placeholder report.
        var discount = RecommendedDiscount(marginPercent);
        var suggestions = new List<StoreAssistantCampaignSuggestion>();

        // The detectors append in this order, which matters only for the dedupe below: it keeps
        // the first candidate for each key.
        AddWeekdaySuggestions(completedDays, completedHours, discount, suggestions);
        AddRecentSalesRecoverySuggestion(snapshot.AnalysisDate, completedDays, discount, suggestions);
        AddBasketSuggestion(snapshot.AnalysisDate, completedDays, discount, suggestions);
        AddGeneralQuietHourSuggestion(completedDays, completedHours, discount, suggestions);

        // Keys are compared ignoring case. The Order values 10, 20, 30, 40, 50 and 60 then set the
        // rank, so when all six candidates exist the store-wide quiet hour (60) is dropped by the
        // cap.
        var ordered = suggestions
            .GroupBy(item => item.Key, StringComparer.OrdinalIgnoreCase)
            .Select(group => group.First())
            .OrderBy(item => item.Order)
            .Take(MaximumSuggestionCount)
            .ToArray();

        if (ordered.Length == 0)
        {
            return NoSuggestion(snapshot, completedDays.Length);
        }

        // The top-ranked suggestion is mirrored into the report's flat fields. Any field that
        // suggestion leaves unset, such as the daily window of the basket offer, comes through
        // with its default.
        var primary = ordered[0];
        return new StoreAssistantCampaignSuggestionReport
        {
            AnalysisDate = snapshot.AnalysisDate,
            GeneratedAt = snapshot.GeneratedAt,
            CacheMinutes = CampaignCacheMinutes,
            HasSuggestion = true,
            SuggestionCount = ordered.Length,
            Suggestions = ordered,
            Title = primary.Title,
            Summary = primary.Summary,
            Reason = primary.Reason,
            Recommendation = primary.Recommendation,
            EvidenceLabel = primary.EvidenceLabel,
            Tone = primary.Tone,
            SampleDays = primary.SampleDays,
            WeekDays = primary.WeekDays,
            DailyStartMinutes = primary.DailyStartMinutes,
            DailyEndMinutes = primary.DailyEndMinutes,
            WeakAverageSales = primary.WeakAverageSales,
            BenchmarkAverageSales = primary.BenchmarkAverageSales
        };
    }

    /// <summary>
    /// Adds up to three candidates. The weakest qualifying weekday gets an offer limited to its
    /// quietest hour, if one exists, and each of the at most two weakest weekdays gets a whole-day
    /// offer.
    /// </summary>
    private static void AddWeekdaySuggestions(
        IReadOnlyCollection<AssistantDailyRow> completedDays,
        IReadOnlyCollection<AssistantHourlyRow> completedHours,
        decimal? discount,
        ICollection<StoreAssistantCampaignSuggestion> suggestions)
    {
        if (discount is null)
        {
            return;
        }

        // Each weekday is averaged over its completed sales days only. Weekdays with fewer than
        // four samples are removed before the median, and the ascending sort puts the weakest
        // first.
        var weekdayAverages = completedDays
            .GroupBy(row => row.Date.DayOfWeek)
            .Select(group => new WeekdayAverage(group.Key, group.Count(), group.Average(row => row.NetSales)))
            .Where(item => item.SampleDays >= MinimumWeekdaySamples)
            .OrderBy(item => item.AverageSales)
            .ToArray();

        if (weekdayAverages.Length < MinimumComparableWeekdays)
        {
            return;
        }

        // A median is used, so one unusually strong weekday cannot make all the others look weak.
        // For example, averages of 80, 100 and 120 give a benchmark of 100.
        var benchmark = Median(weekdayAverages.Select(item => item.AverageSales));
        if (benchmark <= 0)
        {
            return;
        }

        // The gap is the shortfall against the benchmark: 80 against 100 gives 0.20 and qualifies,
        // while 100 gives 0 and does not. Thanks to the ascending sort, Take(2) keeps the two
        // weakest days that pass.
        var gaps = weekdayAverages
            .Select(item => new { Item = item, Gap = 1 - (item.AverageSales / benchmark) })
            .Where(item => item.Gap >= MinimumWeakDayGap)
            .Take(2)
            .ToArray();
        if (gaps.Length == 0)
        {
            return;
        }

        var weakest = gaps[0];
        // The hour detail is looked up only for the weakest day. When no hour there is clearly
        // quiet, that day still gets its whole-day offer below.
        var quietHour = FindQuietHourForWeekday(weakest.Item, completedDays, completedHours);
        if (quietHour is not null)
        {
            var weekday = weakest.Item;
            // Rounded to whole percent only for the text; the average and the benchmark are each
            // stored rounded to two decimals.
            var missingPercent = Math.Round(weakest.Gap * 100m, 0);
            suggestions.Add(new StoreAssistantCampaignSuggestion
            {
                Order = 10,
                Key = $"weekday-hour-{(int)weekday.Day}-{quietHour.Hour}",
                Title = $"{DayNameForSentence(weekday.Day)} {HourRange(quietHour.Hour)} satışını artır",
                Summary = $"{DayNameForSentence(weekday.Day)} bu saatlarda satış adətən zəif olur. Yalnız həmin vaxt üçün kiçik endirim təklif edirik.",
                Reason = $"Son {weekday.SampleDays} tamamlanmış {DayName(weekday.Day)} gününə baxdıq. Həmin günün satışı adi günlərdən təxminən {missingPercent:0}% azdır və {HourRange(quietHour.Hour)} ən sakit saatlardan biridir.",
                HowItWorks = $"Keçmiş {DayName(weekday.Day)} günlərində satışın hansı saatlarda zəif olduğunu müqayisə etdik. Bugünkü yarımçıq nəticəni hesaba qatmadıq.",
                Recommendation = $"{discount:0.##}% endirim yalnız {DayName(weekday.Day)} günü {HourRange(quietHour.Hour)} arasında, 4 həftə işləsin.",
                ExpectedBenefit = "Faydası: bütün günün qiymətini dəyişmədən müştərini yalnız zəif saatda alış etməyə həvəsləndirir.",
                EvidenceLabel = $"Son 70 gündə {weekday.SampleDays} tamamlanmış {DayName(weekday.Day)} günü",
                Tone = "warning",
                SampleDays = weekday.SampleDays,
                CampaignName = $"{DayNameForSentence(weekday.Day)} zəif saat kampaniyası",
                CampaignDescription = $"{DayNameForSentence(weekday.Day)} {HourRange(quietHour.Hour)} arasında zəif qalan satışı artırmaq üçün hazırlanıb.",
                TargetType = 1,
                DiscountType = 1,
                DiscountValue = discount.Value,
                WeekDays = WeekDayMask(weekday.Day),
                DurationDays = 28,
                DailyStartMinutes = quietHour.Hour * 60,
                DailyEndMinutes = (quietHour.Hour + 1) * 60,
                WeakAverageSales = Math.Round(weekday.AverageSales, 2),
                BenchmarkAverageSales = Math.Round(benchmark, 2)
            });
        }

        // Every gap, the weakest one included, also gets a whole-day offer. ReferenceEquals holds
        // only for gaps[0], which ranks it 20 and the second day 50, and their keys differ by
        // weekday number.
        foreach (var item in gaps)
        {
            var weekday = item.Item;
            var missingPercent = Math.Round(item.Gap * 100m, 0);

            suggestions.Add(new StoreAssistantCampaignSuggestion
            {
                Order = ReferenceEquals(item, weakest) ? 20 : 50,
                Key = $"weekday-{(int)weekday.Day}",
                Title = $"{DayNameForSentence(weekday.Day)} gününün satışını artır",
                Summary = $"Bu günlərdə orta satış {Money(weekday.AverageSales)} olub və digər günlərdən zəif qalıb. Həmin gün üçün kiçik endirim təklif edirik.",
                Reason = $"Son {weekday.SampleDays} tamamlanmış {DayName(weekday.Day)} gününə baxdıq. Satış adi günlərdən təxminən {missingPercent:0}% az olub.",
                HowItWorks = $"Keçmiş tamamlanmış günləri öz aralarında müqayisə etdik. Satışın davamlı zəif qaldığı {DayName(weekday.Day)} gününü seçdik.",
                Recommendation = $"{discount:0.##}% endirim yalnız {DayName(weekday.Day)} günləri, 4 həftə işləsin.",
                ExpectedBenefit = $"Faydası: müştərini zəif keçən {DayName(weekday.Day)} günü alış etməyə həvəsləndirir. Digər günlərin qiyməti dəyişmir.",
                EvidenceLabel = $"Son 70 gündə {weekday.SampleDays} tamamlanmış {DayName(weekday.Day)} günü",
                Tone = "warning",
                SampleDays = weekday.SampleDays,
                CampaignName = $"{DayNameForSentence(weekday.Day)} satış kampaniyası",
                CampaignDescription = $"Satışın adətən zəif qaldığı {DayName(weekday.Day)} günündə daha çox müştəri cəlb etmək üçün hazırlanıb.",
                TargetType = 1,
                DiscountType = 1,
                DiscountValue = discount.Value,
                WeekDays = WeekDayMask(weekday.Day),
                DurationDays = 28,
                WeakAverageSales = Math.Round(weekday.AverageSales, 2),
                BenchmarkAverageSales = Math.Round(benchmark, 2)
            });
        }
    }

    /// <summary>
    /// Proposes a seven-day discount on all products when the latest seven completed sales days
    /// sell clearly below what the same weekdays sold earlier within 70 days.
    /// </summary>
    private static void AddRecentSalesRecoverySuggestion(
        DateTime analysisDate,
        IReadOnlyCollection<AssistantDailyRow> completedDays,
        decimal? discount,
        ICollection<StoreAssistantCampaignSuggestion> suggestions)
    {
        if (discount is null)
        {
            return;
        }

        // The window starts 70 days before AnalysisDate and must hold at least 21 sales days. Days
        // without sales are already gone, so "recent" means the seven newest sales days, not a
        // calendar week.
        var workingDays = completedDays
            .Where(row => row.Date.Date >= analysisDate.Date.AddDays(-70))
            .OrderByDescending(row => row.Date)
            .ToArray();
        if (workingDays.Length < 21)
        {
            return;
        }

        // The newest seven days are compared with everything older in the window; once 21 or more
        // days are present, both length checks below always pass.
        var recentDays = workingDays.Take(7).ToArray();
        var comparisonDays = workingDays.Skip(7).ToArray();
        if (recentDays.Length < 7 || comparisonDays.Length < 14)
        {
            return;
        }

        // Each recent day is matched with the average of at least two older days on the same
        // weekday. Recent days without that history are left out, and at least five baselines must
        // remain.
        var comparisons = recentDays
            .Select(recent =>
            {
                var previous = comparisonDays
                    .Where(item => item.Date.DayOfWeek == recent.Date.DayOfWeek)
                    .Select(item => item.NetSales)
                    .ToArray();
                return previous.Length >= 2 ? previous.Average() : (decimal?)null;
            })
            .Where(value => value.HasValue)
            .Select(value => value!.Value)
            .ToArray();
        if (comparisons.Length < 5)
        {
            return;
        }

        // The recent average uses all seven days, while the baseline averages only the matched
        // weekdays. For example, 170 against 200 gives a gap of 0.15, exactly the limit, shown as
        // 15%.
        var recentAverage = recentDays.Average(row => row.NetSales);
        var comparisonAverage = comparisons.Average();
        if (comparisonAverage <= 0)
        {
            return;
        }

        var gap = 1 - (recentAverage / comparisonAverage);
        if (gap < MinimumWeakDayGap)
        {
            return;
        }

        var decline = Math.Round(gap * 100m, 0);
        suggestions.Add(new StoreAssistantCampaignSuggestion
        {
            Order = 30,
            Key = "recent-sales-recovery",
            Title = "Son günlərdə zəifləyən satışı artır",
            Summary = $"Son 7 tamamlanmış satış günündə orta satış {Money(recentAverage)} olub. Qısa müddətli endirimlə satışı canlandırmaq olar.",
            Reason = $"Son günlərin satışı əvvəlki eyni həftə günlərindən təxminən {decline:0}% az olub.",
            HowItWorks = "Son 7 tamamlanmış satış gününü əvvəlki eyni həftə günləri ilə müqayisə etdik. Bugünkü yarımçıq nəticəni hesaba qatmadıq.",
            Recommendation = $"{discount:0.##}% endirim bütün məhsullara 7 gün verilsin.",
            ExpectedBenefit = "Faydası: uzun kampaniya yaratmadan son günlərdə zəifləyən satışa qısa təkan verir. Təklif yalnız qazancınız bu endirimə imkan verəndə göstərilir.",
            EvidenceLabel = $"7 tamamlanmış satış günü və əvvəlki {comparisonDays.Length} müqayisə günü",
            Tone = "warning",
            SampleDays = recentDays.Length,
            CampaignName = "7 günlük satış canlandırma kampaniyası",
            CampaignDescription = "Son günlərdə zəifləyən satışı qısa müddətdə canlandırmaq üçün hazırlanıb.",
            TargetType = 1,
            DiscountType = 1,
            DiscountValue = discount.Value,
            WeekDays = 127,
            DurationDays = 7,
            WeakAverageSales = Math.Round(recentAverage, 2),
            BenchmarkAverageSales = Math.Round(comparisonAverage, 2)
        });
    }

    /// <summary>
    /// Suggests a minimum-cart discount set about 20% above the average spend per customer over the
    /// last 28 days.
    /// </summary>
    private static void AddBasketSuggestion(
        DateTime analysisDate,
        IReadOnlyCollection<AssistantDailyRow> completedDays,
        decimal? discount,
        ICollection<StoreAssistantCampaignSuggestion> suggestions)
    {
        if (discount is null)
        {
            return;
        }

        // Customers are summed as decimal so the division below keeps fractions. The offer needs
        // ten sales days, 50 customers and positive sales in the window.
        var days = completedDays.Where(row => row.Date.Date >= analysisDate.Date.AddDays(-28)).ToArray();
        var customers = days.Sum(row => (decimal)row.CustomerCount);
        var sales = days.Sum(row => row.NetSales);
        if (days.Length < MinimumBasketDays || customers < 50 || sales <= 0)
        {
            return;
        }

        var averageBasket = sales / customers;
        // An average basket below 2 ends the detector without a suggestion.
        if (averageBasket < 2)
        {
            return;
        }

        // The threshold is 1.2 times the average, rounded up to a whole unit under 20 and to a
        // multiple of 5 from 20 up. For example, 12.40 becomes 14.88 and then 15, while 23.00
        // becomes 27.60 and then 30.
        var threshold = RoundUp(averageBasket * 1.2m, averageBasket < 20m ? 1m : 5m);
        suggestions.Add(new StoreAssistantCampaignSuggestion
        {
            Order = 40,
            Key = "basket-growth",
            Title = "Müştərini daha çox məhsul almağa həvəsləndir",
            Summary = $"Müştərilər bir alışda orta hesabla {Money(averageBasket)} xərcləyir. {Money(threshold)} və daha çox alış edənə kiçik endirim təklif edirik.",
            Reason = $"Alış məbləğini {Money(threshold)} həddinə çatdıran müştəriyə kiçik endirim vermək onu əlavə məhsul almağa həvəsləndirə bilər.",
            HowItWorks = $"Son {days.Length} tamamlanmış gündə müştərilərin orta hesabla nə qədər alış etdiyinə baxdıq. Təklif həddini bu məbləğdən bir qədər yuxarı qoyduq.",
            Recommendation = $"Alış məbləği {Money(threshold)} və daha çox olanda {discount:0.##}% endirim verilsin. Kampaniya 14 gün işləsin.",
            ExpectedBenefit = "Faydası: müştəri endirimə çatmaq üçün ehtiyacı olan əlavə məhsulu da eyni alışda götürə bilər.",
            EvidenceLabel = $"Son 28 gündə {days.Length} tamamlanmış gün və {customers:0} müştəri",
            Tone = "success",
            SampleDays = days.Length,
            CampaignName = $"{Money(threshold)} və yuxarı alış kampaniyası",
            CampaignDescription = $"Müştərini alış məbləğini {Money(threshold)} həddinə çatdırmağa həvəsləndirmək üçün hazırlanıb.",
            TargetType = 1,
            DiscountType = 1,
            DiscountValue = discount.Value,
            MinimumCartAmount = Math.Round(threshold, 2),
            WeekDays = 127,
            DurationDays = 14
        });
    }

    /// <summary>
    /// Finds one hour that is weak across all days and proposes a daily 14-day discount for it; it
    /// needs at least 14 completed days.
    /// </summary>
    private static void AddGeneralQuietHourSuggestion(
        IReadOnlyCollection<AssistantDailyRow> completedDays,
        IReadOnlyCollection<AssistantHourlyRow> completedHours,
        decimal? discount,
        ICollection<StoreAssistantCampaignSuggestion> suggestions)
    {
        if (discount is null || completedDays.Count < 14)
        {
            return;
        }

        // An hour counts only if it had sales on at least half of the completed days, and on never
        // fewer than seven. Thirty days therefore require 15 occurrences.
        var minimumOccurrences = Math.Max(7, (int)Math.Ceiling(completedDays.Count * 0.5m));
        // The average divides the hour's total by all completed days, not just the days it
        // appeared on, so days with no sales in that hour count as zero.
        var hourAverages = completedHours
            .GroupBy(row => row.Hour)
            .Select(group => new HourAverage(
                group.Key,
                group.Select(row => row.Date.Date).Distinct().Count(),
                group.Sum(row => row.NetSales) / completedDays.Count))
            .Where(item => item.OccurrenceDays >= minimumOccurrences)
            .OrderBy(item => item.AverageSales)
            .ToArray();
        // At least four hours must qualify before the median and the weakest hour are compared.
        if (hourAverages.Length < 4)
        {
            return;
        }

        var benchmark = Median(hourAverages.Select(item => item.AverageSales));
        var weakest = hourAverages[0];
        // For example, a weakest hour of 30 against a median of 50 gives 0.40, which passes 0.25
        // and is reported as 40%.
        if (benchmark <= 0 || 1 - (weakest.AverageSales / benchmark) < MinimumWeakHourGap)
        {
            return;
        }

        var gap = Math.Round((1 - (weakest.AverageSales / benchmark)) * 100m, 0);
        suggestions.Add(new StoreAssistantCampaignSuggestion
        {
            Order = 60,
            Key = $"quiet-hour-{weakest.Hour}",
            Title = $"{HourRange(weakest.Hour)} arasında satışı artır",
            Summary = $"Bu saatlarda satış digər işlək saatlardan təxminən {gap:0}% az olur. Yalnız həmin vaxt üçün kiçik endirim təklif edirik.",
            Reason = $"Bu zəiflik {weakest.OccurrenceDays} tamamlanmış satış günündə təkrar görünüb.",
            HowItWorks = "Keçmiş tamamlanmış günlərdə hansı saatlarda satışın davamlı zəif qaldığına baxdıq. Bugünkü yarımçıq nəticəni hesaba qatmadıq.",
            Recommendation = $"{discount:0.##}% endirim hər gün yalnız {HourRange(weakest.Hour)} arasında, 14 gün işləsin.",
            ExpectedBenefit = "Faydası: bütün günün qiymətini dəyişmədən müştərini yalnız zəif saatda alış etməyə həvəsləndirir.",
            EvidenceLabel = $"Son 70 gündə {weakest.OccurrenceDays} tamamlanmış satış günü",
            Tone = "info",
            SampleDays = weakest.OccurrenceDays,
            CampaignName = $"{HourRange(weakest.Hour)} saat kampaniyası",
            CampaignDescription = $"{HourRange(weakest.Hour)} arasında zəif qalan satışı artırmaq üçün hazırlanıb.",
            TargetType = 1,
            DiscountType = 1,
            DiscountValue = discount.Value,
            WeekDays = 127,
            DurationDays = 14,
            DailyStartMinutes = weakest.Hour * 60,
            DailyEndMinutes = (weakest.Hour + 1) * 60,
            WeakAverageSales = Math.Round(weakest.AverageSales, 2),
            BenchmarkAverageSales = Math.Round(benchmark, 2)
        });
    }

    /// <summary>
    /// Returns the weekday's quietest hour, or null when fewer than three hours occur often enough
    /// or the quietest is less than 25% below that weekday's median hour. Each hour must appear on
    /// at least three of that weekday's dates, or on half of them if that is more, and averages
    /// divide by all those dates.
    /// </summary>
    private static HourAverage? FindQuietHourForWeekday(
        WeekdayAverage weakDay,
        IReadOnlyCollection<AssistantDailyRow> completedDays,
        IReadOnlyCollection<AssistantHourlyRow> completedHours)
    {
        var matchingDates = completedDays
            .Where(row => row.Date.DayOfWeek == weakDay.Day)
            .Select(row => row.Date.Date)
            .ToHashSet();
        var minimumOccurrences = Math.Max(3, (int)Math.Ceiling(matchingDates.Count * 0.5m));
        var hourAverages = completedHours
            .Where(row => matchingDates.Contains(row.Date.Date))
            .GroupBy(row => row.Hour)
            .Select(group => new HourAverage(
                group.Key,
                group.Select(row => row.Date.Date).Distinct().Count(),
                group.Sum(row => row.NetSales) / matchingDates.Count))
            .Where(item => item.OccurrenceDays >= minimumOccurrences)
            .OrderBy(item => item.AverageSales)
            .ToArray();
        if (hourAverages.Length < 3)
        {
            return null;
        }

        var benchmark = Median(hourAverages.Select(item => item.AverageSales));
        var weakest = hourAverages[0];
        return benchmark > 0 && 1 - (weakest.AverageSales / benchmark) >= MinimumWeakHourGap
            ? weakest
            : null;
    }

    /// <summary>
    /// Placeholder report with HasSuggestion false, no suggestion list assigned and a neutral tone;
    /// SampleDays carries how many completed days were found.
    /// </summary>
    private static StoreAssistantCampaignSuggestionReport NoSuggestion(
        StoreAssistantAnalyticsSnapshot snapshot,
        int sampleDays) => new()
    {
        AnalysisDate = snapshot.AnalysisDate,
        GeneratedAt = snapshot.GeneratedAt,
        CacheMinutes = CampaignCacheMinutes,
        HasSuggestion = false,
        SuggestionCount = 0,
        Title = "Sizə uyğun təklif hazırlamaq üçün bir az vaxt lazımdır",
        Summary = "Satış tarixçəsi kifayət etdikdə mağazanıza həqiqətən fayda verə biləcək kampaniyaları burada göstərəcəyik.",
        Reason = "Yanlış məsləhət verməmək üçün bugünkü yarımçıq satışa deyil, yalnız bitmiş günlərə baxırıq.",
        Recommendation = "Kifayət qədər satış günü toplandıqda burada başlamağa hazır bir neçə sadə seçim görünəcək.",
        EvidenceLabel = "Tamamlanmış satış günləri",
        Tone = "neutral",
        SampleDays = sampleDays
    };

    /// <summary>
    /// Sizes the discount from the margin. Below 5% there is no discount and so no suggestions;
    /// otherwise floor((margin − 3) / 4) is clamped to 1–5, so 5% gives 1, 15% gives 3, and 23% and
    /// above give 5.
    /// </summary>
    private static decimal? RecommendedDiscount(decimal marginPercent)
    {
        if (marginPercent < 5)
        {
            return null;
        }

        var raw = Math.Floor((marginPercent - 3m) / 4m);
        return Math.Clamp(raw, 1m, 5m);
    }

    /// <summary>
    /// Zero or negative sales give a 0% margin, which RecommendedDiscount treats as no discount.
    /// The result is rounded to two decimals.
    /// </summary>
    private static decimal MarginPercent(decimal profit, decimal sales)
        => sales <= 0 ? 0 : Math.Round((profit / sales) * 100m, 2);

    /// <summary>
    /// Rounds up to the next multiple of step and leaves exact multiples unchanged; 14.88 with step
    /// 1 gives 15.
    /// </summary>
    private static decimal RoundUp(decimal value, decimal step)
        => Math.Ceiling(value / step) * step;

    /// <summary>
    /// Returns 0 for an empty sequence, which every caller treats as a failed benchmark. An even
    /// count averages the two middle values, so 80, 100, 120 and 140 give 110.
    /// </summary>
    private static decimal Median(IEnumerable<decimal> source)
    {
        var values = source.OrderBy(value => value).ToArray();
        if (values.Length == 0)
        {
            return 0;
        }

        var middle = values.Length / 2;
        return values.Length % 2 == 1
            ? values[middle]
            : (values[middle - 1] + values[middle]) / 2m;
    }

    /// <summary>
    /// DayOfWeek numbers Sunday as 0; the shift makes Monday bit 0 through Sunday bit 6. Monday
    /// maps to 1, Sunday to 64, and 127 elsewhere means every day.
    /// </summary>
    private static int WeekDayMask(DayOfWeek day)
    {
        var mondayOffset = ((int)day + 6) % 7;
        return 1 << mondayOffset;
    }

    /// <summary>
    /// Formats a one-hour slot with an en dash; for example, 9 gives 09:00–10:00.
    /// </summary>
    private static string HourRange(int hour) => $"{hour:00}:00–{hour + 1:00}:00";
    /// <summary>
    /// Formats with two decimals and the Azerbaijani culture's grouping and decimal marks, then
    /// appends the currency suffix.
    /// </summary>
    private static string Money(decimal value)
        => value.ToString("N2", CultureInfo.GetCultureInfo("az-Latn-AZ")) + " AZN";

    /// <summary>
    /// Lower-case weekday names for use inside sentences; the fallback arm covers values outside
    /// the seven defined days.
    /// </summary>
    private static string DayName(DayOfWeek day) => day switch
    {
        DayOfWeek.Monday => "bazar ertəsi",
        DayOfWeek.Tuesday => "çərşənbə axşamı",
        DayOfWeek.Wednesday => "çərşənbə",
        DayOfWeek.Thursday => "cümə axşamı",
        DayOfWeek.Friday => "cümə",
        DayOfWeek.Saturday => "şənbə",
        DayOfWeek.Sunday => "bazar",
        _ => "həftə günü"
    };

    /// <summary>
    /// Capitalises only the first letter for titles and sentence starts. Every name DayName returns
    /// is non-empty, so value[0] always exists.
    /// </summary>
    private static string DayNameForSentence(DayOfWeek day)
    {
        var value = DayName(day);
        return char.ToUpperInvariant(value[0]) + value[1..];
    }

    /// <summary>
    /// A weekday's number of completed sales days and its average net sales over them.
    /// </summary>
    private sealed record WeekdayAverage(DayOfWeek Day, int SampleDays, decimal AverageSales);
    /// <summary>
    /// An hour, the number of distinct dates with sales in it, and its sales averaged over every
    /// date in scope.
    /// </summary>
    private sealed record HourAverage(int Hour, int OccurrenceDays, decimal AverageSales);
}

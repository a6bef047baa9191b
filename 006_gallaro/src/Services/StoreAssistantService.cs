/*
 * Builds the "bugun" (today) report: it fetches the store's cached analytics snapshot for one
 * database and date and sums that day's hourly rows, up to the snapshot's current hour, into one
 * total. The hours themselves go with it, in order, so the app can draw the day.
 */
namespace gallaro.Services;

public sealed class StoreAssistantService
{
    private readonly StoreAssistantAnalyticsDataService _analytics;

    public StoreAssistantService(StoreAssistantAnalyticsDataService analytics)
    {
        _analytics = analytics;
    }

    public async Task<StoreAssistantTodayReport> GetTodayAsync(
        string database,
        DateTime analysisDate,
        bool forceRefresh,
        CancellationToken cancellationToken)
    {
        var analytics = await _analytics.GetAsync(database, analysisDate, forceRefresh, cancellationToken);
        var hours = analytics.HourlyRows
            .Where(row => row.Date.Date == analytics.AnalysisDate.Date && row.Hour <= analytics.CurrentHour)
            .OrderBy(row => row.Hour)
            .ToArray();

        return new StoreAssistantTodayReport
        {
            AnalysisDate = analytics.AnalysisDate,
            GeneratedAt = analytics.GeneratedAt,
            CacheMinutes = StoreAssistantAnalyticsDataService.CacheDurationMinutes,
            CurrentHour = analytics.CurrentHour,
            Totals = hours.Aggregate(AssistantAggregate.Empty, (sum, row) => sum + row.ToAggregate()),
            Hours = hours
        };
    }
}

public sealed class StoreAssistantTodayReport
{
    public DateTime AnalysisDate { get; init; }

    public DateTimeOffset GeneratedAt { get; init; }

    public int CacheMinutes { get; init; }

    public int CurrentHour { get; init; }

    public AssistantAggregate Totals { get; init; } = AssistantAggregate.Empty;

    public IReadOnlyList<AssistantHourlyRow> Hours { get; init; } = Array.Empty<AssistantHourlyRow>();
}

/*
 * Builds an insights report by fetching a store's cached analytics for one database and date, then
 * passing that result's date, generation time, data start and daily and hourly rows to
 * StoreAssistantInsightsComposer.Build. The report, question and metric types are init-only
 * carriers for what Build returns.
 */
namespace gallaro.Services;

public sealed class StoreAssistantInsightsService
{
    private readonly StoreAssistantAnalyticsDataService _analytics;

    public StoreAssistantInsightsService(StoreAssistantAnalyticsDataService analytics)
    {
        _analytics = analytics;
    }

    public async Task<StoreAssistantInsightsReport> GetAsync(
        string database,
        DateTime analysisDate,
        bool forceRefresh,
        CancellationToken cancellationToken)
    {
        // The data service's own AnalysisDate, not the requested analysisDate, is what goes into
        // the report.
        var analytics = await _analytics.GetAsync(database, analysisDate, forceRefresh, cancellationToken);

        return StoreAssistantInsightsComposer.Build(
            analytics.AnalysisDate,
            analytics.GeneratedAt.LocalDateTime,
            analytics.DataFrom,
            analytics.DailyRows,
            analytics.HourlyRows);
    }
}

public sealed class StoreAssistantInsightsReport
{
    public DateTime AnalysisDate { get; init; }

    public DateTimeOffset GeneratedAt { get; init; }

    public DateTime DataFrom { get; init; }

    public DateTime DataTo { get; init; }

    public int CacheMinutes { get; init; }

    public int CurrentHour { get; init; }

    /// <summary>
    /// Defaults to an empty array, so readers get an empty list instead of null when no questions
    /// are set.
    /// </summary>
    public IReadOnlyList<StoreAssistantInsightQuestion> Questions { get; init; } = Array.Empty<StoreAssistantInsightQuestion>();
}

public sealed record StoreAssistantInsightQuestion
{
    public string Id { get; init; } = string.Empty;

    public string GroupId { get; init; } = string.Empty;

    public string Title { get; init; } = string.Empty;

    public string Headline { get; init; } = string.Empty;

    public string Answer { get; init; } = string.Empty;

    public string Note { get; init; } = string.Empty;

    /// <summary>
    /// Tone and Confidence keep these literal defaults whenever a question leaves them unset.
    /// </summary>
    public string Tone { get; init; } = "neutral";

    public string Confidence { get; init; } = "aşağı";

    public string ComparisonLabel { get; init; } = string.Empty;

    public bool IsRecommended { get; init; }

    public IReadOnlyList<StoreAssistantInsightMetric> Metrics { get; init; } = Array.Empty<StoreAssistantInsightMetric>();
}

public sealed class StoreAssistantInsightMetric
{
    public string Label { get; init; } = string.Empty;

    public string Value { get; init; } = string.Empty;
}

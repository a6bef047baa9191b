/*
 * Builds the questions report by fetching a store's cached analytics snapshot for one database and
 * date and passing it to StoreAssistantQuestionsComposer.Build, the same way
 * StoreAssistantInsightsService builds the ready-made questions. The report, question, metric and
 * item types are init-only carriers for what Build returns.
 */
namespace gallaro.Services;

public sealed class StoreAssistantQuestionsService
{
    private readonly StoreAssistantAnalyticsDataService _analytics;

    public StoreAssistantQuestionsService(StoreAssistantAnalyticsDataService analytics)
    {
        _analytics = analytics;
    }

    public async Task<StoreAssistantQuestionsReport> GetAsync(
        string database,
        DateTime analysisDate,
        bool forceRefresh,
        CancellationToken cancellationToken)
    {
        var analytics = await _analytics.GetAsync(database, analysisDate, forceRefresh, cancellationToken);
        return StoreAssistantQuestionsComposer.Build(analytics);
    }
}

public sealed class StoreAssistantQuestionsReport
{
    public DateTime AnalysisDate { get; init; }

    public DateTimeOffset GeneratedAt { get; init; }

    public int CacheMinutes { get; init; }

    public IReadOnlyList<StoreAssistantQuestion> Questions { get; init; } = Array.Empty<StoreAssistantQuestion>();
}

public sealed class StoreAssistantQuestion
{
    public string Id { get; init; } = string.Empty;

    public string GroupId { get; init; } = string.Empty;

    public string Title { get; init; } = string.Empty;

    public string Headline { get; init; } = string.Empty;

    public string Answer { get; init; } = string.Empty;

    public string Note { get; init; } = string.Empty;

    public string Tone { get; init; } = "neutral";

    public string PeriodLabel { get; init; } = string.Empty;

    /// <summary>
    /// Key of the app screen the card links to, and the caption of that link.
    /// </summary>
    public string? Action { get; init; }

    public string? ActionLabel { get; init; }

    public bool IsRecommended { get; init; }

    /// <summary>
    /// Set on cards that show profit, margin or loss, so the app can hide them from users without
    /// that permission.
    /// </summary>
    public bool RequiresProfitAmountPermission { get; init; }

    public IReadOnlyList<StoreAssistantQuestionMetric> Metrics { get; init; } = Array.Empty<StoreAssistantQuestionMetric>();

    public IReadOnlyList<StoreAssistantQuestionItem> Items { get; init; } = Array.Empty<StoreAssistantQuestionItem>();
}

public sealed class StoreAssistantQuestionMetric
{
    public string Label { get; init; } = string.Empty;

    public string Value { get; init; } = string.Empty;
}

public sealed class StoreAssistantQuestionItem
{
    public int Rank { get; init; }

    public string Title { get; init; } = string.Empty;

    public string Subtitle { get; init; } = string.Empty;

    public string Value { get; init; } = string.Empty;
}

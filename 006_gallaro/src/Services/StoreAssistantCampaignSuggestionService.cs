/*
 * Defines two immutable result shapes: a report and the campaign suggestions listed in its
 * Suggestions property. Both carry the same sample-size, weekday, daily-window and
 * weak-versus-benchmark sales fields, so each suggestion can be read without its report. Every
 * property is init-only, so values are fixed once the object initializer finishes.
 */
namespace gallaro.Services;

using System.Collections.Frozen;
using Dapper;

/// <summary>
/// Builds the campaign suggestion report from the store's cached analytics snapshot for one
/// database and date, through StoreAssistantCampaignSuggestionComposer.Build.
/// </summary>
public sealed class StoreAssistantCampaignSuggestionService
{
    private readonly StoreAssistantAnalyticsDataService _analytics;

    public StoreAssistantCampaignSuggestionService(StoreAssistantAnalyticsDataService analytics)
    {
        _analytics = analytics;
    }

    public async Task<StoreAssistantCampaignSuggestionReport> GetAsync(
        string database,
        DateTime analysisDate,
        bool forceRefresh,
        CancellationToken cancellationToken)
    {
        var analytics = await _analytics.GetAsync(database, analysisDate, forceRefresh, cancellationToken);
        return StoreAssistantCampaignSuggestionComposer.Build(analytics);
    }
}

public sealed class StoreAssistantCampaignSuggestionReport
{
    public DateTime AnalysisDate { get; init; }
    public DateTimeOffset GeneratedAt { get; init; }
    public int CacheMinutes { get; init; }
    /// <summary>
    /// HasSuggestion and SuggestionCount are set separately from Suggestions; nothing here keeps
    /// them consistent with the list.
    /// </summary>
    public bool HasSuggestion { get; init; }
    public int SuggestionCount { get; init; }
    public string Title { get; init; } = string.Empty;
    public string Summary { get; init; } = string.Empty;
    public string Reason { get; init; } = string.Empty;
    public string Recommendation { get; init; } = string.Empty;
    public string EvidenceLabel { get; init; } = string.Empty;
    public string Tone { get; init; } = "neutral";
    public int SampleDays { get; init; }
    public int WeekDays { get; init; }
    /// <summary>
    /// Both ends are nullable and set independently; nothing here checks that start comes before
    /// end.
    /// </summary>
    public int? DailyStartMinutes { get; init; }
    public int? DailyEndMinutes { get; init; }
    public decimal? WeakAverageSales { get; init; }
    public decimal? BenchmarkAverageSales { get; init; }
    /// <summary>
    /// Defaults to an empty array, so a report built without suggestions exposes an empty list
    /// rather than null.
    /// </summary>
    public IReadOnlyList<StoreAssistantCampaignSuggestion> Suggestions { get; init; } = Array.Empty<StoreAssistantCampaignSuggestion>();
}

public sealed class StoreAssistantCampaignSuggestion
{
    /// <summary>
    /// Internal, so only code in this assembly can read or set it, unlike the public members.
    /// </summary>
    internal int Order { get; init; }
    public string Key { get; init; } = string.Empty;
    public string Title { get; init; } = string.Empty;
    public string Summary { get; init; } = string.Empty;
    public string Reason { get; init; } = string.Empty;
    public string HowItWorks { get; init; } = string.Empty;
    public string Recommendation { get; init; } = string.Empty;
    public string ExpectedBenefit { get; init; } = string.Empty;
    public string EvidenceLabel { get; init; } = string.Empty;
    public string Tone { get; init; } = "neutral";
    public string CampaignName { get; init; } = string.Empty;
    public string CampaignDescription { get; init; } = string.Empty;
    public int TargetType { get; init; } = 1;
    public IReadOnlyList<string> TargetKeys { get; init; } = Array.Empty<string>();
    public int DiscountType { get; init; } = 1;
    public decimal DiscountValue { get; init; }
    /// <summary>
    /// These nullable minimums keep "unset" (null) distinct from an explicit zero.
    /// </summary>
    public decimal? MinimumQuantity { get; init; }
    public decimal? MinimumCartAmount { get; init; }
    public decimal? ProductQuantityLimit { get; init; }
    public int WeekDays { get; init; } = 127;
    public int DurationDays { get; init; } = 14;
    public int SampleDays { get; init; }
    public int? DailyStartMinutes { get; init; }
    public int? DailyEndMinutes { get; init; }
    public decimal? WeakAverageSales { get; init; }
    public decimal? BenchmarkAverageSales { get; init; }
}

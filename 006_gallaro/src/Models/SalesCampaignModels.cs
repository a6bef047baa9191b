/*
 * Data shapes for sales campaigns: summary and detail records that are read back, the save and
 * state-change requests, a cart calculation request with its per-line result, and an internal
 * record for each applied line. Every type uses init-only properties, so values are fixed once an
 * object is built. Strings default to empty and lists to an empty array, so consumers see no null
 * unless one is assigned explicitly. The nullable decimals and times are the only fields where
 * absence is its own value.
 */
using System.Collections.Generic;

namespace gallaro.Models
{
    /// <summary>
    /// Each coded byte (State, TargetType, DiscountType) is paired with a text field of its own, so
    /// the code and its label travel together.
    /// </summary>
    public class SalesCampaignSummary
    {
        public int Id { get; init; }
        public string Name { get; init; } = string.Empty;
        public string Description { get; init; } = string.Empty;
        public byte State { get; init; }
        public string CurrentState { get; init; } = string.Empty;
        public byte TargetType { get; init; }
        public string TargetTypeName { get; init; } = string.Empty;
        public int TargetCount { get; init; }
        public byte DiscountType { get; init; }
        public string DiscountTypeName { get; init; } = string.Empty;
        public decimal DiscountValue { get; init; }
        public decimal? MinimumQuantity { get; init; }
        public decimal? MinimumCartAmount { get; init; }
        public decimal? ProductQuantityLimit { get; init; }
        public System.DateTime StartsAt { get; init; }
        public System.DateTime EndsAt { get; init; }
        public byte WeekDays { get; init; }
        public System.TimeSpan? DailyStartTime { get; init; }
        public System.TimeSpan? DailyEndTime { get; init; }
        public int Priority { get; init; }
        /// <summary>
        /// RowVersion is carried as text, and SaveSalesCampaignRequest and
        /// SalesCampaignStateRequest take the same text back.
        /// </summary>
        public string RowVersion { get; init; } = string.Empty;
    }

    /// <summary>
    /// Adds the target key list to every summary field, so one detail object holds all that a
    /// summary does.
    /// </summary>
    public sealed class SalesCampaignDetail : SalesCampaignSummary
    {
        public IReadOnlyList<string> TargetKeys { get; init; } = System.Array.Empty<string>();
    }

    public sealed class SalesCampaignTargetOption
    {
        public string Key { get; init; } = string.Empty;
        public string Name { get; init; } = string.Empty;
        public string Detail { get; init; } = string.Empty;
    }

    /// <summary>
    /// Description and RowVersion are nullable here, unlike in the summary, so a request may omit
    /// them; UserId is optional as well.
    /// </summary>
    public sealed class SaveSalesCampaignRequest
    {
        public int Id { get; init; }
        public int? UserId { get; init; }
        public string Name { get; init; } = string.Empty;
        public string? Description { get; init; }
        public byte TargetType { get; init; }
        public byte DiscountType { get; init; }
        public decimal DiscountValue { get; init; }
        public decimal? MinimumQuantity { get; init; }
        public decimal? MinimumCartAmount { get; init; }
        public decimal? ProductQuantityLimit { get; init; }
        public System.DateTime StartsAt { get; init; }
        public System.DateTime EndsAt { get; init; }
        /// <summary>
        /// When a request leaves WeekDays out, it keeps this default of 127 rather than zero.
        /// </summary>
        public byte WeekDays { get; init; } = 127;
        public System.TimeSpan? DailyStartTime { get; init; }
        public System.TimeSpan? DailyEndTime { get; init; }
        public int Priority { get; init; }
        public string? RowVersion { get; init; }
        public IReadOnlyList<string> TargetKeys { get; init; } = System.Array.Empty<string>();
    }

    public sealed class SalesCampaignStateRequest
    {
        public int? UserId { get; init; }
        public string RowVersion { get; init; } = string.Empty;
    }

    public sealed class CalculateSalesCampaignRequest
    {
        public IReadOnlyList<CalculateSalesCampaignLineRequest> Lines { get; init; } = System.Array.Empty<CalculateSalesCampaignLineRequest>();
    }

    public sealed class CalculateSalesCampaignLineRequest
    {
        public int LineNo { get; init; }
        public int ProductId { get; init; }
        public decimal Quantity { get; init; }
        public decimal UnitPrice { get; init; }
        public decimal ManualDiscountPercent { get; init; }
    }

    public sealed class SalesCampaignCalculation
    {
        /// <summary>
        /// Each new calculation gets a fresh GUID written as 32 hex digits with no hyphens, unless
        /// a value is supplied at construction.
        /// </summary>
        public string QuoteId { get; init; } = System.Guid.NewGuid().ToString("N");
        /// <summary>
        /// Stamped with local server time, not UTC, at the moment the object is built.
        /// </summary>
        public System.DateTime CalculatedAt { get; init; } = System.DateTime.Now;
        public decimal OriginalCartAmount { get; init; }
        public decimal CampaignDiscount { get; init; }
        public decimal FinalCartAmount { get; init; }
        public int AppliedCampaignCount { get; init; }
        public IReadOnlyList<SalesCampaignCalculatedLine> Lines { get; init; } = System.Array.Empty<SalesCampaignCalculatedLine>();
    }

    /// <summary>
    /// The three limit fields are nullable, so a line can report that no limit exists, which
    /// differs from a limit of zero.
    /// </summary>
    public sealed class SalesCampaignCalculatedLine
    {
        public int LineNo { get; init; }
        public int ProductId { get; init; }
        public decimal Quantity { get; init; }
        public int? CampaignId { get; init; }
        public string CampaignName { get; init; } = string.Empty;
        public decimal CampaignQuantity { get; init; }
        public decimal RegularQuantity { get; init; }
        public decimal OriginalUnitPrice { get; init; }
        public decimal CampaignUnitPrice { get; init; }
        public decimal ManualDiscountedUnitPrice { get; init; }
        public decimal FinalLineTotal { get; init; }
        public decimal DiscountAmount { get; init; }
        public decimal? ProductQuantityLimit { get; init; }
        public decimal? PreviouslyUsedQuantity { get; init; }
        public decimal? RemainingProductLimit { get; init; }
        public bool Applied { get; init; }
        public string NotAppliedReason { get; init; } = string.Empty;
    }

    /// <summary>
    /// Internal, so it is visible only inside this assembly; OriginalApplicationId is the one
    /// optional link it carries.
    /// </summary>
    internal sealed class SalesCampaignApplicationLine
    {
        public int LineNo { get; init; }
        public int MovementId { get; init; }
        public long? OriginalApplicationId { get; init; }
        public int CampaignId { get; init; }
        public int ProductId { get; init; }
        public string ProductName { get; init; } = string.Empty;
        public string Barcode { get; init; } = string.Empty;
        public decimal Quantity { get; init; }
        public decimal OriginalUnitPrice { get; init; }
        public decimal CampaignUnitPrice { get; init; }
        public decimal DiscountAmount { get; init; }
    }
}

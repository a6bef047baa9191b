/*
 * Names the two print kinds and shapes the mobile print settings sent to clients: a snapshot
 * bundles an availability flag and message with the store profile, the templates and the printer
 * routes. Templates keep their layout as a raw JsonElement, so its structure is not checked here.
 */
using System.Text.Json;

namespace gallaro.Models;

public static class MobilePrintKinds
{
    public const string Receipt = "Receipt";
    public const string BarcodeLabel = "BarcodeLabel";

    /// <summary>
    /// Ordinal, case-sensitive comparison, so "receipt" or null returns false.
    /// </summary>
    public static bool IsTemplateType(string value)
        => string.Equals(value, Receipt, StringComparison.Ordinal)
            || string.Equals(value, BarcodeLabel, StringComparison.Ordinal);

    /// <summary>
    /// Accepts exactly the same two values.
    /// </summary>
    public static bool IsPurpose(string value) => IsTemplateType(value);
}

public sealed record MobilePrintSettingsSnapshot(
    bool Available,
    string Message,
    MobilePrintBusinessProfile BusinessProfile,
    IReadOnlyList<MobilePrintTemplate> Templates,
    IReadOnlyList<MobilePrinterRoute> Routes);

public sealed record MobilePrintBusinessProfile(
    string StoreName,
    string Address,
    string Phone1,
    string Phone2,
    string TaxId,
    string Footer,
    int Version,
    DateTime UpdatedAt);

public sealed record MobilePrintTemplate(
    Guid TemplateId,
    string TemplateType,
    string Name,
    JsonElement Configuration,
    bool IsDefault,
    bool IsSystem,
    bool IsActive,
    int SortOrder,
    int Version,
    DateTime UpdatedAt);

/*
 * Maps a loosely formatted payment type string to one of two fixed kinds. Each kind carries a
 * movement type code, a settings column name and an income flag.
 */
namespace gallaro.Services;

internal sealed class CustomerPaymentKind
{
    private CustomerPaymentKind(string type, int movementType, string settingsColumn, bool isIncome)
    {
        Type = type;
        MovementType = movementType;
        SettingsColumn = settingsColumn;
        IsIncome = isIncome;
    }

    public string Type { get; }
    public int MovementType { get; }
    public string SettingsColumn { get; }
    public bool IsIncome { get; }

    /// <summary>
    /// Input is trimmed and lowercased first, so " Medaxil " matches. Null or any other text
    /// returns null.
    /// </summary>
    public static CustomerPaymentKind? From(string? type)
        => type?.Trim().ToLowerInvariant() switch
        {
            "medaxil" => new CustomerPaymentKind("medaxil", 1009, "medaxilno", true),
            "mexaric" => new CustomerPaymentKind("mexaric", 1010, "mexaricno", false),
            _ => null
        };
}

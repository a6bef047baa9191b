/*
 * Exposes the mobile permission list plus helpers for building SQL over permission columns and
 * reading their raw values. QuoteName brackets an identifier and doubles any closing bracket, so
 * "a]b" becomes "[a]]b]".
 */
using System.Globalization;
using Dapper;
using Microsoft.Extensions.Caching.Memory;
using Microsoft.Extensions.Primitives;

namespace gallaro.Services;

public static class MobilePermissionCatalog
{
    public static IReadOnlyList<PermissionDefinition> All => PermissionCatalog.Mobile;

    public static string QuoteName(string value)
        => "[" + value.Replace("]", "]]", StringComparison.Ordinal) + "]";

    /// <summary>
    /// Null is false and numeric types are true when nonzero. Other values become trimmed invariant
    /// text, tried first as a bool, then as an integer, then against a fixed word list; anything
    /// else is false. For example, " 2 " becomes "2", parses as 2 and gives true, while "1.5" fails
    /// the integer parse and gives false.
    /// </summary>
    public static bool ToBool(object? value)
    {
        if (value is null)
            return false;

        if (value is bool b)
            return b;

        if (value is byte bt)
            return bt != 0;

        if (value is short sh)
            return sh != 0;

        if (value is int i)
            return i != 0;

        if (value is long l)
            return l != 0;

        if (value is decimal d)
            return d != 0M;

        if (value is double dd)
            return Math.Abs(dd) > double.Epsilon;

        var text = Convert.ToString(value, CultureInfo.InvariantCulture)?.Trim();
        if (string.IsNullOrEmpty(text))
            return false;

        if (bool.TryParse(text, out var parsedBool))
            return parsedBool;

        if (int.TryParse(text, NumberStyles.Integer, CultureInfo.InvariantCulture, out var parsedInt))
            return parsedInt != 0;

        return text.ToLowerInvariant() switch
        {
            "yes" or "var" or "y" or "he" or "ha" or "on" or "aktiv" => true,
            _ => false
        };
    }
}

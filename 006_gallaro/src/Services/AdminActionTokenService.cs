/*
 * Issues and checks admin action tokens that bind a database name and a user id to a 24-hour
 * expiry. Issue builds the text "database|userId|expiry" and encrypts it with a Data Protection
 * protector. TryValidate decrypts the token, splits it and checks all three parts. Both methods
 * normalize the database name the same way, so they agree on it.
 */
using Microsoft.AspNetCore.DataProtection;

namespace gallaro.Services;

public sealed class AdminActionTokenService
{
    private readonly IDataProtector _protector;

    public AdminActionTokenService(IDataProtectionProvider provider)
    {
        // The purpose string isolates these tokens: a payload protected under any other purpose
        // cannot be unprotected here.
        _protector = provider.CreateProtector("SelviRo.Mobile.AdminActions.v1");
    }

    public string? Issue(string? database, int userId)
    {
        if (string.IsNullOrWhiteSpace(database) || userId <= 0)
        {
            return null;
        }

        // The expiry is stored as Unix seconds, which TryValidate parses back as a long and
        // compares with the current UTC time.
        var expiresAt = DateTimeOffset.UtcNow.AddHours(24).ToUnixTimeSeconds();
        return _protector.Protect($"{Normalize(database)}|{userId}|{expiresAt}");
    }

    public bool IsValid(string? token, string? database)
        => TryValidate(token, database, out _);

    public bool TryValidate(string? token, string? database, out int userId)
    {
        userId = 0;
        if (string.IsNullOrWhiteSpace(token))
        {
            return false;
        }

        try
        {
            var payload = _protector.Unprotect(token);
            var parts = payload.Split('|');
            // The database comparison is ordinal after normalizing, so a token issued for " Shop "
            // validates for "shop". A token is still accepted at the exact expiry second.
            return parts.Length == 3
                && string.Equals(parts[0], Normalize(database), StringComparison.Ordinal)
                && int.TryParse(parts[1], out userId)
                && userId > 0
                && long.TryParse(parts[2], out var expiresAt)
                && DateTimeOffset.UtcNow.ToUnixTimeSeconds() <= expiresAt;
        }
        catch
        {
            // Unprotect throws on a tampered token or one protected under another key or purpose,
            // and every such failure becomes a plain false with userId 0.
            userId = 0;
            return false;
        }
    }

    private static string Normalize(string? value)
    {
        return (value ?? string.Empty).Trim().ToLowerInvariant();
    }
}

/*
 * Decides whether a mobile user may carry out a permission-guarded action on a named database.
 * AuthorizeAsync runs its checks in a fixed order: database name, token, active account, requested
 * permission, then its parent. It returns a Deny with a message at the first failure, or a Permit
 * carrying the user id taken from the token.
 */
using gallaro.Helper;
using Dapper;

namespace gallaro.Services;

public sealed record MobileActionAuthorizationResult(bool Allowed, int UserId, string Message)
{
    public static MobileActionAuthorizationResult Permit(int userId) =>
        new(true, userId, string.Empty);

    /// <summary>
    /// A denial always reports user id 0, so callers must check Allowed before trusting UserId.
    /// </summary>
    public static MobileActionAuthorizationResult Deny(string message) =>
        new(false, 0, message);
}

public sealed class MobileActionAuthorizationService
{
    public const string TokenHeaderName = "X-Admin-Action-Token";

    private readonly IDbConnectionFactory _connectionFactory;
    private readonly AdminActionTokenService _tokens;

    public MobileActionAuthorizationService(
        IDbConnectionFactory connectionFactory,
        AdminActionTokenService tokens)
    {
        _connectionFactory = connectionFactory;
        _tokens = tokens;
    }

    public async Task<MobileActionAuthorizationResult> AuthorizeAsync(
        string? database,
        string? token,
        string permissionCode)
    {
        if (string.IsNullOrWhiteSpace(database))
            return MobileActionAuthorizationResult.Deny("Verilenler bazasi adi teleb olunur.");

        // The token is checked against this database name, and the user id comes from the token,
        // never from the caller.
        if (!_tokens.TryValidate(token, database, out var userId))
            return MobileActionAuthorizationResult.Deny("Istifadeci girisi yenilenmelidir.");

        using var connection = _connectionFactory.CreateConnection(database);

        // ISNULL(aktiv, 1) counts a null flag as active, while a missing user row returns null,
        // which the check below denies.
        var isActive = await connection.ExecuteScalarAsync<bool?>(@"
SELECT TOP (1) CAST(ISNULL(aktiv, 1) AS bit)
FROM dbo.istifadeciler
WHERE id = @UserId;
", new { UserId = userId });

        if (isActive != true)
            return MobileActionAuthorizationResult.Deny("Istifadeci aktiv deyil.");

        var permissions = await MobilePermissionService.LoadMobilePermissionsAsync(connection, userId);
        var definition = PermissionCatalog.Find(permissionCode);
        // An unknown permission code is denied rather than thrown.
        if (definition is null || !IsAllowed(permissions, definition))
            return MobileActionAuthorizationResult.Deny("Bu silme emeliyyati ucun ayrica icazeniz yoxdur.");

        // The parent is checked only after the child passes, and a parent code absent from the
        // catalog also denies.
        if (!string.IsNullOrWhiteSpace(definition.ParentPermissionCode))
        {
            var parent = PermissionCatalog.Find(definition.ParentPermissionCode);
            if (parent is null || !IsAllowed(permissions, parent))
                return MobileActionAuthorizationResult.Deny("Bu melumati gormek ucun icazeniz yoxdur.");
        }

        return MobileActionAuthorizationResult.Permit(userId);
    }

    /// <summary>
    /// Reads as (Code present and true) or (DatabaseColumn present and true), so a grant stored
    /// under either key is enough.
    /// </summary>
    private static bool IsAllowed(
        IReadOnlyDictionary<string, bool> permissions,
        PermissionDefinition definition)
        => permissions.TryGetValue(definition.Code, out var allowed) && allowed
           || permissions.TryGetValue(definition.DatabaseColumn, out var legacyAllowed) && legacyAllowed;
}

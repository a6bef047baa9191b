/*
 * Picks the user id to record for an operation: a positive requested id is used only if that user
 * exists, while null, zero or a negative id falls back to the lowest-numbered user whose aktiv is
 * 1 or null.
 */
using System.Data;
using Dapper;

namespace gallaro.Helper;

internal static class OperationUserResolver
{
    public static async Task<int> ResolveAsync(
        IDbConnection connection,
        IDbTransaction? transaction,
        int? requestedId)
    {
        // Null becomes 0 so the SQL sees a plain number; an unknown positive id such as 7 finds no
        // row and yields 0, not the fallback user.
        var normalizedId = requestedId ?? 0;
        var resolvedId = await connection.ExecuteScalarAsync<int?>(@"
                SELECT TOP (1) id
                FROM dbo.istifadeciler
                WHERE (@RequestedId > 0 AND id = @RequestedId)
                   OR (@RequestedId <= 0 AND ISNULL(aktiv, 1) = 1)
                ORDER BY CASE WHEN id = @RequestedId THEN 0 ELSE 1 END, id;
            ",
            new
            {
                RequestedId = normalizedId
            },
            transaction);

        return resolvedId ?? 0;
    }
}

/*
 * Registers salespeople in the database chosen per call, using either a code the caller supplies
 * or the next value of a counter in dbo.Ayar. GetNextCodeAsync only previews the next code and
 * reserves nothing. CreateAsync runs inside one serializable transaction: it bumps the counter,
 * checks the code for duplicates under update locks, then inserts the row. Any failure rolls back
 * the whole transaction, so a counter bump never survives without its insert.
 */
using System.Globalization;
using gallaro.Helper;
using Dapper;

namespace gallaro.Services;

public sealed class SalesCampaignConflictException : Exception
{
    public SalesCampaignConflictException(string message)
        : base(message)
    {
    }
}

public sealed class SellerManagementService
{
    private readonly IDbConnectionFactory _connectionFactory;

    public SellerManagementService(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    /// <summary>
    /// Reads without locks or a transaction, so two callers can be shown the same code; only
    /// CreateAsync actually claims one. For example, a highest counter of 41 returns "42".
    /// </summary>
    public async Task<string> GetNextCodeAsync(string database)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        await EnsureSettingsTableAsync(connection);

        const string sql = """
            SELECT ISNULL(MAX(saticibaslamakod), 0) + 1
            FROM dbo.Ayar;
            """;

        var nextCode = await connection.ExecuteScalarAsync<decimal?>(sql);
        // MAX over an empty table is NULL, and ISNULL turns it into 0 + 1, so an empty Ayar still
        // yields "1".
        return FormatCode(nextCode ?? 1);
    }

    public async Task<SellerCreateResult> CreateAsync(string database, SellerCreateCommand command)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();

        // Serializable keeps the range locks taken by the reads below until commit or rollback, so
        // the counter update, duplicate check and insert act as one step against concurrent
        // creates.
        using var transaction = connection.BeginTransaction(System.Data.IsolationLevel.Serializable);
        try
        {
            // Manual codes are trimmed so they match the trimmed comparison in the duplicate
            // query.
            var code = command.AutoGenerateCode
                ? await AllocateNextCodeAsync(connection, transaction)
                : command.Code.Trim();

            // Stored barkod values are trimmed and NULL counts as empty, so a stored " 42 " blocks
            // "42". UPDLOCK and HOLDLOCK keep the scanned range locked, so no other transaction
            // can insert the same code before this one ends.
            const string duplicateSql = """
                SELECT COUNT(1)
                FROM dbo.saticilar WITH (UPDLOCK, HOLDLOCK)
                WHERE LTRIM(RTRIM(ISNULL(barkod, ''))) = @Code;
                """;

            var duplicateCount = await connection.ExecuteScalarAsync<int>(
                duplicateSql,
                new { Code = code },
                transaction);

            if (duplicateCount > 0)
            {
                throw new InvalidOperationException("Bu satıcı kodu artıq istifadə olunur.");
            }

            const string insertSql = """
                INSERT INTO dbo.saticilar
                (
                    saticiadsoyad,
                    barkod,
                    aktiv,
                    idmagaza,
                    qeydtarixi
                )
                VALUES
                (
                    @Name,
                    @Code,
                    @Active,
                    @StoreId,
                    GETDATE()
                );

                SELECT CONVERT(int, SCOPE_IDENTITY());
                """;

            var id = await connection.ExecuteScalarAsync<int>(
                insertSql,
                new
                {
                    command.Name,
                    Code = code,
                    command.Active,
                    command.StoreId
                },
                transaction);

            transaction.Commit();
            return new SellerCreateResult(id, code);
        }
        catch
        {
            // Also undoes the counter bump when the duplicate check or insert fails.
            transaction.Rollback();
            throw;
        }
    }

    private static async Task<string> AllocateNextCodeAsync(
        System.Data.IDbConnection connection,
        System.Data.IDbTransaction transaction)
    {
        // Passes the transaction because commands on a connection with an open transaction must be
        // enlisted in it.
        await EnsureSettingsTableAsync(connection, transaction);

        // Takes the row with the highest counter, with ties going to the lowest id, and locks it.
        // With rows (1, 10) and (2, 15), row 2 becomes 16 and the code is "16".
        const string stateSql = """
            SELECT TOP (1)
                id AS Id,
                ISNULL(saticibaslamakod, 0) AS CurrentCode
            FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK)
            ORDER BY saticibaslamakod DESC, id;
            """;

        var state = await connection.QuerySingleOrDefaultAsync<SellerCodeState>(
            stateSql,
            transaction: transaction);

        if (state is null)
        {
            throw new InvalidOperationException("Satıcı kod ayarı tapılmadı.");
        }

        var nextCode = state.CurrentCode + 1m;

        const string updateSql = """
            UPDATE dbo.Ayar
            SET saticibaslamakod = @NextCode
            WHERE id = @Id;
            """;

        await connection.ExecuteAsync(
            updateSql,
            new
            {
                state.Id,
                NextCode = nextCode
            },
            transaction);

        return FormatCode(nextCode);
    }

    private static async Task EnsureSettingsTableAsync(
        System.Data.IDbConnection connection,
        System.Data.IDbTransaction? transaction = null)
    {
        const string sql = """
            SELECT CASE WHEN OBJECT_ID(N'dbo.Ayar', N'U') IS NULL THEN 0 ELSE 1 END;
            """;

        var exists = await connection.ExecuteScalarAsync<int>(sql, transaction: transaction);
        if (exists == 0)
        {
            throw new InvalidOperationException("Satıcı kod ayarı tapılmadı.");
        }
    }

    /// <summary>
    /// Drops any fraction and prints invariant digits with no separators, so 42.9m gives "42" and
    /// 1000m gives "1000".
    /// </summary>
    private static string FormatCode(decimal value)
    {
        return decimal.Truncate(value).ToString("0", CultureInfo.InvariantCulture);
    }

    private sealed class SellerCodeState
    {
        public int Id { get; init; }
        public decimal CurrentCode { get; init; }
    }
}

public sealed record SellerCreateCommand(
    string Name,
    string Code,
    bool Active,
    int StoreId,
    bool AutoGenerateCode);

public sealed record SellerCreateResult(
    int Id,
    string Code);

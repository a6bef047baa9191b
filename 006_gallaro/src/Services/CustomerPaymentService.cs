/*
 * Reads and writes customer account payments in hereketler, where movement type 1009 stores its
 * amount in medaxil and 1010 stores it in mexaric. A customer's balance is always the sum of
 * mexaric minus medaxil over all of that customer's rows. Create and update each run inside one
 * transaction: validate the input, lock, check the references, read the balance with locks held,
 * write the row, then work out the balance after. Create can also dedupe retried requests through
 * an app lock and the stored request token. The overview reads the totals and one page of history
 * without a transaction.
 */
using System.Data;
using gallaro.Helper;
using Dapper;

namespace gallaro.Services;

public sealed class CustomerPaymentService
{
    private readonly IDbConnectionFactory _connectionFactory;

    public CustomerPaymentService(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    /// <summary>
    /// The customer must exist before anything else is read, and the summary and the page come from
    /// two separate unlocked queries. Example: page 0 with size 500 becomes page 1 with size 100 at
    /// offset 0.
    /// </summary>
    public async Task<CustomerPaymentOverview> GetOverviewAsync(
        string database,
        int customerId,
        string type,
        int page,
        int pageSize,
        CancellationToken cancellationToken)
    {
        var kind = CustomerPaymentKind.From(type)
            ?? throw new ArgumentException("Ödəniş tipi düzgün deyil.");
        // Ids of 1 and below are rejected here, and the existence query repeats id > 1, so account
        // 1 can never be listed.
        if (customerId <= 1)
        {
            throw new ArgumentException("Cari hesab seçilməyib.");
        }

        var effectivePage = Math.Max(1, page);
        // Example: a requested size of 5 becomes 20, and one of 250 becomes 100.
        var effectivePageSize = Math.Clamp(pageSize, 20, 100);
        using var connection = _connectionFactory.CreateConnection(database);

        var count = await connection.ExecuteScalarAsync<int>(new CommandDefinition(
            "SELECT COUNT(1) FROM dbo.cariler WHERE id = @CustomerId AND id > 1;",
            new { CustomerId = customerId },
            commandTimeout: 30,
            cancellationToken: cancellationToken));
        if (count == 0)
        {
            throw new KeyNotFoundException("Cari hesab tapılmadı.");
        }

        var summary = await GetMovementSummaryAsync(connection, customerId, cancellationToken);

        // Amount prefers gorunenmebleg, falling back to medaxil for income or mexaric otherwise.
        // COUNT(1) OVER () is evaluated before OFFSET, so every returned row carries the full
        // match count. Rows without saat sort by tarix1, and id breaks ties so paging is stable.
        const string sql = """
SELECT
    h.id,
    h.idcari AS CustomerId,
    h.idkassa AS CashRegisterId,
    h.idodeme AS PaymentTypeId,
    h.idistifadeci AS UserId,
    h.idherekettip AS MovementType,
    ISNULL(h.gorunenmebleg, CASE WHEN @IsIncome = 1 THEN h.medaxil ELSE h.mexaric END) AS Amount,
    ISNULL(h.nomre, '') AS DocumentNo,
    ISNULL(h.qeydler, '') AS Note,
    h.tarix1 AS OperationDate,
    h.saat AS OperationTime,
    ISNULL(k.kassaad, '') AS CashRegister,
    ISNULL(o.odemetip, '') AS PaymentType,
    ISNULL(i.istifadeci, '') AS UserName,
    COUNT(1) OVER () AS TotalCount
FROM dbo.hereketler h
LEFT JOIN dbo.kassalar k ON k.id = h.idkassa
LEFT JOIN dbo.odemetipler o ON o.id = h.idodeme
LEFT JOIN dbo.istifadeciler i ON i.id = h.idistifadeci
WHERE h.idcari = @CustomerId
  AND h.idherekettip = @MovementType
ORDER BY COALESCE(h.saat, h.tarix1) DESC, h.id DESC
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;
""";

        var rows = (await connection.QueryAsync<CustomerPaymentHistoryRow>(new CommandDefinition(
            sql,
            new
            {
                CustomerId = customerId,
                kind.MovementType,
                kind.IsIncome,
                Offset = (effectivePage - 1) * effectivePageSize,
                PageSize = effectivePageSize
            },
            commandTimeout: 30,
            cancellationToken: cancellationToken))).ToList();

        // A page past the last one returns no rows, so TotalCount is reported as 0 and HasMore as
        // false.
        var totalCount = rows.FirstOrDefault()?.TotalCount ?? 0;
        return new CustomerPaymentOverview
        {
            CustomerId = customerId,
            Type = kind.Type,
            Balance = summary.Balance,
            Summary = summary,
            Page = effectivePage,
            PageSize = effectivePageSize,
            TotalCount = totalCount,
            HasMore = effectivePage * effectivePageSize < totalCount,
            Items = rows
        };
    }

    /// <summary>
    /// Any exception inside the try rolls back the whole transaction and is rethrown, so a failed
    /// create leaves no row and no consumed document number.
    /// </summary>
    public async Task<CustomerPaymentMutationResult> CreateAsync(
        string database,
        CustomerPaymentCommand command,
        CancellationToken cancellationToken)
    {
        var kind = Validate(command);
        using var connection = _connectionFactory.CreateConnection(database);
        // The connection is opened explicitly because BeginTransaction needs an open connection.
        connection.Open();
        using var transaction = connection.BeginTransaction();

        try
        {
            // A blank ClientRequestId yields null, and then no duplicate check is done and qaimeno
            // is stored as null.
            var requestToken = NormalizeRequestToken(command.ClientRequestId);
            if (requestToken is not null)
            {
                // The app lock is keyed by the request token and owned by the transaction, so it
                // is released at commit or rollback. Concurrent retries of the same request
                // therefore wait here, and the lookup and the insert below cannot interleave. A
                // negative result means the lock was not granted within the 10 s wait, which is
                // shorter than the 15 s command timeout.
                var lockResult = await connection.ExecuteScalarAsync<int>(new CommandDefinition(
                    """
DECLARE @Result int;
EXEC @Result = sys.sp_getapplock
    @Resource = @Resource,
    @LockMode = 'Exclusive',
    @LockOwner = 'Transaction',
    @LockTimeout = 10000;
SELECT @Result;
""",
                    new { Resource = "mobile-cari-payment:" + requestToken },
                    transaction,
                    commandTimeout: 15,
                    cancellationToken: cancellationToken));
                if (lockResult < 0)
                {
                    throw new TimeoutException("Ödəniş yoxlaması tamamlanmadı. Yenidən yoxlayın.");
                }

                // The request token is stored in qaimeno at insert time, so a previous success
                // with this token is found here, limited to the two payment movement types.
                var existing = await connection.QuerySingleOrDefaultAsync<CustomerPaymentHistoryRow>(
                    new CommandDefinition(
                        """
SELECT TOP (1)
    id,
    idcari AS CustomerId,
    idkassa AS CashRegisterId,
    idodeme AS PaymentTypeId,
    idistifadeci AS UserId,
    idherekettip AS MovementType,
    ISNULL(gorunenmebleg, CASE WHEN idherekettip = 1009 THEN medaxil ELSE mexaric END) AS Amount,
    ISNULL(nomre, '') AS DocumentNo,
    ISNULL(qeydler, '') AS Note,
    tarix1 AS OperationDate,
    saat AS OperationTime
FROM dbo.hereketler WITH (UPDLOCK, HOLDLOCK)
WHERE qaimeno = @RequestToken AND idherekettip IN (1009, 1010);
""",
                        new { RequestToken = requestToken },
                        transaction,
                        commandTimeout: 30,
                        cancellationToken: cancellationToken));
                // A replay returns the stored row with IsDuplicate true, and the incoming amount
                // and fields are ignored. The before balance is rebuilt from the current balance:
                // a 1010 payment of 50 with a current balance of 200 reports 150 before and 200
                // after. The current balance can include movements made later.
                if (existing is not null)
                {
                    var currentBalance = await GetBalanceAsync(
                        connection,
                        transaction,
                        existing.CustomerId,
                        cancellationToken);
                    transaction.Commit();
                    var appliedDelta = existing.MovementType == 1010 ? existing.Amount : -existing.Amount;
                    return ToResult(existing, currentBalance - appliedDelta, currentBalance, true);
                }
            }

            // References are checked only after the duplicate check, so a replay succeeds even if
            // a referenced row has since been removed.
            var userId = await ValidateReferencesAsync(
                connection,
                transaction,
                command,
                cancellationToken);
            // The row locks stay until the transaction ends, so another locked balance read or
            // payment write for this customer waits and the before and after values cannot be
            // interleaved.
            var balanceBefore = await GetBalanceAsync(
                connection,
                transaction,
                command.CustomerId,
                cancellationToken,
                lockRows: true);
            // The counter increment is part of this transaction, so a rollback returns the number.
            var documentNo = await NextDocumentNoAsync(connection, transaction, kind, cancellationToken);
            // Without a client date the server's local time is used, not UTC.
            var operationDate = command.Date ?? DateTime.Now;

            // tarix1 and saat both get the full date and time and tarix2 gets only the date. nomre
            // holds the document number and qaimeno the request token. SCOPE_IDENTITY reads the id
            // produced by this insert, and the row is then selected back in the same batch.
            const string insertSql = """
INSERT INTO dbo.hereketler
(
    idherekettip, idkassa, idcari, idodeme, idistifadeci,
    tarix1, tarix2, saat, medaxil, mexaric, gorunenmebleg,
    nomre, qaimeno, qeydler
)
VALUES
(
    @MovementType, @CashRegisterId, @CustomerId, @PaymentTypeId, @UserId,
    @OperationDate, CONVERT(date, @OperationDate), @OperationDate,
    @Income, @Outcome, @Amount, @DocumentNo, @RequestToken, @Note
);

DECLARE @InsertedId int = CONVERT(int, SCOPE_IDENTITY());
SELECT
    id,
    idcari AS CustomerId,
    idkassa AS CashRegisterId,
    idodeme AS PaymentTypeId,
    idistifadeci AS UserId,
    idherekettip AS MovementType,
    ISNULL(gorunenmebleg, @Amount) AS Amount,
    ISNULL(nomre, '') AS DocumentNo,
    ISNULL(qeydler, '') AS Note,
    tarix1 AS OperationDate,
    saat AS OperationTime
FROM dbo.hereketler
WHERE id = @InsertedId;
""";

            var row = await connection.QuerySingleAsync<CustomerPaymentHistoryRow>(new CommandDefinition(
                insertSql,
                new
                {
                    kind.MovementType,
                    command.CashRegisterId,
                    command.CustomerId,
                    command.PaymentTypeId,
                    UserId = userId,
                    OperationDate = operationDate,
                    Income = kind.IsIncome ? command.Amount : decimal.Zero,
                    Outcome = kind.IsIncome ? decimal.Zero : command.Amount,
                    command.Amount,
                    DocumentNo = documentNo,
                    RequestToken = requestToken,
                    Note = Clean(command.Note, 250)
                },
                transaction,
                commandTimeout: 30,
                cancellationToken: cancellationToken));

            // Income lowers the balance and outcome raises it, matching mexaric minus medaxil.
            // Example: balance 100 with an income of 30 gives 70.
            var balanceAfter = balanceBefore + (kind.IsIncome ? -command.Amount : command.Amount);
            transaction.Commit();
            return ToResult(row, balanceBefore, balanceAfter, false);
        }
        catch
        {
            // Rolling back also releases the app lock and all row locks taken in the transaction.
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Only the cash register, payment type, user, date, amount and note change. Direction,
    /// customer, document number and request token stay as stored, and the same
    /// rollback-on-exception rule as create applies.
    /// </summary>
    public async Task<CustomerPaymentMutationResult> UpdateAsync(
        string database,
        int paymentId,
        CustomerPaymentCommand command,
        CancellationToken cancellationToken)
    {
        if (paymentId <= 0)
        {
            throw new ArgumentException("Ödəniş tapılmadı.");
        }

        var kind = Validate(command);
        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();

        try
        {
            // The payment row is locked before the checks, and only 1009 and 1010 rows qualify, so
            // other movement kinds can never be edited here.
            var existing = await connection.QuerySingleOrDefaultAsync<CustomerPaymentHistoryRow>(
                new CommandDefinition(
                    @"
SELECT
    id,
    idcari AS CustomerId,
    idkassa AS CashRegisterId,
    idodeme AS PaymentTypeId,
    idistifadeci AS UserId,
    idherekettip AS MovementType,
    ISNULL(gorunenmebleg, CASE WHEN idherekettip = 1009 THEN medaxil ELSE mexaric END) AS Amount,
    ISNULL(nomre, '') AS DocumentNo,
    ISNULL(qeydler, '') AS Note,
    tarix1 AS OperationDate,
    saat AS OperationTime
FROM dbo.hereketler WITH (UPDLOCK, HOLDLOCK)
WHERE id = @PaymentId AND idherekettip IN (1009, 1010);",
                    new { PaymentId = paymentId },
                    transaction,
                    commandTimeout: 30,
                    cancellationToken: cancellationToken));
            if (existing is null)
            {
                throw new KeyNotFoundException("Ödəniş tapılmadı.");
            }
            // A type that maps to the other direction is refused rather than turning a receipt
            // into a payment.
            if (existing.MovementType != kind.MovementType)
            {
                throw new ArgumentException("Ödəniş istiqaməti dəyişdirilə bilməz.");
            }
            // Moving a payment to another account is refused, so the balance arithmetic below only
            // ever concerns one customer.
            if (existing.CustomerId != command.CustomerId)
            {
                throw new ArgumentException("Ödəniş başqa cari hesaba keçirilə bilməz.");
            }

            var userId = await ValidateReferencesAsync(
                connection,
                transaction,
                command,
                cancellationToken);
            // This balance still includes the payment's old effect, which is taken out below.
            var balanceBefore = await GetBalanceAsync(
                connection,
                transaction,
                command.CustomerId,
                cancellationToken,
                lockRows: true);
            // Date falls back from the command to the stored tarix1 and then to the current local
            // time.
            var operationDate = command.Date ?? existing.OperationDate ?? DateTime.Now;

            const string sql = """
UPDATE dbo.hereketler
SET
    idkassa = @CashRegisterId,
    idodeme = @PaymentTypeId,
    idistifadeci = @UserId,
    tarix1 = @OperationDate,
    tarix2 = CONVERT(date, @OperationDate),
    saat = @OperationDate,
    medaxil = @Income,
    mexaric = @Outcome,
    gorunenmebleg = @Amount,
    qeydler = @Note
WHERE id = @PaymentId AND idherekettip = @MovementType;
""";

            var affected = await connection.ExecuteAsync(new CommandDefinition(
                sql,
                new
                {
                    PaymentId = paymentId,
                    kind.MovementType,
                    command.CashRegisterId,
                    command.PaymentTypeId,
                    UserId = userId,
                    OperationDate = operationDate,
                    Income = kind.IsIncome ? command.Amount : decimal.Zero,
                    Outcome = kind.IsIncome ? decimal.Zero : command.Amount,
                    command.Amount,
                    Note = Clean(command.Note, 250)
                },
                transaction,
                commandTimeout: 30,
                cancellationToken: cancellationToken));

            // Any count other than one throws into the catch, which rolls the update back.
            if (affected != 1)
            {
                throw new InvalidOperationException("Ödəniş dəyişdirilmədi. Əməliyyat geri qaytarıldı.");
            }

            var oldDelta = existing.MovementType == 1010 ? existing.Amount : -existing.Amount;
            var newDelta = kind.IsIncome ? -command.Amount : command.Amount;
            // Example: stored income 50 (old delta -50), new income 80 (new delta -80), balance
            // 300 before, so after = 300 + 50 - 80 = 270.
            var balanceAfter = balanceBefore - oldDelta + newDelta;
            transaction.Commit();

            // These assignments change only the returned object after commit. DocumentNo stays the
            // stored number.
            existing.CashRegisterId = command.CashRegisterId;
            existing.PaymentTypeId = command.PaymentTypeId;
            existing.UserId = userId;
            existing.Amount = command.Amount;
            existing.Note = Clean(command.Note, 250);
            existing.OperationDate = operationDate;
            existing.OperationTime = operationDate;
            return ToResult(existing, balanceBefore, balanceAfter, false);
        }
        catch
        {
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// The checks use only the command, with no database access, and run in a fixed order, so the
    /// first failing field decides the message.
    /// </summary>
    private static CustomerPaymentKind Validate(CustomerPaymentCommand command)
    {
        var kind = CustomerPaymentKind.From(command.Type)
            ?? throw new ArgumentException("Ödəniş tipi düzgün deyil.");
        if (command.CustomerId <= 1)
        {
            throw new ArgumentException("Cari hesab seçilməyib.");
        }
        if (command.CashRegisterId <= 0)
        {
            throw new ArgumentException("Kassa seçilməyib.");
        }
        if (command.PaymentTypeId <= 0)
        {
            throw new ArgumentException("Ödəniş tipi seçilməyib.");
        }
        if (command.Amount <= decimal.Zero)
        {
            throw new ArgumentException("Məbləğ sıfırdan böyük olmalıdır.");
        }

        return kind;
    }

    /// <summary>
    /// The user id comes from OperationUserResolver, and that resolved id, not command.UserId, is
    /// checked and stored. One query checks all four references, and any failure gives the same
    /// message without saying which one is missing.
    /// </summary>
    private static async Task<int> ValidateReferencesAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        CustomerPaymentCommand command,
        CancellationToken cancellationToken)
    {
        var userId = await OperationUserResolver.ResolveAsync(
            connection,
            transaction,
            command.UserId);

        const string sql = """
SELECT CASE WHEN
    EXISTS (SELECT 1 FROM dbo.cariler WHERE id = @CustomerId AND id > 1)
    AND EXISTS (SELECT 1 FROM dbo.kassalar WHERE id = @CashRegisterId)
    AND EXISTS (SELECT 1 FROM dbo.odemetipler WHERE id = @PaymentTypeId)
    AND EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = @UserId)
THEN 1 ELSE 0 END;
""";
        var valid = await connection.ExecuteScalarAsync<int>(new CommandDefinition(
            sql,
            new
            {
                command.CustomerId,
                command.CashRegisterId,
                command.PaymentTypeId,
                UserId = userId
            },
            transaction,
            commandTimeout: 30,
            cancellationToken: cancellationToken));
        if (valid != 1)
        {
            throw new ArgumentException("Cari hesab, kassa və ya ödəniş tipi tapılmadı.");
        }
        return userId;
    }

    /// <summary>
    /// The next number is read from the kind's counter column in Ayar under UPDLOCK and HOLDLOCK,
    /// written back and returned in one batch inside the caller's transaction, so concurrent
    /// creates get different numbers. Column names cannot be SQL parameters, so the column comes
    /// from kind.SettingsColumn by interpolation. Example: null becomes 1, and 41 becomes 42.
    /// </summary>
    private static async Task<string> NextDocumentNoAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        CustomerPaymentKind kind,
        CancellationToken cancellationToken)
    {
        var sql = $"""
DECLARE @NextNo numeric(18, 0);
SELECT @NextNo = ISNULL({kind.SettingsColumn}, 0) + 1
FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK);
UPDATE dbo.Ayar SET {kind.SettingsColumn} = @NextNo;
SELECT @NextNo;
""";
        var number = await connection.ExecuteScalarAsync<decimal>(new CommandDefinition(
            sql,
            transaction: transaction,
            commandTimeout: 30,
            cancellationToken: cancellationToken));
        // The "0" format gives whole-number text with no decimals or grouping, for example "42".
        return number.ToString("0");
    }

    /// <summary>
    /// All of the customer's movements count, not only payments. Null amounts count as zero, and a
    /// customer with no rows has balance 0. lockRows adds UPDLOCK and HOLDLOCK so the read rows
    /// stay locked until the transaction ends.
    /// </summary>
    private static async Task<decimal> GetBalanceAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        int customerId,
        CancellationToken cancellationToken,
        bool lockRows = false)
    {
        var lockHint = lockRows ? " WITH (UPDLOCK, HOLDLOCK)" : string.Empty;
        var sql = $"""
SELECT CAST(ISNULL(SUM(ISNULL(mexaric, 0) - ISNULL(medaxil, 0)), 0) AS decimal(18,2))
FROM dbo.hereketler{lockHint}
WHERE idcari = @CustomerId;
""";
        return await connection.ExecuteScalarAsync<decimal>(new CommandDefinition(
            sql,
            new { CustomerId = customerId },
            transaction,
            commandTimeout: 30,
            cancellationToken: cancellationToken));
    }

    /// <summary>
    /// This runs without a transaction or lock hints. Balance uses the same formula as
    /// GetBalanceAsync, and each other total sums one movement type over the column named in its
    /// CASE, as its alias shows.
    /// </summary>
    private static async Task<CustomerAccountMovementSummary> GetMovementSummaryAsync(
        IDbConnection connection,
        int customerId,
        CancellationToken cancellationToken)
    {
        const string sql = """
SELECT
    CAST(ISNULL(SUM(ISNULL(mexaric, 0) - ISNULL(medaxil, 0)), 0) AS decimal(18,2)) AS Balance,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1 THEN ISNULL(medaxil, 0) ELSE 0 END), 0) AS decimal(18,2)) AS Purchases,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1015 THEN ISNULL(mexaric, 0) ELSE 0 END), 0) AS decimal(18,2)) AS PurchaseReturns,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 2 THEN ISNULL(mexaric, 0) ELSE 0 END), 0) AS decimal(18,2)) AS Sales,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1016 THEN ISNULL(medaxil, 0) ELSE 0 END), 0) AS decimal(18,2)) AS SalesReturns,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1010 THEN ISNULL(mexaric, 0) ELSE 0 END), 0) AS decimal(18,2)) AS PaymentsMade,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1009 THEN ISNULL(medaxil, 0) ELSE 0 END), 0) AS decimal(18,2)) AS PaymentsReceived
FROM dbo.hereketler
WHERE idcari = @CustomerId;
""";
        return await connection.QuerySingleAsync<CustomerAccountMovementSummary>(new CommandDefinition(
            sql,
            new { CustomerId = customerId },
            commandTimeout: 30,
            cancellationToken: cancellationToken));
    }

    /// <summary>
    /// The token is trimmed. Blank input means no token, while anything over 64 characters or
    /// containing characters other than letters, digits, '-' and '_' throws. char.IsLetterOrDigit
    /// also accepts non-Latin letters. Example: " abc-1 " becomes "MOB-abc-1".
    /// </summary>
    private static string? NormalizeRequestToken(string? value)
    {
        var token = value?.Trim() ?? string.Empty;
        if (token.Length == 0)
        {
            return null;
        }

        if (token.Length > 64 ||
            token.Any(ch => !(char.IsLetterOrDigit(ch) || ch == '-' || ch == '_')))
        {
            throw new ArgumentException("Sorğu identifikatoru düzgün deyil.");
        }

        return "MOB-" + token;
    }

    /// <summary>
    /// Id, document number and amount come from the row, and both balances come from the caller,
    /// which computed them for a new, updated or replayed payment.
    /// </summary>
    private static CustomerPaymentMutationResult ToResult(
        CustomerPaymentHistoryRow row,
        decimal balanceBefore,
        decimal balanceAfter,
        bool isDuplicate)
    {
        return new CustomerPaymentMutationResult
        {
            Id = row.Id,
            DocumentNo = row.DocumentNo,
            Amount = row.Amount,
            BalanceBefore = balanceBefore,
            BalanceAfter = balanceAfter,
            IsDuplicate = isDuplicate
        };
    }

    /// <summary>
    /// Null becomes empty, and after trimming the text is cut to maxLength characters, so a
    /// 300-character note keeps its first 250.
    /// </summary>
    private static string Clean(string? value, int maxLength)
    {
        var trimmed = value?.Trim() ?? string.Empty;
        return trimmed.Length <= maxLength ? trimmed : trimmed[..maxLength];
    }
}

/// <summary>
/// Type is mapped through CustomerPaymentKind.From. UserId is nullable and passed to the user
/// resolver. ClientRequestId is the optional dedupe key and is used only by create.
/// </summary>
public sealed class CustomerPaymentCommand
{
    public string? Type { get; set; }
    public int CustomerId { get; set; }
    public int CashRegisterId { get; set; }
    public int PaymentTypeId { get; set; }
    public int? UserId { get; set; }
    public decimal Amount { get; set; }
    public DateTime? Date { get; set; }
    public string? Note { get; set; }
    public string? ClientRequestId { get; set; }
}

/// <summary>
/// Balance repeats Summary.Balance, and Page and PageSize hold the values after clamping, not the
/// ones requested.
/// </summary>
public sealed class CustomerPaymentOverview
{
    public int CustomerId { get; set; }
    public string Type { get; set; } = string.Empty;
    public decimal Balance { get; set; }
    public CustomerAccountMovementSummary Summary { get; set; } = new();
    public int Page { get; set; }
    public int PageSize { get; set; }
    public int TotalCount { get; set; }
    public bool HasMore { get; set; }
    public List<CustomerPaymentHistoryRow> Items { get; set; } = [];
}

public sealed class CustomerAccountMovementSummary
{
    public decimal Balance { get; set; }
    public decimal Purchases { get; set; }
    public decimal PurchaseReturns { get; set; }
    public decimal Sales { get; set; }
    public decimal SalesReturns { get; set; }
    public decimal PaymentsMade { get; set; }
    public decimal PaymentsReceived { get; set; }
}

/// <summary>
/// Shared by the history, lookup and insert queries. CashRegister, PaymentType, UserName and
/// TotalCount are filled only by the history query and keep their defaults elsewhere.
/// </summary>
public sealed class CustomerPaymentHistoryRow
{
    public int Id { get; set; }
    public int CustomerId { get; set; }
    public int CashRegisterId { get; set; }
    public int PaymentTypeId { get; set; }
    public int UserId { get; set; }
    public int MovementType { get; set; }
    public decimal Amount { get; set; }
    public string DocumentNo { get; set; } = string.Empty;
    public string Note { get; set; } = string.Empty;
    public string CashRegister { get; set; } = string.Empty;
    public string PaymentType { get; set; } = string.Empty;
    public string UserName { get; set; } = string.Empty;
    public DateTime? OperationDate { get; set; }
    public DateTime? OperationTime { get; set; }
    public int TotalCount { get; set; }
}

/// <summary>
/// IsDuplicate is true only when create found an earlier payment with the same request token.
/// </summary>
public sealed class CustomerPaymentMutationResult
{
    public int Id { get; set; }
    public string DocumentNo { get; set; } = string.Empty;
    public decimal Amount { get; set; }
    public decimal BalanceBefore { get; set; }
    public decimal BalanceAfter { get; set; }
    public bool IsDuplicate { get; set; }
}

/*
 * Manages time-limited sales campaigns stored in a per-request SQL Server database and prices
 * checkout baskets against them. Every public method opens its own connection with Open, apart
 * from the calculation and application overloads, which run on a caller's connection and
 * transaction. Edits and deletes use optimistic concurrency: the rowversion goes to the client as
 * Base64 and must come back unchanged. Each campaign has a header row plus rows in one target
 * table chosen by its target type. Publishing takes a database-wide application lock, then runs an
 * overlap check in SQL and C# before calling the publish procedure. Basket pricing sends lines to
 * a stored procedure, then compares each campaign price with the cashier's manual discount and
 * keeps the cheaper one.
 */
using System.Data;
using gallaro.Helper;
using gallaro.Models;
using Dapper;
using Microsoft.Data.SqlClient;

namespace gallaro.Services;

/// <summary>
/// Holds no mutable state apart from the injected factory, so concurrent calls share only the
/// static lookup tables below.
/// </summary>
public sealed class SalesCampaignService
{
    /// <summary>
    /// Every PublishAsync call requests this same sp_getapplock resource name, so publishes in one
    /// database run one at a time.
    /// </summary>
    private const string PublishLockResource = "SelviRo.SatisKampaniyasi.Publish";
    /// <summary>
    /// Builds a connection for the database name each method receives; Open expects it to be a
    /// SqlConnection.
    /// </summary>
    private readonly IDbConnectionFactory _connectionFactory;

    public SalesCampaignService(IDbConnectionFactory connectionFactory) =>
        _connectionFactory = connectionFactory;

    /// <summary>
    /// Returns Ready only when every table, view, procedure, table type and the quantity-limit
    /// column that the rest of this class uses exists.
    /// </summary>
    public async Task<SalesCampaignSystemStatus> GetSystemStatusAsync(string database)
    {
        await using var connection = Open(database);
        // OBJECT_ID types U, V and P check tables, views and procedures, TYPE_ID checks the table
        // types used for table-valued parameters, and COL_LENGTH returns NULL when the column is
        // missing.
        var ready = await connection.ExecuteScalarAsync<bool>("""
            SELECT CONVERT(bit, CASE WHEN
                OBJECT_ID(N'dbo.SatisKampaniyasi', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.SatisKampaniyaMehsul', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.SatisKampaniyaMehsulQrupu', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.SatisKampaniyaKateqoriya', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.SatisKampaniyaTedarukcu', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.SatisKampaniyaTedarukcuQrupu', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.SatisKampaniyaMarka', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi', N'U') IS NOT NULL
                AND OBJECT_ID(N'dbo.v_SatisKampaniyaCariVeziyyet', N'V') IS NOT NULL
                AND OBJECT_ID(N'dbo.v_SatisKampaniyaTetbiqHesabati', N'V') IS NOT NULL
                AND OBJECT_ID(N'dbo.p_SatisKampaniya_Yayinla', N'P') IS NOT NULL
                AND OBJECT_ID(N'dbo.p_SatisKampaniya_Dayandir', N'P') IS NOT NULL
                AND OBJECT_ID(N'dbo.p_SatisKampaniya_SebetiHesabla', N'P') IS NOT NULL
                AND OBJECT_ID(N'dbo.p_SatisKampaniya_TetbiqiYaddaSaxla', N'P') IS NOT NULL
                AND TYPE_ID(N'dbo.SatisKampaniyaSebetSetriType') IS NOT NULL
                AND TYPE_ID(N'dbo.SatisKampaniyaTetbiqSetriType') IS NOT NULL
                AND COL_LENGTH(N'dbo.SatisKampaniyasi', N'MehsulUzreMiqdarLimiti')
                    IS NOT NULL
                THEN 1 ELSE 0 END);
            """);
        // The message text is chosen only by the Ready flag; no detail about which object is
        // missing is returned.
        return new SalesCampaignSystemStatus
        {
            Ready = ready,
            Message = ready
                ? "Kampaniya sistemi bu şöbədə istifadəyə hazırdır."
                : "Bu şöbənin kampaniya sistemi hazır deyil. Masaüstü tətbiqdə verilənlər bazası yeniləmələrini (185 və 186) tamamlayın."
        };
    }

    /// <summary>
    /// Lists campaign summaries from the current-state view, optionally filtered by a name
    /// substring and a state keyword, newest updates first.
    /// </summary>
    public async Task<IReadOnlyList<SalesCampaignSummary>> ListAsync(
        string database,
        string? search,
        string? currentState)
    {
        await using var connection = Open(database);
        // Blank search or state values reach SQL as NULL and switch that filter off. The keywords
        // active, draft, stopped and expired map to Veziyyet values 1, 0 and 2 and to date checks
        // against SYSDATETIME; any other value is compared directly with the CariVeziyyet column.
        // 'expired' looks only at the end time, so a draft or stopped campaign whose end has
        // passed is listed too.
        var rows = await connection.QueryAsync<CampaignRow>("""
            SELECT Id, Ad AS Name, ISNULL(Aciqlama, N'') AS Description,
                   Veziyyet AS State, CariVeziyyet AS CurrentState,
                   HedefNovu AS TargetType, HedefNovuAdi AS TargetTypeName,
                   HedefSayi AS TargetCount, EndirimNovu AS DiscountType,
                   EndirimNovuAdi AS DiscountTypeName, EndirimDeyeri AS DiscountValue,
                   MinimumMiqdar AS MinimumQuantity,
                   MinimumSebetMeblegi AS MinimumCartAmount,
                   MehsulUzreMiqdarLimiti AS ProductQuantityLimit,
                   BaslamaVaxti AS StartsAt, BitmeVaxti AS EndsAt,
                   HefteninGunleri AS WeekDays,
                   GunBaslamaSaati AS DailyStartTime, GunBitmeSaati AS DailyEndTime,
                   Prioritet AS Priority, SetirVersiyasi AS RowVersionBytes
            FROM dbo.v_SatisKampaniyaCariVeziyyet
            WHERE (@Search IS NULL OR Ad LIKE N'%' + @Search + N'%')
              AND
              (
                  @CurrentState IS NULL
                  OR (@CurrentState = N'active'
                      AND Veziyyet = 1
                      AND BaslamaVaxti <= SYSDATETIME()
                      AND BitmeVaxti >= SYSDATETIME())
                  OR (@CurrentState = N'draft' AND Veziyyet = 0)
                  OR (@CurrentState = N'stopped' AND Veziyyet = 2)
                  OR (@CurrentState = N'expired' AND BitmeVaxti < SYSDATETIME())
                  OR (@CurrentState NOT IN
                      (N'active', N'draft', N'stopped', N'expired')
                      AND CariVeziyyet = @CurrentState)
              )
            ORDER BY Yenilendi DESC, Id DESC;
            """, new { Search = NullIfEmpty(search), CurrentState = NullIfEmpty(currentState) });
        // ToSummary also converts each rowversion to Base64 for later edits.
        return rows.Select(ToSummary).ToArray();
    }

    /// <summary>
    /// Loads one campaign with its target keys; returns null when no row has that id.
    /// </summary>
    public async Task<SalesCampaignDetail?> GetAsync(string database, int id)
    {
        await using var connection = Open(database);
        var row = await connection.QuerySingleOrDefaultAsync<CampaignRow>("""
            SELECT Id, Ad AS Name, ISNULL(Aciqlama, N'') AS Description,
                   Veziyyet AS State, CariVeziyyet AS CurrentState,
                   HedefNovu AS TargetType, HedefNovuAdi AS TargetTypeName,
                   HedefSayi AS TargetCount, EndirimNovu AS DiscountType,
                   EndirimNovuAdi AS DiscountTypeName, EndirimDeyeri AS DiscountValue,
                   MinimumMiqdar AS MinimumQuantity,
                   MinimumSebetMeblegi AS MinimumCartAmount,
                   MehsulUzreMiqdarLimiti AS ProductQuantityLimit,
                   BaslamaVaxti AS StartsAt, BitmeVaxti AS EndsAt,
                   HefteninGunleri AS WeekDays,
                   GunBaslamaSaati AS DailyStartTime, GunBitmeSaati AS DailyEndTime,
                   Prioritet AS Priority, SetirVersiyasi AS RowVersionBytes
            FROM dbo.v_SatisKampaniyaCariVeziyyet
            WHERE Id = @Id;
            """, new { Id = id });
        if (row is null) return null;
        // Keys are read on the same open connection, using the stored target type to choose the
        // table.
        var keys = await LoadTargetKeysAsync(connection, id, row.TargetType);
        var summary = ToSummary(row);
        return new SalesCampaignDetail
        {
            Id = summary.Id,
            Name = summary.Name,
            Description = summary.Description,
            State = summary.State,
            CurrentState = summary.CurrentState,
            TargetType = summary.TargetType,
            TargetTypeName = summary.TargetTypeName,
            TargetCount = summary.TargetCount,
            DiscountType = summary.DiscountType,
            DiscountTypeName = summary.DiscountTypeName,
            DiscountValue = summary.DiscountValue,
            MinimumQuantity = summary.MinimumQuantity,
            MinimumCartAmount = summary.MinimumCartAmount,
            ProductQuantityLimit = summary.ProductQuantityLimit,
            StartsAt = summary.StartsAt,
            EndsAt = summary.EndsAt,
            WeekDays = summary.WeekDays,
            DailyStartTime = summary.DailyStartTime,
            DailyEndTime = summary.DailyEndTime,
            Priority = summary.Priority,
            RowVersion = summary.RowVersion,
            TargetKeys = keys
        };
    }

    /// <summary>
    /// Supplies the pick list for the target selector of a given target type.
    /// </summary>
    public async Task<IReadOnlyList<SalesCampaignTargetOption>> GetTargetOptionsAsync(
        string database,
        byte targetType,
        string? search,
        int limit)
    {
        // Type 1 has no key table, so there is nothing to pick and no query runs.
        if (targetType == 1)
            return Array.Empty<SalesCampaignTargetOption>();
        var target = GetTarget(targetType);
        await using var connection = Open(database);
        // An empty search string makes each options query match every row. The limit is clamped to
        // 1..200, so 0 becomes 1 and 1000 becomes 200, which bounds the TOP clause.
        var rows = await connection.QueryAsync<SalesCampaignTargetOption>(target.OptionsSql, new
        {
            Search = (search ?? string.Empty).Trim(),
            Limit = Math.Clamp(limit, 1, 200)
        });
        return rows.ToArray();
    }

    /// <summary>
    /// Inserts a new campaign when Id is 0 or less, otherwise updates an existing one, replaces its
    /// target rows in the same transaction and returns the freshly read detail.
    /// </summary>
    public async Task<SalesCampaignDetail> SaveAsync(
        string database,
        SaveSalesCampaignRequest request)
    {
        // Validation runs before any connection is opened, so bad input never starts a
        // transaction.
        Validate(request);
        await using var connection = Open(database);
        await using var transaction = connection.BeginTransaction();
        try
        {
            int id;
            // New campaigns are always inserted with Veziyyet 0 (draft); only the publish
            // procedure changes that state.
            if (request.Id <= 0)
            {
                // SCOPE_IDENTITY returns the identity created by this batch, converted to int for
                // the new id.
                id = await connection.ExecuteScalarAsync<int>("""
                    INSERT INTO dbo.SatisKampaniyasi
                    (Ad, Aciqlama, Veziyyet, HedefNovu, EndirimNovu, EndirimDeyeri,
                     MinimumMiqdar, MinimumSebetMeblegi, MehsulUzreMiqdarLimiti,
                     BaslamaVaxti, BitmeVaxti, HefteninGunleri, GunBaslamaSaati,
                     GunBitmeSaati, Prioritet, YaradanIstifadeciId,
                     DeyisdirenIstifadeciId, Yaradildi, Yenilendi)
                    VALUES
                    (@Name, @Description, 0, @TargetType, @DiscountType, @DiscountValue,
                     @MinimumQuantity, @MinimumCartAmount, @ProductQuantityLimit,
                     @StartsAt, @EndsAt, @WeekDays, @DailyStartTime,
                     @DailyEndTime, @Priority, @UserId, @UserId,
                     SYSDATETIME(), SYSDATETIME());
                    SELECT CONVERT(int, SCOPE_IDENTITY());
                    """, HeaderParameters(request), transaction);
            }
            else
            {
                // DynamicParameters copies the anonymous header object's properties, and the id
                // and decoded rowversion are added on top.
                var parameters = new DynamicParameters(HeaderParameters(request));
                parameters.Add("Id", request.Id);
                // DecodeRowVersion throws ArgumentException for anything that is not 8 bytes of
                // Base64, before the UPDATE runs.
                parameters.Add("RowVersion", DecodeRowVersion(request.RowVersion));
                // The WHERE clause carries two rules: the row must still have the rowversion the
                // client read, and it must be a draft or stopped campaign (Veziyyet 0 or 2). If
                // either fails, zero rows are affected.
                var updated = await connection.ExecuteAsync("""
                    UPDATE dbo.SatisKampaniyasi
                    SET Ad = @Name, Aciqlama = @Description,
                        HedefNovu = @TargetType, EndirimNovu = @DiscountType,
                        EndirimDeyeri = @DiscountValue,
                        MinimumMiqdar = @MinimumQuantity,
                        MinimumSebetMeblegi = @MinimumCartAmount,
                        MehsulUzreMiqdarLimiti = @ProductQuantityLimit,
                        BaslamaVaxti = @StartsAt, BitmeVaxti = @EndsAt,
                        HefteninGunleri = @WeekDays,
                        GunBaslamaSaati = @DailyStartTime,
                        GunBitmeSaati = @DailyEndTime,
                        Prioritet = @Priority, DeyisdirenIstifadeciId = @UserId,
                        Yenilendi = SYSDATETIME()
                    WHERE Id = @Id AND SetirVersiyasi = @RowVersion
                      AND Veziyyet IN (0, 2);
                    """, parameters, transaction);
                // Zero affected rows means someone else saved first or the campaign is active; the
                // conflict exception leaves the catch block to roll back.
                if (updated != 1)
                    throw new SalesCampaignConflictException(
                        "Kampaniya başqa cihazda dəyişib və ya aktivdir. Siyahını yeniləyin.");
                id = request.Id;
                // Every target table is cleared, not only the current type's, so changing the
                // target type leaves no rows in the old table.
                await DeleteTargetsAsync(connection, transaction, id);
            }
            // Runs for both insert and update. An ArgumentException thrown here for a bad key
            // still rolls back the header write.
            await InsertTargetsAsync(
                connection,
                transaction,
                id,
                request.TargetType,
                request.TargetKeys);
            // Committed before re-reading, because GetAsync opens a separate connection that would
            // not see uncommitted rows.
            transaction.Commit();
            // The re-read returns the new rowversion and the view's computed fields, such as the
            // current state and target count.
            var saved = await GetAsync(database, id);
            return saved ?? throw new InvalidOperationException(
                "Kampaniya saxlanıldıqdan sonra tapılmadı.");
        }
        catch
        {
            // A committed transaction has no connection left and must not be rolled back.
            if (transaction.Connection is not null)
                transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Publishes a campaign after making sure no other active campaign targets a shared product at
    /// an overlapping time.
    /// </summary>
    public async Task PublishAsync(
        string database,
        int id,
        SalesCampaignStateRequest request)
    {
        await using var connection = Open(database);
        await using var transaction = connection.BeginTransaction();
        try
        {
            // The lock is owned by the transaction, so it is released on commit or rollback. The
            // wait is capped at 10000 ms, and the procedure's return code is selected back.
            var lockResult = await connection.ExecuteScalarAsync<int>("""
                DECLARE @Result int;
                EXEC @Result = sys.sp_getapplock
                    @Resource = @Resource, @LockMode = N'Exclusive',
                    @LockOwner = N'Transaction', @LockTimeout = 10000;
                SELECT @Result;
                """, new { Resource = PublishLockResource }, transaction);
            // sp_getapplock returns a negative code when the lock was not granted, for example on
            // timeout, so a concurrent publish is reported as a conflict.
            if (lockResult < 0)
                throw new SalesCampaignConflictException(
                    "Başqa kampaniya hazırda yayımlanır. Bir neçə saniyə sonra yenidən yoxlayın.");
            // Checking under the lock stops two campaigns that overlap each other from both
            // passing the check and both becoming active.
            var overlaps = await FindOverlapsAsync(connection, transaction, id);
            if (overlaps.Count > 0)
                throw new SalesCampaignConflictException(
                    "Eyni məhsula və vaxta aid aktiv kampaniya var: " +
                    string.Join(", ", overlaps));
            // The procedure gets the campaign id, user and decoded rowversion; any error it raises
            // passes through the catch and rolls back the lock and transaction.
            await connection.ExecuteAsync(
                "dbo.p_SatisKampaniya_Yayinla",
                new
                {
                    KampaniyaId = id,
                    IstifadeciId = request.UserId,
                    SetirVersiyasi = DecodeRowVersion(request.RowVersion)
                },
                transaction,
                commandType: CommandType.StoredProcedure);
            transaction.Commit();
        }
        catch
        {
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Stops a campaign through its stored procedure in a single call without an explicit
    /// transaction; the rowversion check is done by the procedure.
    /// </summary>
    public async Task StopAsync(
        string database,
        int id,
        SalesCampaignStateRequest request)
    {
        await using var connection = Open(database);
        await connection.ExecuteAsync(
            "dbo.p_SatisKampaniya_Dayandir",
            new
            {
                KampaniyaId = id,
                IstifadeciId = request.UserId,
                SetirVersiyasi = DecodeRowVersion(request.RowVersion)
            },
            commandType: CommandType.StoredProcedure);
    }

    /// <summary>
    /// Deletes a campaign and its target rows only when it is a draft that has not ended and the
    /// rowversion still matches.
    /// </summary>
    public async Task DeleteAsync(string database, int id, string rowVersion)
    {
        await using var connection = Open(database);
        await using var transaction = connection.BeginTransaction();
        try
        {
            // Target rows are removed first inside the transaction; if the header delete then
            // affects no row, the rollback restores them.
            await DeleteTargetsAsync(connection, transaction, id);
            // Veziyyet = 0 and a future BitmeVaxti limit deletion to drafts that have not expired;
            // active, stopped or expired campaigns stay.
            var deleted = await connection.ExecuteAsync("""
                DELETE FROM dbo.SatisKampaniyasi
                WHERE Id = @Id AND SetirVersiyasi = @RowVersion
                  AND Veziyyet = 0 AND BitmeVaxti > SYSDATETIME();
                """, new { Id = id, RowVersion = DecodeRowVersion(rowVersion) }, transaction);
            if (deleted != 1)
                throw new SalesCampaignConflictException(
                    "Yalnız müddəti bitməmiş qaralama kampaniya silinə bilər.");
            transaction.Commit();
        }
        catch
        {
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Standalone basket pricing, run on a fresh connection with no transaction.
    /// </summary>
    public async Task<SalesCampaignCalculation> CalculateAsync(
        string database,
        CalculateSalesCampaignRequest request)
    {
        await using var connection = Open(database);
        return await CalculateAsync(connection, null, request.Lines);
    }

    /// <summary>
    /// Prices basket lines on a given connection and optional transaction, so a checkout can price
    /// inside its own sale transaction.
    /// </summary>
    public async Task<SalesCampaignCalculation> CalculateAsync(
        IDbConnection connection,
        IDbTransaction? transaction,
        IReadOnlyList<CalculateSalesCampaignLineRequest> requestLines)
    {
        // Validation runs before the empty check, so an oversized or malformed list throws rather
        // than returning an empty result.
        ValidateCalculation(requestLines);
        // An empty basket returns a default calculation without calling the procedure.
        if (requestLines.Count == 0) return new();
        var table = CreateBasketTable(requestLines);
        var parameters = new DynamicParameters();
        parameters.Add(
            "Setirler",
            table.AsTableValuedParameter("dbo.SatisKampaniyaSebetSetriType"));
        // HesablamaVaxti is passed as an explicit NULL of type datetime2; what NULL means is left
        // to the procedure.
        parameters.Add("HesablamaVaxti", null, DbType.DateTime2);
        // The procedure is limited to 20 seconds.
        using var result = await connection.QueryMultipleAsync(
            "dbo.p_SatisKampaniya_SebetiHesabla",
            parameters,
            transaction,
            commandTimeout: 20,
            commandType: CommandType.StoredProcedure);
        // The first result set holds one row per basket line with the campaign's split of
        // quantities and prices.
        var procLines = (await result.ReadAsync<CalculationProcedureLine>()).ToArray();
        // The second and third result sets are read and discarded so the reader has consumed every
        // result before it is disposed.
        await result.ReadAsync();
        await result.ReadAsync();
        // Line numbers are unique thanks to ValidateCalculation, so ToDictionary cannot throw
        // here; a line number the procedure returns that is not in the request would throw on
        // lookup.
        var requestByLine = requestLines.ToDictionary(line => line.LineNo);
        var lines = procLines.Select(procLine =>
        {
            var request = requestByLine[procLine.LineNo];
            // Manual price with the percent clamped to 0..100 and rounded to 4 decimals: a unit
            // price of 12.50 with 10% gives 12.50 × 90 / 100 = 11.2500.
            var manual = Round4(
                request.UnitPrice *
                (100 - ClampPercent(request.ManualDiscountPercent)) / 100);
            // The campaign is used only when the procedure found one with a positive campaign
            // quantity and its unit price is strictly below the manual price; on a tie the manual
            // discount wins.
            var useCampaign = procLine.CampaignId is not null &&
                procLine.CampaignQuantity > 0 && procLine.CampaignUnitPrice < manual;
            // When the campaign is not used, the whole quantity is treated as regular and priced
            // at the manual price.
            var campaignQuantity = useCampaign ? procLine.CampaignQuantity : 0;
            var regularQuantity = useCampaign
                ? procLine.RegularQuantity
                : procLine.Quantity;
            // Campaign example: quantity 5 split into 3 at 9.00 and 2 regular at 11.25 gives 27.00
            // + 22.50 = 49.5000. Without a campaign, 5 × 11.25 = 56.2500.
            var final = useCampaign
                ? Round4(campaignQuantity * procLine.CampaignUnitPrice +
                         regularQuantity * manual)
                : Round4(procLine.Quantity * manual);
            // The first message is used when a campaign was available but the manual price was at
            // least as low; the second when the procedure returned no usable campaign for the
            // line.
            var reason = useCampaign ? string.Empty
                : procLine.CampaignId is not null && procLine.CampaignQuantity > 0
                    ? "Əl ilə verilən endirim kampaniyadan daha sərfəlidir."
                    : "Məhsul, vaxt, minimum səbət/miqdar şərti uyğun deyil və ya limit bitib.";
            // For non-applied lines CampaignUnitPrice reports the manual price and DiscountAmount
            // is zero, so these fields always describe the price actually charged.
            return new SalesCampaignCalculatedLine
            {
                LineNo = procLine.LineNo,
                ProductId = procLine.ProductId,
                Quantity = procLine.Quantity,
                CampaignId = useCampaign ? procLine.CampaignId : null,
                CampaignName = useCampaign ? procLine.CampaignName : string.Empty,
                CampaignQuantity = campaignQuantity,
                RegularQuantity = regularQuantity,
                OriginalUnitPrice = procLine.OriginalUnitPrice,
                CampaignUnitPrice = useCampaign
                    ? procLine.CampaignUnitPrice : manual,
                ManualDiscountedUnitPrice = manual,
                FinalLineTotal = final,
                DiscountAmount = useCampaign
                    ? procLine.DiscountAmount : 0,
                ProductQuantityLimit = procLine.ProductQuantityLimit,
                PreviouslyUsedQuantity = procLine.PreviouslyUsedQuantity,
                RemainingProductLimit = procLine.RemainingProductLimit,
                Applied = useCampaign,
                NotAppliedReason = reason
            };
        }).ToArray();
        // OriginalCartAmount uses request prices before any discount. CampaignDiscount sums only
        // applied lines, FinalCartAmount sums every line total, all rounded to 2 decimals away
        // from zero, and AppliedCampaignCount counts distinct campaign ids on applied lines.
        return new SalesCampaignCalculation
        {
            Lines = lines,
            OriginalCartAmount = Round2(requestLines.Sum(
                line => line.Quantity * line.UnitPrice)),
            CampaignDiscount = Round2(lines.Where(line => line.Applied)
                .Sum(line => line.DiscountAmount)),
            FinalCartAmount = Round2(lines.Sum(line => line.FinalLineTotal)),
            AppliedCampaignCount = lines
                .Where(line => !(line.Applied == false || line.CampaignId == null))
                .Select(line => line.CampaignId!.Value)
                .Distinct()
                .Count()
        };
    }

    /// <summary>
    /// Records the campaigns applied to an invoice by calling the save procedure with a table of
    /// lines. It runs on the caller's connection and transaction, so the records commit or roll
    /// back with the sale.
    /// </summary>
    internal async Task SaveApplicationsAsync(
        IDbConnection connection,
        IDbTransaction? transaction,
        Guid idempotencyKey,
        int invoiceId,
        byte operationType,
        int? userId,
        IReadOnlyCollection<SalesCampaignApplicationLine> lines)
    {
        // Nothing is sent when no line used a campaign.
        if (lines.Count == 0) return;
        var table = CreateApplicationTable(lines);
        var parameters = new DynamicParameters();
        parameters.Add("IdempotencyKey", idempotencyKey);
        parameters.Add("QaimeId", invoiceId);
        // Kanal is always sent as 2 from this service.
        parameters.Add("Kanal", (byte)2);
        parameters.Add("EmeliyyatNovu", operationType);
        parameters.Add("IstifadeciId", userId);
        parameters.Add(
            "Setirler",
            table.AsTableValuedParameter("dbo.SatisKampaniyaTetbiqSetriType"));
        // The idempotency key is passed to the procedure with the invoice id and operation type;
        // this method does no duplicate check of its own.
        await connection.ExecuteAsync(
            "dbo.p_SatisKampaniya_TetbiqiYaddaSaxla",
            parameters,
            transaction,
            commandTimeout: 20,
            commandType: CommandType.StoredProcedure);
    }

    /// <summary>
    /// Creates and synchronously opens a SqlConnection; the caller owns it and disposes it with
    /// await using.
    /// </summary>
    private SqlConnection Open(string database)
    {
        // Table-valued parameters and BeginTransaction here need SqlClient, so any other
        // connection type fails fast with InvalidOperationException.
        var connection = _connectionFactory.CreateConnection(database) as SqlConnection
            ?? throw new InvalidOperationException("SQL Server bağlantısı yaradılmadı.");
        connection.Open();
        return connection;
    }

    /// <summary>
    /// Copies view columns to the summary. The 8-byte rowversion becomes Base64 text that clients
    /// must send back for save, publish, stop and delete.
    /// </summary>
    private static SalesCampaignSummary ToSummary(CampaignRow row) => new()
    {
        Id = row.Id,
        Name = row.Name,
        Description = row.Description,
        State = row.State,
        CurrentState = row.CurrentState,
        TargetType = row.TargetType,
        TargetTypeName = row.TargetTypeName,
        TargetCount = row.TargetCount,
        DiscountType = row.DiscountType,
        DiscountTypeName = row.DiscountTypeName,
        DiscountValue = row.DiscountValue,
        MinimumQuantity = row.MinimumQuantity,
        MinimumCartAmount = row.MinimumCartAmount,
        ProductQuantityLimit = row.ProductQuantityLimit,
        StartsAt = row.StartsAt,
        EndsAt = row.EndsAt,
        WeekDays = row.WeekDays,
        DailyStartTime = row.DailyStartTime,
        DailyEndTime = row.DailyEndTime,
        Priority = row.Priority,
        RowVersion = Convert.ToBase64String(row.RowVersionBytes)
    };

    /// <summary>
    /// Anonymous parameter object shared by INSERT and UPDATE; a blank description is stored as
    /// NULL.
    /// </summary>
    private static object HeaderParameters(SaveSalesCampaignRequest request) => new
    {
        request.Name,
        Description = NullIfEmpty(request.Description),
        request.TargetType,
        request.DiscountType,
        request.DiscountValue,
        request.MinimumQuantity,
        request.MinimumCartAmount,
        request.ProductQuantityLimit,
        request.StartsAt,
        request.EndsAt,
        request.WeekDays,
        request.DailyStartTime,
        request.DailyEndTime,
        request.Priority,
        request.UserId
    };

    /// <summary>
    /// Throws ArgumentException on the first rule the request breaks, checking in this order.
    /// </summary>
    private static void Validate(SaveSalesCampaignRequest request)
    {
        // The name must hold non-whitespace text and be at most 150 characters after trimming.
        if (string.IsNullOrWhiteSpace(request.Name) || request.Name.Trim().Length > 150)
            throw new ArgumentException("Kampaniyanın adını düzgün yazın.");
        // Target types run 1..7, matching type 1 plus the six entries in Targets.
        if (request.TargetType is < 1 or > 7)
            throw new ArgumentException("Kampaniyanın məhsul seçimini edin.");
        // Discount types run 1..3 and the value must be positive; type 1 is additionally capped at
        // 100 on the next line.
        if (request.DiscountType is < 1 or > 3 || request.DiscountValue <= 0)
            throw new ArgumentException("Endirim növünü və dəyərini düzgün yazın.");
        if (request.DiscountType == 1 && request.DiscountValue > 100)
            throw new ArgumentException("Faiz endirimi 100-dən böyük ola bilməz.");
        // The end must come strictly after the start.
        if (request.StartsAt >= request.EndsAt)
            throw new ArgumentException("Bitmə vaxtı başlama vaxtından sonra olmalıdır.");
        // Compared with the server's local clock, so a campaign cannot be saved already ended.
        if (request.EndsAt <= DateTime.Now)
            throw new ArgumentException("Kampaniyanın bitmə vaxtı gələcəkdə olmalıdır.");
        // WeekDays is the DayFlag bitmask: 1 is Monday only and 127 (1+2+4+8+16+32+64) is every
        // day, so 0 or anything above 127 is rejected.
        if (request.WeekDays == 0 || request.WeekDays > 127)
            throw new ArgumentException("Kampaniyanın işləyəcəyi günləri seçin.");
        // Daily start and end must be given together and must differ; an end earlier than the
        // start is allowed and means the window runs past midnight.
        if ((request.DailyStartTime is null) != (request.DailyEndTime is null) ||
            (request.DailyStartTime is not null &&
             request.DailyStartTime == request.DailyEndTime))
            throw new ArgumentException("Günlük saat aralığını tam və düzgün seçin.");
        // Minimum quantity, minimum cart amount and the per-product limit must each be greater
        // than zero.
        if (request.MinimumQuantity <= 0 || request.MinimumCartAmount <= 0 ||
            request.ProductQuantityLimit <= 0)
            throw new ArgumentException("Minimum və limit dəyərləri 0-dan böyük olmalıdır.");
        // Every type except 1 needs at least one key; InsertTargetsAsync checks again after
        // trimming blanks away.
        if (request.TargetType != 1 &&
            (request.TargetKeys is null || request.TargetKeys.Count == 0))
            throw new ArgumentException("Kampaniyaya aid ən azı bir seçim edin.");
        // Updates need a well-formed rowversion; the decoded bytes are thrown away here, and this
        // call only checks the format early.
        if (request.Id > 0)
            DecodeRowVersion(request.RowVersion);
    }

    /// <summary>
    /// Rejects baskets that the calculation cannot map back line by line.
    /// </summary>
    private static void ValidateCalculation(
        IReadOnlyList<CalculateSalesCampaignLineRequest> lines)
    {
        // Caps the basket at 500 lines, which bounds the table-valued parameter sent to the
        // procedure.
        if (lines.Count > 500)
            throw new ArgumentException("Bir səbətdə maksimum 500 sətir ola bilər.");
        // Line numbers, product ids and quantities must be positive, prices may be zero but not
        // negative, and manual percent must be within 0..100.
        if (lines.Any(line => line.LineNo <= 0 || line.ProductId <= 0 ||
            line.Quantity <= 0 || line.UnitPrice < 0 ||
            line.ManualDiscountPercent is < 0 or > 100))
            throw new ArgumentException("Səbətdə kampaniya üçün düzgün olmayan məlumat var.");
        // Line numbers must be unique because results are matched back to requests by line number.
        if (lines.Select(line => line.LineNo).Distinct().Count() != lines.Count)
            throw new ArgumentException("Səbətdə təkrarlanan sətir nömrəsi var.");
    }

    /// <summary>
    /// Reads a campaign's keys as strings from the table of its target type.
    /// </summary>
    private static async Task<IReadOnlyList<string>> LoadTargetKeysAsync(
        IDbConnection connection,
        int campaignId,
        byte targetType)
    {
        // Type 1 has no key table.
        if (targetType == 1) return Array.Empty<string>();
        var target = GetTarget(targetType);
        // Table and column come only from the static Targets map, never from input. Int ids are
        // converted to nvarchar so every type returns strings in the same form that
        // InsertTargetsAsync parses.
        var rows = await connection.QueryAsync<string>(
            $"SELECT CONVERT(nvarchar(100), {target.Column}) " +
            $"FROM {target.Table} WHERE KampaniyaId = @CampaignId;",
            new { CampaignId = campaignId });
        return rows.Select(value => value.Trim()).ToArray();
    }

    /// <summary>
    /// Clears a campaign's rows from all six target tables inside the given transaction.
    /// </summary>
    private static async Task DeleteTargetsAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        int campaignId)
    {
        // One DELETE per table, whether or not the table held rows.
        foreach (var table in TargetTables)
            await connection.ExecuteAsync(
                $"DELETE FROM {table} WHERE KampaniyaId = @CampaignId;",
                new { CampaignId = campaignId },
                transaction);
    }

    /// <summary>
    /// Parses, deduplicates and inserts a campaign's target keys into the table for its type.
    /// </summary>
    private static async Task InsertTargetsAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        int campaignId,
        byte targetType,
        IReadOnlyList<string> rawKeys)
    {
        // Type 1 stores nothing.
        if (targetType == 1) return;
        var descriptor = GetTarget(targetType);
        // Keys are trimmed, blanks dropped and duplicates removed ignoring case, so "ABC" and
        // "abc" become one row, keeping the first spelling.
        var keys = (rawKeys ?? Array.Empty<string>())
            .Select(key => key?.Trim() ?? string.Empty)
            .Where(key => key.Length > 0)
            .Distinct(StringComparer.OrdinalIgnoreCase)
            .ToArray();
        // A list of only blank keys passes Validate but is empty after filtering, so it is
        // rejected here.
        if (keys.Length == 0)
            throw new ArgumentException("Kampaniyaya aid ən azı bir seçim edin.");
        foreach (var raw in keys)
        {
            // Int target types need a positive integer ("12" passes, "0" or "x" throws); the
            // NVarChar brand type accepts text of up to 50 characters.
            object value = descriptor.Type == SqlDbType.Int
                ? int.TryParse(raw, out var parsed) && parsed > 0
                    ? parsed
                    : throw new ArgumentException("Kampaniya seçimi düzgün deyil.")
                : raw.Length <= 50
                    ? raw
                    : throw new ArgumentException("Marka adı çox uzundur.");
            // One INSERT per key on the same transaction, so any failure undoes the whole save.
            await connection.ExecuteAsync(
                $"INSERT INTO {descriptor.Table} (KampaniyaId, {descriptor.Column}) " +
                "VALUES (@CampaignId, @Value);",
                new { CampaignId = campaignId, Value = value },
                transaction);
        }
    }

    /// <summary>
    /// Returns the distinct names of other active campaigns that share at least one active product
    /// with the candidate and whose schedules overlap it.
    /// </summary>
    private static async Task<IReadOnlyList<string>> FindOverlapsAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        int campaignId)
    {
        // SQL does the coarse filter: other campaigns with Veziyyet 1 that have not ended and
        // whose date ranges overlap the candidate's, with at least one active product that both
        // campaigns target. Weekday and daily-hour checks follow in C#.
        var rows = await connection.QueryAsync<OverlapRow>(
            $"""
            SELECT k.Ad AS Name, k.BaslamaVaxti AS StartsAt,
                   k.BitmeVaxti AS EndsAt, k.HefteninGunleri AS WeekDays,
                   k.GunBaslamaSaati AS DailyStartTime,
                   k.GunBitmeSaati AS DailyEndTime,
                   c.BaslamaVaxti AS CandidateStartsAt,
                   c.BitmeVaxti AS CandidateEndsAt,
                   c.HefteninGunleri AS CandidateWeekDays,
                   c.GunBaslamaSaati AS CandidateDailyStartTime,
                   c.GunBitmeSaati AS CandidateDailyEndTime
            FROM dbo.SatisKampaniyasi c
            INNER JOIN dbo.v_SatisKampaniyaCariVeziyyet k
                ON k.Id <> c.Id AND k.Veziyyet = 1
            WHERE c.Id = @CampaignId
              AND k.BitmeVaxti > SYSDATETIME()
              AND k.BaslamaVaxti < c.BitmeVaxti
              AND k.BitmeVaxti > c.BaslamaVaxti
              AND EXISTS
              (
                  SELECT 1
                  FROM dbo.mehsul m
                  WHERE ISNULL(m.aktiv, 1) = 1
                    AND {CampaignTargetsProductSql("c")}
                    AND {CampaignTargetsProductSql("k")}
              );
            """,
            new { CampaignId = campaignId },
            transaction);
        // SchedulesOverlap keeps only the rows with a real shared time slot; names are
        // deduplicated ignoring case.
        return rows.Where(SchedulesOverlap)
            .Select(row => row.Name)
            .Distinct(StringComparer.CurrentCultureIgnoreCase)
            .ToArray();
    }

    /// <summary>
    /// Builds a SQL predicate that is true when the campaign under the given alias targets the
    /// product row aliased m. Type 1 matches every product, types 2–5 and 7 match on one product
    /// column, and type 6 matches through the supplier's group in dbo.cariler.
    /// </summary>
    private static string CampaignTargetsProductSql(string alias) => $"""
        (
          {alias}.HedefNovu = 1
          OR ({alias}.HedefNovu = 2 AND EXISTS
              (SELECT 1 FROM dbo.SatisKampaniyaMehsul h
               WHERE h.KampaniyaId = {alias}.Id AND h.MehsulId = m.id))
          OR ({alias}.HedefNovu = 3 AND EXISTS
              (SELECT 1 FROM dbo.SatisKampaniyaMehsulQrupu h
               WHERE h.KampaniyaId = {alias}.Id AND h.MehsulQrupuId = m.idqrub))
          OR ({alias}.HedefNovu = 4 AND EXISTS
              (SELECT 1 FROM dbo.SatisKampaniyaKateqoriya h
               WHERE h.KampaniyaId = {alias}.Id AND h.KateqoriyaId = m.idkateqoriya))
          OR ({alias}.HedefNovu = 5 AND EXISTS
              (SELECT 1 FROM dbo.SatisKampaniyaTedarukcu h
               WHERE h.KampaniyaId = {alias}.Id AND h.TedarukcuId = m.idtedaukcu))
          OR ({alias}.HedefNovu = 6 AND EXISTS
              (SELECT 1 FROM dbo.SatisKampaniyaTedarukcuQrupu h
               INNER JOIN dbo.cariler cr ON cr.idqrub = h.TedarukcuQrupuId
               WHERE h.KampaniyaId = {alias}.Id AND cr.id = m.idtedaukcu))
          OR ({alias}.HedefNovu = 7 AND EXISTS
              (SELECT 1 FROM dbo.SatisKampaniyaMarka h
               WHERE h.KampaniyaId = {alias}.Id AND h.Marka = m.marka))
        )
        """;

    /// <summary>
    /// Decides whether two schedules share a moment by testing each candidate day's daily windows,
    /// clipped to the shared date range.
    /// </summary>
    private static bool SchedulesOverlap(OverlapRow row)
    {
        // The shared range is the later start to the earlier end; when it is empty there can be
        // no overlap.
        var rangeStart = row.StartsAt > row.CandidateStartsAt
            ? row.StartsAt : row.CandidateStartsAt;
        var rangeEnd = row.EndsAt < row.CandidateEndsAt
            ? row.EndsAt : row.CandidateEndsAt;
        if (rangeStart >= rangeEnd)
            return false;

        // Starts one day early so a past-midnight window opened the day before is included. Stops
        // at the range end or after at most 10 days (from the day before up to nine days after the
        // start), which is enough to see every weekday while keeping the loop short.
        for (var day = rangeStart.Date.AddDays(-1);
             day <= rangeEnd.Date && day < rangeStart.Date.AddDays(10);
             day = day.AddDays(1))
        {
            // A window is tied to the day on which it starts; the other campaign's windows from
            // the day before, the same day and the day after are compared, so spill-over past
            // midnight is seen.
            var flag = DayFlag(day.DayOfWeek);
            if ((row.WeekDays & flag) != flag)
                continue;
            // Example: both campaigns run on Monday, one 09:00–12:00 and the other 11:00–14:00.
            // After clipping, 09:00 < 14:00 and 12:00 > 11:00, so they overlap.
            var first = DailyInterval(day, row.DailyStartTime, row.DailyEndTime);
            // Each window is cut to the shared range and its own campaign's dates, so a window
            // before the start or after the end does not count.
            var firstStart = Max(first.Start, Max(rangeStart, row.StartsAt));
            var firstEnd = Min(first.End, Min(rangeEnd, row.EndsAt));
            for (var offset = -1; offset <= 1; offset++)
            {
                var otherDay = day.AddDays(offset);
                var otherFlag = DayFlag(otherDay.DayOfWeek);
                if ((row.CandidateWeekDays & otherFlag) != otherFlag)
                    continue;
                var second = DailyInterval(
                    otherDay,
                    row.CandidateDailyStartTime,
                    row.CandidateDailyEndTime);
                var secondStart = Max(second.Start, Max(rangeStart, row.CandidateStartsAt));
                var secondEnd = Min(second.End, Min(rangeEnd, row.CandidateEndsAt));
                // Both clipped windows must be non-empty and must intersect as half-open
                // intervals; windows that only touch, such as one ending at 12:00 and one starting
                // at 12:00, do not overlap.
                if (firstStart < firstEnd && secondStart < secondEnd &&
                    firstStart < secondEnd && firstEnd > secondStart)
                    return true;
            }
        }
        return false;
    }

    /// <summary>
    /// Turns a daily time window into absolute times for a given day.
    /// </summary>
    private static (DateTime Start, DateTime End) DailyInterval(
        DateTime day,
        TimeSpan? start,
        TimeSpan? end)
    {
        // No start time means the campaign runs all day, from midnight to the next midnight.
        if (start is null) return (day, day.AddDays(1));
        // An end at or before the start wraps into the next day: 22:00–02:00 on day D becomes D
        // 22:00 to D+1 02:00.
        return start.Value < end!.Value
            ? (day.Add(start.Value), day.Add(end.Value))
            : (day.Add(start.Value), day.AddDays(1).Add(end.Value));
    }

    /// <summary>
    /// Same bit layout as the WeekDays mask that Validate checks, Monday 1 through Sunday 64.
    /// </summary>
    private static byte DayFlag(DayOfWeek day) => day switch
    {
        DayOfWeek.Monday => 1,
        DayOfWeek.Tuesday => 2,
        DayOfWeek.Wednesday => 4,
        DayOfWeek.Thursday => 8,
        DayOfWeek.Friday => 16,
        DayOfWeek.Saturday => 32,
        DayOfWeek.Sunday => 64,
        _ => 0
    };

    /// <summary>
    /// Fills the rows for the basket table-valued parameter.
    /// </summary>
    private static DataTable CreateBasketTable(
        IEnumerable<CalculateSalesCampaignLineRequest> lines)
    {
        var table = new DataTable();
        // Column order and types must match dbo.SatisKampaniyaSebetSetriType, because table-valued
        // parameters map by position.
        table.Columns.Add("SetirNo", typeof(int));
        table.Columns.Add("MehsulId", typeof(int));
        table.Columns.Add("Miqdar", typeof(decimal));
        table.Columns.Add("VahidQiymet", typeof(decimal));
        foreach (var line in lines)
            table.Rows.Add(line.LineNo, line.ProductId, line.Quantity, line.UnitPrice);
        return table;
    }

    /// <summary>
    /// Fills the rows for the application table-valued parameter.
    /// </summary>
    private static DataTable CreateApplicationTable(
        IEnumerable<SalesCampaignApplicationLine> lines)
    {
        var table = new DataTable();
        table.Columns.Add("SetirNo", typeof(int));
        table.Columns.Add("MalHereketId", typeof(int));
        table.Columns.Add("KampaniyaId", typeof(int));
        table.Columns.Add("MehsulId", typeof(int));
        table.Columns.Add("MehsulAdi", typeof(string));
        table.Columns.Add("Barkod", typeof(string));
        table.Columns.Add("Miqdar", typeof(decimal));
        table.Columns.Add("EsasVahidQiymet", typeof(decimal));
        table.Columns.Add("KampaniyaliVahidQiymet", typeof(decimal));
        table.Columns.Add("EndirimMeblegi", typeof(decimal));
        table.Columns.Add("OriginalTetbiqId", typeof(long));
        // A movement id of 0 or less and a missing original application id are sent as DBNull, so
        // these columns arrive as SQL NULL.
        foreach (var line in lines)
            table.Rows.Add(
                line.LineNo,
                line.MovementId > 0 ? line.MovementId : DBNull.Value,
                line.CampaignId,
                line.ProductId,
                line.ProductName,
                line.Barcode,
                line.Quantity,
                line.OriginalUnitPrice,
                line.CampaignUnitPrice,
                line.DiscountAmount,
                line.OriginalApplicationId.HasValue
                    ? line.OriginalApplicationId.Value
                    : DBNull.Value);
        return table;
    }

    /// <summary>
    /// Looks up target metadata; type 1 and unknown types are not in Targets, so callers handle
    /// type 1 before calling this.
    /// </summary>
    private static TargetDescriptor GetTarget(byte targetType) =>
        Targets.TryGetValue(targetType, out var target)
            ? target
            : throw new ArgumentException("Kampaniyanın məhsul seçimi düzgün deyil.");

    /// <summary>
    /// Turns the client's Base64 rowversion back into bytes and rejects anything that is not
    /// exactly 8 bytes.
    /// </summary>
    private static byte[] DecodeRowVersion(string? value)
    {
        try
        {
            // Null becomes an empty string, which decodes to zero bytes and is rejected below.
            var bytes = Convert.FromBase64String(value?.Trim() ?? string.Empty);
            // Bad Base64 raises FormatException, which is caught, so every invalid input ends with
            // the same ArgumentException.
            if (bytes.Length == 8) return bytes;
        }
        catch (FormatException)
        {
        }
        throw new ArgumentException("Kampaniyanın versiya məlumatı düzgün deyil.");
    }

    /// <summary>
    /// Trims a value and turns a null, empty or whitespace-only string into null.
    /// </summary>
    private static string? NullIfEmpty(string? value)
    {
        var trimmed = value?.Trim();
        return string.IsNullOrEmpty(trimmed) ? null : trimmed;
    }

    /// <summary>
    /// Keeps a percentage within 0..100.
    /// </summary>
    private static decimal ClampPercent(decimal value) =>
        Math.Min(100m, Math.Max(0m, value));

    /// <summary>
    /// Money totals use 2 decimals, with midpoints rounded away from zero: 0.125 becomes 0.13.
    /// </summary>
    private static decimal Round2(decimal value) =>
        Math.Round(value, 2, MidpointRounding.AwayFromZero);

    /// <summary>
    /// Unit prices and line totals keep 4 decimals before the cart totals are rounded to 2.
    /// </summary>
    private static decimal Round4(decimal value) =>
        Math.Round(value, 4, MidpointRounding.AwayFromZero);

    private static DateTime Max(DateTime first, DateTime second) =>
        first > second ? first : second;

    private static DateTime Min(DateTime first, DateTime second) =>
        first < second ? first : second;

    private static readonly IReadOnlyDictionary<byte, TargetDescriptor> Targets =
        new Dictionary<byte, TargetDescriptor>
        {
            [2] = new(
                "dbo.SatisKampaniyaMehsul",
                "MehsulId",
                SqlDbType.Int,
                """
                SELECT TOP (@Limit)
                    CONVERT(nvarchar(50), id) AS [Key],
                    LTRIM(RTRIM(ISNULL(mehsul, N''))) AS [Name],
                    CONCAT(ISNULL(NULLIF(LTRIM(RTRIM(kod)), N''), N'Kodsuz'), N' • ',
                           ISNULL(NULLIF(LTRIM(RTRIM(barkod)), N''), N'Barkodsuz')) AS Detail
                FROM dbo.mehsul
                WHERE ISNULL(aktiv, 1) = 1
                  AND (@Search = N'' OR mehsul LIKE N'%' + @Search + N'%'
                       OR barkod LIKE N'%' + @Search + N'%'
                       OR kod LIKE N'%' + @Search + N'%')
                ORDER BY mehsul, id;
                """),
            [3] = new(
                "dbo.SatisKampaniyaMehsulQrupu",
                "MehsulQrupuId",
                SqlDbType.Int,
                """
                SELECT TOP (@Limit) CONVERT(nvarchar(50), id) AS [Key],
                       LTRIM(RTRIM(ISNULL(qrubad, N''))) AS [Name],
                       N'Məhsul qrupu' AS Detail
                FROM dbo.mehsulqrub
                WHERE @Search = N'' OR qrubad LIKE N'%' + @Search + N'%'
                ORDER BY qrubad, id;
                """),
            [4] = new(
                "dbo.SatisKampaniyaKateqoriya",
                "KateqoriyaId",
                SqlDbType.Int,
                """
                SELECT TOP (@Limit) CONVERT(nvarchar(50), id) AS [Key],
                       LTRIM(RTRIM(ISNULL(kateqoriyad, N''))) AS [Name],
                       N'Kateqoriya' AS Detail
                FROM dbo.mehsulkateqroiya
                WHERE @Search = N'' OR kateqoriyad LIKE N'%' + @Search + N'%'
                ORDER BY kateqoriyad, id;
                """),
            [5] = new(
                "dbo.SatisKampaniyaTedarukcu",
                "TedarukcuId",
                SqlDbType.Int,
                """
                SELECT TOP (@Limit) CONVERT(nvarchar(50), id) AS [Key],
                       LTRIM(RTRIM(COALESCE(NULLIF(cariad, N''), NULLIF(firma, N''),
                           NULLIF(adsoyad, N''), NULLIF(kodu, N''), N'Adsız tədarükçü'))) AS [Name],
                       ISNULL(NULLIF(LTRIM(RTRIM(kodu)), N''), N'Tədarükçü') AS Detail
                FROM dbo.cariler
                WHERE id > 1 AND ISNULL(aktiv, 1) = 1
                  AND (@Search = N'' OR cariad LIKE N'%' + @Search + N'%'
                       OR firma LIKE N'%' + @Search + N'%'
                       OR adsoyad LIKE N'%' + @Search + N'%'
                       OR kodu LIKE N'%' + @Search + N'%')
                ORDER BY [Name], id;
                """),
            [6] = new(
                "dbo.SatisKampaniyaTedarukcuQrupu",
                "TedarukcuQrupuId",
                SqlDbType.Int,
                """
                SELECT TOP (@Limit) CONVERT(nvarchar(50), id) AS [Key],
                       LTRIM(RTRIM(ISNULL(qrubad, N''))) AS [Name],
                       N'Tədarükçü qrupu' AS Detail
                FROM dbo.cariqrublar
                WHERE @Search = N'' OR qrubad LIKE N'%' + @Search + N'%'
                ORDER BY qrubad, id;
                """),
            [7] = new(
                "dbo.SatisKampaniyaMarka",
                "Marka",
                SqlDbType.NVarChar,
                """
                SELECT TOP (@Limit) LTRIM(RTRIM(marka)) AS [Key],
                       LTRIM(RTRIM(marka)) AS [Name], N'Marka' AS Detail
                FROM dbo.mehsul
                WHERE marka IS NOT NULL AND LTRIM(RTRIM(marka)) <> N''
                  AND (@Search = N'' OR marka LIKE N'%' + @Search + N'%')
                GROUP BY LTRIM(RTRIM(marka))
                ORDER BY [Name];
                """)
        };

    /// <summary>
    /// Every table DeleteTargetsAsync clears, one per target type from 2 to 7.
    /// </summary>
    private static readonly string[] TargetTables =
    {
        "dbo.SatisKampaniyaMehsul",
        "dbo.SatisKampaniyaMehsulQrupu",
        "dbo.SatisKampaniyaKateqoriya",
        "dbo.SatisKampaniyaTedarukcu",
        "dbo.SatisKampaniyaTedarukcuQrupu",
        "dbo.SatisKampaniyaMarka"
    };

    /// <summary>
    /// Dapper maps columns to these properties by the aliases in the campaign SELECTs.
    /// </summary>
    private sealed class CampaignRow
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
        /// <summary>
        /// The minimum and limit fields are nullable here because the view can return NULL for
        /// them.
        /// </summary>
        public decimal? MinimumQuantity { get; init; }
        public decimal? MinimumCartAmount { get; init; }
        public decimal? ProductQuantityLimit { get; init; }
        public DateTime StartsAt { get; init; }
        public DateTime EndsAt { get; init; }
        public byte WeekDays { get; init; }
        public TimeSpan? DailyStartTime { get; init; }
        public TimeSpan? DailyEndTime { get; init; }
        public int Priority { get; init; }
        public byte[] RowVersionBytes { get; init; } = Array.Empty<byte>();
    }

    /// <summary>
    /// Result row of the basket procedure: Dapper fills the init properties from the procedure's
    /// column names, and the get-only properties give the calculation code English names for the
    /// same values.
    /// </summary>
    private sealed class CalculationProcedureLine
    {
        /// <summary>
        /// Dapper can only fill properties that have a setter, so it skips the expression-bodied
        /// aliases.
        /// </summary>
        public string KampaniyaAdi { get; init; } = string.Empty;
        public int SetirNo { get; init; }
        public int LineNo => SetirNo;
        public int MehsulId { get; init; }
        public int ProductId => MehsulId;
        public decimal Miqdar { get; init; }
        public decimal Quantity => Miqdar;
        public decimal KampaniyaliMiqdar { get; init; }
        public decimal CampaignQuantity => KampaniyaliMiqdar;
        public decimal AdiQiymetleMiqdar { get; init; }
        public decimal RegularQuantity => AdiQiymetleMiqdar;
        public decimal EsasVahidQiymet { get; init; }
        public decimal OriginalUnitPrice => EsasVahidQiymet;
        public int? KampaniyaId { get; init; }
        public int? CampaignId => KampaniyaId;
        public string CampaignName => KampaniyaAdi;
        public decimal? MehsulUzreMiqdarLimiti { get; init; }
        public decimal? ProductQuantityLimit => MehsulUzreMiqdarLimiti;
        public decimal? EvvelIstifadeEdilmisMiqdar { get; init; }
        public decimal? PreviouslyUsedQuantity => EvvelIstifadeEdilmisMiqdar;
        public decimal? KampaniyadanSonraQalanMiqdar { get; init; }
        public decimal? RemainingProductLimit => KampaniyadanSonraQalanMiqdar;
        public decimal KampaniyaliVahidQiymet { get; init; }
        public decimal CampaignUnitPrice => KampaniyaliVahidQiymet;
        public decimal EndirimMeblegi { get; init; }
        public decimal DiscountAmount => EndirimMeblegi;
    }

    /// <summary>
    /// One pairing of another active campaign (plain fields) with the candidate being published
    /// (Candidate fields), as returned by the overlap query.
    /// </summary>
    private sealed class OverlapRow
    {
        public string Name { get; init; } = string.Empty;
        public DateTime StartsAt { get; init; }
        public DateTime EndsAt { get; init; }
        public byte WeekDays { get; init; }
        public TimeSpan? DailyStartTime { get; init; }
        public TimeSpan? DailyEndTime { get; init; }
        public DateTime CandidateStartsAt { get; init; }
        public DateTime CandidateEndsAt { get; init; }
        public byte CandidateWeekDays { get; init; }
        public TimeSpan? CandidateDailyStartTime { get; init; }
        public TimeSpan? CandidateDailyEndTime { get; init; }
    }

    /// <summary>
    /// Per-type metadata held in Targets.
    /// </summary>
    private sealed record TargetDescriptor(
        string Table,
        string Column,
        SqlDbType Type,
        string OptionsSql);
}

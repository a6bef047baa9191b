/*
 * Persists mobile purchase-order proposals and reads them back. SaveAsync validates a request,
 * then in one transaction writes a preparation header, one order per supplier group and that
 * group's numbered lines, and rolls all of it back on any failure. LoadAsync pages a single
 * supplier's live orders or templates, with line counts and totals computed in SQL. The two delete
 * methods soft-delete templates by setting Silinib = 1, lines first and orders second, each in its
 * own transaction.
 */
using System.Data;
using System.Globalization;
using gallaro.Helper;
using Dapper;

namespace gallaro.Services;

/// <summary>
/// Mobile sifariş tarixçəsini və tədarükçü başına yadda saxlanan şablonları idarə edir.
/// </summary>
public sealed class OrderHistoryService
{
    /// <summary>
    /// Upper bound on request.Items enforced by Validate; a request with 5001 items is rejected
    /// before any connection opens.
    /// </summary>
    private const int MaximumLineCount = 5000;

    /// <summary>
    /// Inserts the single header row for a save; the trailing SELECT returns the new identity as
    /// BIGINT, which ExecuteScalarAsync reads as preparationId.
    /// </summary>
    private const string InsertPreparationSql = """
        INSERT INTO dbo.MobilSifarisHazirlama
            (YaradilanTarix, IdIstifadeci, IstifadeciAdi, IdAnbar, QaliqLimiti,
             StandartSifarisMiqdari, YalnizAktivSatilanlar, Qeyd, Silinib)
        VALUES
            (@CreatedAt, @UserId, @UserName, @WarehouseId, @MaximumStock,
             @DefaultOrderQuantity, @OnlyStrongSales, @Note, 0);
        SELECT CAST(SCOPE_IDENTITY() AS BIGINT);
        """;

    /// <summary>
    /// Inserts one order under a preparation; Veziyyet always starts at 0, and the returned
    /// identity becomes the orderId that its lines reference.
    /// </summary>
    private const string InsertOrderSql = """
        INSERT INTO dbo.MobilSifaris
            (IdHazirlama, IdTedarukcu, TedarukcuAdi, KayitTipi, SablonAdi, Veziyyet,
             YaradilanTarix, IdIstifadeci, IstifadeciAdi, Qeyd, Silinib)
        VALUES
            (@PreparationId, @SupplierId, @SupplierName, @RecordType, @TemplateName, 0,
             @CreatedAt, @UserId, @UserName, @Note, 0);
        SELECT CAST(SCOPE_IDENTITY() AS BIGINT);
        """;

    /// <summary>
    /// SiraNo receives the 1-based position within its own order, not within the whole request.
    /// </summary>
    private const string InsertLineSql = """
        INSERT INTO dbo.MobilSifarisSetir
            (IdSifaris, IdMehsul, MehsulAdi, Barkod, OlcuVahidi, HazirlanandaQaliq,
             TeklifMiqdari, SifarisMiqdari, AlisQiymeti, SiraNo, Silinib)
        VALUES
            (@OrderId, @ProductId, @ProductName, @Barcode, @UnitName, @CurrentStock,
             @SuggestedQuantity, @OrderQuantity, @PurchasePrice, @LineNumber, 0);
        """;

    private const string HistorySql = """
        WITH Filtered AS
        (
            SELECT
                s.Id,
                s.IdHazirlama,
                ISNULL(s.IdTedarukcu, 0) AS SupplierId,
                s.TedarukcuAdi AS SupplierName,
                s.KayitTipi AS RecordType,
                s.SablonAdi AS TemplateName,
                s.Veziyyet AS Status,
                s.YaradilanTarix AS CreatedAt,
                s.IstifadeciAdi AS UserName,
                s.Qeyd AS Note,
                COUNT(sl.Id) AS ProductCount,
                ISNULL(SUM(sl.SifarisMiqdari), 0) AS TotalQuantity,
                ISNULL(SUM(sl.SifarisMiqdari * ISNULL(sl.AlisQiymeti, 0)), 0) AS TotalValue
            FROM dbo.MobilSifaris s
            LEFT JOIN dbo.MobilSifarisSetir sl
                ON sl.IdSifaris = s.Id AND sl.Silinib = 0
            WHERE s.Silinib = 0
              AND s.KayitTipi = @RecordType
              AND (@SupplierId > 1 AND s.IdTedarukcu = @SupplierId)
            GROUP BY s.Id, s.IdHazirlama, s.IdTedarukcu, s.TedarukcuAdi, s.KayitTipi,
                     s.SablonAdi, s.Veziyyet, s.YaradilanTarix, s.IstifadeciAdi, s.Qeyd
        )
        SELECT *, COUNT(*) OVER() AS TotalCount
        FROM Filtered
        ORDER BY CreatedAt DESC, Id DESC
        OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;
        """;

    /// <summary>
    /// Joins on s.Silinib = 0, so it must run before DeleteSupplierTemplatesSql; otherwise the
    /// orders would already be marked and no lines would match.
    /// </summary>
    private const string DeleteSupplierTemplateLinesSql = """
        UPDATE sl
        SET sl.Silinib = 1
        FROM dbo.MobilSifarisSetir sl
        INNER JOIN dbo.MobilSifaris s ON s.Id = sl.IdSifaris
        WHERE s.IdTedarukcu = @SupplierId
          AND s.KayitTipi = 1
          AND s.Silinib = 0
          AND sl.Silinib = 0;
        """;

    /// <summary>
    /// Its affected-row count, the number of templates marked, is what DeleteSupplierTemplatesAsync
    /// returns.
    /// </summary>
    private const string DeleteSupplierTemplatesSql = """
        UPDATE dbo.MobilSifaris
        SET Silinib = 1, SonDeyisiklikTarixi = SYSDATETIME()
        WHERE IdTedarukcu = @SupplierId
          AND KayitTipi = 1
          AND Silinib = 0;
        """;

    private readonly IDbConnectionFactory _connectionFactory;

    public OrderHistoryService(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    public async Task<OrderSaveResult> SaveAsync(
        string database,
        OrderSaveRequest request,
        CancellationToken cancellationToken)
    {
        Validate(request);

        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();

        try
        {
            // One local timestamp is shared by the header, every order and every template name of
            // this save.
            var createdAt = DateTime.Now;
            var preparationId = await connection.ExecuteScalarAsync<long>(new CommandDefinition(
                InsertPreparationSql,
                new
                {
                    CreatedAt = createdAt,
                    UserId = request.UserId,
                    UserName = Clean(request.UserName, maxLength: 100),
                    WarehouseId = request.WarehouseId,
                    MaximumStock = decimal.Round(request.MaximumStock, 4),
                    DefaultOrderQuantity = decimal.Round(request.DefaultOrderQuantity, 4),
                    OnlyStrongSales = request.OnlyStrongSales,
                    Note = Clean(request.Note, maxLength: 500)
                },
                transaction,
                cancellationToken: cancellationToken));

            var orderIds = new List<long>();
            // Items are grouped on both the normalised id and the cleaned name. Ids of 1 or less
            // become NULL, and empty names become the fallback name. For example, supplier 7
            // appearing under two different spellings yields two separate orders. Groups are
            // written in case-insensitive name order, which also fixes the order of orderIds.
            var supplierGroups = request.Items
                .GroupBy(item => new
                {
                    SupplierId = item.SupplierId <= 1 ? (int?)null : item.SupplierId,
                    SupplierName = Clean(item.SupplierName, maxLength: 250)
                          ?? "Tedarukcusuz"
                })
                .OrderBy(group => group.Key.SupplierName, StringComparer.OrdinalIgnoreCase);

            foreach (var group in supplierGroups)
            {
                // Each template name is generated from the group's supplier name and createdAt;
                // RecordType below is 1 for templates and 0 for ordinary orders.
                var templateName = request.SaveAsTemplate
                    ? BuildTemplateName(group.Key.SupplierName, createdAt)
                    : null;

                var orderId = await connection.ExecuteScalarAsync<long>(new CommandDefinition(
                    InsertOrderSql,
                    new
                    {
                        PreparationId = preparationId,
                        group.Key.SupplierId,
                        group.Key.SupplierName,
                        RecordType = request.SaveAsTemplate ? 1 : 0,
                        TemplateName = templateName,
                        CreatedAt = createdAt,
                        UserId = request.UserId,
                        UserName = Clean(request.UserName, maxLength: 100),
                        Note = Clean(request.Note, maxLength: 500)
                    },
                    transaction,
                    cancellationToken: cancellationToken));

                orderIds.Add(orderId);
                var lineNumber = 0;
                foreach (var item in group)
                {
                    // Values are rounded to 4 decimals using decimal.Round's default banker's
                    // rounding, so 1.23445 becomes 1.2344. A null purchase price stays null rather
                    // than becoming 0.
                    await connection.ExecuteAsync(new CommandDefinition(
                        InsertLineSql,
                        new
                        {
                            OrderId = orderId,
                            ProductId = item.ProductId,
                            ProductName = Clean(item.ProductName, maxLength: 300) ?? "(adsiz mehsul)",
                            Barcode = Clean(item.Barcode, maxLength: 100),
                            UnitName = Clean(item.UnitName, maxLength: 50),
                            CurrentStock = decimal.Round(item.CurrentStock, 4),
                            SuggestedQuantity = decimal.Round(item.SuggestedQuantity, 4),
                            OrderQuantity = decimal.Round(item.OrderQuantity, 4),
                            PurchasePrice = item.PurchasePrice is null
                                ? null
                                : (decimal?)decimal.Round(item.PurchasePrice.Value, 4),
                            LineNumber = ++lineNumber
                        },
                        transaction,
                        cancellationToken: cancellationToken));
                }
            }

            // Commit happens only after every insert has succeeded. The result reports the
            // request's item count, not the number of orders.
            transaction.Commit();
            return new OrderSaveResult(preparationId, orderIds, request.Items.Count, request.SaveAsTemplate);
        }
        catch
        {
            // Any failure, including cancellation, undoes the header, orders and lines together
            // before the exception is rethrown.
            transaction.Rollback();
            throw;
        }
    }

    public async Task<OrderHistoryPage> LoadAsync(
        string database,
        int supplierId,
        int page,
        int pageSize,
        bool templatesOnly,
        CancellationToken cancellationToken)
    {
        // Out-of-range input is corrected rather than rejected: page 0 becomes 1, and pageSize 500
        // becomes 100. Page 3 with size 20 gives offset 40.
        page = Math.Max(1, page);
        pageSize = Math.Clamp(pageSize, 1, 100);
        var offset = (page - 1) * pageSize;

        using var connection = _connectionFactory.CreateConnection(database);
        // There is no explicit Open here; Dapper opens a closed connection for the query and
        // closes it again.
        var rows = (await connection.QueryAsync<OrderHistoryRow>(new CommandDefinition(
            HistorySql,
            new
            {
                SupplierId = supplierId,
                RecordType = templatesOnly ? 1 : 0,
                Offset = offset,
                PageSize = pageSize
            },
            commandTimeout: 30,
            cancellationToken: cancellationToken))).ToList();

        // The total comes from the window column on the first row, so an empty page yields 0. The
        // has-more flag is true when page * pageSize is below the total; for example, page 2 of
        // size 20 with 45 matches gives 40 < 45.
        var totalCount = rows.FirstOrDefault()?.TotalCount ?? 0;
        return new OrderHistoryPage(
            page,
            pageSize,
            totalCount,
            page * pageSize < totalCount,
            rows);
    }

    public async Task<int> DeleteTemplateAsync(
        string database,
        long orderId,
        CancellationToken cancellationToken)
    {
        if (orderId <= 0)
            throw new ArgumentException("Sablon duzgun secilmeyib.");

        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();
        try
        {
            var parameters = new { OrderId = orderId };
            // The check limits deletion to live templates. An ordinary order (KayitTipi 0), an
            // already deleted template or an unknown id returns 0 and changes nothing.
            var exists = await connection.ExecuteScalarAsync<int>(new CommandDefinition(
                "SELECT COUNT(1) FROM dbo.MobilSifaris WHERE Id = @OrderId AND KayitTipi = 1 AND Silinib = 0;",
                parameters,
                transaction,
                cancellationToken: cancellationToken));
            if (exists == 0)
            {
                transaction.Rollback();
                return 0;
            }

            // Lines are marked before the order, both inside the transaction, so a failure in
            // either update leaves the template and its lines as they were.
            await connection.ExecuteAsync(new CommandDefinition(
                "UPDATE dbo.MobilSifarisSetir SET Silinib = 1 WHERE IdSifaris = @OrderId AND Silinib = 0;",
                parameters,
                transaction,
                cancellationToken: cancellationToken));

            var deleted = await connection.ExecuteAsync(new CommandDefinition(
                "UPDATE dbo.MobilSifaris SET Silinib = 1, SonDeyisiklikTarixi = SYSDATETIME() WHERE Id = @OrderId AND KayitTipi = 1 AND Silinib = 0;",
                parameters,
                transaction,
                cancellationToken: cancellationToken));
            transaction.Commit();
            return deleted;
        }
        catch
        {
            transaction.Rollback();
            throw;
        }
    }

    public async Task<int> DeleteSupplierTemplatesAsync(
        string database,
        int supplierId,
        CancellationToken cancellationToken)
    {
        // SaveAsync stores ids of 1 or less as NULL, so they are refused here instead of running
        // updates that match nothing.
        if (supplierId <= 1)
            throw new ArgumentException("Sablonlari silmek ucun konkret tedarukcu secilmelidir.");

        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();
        try
        {
            var parameters = new { SupplierId = supplierId };
            await connection.ExecuteAsync(new CommandDefinition(
                DeleteSupplierTemplateLinesSql,
                parameters,
                transaction,
                cancellationToken: cancellationToken));

            var deleted = await connection.ExecuteAsync(new CommandDefinition(
                DeleteSupplierTemplatesSql,
                parameters,
                transaction,
                cancellationToken: cancellationToken));

            transaction.Commit();
            // Returns the number of templates marked; a supplier with no live templates still
            // commits and returns 0.
            return deleted;
        }
        catch
        {
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Throws ArgumentException on the first rule that fails. A DefaultOrderQuantity of 0 fails the
    /// request even when every item has its own positive OrderQuantity.
    /// </summary>
    private static void Validate(OrderSaveRequest request)
    {
        if (request.Items.Count == 0)
            throw new ArgumentException("Saxlanacaq sifaris mehsulu yoxdur.");
        if (request.Items.Count > MaximumLineCount)
            throw new ArgumentException($"Bir defe maksimum {MaximumLineCount} mehsul saxlamaq olar.");
        if (request.DefaultOrderQuantity <= 0)
            throw new ArgumentException("Sifaris miqdari 0-dan boyuk olmalidir.");
        if (request.Items.Any(item => item.ProductId <= 0 || item.OrderQuantity <= 0))
            throw new ArgumentException("Mehsul ve sifaris miqdari duzgun deyil.");
    }

    /// <summary>
    /// Trims the value and maps null, empty or whitespace-only input to null, so callers can apply
    /// ?? fallbacks; it then cuts to maxLength. For example, "  Alpha  " with maxLength 3 becomes
    /// "Alp".
    /// </summary>
    private static string? Clean(string? value, int maxLength)
    {
        var cleaned = value?.Trim();
        if (string.IsNullOrEmpty(cleaned)) return null;
        return cleaned.Length <= maxLength ? cleaned : cleaned[..maxLength];
    }

    /// <summary>
    /// Produces "supplier - timestamp" within 150 characters. The invariant-culture timestamp is
    /// always 16 characters, so supplierLimit is 150 - 16 - 3 = 131. Since the name is first cut to
    /// 130, the longest result is 130 + 3 + 16 = 149.
    /// </summary>
    private static string BuildTemplateName(string supplierName, DateTime createdAt)
    {
        var timestamp = createdAt.ToString("dd.MM.yyyy HH:mm", CultureInfo.InvariantCulture);
        var cleanSupplier = Clean(supplierName, maxLength: 130) ?? "Tedarukcusuz";
        var supplierLimit = Math.Max(1, 150 - timestamp.Length - 3);
        if (cleanSupplier.Length > supplierLimit)
            cleanSupplier = cleanSupplier[..supplierLimit];
        return $"{cleanSupplier} - {timestamp}";
    }
}

/// <summary>
/// Input to SaveAsync; Items holds every product line of one save across all suppliers.
/// </summary>
public sealed class OrderSaveRequest
{
    public int? UserId { get; init; }
    public string? UserName { get; init; }
    public int? WarehouseId { get; init; }
    public decimal MaximumStock { get; init; }
    public decimal DefaultOrderQuantity { get; init; }
    public bool OnlyStrongSales { get; init; }
    public bool SaveAsTemplate { get; init; }
    public string? TemplateName { get; init; }
    public string? Note { get; init; }
    public List<OrderSaveItem> Items { get; init; } = new();
}

public sealed class OrderSaveItem
{
    /// <summary>
    /// A value of 1 or less is saved as NULL, and such items share an order only when their cleaned
    /// supplier names also match.
    /// </summary>
    public int SupplierId { get; init; }
    public string? SupplierName { get; init; }
    public int ProductId { get; init; }
    public string? ProductName { get; init; }
    public string? Barcode { get; init; }
    public string? UnitName { get; init; }
    public decimal CurrentStock { get; init; }
    public decimal SuggestedQuantity { get; init; }
    public decimal OrderQuantity { get; init; }
    /// <summary>
    /// When null, it is stored as NULL and counted as 0 in history totals.
    /// </summary>
    public decimal? PurchasePrice { get; init; }
}

/// <summary>
/// What SaveAsync wrote: the preparation header, one order id per supplier group, and the
/// request's item count.
/// </summary>
public sealed record OrderSaveResult(
    long PreparationId,
    IReadOnlyList<long> OrderIds,
    int ItemCount,
    bool SavedAsTemplate);

/// <summary>
/// One page of a supplier's orders or templates as LoadAsync returns it.
/// </summary>
public sealed record OrderHistoryPage(
    int Page,
    int PageSize,
    int TotalCount,
    bool HasMore,
    IReadOnlyList<OrderHistoryRow> Items);

/// <summary>
/// One order or template row of HistorySql, with its line count and totals.
/// </summary>
public sealed class OrderHistoryRow
{
    public long Id { get; init; }
    public long IdHazirlama { get; init; }
    public int SupplierId { get; init; }
    public string? SupplierName { get; init; }
    public int RecordType { get; init; }
    public string? TemplateName { get; init; }
    public int Status { get; init; }
    public DateTime CreatedAt { get; init; }
    public string? UserName { get; init; }
    public string? Note { get; init; }
    public int ProductCount { get; init; }
    public decimal TotalQuantity { get; init; }
    public decimal TotalValue { get; init; }
    public int TotalCount { get; init; }
}

/*
 * Reports sale lines sold below list price over a half-open date range, all built on one shared
 * CTE that derives quantity, gross, net and discount figures and keeps only discounted lines.
 * GetSummaryAsync aggregates the whole range into one row. GetPageAsync adds a free-text filter,
 * pages the result and copies the window totals from the first row into the page. Each call opens
 * and disposes its own connection for the named database.
 */
using gallaro.Helper;
using Dapper;

namespace gallaro.Services;

public sealed class DiscountedSalesReportService
{
    /// <summary>
    /// Creates one connection per call from a database name, so the service keeps no connection
    /// state between calls.
    /// </summary>
    private readonly IDbConnectionFactory _connectionFactory;

    public DiscountedSalesReportService(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    public async Task<DiscountedSalesSummary> GetSummaryAsync(
        string database,
        DateTime startDate,
        DateTime endExclusive,
        CancellationToken cancellationToken)
    {
        using var db = _connectionFactory.CreateConnection(database);
        // An aggregate without GROUP BY returns one row even when nothing matches, and ISNULL
        // turns empty sums into 0, so QuerySingleAsync always has exactly one row to map.
        // StartDate is included and EndExclusive is not.
        var command = new CommandDefinition(DiscountedSalesCte + @"
SELECT
    COUNT_BIG(1) AS TotalCount,
    COUNT_BIG(DISTINCT InvoiceId) AS InvoiceCount,
    ISNULL(SUM(Quantity), 0) AS TotalQuantity,
    ISNULL(SUM(GrossAmount), 0) AS TotalGrossAmount,
    ISNULL(SUM(NetAmount), 0) AS TotalNetAmount,
    ISNULL(SUM(DiscountAmount), 0) AS TotalDiscount
FROM DiscountedSales;",
            new { StartDate = startDate, EndExclusive = endExclusive },
            commandTimeout: 30,
            cancellationToken: cancellationToken);

        return await db.QuerySingleAsync<DiscountedSalesSummary>(command);
    }

    public async Task<DiscountedSalesPage> GetPageAsync(
        string database,
        DateTime startDate,
        DateTime endExclusive,
        int page,
        int pageSize,
        string? search,
        CancellationToken cancellationToken)
    {
        using var db = _connectionFactory.CreateConnection(database);
        // Converts the one-based page into a zero-based row offset: page 3 with size 50 skips 100
        // rows. SQL Server rejects a negative OFFSET and a FETCH count below 1, so page must be at
        // least 1 and pageSize must be positive.
        var offset = (page - 1) * pageSize;
        // A null or blank search becomes an empty string, which makes the SQL skip the text filter
        // entirely. The pattern wraps the text in percent signs for a contains match.
        var normalizedSearch = search?.Trim() ?? string.Empty;
        var searchPattern = $"%{normalizedSearch}%";
        // OVER () on Filtered computes the totals over every matching row before OFFSET and FETCH
        // apply, so each returned row carries the same totals for the whole filtered set.
        // InvoiceId is converted to text, so a search for 12 also matches invoice 4120. MovementId
        // breaks ties in OccurredAt so that the page order stays stable.
        const string sql = DiscountedSalesCte + @"
, Filtered AS
(
    SELECT *
    FROM DiscountedSales
    WHERE @Search = N''
       OR ProductName LIKE @SearchPattern
       OR Barcode LIKE @SearchPattern
       OR CashRegisterName LIKE @SearchPattern
       OR UserName LIKE @SearchPattern
       OR CONVERT(nvarchar(30), InvoiceId) LIKE @SearchPattern
)
SELECT
    MovementId,
    InvoiceId,
    ProductId,
    ProductName,
    Barcode,
    Quantity,
    OriginalUnitPrice,
    NetUnitPrice,
    GrossAmount,
    NetAmount,
    DiscountAmount,
    DiscountPercent,
    OccurredAt,
    CashRegisterId,
    CashRegisterName,
    UserId,
    UserName,
    COUNT_BIG(1) OVER () AS TotalCount,
    SUM(Quantity) OVER () AS TotalQuantity,
    SUM(GrossAmount) OVER () AS TotalGrossAmount,
    SUM(NetAmount) OVER () AS TotalNetAmount,
    SUM(DiscountAmount) OVER () AS TotalDiscount
FROM Filtered
ORDER BY OccurredAt DESC, MovementId DESC
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;";

        var command = new CommandDefinition(
            sql,
            new
            {
                StartDate = startDate,
                EndExclusive = endExclusive,
                Search = normalizedSearch,
                SearchPattern = searchPattern,
                Offset = offset,
                PageSize = pageSize
            },
            commandTimeout: 30,
            cancellationToken: cancellationToken);

        var rows = (await db.QueryAsync<DiscountedSaleRow>(command)).ToList();
        var first = rows.FirstOrDefault();
        // The totals are read from the first row because every row holds the same values. When no
        // rows come back, every total is 0.
        var totalCount = first?.TotalCount ?? 0;

        return new DiscountedSalesPage
        {
            Page = page,
            PageSize = pageSize,
            TotalCount = totalCount,
            TotalQuantity = first?.TotalQuantity ?? 0,
            TotalGrossAmount = first?.TotalGrossAmount ?? 0,
            TotalNetAmount = first?.TotalNetAmount ?? 0,
            TotalDiscount = first?.TotalDiscount ?? 0,
            HasMore = offset + rows.Count < totalCount,
            Items = rows
        };
    }

    /// <summary>
    /// SaleAmounts makes the quantity positive. NetUnitPrice prefers setirtoplam divided by the
    /// absolute quantity, then endrimsonracixanqiymet, then qiymet minus endirimmebleg per unit,
    /// then qiymet, and NetAmount follows the same order using totals. DiscountedSales keeps lines
    /// that have a stored discount or a net below gross. DiscountAmount prefers the computed gap
    /// and DiscountPercent prefers the stored percent. For miqdar -2, qiymet 10, setirtoplam 16 and
    /// no stored percent, the result is Quantity 2, GrossAmount 20, NetUnitPrice 8, NetAmount 16,
    /// DiscountAmount 4 and DiscountPercent 20. Filtering and OccurredAt share the same
    /// saat-then-tarix1 expression.
    /// </summary>
    private const string DiscountedSalesCte = @"WITH SaleAmounts AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idmal AS ProductId,
        COALESCE(NULLIF(mh.mehsulad, N''), NULLIF(m.mehsul, N''), N'') AS ProductName,
        COALESCE(NULLIF(mh.barkod, N''), NULLIF(m.barkod, N''), N'') AS Barcode,
        CAST(ABS(ISNULL(mh.miqdar, 0)) AS decimal(38, 3)) AS Quantity,
        CAST(ISNULL(mh.qiymet, 0) AS decimal(38, 4)) AS OriginalUnitPrice,
        CAST(
            CASE
                WHEN NULLIF(ABS(ISNULL(mh.miqdar, 0)), 0) IS NOT NULL
                     AND ISNULL(mh.setirtoplam, 0) <> 0
                    THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ABS(ISNULL(mh.miqdar, 0)), 0)
                WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                    THEN ISNULL(mh.endrimsonracixanqiymet, 0)
                WHEN ISNULL(mh.endirimmebleg, 0) > 0
                    THEN ISNULL(mh.qiymet, 0)
                       - ISNULL(mh.endirimmebleg, 0) / NULLIF(ABS(ISNULL(mh.miqdar, 0)), 0)
                ELSE ISNULL(mh.qiymet, 0)
            END AS decimal(38, 4)
        ) AS NetUnitPrice,
        CAST(ABS(ISNULL(mh.miqdar, 0)) * ISNULL(mh.qiymet, 0) AS decimal(38, 4)) AS GrossAmount,
        CAST(
            CASE
                WHEN ISNULL(mh.setirtoplam, 0) <> 0
                    THEN ISNULL(mh.setirtoplam, 0)
                WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                    THEN ABS(ISNULL(mh.miqdar, 0)) * ISNULL(mh.endrimsonracixanqiymet, 0)
                ELSE ABS(ISNULL(mh.miqdar, 0)) * ISNULL(mh.qiymet, 0)
                   - ISNULL(mh.endirimmebleg, 0)
            END AS decimal(38, 4)
        ) AS NetAmount,
        CAST(ISNULL(mh.endirimmebleg, 0) AS decimal(38, 4)) AS StoredDiscountAmount,
        CAST(ISNULL(mh.endirimfaiz, 0) AS decimal(38, 4)) AS StoredDiscountPercent,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAt,
        ISNULL(q.idkassa, 0) AS CashRegisterId,
        COALESCE(NULLIF(k.kassaad, N''), N'Kassa təyin edilməyib') AS CashRegisterName,
        COALESCE(mh.idistifadeci, q.idistifadeci, 0) AS UserId,
        COALESCE(NULLIF(i.adsoyad, N''), NULLIF(i.istifadeci, N''), N'İstifadəçi təyin edilməyib') AS UserName
    FROM dbo.malhereket mh
    LEFT JOIN dbo.mehsul m ON m.id = mh.idmal
    LEFT JOIN dbo.qaimeler q ON q.id = mh.idqaime
    LEFT JOIN dbo.kassalar k ON k.id = q.idkassa
    LEFT JOIN dbo.istifadeciler i ON i.id = COALESCE(mh.idistifadeci, q.idistifadeci)
    WHERE mh.idqaimetipi = 5
      AND COALESCE(mh.saat, mh.tarix1) >= @StartDate
      AND COALESCE(mh.saat, mh.tarix1) < @EndExclusive
), DiscountedSales AS
(
    SELECT
        *,
        CAST(
            CASE
                WHEN GrossAmount > NetAmount THEN GrossAmount - NetAmount
                WHEN StoredDiscountAmount > 0 THEN StoredDiscountAmount
                ELSE 0
            END AS decimal(38, 4)
        ) AS DiscountAmount,
        CAST(
            CASE
                WHEN StoredDiscountPercent > 0 THEN StoredDiscountPercent
                WHEN GrossAmount > 0 AND GrossAmount > NetAmount
                    THEN (GrossAmount - NetAmount) * 100 / GrossAmount
                ELSE 0
            END AS decimal(18, 3)
        ) AS DiscountPercent
    FROM SaleAmounts
    WHERE StoredDiscountAmount > 0 OR GrossAmount > NetAmount
)";
}

/// <summary>
/// Maps the single aggregate row. The COUNT_BIG columns need long, and InvoiceCount counts distinct
/// invoices, so it can be smaller than TotalCount.
/// </summary>
public sealed class DiscountedSalesSummary
{
    public long TotalCount { get; init; }
    public long InvoiceCount { get; init; }
    public decimal TotalQuantity { get; init; }
    public decimal TotalGrossAmount { get; init; }
    public decimal TotalNetAmount { get; init; }
    public decimal TotalDiscount { get; init; }
}

/// <summary>
/// Items defaults to an empty array, so a page built without rows never exposes null.
/// </summary>
public sealed class DiscountedSalesPage
{
    public int Page { get; init; }
    public int PageSize { get; init; }
    public long TotalCount { get; init; }
    public decimal TotalQuantity { get; init; }
    public decimal TotalGrossAmount { get; init; }
    public decimal TotalNetAmount { get; init; }
    public decimal TotalDiscount { get; init; }
    public bool HasMore { get; init; }
    public IReadOnlyList<DiscountedSaleRow> Items { get; init; } = Array.Empty<DiscountedSaleRow>();
}

/// <summary>
/// Holds one discounted line. The property names must match the SQL column aliases for Dapper to
/// fill them.
/// </summary>
public sealed class DiscountedSaleRow
{
    public long MovementId { get; init; }
    public long InvoiceId { get; init; }
    public int ProductId { get; init; }
    public string ProductName { get; init; } = string.Empty;
    public string Barcode { get; init; } = string.Empty;
    public decimal Quantity { get; init; }
    public decimal OriginalUnitPrice { get; init; }
    public decimal NetUnitPrice { get; init; }
    public decimal GrossAmount { get; init; }
    public decimal NetAmount { get; init; }
    public decimal DiscountAmount { get; init; }
    public decimal DiscountPercent { get; init; }
    public DateTime OccurredAt { get; init; }
    public int CashRegisterId { get; init; }
    public string CashRegisterName { get; init; } = string.Empty;
    public int UserId { get; init; }
    public string UserName { get; init; } = string.Empty;
    /// <summary>
    /// These totals repeat the window values for the whole filtered set on every row; they are not
    /// values for this line.
    /// </summary>
    public long TotalCount { get; init; }
    public decimal TotalQuantity { get; init; }
    public decimal TotalGrossAmount { get; init; }
    public decimal TotalNetAmount { get; init; }
    public decimal TotalDiscount { get; init; }
}

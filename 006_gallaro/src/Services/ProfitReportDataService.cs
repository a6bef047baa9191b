/*
 * Computes sales, returns, cost and profit reports from the malhereket movement table, reading
 * only invoice types 5 (sales) and 6 (returns). Every query starts from the same
 * CanonicalMovements CTE, which turns each raw movement into a signed quantity, a net unit price
 * and a cost price, so all reports agree on what a sale or profit is. Public methods open a
 * connection for the named database through the connection factory and map rows with Dapper. The
 * detail rows, totals and monthly reports go through a cache-then-shared-load path: a memory-cache
 * hit returns at once, otherwise concurrent callers await one in-flight query keyed by the same
 * cache key. The group, daily and data-issue reports query the database on every call and page or
 * sample on the server.
 */
using System.Collections.Concurrent;
using System.Globalization;
using gallaro.Helper;
using Dapper;
using Microsoft.Extensions.Caching.Memory;
using Microsoft.Data.SqlClient;

namespace gallaro.Services;

/// <summary>
/// Holds no per-request state; the only mutable state is the three in-flight dictionaries, which
/// many concurrent requests may touch at once.
/// </summary>
public sealed class ProfitReportDataService
{
    /// <summary>
    /// Lifetime of cached detail rows in GetRowsAsync only; totals use 20 seconds and monthly rows
    /// 30 seconds, set inline where they are cached.
    /// </summary>
    private static readonly TimeSpan CacheDuration = TimeSpan.FromMinutes(2);
    /// <summary>
    /// Detail results longer than this are still returned but never cached, so every request for
    /// such a range runs the full detail query again.
    /// </summary>
    private const int CacheRowLimit = 100_000;
    private static readonly string GroupSalesSummarySql = @"WITH CanonicalMovements AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idistifadeci AS UserId,
        mh.tarix1 AS OccurredAt,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAtWithTime,
        mh.idmal AS ProductId,
        ISNULL(mh.mehsulad, N'') AS ProductName,
        ISNULL(mh.barkod, N'') AS Barcode,
        ISNULL(mh.idsatici, 0) AS SellerId,
        ISNULL(mh.satici, N'') AS SellerName,
        mh.idqaimetipi AS InvoiceTypeId,
        ISNULL(mh.miqdar, 0) AS Quantity,
        CASE WHEN mh.idqaimetipi = 6
            THEN -ISNULL(mh.miqdar, 0)
            ELSE ISNULL(mh.miqdar, 0)
        END AS SignedQuantity,
        CASE
            WHEN mh.idqaimetipi = 5
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.setirtoplam, 0) <> 0
                THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN mh.idqaimetipi = 6
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                THEN ISNULL(mh.endrimsonracixanqiymet, 0)
            ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
        END AS NetPrice,
        ISNULL(mh.menfetqiymet, 0) AS CostPrice
    FROM dbo.malhereket mh
    WHERE mh.idqaimetipi IN (5, 6)
      AND mh.tarix1 IS NOT NULL
), Grouped AS
(
    SELECT
        CASE WHEN ISNULL(product.idqrub, 0) > 0 THEN product.idqrub ELSE 0 END AS GroupId,
        CASE WHEN ISNULL(product.idqrub, 0) > 0
            THEN COALESCE(NULLIF(productGroup.qrubad, N''), N'(Adsız qrup)')
            ELSE N'(Qrup təyin edilməyib)'
        END AS GroupName,
        COUNT(DISTINCT movement.ProductId) AS ProductCount,
        COUNT(DISTINCT movement.InvoiceId) AS DocumentCount,
        SUM(CASE WHEN movement.InvoiceTypeId = 5 THEN movement.Quantity ELSE 0 END) AS SalesQuantity,
        SUM(CASE WHEN movement.InvoiceTypeId = 6 THEN movement.Quantity ELSE 0 END) AS ReturnQuantity,
        SUM(movement.SignedQuantity) AS NetQuantity,
        SUM(CASE WHEN movement.InvoiceTypeId = 5 THEN movement.Quantity * movement.NetPrice ELSE 0 END) AS SalesAmount,
        SUM(CASE WHEN movement.InvoiceTypeId = 6 THEN movement.Quantity * movement.NetPrice ELSE 0 END) AS ReturnAmount,
        SUM(movement.SignedQuantity * movement.NetPrice) AS NetSalesAmount,
        SUM(movement.SignedQuantity * movement.CostPrice) AS CostAmount,
        SUM(movement.SignedQuantity * (movement.NetPrice - movement.CostPrice)) AS ProfitAmount
    FROM CanonicalMovements movement
    INNER JOIN dbo.mehsul product ON product.id = movement.ProductId
    LEFT JOIN dbo.mehsulqrub productGroup ON productGroup.id = product.idqrub
    WHERE (@HasDateFilter = 0 OR (movement.OccurredAt >= @StartDate AND movement.OccurredAt < @EndExclusive))
      AND (@GroupId IS NULL OR
           (@GroupId = 0 AND ISNULL(product.idqrub, 0) <= 0) OR
           (@GroupId > 0 AND product.idqrub = @GroupId))
    GROUP BY
        CASE WHEN ISNULL(product.idqrub, 0) > 0 THEN product.idqrub ELSE 0 END,
        CASE WHEN ISNULL(product.idqrub, 0) > 0
            THEN COALESCE(NULLIF(productGroup.qrubad, N''), N'(Adsız qrup)')
            ELSE N'(Qrup təyin edilməyib)'
        END
), Result AS
(
    SELECT
        *,
        COUNT(1) OVER () AS TotalGroupCount,
        SUM(ProductCount) OVER () AS OverallProductCount,
        SUM(SalesQuantity) OVER () AS OverallSalesQuantity,
        SUM(ReturnQuantity) OVER () AS OverallReturnQuantity,
        SUM(NetQuantity) OVER () AS OverallNetQuantity,
        SUM(SalesAmount) OVER () AS OverallSalesAmount,
        SUM(ReturnAmount) OVER () AS OverallReturnAmount,
        SUM(NetSalesAmount) OVER () AS OverallNetSalesAmount,
        SUM(CostAmount) OVER () AS OverallCostAmount,
        SUM(ProfitAmount) OVER () AS OverallProfitAmount
    FROM Grouped
)
SELECT *
FROM Result
ORDER BY NetSalesAmount DESC, GroupName, GroupId;";
    private static readonly string GroupSalesProductsSql = @"WITH CanonicalMovements AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idistifadeci AS UserId,
        mh.tarix1 AS OccurredAt,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAtWithTime,
        mh.idmal AS ProductId,
        ISNULL(mh.mehsulad, N'') AS ProductName,
        ISNULL(mh.barkod, N'') AS Barcode,
        ISNULL(mh.idsatici, 0) AS SellerId,
        ISNULL(mh.satici, N'') AS SellerName,
        mh.idqaimetipi AS InvoiceTypeId,
        ISNULL(mh.miqdar, 0) AS Quantity,
        CASE WHEN mh.idqaimetipi = 6
            THEN -ISNULL(mh.miqdar, 0)
            ELSE ISNULL(mh.miqdar, 0)
        END AS SignedQuantity,
        CASE
            WHEN mh.idqaimetipi = 5
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.setirtoplam, 0) <> 0
                THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN mh.idqaimetipi = 6
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                THEN ISNULL(mh.endrimsonracixanqiymet, 0)
            ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
        END AS NetPrice,
        ISNULL(mh.menfetqiymet, 0) AS CostPrice
    FROM dbo.malhereket mh
    WHERE mh.idqaimetipi IN (5, 6)
      AND mh.tarix1 IS NOT NULL
), Grouped AS
(
    SELECT
        movement.ProductId,
        ISNULL(product.mehsul, N'') AS ProductName,
        ISNULL(product.barkod, N'') AS Barcode,
        ISNULL(product.kod, N'') AS ProductCode,
        MAX(ISNULL(product.qalan, 0)) AS RemainingQuantity,
        COUNT(DISTINCT movement.InvoiceId) AS DocumentCount,
        SUM(CASE WHEN movement.InvoiceTypeId = 5 THEN movement.Quantity ELSE 0 END) AS SalesQuantity,
        SUM(CASE WHEN movement.InvoiceTypeId = 6 THEN movement.Quantity ELSE 0 END) AS ReturnQuantity,
        SUM(movement.SignedQuantity) AS NetQuantity,
        SUM(CASE WHEN movement.InvoiceTypeId = 5 THEN movement.Quantity * movement.NetPrice ELSE 0 END) AS SalesAmount,
        SUM(CASE WHEN movement.InvoiceTypeId = 6 THEN movement.Quantity * movement.NetPrice ELSE 0 END) AS ReturnAmount,
        SUM(movement.SignedQuantity * movement.NetPrice) AS NetSalesAmount
    FROM CanonicalMovements movement
    INNER JOIN dbo.mehsul product ON product.id = movement.ProductId
    WHERE (@HasDateFilter = 0 OR (movement.OccurredAt >= @StartDate AND movement.OccurredAt < @EndExclusive))
      AND ((@GroupId = 0 AND ISNULL(product.idqrub, 0) <= 0) OR (@GroupId > 0 AND product.idqrub = @GroupId))
      AND (@Search = N'' OR ISNULL(product.mehsul, N'') LIKE @SearchPattern
           OR ISNULL(product.barkod, N'') LIKE @SearchPattern
           OR ISNULL(product.kod, N'') LIKE @SearchPattern)
    GROUP BY movement.ProductId, product.mehsul, product.barkod, product.kod
), Result AS
(
    SELECT
        *,
        COUNT(1) OVER () AS TotalCount,
        SUM(SalesQuantity) OVER () AS TotalSalesQuantity,
        SUM(ReturnQuantity) OVER () AS TotalReturnQuantity,
        SUM(NetQuantity) OVER () AS TotalNetQuantity,
        SUM(SalesAmount) OVER () AS TotalSalesAmount,
        SUM(ReturnAmount) OVER () AS TotalReturnAmount,
        SUM(NetSalesAmount) OVER () AS TotalNetSalesAmount,
        ROW_NUMBER() OVER (ORDER BY NetSalesAmount DESC, ProductName, ProductId) AS RowNumber
    FROM Grouped
)
SELECT *
FROM Result
WHERE RowNumber > @Offset AND RowNumber <= @Offset + @PageSize
ORDER BY RowNumber;";
    /// <summary>
    /// Net sales and profit per calendar day across all movements, with no date filter; newest day
    /// first. Each day is rounded to two decimals before TotalSales and TotalProfit add the days
    /// up. The window totals and TotalCount are computed before OFFSET/FETCH trims the page, so
    /// they cover every day.
    /// </summary>
    private static readonly string DailyProfitSql = @"WITH CanonicalMovements AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idistifadeci AS UserId,
        mh.tarix1 AS OccurredAt,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAtWithTime,
        mh.idmal AS ProductId,
        ISNULL(mh.mehsulad, N'') AS ProductName,
        ISNULL(mh.barkod, N'') AS Barcode,
        ISNULL(mh.idsatici, 0) AS SellerId,
        ISNULL(mh.satici, N'') AS SellerName,
        mh.idqaimetipi AS InvoiceTypeId,
        ISNULL(mh.miqdar, 0) AS Quantity,
        CASE WHEN mh.idqaimetipi = 6
            THEN -ISNULL(mh.miqdar, 0)
            ELSE ISNULL(mh.miqdar, 0)
        END AS SignedQuantity,
        CASE
            WHEN mh.idqaimetipi = 5
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.setirtoplam, 0) <> 0
                THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN mh.idqaimetipi = 6
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                THEN ISNULL(mh.endrimsonracixanqiymet, 0)
            ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
        END AS NetPrice,
        ISNULL(mh.menfetqiymet, 0) AS CostPrice
    FROM dbo.malhereket mh
    WHERE mh.idqaimetipi IN (5, 6)
      AND mh.tarix1 IS NOT NULL
), Daily AS
(
    SELECT
        CAST(OccurredAt AS date) AS [Date],
        CAST(ISNULL(SUM(SignedQuantity * NetPrice), 0) AS decimal(18, 2)) AS Sales,
        CAST(ISNULL(SUM(SignedQuantity * (NetPrice - CostPrice)), 0) AS decimal(18, 2)) AS Profit
    FROM CanonicalMovements
    GROUP BY CAST(OccurredAt AS date)
), Paged AS
(
    SELECT
        [Date],
        Sales,
        Profit,
        COUNT(1) OVER () AS TotalCount,
        SUM(Sales) OVER () AS TotalSales,
        SUM(Profit) OVER () AS TotalProfit
    FROM Daily
)
SELECT
    [Date],
    Sales,
    Profit,
    TotalCount,
    TotalSales,
    TotalProfit
FROM Paged
ORDER BY [Date] DESC
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;";
    /// <summary>
    /// Builds a single-row totals query; the argument is spliced into the SQL text and is only ever
    /// one of the two CanonicalMovements column names used by the fields below. An aggregate with
    /// no GROUP BY always yields exactly one row, and ISNULL turns the NULL that SUM gives on no
    /// rows into 0, which is what lets the loaders call QuerySingleAsync. Returns uses the unsigned
    /// quantity, so Sales minus Returns equals NetSales: selling 3 at 10 and taking back 1 at 10
    /// gives Sales 30, Returns 10, NetSales 20 and Quantity 2.
    /// </summary>
    private static string CreateProfitTotalsSql(string occurredAtColumn) => $@"WITH CanonicalMovements AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idistifadeci AS UserId,
        mh.tarix1 AS OccurredAt,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAtWithTime,
        mh.idmal AS ProductId,
        ISNULL(mh.mehsulad, N'') AS ProductName,
        ISNULL(mh.barkod, N'') AS Barcode,
        ISNULL(mh.idsatici, 0) AS SellerId,
        ISNULL(mh.satici, N'') AS SellerName,
        mh.idqaimetipi AS InvoiceTypeId,
        ISNULL(mh.miqdar, 0) AS Quantity,
        CASE WHEN mh.idqaimetipi = 6
            THEN -ISNULL(mh.miqdar, 0)
            ELSE ISNULL(mh.miqdar, 0)
        END AS SignedQuantity,
        CASE
            WHEN mh.idqaimetipi = 5
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.setirtoplam, 0) <> 0
                THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN mh.idqaimetipi = 6
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                THEN ISNULL(mh.endrimsonracixanqiymet, 0)
            ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
        END AS NetPrice,
        ISNULL(mh.menfetqiymet, 0) AS CostPrice
    FROM dbo.malhereket mh
    WHERE mh.idqaimetipi IN (5, 6)
      AND mh.tarix1 IS NOT NULL
)
SELECT
    CAST(ISNULL(SUM(CASE WHEN InvoiceTypeId = 5 THEN Quantity * NetPrice ELSE 0 END), 0) AS decimal(18, 2)) AS Sales,
    CAST(ISNULL(SUM(CASE WHEN InvoiceTypeId = 6 THEN Quantity * NetPrice ELSE 0 END), 0) AS decimal(18, 2)) AS Returns,
    CAST(ISNULL(SUM(SignedQuantity * NetPrice), 0) AS decimal(18, 2)) AS NetSales,
    CAST(ISNULL(SUM(SignedQuantity * CostPrice), 0) AS decimal(18, 2)) AS Cost,
    CAST(ISNULL(SUM(SignedQuantity * (NetPrice - CostPrice)), 0) AS decimal(18, 2)) AS Profit,
    CAST(ISNULL(SUM(SignedQuantity), 0) AS decimal(18, 3)) AS Quantity
FROM CanonicalMovements
WHERE {occurredAtColumn} >= @StartDate
  AND {occurredAtColumn} < @EndExclusive;";
    /// <summary>
    /// Filters on tarix1, so callers pass whole days and the range is day-granular.
    /// </summary>
    private static readonly string ProfitTotalsSql = CreateProfitTotalsSql("OccurredAt");
    /// <summary>
    /// Filters on saat, falling back to tarix1, so a range can start or end at a time of day.
    /// </summary>
    private static readonly string ProfitTotalsForRangeSql = CreateProfitTotalsSql("OccurredAtWithTime");
    private static readonly string SalesDataIssuesSql = @"WITH CanonicalMovements AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idistifadeci AS UserId,
        mh.tarix1 AS OccurredAt,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAtWithTime,
        mh.idmal AS ProductId,
        ISNULL(mh.mehsulad, N'') AS ProductName,
        ISNULL(mh.barkod, N'') AS Barcode,
        ISNULL(mh.idsatici, 0) AS SellerId,
        ISNULL(mh.satici, N'') AS SellerName,
        mh.idqaimetipi AS InvoiceTypeId,
        ISNULL(mh.miqdar, 0) AS Quantity,
        CASE WHEN mh.idqaimetipi = 6
            THEN -ISNULL(mh.miqdar, 0)
            ELSE ISNULL(mh.miqdar, 0)
        END AS SignedQuantity,
        CASE
            WHEN mh.idqaimetipi = 5
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.setirtoplam, 0) <> 0
                THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN mh.idqaimetipi = 6
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                THEN ISNULL(mh.endrimsonracixanqiymet, 0)
            ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
        END AS NetPrice,
        ISNULL(mh.menfetqiymet, 0) AS CostPrice
    FROM dbo.malhereket mh
    WHERE mh.idqaimetipi IN (5, 6)
      AND mh.tarix1 IS NOT NULL
), Issues AS
(
    SELECT
        CASE
            WHEN movement.CostPrice <= 0 AND movement.NetPrice > 0
                THEN N'sale_missing_cost'
            ELSE N'sold_below_cost'
        END AS Code,
        movement.MovementId,
        movement.InvoiceId,
        movement.OccurredAt,
        movement.ProductId,
        COALESCE(NULLIF(product.mehsul, N''), CONVERT(nvarchar(30), movement.ProductId)) AS ProductName,
        COALESCE(NULLIF(supplier.cariad, N''), N'') AS SupplierName,
        ISNULL(product.barkod, N'') AS Barcode,
        movement.Quantity,
        movement.NetPrice,
        movement.CostPrice,
        CASE
            WHEN movement.CostPrice <= 0
                THEN movement.Quantity * movement.NetPrice
            ELSE movement.Quantity * (movement.CostPrice - movement.NetPrice)
        END AS Amount,
        COALESCE(NULLIF(invoice.nomre, N''), CONVERT(nvarchar(30), movement.InvoiceId)) AS InvoiceNumber,
        COALESCE(NULLIF(appUser.istifadeci, N''), NULLIF(appUser.adsoyad, N''), N'') AS UserName
    FROM CanonicalMovements movement
    LEFT JOIN dbo.mehsul product ON product.id = movement.ProductId
    LEFT JOIN dbo.cariler supplier ON supplier.id = product.idtedaukcu
    LEFT JOIN dbo.Qaimeler invoice
        ON invoice.id = movement.InvoiceId
       AND invoice.idqaimetip = movement.InvoiceTypeId
    LEFT JOIN dbo.istifadeciler appUser ON appUser.id = movement.UserId
    WHERE movement.InvoiceTypeId = 5
      AND movement.OccurredAt >= @StartDate
      AND movement.OccurredAt < @EndExclusive
      AND (@SupplierId <= 0 OR ISNULL(product.idtedaukcu, 0) = @SupplierId)
      AND movement.Quantity > 0
      AND (
          (movement.CostPrice <= 0 AND movement.NetPrice > 0)
          OR (movement.CostPrice > 0 AND movement.NetPrice < movement.CostPrice)
      )
), Ranked AS
(
    SELECT
        Code,
        MovementId,
        InvoiceId,
        OccurredAt,
        ProductId,
        ProductName,
        SupplierName,
        Barcode,
        Quantity,
        NetPrice,
        CostPrice,
        Amount,
        InvoiceNumber,
        UserName,
        COUNT_BIG(*) OVER (PARTITION BY Code) AS TotalCount,
        SUM(Amount) OVER (PARTITION BY Code) AS TotalAmount,
        ROW_NUMBER() OVER (
            PARTITION BY Code
            ORDER BY Amount DESC, OccurredAt DESC, MovementId DESC
        ) AS RowNumber
    FROM Issues
)
SELECT
    Code,
    MovementId,
    InvoiceId,
    OccurredAt,
    ProductId,
    ProductName,
    SupplierName,
    Barcode,
    Quantity,
    NetPrice,
    CostPrice,
    Amount,
    InvoiceNumber,
    UserName,
    TotalCount,
    TotalAmount
FROM Ranked
WHERE (@IssueCode = N'' OR Code = @IssueCode)
  AND RowNumber > @SampleOffset
  AND RowNumber <= @SampleOffset + @SampleSize
ORDER BY Code, RowNumber
OPTION (RECOMPILE);";

    /// <summary>
    /// One row per movement in the range, newest first, aliased to the ProfitReportRow property
    /// names so Dapper maps by name. Quantity and the totals carry the return sign, and UnitProfit
    /// and ProfitPercent are flipped by -1 for returns. ProfitPercent is a fraction of cost, not
    /// multiplied by 100: cost 8 and net 10 give 0.25, or -0.25 on a return. A zero cost yields 0
    /// instead of dividing.
    /// </summary>
    private static readonly string ProfitDetailsSql = @"WITH CanonicalMovements AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idistifadeci AS UserId,
        mh.tarix1 AS OccurredAt,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAtWithTime,
        mh.idmal AS ProductId,
        ISNULL(mh.mehsulad, N'') AS ProductName,
        ISNULL(mh.barkod, N'') AS Barcode,
        ISNULL(mh.idsatici, 0) AS SellerId,
        ISNULL(mh.satici, N'') AS SellerName,
        mh.idqaimetipi AS InvoiceTypeId,
        ISNULL(mh.miqdar, 0) AS Quantity,
        CASE WHEN mh.idqaimetipi = 6
            THEN -ISNULL(mh.miqdar, 0)
            ELSE ISNULL(mh.miqdar, 0)
        END AS SignedQuantity,
        CASE
            WHEN mh.idqaimetipi = 5
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.setirtoplam, 0) <> 0
                THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN mh.idqaimetipi = 6
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                THEN ISNULL(mh.endrimsonracixanqiymet, 0)
            ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
        END AS NetPrice,
        ISNULL(mh.menfetqiymet, 0) AS CostPrice
    FROM dbo.malhereket mh
    WHERE mh.idqaimetipi IN (5, 6)
      AND mh.tarix1 IS NOT NULL
)
SELECT
    movement.OccurredAt AS [Date],
    movement.ProductId,
    movement.InvoiceTypeId,
    ISNULL(product.mehsul, '') AS ProductName,
    ISNULL(product.barkod, '') AS Barcode,
    movement.SignedQuantity AS Quantity,
    movement.CostPrice AS PurchasePrice,
    movement.NetPrice AS SalePrice,
    movement.SignedQuantity * movement.CostPrice AS PurchaseTotal,
    movement.SignedQuantity * movement.NetPrice AS SaleTotal,
    CASE WHEN movement.InvoiceTypeId = 6 THEN -1 ELSE 1 END
        * (movement.NetPrice - movement.CostPrice) AS UnitProfit,
    movement.SignedQuantity * (movement.NetPrice - movement.CostPrice) AS Profit,
    CASE
        WHEN movement.CostPrice = 0 THEN 0
        ELSE CASE WHEN movement.InvoiceTypeId = 6 THEN -1 ELSE 1 END
            * ((movement.NetPrice - movement.CostPrice) / movement.CostPrice)
    END AS ProfitPercent
FROM CanonicalMovements movement
INNER JOIN dbo.mehsul product ON product.id = movement.ProductId
WHERE movement.OccurredAt >= @StartDate
  AND movement.OccurredAt < @EndExclusive
ORDER BY movement.OccurredAt DESC, Profit DESC, ProductName, movement.MovementId DESC;";

    /// <summary>
    /// Builds a grid with one row for every year that has any movement, crossed with every row of
    /// dbo.Months_Aze (its code and name columns). Months with no movement come back through the
    /// LEFT JOIN with zeros, so each year lists every month in Months_Aze even when nothing was
    /// sold.
    /// </summary>
    private static readonly string MonthlyProfitSql = @"WITH CanonicalMovements AS
(
    SELECT
        mh.id AS MovementId,
        mh.idqaime AS InvoiceId,
        mh.idistifadeci AS UserId,
        mh.tarix1 AS OccurredAt,
        COALESCE(mh.saat, mh.tarix1) AS OccurredAtWithTime,
        mh.idmal AS ProductId,
        ISNULL(mh.mehsulad, N'') AS ProductName,
        ISNULL(mh.barkod, N'') AS Barcode,
        ISNULL(mh.idsatici, 0) AS SellerId,
        ISNULL(mh.satici, N'') AS SellerName,
        mh.idqaimetipi AS InvoiceTypeId,
        ISNULL(mh.miqdar, 0) AS Quantity,
        CASE WHEN mh.idqaimetipi = 6
            THEN -ISNULL(mh.miqdar, 0)
            ELSE ISNULL(mh.miqdar, 0)
        END AS SignedQuantity,
        CASE
            WHEN mh.idqaimetipi = 5
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.setirtoplam, 0) <> 0
                THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN mh.idqaimetipi = 6
                 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL
                 AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
            WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                THEN ISNULL(mh.endrimsonracixanqiymet, 0)
            ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
        END AS NetPrice,
        ISNULL(mh.menfetqiymet, 0) AS CostPrice
    FROM dbo.malhereket mh
    WHERE mh.idqaimetipi IN (5, 6)
      AND mh.tarix1 IS NOT NULL
), Years AS
(
    SELECT DISTINCT YEAR(OccurredAt) AS [Year]
    FROM CanonicalMovements
), Monthly AS
(
    SELECT
        YEAR(OccurredAt) AS [Year],
        MONTH(OccurredAt) AS MonthNumber,
        CAST(ISNULL(SUM(CASE WHEN InvoiceTypeId = 5 THEN Quantity * NetPrice ELSE 0 END), 0) AS decimal(18, 2)) AS Sales,
        CAST(ISNULL(SUM(CASE WHEN InvoiceTypeId = 6 THEN Quantity * NetPrice ELSE 0 END), 0) AS decimal(18, 2)) AS Returns,
        CAST(ISNULL(SUM(SignedQuantity * NetPrice), 0) AS decimal(18, 2)) AS NetSales,
        CAST(ISNULL(SUM(SignedQuantity * (NetPrice - CostPrice)), 0) AS decimal(18, 2)) AS Profit
    FROM CanonicalMovements
    GROUP BY YEAR(OccurredAt), MONTH(OccurredAt)
)
SELECT
    y.[Year],
    months.code AS MonthNumber,
    months.name AS MonthName,
    ISNULL(m.Sales, 0) AS Sales,
    ISNULL(m.Returns, 0) AS Returns,
    ISNULL(m.NetSales, 0) AS NetSales,
    ISNULL(m.Profit, 0) AS Profit
FROM Years y
CROSS JOIN dbo.Months_Aze months
LEFT JOIN Monthly m
    ON m.[Year] = y.[Year]
   AND m.MonthNumber = months.code
ORDER BY y.[Year] DESC, months.code;";
    /// <summary>
    /// Options matching the GroupId values the group queries accept. The synthetic Id 0 entry
    /// appears only if at least one product has no group, and groups with a blank qrubad get the
    /// same placeholder name the summary query uses.
    /// </summary>
    private const string GroupSalesOptionsSql = @"SELECT 0 AS Id, N'(Qrup təyin edilməyib)' AS Name
WHERE EXISTS (SELECT 1 FROM dbo.mehsul WHERE ISNULL(idqrub, 0) <= 0)
UNION ALL
SELECT id, COALESCE(NULLIF(qrubad, N''), N'(Adsız qrup)') AS Name
FROM dbo.mehsulqrub
ORDER BY Name, Id;";

    /// <summary>
    /// Opens a connection per database name; every method disposes its connection with a using
    /// declaration.
    /// </summary>
    private readonly IDbConnectionFactory _connectionFactory;
    private readonly IMemoryCache _cache;
    /// <summary>
    /// Keyed by the same string as the cache entry, so callers that miss the cache together await
    /// one query instead of each starting their own.
    /// </summary>
    private readonly ConcurrentDictionary<string, Task<IReadOnlyList<ProfitReportRow>>> _inflight = new();
    /// <summary>
    /// Shared by GetTotalsAsync and GetTotalsForRangeAsync; their key prefixes differ, so the two
    /// never share a task.
    /// </summary>
    private readonly ConcurrentDictionary<string, Task<RealizedProfitTotals>> _totalsInflight = new();
    private readonly ConcurrentDictionary<string, Task<IReadOnlyList<MonthlyProfitReportRow>>> _monthlyInflight = new();

    public ProfitReportDataService(IDbConnectionFactory connectionFactory, IMemoryCache cache)
    {
        _connectionFactory = connectionFactory;
        _cache = cache;
    }

    /// <summary>
    /// Pages and filters detail rows in memory over the full cached range, so every page and search
    /// of a range reuses one database load. page is 1-based. The totals cover every row that passes
    /// the filters, not only the rows on the returned page.
    /// </summary>
    public async Task<ProfitReportPage> GetPageAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        string tab,
        string? search,
        int page,
        int pageSize,
        CancellationToken cancellationToken)
    {
        // Dates are cut to midnight here, so the cache key and the query both see whole days, and
        // the end day is included.
        var rows = await GetRowsAsync(database, startDate.Date, endDate.Date, cancellationToken);
        // Any tab other than returns, compared without case, keeps both sales and return rows.
        var isReturns = string.Equals(tab, "returns", StringComparison.OrdinalIgnoreCase);
        var normalizedSearch = search?.Trim() ?? string.Empty;
        // Page 3 with pageSize 50 skips the first 100 matching rows.
        var skip = (page - 1) * pageSize;
        var items = new List<ProfitReportRow>(pageSize);
        var matchingCount = 0;
        var purchaseTotal = 0m;
        var saleTotal = 0m;
        var profitTotal = 0m;

        foreach (var row in rows)
        {
            if (isReturns && row.InvoiceTypeId != 6)
            {
                continue;
            }

            if (!Matches(row, normalizedSearch))
            {
                continue;
            }

            // The loop keeps going after the page fills, so matchingCount and the totals still
            // reach every matching row.
            if (matchingCount >= skip && items.Count < pageSize)
            {
                items.Add(row);
            }

            // Counting after the add makes matchingCount the zero-based index of the current row
            // while it is checked against skip.
            matchingCount++;
            purchaseTotal += row.PurchaseTotal;
            saleTotal += row.SaleTotal;
            profitTotal += row.Profit;
        }

        return new ProfitReportPage
        {
            Page = page,
            PageSize = pageSize,
            TotalCount = matchingCount,
            PurchaseTotal = purchaseTotal,
            SaleTotal = saleTotal,
            ProfitTotal = profitTotal,
            HasMore = skip + items.Count < matchingCount,
            Items = items
        };
    }

    /// <summary>
    /// Pages the daily report on the server; page is 1-based. Totals come from the window columns
    /// of the first row. A page past the last day returns no rows, so TotalCount and the totals
    /// then read as zero.
    /// </summary>
    public async Task<DailyProfitReportPage> GetDailyPageAsync(
        string database,
        int page,
        int pageSize,
        CancellationToken cancellationToken)
    {
        var offset = (page - 1) * pageSize;

        using var connection = _connectionFactory.CreateConnection(database);
        // Dapper's commandTimeout is in seconds.
        var command = new CommandDefinition(
            DailyProfitSql,
            new
            {
                Offset = offset,
                PageSize = pageSize
            },
            commandTimeout: 35,
            cancellationToken: cancellationToken);

        var results = (await connection.QueryAsync<DailyProfitReportSqlRow>(command)).ToList();
        var first = results.FirstOrDefault();
        // Every row carries the same TotalCount, so reading it from the first row is enough.
        var totalCount = first?.TotalCount ?? 0;

        return new DailyProfitReportPage
        {
            Page = page,
            PageSize = pageSize,
            TotalCount = totalCount,
            TotalSales = first?.TotalSales ?? 0m,
            TotalProfit = first?.TotalProfit ?? 0m,
            HasMore = offset + results.Count < totalCount,
            Items = results
                .Select(row => new DailyProfitReportRow
                {
                    Date = row.Date,
                    Sales = row.Sales,
                    Profit = row.Profit
                })
                .ToArray()
        };
    }

    /// <summary>
    /// Day-granular totals with both ends included, cached for 20 seconds. The key trims and
    /// lowercases the database name so that variations of it share one entry.
    /// </summary>
    public async Task<RealizedProfitTotals> GetTotalsAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        CancellationToken cancellationToken)
    {
        var start = startDate.Date;
        var end = endDate.Date;
        var cacheKey = $"realized-profit-totals:{database.Trim().ToLowerInvariant()}:{start:yyyyMMdd}:{end:yyyyMMdd}";
        if (_cache.TryGetValue<RealizedProfitTotals>(cacheKey, out var cached) && cached is not null)
        {
            return cached;
        }

        // The shared load gets CancellationToken.None, so one caller giving up does not cancel the
        // query other callers are awaiting. WaitAsync lets each caller stop waiting on its own
        // token while the query keeps running.
        var loadTask = _totalsInflight.GetOrAdd(cacheKey, _ =>
            LoadTotalsAsync(database, start, end, CancellationToken.None));
        try
        {
            var result = await loadTask.WaitAsync(cancellationToken);
            _cache.Set(cacheKey, result, TimeSpan.FromSeconds(20));
            return result;
        }
        finally
        {
            // Removes the entry only if it still points to this task, so it cannot evict a newer
            // load started for the same key. If the load threw, nothing was cached and the removal
            // lets the next call try again.
            _totalsInflight.TryRemove(new KeyValuePair<string, Task<RealizedProfitTotals>>(cacheKey, loadTask));
        }
    }

    /// <summary>
    /// Totals for exact instants, start inclusive and end exclusive, filtered on the time-of-day
    /// column. The key uses ticks, so ranges on the same day with different times get separate
    /// entries.
    /// </summary>
    public async Task<RealizedProfitTotals> GetTotalsForRangeAsync(
        string database,
        DateTime startInclusive,
        DateTime endExclusive,
        CancellationToken cancellationToken)
    {
        var cacheKey = $"realized-profit-totals-range:{database.Trim().ToLowerInvariant()}:{startInclusive.Ticks}:{endExclusive.Ticks}";
        if (_cache.TryGetValue<RealizedProfitTotals>(cacheKey, out var cached) && cached is not null)
        {
            return cached;
        }

        var loadTask = _totalsInflight.GetOrAdd(cacheKey, _ =>
            LoadTotalsForRangeAsync(database, startInclusive, endExclusive, CancellationToken.None));
        try
        {
            var result = await loadTask.WaitAsync(cancellationToken);
            _cache.Set(cacheKey, result, TimeSpan.FromSeconds(20));
            return result;
        }
        finally
        {
            _totalsInflight.TryRemove(new KeyValuePair<string, Task<RealizedProfitTotals>>(cacheKey, loadTask));
        }
    }

    /// <summary>
    /// Monthly grid for the whole database, cached for 30 seconds with the same shared-load and
    /// removal steps as GetTotalsAsync.
    /// </summary>
    public async Task<IReadOnlyList<MonthlyProfitReportRow>> GetMonthlyAsync(
        string database,
        CancellationToken cancellationToken)
    {
        var cacheKey = "realized-profit-monthly:" + database.Trim().ToLowerInvariant();
        if (_cache.TryGetValue<IReadOnlyList<MonthlyProfitReportRow>>(cacheKey, out var cached) && cached is not null)
        {
            return cached;
        }

        var loadTask = _monthlyInflight.GetOrAdd(cacheKey, _ =>
            LoadMonthlyAsync(database, CancellationToken.None));
        try
        {
            var result = await loadTask.WaitAsync(cancellationToken);
            _cache.Set(cacheKey, result, TimeSpan.FromSeconds(30));
            return result;
        }
        finally
        {
            _monthlyInflight.TryRemove(new KeyValuePair<string, Task<IReadOnlyList<MonthlyProfitReportRow>>>(cacheKey, loadTask));
        }
    }

    /// <summary>
    /// Uncached; runs on every call.
    /// </summary>
    public async Task<IReadOnlyList<GroupSalesOption>> GetProductGroupsAsync(string database, CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            GroupSalesOptionsSql,
            commandTimeout: 20,
            cancellationToken: cancellationToken);
        return (await connection.QueryAsync<GroupSalesOption>(command)).ToArray();
    }

    /// <summary>
    /// Uncached. allTime switches off the date filter, though both dates are still sent. endDate is
    /// included by passing the next midnight as the exclusive end. A null groupId returns every
    /// group, and Items holds all of them without paging. With no rows, every overall figure is
    /// zero.
    /// </summary>
    public async Task<GroupSalesSummaryPage> GetGroupSalesSummaryAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        bool allTime,
        int? groupId,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            GroupSalesSummarySql,
            new
            {
                HasDateFilter = allTime ? 0 : 1,
                StartDate = startDate.Date,
                EndExclusive = endDate.Date.AddDays(1),
                GroupId = groupId
            },
            commandTimeout: 45,
            cancellationToken: cancellationToken);
        var rows = (await connection.QueryAsync<GroupSalesSummaryRow>(command)).ToArray();
        var first = rows.FirstOrDefault();

        return new GroupSalesSummaryPage
        {
            GroupCount = first?.TotalGroupCount ?? 0,
            ProductCount = first?.OverallProductCount ?? 0,
            SalesQuantity = first?.OverallSalesQuantity ?? 0,
            ReturnQuantity = first?.OverallReturnQuantity ?? 0,
            NetQuantity = first?.OverallNetQuantity ?? 0,
            SalesAmount = first?.OverallSalesAmount ?? 0,
            ReturnAmount = first?.OverallReturnAmount ?? 0,
            NetSalesAmount = first?.OverallNetSalesAmount ?? 0,
            CostAmount = first?.OverallCostAmount ?? 0,
            ProfitAmount = first?.OverallProfitAmount ?? 0,
            Items = rows
        };
    }

    /// <summary>
    /// Uncached, paged on the server; page is 1-based. A negative groupId is raised to 0 and so
    /// selects the ungrouped products. A blank or null search is sent as an empty string, which
    /// switches off the LIKE filter. A page past the end returns no rows and reports TotalCount 0.
    /// </summary>
    public async Task<GroupSalesProductPage> GetGroupSalesProductsAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        bool allTime,
        int groupId,
        int page,
        int pageSize,
        string? search,
        CancellationToken cancellationToken)
    {
        var offset = (page - 1) * pageSize;
        var normalizedSearch = search?.Trim() ?? string.Empty;
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            GroupSalesProductsSql,
            new
            {
                HasDateFilter = allTime ? 0 : 1,
                StartDate = startDate.Date,
                EndExclusive = endDate.Date.AddDays(1),
                GroupId = Math.Max(0, groupId),
                Search = normalizedSearch,
                SearchPattern = $"%{normalizedSearch}%",
                Offset = offset,
                PageSize = pageSize
            },
            commandTimeout: 45,
            cancellationToken: cancellationToken);
        var rows = (await connection.QueryAsync<GroupSalesProductRow>(command)).ToArray();
        var first = rows.FirstOrDefault();
        var totalCount = first?.TotalCount ?? 0;

        return new GroupSalesProductPage
        {
            Page = page,
            PageSize = pageSize,
            TotalCount = totalCount,
            SalesQuantity = first?.TotalSalesQuantity ?? 0,
            ReturnQuantity = first?.TotalReturnQuantity ?? 0,
            NetQuantity = first?.TotalNetQuantity ?? 0,
            SalesAmount = first?.TotalSalesAmount ?? 0,
            ReturnAmount = first?.TotalReturnAmount ?? 0,
            NetSalesAmount = first?.TotalNetSalesAmount ?? 0,
            HasMore = offset + rows.Length < totalCount,
            Items = rows
        };
    }

    /// <summary>
    /// One day's issues for every supplier and both issue codes.
    /// </summary>
    public async Task<IReadOnlyList<SalesDataIssueRow>> GetSalesDataIssuesAsync(
        string database,
        DateTime date,
        int sampleSize,
        CancellationToken cancellationToken)
        => await GetSalesDataIssuesAsync(
            database,
            startDate: date.Date,
            endDate: date.Date,
            sampleSize,
            supplierId: 0,
            cancellationToken);

    /// <summary>
    /// All issue codes, starting from the first row of each code.
    /// </summary>
    public async Task<IReadOnlyList<SalesDataIssueRow>> GetSalesDataIssuesAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        int sampleSize,
        int supplierId,
        CancellationToken cancellationToken)
        => await GetSalesDataIssuesAsync(
            database,
            startDate,
            endDate,
            sampleSize,
            supplierId,
            issueCode: string.Empty,
            sampleOffset: 0,
            cancellationToken);

    /// <summary>
    /// supplierId of zero or less means any supplier, and sampleOffset below zero becomes 0.
    /// sampleSize is clamped to 1 through 100, so 500 becomes 100 and 0 becomes 1. A null or blank
    /// issueCode returns both codes, so up to twice the sample size rows can come back. endDate is
    /// included by passing the next midnight as the exclusive end.
    /// </summary>
    public async Task<IReadOnlyList<SalesDataIssueRow>> GetSalesDataIssuesAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        int sampleSize,
        int supplierId,
        string issueCode,
        int sampleOffset,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            SalesDataIssuesSql,
            new
            {
                StartDate = startDate.Date,
                EndExclusive = endDate.Date.AddDays(1),
                SupplierId = Math.Max(0, supplierId),
                IssueCode = issueCode?.Trim() ?? string.Empty,
                SampleOffset = Math.Max(0, sampleOffset),
                SampleSize = Math.Clamp(sampleSize, 1, 100)
            },
            commandTimeout: 35,
            cancellationToken: cancellationToken);
        return (await connection.QueryAsync<SalesDataIssueRow>(command)).ToArray();
    }

    /// <summary>
    /// Expects midnight dates from GetTotalsAsync and turns the inclusive end day into an exclusive
    /// bound one day later.
    /// </summary>
    private async Task<RealizedProfitTotals> LoadTotalsAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            ProfitTotalsSql,
            new
            {
                StartDate = startDate,
                EndExclusive = endDate.AddDays(1)
            },
            commandTimeout: 35,
            cancellationToken: cancellationToken);
        // Safe to call QuerySingleAsync because the totals query always yields exactly one row,
        // zeros included.
        return await connection.QuerySingleAsync<RealizedProfitTotals>(command);
    }

    /// <summary>
    /// Passes the caller's bounds through unchanged.
    /// </summary>
    private async Task<RealizedProfitTotals> LoadTotalsForRangeAsync(
        string database,
        DateTime startInclusive,
        DateTime endExclusive,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            ProfitTotalsForRangeSql,
            new
            {
                StartDate = startInclusive,
                EndExclusive = endExclusive
            },
            commandTimeout: 35,
            cancellationToken: cancellationToken);
        return await connection.QuerySingleAsync<RealizedProfitTotals>(command);
    }

    private async Task<IReadOnlyList<MonthlyProfitReportRow>> LoadMonthlyAsync(
        string database,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            MonthlyProfitSql,
            commandTimeout: 45,
            cancellationToken: cancellationToken);
        return (await connection.QueryAsync<MonthlyProfitReportRow>(command)).ToArray();
    }

    /// <summary>
    /// Same cache-then-shared-load steps as GetTotalsAsync, but the database name is only
    /// lowercased, not trimmed, and a result over CacheRowLimit rows is returned without being
    /// cached.
    /// </summary>
    private async Task<IReadOnlyList<ProfitReportRow>> GetRowsAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        CancellationToken cancellationToken)
    {
        var cacheKey = $"profit-report:{database.ToLowerInvariant()}:{startDate:yyyyMMdd}:{endDate:yyyyMMdd}";
        if (_cache.TryGetValue<IReadOnlyList<ProfitReportRow>>(cacheKey, out var cached) && cached is not null)
        {
            return cached;
        }

        var loadTask = _inflight.GetOrAdd(cacheKey, _ =>
            LoadRowsAsync(database, startDate, endDate, CancellationToken.None));
        try
        {
            var result = await loadTask.WaitAsync(cancellationToken);
            if (result.Count <= CacheRowLimit)
            {
                _cache.Set(cacheKey, result, CacheDuration);
            }
            return result;
        }
        finally
        {
            _inflight.TryRemove(new KeyValuePair<string, Task<IReadOnlyList<ProfitReportRow>>>(cacheKey, loadTask));
        }
    }

    /// <summary>
    /// Takes midnight dates and includes the end day. The rows are copied into an array, so the
    /// list that gets cached is fixed.
    /// </summary>
    private async Task<IReadOnlyList<ProfitReportRow>> LoadRowsAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var command = new CommandDefinition(
            ProfitDetailsSql,
            new
            {
                StartDate = startDate,
                EndExclusive = endDate.AddDays(1)
            },
            commandTimeout: 35,
            cancellationToken: cancellationToken);
        return (await connection.QueryAsync<ProfitReportRow>(command)).ToArray();
    }

    /// <summary>
    /// Builds a row from a dynamic record by treating it as a dictionary of column names. Each
    /// field tries its listed column names in order and falls back to zero, empty text or null when
    /// none is present.
    /// </summary>
    private static ProfitReportRow MapRow(dynamic source)
    {
        var values = (IDictionary<string, object>)source;
        return new ProfitReportRow
        {
            Date = ReadDate(values, "tarix1"),
            ProductId = ReadInt(values, "idmal"),
            InvoiceTypeId = ReadInt(values, "idqaimetipi"),
            ProductName = ReadText(values, "mehsul"),
            Barcode = ReadText(values, "barkod"),
            Quantity = ReadDecimal(values, "Cixan", "Giren-Cixan", "Miqdar"),
            PurchasePrice = ReadDecimal(values, "Satis Oncesi Alis Qiymet", "Satış Öncesi Alış Qiymət"),
            SalePrice = ReadDecimal(values, "Net Qiymet", "Net Qiymət"),
            PurchaseTotal = ReadDecimal(values, "Satis Oncesi Alis Tutar", "Satış Öncesi Alış Tutar"),
            SaleTotal = ReadDecimal(values, "Satış Toplam", "Satis Toplam"),
            UnitProfit = ReadDecimal(values, "Birim Kar-Zarar"),
            Profit = ReadDecimal(values, "Kar-Zarar"),
            ProfitPercent = ReadDecimal(values, "Kar Zarar Yuzde")
        };
    }

    /// <summary>
    /// An empty search matches every row. Otherwise a row matches when the search appears in the
    /// invariant digits of the product id, in the name (ignoring case under the current culture) or
    /// in the barcode (ordinal, ignoring case).
    /// </summary>
    private static bool Matches(ProfitReportRow row, string search)
    {
        if (search.Length == 0)
        {
            return true;
        }

        return row.ProductId.ToString(CultureInfo.InvariantCulture).Contains(search, StringComparison.OrdinalIgnoreCase) ||
               row.ProductName.Contains(search, StringComparison.CurrentCultureIgnoreCase) ||
               row.Barcode.Contains(search, StringComparison.OrdinalIgnoreCase);
    }

    /// <summary>
    /// The outer loop over keys gives earlier names priority: with both Cixan and Giren-Cixan
    /// present, Cixan wins whatever the dictionary order. Names are compared ordinally without
    /// case. DBNull becomes null, so the typed readers treat it like a missing column.
    /// </summary>
    private static object? ReadValue(IDictionary<string, object> values, params string[] keys)
    {
        foreach (var key in keys)
        {
            foreach (var pair in values)
            {
                if (string.Equals(pair.Key, key, StringComparison.OrdinalIgnoreCase))
                {
                    return pair.Value is DBNull ? null : pair.Value;
                }
            }
        }

        return null;
    }

    /// <summary>
    /// Missing or null values become an empty string; other values are trimmed.
    /// </summary>
    private static string ReadText(IDictionary<string, object> values, params string[] keys)
    {
        return ReadValue(values, keys)?.ToString()?.Trim() ?? string.Empty;
    }

    private static int ReadInt(IDictionary<string, object> values, params string[] keys)
    {
        var value = ReadValue(values, keys);
        // Missing gives 0. Convert.ToInt32 throws on non-numeric text or on values outside the int
        // range.
        return value is null ? 0 : Convert.ToInt32(value, CultureInfo.InvariantCulture);
    }

    /// <summary>
    /// Decimals pass through unchanged. Other IConvertible values, strings included, go through
    /// Convert.ToDecimal, which throws on non-numeric text. Only values that are not IConvertible
    /// are parsed from their string, with a failed parse giving 0.
    /// </summary>
    private static decimal ReadDecimal(IDictionary<string, object> values, params string[] keys)
    {
        var value = ReadValue(values, keys);
        if (value is null)
        {
            return 0;
        }

        if (value is decimal decimalValue)
        {
            return decimalValue;
        }

        if (value is IConvertible)
        {
            return Convert.ToDecimal(value, CultureInfo.InvariantCulture);
        }

        return decimal.TryParse(value.ToString(), NumberStyles.Any, CultureInfo.InvariantCulture, out var parsed)
            ? parsed
            : 0;
    }

    /// <summary>
    /// A DateTime passes through. Anything else is parsed with invariant culture, and a missing
    /// value or unparseable text gives null.
    /// </summary>
    private static DateTime? ReadDate(IDictionary<string, object> values, params string[] keys)
    {
        var value = ReadValue(values, keys);
        if (value is DateTime dateTime)
        {
            return dateTime;
        }

        return DateTime.TryParse(value?.ToString(), CultureInfo.InvariantCulture, DateTimeStyles.None, out var parsed)
            ? parsed
            : null;
    }
}

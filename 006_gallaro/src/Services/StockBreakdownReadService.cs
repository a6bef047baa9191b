/*
 * Builds and runs two Dapper queries over dbo.mehsul. One totals products into groups, by product
 * group or by supplier. The other lists the products of a single one of those groups. Both take
 * their WHERE condition on qalan from BalanceFilterSql, and their grouping expressions, join and
 * single-group filter from ResolveDimensionSqlAsync, which first probes the schema when grouping
 * by supplier. Each query computes its grand totals with window functions over all matching rows
 * before paging, so every returned row carries the same totals and the page object copies them
 * from the first row.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using gallaro.Helper;
using Dapper;

namespace gallaro.Services;

/// <summary>
/// Stateless apart from the factory, so one instance can serve concurrent calls; each method
/// disposes its own connection before returning.
/// </summary>
public sealed class StockBreakdownReadService
{
    /// <summary>
    /// Supplies a connection for the database name passed to each method.
    /// </summary>
    private readonly IDbConnectionFactory _connectionFactory;

    public StockBreakdownReadService(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    /// <summary>
    /// Returns one page of groups with their quantity, purchase and sale totals, plus grand totals
    /// over every group that passes the balance filter and the name search, not only the groups on
    /// this page.
    /// </summary>
    public async Task<StockBreakdownPage> GetGroupsAsync(
        string database,
        StockBreakdownDimension dimension,
        StockBalanceFilter balance,
        int page,
        int pageSize,
        string? search,
        CancellationToken cancellationToken)
    {
        // The connection is disposed when the method returns, after the schema probe and the main
        // query have both run on it.
        using var connection = _connectionFactory.CreateConnection(database);
        var dimensionSql = await ResolveDimensionSqlAsync(connection, dimension, cancellationToken);
        // Page is 1-based: page 3 with pageSize 20 gives offset 40, so rows 41 to 60 are fetched.
        var offset = (page - 1) * pageSize;
        var balanceFilterSql = BalanceFilterSql(balance);
        // Only the four fixed fragments from ResolveDimensionSqlAsync and BalanceFilterSql are
        // spliced into the text; user input goes through parameters. The window sums in Result run
        // before OFFSET, so they cover all filtered groups. GroupName and GroupId come after
        // PurchaseValue in the ORDER BY so that groups with equal values keep a fixed order from
        // page to page.
        var sql = $@"
WITH Breakdown AS (
    SELECT
        {dimensionSql.IdExpression} AS GroupId,
        {dimensionSql.NameExpression} AS GroupName,
        COUNT_BIG(*) AS ProductCount,
        SUM(CAST(ISNULL(me.qalan, 0) AS decimal(38,3))) AS RemainingQty,
        SUM(CAST(ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) AS decimal(38,2))) AS PurchaseValue,
        SUM(CAST(ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) AS decimal(38,2))) AS SaleValue
    FROM dbo.mehsul AS me
    {dimensionSql.JoinSql}
    WHERE {balanceFilterSql}
    GROUP BY {dimensionSql.IdExpression}, {dimensionSql.NameExpression}
), Filtered AS (
    SELECT
        GroupId,
        GroupName,
        ProductCount,
        RemainingQty,
        PurchaseValue,
        SaleValue
    FROM Breakdown
    WHERE @Search = N'' OR GroupName LIKE @SearchPattern
), Result AS (
    SELECT
        GroupId,
        GroupName,
        ProductCount,
        RemainingQty,
        PurchaseValue,
        SaleValue,
        COUNT_BIG(*) OVER () AS TotalCount,
        SUM(ProductCount) OVER () AS TotalProductCount,
        SUM(RemainingQty) OVER () AS TotalRemainingQty,
        SUM(PurchaseValue) OVER () AS TotalPurchaseValue,
        SUM(SaleValue) OVER () AS TotalSaleValue
    FROM Filtered
)
SELECT *
FROM Result
ORDER BY PurchaseValue DESC, GroupName, GroupId
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;";

        // The search text is trimmed once for both parameters. An empty value turns the filter
        // off, and any other value is matched anywhere in the name, so "ab" becomes the pattern
        // "%ab%".
        var rows = (await connection.QueryAsync<StockBreakdownRow>(new CommandDefinition(
            sql,
            new
            {
                Search = search?.Trim() ?? string.Empty,
                SearchPattern = $"%{search?.Trim() ?? string.Empty}%",
                Offset = offset,
                PageSize = pageSize
            },
            commandTimeout: 20,
            cancellationToken: cancellationToken))).ToList();

        // A page past the end, or an empty result, returns no rows, so all totals fall back to
        // zero.
        var first = rows.FirstOrDefault();
        var totalCount = first?.TotalCount ?? 0;
        // HasMore worked example: offset 40 with 20 rows and a TotalCount of 75 gives 60 < 75,
        // which is true; the last page, with offset 60 and 15 rows, gives 75 < 75, which is false.
        return new StockBreakdownPage
        {
            Page = page,
            PageSize = pageSize,
            TotalCount = totalCount,
            TotalProductCount = first?.TotalProductCount ?? 0,
            TotalRemainingQty = first?.TotalRemainingQty ?? 0m,
            TotalPurchaseValue = first?.TotalPurchaseValue ?? 0m,
            TotalSaleValue = first?.TotalSaleValue ?? 0m,
            HasMore = offset + rows.Count < totalCount,
            Items = rows
        };
    }

    /// <summary>
    /// Lists the products of the group identified by groupId, under the same dimension and balance
    /// filter used for the group list, with totals over every matching product. GroupId 0 selects
    /// the unassigned bucket.
    /// </summary>
    public async Task<StockBreakdownProductPage> GetProductsAsync(
        string database,
        StockBreakdownDimension dimension,
        StockBalanceFilter balance,
        int groupId,
        int page,
        int pageSize,
        string? search,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var dimensionSql = await ResolveDimensionSqlAsync(connection, dimension, cancellationToken);
        var offset = (page - 1) * pageSize;
        var balanceFilterSql = BalanceFilterSql(balance);
        // Values are rounded per product to decimal(38,2) before summing: qalan 3 and aqiymet 2.50
        // give a PurchaseValue of 7.50. Paging uses ROW_NUMBER over name then id rather than
        // OFFSET, and the result is returned in that order.
        var sql = $@"
WITH Filtered AS (
    SELECT
        me.id AS ProductId,
        ISNULL(me.mehsul, N'') AS ProductName,
        ISNULL(me.barkod, N'') AS Barcode,
        ISNULL(me.qalan, 0) AS RemainingQty,
        ISNULL(me.aqiymet, 0) AS PurchasePrice,
        ISNULL(me.sqiymet, 0) AS SalePrice,
        CAST(ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) AS decimal(38,2)) AS PurchaseValue,
        CAST(ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) AS decimal(38,2)) AS SaleValue
    FROM dbo.mehsul AS me
    WHERE {balanceFilterSql}
      AND {dimensionSql.DetailFilterSql}
      AND (
          @Search = N''
          OR ISNULL(me.mehsul, N'') LIKE @SearchPattern
          OR ISNULL(me.barkod, N'') LIKE @SearchPattern
          OR CONVERT(nvarchar(30), me.id) LIKE @SearchPattern
      )
), Result AS (
    SELECT
        ProductId,
        ProductName,
        Barcode,
        RemainingQty,
        PurchasePrice,
        SalePrice,
        PurchaseValue,
        SaleValue,
        COUNT_BIG(*) OVER () AS TotalCount,
        SUM(RemainingQty) OVER () AS TotalRemainingQty,
        SUM(PurchaseValue) OVER () AS TotalPurchaseValue,
        SUM(SaleValue) OVER () AS TotalSaleValue,
        ROW_NUMBER() OVER (ORDER BY ProductName, ProductId) AS RowNumber
    FROM Filtered
)
SELECT *
FROM Result
WHERE RowNumber > @Offset AND RowNumber <= @Offset + @PageSize
ORDER BY RowNumber;";

        // Negative ids are clamped to 0, so they select the unassigned bucket in DetailFilterSql.
        // The search matches name, barcode or the id as text.
        var rows = (await connection.QueryAsync<StockBreakdownProductRow>(new CommandDefinition(
            sql,
            new
            {
                GroupId = Math.Max(0, groupId),
                Search = search?.Trim() ?? string.Empty,
                SearchPattern = $"%{search?.Trim() ?? string.Empty}%",
                Offset = offset,
                PageSize = pageSize
            },
            commandTimeout: 20,
            cancellationToken: cancellationToken))).ToList();

        // As with groups, an empty page yields zero totals and HasMore false.
        var first = rows.FirstOrDefault();
        var totalCount = first?.TotalCount ?? 0;
        return new StockBreakdownProductPage
        {
            Page = page,
            PageSize = pageSize,
            TotalCount = totalCount,
            TotalRemainingQty = first?.TotalRemainingQty ?? 0m,
            TotalPurchaseValue = first?.TotalPurchaseValue ?? 0m,
            TotalSaleValue = first?.TotalSaleValue ?? 0m,
            HasMore = offset + rows.Count < totalCount,
            Items = rows
        };
    }

    private static async Task<DimensionSql> ResolveDimensionSqlAsync(
        IDbConnection connection,
        StockBreakdownDimension dimension,
        CancellationToken cancellationToken)
    {
        // Product group: ids that are null or not above 0 collapse into group 0 with a fixed
        // label, and a blank group name is replaced by a placeholder.
        if (dimension == StockBreakdownDimension.ProductGroup)
        {
            return new DimensionSql(
                IdExpression: "CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN me.idqrub ELSE 0 END",
                NameExpression: "CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN COALESCE(NULLIF(mg.qrubad, N''), N'(Adsız qrup)') ELSE N'(Qrup təyin edilməyib)' END",
                JoinSql: "LEFT JOIN dbo.mehsulqrub AS mg ON mg.id = me.idqrub",
                DetailFilterSql: "((@GroupId = 0 AND ISNULL(me.idqrub, 0) <= 0) OR (@GroupId > 0 AND me.idqrub = @GroupId))");
        }

        // The supplier column may exist under either of two names. If both exist, the ORDER BY
        // prefers idtedaukcu.
        var internalColumn = await connection.QueryFirstOrDefaultAsync<string?>(new CommandDefinition(@"
SELECT TOP (1) COLUMN_NAME
FROM INFORMATION_SCHEMA.COLUMNS
WHERE TABLE_SCHEMA = 'dbo'
  AND TABLE_NAME = 'mehsul'
  AND COLUMN_NAME IN ('idtedaukcu', 'idtedarukcu')
ORDER BY CASE COLUMN_NAME WHEN 'idtedaukcu' THEN 0 ELSE 1 END;",
            commandTimeout: 10,
            cancellationToken: cancellationToken));

        // With neither column present, supplier reports cannot be built, so the call fails before
        // any data query runs.
        if (string.IsNullOrWhiteSpace(internalColumn))
            throw new InvalidOperationException("Məhsul cədvəlində tədarükçü sütunu tapılmadı.");

        // Maps the result onto one of two literal names, so only a known column name is spliced
        // into the SQL.
        var supplierColumn = internalColumn == "idtedarukcu" ? "idtedarukcu" : "idtedaukcu";
        var supplierExpression = $"me.[{supplierColumn}]";
        // Supplier ids of 0 or 1, or null, count as unassigned and form group 0. DetailFilterSql
        // uses the matching <= 1 test, so the group rows and the product list agree.
        return new DimensionSql(
            IdExpression: $"CASE WHEN ISNULL({supplierExpression}, 0) > 1 THEN {supplierExpression} ELSE 0 END",
            NameExpression: $"CASE WHEN ISNULL({supplierExpression}, 0) > 1 THEN COALESCE(NULLIF(cr.cariad, N''), N'(Adsız tədarükçü)') ELSE N'(Tədarükçü təyin edilməyib)' END",
            JoinSql: $"LEFT JOIN dbo.cariler AS cr ON cr.id = {supplierExpression}",
            DetailFilterSql: $"((@GroupId = 0 AND ISNULL({supplierExpression}, 0) <= 1) OR (@GroupId > 0 AND {supplierExpression} = @GroupId))");
    }

    /// <summary>
    /// Returns a WHERE condition on qalan in which null counts as 0, so Zero also includes products
    /// with a null qalan.
    /// </summary>
    private static string BalanceFilterSql(StockBalanceFilter balance)
    {
        // Any unknown enum value falls back to the Positive condition.
        return balance switch
        {
            StockBalanceFilter.Positive => "ISNULL(me.qalan, 0) > 0",
            StockBalanceFilter.Negative => "ISNULL(me.qalan, 0) < 0",
            StockBalanceFilter.Zero => "ISNULL(me.qalan, 0) = 0",
            StockBalanceFilter.All => "1 = 1",
            _ => "ISNULL(me.qalan, 0) > 0"
        };
    }

    /// <summary>
    /// Raw SQL fragments that are inserted into the query text unchanged, so they must refer to the
    /// alias me.
    /// </summary>
    private sealed record DimensionSql(
        string IdExpression,
        string NameExpression,
        string JoinSql,
        string DetailFilterSql);
}

/// <summary>
/// Page of groups; the Total fields are taken from the first row and are zero when the page is
/// empty.
/// </summary>
public sealed class StockBreakdownPage
{
    public int Page { get; init; }
    public int PageSize { get; init; }
    public long TotalCount { get; init; }
    public long TotalProductCount { get; init; }
    public decimal TotalRemainingQty { get; init; }
    public decimal TotalPurchaseValue { get; init; }
    public decimal TotalSaleValue { get; init; }
    public bool HasMore { get; init; }
    public IReadOnlyList<StockBreakdownRow> Items { get; init; } = Array.Empty<StockBreakdownRow>();
}

/// <summary>
/// One group row as mapped by Dapper from the Result columns; the Total fields repeat the same
/// value on every row of a query.
/// </summary>
public sealed class StockBreakdownRow
{
    public int GroupId { get; init; }
    public string GroupName { get; init; } = string.Empty;
    public long ProductCount { get; init; }
    public decimal RemainingQty { get; init; }
    public decimal PurchaseValue { get; init; }
    public decimal SaleValue { get; init; }
    /// <summary>
    /// Number of filtered groups before paging, not the number of rows on this page.
    /// </summary>
    public long TotalCount { get; init; }
    public long TotalProductCount { get; init; }
    public decimal TotalRemainingQty { get; init; }
    public decimal TotalPurchaseValue { get; init; }
    public decimal TotalSaleValue { get; init; }
}

/// <summary>
/// Page of products for one group, filled the same way as StockBreakdownPage.
/// </summary>
public sealed class StockBreakdownProductPage
{
    public int Page { get; init; }
    public int PageSize { get; init; }
    public long TotalCount { get; init; }
    public decimal TotalRemainingQty { get; init; }
    public decimal TotalPurchaseValue { get; init; }
    public decimal TotalSaleValue { get; init; }
    public bool HasMore { get; init; }
    public IReadOnlyList<StockBreakdownProductRow> Items { get; init; } = Array.Empty<StockBreakdownProductRow>();
}

/// <summary>
/// One product row; RemainingQty and prices are 0 when the column is null.
/// </summary>
public sealed class StockBreakdownProductRow
{
    public int ProductId { get; init; }
    public string ProductName { get; init; } = string.Empty;
    public string Barcode { get; init; } = string.Empty;
    public decimal RemainingQty { get; init; }
    public decimal PurchasePrice { get; init; }
    public decimal SalePrice { get; init; }
    public decimal PurchaseValue { get; init; }
    public decimal SaleValue { get; init; }
    public long TotalCount { get; init; }
    public decimal TotalRemainingQty { get; init; }
    public decimal TotalPurchaseValue { get; init; }
    public decimal TotalSaleValue { get; init; }
    /// <summary>
    /// 1-based position in name-then-id order across all matching products, so the first row of
    /// page 3 with pageSize 20 has RowNumber 41.
    /// </summary>
    public long RowNumber { get; init; }
}

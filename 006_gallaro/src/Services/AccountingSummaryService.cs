/*
 * Builds an accounting summary for an inclusive day range. It sends one SQL batch with four
 * aggregate SELECTs, reads their single-row results in order, and joins them with profit totals
 * from ProfitReportDataService. Sales, returns, cost and quantity come from that service.
 * Purchases, payment splits, cash movements, balances and stock come from the batch. The finished
 * result is cached for 20 seconds per database and day range.
 */
using gallaro.Helper;
using Dapper;
using Microsoft.Extensions.Caching.Memory;

namespace gallaro.Services;

public sealed class AccountingSummaryService
{
    private readonly IDbConnectionFactory _connectionFactory;
    private readonly IMemoryCache _cache;
    private readonly ProfitReportDataService _profitReportDataService;

    /// <summary>
    /// Each SELECT aggregates with no GROUP BY, so each returns exactly one row even when nothing
    /// matches, which ReadSingleAsync needs. Rows of type 6 are subtracted from the payment columns
    /// that type 5 rows add to, while SaleCount counts only type 5. The balance query has no start
    /// bound: it sums every movement before the end, per idcari above 1. A positive balance counts
    /// as a receivable and a negative one as a payable. The stock query is not filtered by date,
    /// and a NULL aktiv counts as active.
    /// </summary>
    private const string Sql = """
SELECT
    CAST(ISNULL(SUM(CASE WHEN idqaimetip = 1 THEN ISNULL(mebleg, 0) ELSE 0 END), 0) AS decimal(18,2)) AS Purchases,
    CAST(ISNULL(SUM(CASE WHEN idqaimetip = 2 THEN ISNULL(mebleg, 0) ELSE 0 END), 0) AS decimal(18,2)) AS PurchaseReturns,
    CAST(ISNULL(SUM(CASE WHEN idqaimetip = 5 THEN ISNULL(nagdodeme, 0) WHEN idqaimetip = 6 THEN -ISNULL(nagdodeme, 0) ELSE 0 END), 0) AS decimal(18,2)) AS CashSales,
    CAST(ISNULL(SUM(CASE WHEN idqaimetip = 5 THEN ISNULL(kreditodeme, 0) WHEN idqaimetip = 6 THEN -ISNULL(kreditodeme, 0) ELSE 0 END), 0) AS decimal(18,2)) AS BankSales,
    CAST(ISNULL(SUM(CASE WHEN idqaimetip = 5 THEN ISNULL(bonusodeme, 0) WHEN idqaimetip = 6 THEN -ISNULL(bonusodeme, 0) ELSE 0 END), 0) AS decimal(18,2)) AS BonusSales,
    SUM(CASE WHEN idqaimetip = 5 THEN 1 ELSE 0 END) AS SaleCount
FROM dbo.Qaimeler
WHERE tarix1 >= @StartDate AND tarix1 < @EndExclusive;

SELECT
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1009 THEN ISNULL(medaxil, 0) ELSE 0 END), 0) AS decimal(18,2)) AS CustomerPaymentsReceived,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1010 THEN ISNULL(mexaric, 0) ELSE 0 END), 0) AS decimal(18,2)) AS CustomerPaymentsPaid,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1011 THEN ISNULL(medaxil, 0) ELSE 0 END), 0) AS decimal(18,2)) AS OtherCashIncome,
    CAST(ISNULL(SUM(CASE WHEN idherekettip = 1012 THEN ISNULL(mexaric, 0) ELSE 0 END), 0) AS decimal(18,2)) AS OtherExpenses,
    CAST(ISNULL(SUM(CASE WHEN idodeme = 1 THEN ISNULL(medaxil, 0) - ISNULL(mexaric, 0) ELSE 0 END), 0) AS decimal(18,2)) AS CashMovementNet,
    CAST(ISNULL(SUM(CASE WHEN idodeme = 2 THEN ISNULL(medaxil, 0) - ISNULL(mexaric, 0) ELSE 0 END), 0) AS decimal(18,2)) AS BankMovementNet
FROM dbo.hereketler
WHERE tarix1 >= @StartDate AND tarix1 < @EndExclusive;

WITH Balances AS
(
    SELECT idcari, SUM(ISNULL(mexaric, 0) - ISNULL(medaxil, 0)) AS Balance
    FROM dbo.hereketler
    WHERE idcari > 1 AND tarix1 < @EndExclusive
    GROUP BY idcari
)
SELECT
    CAST(ISNULL(SUM(CASE WHEN Balance > 0 THEN Balance ELSE 0 END), 0) AS decimal(18,2)) AS Receivables,
    CAST(ISNULL(SUM(CASE WHEN Balance < 0 THEN ABS(Balance) ELSE 0 END), 0) AS decimal(18,2)) AS Payables,
    SUM(CASE WHEN Balance > 0 THEN 1 ELSE 0 END) AS ReceivableCount,
    SUM(CASE WHEN Balance < 0 THEN 1 ELSE 0 END) AS PayableCount
FROM Balances;

SELECT
    COUNT(1) AS ActiveProductCount,
    SUM(CASE WHEN ISNULL(qalan, 0) > 0 THEN 1 ELSE 0 END) AS StockedProductCount,
    SUM(CASE WHEN ISNULL(qalan, 0) < 0 THEN 1 ELSE 0 END) AS NegativeProductCount,
    CAST(ISNULL(SUM(CASE WHEN ISNULL(qalan, 0) > 0 THEN ISNULL(qalan, 0) ELSE 0 END), 0) AS decimal(18,3)) AS StockQuantity,
    CAST(ISNULL(SUM(CASE WHEN ISNULL(qalan, 0) > 0 THEN ISNULL(qalan, 0) * ISNULL(aqiymet, 0) ELSE 0 END), 0) AS decimal(18,2)) AS StockPurchaseValue
FROM dbo.mehsul
WHERE ISNULL(aktiv, 1) = 1;
""";

    public AccountingSummaryService(
        IDbConnectionFactory connectionFactory,
        IMemoryCache cache,
        ProfitReportDataService profitReportDataService)
    {
        _connectionFactory = connectionFactory;
        _cache = cache;
        _profitReportDataService = profitReportDataService;
    }

    public async Task<AccountingSummaryResult> LoadAsync(
        string database,
        DateTime startDate,
        DateTime endDate,
        CancellationToken cancellationToken)
    {
        var start = startDate.Date;
        // Time parts are dropped and the end moves to the next midnight. So the "< @EndExclusive"
        // test includes rows at any time on the end day.
        var endExclusive = endDate.Date.AddDays(1);
        // The database name is trimmed and lowercased, so " Shop " and "shop" share an entry. The
        // key uses the inclusive end day, so calls with different times on the same days hit the
        // same entry.
        var cacheKey = $"accounting-summary:{database.Trim().ToLowerInvariant()}:{start:yyyyMMdd}:{endDate.Date:yyyyMMdd}";

        // The null check means a null stored under the key is treated as a miss.
        if (_cache.TryGetValue(cacheKey, out AccountingSummaryResult? cached) && cached is not null)
            return cached;

        using var connection = _connectionFactory.CreateConnection(database);

        // The batch gets a 60-second timeout and the caller's cancellation token. The grid is
        // disposed before the connection because using declarations dispose in reverse order.
        using var grid = await connection.QueryMultipleAsync(new CommandDefinition(
            Sql,
            new { StartDate = start, EndExclusive = endExclusive },
            commandTimeout: 60,
            cancellationToken: cancellationToken));

        // Reads must follow the order of the four SELECTs. Dapper binds columns to properties by
        // name, so a wrong order silently leaves fields at zero.
        var documents = await grid.ReadSingleAsync<DocumentTotals>();
        var cash = await grid.ReadSingleAsync<CashTotals>();
        var current = await grid.ReadSingleAsync<CurrentTotals>();
        var stock = await grid.ReadSingleAsync<StockTotals>();
        // This is passed the inclusive end day, not the exclusive bound used by the SQL.
        var profit = await _profitReportDataService.GetTotalsAsync(database, start, endDate.Date, cancellationToken);

        var netSales = profit.NetSales;
        var netPurchases = documents.Purchases - documents.PurchaseReturns;
        var grossProfit = profit.Profit;
        // Only OtherExpenses is subtracted; OtherCashIncome is not added.
        var estimatedResult = grossProfit - cash.OtherExpenses;
        // Example: net sales 1000, cash 600, bank 300, bonus 50 gives 50. If payments exceed net
        // sales, the result is clamped to 0 and never goes negative.
        var unpaidSales = Math.Max(0, netSales - documents.CashSales - documents.BankSales - documents.BonusSales);

        // AverageReceipt divides net sales, which already include returns, by the count of type 5
        // documents only. For example, 1000 over 8 gives 125. It is 0 when there are no sales,
        // which avoids dividing by zero.
        var result = new AccountingSummaryResult
        {
            StartDate = start,
            EndDate = endDate.Date,
            Sales = profit.Sales,
            SalesReturns = profit.Returns,
            NetSales = netSales,
            SaleCount = documents.SaleCount,
            SoldQuantity = profit.Quantity,
            AverageReceipt = documents.SaleCount == 0 ? 0 : netSales / documents.SaleCount,
            CashSales = documents.CashSales,
            BankSales = documents.BankSales,
            BonusSales = documents.BonusSales,
            UnpaidSales = unpaidSales,
            Purchases = documents.Purchases,
            PurchaseReturns = documents.PurchaseReturns,
            NetPurchases = netPurchases,
            SoldCost = profit.Cost,
            GrossProfit = grossProfit,
            OtherExpenses = cash.OtherExpenses,
            EstimatedResult = estimatedResult,
            CustomerPaymentsReceived = cash.CustomerPaymentsReceived,
            CustomerPaymentsPaid = cash.CustomerPaymentsPaid,
            OtherCashIncome = cash.OtherCashIncome,
            CashMovementNet = cash.CashMovementNet,
            BankMovementNet = cash.BankMovementNet,
            Receivables = current.Receivables,
            Payables = current.Payables,
            ReceivableCount = current.ReceivableCount,
            PayableCount = current.PayableCount,
            ActiveProductCount = stock.ActiveProductCount,
            StockedProductCount = stock.StockedProductCount,
            NegativeProductCount = stock.NegativeProductCount,
            StockQuantity = stock.StockQuantity,
            StockPurchaseValue = stock.StockPurchaseValue
        };

        // The entry expires 20 seconds after it is set. Two misses at the same time both query the
        // database, and the later Set wins.
        _cache.Set(cacheKey, result, TimeSpan.FromSeconds(20));
        return result;
    }

    /// <summary>
    /// Property names must match the column aliases of the first SELECT.
    /// </summary>
    private sealed class DocumentTotals
    {
        public decimal Purchases { get; init; }
        public decimal PurchaseReturns { get; init; }
        public decimal CashSales { get; init; }
        public decimal BankSales { get; init; }
        public decimal BonusSales { get; init; }
        public int SaleCount { get; init; }
    }

    /// <summary>
    /// Matches the aliases of the second SELECT, over dbo.hereketler within the range.
    /// </summary>
    private sealed class CashTotals
    {
        public decimal CustomerPaymentsReceived { get; init; }
        public decimal CustomerPaymentsPaid { get; init; }
        public decimal OtherCashIncome { get; init; }
        public decimal OtherExpenses { get; init; }
        public decimal CashMovementNet { get; init; }
        public decimal BankMovementNet { get; init; }
    }

    /// <summary>
    /// Matches the balance SELECT. Counts are ints because they sum 1/0 flags.
    /// </summary>
    private sealed class CurrentTotals
    {
        public decimal Receivables { get; init; }
        public decimal Payables { get; init; }
        public int ReceivableCount { get; init; }
        public int PayableCount { get; init; }
    }

    /// <summary>
    /// Matches the product SELECT, which is a current snapshot and not tied to the range.
    /// </summary>
    private sealed class StockTotals
    {
        public int ActiveProductCount { get; init; }
        public int StockedProductCount { get; init; }
        public int NegativeProductCount { get; init; }
        public decimal StockQuantity { get; init; }
        public decimal StockPurchaseValue { get; init; }
    }
}

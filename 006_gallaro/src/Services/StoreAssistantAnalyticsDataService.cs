/*
 * Builds one analytics snapshot per database, day and time bucket, and caches it in memory so that
 * repeated requests reuse it. GetAsync checks the cache first, then joins any load already running
 * for the same key, and stores the result when the load finishes. LoadAsync starts three
 * report-service calls, then runs one large SQL batch whose result sets are read in a fixed order.
 * It maps the two dynamic workforce sets through MapWorkforce, ReadText and ReadDecimal, and puts
 * everything into a StoreAssistantAnalyticsSnapshot. A process-wide semaphore allows at most four
 * loads to run at the same time.
 */
using System.Collections.Concurrent;
using System.Data;
using gallaro.Helper;
using Dapper;
using Microsoft.Extensions.Caching.Memory;
using Microsoft.Extensions.Primitives;

namespace gallaro.Services;

public sealed class StoreAssistantAnalyticsDataService
{
    /// <summary>
    /// Cache entries expire a fixed 60 minutes after they are set, measured from the write and not
    /// from the last read.
    /// </summary>
    internal const int CacheDurationMinutes = 60;
    private static readonly TimeSpan CacheDuration = TimeSpan.FromMinutes(CacheDurationMinutes);
    /// <summary>
    /// A forced refresh is ignored while the cached snapshot is younger than this, so repeated
    /// refresh clicks cannot start a new load each time.
    /// </summary>
    private static readonly TimeSpan MinimumForcedRefreshInterval = TimeSpan.FromMinutes(1);
    /// <summary>
    /// The SQL reads this many calendar days ending on the analysis day. For day D the window is
    /// D-69 through D, which is 70 days in total.
    /// </summary>
    private const int HistoryDays = 70;
    /// <summary>
    /// Static, so the four permits are shared by every instance of this service in the process. A
    /// fifth concurrent load waits until one of the four releases its permit.
    /// </summary>
    private static readonly SemaphoreSlim QueryGate = new(4, 4);

    private readonly IDbConnectionFactory _connectionFactory;
    private readonly IMemoryCache _cache;
    private readonly SystemCheckReportService _systemCheckService;
    private readonly StockBreakdownReadService _stockBreakdownService;
    private readonly ProfitReportDataService _profitReportDataService;
    /// <summary>
    /// Holds the load task that is currently running for each cache key, so that concurrent callers
    /// await the same task instead of querying the database again.
    /// </summary>
    private readonly ConcurrentDictionary<string, Task<StoreAssistantAnalyticsSnapshot>> _inflight = new();

    public StoreAssistantAnalyticsDataService(
        IDbConnectionFactory connectionFactory,
        IMemoryCache cache,
        SystemCheckReportService systemCheckService,
        StockBreakdownReadService stockBreakdownService,
        ProfitReportDataService profitReportDataService)
    {
        _connectionFactory = connectionFactory;
        _cache = cache;
        _systemCheckService = systemCheckService;
        _stockBreakdownService = stockBreakdownService;
        _profitReportDataService = profitReportDataService;
    }

    /// <summary>
    /// Returns the snapshot for a database and day from the cache when allowed, and otherwise
    /// shares or starts a load. A database or connection failure propagates to every caller waiting
    /// on that load, and nothing is cached.
    /// </summary>
    internal async Task<StoreAssistantAnalyticsSnapshot> GetAsync(
        string database,
        DateTime analysisDate,
        bool forceRefresh,
        CancellationToken cancellationToken)
    {
        // Only the calendar day takes part in the key and the query windows, so any time of day
        // for the same date maps to the same snapshot.
        var date = analysisDate.Date;
        var now = DateTime.Now;
        // Today before 19:00 uses "facts" and today from 19:00 on uses "comparison". Any other
        // date uses "history". For example, at 19:05 today a new key is used, so a snapshot built
        // at 18:30 is not reused.
        var bucket = date == now.Date
            ? now.Hour >= 19 ? "comparison" : "facts"
            : "history";
        // The database name is trimmed and lower-cased, so "Shop " and "shop" share one entry. The
        // date is written as yyyyMMdd.
        var cacheKey = $"store-assistant-analytics:{database.Trim().ToLowerInvariant()}:{date:yyyyMMdd}:{bucket}";
        // The cached value is used unless a refresh is forced. A forced refresh still gets the
        // cached value if it is under a minute old: with forceRefresh set, a snapshot generated 30
        // seconds ago is returned as is, while one generated 90 seconds ago is reloaded.
        if (_cache.TryGetValue(cacheKey, out StoreAssistantAnalyticsSnapshot? cached)
            && cached is not null
            && (!forceRefresh || DateTimeOffset.Now - cached.GeneratedAt < MinimumForcedRefreshInterval))
        {
            return cached;
        }

        // The load receives CancellationToken.None, so cancelling one caller never aborts a load
        // that other callers are also awaiting.
        var loadTask = _inflight.GetOrAdd(
            cacheKey,
            _ => LoadAsync(database, date, CancellationToken.None));
        try
        {
            // WaitAsync lets this caller stop waiting when its token is cancelled, while the
            // shared load keeps running to completion.
            var snapshot = await loadTask.WaitAsync(cancellationToken);
            // Every caller that awaited the task writes the same snapshot instance under the key,
            // so writing it more than once has no further effect.
            _cache.Set(cacheKey, snapshot, CacheDuration);
            return snapshot;
        }
        finally
        {
            // The key-and-value overload removes the entry only if it still holds this exact task,
            // so a newer load stored under the same key is left in place.
            _inflight.TryRemove(new KeyValuePair<string, Task<StoreAssistantAnalyticsSnapshot>>(
                cacheKey,
                loadTask));
        }
    }

    /// <summary>
    /// Gathers every figure for one day while holding a QueryGate permit, which is released in the
    /// finally block even when a query throws.
    /// </summary>
    private async Task<StoreAssistantAnalyticsSnapshot> LoadAsync(
        string database,
        DateTime analysisDate,
        CancellationToken cancellationToken)
    {
        // Local time, used both for GeneratedAt and to decide CurrentHour when the analysis day is
        // today.
        var loadedAt = DateTime.Now;
        var dataFrom = analysisDate.AddDays(-(HistoryDays - 1));
        var endExclusive = analysisDate.AddDays(1);
        // Start of the completed-days window. Product and supplier statistics cover the range from
        // D-30 up to but not including D, so the 30 full days before the analysis day.
        var recentStart = analysisDate.AddDays(-30);
        // With CurrentAccountRecentStart at D-29, the current-account windows are D-59 up to D-29
        // (previous) and D-29 through the end of D (recent), which is 30 days each.
        var previousStart = analysisDate.AddDays(-59);
        var monthStart = new DateTime(analysisDate.Year, analysisDate.Month, 1);
        // The month range runs from the first of the month to the end of the analysis day.
        // monthEndInclusive is the last datetime value before midnight, for the stored procedures
        // that take an inclusive end (a last tick would round up to the next midnight).
        var monthEndExclusive = analysisDate.AddDays(1);
        var monthEndInclusive = monthEndExclusive.AddMilliseconds(-3);
        // The wait comes before the report-service calls start, so those calls also count against
        // the four-load limit.
        await QueryGate.WaitAsync(cancellationToken);
        try
        {
            // Started without being awaited, this call runs alongside the SQL batch. It is awaited
            // only after every result set has been read.
            var deadProductsTask = _systemCheckService.GetDeadProductOverviewAsync(
                database,
                forceRefresh: false,
                cancellationToken);
            var supplierStocksTask = _stockBreakdownService.GetGroupsAsync(
                database,
                StockBreakdownDimension.Supplier,
                StockBalanceFilter.Positive,
                1,
                5,
                null,
                cancellationToken);
            // Covers D-30 through D-1, the same 30 completed days as the product statistics.
            var groupSalesTask = _profitReportDataService.GetGroupSalesSummaryAsync(
                database,
                recentStart,
                analysisDate.AddDays(-1),
                allTime: false,
                groupId: null,
                cancellationToken);

            // One connection is used for the whole batch. It is disposed when the method returns,
            // after the grid and every read from it are finished.
            using var connection = _connectionFactory.CreateConnection(database);
            // The timeout is 55 seconds for the whole batch, including both stored procedures at
            // the end.
            var definition = new CommandDefinition(
                AnalyticsSql,
                new
                {
                    StartDate = dataFrom,
                    EndExclusive = endExclusive,
                    AnalysisDate = analysisDate,
                    CompletedStart = recentStart,
                    CurrentAccountRecentStart = analysisDate.AddDays(-29),
                    CurrentAccountPreviousStart = previousStart,
                    MonthStart = monthStart,
                    MonthEndInclusive = monthEndInclusive
                },
                cancellationToken: cancellationToken,
                commandTimeout: 55);
            // QueryMultipleAsync yields the result sets in the order the batch produces them. The
            // reads below must follow that exact order, and a read of the wrong shape maps the
            // wrong columns.
            using var grid = await connection.QueryMultipleAsync(definition);
            // One row per date on which there was any movement or document, with zeros filled in
            // where a side is absent. CustomerCount counts type 5 documents, and LargestSale is
            // the biggest single invoice total of type 5 lines that day.
            var daily = (await grid.ReadAsync<AssistantDailyRow>()).ToArray();
            // One row per date and hour, built the same way as the daily rows. The hour of the
            // largest sale comes from the invoice document time, not from the time of its lines.
            var hourly = (await grid.ReadAsync<AssistantHourlyRow>()).ToArray();
            // Top ten products over the 30 completed days, ranked by net quantity and then net
            // sales. A product needs a positive net quantity and positive net sales to appear.
            var topProducts = (await grid.ReadAsync<AssistantProductInsightRow>()).ToArray();
            // Up to ten active products that are still in stock and sold more than 0 but at most 5
            // units net. The slowest sellers come first, and ties go to the product with the
            // higher inventory cost.
            var weakProducts = (await grid.ReadAsync<AssistantProductInsightRow>()).ToArray();
            // LossAmount adds signed quantity times cost minus net price wherever the net price is
            // below a positive cost. For example, 3 units sold at 8 with a cost of 10 give a loss
            // of 6.
            var lossProducts = (await grid.ReadAsync<AssistantProductInsightRow>()).ToArray();
            // Products with positive sales, positive cost and no overall loss, ordered by
            // ascending margin. Net sales of 200 with a profit of 30 give a MarginPercent of
            // 15.00.
            var lowMarginProducts = (await grid.ReadAsync<AssistantProductInsightRow>()).ToArray();
            // Products with any returned quantity in the 30-day window, ordered by quantity
            // returned and then by return amount.
            var returnedProducts = (await grid.ReadAsync<AssistantProductInsightRow>()).ToArray();
            // Unlike the other product lists, this covers the month start through the end of the
            // analysis day itself. It keeps only products with positive profit, and LossAmount is
            // fixed at 0 here.
            var topProfitProducts = (await grid.ReadAsync<AssistantProductInsightRow>()).ToArray();
            // Suppliers with an id above 1, with sales statistics for the 30 completed days and
            // net sales for the 30 days before that. It adds purchase amounts and medaxil minus
            // mexaric balances, and a supplier appears only when at least one of those four
            // amounts is nonzero.
            var suppliers = (await grid.ReadAsync<AssistantSupplierInsightRow>()).ToArray();
            // Every active account with an id above 1, including accounts with no movements. Each
            // row has its all-time mexaric minus medaxil balance, per-type sums for the recent
            // window, and its latest movement chosen by date and then id.
            var currentAccounts = (await grid.ReadAsync<AssistantCurrentAccountRow>()).ToArray();
            // Reads the first procedure's rows as dynamic rows. Each list of keys is tried in
            // order, ignoring case, and the first key that yields a value supplies the field.
            var cashiers = MapWorkforce(
                await grid.ReadAsync<dynamic>(),
                ["istifadeci", "İstifadəçi", "Istifadeci"],
                ["Api Net YekunMebleg Toplam", "Net Mebleg Toplam", "Yekun"],
                ["Api Nagd Toplam", "Nağd", "Nagd"]);
            // Reads the second procedure's rows the same way, using a different key list for each
            // field.
            var sellers = MapWorkforce(
                await grid.ReadAsync<dynamic>(),
                ["saticiadsoyad", "Satıcı", "Satici"],
                ["Toplam Net Qiymet", "Net Qiymet", "Yekun"],
                ["Toplam Iade Qiymet", "Iade"]);
            var deadProducts = await deadProductsTask;
            var supplierStocks = await supplierStocksTask;
            var groupSales = await groupSalesTask;
            // Picks the group with the highest positive net sales. If none is positive, an empty
            // page is used and no extra query is made.
            var strongestGroup = groupSales.Items
                .Where(row => row.NetSalesAmount > 0)
                .OrderByDescending(row => row.NetSalesAmount)
                .FirstOrDefault();
            // This second call runs only after the group summary is known, and it fetches the
            // group's first ten products for the same 30 days.
            var strongestGroupProducts = strongestGroup is null
                ? new GroupSalesProductPage()
                : await _profitReportDataService.GetGroupSalesProductsAsync(
                    database,
                    recentStart,
                    analysisDate.AddDays(-1),
                    allTime: false,
                    groupId: strongestGroup.GroupId,
                    page: 1,
                    pageSize: 10,
                    search: null,
                    cancellationToken);
            // CurrentHour is the load hour when the analysis day is today, and 23 for any earlier
            // or later day, which treats such a day as complete.
            return new StoreAssistantAnalyticsSnapshot
            {
                AnalysisDate = analysisDate,
                GeneratedAt = new DateTimeOffset(loadedAt),
                DataFrom = dataFrom,
                DataTo = analysisDate,
                CurrentHour = analysisDate == loadedAt.Date ? loadedAt.Hour : 23,
                DailyRows = daily,
                HourlyRows = hourly,
                TopProducts = topProducts,
                WeakProducts = weakProducts,
                LossProducts = lossProducts,
                LowMarginProducts = lowMarginProducts,
                ReturnedProducts = returnedProducts,
                TopProfitProducts = topProfitProducts,
                SupplierInsights = suppliers,
                SupplierStocks = supplierStocks.Items,
                CurrentAccounts = currentAccounts,
                Cashiers = cashiers,
                Sellers = sellers,
                DeadProducts = deadProducts,
                GroupSales = groupSales.Items,
                StrongestGroupProducts = strongestGroupProducts.Items
            };
        }
        finally
        {
            QueryGate.Release();
        }
    }

    /// <summary>
    /// Reads uncommitted data and copies type 5 and type 6 movement lines and documents for the
    /// 70-day window into indexed temp tables. Type 6 quantities and payments are negated. NetPrice
    /// is the line total divided by quantity when both are nonzero, for example a total of 10 over
    /// 4 units gives 2.5. Otherwise it is the post-discount price when nonzero, and otherwise the
    /// price minus the discount. The temp tables are dropped before the two procedures run.
    /// </summary>
    private const string AnalyticsSql = @"SET NOCOUNT ON;
SET TRANSACTION ISOLATION LEVEL READ UNCOMMITTED;

WITH CanonicalMovements AS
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
    MovementId,
    InvoiceId,
    UserId,
    ProductId,
    ProductName,
    Barcode,
    SellerId,
    SellerName,
    OccurredAtWithTime AS OccurredAt,
    InvoiceTypeId,
    Quantity,
    SignedQuantity,
    NetPrice,
    CostPrice
INTO #AssistantMovements
FROM CanonicalMovements
WHERE OccurredAt >= @StartDate
  AND OccurredAt < @EndExclusive;

SELECT
    q.id AS InvoiceId,
    COALESCE(q.saat, CONVERT(datetime, q.tarix1)) AS OccurredAt,
    q.idqaimetip AS InvoiceTypeId,
    CAST(CASE q.idqaimetip
        WHEN 5 THEN ISNULL(q.nagdodeme, 0)
        WHEN 6 THEN -ISNULL(q.nagdodeme, 0)
        ELSE 0
    END AS decimal(18, 2)) AS Cash,
    CAST(CASE q.idqaimetip
        WHEN 5 THEN ISNULL(q.kreditodeme, 0)
        WHEN 6 THEN -ISNULL(q.kreditodeme, 0)
        ELSE 0
    END AS decimal(18, 2)) AS Bank,
    CAST(CASE q.idqaimetip
        WHEN 5 THEN ISNULL(q.bonusodeme, 0)
        WHEN 6 THEN -ISNULL(q.bonusodeme, 0)
        ELSE 0
    END AS decimal(18, 2)) AS Bonus
INTO #AssistantDocuments
FROM dbo.Qaimeler q
WHERE q.idqaimetip IN (5, 6)
  AND q.tarix1 >= @StartDate
  AND q.tarix1 < @EndExclusive;

CREATE CLUSTERED INDEX IX_AssistantMovements_Date
    ON #AssistantMovements (OccurredAt, InvoiceTypeId);
CREATE INDEX IX_AssistantMovements_Product
    ON #AssistantMovements (ProductId, OccurredAt);
CREATE CLUSTERED INDEX IX_AssistantDocuments_Date
    ON #AssistantDocuments (OccurredAt, InvoiceTypeId);

SELECT
    InvoiceId,
    CAST(MIN(OccurredAt) AS date) AS [Date],
    CAST(SUM(Quantity * NetPrice) AS decimal(18, 2)) AS Amount
INTO #AssistantSaleInvoices
FROM #AssistantMovements
WHERE InvoiceTypeId = 5
GROUP BY InvoiceId;

WITH MovementDaily AS
(
    SELECT
        CAST(OccurredAt AS date) AS [Date],
        CAST(SUM(CASE WHEN InvoiceTypeId = 5 THEN Quantity * NetPrice ELSE 0 END) AS decimal(18, 2)) AS Sales,
        CAST(SUM(CASE WHEN InvoiceTypeId = 6 THEN Quantity * NetPrice ELSE 0 END) AS decimal(18, 2)) AS Returns,
        CAST(SUM(SignedQuantity * NetPrice) AS decimal(18, 2)) AS NetSales,
        CAST(SUM(SignedQuantity * (NetPrice - CostPrice)) AS decimal(18, 2)) AS Profit
    FROM #AssistantMovements
    GROUP BY CAST(OccurredAt AS date)
), DocumentDaily AS
(
    SELECT
        CAST(OccurredAt AS date) AS [Date],
        SUM(CASE WHEN InvoiceTypeId = 5 THEN 1 ELSE 0 END) AS CustomerCount,
        SUM(CASE WHEN InvoiceTypeId = 6 THEN 1 ELSE 0 END) AS ReturnDocuments,
        CAST(SUM(Cash) AS decimal(18, 2)) AS Cash,
        CAST(SUM(Bank) AS decimal(18, 2)) AS Bank,
        CAST(SUM(Bonus) AS decimal(18, 2)) AS Bonus
    FROM #AssistantDocuments
    GROUP BY CAST(OccurredAt AS date)
), InvoiceDaily AS
(
    SELECT [Date], MAX(Amount) AS LargestSale
    FROM #AssistantSaleInvoices
    GROUP BY [Date]
), Dates AS
(
    SELECT [Date] FROM MovementDaily
    UNION
    SELECT [Date] FROM DocumentDaily
)
SELECT
    dates.[Date],
    ISNULL(m.Sales, 0) AS Sales,
    ISNULL(m.Returns, 0) AS Returns,
    ISNULL(m.NetSales, 0) AS NetSales,
    ISNULL(m.Profit, 0) AS Profit,
    ISNULL(d.CustomerCount, 0) AS CustomerCount,
    ISNULL(d.ReturnDocuments, 0) AS ReturnDocuments,
    ISNULL(d.Cash, 0) AS Cash,
    ISNULL(d.Bank, 0) AS Bank,
    ISNULL(d.Bonus, 0) AS Bonus,
    ISNULL(i.LargestSale, 0) AS LargestSale
FROM Dates dates
LEFT JOIN MovementDaily m ON m.[Date] = dates.[Date]
LEFT JOIN DocumentDaily d ON d.[Date] = dates.[Date]
LEFT JOIN InvoiceDaily i ON i.[Date] = dates.[Date]
ORDER BY dates.[Date];

WITH MovementHourly AS
(
    SELECT
        CAST(OccurredAt AS date) AS [Date],
        DATEPART(hour, OccurredAt) AS [Hour],
        CAST(SUM(CASE WHEN InvoiceTypeId = 5 THEN Quantity * NetPrice ELSE 0 END) AS decimal(18, 2)) AS Sales,
        CAST(SUM(CASE WHEN InvoiceTypeId = 6 THEN Quantity * NetPrice ELSE 0 END) AS decimal(18, 2)) AS Returns,
        CAST(SUM(SignedQuantity * NetPrice) AS decimal(18, 2)) AS NetSales,
        CAST(SUM(SignedQuantity * (NetPrice - CostPrice)) AS decimal(18, 2)) AS Profit
    FROM #AssistantMovements
    GROUP BY CAST(OccurredAt AS date), DATEPART(hour, OccurredAt)
), DocumentHourly AS
(
    SELECT
        CAST(OccurredAt AS date) AS [Date],
        DATEPART(hour, OccurredAt) AS [Hour],
        SUM(CASE WHEN InvoiceTypeId = 5 THEN 1 ELSE 0 END) AS CustomerCount,
        SUM(CASE WHEN InvoiceTypeId = 6 THEN 1 ELSE 0 END) AS ReturnDocuments,
        CAST(SUM(Cash) AS decimal(18, 2)) AS Cash,
        CAST(SUM(Bank) AS decimal(18, 2)) AS Bank,
        CAST(SUM(Bonus) AS decimal(18, 2)) AS Bonus
    FROM #AssistantDocuments
    GROUP BY CAST(OccurredAt AS date), DATEPART(hour, OccurredAt)
), Hours AS
(
    SELECT [Date], [Hour] FROM MovementHourly
    UNION
    SELECT [Date], [Hour] FROM DocumentHourly
), InvoiceHourly AS
(
    SELECT
        sales.[Date],
        DATEPART(hour, documents.OccurredAt) AS [Hour],
        MAX(sales.Amount) AS LargestSale
    FROM #AssistantSaleInvoices sales
    INNER JOIN #AssistantDocuments documents
        ON documents.InvoiceId = sales.InvoiceId
       AND documents.InvoiceTypeId = 5
    GROUP BY sales.[Date], DATEPART(hour, documents.OccurredAt)
)
SELECT
    hours.[Date],
    hours.[Hour],
    ISNULL(m.Sales, 0) AS Sales,
    ISNULL(m.Returns, 0) AS Returns,
    ISNULL(m.NetSales, 0) AS NetSales,
    ISNULL(m.Profit, 0) AS Profit,
    ISNULL(d.CustomerCount, 0) AS CustomerCount,
    ISNULL(d.ReturnDocuments, 0) AS ReturnDocuments,
    ISNULL(d.Cash, 0) AS Cash,
    ISNULL(d.Bank, 0) AS Bank,
    ISNULL(d.Bonus, 0) AS Bonus,
    ISNULL(i.LargestSale, 0) AS LargestSale
FROM Hours hours
LEFT JOIN MovementHourly m
    ON m.[Date] = hours.[Date] AND m.[Hour] = hours.[Hour]
LEFT JOIN DocumentHourly d
    ON d.[Date] = hours.[Date] AND d.[Hour] = hours.[Hour]
LEFT JOIN InvoiceHourly i
    ON i.[Date] = hours.[Date] AND i.[Hour] = hours.[Hour]
ORDER BY hours.[Date], hours.[Hour];

SELECT
    movement.ProductId,
    COALESCE(
        NULLIF(MAX(product.mehsul), N''),
        NULLIF(MAX(movement.ProductName), N''),
        CONCAT(N'Məhsul #', movement.ProductId)
    ) AS ProductName,
    COALESCE(NULLIF(MAX(product.barkod), N''), MAX(movement.Barcode), N'') AS Barcode,
    CAST(SUM(movement.SignedQuantity) AS decimal(18, 3)) AS NetQuantity,
    CAST(SUM(movement.SignedQuantity * movement.NetPrice) AS decimal(18, 2)) AS NetSales,
    CAST(SUM(movement.SignedQuantity * movement.CostPrice) AS decimal(18, 2)) AS Cost,
    CAST(SUM(movement.SignedQuantity * (movement.NetPrice - movement.CostPrice)) AS decimal(18, 2)) AS Profit,
    CAST(SUM(CASE WHEN movement.InvoiceTypeId = 6
        THEN movement.Quantity ELSE 0 END) AS decimal(18, 3)) AS ReturnQuantity,
    CAST(SUM(CASE WHEN movement.InvoiceTypeId = 6
        THEN movement.Quantity * movement.NetPrice ELSE 0 END) AS decimal(18, 2)) AS ReturnAmount,
    CAST(SUM(CASE
        WHEN movement.CostPrice > 0 AND movement.NetPrice < movement.CostPrice
            THEN movement.SignedQuantity * (movement.CostPrice - movement.NetPrice)
        ELSE 0
    END) AS decimal(18, 2)) AS LossAmount,
    CAST(CASE
        WHEN SUM(movement.SignedQuantity * movement.NetPrice) = 0 THEN 0
        ELSE SUM(movement.SignedQuantity * (movement.NetPrice - movement.CostPrice))
             / NULLIF(SUM(movement.SignedQuantity * movement.NetPrice), 0) * 100
    END AS decimal(18, 2)) AS MarginPercent,
    CAST(ISNULL(MAX(product.qalan), 0) AS decimal(18, 3)) AS CurrentStock,
    CAST(CASE WHEN ISNULL(MAX(product.qalan), 0) > 0
        THEN ISNULL(MAX(product.qalan), 0) * ISNULL(MAX(product.aqiymet), 0)
        ELSE 0
    END AS decimal(18, 2)) AS InventoryCost
INTO #AssistantProductStats
FROM #AssistantMovements movement
LEFT JOIN dbo.mehsul product ON product.id = movement.ProductId
WHERE movement.OccurredAt >= @CompletedStart
  AND movement.OccurredAt < @AnalysisDate
GROUP BY movement.ProductId;

SELECT TOP (10) *
FROM #AssistantProductStats
WHERE NetQuantity > 0 AND NetSales > 0
ORDER BY NetQuantity DESC, NetSales DESC, ProductName;

SELECT TOP (10) stats.*
FROM #AssistantProductStats stats
INNER JOIN dbo.mehsul product ON product.id = stats.ProductId
WHERE ISNULL(product.aktiv, 1) = 1
  AND ISNULL(product.qalan, 0) > 0
  AND stats.NetQuantity > 0
  AND stats.NetQuantity <= 5
ORDER BY stats.NetQuantity, stats.InventoryCost DESC, stats.ProductName;

SELECT TOP (10) *
FROM #AssistantProductStats
WHERE LossAmount > 0
ORDER BY LossAmount DESC, ProductName;

SELECT TOP (10) *
FROM #AssistantProductStats
WHERE NetQuantity > 0
  AND NetSales > 0
  AND Cost > 0
  AND Profit >= 0
ORDER BY MarginPercent, Profit, ProductName;

SELECT TOP (10) *
FROM #AssistantProductStats
WHERE ReturnQuantity > 0
ORDER BY ReturnQuantity DESC, ReturnAmount DESC, ProductName;

SELECT TOP (10)
    movement.ProductId,
    COALESCE(
        NULLIF(MAX(product.mehsul), N''),
        NULLIF(MAX(movement.ProductName), N''),
        CONCAT(N'Məhsul #', movement.ProductId)
    ) AS ProductName,
    COALESCE(NULLIF(MAX(product.barkod), N''), MAX(movement.Barcode), N'') AS Barcode,
    CAST(SUM(movement.SignedQuantity) AS decimal(18, 3)) AS NetQuantity,
    CAST(SUM(movement.SignedQuantity * movement.NetPrice) AS decimal(18, 2)) AS NetSales,
    CAST(SUM(movement.SignedQuantity * movement.CostPrice) AS decimal(18, 2)) AS Cost,
    CAST(SUM(movement.SignedQuantity * (movement.NetPrice - movement.CostPrice)) AS decimal(18, 2)) AS Profit,
    CAST(SUM(CASE WHEN movement.InvoiceTypeId = 6
        THEN movement.Quantity ELSE 0 END) AS decimal(18, 3)) AS ReturnQuantity,
    CAST(SUM(CASE WHEN movement.InvoiceTypeId = 6
        THEN movement.Quantity * movement.NetPrice ELSE 0 END) AS decimal(18, 2)) AS ReturnAmount,
    CAST(0 AS decimal(18, 2)) AS LossAmount,
    CAST(CASE
        WHEN SUM(movement.SignedQuantity * movement.NetPrice) = 0 THEN 0
        ELSE SUM(movement.SignedQuantity * (movement.NetPrice - movement.CostPrice))
             / NULLIF(SUM(movement.SignedQuantity * movement.NetPrice), 0) * 100
    END AS decimal(18, 2)) AS MarginPercent,
    CAST(ISNULL(MAX(product.qalan), 0) AS decimal(18, 3)) AS CurrentStock,
    CAST(CASE WHEN ISNULL(MAX(product.qalan), 0) > 0
        THEN ISNULL(MAX(product.qalan), 0) * ISNULL(MAX(product.aqiymet), 0)
        ELSE 0
    END AS decimal(18, 2)) AS InventoryCost
FROM #AssistantMovements movement
LEFT JOIN dbo.mehsul product ON product.id = movement.ProductId
WHERE movement.OccurredAt >= @MonthStart
  AND movement.OccurredAt < @EndExclusive
GROUP BY movement.ProductId
HAVING SUM(movement.SignedQuantity * (movement.NetPrice - movement.CostPrice)) > 0
ORDER BY Profit DESC, NetSales DESC, ProductName;

WITH SupplierMovements AS
(
    SELECT
        product.idtedaukcu AS SupplierId,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
                THEN movement.SignedQuantity
            ELSE 0
        END) AS decimal(18, 3)) AS NetQuantity,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
                THEN movement.SignedQuantity * movement.NetPrice
            ELSE 0
        END) AS decimal(18, 2)) AS NetSales,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
                THEN movement.SignedQuantity * movement.CostPrice
            ELSE 0
        END) AS decimal(18, 2)) AS Cost,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
                THEN movement.SignedQuantity * (movement.NetPrice - movement.CostPrice)
            ELSE 0
        END) AS decimal(18, 2)) AS Profit,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
             AND movement.InvoiceTypeId = 6
                THEN movement.Quantity
            ELSE 0
        END) AS decimal(18, 3)) AS ReturnQuantity,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
             AND movement.InvoiceTypeId = 6
                THEN movement.Quantity * movement.NetPrice
            ELSE 0
        END) AS decimal(18, 2)) AS ReturnAmount,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
             AND movement.InvoiceTypeId = 5
             AND movement.CostPrice > 0
             AND movement.NetPrice < movement.CostPrice
                THEN movement.Quantity * (movement.CostPrice - movement.NetPrice)
            ELSE 0
        END) AS decimal(18, 2)) AS LossAmount,
        COUNT(DISTINCT CASE
            WHEN movement.OccurredAt >= @CompletedStart
             AND movement.OccurredAt < @AnalysisDate
             AND movement.SignedQuantity > 0
                THEN movement.ProductId
        END) AS SoldProductCount,
        CAST(SUM(CASE
            WHEN movement.OccurredAt >= DATEADD(day, -30, @CompletedStart)
             AND movement.OccurredAt < @CompletedStart
                THEN movement.SignedQuantity * movement.NetPrice
            ELSE 0
        END) AS decimal(18, 2)) AS PreviousNetSales
    FROM #AssistantMovements movement
    INNER JOIN dbo.mehsul product ON product.id = movement.ProductId
    WHERE ISNULL(product.idtedaukcu, 0) > 1
    GROUP BY product.idtedaukcu
),
SupplierPurchases AS
(
    SELECT
        product.idtedaukcu AS SupplierId,
        CAST(SUM(
            ISNULL(stockMovement.giren, 0)
            * COALESCE(
                NULLIF(stockMovement.girenqiymet, 0),
                NULLIF(stockMovement.menfetqiymet, 0),
                NULLIF(product.aqiymet, 0),
                0)
        ) AS decimal(18, 2)) AS PurchaseAmount
    FROM dbo.hereketler document
    INNER JOIN dbo.malhereket stockMovement
        ON stockMovement.idqaime = document.idqaime
    INNER JOIN dbo.mehsul product
        ON product.id = stockMovement.idmal
    WHERE document.idherekettip = 1
      AND stockMovement.idqaimetipi = 1
      AND ISNULL(product.idtedaukcu, 0) > 1
      AND document.tarix1 >= @CompletedStart
      AND document.tarix1 < @AnalysisDate
    GROUP BY product.idtedaukcu
),
SupplierBalances AS
(
    SELECT
        movement.idcari AS SupplierId,
        CAST(SUM(ISNULL(movement.medaxil, 0) - ISNULL(movement.mexaric, 0))
            AS decimal(18, 2)) AS PayableBalance
    FROM dbo.hereketler movement
    WHERE movement.idcari > 1
      AND EXISTS
      (
          SELECT 1
          FROM dbo.mehsul product
          WHERE product.idtedaukcu = movement.idcari
      )
    GROUP BY movement.idcari
),
SupplierIds AS
(
    SELECT SupplierId FROM SupplierMovements
    UNION
    SELECT SupplierId FROM SupplierPurchases
    UNION
    SELECT SupplierId FROM SupplierBalances
)
SELECT
    supplierIds.SupplierId,
    COALESCE(
        NULLIF(account.cariad, N''),
        NULLIF(account.firma, N''),
        CONCAT(N'Tədarükçü #', supplierIds.SupplierId)
    ) AS SupplierName,
    ISNULL(movement.NetQuantity, 0) AS NetQuantity,
    ISNULL(movement.NetSales, 0) AS NetSales,
    ISNULL(movement.Cost, 0) AS Cost,
    ISNULL(movement.Profit, 0) AS Profit,
    CAST(CASE
        WHEN ISNULL(movement.NetSales, 0) = 0 THEN 0
        ELSE ISNULL(movement.Profit, 0)
             / NULLIF(movement.NetSales, 0) * 100
    END AS decimal(18, 2)) AS MarginPercent,
    ISNULL(movement.ReturnQuantity, 0) AS ReturnQuantity,
    ISNULL(movement.ReturnAmount, 0) AS ReturnAmount,
    ISNULL(movement.LossAmount, 0) AS LossAmount,
    ISNULL(movement.SoldProductCount, 0) AS SoldProductCount,
    ISNULL(movement.PreviousNetSales, 0) AS PreviousNetSales,
    ISNULL(purchase.PurchaseAmount, 0) AS PurchaseAmount,
    ISNULL(balance.PayableBalance, 0) AS PayableBalance
FROM SupplierIds supplierIds
LEFT JOIN SupplierMovements movement
    ON movement.SupplierId = supplierIds.SupplierId
LEFT JOIN SupplierPurchases purchase
    ON purchase.SupplierId = supplierIds.SupplierId
LEFT JOIN SupplierBalances balance
    ON balance.SupplierId = supplierIds.SupplierId
LEFT JOIN dbo.cariler account
    ON account.id = supplierIds.SupplierId
WHERE ISNULL(movement.NetSales, 0) <> 0
   OR ISNULL(movement.PreviousNetSales, 0) <> 0
   OR ISNULL(purchase.PurchaseAmount, 0) <> 0
   OR ISNULL(balance.PayableBalance, 0) <> 0
ORDER BY SupplierName;

WITH AccountSummary AS
(
    SELECT
        movement.idcari AS AccountId,
        CAST(SUM(ISNULL(movement.mexaric, 0) - ISNULL(movement.medaxil, 0))
            AS decimal(18, 2)) AS Balance,
        CAST(SUM(CASE
            WHEN movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN ISNULL(movement.mexaric, 0) - ISNULL(movement.medaxil, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS RecentBalanceChange,
        CAST(SUM(CASE
            WHEN movement.tarix1 >= @CurrentAccountPreviousStart
             AND movement.tarix1 < @CurrentAccountRecentStart
                THEN ISNULL(movement.mexaric, 0) - ISNULL(movement.medaxil, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS PreviousBalanceChange,
        CAST(SUM(CASE
            WHEN movement.idherekettip = 1009
             AND movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN ISNULL(movement.medaxil, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS PaymentsReceived30,
        CAST(SUM(CASE
            WHEN movement.idherekettip = 1010
             AND movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN ISNULL(movement.mexaric, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS PaymentsMade30,
        CAST(SUM(CASE
            WHEN movement.idherekettip = 1
             AND movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN ISNULL(movement.medaxil, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS Purchases30,
        CAST(SUM(CASE
            WHEN movement.idherekettip = 2
             AND movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN ISNULL(movement.mexaric, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS Sales30,
        CAST(SUM(CASE
            WHEN movement.idherekettip = 1015
             AND movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN ISNULL(movement.mexaric, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS PurchaseReturns30,
        CAST(SUM(CASE
            WHEN movement.idherekettip = 1016
             AND movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN ISNULL(movement.medaxil, 0)
            ELSE 0
        END) AS decimal(18, 2)) AS SalesReturns30,
        SUM(CASE
            WHEN movement.tarix1 >= @CurrentAccountRecentStart
             AND movement.tarix1 < @EndExclusive
                THEN 1
            ELSE 0
        END) AS MovementCount30,
        MAX(movement.tarix1) AS LastMovementAt
    FROM dbo.hereketler movement
    WHERE movement.idcari > 1
    GROUP BY movement.idcari
)
SELECT
    account.id AS AccountId,
    COALESCE(NULLIF(account.cariad, N''), CONCAT(N'Cari hesab #', account.id))
        AS AccountName,
    ISNULL(summary.Balance, 0) AS Balance,
    ISNULL(summary.RecentBalanceChange, 0) AS RecentBalanceChange,
    ISNULL(summary.PreviousBalanceChange, 0) AS PreviousBalanceChange,
    ISNULL(summary.PaymentsReceived30, 0) AS PaymentsReceived30,
    ISNULL(summary.PaymentsMade30, 0) AS PaymentsMade30,
    ISNULL(summary.Purchases30, 0) AS Purchases30,
    ISNULL(summary.Sales30, 0) AS Sales30,
    ISNULL(summary.PurchaseReturns30, 0) AS PurchaseReturns30,
    ISNULL(summary.SalesReturns30, 0) AS SalesReturns30,
    ISNULL(summary.MovementCount30, 0) AS MovementCount30,
    summary.LastMovementAt,
    ISNULL(lastMovement.idherekettip, 0) AS LastMovementTypeId,
    ISNULL(lastMovementType.herekettip, '') AS LastMovementType,
    CAST(CASE
        WHEN ISNULL(lastMovement.medaxil, 0) <> 0
            THEN ISNULL(lastMovement.medaxil, 0)
        ELSE ISNULL(lastMovement.mexaric, 0)
    END AS decimal(18, 2)) AS LastMovementAmount,
    lastReceived.Tarix1 AS LastPaymentReceivedAt,
    ISNULL(lastReceived.Medaxil, 0) AS LastPaymentReceivedAmount,
    lastMade.Tarix1 AS LastPaymentMadeAt,
    ISNULL(lastMade.Mexaric, 0) AS LastPaymentMadeAmount
FROM dbo.cariler account
LEFT JOIN AccountSummary summary
    ON summary.AccountId = account.id
OUTER APPLY
(
    SELECT TOP (1)
        movement.idherekettip,
        movement.medaxil,
        movement.mexaric
    FROM dbo.hereketler movement
    WHERE movement.idcari = account.id
    ORDER BY movement.tarix1 DESC, movement.id DESC
) lastMovement
LEFT JOIN dbo.herekettipler lastMovementType
    ON lastMovementType.id = lastMovement.idherekettip
OUTER APPLY
(
    SELECT TOP (1)
        movement.tarix1 AS Tarix1,
        movement.medaxil AS Medaxil
    FROM dbo.hereketler movement
    WHERE movement.idcari = account.id
      AND movement.idherekettip = 1009
    ORDER BY movement.tarix1 DESC, movement.id DESC
) lastReceived
OUTER APPLY
(
    SELECT TOP (1)
        movement.tarix1 AS Tarix1,
        movement.mexaric AS Mexaric
    FROM dbo.hereketler movement
    WHERE movement.idcari = account.id
      AND movement.idherekettip = 1010
    ORDER BY movement.tarix1 DESC, movement.id DESC
) lastMade
WHERE account.id > 1
  AND ISNULL(account.aktiv, 1) = 1
ORDER BY AccountName;

DROP TABLE #AssistantProductStats;
DROP TABLE #AssistantSaleInvoices;
DROP TABLE #AssistantDocuments;
DROP TABLE #AssistantMovements;

EXEC dbo.p_Api_satis_hesabat_istifadeci
    @ilktarix = @MonthStart,
    @sontarix = @MonthEndInclusive;

EXEC dbo.pQaime_Satici_Toplam
    @ilktarix = @MonthStart,
    @sontarix = @MonthEndInclusive;";

    /// <summary>
    /// Turns dynamic procedure rows into at most ten named rows, sorted by net sales from highest
    /// to lowest. Rows that are not dictionaries or have no name are skipped, so an empty source
    /// yields an empty list.
    /// </summary>
    private static IReadOnlyList<AssistantWorkforceRow> MapWorkforce(
        IEnumerable<object> source,
        IReadOnlyList<string> nameKeys,
        IReadOnlyList<string> valueKeys,
        IReadOnlyList<string> secondaryKeys)
    {
        var rows = new List<AssistantWorkforceRow>();
        foreach (var item in source)
        {
            // Dapper's dynamic rows expose their columns as IDictionary<string, object>. Any other
            // item shape is ignored.
            if (item is not IDictionary<string, object> values)
                continue;

            var name = ReadText(values, nameKeys);
            if (string.IsNullOrWhiteSpace(name))
                continue;

            rows.Add(new AssistantWorkforceRow
            {
                Name = name,
                NetSales = ReadDecimal(values, valueKeys),
                SecondaryAmount = ReadDecimal(values, secondaryKeys)
            });
        }

        // Equal sales are ordered by name using Azerbaijani Latin culture rules with case ignored,
        // so the same names always come out in the same order.
        return rows
            .OrderByDescending(row => row.NetSales)
            .ThenBy(row => row.Name, StringComparer.Create(
                System.Globalization.CultureInfo.GetCultureInfo("az-Latn-AZ"),
                true))
            .Take(10)
            .ToArray();
    }

    /// <summary>
    /// Returns the trimmed text of the first listed key whose value is not blank, and an empty
    /// string when none has text.
    /// </summary>
    private static string ReadText(IDictionary<string, object> values, IReadOnlyList<string> keys)
    {
        foreach (var key in keys)
        {
            // This is a linear, case-insensitive scan. When no key matches, FirstOrDefault returns
            // a default pair whose Value is null, and the loop moves on to the next key.
            var pair = values.FirstOrDefault(item =>
                string.Equals(item.Key, key, StringComparison.OrdinalIgnoreCase));
            var text = pair.Value?.ToString()?.Trim();
            if (!string.IsNullOrWhiteSpace(text))
                return text;
        }

        return string.Empty;
    }

    /// <summary>
    /// Returns the first value among the listed keys that can be read as a decimal, and 0 when none
    /// can.
    /// </summary>
    private static decimal ReadDecimal(IDictionary<string, object> values, IReadOnlyList<string> keys)
    {
        foreach (var key in keys)
        {
            var pair = values.FirstOrDefault(item =>
                string.Equals(item.Key, key, StringComparison.OrdinalIgnoreCase));
            if (pair.Value is null)
                continue;
            if (pair.Value is decimal directValue)
                return directValue;
            // Numbers and strings implement IConvertible. A value that cannot convert, such as
            // non-numeric text, throws one of the exceptions caught below, and the next key is
            // tried.
            if (pair.Value is not IConvertible convertible)
                continue;

            try
            {
                // InvariantCulture means text is parsed with "." as the decimal separator,
                // whatever culture the server is set to.
                return convertible.ToDecimal(System.Globalization.CultureInfo.InvariantCulture);
            }
            catch (FormatException)
            {
            }
            catch (InvalidCastException)
            {
            }
        }

        return 0;
    }
}

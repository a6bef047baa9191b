/*
 * Serves reporting endpoints for one database named in the route: cash-desk totals with recent
 * history, a paged operation history, invoice and single-operation details, top-selling products
 * and daily sales and profit lists. Each action checks the database name, opens a connection from
 * the injected factory and runs parameterized Dapper SELECT queries, while profit figures come
 * from ProfitReportDataService. Invoice type 5 counts as a sale and type 6 as a return, and every
 * sum that uses both subtracts type 6. Requests share only the injected services and the constant
 * limits and operation-type list at the bottom of the class.
 */
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;
using Microsoft.Data.SqlClient;
using System.Data;
using System.Globalization;


namespace gallaro.Controllers
{

    /// <summary>
    /// Each action binds the first route segment as database and hands it to the connection
    /// factory, so one controller serves whichever database the URL names; JSON field names come
    /// from the anonymous objects and, for dynamic Dapper rows, straight from the SQL column
    /// aliases.
    /// </summary>
    [ApiController]
    [Route("{database}/[controller]")]

    public class EmeliyyatlarController : ControllerBase
    {
        /// <summary>
        /// Opens a connection for the database name taken from the route; each action disposes its
        /// connection through a using declaration.
        /// </summary>
        private readonly IDbConnectionFactory _connectionFactory;
        private readonly IConfiguration _configuration;
        /// <summary>
        /// Source of sales, profit and quantity totals and of the daily profit pages; the
        /// controller only formats what it returns.
        /// </summary>
        private readonly ProfitReportDataService _profitReportDataService;

        public EmeliyyatlarController(IDbConnectionFactory connectionFactory, IConfiguration configuration, ProfitReportDataService profitReportDataService)
        {
            _connectionFactory = connectionFactory;
            _configuration = configuration;
            _profitReportDataService = profitReportDataService;
        }

        [HttpGet("Emeliyatlar")]
        public async Task<IActionResult> GetEmeliyatlar([FromRoute] string database, DateTime startDate, DateTime endDate, int historyLimit = 20)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilənlər bazası adı tələb olunur.");

            // The connection is disposed when the method returns, after every query below has
            // finished.
            using var connection = _connectionFactory.CreateConnection(database);
            // Convert endDate to the next midnight, compared with <, to include the entire day
            endDate = endDate.Date.AddDays(1);

            // Kassa totals
            string kassaQuery = @"
                SELECT
                    SUM(CASE q.idqaimetip WHEN 5 THEN ISNULL(q.nagdodeme, 0) WHEN 6 THEN -ISNULL(q.nagdodeme, 0) ELSE 0 END) AS kassa_nagd,
                    SUM(CASE q.idqaimetip WHEN 5 THEN ISNULL(q.kreditodeme, 0) WHEN 6 THEN -ISNULL(q.kreditodeme, 0) ELSE 0 END) AS kassa_kart,
                    SUM(CASE q.idqaimetip WHEN 5 THEN ISNULL(q.bonusodeme, 0) WHEN 6 THEN -ISNULL(q.bonusodeme, 0) ELSE 0 END) AS kassa_bonus
                FROM dbo.Qaimeler AS q
                WHERE q.tarix1 >= @StartDate
                  AND q.tarix1 < @EndDate
                  AND q.idqaimetip IN (5, 6);
            ";
            // The aggregate has no GROUP BY, so it yields a single row whose sums are NULL when
            // nothing matches; for example a 100 cash sale and a 30 cash return in the range give
            // kassa_nagd 70.
            var kassaTotals = await connection.QueryFirstOrDefaultAsync(kassaQuery, new { StartDate = startDate, EndDate = endDate });

            // Kassalar list
            string kassalarQuery = @"
                WITH KassaTotals AS (
                    SELECT
                        k.id AS Id,
                        k.kassaad AS Kassa,
                        SUM(CASE q.idqaimetip WHEN 5 THEN ISNULL(q.nagdodeme, 0) WHEN 6 THEN -ISNULL(q.nagdodeme, 0) ELSE 0 END) AS Nagd,
                        SUM(CASE q.idqaimetip WHEN 5 THEN ISNULL(q.kreditodeme, 0) WHEN 6 THEN -ISNULL(q.kreditodeme, 0) ELSE 0 END) AS Bank,
                        SUM(CASE q.idqaimetip WHEN 5 THEN ISNULL(q.bonusodeme, 0) WHEN 6 THEN -ISNULL(q.bonusodeme, 0) ELSE 0 END) AS Bonus
                    FROM dbo.Qaimeler q
                    INNER JOIN dbo.kassalar k ON q.idkassa = k.id
                    WHERE q.tarix1 >= @StartDate
                      AND q.tarix1 < @EndDate
                      AND q.idqaimetip IN (5, 6)
                    GROUP BY k.id, k.kassaad
                ),
                MusteriSayiByKassa AS (
                    SELECT
                        dbo.Qaimeler.idkassa AS Id,
                        COUNT(*) AS MusteriSayi
                    FROM dbo.Qaimeler
                    WHERE dbo.Qaimeler.idqaimetip IN (5, 6)
                      AND dbo.Qaimeler.tarix1 >= @StartDate
                      AND dbo.Qaimeler.tarix1 < @EndDate
                    GROUP BY dbo.Qaimeler.idkassa
                )
                SELECT
                    KassaTotals.Id,
                    KassaTotals.Kassa,
                    KassaTotals.Nagd,
                    KassaTotals.Bank,
                    KassaTotals.Bonus,
                    ISNULL(MusteriSayiByKassa.MusteriSayi, 0) AS MusteriSayi
                FROM KassaTotals
                LEFT JOIN MusteriSayiByKassa ON KassaTotals.Id = MusteriSayiByKassa.Id
                ORDER BY KassaTotals.Kassa;
            ";
            // Totals are grouped per cash desk, and the inner join drops invoices whose idkassa
            // has no row in kassalar; MusteriSayi counts invoices of both types per desk and falls
            // back to 0 through the left join.
            var kassalarResults = await connection.QueryAsync(kassalarQuery, new { StartDate = startDate, EndDate = endDate });

            // Müşteri sayı (count)
            string musteriSayiQuery = @"
                SELECT COUNT(*)
                FROM dbo.Qaimeler q
                WHERE q.idqaimetip IN (5, 6)
                  AND q.tarix1 >= @StartDate
                  AND q.tarix1 < @EndDate;
            ";
            // Returns count here as well, so one sale plus one return gives 2.
            int musteriSayi = await connection.ExecuteScalarAsync<int>(
                musteriSayiQuery, new { StartDate = startDate, EndDate = endDate });

            // Tarixce
            string tarixceQueryWithPagination = @"
                SELECT TOP (@HistoryLimit)
                    dbo.herekettipler.herekettip AS 'Hereket Tipi',
                    dbo.hereketler.gorunenmebleg AS 'Api_Mebleg',
                    dbo.hereketler.idqaime AS 'İd Qaime',
                    dbo.hereketler.idherekettip AS 'İd Hereket Tipi',
                    dbo.hereketler.id AS 'İd',
                    dbo.hereketler.saat AS 'Tarix və Saat',
                    CONVERT(VARCHAR, dbo.hereketler.saat, 108) AS 'Saat',
                    COALESCE(dbo.cariler.cariad, '') AS 'Cari Hesab',
                    dbo.hereketler.idkassa AS 'İd Kassa',
                    COALESCE(dbo.kassalar.kassaad, '') AS 'Kassa'
                FROM dbo.hereketler
                INNER JOIN dbo.herekettipler ON dbo.hereketler.idherekettip = dbo.herekettipler.id
                LEFT JOIN dbo.cariler ON dbo.hereketler.idcari = dbo.cariler.id
                LEFT JOIN dbo.kassalar ON dbo.hereketler.idkassa = dbo.kassalar.id
                WHERE dbo.hereketler.idherekettip IN (1, 2, 1009, 1010, 1012, 1015, 1016) 
                  AND dbo.hereketler.saat >= @StartDate AND dbo.hereketler.saat < @EndDate
                ORDER BY dbo.hereketler.saat DESC, dbo.hereketler.id DESC;
            ";
            // Keeps the TOP value between 1 and 100: 0 becomes 1 and 500 becomes 100; history rows
            // come newest first, with id breaking ties on the same timestamp.
            int historyTake = Math.Clamp(historyLimit, 1, 100);
            var tarixceResults = await connection.QueryAsync(tarixceQueryWithPagination, new { StartDate = startDate, EndDate = endDate, HistoryLimit = historyTake });
            // endDate was already moved to the next midnight, so subtracting a day hands the
            // service the caller's end day at midnight rather than the exclusive bound used by the
            // SQL queries.
            var profit = await _profitReportDataService.GetTotalsAsync(database, startDate, endDate.AddDays(-1), HttpContext.RequestAborted);

            string message = "";
            // Both values use two decimals and the current culture's decimal separator.
            message = $"Satış: {profit.NetSales:0.00}    Mənfəət: {profit.Profit:0.00}";

            // Yoxlama
            if (kassaTotals == null && (tarixceResults == null || !tarixceResults.Any()) && profit.Quantity == 0)
                return NotFound("Məlumat tapılmadı.");

            // This point is reached unless the kassa row is null, the history is empty and the
            // sold quantity is zero all at once; profit, sales and quantity are rounded to two
            // decimals and the history is passed on as the Dapper result.
            return Ok(new
            {
                KassaStatus = kassaTotals,
                Kassalar = kassalarResults.ToList(),
                MusteriSayi = musteriSayi,
                Tarixce = tarixceResults,
                GunlukMenfeet = Math.Round(profit.Profit, 2),
                GunlukToplamSatis = Math.Round(profit.NetSales, 2),
                SatilanMehsulSayi = Math.Round(profit.Quantity, 2),
                Message = message
            });
        }

        /// <summary>
        /// Paged form of the history: a page of operations plus a count and amount total that cover
        /// every page for the same filter.
        /// </summary>
        [HttpGet("EmeliyatlarSehife")]
        public async Task<IActionResult> GetEmeliyatlarSehife(
            [FromRoute] string database,
            DateTime startDate,
            DateTime endDate,
            int page = 1,
            int pageSize = 100,
            string? typeIds = null,
            bool includeTime = false)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilənlər bazası adı tələb olunur.");

            // The bounds used below come from ReportDateTimeRange, not from the raw parameters;
            // when it rejects the input, its message is returned as a 400 response.
            if (!ReportDateTimeRange.TryCreate(startDate, endDate, includeTime, out var range, out var rangeError))
                return BadRequest(rangeError);

            // A page below 1 becomes 1, and the page size is held between 20 and 200, so pageSize
            // 5 becomes 20 and 1000 becomes 200.
            page = Math.Max(1, page);
            pageSize = Math.Clamp(pageSize, HistoryPageSizeMin, HistoryPageSizeMax);
            var operationTypes = ResolveHistoryOperationTypes(typeIds);
            // Rows skipped before this page, for example page 3 with pageSize 50 gives an offset
            // of 100.
            var offset = (page - 1) * pageSize;

            using var connection = _connectionFactory.CreateConnection(database);
            // Both statements use the same filter, so the first reports the total across all pages
            // while the second returns one page; ordering by saat then id keeps the order fixed
            // when timestamps tie, so consecutive pages neither repeat nor skip rows.
            const string query = @"
                SELECT
                    COUNT_BIG(*) AS TotalCount,
                    CAST(ISNULL(SUM(ISNULL(h.gorunenmebleg, 0)), 0) AS decimal(18, 2)) AS TotalAmount
                FROM dbo.hereketler h
                WHERE h.idherekettip IN @OperationTypes
                  AND h.saat >= @StartDate
                  AND h.saat < @EndDateExclusive;

                SELECT
                    ISNULL(ht.herekettip, '') AS HereketTipi,
                    ISNULL(h.gorunenmebleg, 0) AS Mebleg,
                    ISNULL(h.idqaime, 0) AS IdQaime,
                    ISNULL(h.idherekettip, 0) AS IdHereketTipi,
                    h.id AS Id,
                    h.saat AS TarixSaat,
                    CONVERT(varchar(8), h.saat, 108) AS Saat,
                    ISNULL(c.cariad, '') AS CariHesab,
                    ISNULL(h.idkassa, 0) AS IdKassa,
                    ISNULL(k.kassaad, '') AS Kassa
                FROM dbo.hereketler h
                INNER JOIN dbo.herekettipler ht ON h.idherekettip = ht.id
                LEFT JOIN dbo.cariler c ON h.idcari = c.id
                LEFT JOIN dbo.kassalar k ON h.idkassa = k.id
                WHERE h.idherekettip IN @OperationTypes
                  AND h.saat >= @StartDate
                  AND h.saat < @EndDateExclusive
                ORDER BY h.saat DESC, h.id DESC
                OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;
            ";

            // Dapper expands the OperationTypes array into a parameter list for IN; the command
            // stops after 20 seconds or when the client aborts the request.
            var command = new CommandDefinition(query, new
            {
                OperationTypes = operationTypes,
                StartDate = range.Start,
                EndDateExclusive = range.EndExclusive,
                Offset = offset,
                PageSize = pageSize
            }, commandTimeout: DefaultQueryTimeoutSeconds, cancellationToken: HttpContext.RequestAborted);

            // Result sets must be read in the order of the statements; the summary query has no
            // GROUP BY, so it always returns one row, with 0 count and 0 amount when nothing
            // matches.
            using var multi = await connection.QueryMultipleAsync(command);
            var summary = await multi.ReadSingleAsync<HistoryPageSummary>();
            var items = (await multi.ReadAsync<HistoryPageRow>()).ToList();

            // HasMore compares rows seen so far with the total: offset 100 plus 50 items against a
            // total of 180 gives true, against 150 gives false; offset is widened to long to match
            // COUNT_BIG.
            return Ok(new
            {
                Page = page,
                PageSize = pageSize,
                TotalCount = summary.TotalCount,
                TotalAmount = summary.TotalAmount,
                HasMore = (long)offset + items.Count < summary.TotalCount,
                Items = items
            });
        }

        /// <summary>
        /// Returns the product lines and the header rows of one invoice, with the number of lines
        /// and their summed quantity.
        /// </summary>
        [HttpGet("Emeliyatdetallar")]
        public async Task<IActionResult> GetEmeliyatdetallar([FromRoute] string database, int idQaime)

        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilənlər bazası adı tələb olunur.");

            using var connection = _connectionFactory.CreateConnection(database);

            // Query for order history detail
            string query = @"
                SELECT
                    dbo.mehsul.mehsul AS 'Məhsul Adı',
                    dbo.mehsul.barkod AS 'Barkod',
                    dbo.malhereket.miqdar AS 'Miqdar',
                    dbo.malhereket.endrimsonracixanqiymet AS 'Qiymət'
                FROM dbo.malhereket
                INNER JOIN dbo.mehsul ON dbo.malhereket.idmal = dbo.mehsul.id
                INNER JOIN dbo.cariler ON dbo.malhereket.idcari = dbo.cariler.id
                INNER JOIN dbo.Qaimetipler ON dbo.malhereket.idqaimetipi = dbo.Qaimetipler.id
                INNER JOIN dbo.istifadeciler ON dbo.malhereket.idistifadeci = dbo.istifadeciler.id
                WHERE dbo.malhereket.idqaime = @IdQaime;
            ";

            // Header rows come only from operation types 1, 2, 1015 and 1016, and the inner joins
            // drop a row whose counterparty, operation type or user is missing.
            string qaimedetallarQuery = @"
                SELECT
                    CONVERT(VARCHAR, dbo.hereketler.saat, 120) AS 'Tarix Saat',
                    dbo.cariler.cariad AS 'Cari Hesab',
                    dbo.herekettipler.herekettip AS 'Hərəkət Növü',
                    dbo.istifadeciler.istifadeci AS 'İstifadəçi',
                    ISNULL(dbo.hereketler.nomre, '') AS 'Nömrə'
                FROM
                    dbo.hereketler
                INNER JOIN
                    dbo.cariler ON dbo.hereketler.idcari = dbo.cariler.id
                INNER JOIN
                    dbo.herekettipler ON dbo.hereketler.idherekettip = dbo.herekettipler.id
                INNER JOIN
                    dbo.istifadeciler ON dbo.hereketler.idistifadeci = dbo.istifadeciler.id
                WHERE
                    dbo.hereketler.idqaime = @IdQaime AND dbo.hereketler.idherekettip IN (1, 2, 1015, 1016);
            ";

            // Product lines likewise need matching product, counterparty, invoice type and user
            // rows because of the inner joins.
            var emeliyatDetayResults = await connection.QueryAsync(query, new { IdQaime = idQaime });

            var qaimeResults = await connection.QueryAsync(qaimedetallarQuery, new { IdQaime = idQaime });

            // Both lists must be non-empty; an invoice with lines but no matching header row also
            // gets 404.
            if (emeliyatDetayResults == null || !emeliyatDetayResults.Any() || qaimeResults == null || !qaimeResults.Any())
                return NotFound("Məlumat tapılmadı.");

            // İş mantığı: ümumi məhsul sayı və miqdar hesablanır
            int ProductCount = emeliyatDetayResults.Count();
            // The sum reads the dynamic column through its alias Miqdar, so renaming that alias
            // breaks it; lines with quantities 2, 1.5 and 4 give 7.5, and a product on two lines
            // counts twice in ProductCount.
            decimal TotalSalesAmount = emeliyatDetayResults.Sum(x => (decimal)Convert.ToDecimal(x.Miqdar));

            return Ok(new
            {
                ÇeşidSayı = ProductCount,
                MiqdarSayı = TotalSalesAmount,
                Detallar = emeliyatDetayResults,
                Qaimedetallar = qaimeResults
            });
        }

        /// <summary>
        /// Returns one operation by id, limited to types 1009, 1010 and 1012.
        /// </summary>
        [HttpGet("hereketdetallar")]
        public async Task<IActionResult> Gethereketdetallar([FromRoute] string database, int id)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilənlər bazası adı tələb olunur.");

            using var connection = _connectionFactory.CreateConnection(database);

            // A missing counterparty becomes an empty name, but the inner join on odemetipler
            // drops an operation without a matching payment type.
            string emeliyyatQuery = @"
                SELECT
                    dbo.hereketler.id,
                    dbo.herekettipler.herekettip,
                    COALESCE(dbo.cariler.cariad, '') AS 'Cari Hesab',
                    dbo.hereketler.saat AS 'Tarix Saat',
                    dbo.hereketler.gorunenmebleg AS 'Məbləğ',
                    COALESCE(dbo.hereketler.qeydler, '') AS 'Qeydlər',
                    dbo.odemetipler.odemetip AS 'Ödəniş'
                FROM
                    dbo.hereketler
                LEFT OUTER JOIN dbo.cariler ON dbo.hereketler.idcari = dbo.cariler.id
                INNER JOIN dbo.herekettipler ON dbo.hereketler.idherekettip = dbo.herekettipler.id
                INNER JOIN dbo.odemetipler ON dbo.hereketler.idodeme = dbo.odemetipler.id
                WHERE
                    dbo.hereketler.idherekettip IN (1009, 1010, 1012) AND dbo.hereketler.id = @Param1;
            ";

            // An id belonging to another operation type returns no row, so the caller gets 404.
            var emeliyyat = await connection.QueryFirstOrDefaultAsync(emeliyyatQuery, new { Param1 = id });

            if (emeliyyat == null)
                return NotFound("Məlumat tapılmadı.");

            return Ok(emeliyyat);
        }

        /// <summary>
        /// Ranks products by net quantity sold between the two dates.
        /// </summary>
        [HttpGet("EnCoxSatilanMehsullar")]
        public async Task<IActionResult> GetEnCoxSatilanMehsullar([FromRoute] string database, DateTime startDate, DateTime endDate, int limit = 20)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilənlər bazası adı tələb olunur.");

            // Out-of-range limits are not clamped the same way: 0 or a negative value becomes 20,
            // while 500 becomes 100.
            var normalizedLimit = limit < 1 ? 20 : limit > 100 ? 100 : limit;
            using var connection = _connectionFactory.CreateConnection(database);
            // endDate is not moved to the next midnight here; the query compares with <=, so the
            // time part of endDate bounds the last day.
            var rows = await LoadEnCoxSatilanMehsullar(connection, startDate, endDate, normalizedLimit);

            return Ok(rows);
        }

        /// <summary>
        /// Lists every day returned by the profit service with a display label.
        /// </summary>
        [HttpGet("Gunleregoremenfeet")]
        public async Task<IActionResult> GetGunleregoremenfeet([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilənlər bazası adı tələb olunur.");

            // Labels use the server's local clock, so today and yesterday follow the server's time
            // zone.
            var today = DateTime.Now.Date;
            var yesterday = today.AddDays(-1);
            var culture = System.Globalization.CultureInfo.GetCultureInfo("az-Latn-AZ");

            // Page 1 with int.MaxValue as page size asks the service for all daily rows at once.
            var report = await _profitReportDataService.GetDailyPageAsync(database, 1, int.MaxValue, HttpContext.RequestAborted);
            // The labels match only when r.Date is exactly midnight of today or yesterday; other
            // days get day and month names in Azerbaijani Latin script.
            var results = report.Items
                .Select(r => new
                {
                    Gün = r.Date == today
            ? "Bu Gün"
            : r.Date == yesterday
                ? "Dünən"
                : r.Date.ToString("dd MMMM", culture),
                    Satış = r.Sales,
                    Mənfəətiniz = r.Profit
                })
                .ToList();

            return Ok(results);
        }

        /// <summary>
        /// Paged form of the daily list that also passes on the service's totals and hasMore flag.
        /// </summary>
        [HttpGet("GunleregoremenfeetSehife")]
        public async Task<IActionResult> GetGunleregoremenfeetSehife(
            [FromRoute] string database,
            int page = 1,
            int pageSize = 100)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilənlər bazası adı tələb olunur.");

            // Page below 1 becomes 1 and the page size is held between 20 and 200.
            page = Math.Max(1, page);
            pageSize = Math.Clamp(pageSize, DailyPageSizeMin, DailyPageSizeMax);

            var report = await _profitReportDataService.GetDailyPageAsync(database, page, pageSize, HttpContext.RequestAborted);

            var today = DateTime.Today;
            var yesterday = today.AddDays(-1);
            var culture = System.Globalization.CultureInfo.GetCultureInfo("az-Latn-AZ");

            // tarix uses the invariant yyyy-MM-dd format for machines, while Gün carries the same
            // label as the unpaged list; items is projected lazily and enumerated during
            // serialization.
            return Ok(new
            {
                page = page,
                pageSize = pageSize,
                totalCount = report.TotalCount,
                totalSales = report.TotalSales,
                totalProfit = report.TotalProfit,
                hasMore = report.HasMore,
                items = report.Items.Select(row => new
                {
                    tarix = row.Date.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture),
                    Gün = row.Date == today
                        ? "Bu Gün"
                        : row.Date == yesterday
                            ? "Dünən"
                            : row.Date.ToString("dd MMMM", culture),
                    Satış = row.Sales,
                    Mənfəətiniz = row.Profit
                })
            });
        }

        /// <summary>
        /// Applied only to the paged history command; the other queries use the connection's
        /// default timeout.
        /// </summary>
        private const int DefaultQueryTimeoutSeconds = 20;
        private const int HistoryPageSizeMin = 20;
        private const int HistoryPageSizeMax = 200;
        private const int DailyPageSizeMin = 20;
        private const int DailyPageSizeMax = 200;
        /// <summary>
        /// The operation types the paged history may show; the history query in GetEmeliyatlar
        /// lists the same ids literally, so a change here does not reach it.
        /// </summary>
        private static readonly int[] HistoryOperationTypes = [1, 2, 1009, 1010, 1012, 1015, 1016];

        /// <summary>
        /// Turns a comma list such as "2, abc, 1009, 2, 7" into [2, 1009]: text that fails to parse
        /// becomes 0, which is then filtered out with every other id not in the list, and
        /// duplicates are removed.
        /// </summary>
        private static int[] ResolveHistoryOperationTypes(string? typeIds)
        {
            if (string.IsNullOrWhiteSpace(typeIds))
                return HistoryOperationTypes;

            var allowed = HistoryOperationTypes.ToHashSet();
            var requested = typeIds
                .Split(',', StringSplitOptions.RemoveEmptyEntries | StringSplitOptions.TrimEntries)
                .Select(value => int.TryParse(value, out var id) ? id : 0)
                .Where(allowed.Contains)
                .Distinct()
                .ToArray();

            // When nothing usable remains, the full list is used instead of an empty array, which
            // would leave the IN list empty; the shared static array is returned as is, so callers
            // must not modify it.
            return requested.Length > 0 ? requested : HistoryOperationTypes;
        }

        /// <summary>
        /// Net quantity is sales minus returns per product, and the amount is quantity times price
        /// less the per-unit discount; selling 10 and returning 3 at price 2.50 with 0.50 discount
        /// gives Miqdar 7 and Mebleg 14.00.
        /// </summary>
        private static async Task<IEnumerable<EnCoxSatilanMehsulRow>> LoadEnCoxSatilanMehsullar(
            IDbConnection connection,
            DateTime startDate,
            DateTime endDate,
            int limit)
        {
            // HAVING drops products whose returns equal or exceed their sales; ROW_NUMBER numbers
            // the rows from 1 in the same order as the final ORDER BY, and TOP applies after that
            // ordering.
            return await connection.QueryAsync<EnCoxSatilanMehsulRow>(
                @"
                WITH ProductSales AS (
                    SELECT
                        me.id AS Id,
                        ISNULL(me.mehsul, '') AS Mehsul,
                        ISNULL(me.barkod, '') AS Barkod,
                        ISNULL(me.qalan, 0) AS Qaliq,
                        CAST(SUM(CASE
                            WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                            WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0)
                            ELSE 0
                        END) AS decimal(18, 3)) AS Miqdar,
                        CAST(SUM(CASE
                            WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0))
                            WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0) * (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0))
                            ELSE 0
                        END) AS decimal(18, 2)) AS Mebleg
                    FROM dbo.malhereket mh
                    INNER JOIN dbo.mehsul me ON me.id = mh.idmal
                    WHERE mh.idqaimetipi IN (5, 6)
                      AND mh.tarix1 >= @StartDate
                      AND mh.tarix1 <= @EndDate
                    GROUP BY me.id, me.mehsul, me.barkod, me.qalan
                    HAVING SUM(CASE
                        WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                        WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0)
                        ELSE 0
                    END) > 0
                )
                SELECT TOP (@Limit)
                    ROW_NUMBER() OVER (ORDER BY Miqdar DESC, Mebleg DESC, Mehsul ASC) AS Sira,
                    Id,
                    Mehsul,
                    Barkod,
                    Miqdar,
                    Mebleg,
                    Qaliq
                FROM ProductSales
                ORDER BY Miqdar DESC, Mebleg DESC, Mehsul ASC;
            ",
                new { StartDate = startDate, EndDate = endDate, Limit = limit });
        }

        /// <summary>
        /// Maps the first result set of the paged history; TotalCount is long because COUNT_BIG
        /// returns bigint.
        /// </summary>
        private sealed class HistoryPageSummary
        {
            public long TotalCount { get; set; }
            public decimal TotalAmount { get; set; }
        }

        /// <summary>
        /// Property names match the SQL aliases so Dapper can map the page rows; the value columns
        /// are wrapped in ISNULL so the non-nullable properties always receive a value.
        /// </summary>
        private sealed class HistoryPageRow
        {
            public string HereketTipi { get; set; } = string.Empty;
            public decimal Mebleg { get; set; }
            public int IdQaime { get; set; }
            public int IdHereketTipi { get; set; }
            public int Id { get; set; }
            public DateTime TarixSaat { get; set; }
            public string Saat { get; set; } = string.Empty;
            public string CariHesab { get; set; } = string.Empty;
            public int IdKassa { get; set; }
            public string Kassa { get; set; } = string.Empty;
        }

        /// <summary>
        /// Sira is long because ROW_NUMBER returns bigint, and Qaliq carries the product's qalan
        /// value at query time rather than anything from the date range.
        /// </summary>
        private sealed class EnCoxSatilanMehsulRow
        {
            public long Sira { get; set; }
            public int Id { get; set; }
            public string Mehsul { get; set; } = string.Empty;
            public string Barkod { get; set; } = string.Empty;
            public decimal Miqdar { get; set; }
            public decimal Mebleg { get; set; }
            public decimal Qaliq { get; set; }
        }
    }
}

/*
 * Serves five paged HTTP GET reports over the dbo.mehsul table in a database picked by the first
 * route segment. Each action checks the database name and opens a connection from the factory. It
 * then computes a 200-row offset, runs a one-row totals query and then a paged row query, and
 * returns both together. The actions differ only in their filter: qalan above zero, below zero,
 * equal to zero, no filter, or a LIKE search over mehsul and barkod. When the requested page holds
 * no rows, the action answers 404 even though totals were computed.
 */
using gallaro.Helper;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers
{
    /// <summary>
    /// The {database} token puts the database name in the path ahead of the controller token, so
    /// the actions resolve under paths such as {database}/mehsul/musbetmehsullar.
    /// </summary>
    [ApiController]
    [Route("{database}/[controller]")]
    public class mehsulController : ControllerBase
    {
        /// <summary>
        /// Each action asks this factory for its own connection, passing it the route's database
        /// name.
        /// </summary>
        private readonly IDbConnectionFactory _connectionFactory;
        private readonly IConfiguration _configuration;

        public mehsulController(IDbConnectionFactory connectionFactory, IConfiguration configuration)
        {
            _connectionFactory = connectionFactory;
            _configuration = configuration;
        }

        /// <summary>
        /// Lists rows whose qalan, with NULL read as 0, is above zero. The totals sum qalan times
        /// price over those same rows only.
        /// </summary>
        [HttpGet("musbetmehsullar")]
        public async Task<IActionResult> GetPositiveProducts([FromRoute] string database, int pageNumber = 1)
        {
            // Whitespace is rejected before the name reaches the connection factory, so no
            // connection is opened for a blank segment.
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            // The using declaration disposes the connection when the method returns, including on
            // the early NotFound return.
            using var connection = _connectionFactory.CreateConnection(database);
            const int pageSize = 200;
            // pageNumber 3 gives (3 - 1) * 200 = 400, so rows 1 to 400 are skipped. A pageNumber
            // of 0 or below is clamped to 1, giving offset 0.
            int offset = (Math.Max(pageNumber, 1) - 1) * pageSize;

            // An aggregate without GROUP BY yields exactly one row even if no product matches, and
            // SUM is then NULL. For example, qalan 5 with aqiymet 2.50 adds 12.50 to alistoplam.
            // The count covers the whole filtered table, not just the current page.
            const string countQuery = @"
                SELECT
                    CAST(SUM(CASE WHEN ISNULL(me.qalan, 0) > 0 THEN ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) ELSE 0 END) AS NUMERIC(18, 2)) AS [alistoplam],
                    CAST(SUM(CASE WHEN ISNULL(me.qalan, 0) > 0 THEN ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) ELSE 0 END) AS NUMERIC(18, 2)) AS [satistoplam],
                    COUNT(CASE WHEN ISNULL(me.qalan, 0) > 0 THEN 1 END) AS [Cesid say]
                FROM dbo.mehsul AS me;
            ";
            // Dapper returns a dynamic row whose members are the column aliases, and these are
            // serialized as-is under Totals.
            var totals = await connection.QueryFirstOrDefaultAsync(countQuery);
            if (totals is null)
            {
                return NotFound("Hesaplama neticeleri yoxdur.");
            }

            // The LEFT OUTER JOIN keeps products with no matching cariler row and turns their
            // cariad into an empty string. ORDER BY me.id is required by OFFSET/FETCH and keeps
            // page boundaries stable between calls.
            const string dataQuery = @"
                SELECT
                    me.id AS [Malın ID],
                    me.mehsul AS [Məhsul Adı],
                    me.aqiymet AS [Məhsulun Alış Qiyməti],
                    me.sqiymet AS [Məhsulun Satış Qiyməti],
                    ISNULL(cr.cariad, '') AS [Tədarükçünün Adı],
                    ISNULL(me.giren, 0) AS [Giren],
                    ISNULL(me.cixan, 0) AS [Cixan],
                    ISNULL(me.qalan, 0) AS [Qalan Miqdar],
                    CAST(CASE WHEN ISNULL(me.qalan, 0) > 0 THEN ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) ELSE 0 END AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği],
                    CAST(CASE WHEN ISNULL(me.qalan, 0) > 0 THEN ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) ELSE 0 END AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti],
                    me.barkod
                FROM dbo.mehsul AS me
                LEFT OUTER JOIN dbo.cariler AS cr ON cr.id = me.idtedaukcu
                WHERE ISNULL(me.qalan, 0) > 0
                ORDER BY me.id
                OFFSET @Offset ROWS
                FETCH NEXT @PageSize ROWS ONLY;
            ";
            // The anonymous object's property names bind to @Offset and @PageSize in the SQL.
            var products = await connection.QueryAsync(dataQuery, new { Offset = offset, PageSize = pageSize });

            // A page past the last one comes back empty and so becomes a 404 instead of an empty
            // list.
            return products.Any()
                ? Ok(new { Totals = totals, Products = products })
                : NotFound("Məhsul Tapılmadı.");
        }

        /// <summary>
        /// Same flow as the positive report, but it keeps rows whose qalan is below zero.
        /// </summary>
        [HttpGet("menfimehsullar")]
        public async Task<IActionResult> GetNegativeProducts([FromRoute] string database, int pageNumber = 1)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            const int pageSize = 200;
            int offset = (Math.Max(pageNumber, 1) - 1) * pageSize;

            // Both sums are fixed at 0 here, so only the count of negative rows carries
            // information.
            const string countQuery = @"
                SELECT
                    CAST(0 AS NUMERIC(18, 2)) AS [alistoplam],
                    CAST(0 AS NUMERIC(18, 2)) AS [satistoplam],
                    COUNT(CASE WHEN ISNULL(me.qalan, 0) < 0 THEN 1 END) AS [Cesid say]
                FROM dbo.mehsul AS me;
            ";
            var totals = await connection.QueryFirstOrDefaultAsync(countQuery);
            if (totals is null)
            {
                return NotFound("Hesaplama neticeleri yoxdur.");
            }

            // Because qalan is negative, the per-row amounts are negative as well. For example,
            // qalan -3 with aqiymet 4 gives -12.00.
            const string dataQuery = @"
                SELECT
                    me.id AS [Malın ID],
                    me.mehsul AS [Məhsul Adı],
                    me.aqiymet AS [Məhsulun Alış Qiyməti],
                    me.sqiymet AS [Məhsulun Satış Qiyməti],
                    ISNULL(cr.cariad, '') AS [Tədarükçünün Adı],
                    ISNULL(me.giren, 0) AS [Giren],
                    ISNULL(me.cixan, 0) AS [Cixan],
                    ISNULL(me.qalan, 0) AS [Qalan Miqdar],
                    CAST(CASE WHEN ISNULL(me.qalan, 0) < 0 THEN ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) ELSE 0 END AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği],
                    CAST(CASE WHEN ISNULL(me.qalan, 0) < 0 THEN ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) ELSE 0 END AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti],
                    me.barkod
                FROM dbo.mehsul AS me
                LEFT OUTER JOIN dbo.cariler AS cr ON cr.id = me.idtedaukcu
                WHERE ISNULL(me.qalan, 0) < 0
                ORDER BY me.id
                OFFSET @Offset ROWS
                FETCH NEXT @PageSize ROWS ONLY;
            ";
            var products = await connection.QueryAsync(dataQuery, new { Offset = offset, PageSize = pageSize });

            return products.Any()
                ? Ok(new { Totals = totals, Products = products })
                : NotFound("Məhsul Tapılmadı.");
        }

        /// <summary>
        /// Same flow, but it keeps rows whose qalan is 0 or NULL, because ISNULL folds NULL into
        /// zero.
        /// </summary>
        [HttpGet("sifirqalanlar")]
        public async Task<IActionResult> GetZeroQuantityProducts([FromRoute] string database, int pageNumber = 1)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            const int pageSize = 200;
            int offset = (Math.Max(pageNumber, 1) - 1) * pageSize;

            const string countQuery = @"
                SELECT
                    CAST(0 AS NUMERIC(18, 2)) AS [alistoplam],
                    CAST(0 AS NUMERIC(18, 2)) AS [satistoplam],
                    COUNT(CASE WHEN ISNULL(me.qalan, 0) = 0 THEN 1 END) AS [Cesid say]
                FROM dbo.mehsul AS me;
            ";
            var totals = await connection.QueryFirstOrDefaultAsync(countQuery);
            if (totals is null)
            {
                return NotFound("Hesaplama neticeleri yoxdur.");
            }

            // Both amount columns are constant zeros, which matches what qalan 0 times any price
            // would give.
            const string dataQuery = @"
                SELECT
                    me.id AS [Malın ID],
                    me.mehsul AS [Məhsul Adı],
                    me.aqiymet AS [Məhsulun Alış Qiyməti],
                    me.sqiymet AS [Məhsulun Satış Qiyməti],
                    ISNULL(cr.cariad, '') AS [Tədarükçünün Adı],
                    ISNULL(me.giren, 0) AS [Giren],
                    ISNULL(me.cixan, 0) AS [Cixan],
                    ISNULL(me.qalan, 0) AS [Qalan Miqdar],
                    CAST(0 AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği],
                    CAST(0 AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti],
                    me.barkod
                FROM dbo.mehsul AS me
                LEFT OUTER JOIN dbo.cariler AS cr ON cr.id = me.idtedaukcu
                WHERE ISNULL(me.qalan, 0) = 0
                ORDER BY me.id
                OFFSET @Offset ROWS
                FETCH NEXT @PageSize ROWS ONLY;
            ";
            var products = await connection.QueryAsync(dataQuery, new { Offset = offset, PageSize = pageSize });

            return products.Any()
                ? Ok(new { Totals = totals, Products = products })
                : NotFound("Məhsul Tapılmadı.");
        }

        /// <summary>
        /// Same flow with no qalan filter, so every product row is paged through.
        /// </summary>
        [HttpGet("butunmehsullar")]
        public async Task<IActionResult> GetAllProducts([FromRoute] string database, int pageNumber = 1)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            const int pageSize = 200;
            int offset = (Math.Max(pageNumber, 1) - 1) * pageSize;

            // COUNT(*) counts rows whatever their qalan holds, including NULL.
            const string countQuery = @"
                SELECT
                    CAST(0 AS NUMERIC(18, 2)) AS [alistoplam],
                    CAST(0 AS NUMERIC(18, 2)) AS [satistoplam],
                    COUNT(*) AS [Cesid say]
                FROM dbo.mehsul;
            ";
            var totals = await connection.QueryFirstOrDefaultAsync(countQuery);
            if (totals is null)
            {
                return NotFound("Hesaplama neticeleri yoxdur.");
            }

            // With no CASE guard, negative qalan rows contribute negative amounts and zero rows
            // contribute 0.00.
            const string dataQuery = @"
                SELECT
                    me.id AS [Malın ID],
                    me.mehsul AS [Məhsul Adı],
                    me.aqiymet AS [Məhsulun Alış Qiyməti],
                    me.sqiymet AS [Məhsulun Satış Qiyməti],
                    ISNULL(cr.cariad, '') AS [Tədarükçünün Adı],
                    ISNULL(me.giren, 0) AS [Giren],
                    ISNULL(me.cixan, 0) AS [Cixan],
                    ISNULL(me.qalan, 0) AS [Qalan Miqdar],
                    CAST(ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği],
                    CAST(ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti],
                    me.barkod
                FROM dbo.mehsul AS me
                LEFT OUTER JOIN dbo.cariler AS cr ON cr.id = me.idtedaukcu
                ORDER BY me.id
                OFFSET @Offset ROWS
                FETCH NEXT @PageSize ROWS ONLY;
            ";
            var products = await connection.QueryAsync(dataQuery, new { Offset = offset, PageSize = pageSize });

            return products.Any()
                ? Ok(new { Totals = totals, Products = products })
                : NotFound("Məhsul Tapılmadı.");
        }

        /// <summary>
        /// Searches product names and barcodes. Unlike the other reports, its totals and page rows
        /// both follow the search filter rather than a qalan filter.
        /// </summary>
        [HttpGet("axtarmehsul")]
        public async Task<IActionResult> Getaxtarmehsul([FromRoute] string database, int pageNumber = 1, string search = "")
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            const int pageSize = 200;
            int offset = (Math.Max(pageNumber, 1) - 1) * pageSize;
            // A search of "abc" becomes "%abc%". The default empty string becomes "%%", which
            // matches every row whose mehsul or barkod is not NULL. Any % or _ typed into search
            // acts as a LIKE wildcard.
            var searchPattern = $"%{search}%";

            // The sums run over every matching row with no sign check, so negative qalan rows
            // lower the totals. The WHERE clause repeats the row query's filter, so the totals
            // describe the whole search result rather than one page.
            const string countQuery = @"
                SELECT
                    CAST(SUM(ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0)) AS NUMERIC(18, 2)) AS [alistoplam],
                    CAST(SUM(ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0)) AS NUMERIC(18, 2)) AS [satistoplam],
                    COUNT(*) AS [Cesid say]
                FROM dbo.mehsul AS me
                WHERE me.mehsul LIKE @SearchPattern
                   OR me.barkod LIKE @SearchPattern;
            ";
            // The same searchPattern value is passed here and to the row query, which keeps the
            // counts and rows consistent.
            var totals = await connection.QueryFirstOrDefaultAsync(countQuery, new { SearchPattern = searchPattern });
            if (totals is null)
            {
                return NotFound("Hesaplama neticeleri yoxdur.");
            }

            // This query has no join to cariler, so its rows carry no supplier-name column, unlike
            // the other four reports.
            const string dataQuery = @"
                SELECT
                    me.id AS [Malın ID],
                    me.mehsul AS [Məhsul Adı],
                    me.aqiymet AS [Məhsulun Alış Qiyməti],
                    me.sqiymet AS [Məhsulun Satış Qiyməti],
                    ISNULL(me.giren, 0) AS [Giren],
                    ISNULL(me.cixan, 0) AS [Cixan],
                    ISNULL(me.qalan, 0) AS [Qalan Miqdar],
                    CAST(ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği],
                    CAST(ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti],
                    me.barkod
                FROM dbo.mehsul AS me
                WHERE me.mehsul LIKE @SearchPattern
                   OR me.barkod LIKE @SearchPattern
                ORDER BY me.id
                OFFSET @Offset ROWS
                FETCH NEXT @PageSize ROWS ONLY;
            ";
            // All three parameters are bound by name, and SearchPattern is used twice in the OR
            // condition.
            var products = await connection.QueryAsync(dataQuery, new { Offset = offset, PageSize = pageSize, SearchPattern = searchPattern });

            // An empty page gives 404 here too, including when the search matches nothing, which
            // leaves a count of 0 and NULL sums.
            return products.Any()
                ? Ok(new { Totals = totals, Products = products })
                : NotFound("Məhsul Tapılmadı.");
        }
    }
}

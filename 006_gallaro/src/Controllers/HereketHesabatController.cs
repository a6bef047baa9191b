/*
 * Serves back-office report endpoints against a database chosen by the route segment: customer and
 * product pickers, customer movement-type counts, and customer account and stock movement ledgers.
 * Every action first rejects a blank database name, then opens a connection through the injected
 * factory and runs one Dapper query per request. Both ledger actions share the same pipeline:
 * validate inputs, turn the date range and optional page into SQL parameters, and run a CTE query
 * that computes running balances over the item's whole history before filtering. They then return
 * either page metadata with SQL window totals, or every row with totals summed in C#.
 */
using gallaro.Helper;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers
{
    [ApiController]
    [Route("{database}/[controller]")]
    public class HereketHesabatController : ControllerBase
    {
        /// <summary>
        /// Fixed set of movement types the customer report accepts. Its order is the order
        /// CariHereketTipleri returns, and its ids are the only types CariHereketleri will query or
        /// accept.
        /// </summary>
        private static readonly IReadOnlyList<CustomerMovementTypeOption> CustomerMovementTypes =
        [
            new(1, "Alış"),
            new(2, "Satış"),
            new(1015, "Alış qaytarma"),
            new(1016, "Satış qaytarma"),
            new(1010, "Ödəniş etmişik"),
            new(1009, "Ödəniş almışıq")
        ];

        /// <summary>
        /// Built once from the list for constant-time membership checks when validating requested
        /// type ids. It is also passed to SQL as an array, which Dapper expands into an IN list.
        /// </summary>
        private static readonly IReadOnlySet<int> CustomerMovementTypeIds = CustomerMovementTypes
            .Select(item => item.Id)
            .ToHashSet();

        private readonly IDbConnectionFactory _connectionFactory;

        public HereketHesabatController(IDbConnectionFactory connectionFactory)
        {
            _connectionFactory = connectionFactory;
        }

        [HttpGet("cariler")]
        public async Task<IActionResult> CariSecim([FromRoute] string database, [FromQuery] string? search = null)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);

            const string sql = @"
SELECT TOP (80)
    id,
    ISNULL(kodu, '') AS kodu,
    ISNULL(cariad, '') AS ad,
    ISNULL(firma, '') AS firma,
    ISNULL(tel1, '') AS tel1
FROM dbo.cariler
WHERE id > 1
  AND ISNULL(cariad, '') <> ''
  AND (
      @Search = ''
      OR cariad LIKE @SearchPattern
      OR kodu LIKE @SearchPattern
      OR firma LIKE @SearchPattern
      OR tel1 LIKE @SearchPattern
  )
ORDER BY cariad;
";

            var rows = await connection.QueryAsync(sql, SearchParameters(search));
            return Ok(rows);
        }

        /// <summary>
        /// Product picker with the same TOP 80 and blank-search behaviour as CariSecim. It matches
        /// name, barcode or code and returns the stored remaining quantity, defaulting to 0 when
        /// null.
        /// </summary>
        [HttpGet("mehsullar")]
        public async Task<IActionResult> MehsulSecim([FromRoute] string database, [FromQuery] string? search = null)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);

            const string sql = @"
SELECT TOP (80)
    id,
    ISNULL(mehsul, '') AS ad,
    ISNULL(barkod, '') AS barkod,
    ISNULL(kod, '') AS kod,
    ISNULL(qalan, 0) AS qaliq
FROM dbo.mehsul
WHERE ISNULL(mehsul, '') <> ''
  AND (
      @Search = ''
      OR mehsul LIKE @SearchPattern
      OR barkod LIKE @SearchPattern
      OR kod LIKE @SearchPattern
  )
ORDER BY mehsul;
";

            var rows = await connection.QueryAsync(sql, SearchParameters(search));
            return Ok(rows);
        }

        /// <summary>
        /// Counts movements per allowed type across all customers with idcari &gt; 1, then projects
        /// the full static list. A type with no movements still appears, with hereketSayi 0 from
        /// GetValueOrDefault. Order follows CustomerMovementTypes, not the grouped query.
        /// </summary>
        [HttpGet("cari-hereket-tipleri")]
        public async Task<IActionResult> CariHereketTipleri([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);

            const string sql = @"
SELECT
    movement.idherekettip AS Id,
    COUNT_BIG(movement.id) AS HereketSayi
FROM dbo.hereketler movement
WHERE movement.idcari > 1
  AND movement.idherekettip IN @AllowedMovementTypeIds
GROUP BY movement.idherekettip;";

            // COUNT_BIG yields a bigint, which is why CustomerMovementTypeCount.HereketSayi is a
            // long. The dictionary works because GROUP BY leaves at most one row per type id.
            var counts = (await connection.QueryAsync<CustomerMovementTypeCount>(
                    sql,
                    new { AllowedMovementTypeIds = CustomerMovementTypeIds.ToArray() }))
                .ToDictionary(item => item.Id, item => item.HereketSayi);

            var types = CustomerMovementTypes.Select(item => new
            {
                id = item.Id,
                ad = item.Name,
                hereketSayi = counts.GetValueOrDefault(item.Id)
            });

            return Ok(types);
        }

        /// <summary>
        /// Customer account ledger. Passing page switches to paged output with totals computed over
        /// the whole filtered set, and descending only changes row order and paging order. Omitting
        /// hereketTipleri means all allowed types.
        /// </summary>
        [HttpGet("cari-hereketleri")]
        public async Task<IActionResult> CariHereketleri(
            [FromRoute] string database,
            [FromQuery] int idcari,
            [FromQuery] bool hamisi = false,
            [FromQuery] string? ilktarix = null,
            [FromQuery] string? sontarix = null,
            [FromQuery] string? hereketTipleri = null,
            [FromQuery] int? page = null,
            [FromQuery] int pageSize = 100,
            [FromQuery] bool descending = false)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            // Ids of 1 or below are rejected, matching the id > 1 filters in the picker and
            // type-count queries.
            if (idcari <= 1)
            {
                return BadRequest("Cari hesab seçilməyib.");
            }

            var range = ParseDateRange(hamisi, ilktarix, sontarix);
            if (!range.IsValid)
            {
                return BadRequest(range.Message);
            }

            // A non-empty parameter that parses to no valid ids, such as "abc,0", is an error. It
            // is not treated as "all types", which only an absent or blank parameter selects.
            var selectedTypeIds = ParseMovementTypeIds(hereketTipleri);
            if (!string.IsNullOrWhiteSpace(hereketTipleri) && selectedTypeIds.Count == 0)
            {
                return BadRequest("Ən azı bir düzgün hərəkət tipi seçilməlidir.");
            }

            // Every requested id must be one of the static types. For example, "1,3" fails because
            // 3 is not in CustomerMovementTypeIds.
            if (selectedTypeIds.Any(id => !CustomerMovementTypeIds.Contains(id)))
            {
                return BadRequest("Seçilmiş hərəkət tipi cari hesab hesabatına aid deyil.");
            }

            // Page defaults to 1 and is floored at 1, and page size is clamped to 20..200. For
            // example, page 3 with pageSize 50 gives rows 101..150, and pageSize 500 becomes 200.
            // These values are also computed when page is absent, but then UsePaging is 0 and they
            // have no effect.
            var effectivePage = Math.Max(1, page ?? 1);
            var effectivePageSize = Math.Clamp(pageSize, 20, 200);
            var fromRow = (effectivePage - 1) * effectivePageSize + 1;
            var toRow = fromRow + effectivePageSize - 1;

            using var connection = _connectionFactory.CreateConnection(database);

            // The base CTE computes the running balance (cumulative mexaric minus medaxil, by date
            // then id) over all of the customer's movements before any date or type filter. So
            // each row's bakiye includes history outside the shown range and types. For example,
            // mexaric 100 then medaxil 30 gives 100 then 70. The window totals in numbered are
            // evaluated before the outer paging WHERE, so they cover every filtered row, not just
            // the current page. TotalBakiye takes the balance of the latest filtered row
            // regardless of sort direction. The end bound uses < next day so the whole end day is
            // included whatever the time part.
            const string sql = @"
WITH base AS
(
    SELECT
        h.id,
        h.idherekettip,
        h.idcari,
        h.idqaime,
        h.nomre,
        h.qeydler,
        h.tarix1,
        h.saat,
        ISNULL(h.medaxil, 0) AS medaxil,
        ISNULL(h.mexaric, 0) AS mexaric,
        SUM(ISNULL(h.mexaric, 0) - ISNULL(h.medaxil, 0))
            OVER (PARTITION BY h.idcari ORDER BY h.tarix1, h.id ROWS UNBOUNDED PRECEDING) AS bakiye
    FROM dbo.hereketler h
    WHERE h.idcari = @IdCari
),
filtered AS
(
    SELECT *
    FROM base
    WHERE @Hamisi = 1 OR (tarix1 >= @IlkTarix AND tarix1 < DATEADD(day, 1, @SonTarix))
),
typed AS
(
    SELECT *
    FROM filtered
    WHERE idherekettip IN @AllowedHereketTipleri
      AND (@ButunHereketTipleri = 1 OR idherekettip IN @HereketTipleri)
), numbered AS
(
    SELECT
        *,
        ROW_NUMBER() OVER (
            ORDER BY
                CASE WHEN @Descending = 0 THEN tarix1 END ASC,
                CASE WHEN @Descending = 0 THEN id END ASC,
                CASE WHEN @Descending = 1 THEN tarix1 END DESC,
                CASE WHEN @Descending = 1 THEN id END DESC
        ) AS RowNumber,
        COUNT(1) OVER () AS TotalCount,
        SUM(medaxil) OVER () AS TotalMedaxil,
        SUM(mexaric) OVER () AS TotalMexaric,
        FIRST_VALUE(bakiye) OVER (ORDER BY tarix1 DESC, id DESC) AS TotalBakiye
    FROM typed
)
SELECT
    c.cariad,
    f.id,
    f.idherekettip,
    f.idcari,
    f.idqaime,
    f.nomre,
    f.qeydler,
    f.tarix1,
    f.saat,
    f.medaxil,
    f.mexaric,
    f.bakiye,
    f.TotalCount,
    f.TotalMedaxil,
    f.TotalMexaric,
    f.TotalBakiye,
    ISNULL(ht.herekettip, '') AS herekettip,
    CASE
        WHEN ISNULL(f.bakiye, 0) < 0 THEN N'Alacaqlıdır'
        WHEN ISNULL(f.bakiye, 0) > 0 THEN N'Borcludur'
        ELSE N'Qalıq yoxdur'
    END AS status
FROM numbered f
INNER JOIN dbo.cariler c ON c.id = f.idcari
LEFT JOIN dbo.herekettipler ht ON ht.id = f.idherekettip
WHERE @UsePaging = 0 OR f.RowNumber BETWEEN @FromRow AND @ToRow
ORDER BY f.RowNumber;
";

            // When no types were chosen, ButunHereketTipleri is 1 and the OR short-circuits, so
            // the HereketTipleri list does not change the result. AllowedHereketTipleri still
            // restricts rows to the static types. IlkTarix and SonTarix are ignored by SQL when
            // Hamisi is 1.
            var rows = (await connection.QueryAsync<CariHereketRow>(sql, new
            {
                IdCari = idcari,
                Hamisi = hamisi ? 1 : 0,
                IlkTarix = range.Start,
                SonTarix = range.End,
                ButunHereketTipleri = selectedTypeIds.Count == 0 ? 1 : 0,
                HereketTipleri = selectedTypeIds.Count == 0 ? [0] : selectedTypeIds,
                AllowedHereketTipleri = CustomerMovementTypeIds.ToArray(),
                UsePaging = page.HasValue ? 1 : 0,
                Descending = descending ? 1 : 0,
                FromRow = fromRow,
                ToRow = toRow
            }, commandTimeout: 30)).ToList();

            // Paged totals come from the window columns repeated on every row, so reading them
            // from the first row is enough. A page past the end returns no rows, which makes all
            // totals and totalCount 0. For example, page 3 of size 50 with TotalCount 160 gives
            // hasMore true because 150 < 160.
            if (page.HasValue)
            {
                var first = rows.FirstOrDefault();
                return Ok(new
                {
                    page = effectivePage,
                    pageSize = effectivePageSize,
                    totalCount = first?.TotalCount ?? 0,
                    hasMore = effectivePage * effectivePageSize < (first?.TotalCount ?? 0),
                    items = rows,
                    totals = new
                    {
                        count = first?.TotalCount ?? 0,
                        medaxil = first?.TotalMedaxil ?? 0m,
                        mexaric = first?.TotalMexaric ?? 0m,
                        bakiye = first?.TotalBakiye ?? 0m
                    }
                });
            }

            // Without paging, every filtered row is returned and totals are summed in C#. The
            // balance is taken from the latest row, whichever the returned order.
            return Ok(new
            {
                items = rows,
                totals = new
                {
                    count = rows.Count,
                    medaxil = rows.Sum(x => x.Medaxil),
                    mexaric = rows.Sum(x => x.Mexaric),
                    bakiye = (descending ? rows.FirstOrDefault() : rows.LastOrDefault())?.Bakiye ?? 0m
                }
            });
        }

        /// <summary>
        /// Stock ledger for one product, following the same validate, parse and page steps as
        /// CariHereketleri. It is always ordered by date then id, with no type filter. The balance
        /// is cumulative giren minus cixan.
        /// </summary>
        [HttpGet("stok-hereketleri")]
        public async Task<IActionResult> StokHereketleri(
            [FromRoute] string database,
            [FromQuery] int idmal,
            [FromQuery] bool hamisi = false,
            [FromQuery] string? ilktarix = null,
            [FromQuery] string? sontarix = null,
            [FromQuery] int? page = null,
            [FromQuery] int pageSize = 100)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (idmal <= 0)
            {
                return BadRequest("Məhsul seçilməyib.");
            }

            var range = ParseDateRange(hamisi, ilktarix, sontarix);
            if (!range.IsValid)
            {
                return BadRequest(range.Message);
            }

            var effectivePage = Math.Max(1, page ?? 1);
            var effectivePageSize = Math.Clamp(pageSize, 20, 200);
            var fromRow = (effectivePage - 1) * effectivePageSize + 1;
            var toRow = fromRow + effectivePageSize - 1;

            using var connection = _connectionFactory.CreateConnection(database);

            // As in the customer query, the running balance is computed over the product's full
            // history before the date filter. The per-type totals sum giren or cixan for specific
            // idqaimetipi values over all filtered rows. Type 15 nets giren minus cixan.
            // BuildStokTotals repeats this grouping in C# for unpaged results, so both places must
            // change together.
            const string sql = @"
WITH base AS
(
    SELECT
        mh.id,
        mh.idmal,
        mh.idqaimetipi,
        mh.idcari,
        mh.idqaime,
        mh.tarix1,
        mh.saat,
        ISNULL(mh.giren, 0) AS giren,
        ISNULL(mh.cixan, 0) AS cixan,
        ISNULL(mh.girenqiymet, 0) AS girenqiymet,
        ISNULL(mh.cixanqiymet, 0) AS cixanqiymet,
        ISNULL(mh.qiymet, 0) AS qiymet,
        ISNULL(mh.endirimfaiz, 0) AS endirimfaiz,
        SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0))
            OVER (PARTITION BY mh.idmal ORDER BY mh.tarix1, mh.id ROWS UNBOUNDED PRECEDING) AS bakiye
    FROM dbo.malhereket mh
    WHERE mh.idmal = @IdMal
),
filtered AS
(
    SELECT *
    FROM base
    WHERE @Hamisi = 1 OR (tarix1 >= @IlkTarix AND tarix1 < DATEADD(day, 1, @SonTarix))
), numbered AS
(
    SELECT
        *,
        ROW_NUMBER() OVER (ORDER BY tarix1, id) AS RowNumber,
        COUNT(1) OVER () AS TotalCount,
        SUM(giren) OVER () AS TotalGiren,
        SUM(cixan) OVER () AS TotalCixan,
        FIRST_VALUE(bakiye) OVER (ORDER BY tarix1 DESC, id DESC) AS TotalBakiye,
        SUM(CASE WHEN idqaimetipi = 1 THEN giren ELSE 0 END) OVER () AS TotalPurchased,
        SUM(CASE WHEN idqaimetipi = 2 THEN cixan ELSE 0 END) OVER () AS TotalPurchaseReturned,
        SUM(CASE WHEN idqaimetipi = 5 THEN cixan ELSE 0 END) OVER () AS TotalSold,
        SUM(CASE WHEN idqaimetipi = 6 THEN giren ELSE 0 END) OVER () AS TotalSalesReturned,
        SUM(CASE WHEN idqaimetipi = 13 THEN giren ELSE 0 END) OVER () AS TotalAdjustmentIn,
        SUM(CASE WHEN idqaimetipi = 14 THEN cixan ELSE 0 END) OVER () AS TotalAdjustmentOut,
        SUM(CASE WHEN idqaimetipi = 15 THEN giren - cixan ELSE 0 END) OVER () AS TotalCountAdjustment
    FROM filtered
)
SELECT
    m.mehsul,
    f.id,
    f.idmal,
    f.idqaimetipi,
    f.idcari,
    f.idqaime,
    f.tarix1,
    f.saat,
    f.giren,
    f.cixan,
    f.girenqiymet,
    f.cixanqiymet,
    f.qiymet,
    f.endirimfaiz,
    f.bakiye,
    f.TotalCount,
    f.TotalGiren,
    f.TotalCixan,
    f.TotalBakiye,
    f.TotalPurchased,
    f.TotalPurchaseReturned,
    f.TotalSold,
    f.TotalSalesReturned,
    f.TotalAdjustmentIn,
    f.TotalAdjustmentOut,
    f.TotalCountAdjustment,
    ISNULL(qt.qaimetipi, '') AS qaimetipi,
    ISNULL(c.cariad, '') AS cariad
FROM numbered f
INNER JOIN dbo.mehsul m ON m.id = f.idmal
LEFT JOIN dbo.Qaimetipler qt ON qt.id = f.idqaimetipi
LEFT JOIN dbo.cariler c ON c.id = f.idcari
WHERE @UsePaging = 0 OR f.RowNumber BETWEEN @FromRow AND @ToRow
ORDER BY f.tarix1, f.id;
";

            var rows = (await connection.QueryAsync<StokHereketRow>(sql, new
            {
                IdMal = idmal,
                Hamisi = hamisi ? 1 : 0,
                IlkTarix = range.Start,
                SonTarix = range.End,
                UsePaging = page.HasValue ? 1 : 0,
                FromRow = fromRow,
                ToRow = toRow
            }, commandTimeout: 30)).ToList();

            // When the query returns no rows, the balance is recomputed directly: all movement up
            // to the end of the end day, or all movement when hamisi is set. For example, earlier
            // giren 10 and cixan 4 give 6, so totals still show the stock level at that point
            // rather than 0. When rows exist this is skipped and 0 is passed, because the balance
            // then comes from the rows.
            var emptyBalance = rows.Count == 0
                ? await connection.ExecuteScalarAsync<decimal>(@"
SELECT CAST(ISNULL(SUM(ISNULL(giren, 0) - ISNULL(cixan, 0)), 0) AS decimal(18, 3))
FROM dbo.malhereket
WHERE idmal = @IdMal
  AND (@Hamisi = 1 OR tarix1 < DATEADD(day, 1, @SonTarix));",
                    new { IdMal = idmal, Hamisi = hamisi ? 1 : 0, SonTarix = range.End },
                    commandTimeout: 30)
                : 0m;

            // Same paged response shape as the customer ledger, plus the per-type totals. Only
            // bakiye falls back to emptyBalance when the page has no rows; the other totals fall
            // back to 0.
            if (page.HasValue)
            {
                var first = rows.FirstOrDefault();
                return Ok(new
                {
                    page = effectivePage,
                    pageSize = effectivePageSize,
                    totalCount = first?.TotalCount ?? 0,
                    hasMore = effectivePage * effectivePageSize < (first?.TotalCount ?? 0),
                    items = rows,
                    totals = new
                    {
                        count = first?.TotalCount ?? 0,
                        giren = first?.TotalGiren ?? 0m,
                        cixan = first?.TotalCixan ?? 0m,
                        bakiye = first?.TotalBakiye ?? emptyBalance,
                        purchased = first?.TotalPurchased ?? 0m,
                        purchaseReturned = first?.TotalPurchaseReturned ?? 0m,
                        sold = first?.TotalSold ?? 0m,
                        salesReturned = first?.TotalSalesReturned ?? 0m,
                        adjustmentIn = first?.TotalAdjustmentIn ?? 0m,
                        adjustmentOut = first?.TotalAdjustmentOut ?? 0m,
                        countAdjustment = first?.TotalCountAdjustment ?? 0m
                    }
                });
            }

            // Unpaged mode sums everything in BuildStokTotals from the returned rows. This gives
            // the same figures as the SQL window totals, because all filtered rows are present.
            return Ok(new { items = rows, totals = BuildStokTotals(rows, emptyBalance) });
        }

        /// <summary>
        /// Trims the term and maps null to empty, so a blank search matches all rows. Otherwise the
        /// term is wrapped as %term% for a contains-match; for example, " ab " becomes Search "ab"
        /// and pattern "%ab%".
        /// </summary>
        private static object SearchParameters(string? search)
        {
            var normalized = search?.Trim() ?? string.Empty;
            return new
            {
                Search = normalized,
                SearchPattern = $"%{normalized}%"
            };
        }

        private static DateRangeResult ParseDateRange(bool hamisi, string? ilktarix, string? sontarix)
        {
            if (hamisi)
            {
                return DateRangeResult.Valid(DateTime.Today, DateTime.Today);
            }

            if (!DateTime.TryParseExact(ilktarix, "yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, out var start) ||
                !DateTime.TryParseExact(sontarix, "yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, out var end))
            {
                return DateRangeResult.Invalid("Tarix formatı düzgün deyil. Format: yyyy-MM-dd");
            }

            if (end < start)
            {
                return DateRangeResult.Invalid("Son tarix ilk tarixdən kiçik ola bilməz.");
            }

            return DateRangeResult.Valid(start.Date, end.Date);
        }

        /// <summary>
        /// Splits on commas, trims entries, maps unparsable entries to 0, then drops non-positive
        /// ids and duplicates and keeps at most 100. For example, " 2, 1,x,-3,2" gives [2, 1].
        /// Returns an empty list for blank input, which the caller reads as "all types".
        /// </summary>
        private static IReadOnlyList<int> ParseMovementTypeIds(string? value)
        {
            if (string.IsNullOrWhiteSpace(value))
            {
                return [];
            }

            return value
                .Split(',', StringSplitOptions.TrimEntries | StringSplitOptions.RemoveEmptyEntries)
                .Select(item => int.TryParse(item, out var id) ? id : 0)
                .Where(id => id > 0)
                .Distinct()
                .Take(100)
                .ToArray();
        }

        /// <summary>
        /// Unpaged counterpart of the SQL window totals. Each row adds to at most one per-type
        /// bucket according to idqaimetipi, while rows of any other type still count toward giren,
        /// cixan and count. bakiye is the running balance of the last row, or emptyBalance when
        /// there are no rows.
        /// </summary>
        private static object BuildStokTotals(IReadOnlyList<StokHereketRow> rows, decimal emptyBalance = 0m)
        {
            decimal purchased = 0;
            decimal purchaseReturned = 0;
            decimal sold = 0;
            decimal salesReturned = 0;
            decimal adjustmentIn = 0;
            decimal adjustmentOut = 0;
            decimal countAdjustment = 0;

            foreach (var row in rows)
            {
                switch (row.Idqaimetipi)
                {
                    case 1:
                        purchased += row.Giren;
                        break;
                    case 2:
                        purchaseReturned += row.Cixan;
                        break;
                    case 5:
                        sold += row.Cixan;
                        break;
                    case 6:
                        salesReturned += row.Giren;
                        break;
                    case 13:
                        adjustmentIn += row.Giren;
                        break;
                    case 14:
                        adjustmentOut += row.Cixan;
                        break;
                    case 15:
                        countAdjustment += row.Giren - row.Cixan;
                        break;
                }
            }

            return new
            {
                count = rows.Count,
                giren = rows.Sum(x => x.Giren),
                cixan = rows.Sum(x => x.Cixan),
                bakiye = rows.LastOrDefault()?.Bakiye ?? emptyBalance,
                purchased = purchased,
                purchaseReturned = purchaseReturned,
                sold = sold,
                salesReturned = salesReturned,
                adjustmentIn = adjustmentIn,
                adjustmentOut = adjustmentOut,
                countAdjustment = countAdjustment
            };
        }

        /// <summary>
        /// Result of ParseDateRange. Invalid results also carry Today as their dates so Start and
        /// End are never default values, but callers must check IsValid before using them.
        /// </summary>
        private sealed record DateRangeResult(bool IsValid, string Message, DateTime Start, DateTime End)
        {
            public static DateRangeResult Valid(DateTime start, DateTime end) => new(true, string.Empty, start, end);
            public static DateRangeResult Invalid(string message) => new(false, message, DateTime.Today, DateTime.Today);
        }

        /// <summary>
        /// Dapper target for the customer ledger query. Columns map to properties by name, ignoring
        /// case. The Total* columns repeat the same value on every row and are hidden from JSON, so
        /// items do not repeat them; the controller lifts them into the totals object instead.
        /// </summary>
        private sealed class CariHereketRow
        {
            public int Id { get; set; }
            public int Idherekettip { get; set; }
            public int Idcari { get; set; }
            public int? Idqaime { get; set; }
            public string? Nomre { get; set; }
            public string? Qeydler { get; set; }
            public DateTime Tarix1 { get; set; }
            public DateTime? Saat { get; set; }
            public decimal Medaxil { get; set; }
            public decimal Mexaric { get; set; }
            public decimal Bakiye { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public int TotalCount { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalMedaxil { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalMexaric { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalBakiye { get; set; }
            public string Cariad { get; set; } = string.Empty;
            public string Herekettip { get; set; } = string.Empty;
            public string Status { get; set; } = string.Empty;
        }

        private sealed record CustomerMovementTypeOption(int Id, string Name);

        /// <summary>
        /// Receives one grouped row from the type-count query. HereketSayi is a long to hold
        /// COUNT_BIG.
        /// </summary>
        private sealed class CustomerMovementTypeCount
        {
            public int Id { get; set; }
            public long HereketSayi { get; set; }
        }

        /// <summary>
        /// Dapper target for the stock ledger query. The Total* window columns are excluded from
        /// JSON and read only from the first row to build paged totals. Idcari and Idqaime are
        /// nullable, and Cariad defaults to empty through ISNULL, because the cari join is a LEFT
        /// JOIN.
        /// </summary>
        private sealed class StokHereketRow
        {
            public int Id { get; set; }
            public int Idmal { get; set; }
            public int Idqaimetipi { get; set; }
            public int? Idcari { get; set; }
            public int? Idqaime { get; set; }
            public DateTime Tarix1 { get; set; }
            public DateTime? Saat { get; set; }
            public decimal Giren { get; set; }
            public decimal Cixan { get; set; }
            public decimal Girenqiymet { get; set; }
            public decimal Cixanqiymet { get; set; }
            public decimal Qiymet { get; set; }
            public decimal Endirimfaiz { get; set; }
            public decimal Bakiye { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public int TotalCount { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalGiren { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalCixan { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalBakiye { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalPurchased { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalPurchaseReturned { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalSold { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalSalesReturned { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalAdjustmentIn { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalAdjustmentOut { get; set; }
            [System.Text.Json.Serialization.JsonIgnore]
            public decimal TotalCountAdjustment { get; set; }
            public string Mehsul { get; set; } = string.Empty;
            public string Qaimetipi { get; set; } = string.Empty;
            public string Cariad { get; set; } = string.Empty;
        }
    }
}

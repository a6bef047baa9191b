/*
 * Builds a per-supplier purchase, sale and payment report and a cached list of suppliers to choose
 * from. Both endpoints take the database name from the route and open a connection through the
 * factory. GetAlimSatis runs one large query over purchases, sales, sales returns, stock and
 * payments. For a single chosen supplier it also attaches impact checks from
 * SystemCheckReportService. Each row then gets an explanation, audit notes and a status, and the
 * whole list is folded into a summary with its own status text and notes.
 */
using System.Data;
using System.Data.SqlTypes;
using System.Globalization;
using gallaro.Helper;
using Dapper;
using Microsoft.AspNetCore.Mvc;
using Microsoft.Extensions.Caching.Memory;

using gallaro.Services;

namespace gallaro.Controllers;

/// <summary>
/// The first route segment picks the database, so every action receives it as the database
/// parameter and passes it to the connection factory.
/// </summary>
[ApiController]
[Route("{database}/[controller]")]
public class TedarukcuHesabatController : ControllerBase
{
    private readonly IDbConnectionFactory _connectionFactory;
    private readonly IMemoryCache _cache;
    private readonly SystemCheckReportService _systemCheckReportService;

    /// <summary>
    /// Each CTE groups one source by supplier id, and the Rows CTE stitches them together with FULL
    /// OUTER JOINs. Each join matches on the first non-null id among the CTEs joined before it, so
    /// a supplier that appears only in a later source still gets a row. Supplier 1 is left out
    /// everywhere, and the Stock CTE ignores the date filter, so stock is always the current
    /// balance. Unit price falls back from invoice price to the product card price. For example, 10
    /// units at girenqiymet 0 and menfetqiymet 4.5 give 45.00.
    /// </summary>
    private const string ReportSql = @"
WITH Suppliers AS (
    SELECT
        id AS IdTedarukcu,
        COALESCE(NULLIF(cariad, ''), NULLIF(firma, ''), N'(Adsız tədarükçü)') AS Tedarukcu
    FROM dbo.cariler
    WHERE id > 1
),
Purchases AS (
    SELECT
        ISNULL(me.idtedaukcu, 0) AS IdTedarukcu,
        SUM(CAST(ISNULL(mh.giren, 0) * COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.menfetqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS AlinanMal,
        COUNT(DISTINCT CASE WHEN ISNULL(mh.idcari, 0) > 1 AND mh.idcari <> ISNULL(me.idtedaukcu, 0) THEN mh.idmal END) AS TedarukcuFerqliMehsulSayi,
        SUM(CAST(CASE WHEN ISNULL(mh.idcari, 0) > 1 AND mh.idcari <> ISNULL(me.idtedaukcu, 0)
            THEN ISNULL(mh.giren, 0) * COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.menfetqiymet, 0), NULLIF(me.aqiymet, 0), 0)
            ELSE 0 END AS decimal(18,2))) AS TedarukcuFerqliAlisMeblegi
    FROM dbo.hereketler h
    INNER JOIN dbo.malhereket mh ON mh.idqaime = h.idqaime
    INNER JOIN dbo.mehsul me ON me.id = mh.idmal
    WHERE h.idherekettip = 1
      AND mh.idqaimetipi = 1
      AND ISNULL(me.idtedaukcu, 0) <> 1
      AND (@HasDateFilter = 0 OR (
          h.tarix1 >= @BasTarix
          AND h.tarix1 < DATEADD(day, 1, @SonTarix)
      ))
    GROUP BY ISNULL(me.idtedaukcu, 0)
),
Sales AS (
    SELECT
        ISNULL(me.idtedaukcu, 0) AS IdTedarukcu,
        SUM(CAST(ISNULL(mh.cixan, ISNULL(mh.miqdar, 0)) * COALESCE(NULLIF(mh.menfetqiymet, 0), NULLIF(mh.girenqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS SatilanMalMayaDeyeri
    FROM dbo.hereketler h
    INNER JOIN dbo.malhereket mh ON mh.idqaime = h.idqaime
    INNER JOIN dbo.mehsul me ON me.id = mh.idmal
    WHERE h.idherekettip = 2
      AND mh.idqaimetipi = 5
      AND ISNULL(me.idtedaukcu, 0) <> 1
      AND (@HasDateFilter = 0 OR (
          h.tarix1 >= @BasTarix
          AND h.tarix1 < DATEADD(day, 1, @SonTarix)
      ))
    GROUP BY ISNULL(me.idtedaukcu, 0)
),
SalesReturns AS (
    SELECT
        ISNULL(me.idtedaukcu, 0) AS IdTedarukcu,
        SUM(CAST(ISNULL(mh.giren, ISNULL(mh.miqdar, 0)) * COALESCE(NULLIF(mh.menfetqiymet, 0), NULLIF(mh.girenqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS SatisQaytarmaMayaDeyeri
    FROM dbo.malhereket mh
    INNER JOIN dbo.mehsul me ON me.id = mh.idmal
    WHERE mh.idqaimetipi = 6
      AND ISNULL(me.idtedaukcu, 0) <> 1
      AND (@HasDateFilter = 0 OR (
          mh.tarix1 >= @BasTarix
          AND mh.tarix1 < DATEADD(day, 1, @SonTarix)
      ))
    GROUP BY ISNULL(me.idtedaukcu, 0)
),
Stock AS (
    SELECT
        ISNULL(idtedaukcu, 0) AS IdTedarukcu,
        SUM(CAST(CASE WHEN ISNULL(qalan, 0) > 0 THEN ISNULL(qalan, 0) * ISNULL(aqiymet, 0) ELSE 0 END AS decimal(18,2))) AS QalanMalDeyeri,
        SUM(CASE WHEN ISNULL(qalan, 0) < 0 THEN 1 ELSE 0 END) AS MenfiStokMehsulSayi,
        SUM(CAST(CASE WHEN ISNULL(qalan, 0) < 0 THEN ABS(ISNULL(qalan, 0) * ISNULL(aqiymet, 0)) ELSE 0 END AS decimal(18,2))) AS MenfiStokMayaDeyeri
    FROM dbo.mehsul
    WHERE ISNULL(idtedaukcu, 0) <> 1
    GROUP BY ISNULL(idtedaukcu, 0)
),
Payments AS (
    SELECT
        idcari AS IdTedarukcu,
        SUM(CAST(ISNULL(mexaric, 0) AS decimal(18,2))) AS OdenilenMebleg,
        MAX(tarix1) AS SonOdenisTarixi
    FROM dbo.hereketler
    WHERE idherekettip IN (1010, 4)
      AND idcari > 1
      AND (@HasDateFilter = 0 OR (
          tarix1 >= @BasTarix
          AND tarix1 < DATEADD(day, 1, @SonTarix)
      ))
    GROUP BY idcari
),
Rows AS (
    SELECT
        COALESCE(p.IdTedarukcu, sa.IdTedarukcu, sr.IdTedarukcu, st.IdTedarukcu, pay.IdTedarukcu) AS IdTedarukcu,
        ISNULL(p.AlinanMal, 0) AS AlinanMal,
        ISNULL(sa.SatilanMalMayaDeyeri, 0) AS SatilanMalMayaDeyeri,
        ISNULL(sr.SatisQaytarmaMayaDeyeri, 0) AS SatisQaytarmaMayaDeyeri,
        CAST(ISNULL(sa.SatilanMalMayaDeyeri, 0) - ISNULL(sr.SatisQaytarmaMayaDeyeri, 0) AS decimal(18,2)) AS XalisSatilanMalMayaDeyeri,
        ISNULL(st.QalanMalDeyeri, 0) AS QalanMalDeyeri,
        ISNULL(st.MenfiStokMehsulSayi, 0) AS MenfiStokMehsulSayi,
        ISNULL(st.MenfiStokMayaDeyeri, 0) AS MenfiStokMayaDeyeri,
        ISNULL(p.TedarukcuFerqliMehsulSayi, 0) AS TedarukcuFerqliMehsulSayi,
        ISNULL(p.TedarukcuFerqliAlisMeblegi, 0) AS TedarukcuFerqliAlisMeblegi,
        ISNULL(pay.OdenilenMebleg, 0) AS OdenilenMebleg,
        pay.SonOdenisTarixi
    FROM Purchases p
    FULL OUTER JOIN Sales sa ON sa.IdTedarukcu = p.IdTedarukcu
    FULL OUTER JOIN SalesReturns sr ON sr.IdTedarukcu = COALESCE(p.IdTedarukcu, sa.IdTedarukcu)
    FULL OUTER JOIN Stock st ON st.IdTedarukcu = COALESCE(p.IdTedarukcu, sa.IdTedarukcu, sr.IdTedarukcu)
    FULL OUTER JOIN Payments pay ON pay.IdTedarukcu = COALESCE(p.IdTedarukcu, sa.IdTedarukcu, sr.IdTedarukcu, st.IdTedarukcu)
)
SELECT
    ROW_NUMBER() OVER (ORDER BY COALESCE(s.Tedarukcu, N'(Adsız tədarükçü)')) AS Sira,
    r.IdTedarukcu,
    COALESCE(s.Tedarukcu, N'(Adsız tədarükçü)') AS Tedarukcu,
    r.AlinanMal,
    r.SatilanMalMayaDeyeri,
    r.SatisQaytarmaMayaDeyeri,
    r.XalisSatilanMalMayaDeyeri,
    r.QalanMalDeyeri,
    r.MenfiStokMehsulSayi,
    r.MenfiStokMayaDeyeri,
    r.TedarukcuFerqliMehsulSayi,
    r.TedarukcuFerqliAlisMeblegi,
    r.OdenilenMebleg AS SonOdenis,
    r.OdenilenMebleg,
    r.SonOdenisTarixi,
    CAST(r.XalisSatilanMalMayaDeyeri - r.OdenilenMebleg AS decimal(18,2)) AS OdenilecekMebleg
FROM Rows r
LEFT JOIN Suppliers s ON s.IdTedarukcu = r.IdTedarukcu
WHERE (@IdTedarukcu <= 0 OR r.IdTedarukcu = @IdTedarukcu)
  AND (@IdTedarukcu > 0 OR r.AlinanMal <> 0 OR r.SatilanMalMayaDeyeri <> 0 OR r.SatisQaytarmaMayaDeyeri <> 0 OR r.OdenilenMebleg <> 0 OR r.QalanMalDeyeri <> 0)
ORDER BY COALESCE(s.Tedarukcu, N'(Adsız tədarükçü)');
";

    public TedarukcuHesabatController(
        IDbConnectionFactory connectionFactory,
        IMemoryCache cache,
        SystemCheckReportService systemCheckReportService)
    {
        _connectionFactory = connectionFactory;
        _cache = cache;
        _systemCheckReportService = systemCheckReportService;
    }

    /// <summary>
    /// Lists only suppliers with id above 1 that own at least one product or have a movement of
    /// type 1010 or 4, which are the same types the report counts as payments.
    /// </summary>
    [HttpGet("Tedarukculer")]
    public async Task<IActionResult> GetTedarukculer([FromRoute] string database)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        // Blank cariad falls back to firma, and then to a fixed label, so Name is never empty.
        const string sql = @"
SELECT
    id AS Id,
    COALESCE(NULLIF(cariad, ''), NULLIF(firma, ''), N'(Adsız tədarükçü)') AS Name
FROM dbo.cariler
WHERE id > 1
  AND (
      EXISTS (SELECT 1 FROM dbo.mehsul m WHERE ISNULL(m.idtedaukcu, 0) = cariler.id)
      OR EXISTS (
          SELECT 1
          FROM dbo.hereketler h
          WHERE h.idcari = cariler.id AND h.idherekettip IN (1010, 4)
      )
  )
ORDER BY COALESCE(NULLIF(cariad, ''), NULLIF(firma, ''), N'(Adsız tədarükçü)');";

        // The key trims and lowercases the database name, so "Shop " and "shop" share one cache
        // entry even though the connection is opened with the name as given.
        var cacheKey = $"supplier-report-options:{database.Trim().ToLowerInvariant()}";
        var options = await _cache.GetOrCreateAsync(cacheKey, async entry =>
        {
            // The list can be up to five minutes stale, and an empty result is cached as well, so
            // a new supplier may not appear until the entry expires.
            entry.AbsoluteExpirationRelativeToNow = TimeSpan.FromMinutes(5);
            using IDbConnection conn = _connectionFactory.CreateConnection(database);
            var result = await conn.QueryAsync<TedarukcuOption>(new CommandDefinition(
                sql,
                commandTimeout: 30,
                cancellationToken: HttpContext.RequestAborted));
            return result.ToList();
        });

        // The empty list is a fallback for a null value coming back from the cache.
        return Ok(options ?? new List<TedarukcuOption>());
    }

    /// <summary>
    /// ilktarix and sontarix are read only when butunDovr is false. A negative idTedarukcu is
    /// treated as 0, meaning all suppliers.
    /// </summary>
    [HttpGet("AlimSatis")]
    public async Task<IActionResult> GetAlimSatis([FromRoute] string database, string? ilktarix, string? sontarix, bool butunDovr = false, int idTedarukcu = 0)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        // With the whole period selected, the SQL ignores BasTarix and SonTarix. The defaults
        // below still flow into the impact check call.
        bool hasDateFilter = !butunDovr;
        DateTime start = SqlDateTime.MinValue.Value.Date, end = DateTime.Today.Date;
        // Both dates must match yyyy-MM-dd exactly, and a null date counts as invalid. The SQL
        // then adds one day to the end date, so every time on that day is included.
        if (hasDateFilter && (!TryDate(ilktarix ?? string.Empty, out start) || !TryDate(sontarix ?? string.Empty, out end)))
            return BadRequest("Yanlış tarix formatı! Doğru format: yyyy-MM-dd");

        using IDbConnection conn = _connectionFactory.CreateConnection(database);
        // Two hundred and twenty does not matter here: the query gets 120 seconds. IdTedarukcu 0
        // returns every supplier with a non-zero purchase, sale, return, payment or positive stock
        // value. A positive id returns only that supplier's row, even when all of its values are
        // zero.
        var rows = (await conn.QueryAsync<TedarukcuAlimSatisRow>(new CommandDefinition(ReportSql, new
        {
            BasTarix = start.Date,
            SonTarix = end.Date,
            IdTedarukcu = Math.Max(0, idTedarukcu),
            HasDateFilter = hasDateFilter
        }, commandTimeout: 120, cancellationToken: HttpContext.RequestAborted))).ToList();

        // Impact checks run only for a single supplier with id above 1. Id 1 is excluded by the
        // SQL, so it returns no rows at all.
        if (idTedarukcu > 1)
        {
            var impacts = await _systemCheckReportService.GetSupplierImpactChecksAsync(
                database,
                idTedarukcu,
                start,
                end,
                HttpContext.RequestAborted);

            // The same impacts list instance is given to each matching row. At most one row can
            // match, because the SQL groups by supplier id.
            foreach (var row in rows.Where(row => row.IdTedarukcu == idTedarukcu))
            {
                row.HesabaTesirYoxlanildi = true;
                row.HesabaTesirEdenProblemler = impacts;
            }
        }

        foreach (var row in rows)
        {
            row.HesabIzah = BuildExplanation(row);
            row.YoxlamaQeydleri = BuildAuditNotes(row);
            // OdenilecekMebleg is net cost of sales minus payments. For example, sales of 1000
            // less returns of 150 leave 850, and after 600 paid the result is 250, so the status
            // is Odenilecek. A negative result becomes ArtiqOdenis, and zero becomes Bagli.
            row.ReportStatus = row.OdenilecekMebleg > 0 ? "Odenilecek" : row.OdenilecekMebleg < 0 ? "ArtiqOdenis" : "Bagli";
        }

        return Ok(new
        {
            Items = rows,
            Summary = BuildSummary(rows)
        });
    }

    /// <summary>
    /// Parsing uses the invariant culture, so results are the same whatever the server locale.
    /// </summary>
    private static bool TryDate(string value, out DateTime date)
    {
        return DateTime.TryParseExact(
            value,
            "yyyy-MM-dd",
            CultureInfo.InvariantCulture,
            DateTimeStyles.None,
            out date);
    }

    /// <summary>
    /// Totals are plain sums of the row values. Each row already passed the SQL filter, so with no
    /// supplier chosen, SupplierCount counts only suppliers with some activity.
    /// </summary>
    private static TedarukcuAlimSatisSummary BuildSummary(List<TedarukcuAlimSatisRow> rows)
    {
        var summary = new TedarukcuAlimSatisSummary
        {
            SupplierCount = rows.Count,
            AlinanMalTotal = rows.Sum(x => x.AlinanMal),
            SatilanMalMayaDeyeriTotal = rows.Sum(x => x.SatilanMalMayaDeyeri),
            SatisQaytarmaMayaDeyeriTotal = rows.Sum(x => x.SatisQaytarmaMayaDeyeri),
            XalisSatilanMalMayaDeyeriTotal = rows.Sum(x => x.XalisSatilanMalMayaDeyeri),
            QalanMalDeyeriTotal = rows.Sum(x => x.QalanMalDeyeri),
            MenfiStokMehsulSayiTotal = rows.Sum(x => x.MenfiStokMehsulSayi),
            MenfiStokMayaDeyeriTotal = rows.Sum(x => x.MenfiStokMayaDeyeri),
            TedarukcuFerqliMehsulSayiTotal = rows.Sum(x => x.TedarukcuFerqliMehsulSayi),
            TedarukcuFerqliAlisMeblegiTotal = rows.Sum(x => x.TedarukcuFerqliAlisMeblegi),
            OdenilenMeblegTotal = rows.Sum(x => x.OdenilenMebleg),
            OdenilecekMeblegTotal = rows.Sum(x => x.OdenilecekMebleg)
        };

        // The branches go in order: no rows first, then a positive total to pay, then a negative
        // total shown as an absolute overpayment, and otherwise closed. The n2 format follows the
        // current culture.
        summary.StatusText =
            summary.SupplierCount == 0
                ? "Bu dövr üçün tədarükçü üzrə satışa görə ödəniş hərəkəti tapılmadı."
                : summary.OdenilecekMeblegTotal > 0
                    ? $"Xalis satılan malların maya dəyərinə görə tədarükçülərə hələ {summary.OdenilecekMeblegTotal:n2} ödəməliyik."
                    : summary.OdenilecekMeblegTotal < 0
                        ? $"Bu hesaba görə {Math.Abs(summary.OdenilecekMeblegTotal):n2} artıq ödəniş görünür."
                        : "Seçilən dövr üzrə satışa görə tədarükçü ödənişi bağlıdır.";
        // Notes are built after the totals are set, because they read them.
        summary.YoxlamaQeydleri = BuildSummaryAuditNotes(summary);

        return summary;
    }

    /// <summary>
    /// Uses the same sign rule as ReportStatus: a positive balance still owed, a negative balance
    /// shown as its absolute overpayment, and zero as closed.
    /// </summary>
    private static string BuildExplanation(TedarukcuAlimSatisRow row)
    {
        var result = row.OdenilecekMebleg > 0
            ? $"hələ {row.OdenilecekMebleg:n2} ödəməliyik"
            : row.OdenilecekMebleg < 0
                ? $"{Math.Abs(row.OdenilecekMebleg):n2} artıq ödəmişik"
                : "hesab bağlıdır";

        return $"Ümumi satılan malın maya dəyəri {row.SatilanMalMayaDeyeri:n2}, " +
               $"satış qaytarmasının maya dəyəri {row.SatisQaytarmaMayaDeyeri:n2}, " +
               $"xalis satılan malın maya dəyəri {row.XalisSatilanMalMayaDeyeri:n2}, " +
               $"tədarükçüyə ödəniş {row.OdenilenMebleg:n2}; nəticə: {result}.";
    }

    /// <summary>
    /// Notes are independent checks and can stack. The fallback note is added only when none of
    /// them applies, so the list is never empty.
    /// </summary>
    private static List<string> BuildAuditNotes(TedarukcuAlimSatisRow row)
    {
        var notes = new List<string>();
        if (row.SatisQaytarmaMayaDeyeri > 0)
            notes.Add($"{row.SatisQaytarmaMayaDeyeri:n2} AZN satış qaytarması ümumi satış mayasından çıxılıb.");
        // Negative stock is kept out of QalanMalDeyeri and reported here as an absolute cost
        // instead.
        if (row.MenfiStokMehsulSayi > 0)
            notes.Add($"{row.MenfiStokMehsulSayi} məhsulda mənfi stok var; maya dəyəri ilə fərq {row.MenfiStokMayaDeyeri:n2} AZN-dir. Anbar qalığı yalnız müsbət stokları göstərir.");
        // A mismatch means the purchase line's account is above 1 and differs from the supplier on
        // the product card. Its value is still counted in AlinanMal under the product card's
        // supplier.
        if (row.TedarukcuFerqliMehsulSayi > 0)
            notes.Add($"{row.TedarukcuFerqliMehsulSayi} məhsulda alış qaiməsinin carisi ilə məhsul kartındakı tədarükçü fərqlidir; təsir edən alış məbləği {row.TedarukcuFerqliAlisMeblegi:n2} AZN-dir.");
        // This fires only when net cost of sales is positive, so a supplier with returns that
        // outweigh sales gets no missing-payment note.
        if (row.OdenilenMebleg == 0 && row.XalisSatilanMalMayaDeyeri > 0)
            notes.Add("Seçilən dövrdə bu tədarükçüyə aid ödəniş qeydi tapılmayıb.");
        if (notes.Count == 0)
            notes.Add("Avtomatik yoxlamada qaytarma, mənfi stok və tədarükçü uyğunsuzluğu aşkarlanmadı.");
        return notes;
    }

    /// <summary>
    /// The calculation line is always present, so unlike the row notes this list never needs a
    /// fallback entry.
    /// </summary>
    private static List<string> BuildSummaryAuditNotes(TedarukcuAlimSatisSummary summary)
    {
        var notes = new List<string>
        {
            $"Hesab: {summary.SatilanMalMayaDeyeriTotal:n2} AZN ümumi satış mayası - {summary.SatisQaytarmaMayaDeyeriTotal:n2} AZN satış qaytarması = {summary.XalisSatilanMalMayaDeyeriTotal:n2} AZN xalis satış mayası; "
            + $"ondan {summary.OdenilenMeblegTotal:n2} AZN ödəniş çıxılıb."
        };
        // The count and value here are sums of the per-row negative stock figures.
        if (summary.MenfiStokMehsulSayiTotal > 0)
            notes.Add($"Cəmi {summary.MenfiStokMehsulSayiTotal} məhsulda {summary.MenfiStokMayaDeyeriTotal:n2} AZN mənfi stok fərqi var.");
        if (summary.TedarukcuFerqliMehsulSayiTotal > 0)
            notes.Add($"Cəmi {summary.TedarukcuFerqliMehsulSayiTotal} məhsulda qaimə carisi ilə məhsul kartının tədarükçüsü fərqlidir.");
        return notes;
    }
}

/*
 * Runs one combined search over products, customers and documents in the database named by the
 * route, and returns the three lists together. The query text is trimmed and capped before use,
 * and a one-character query returns empty lists without any database call. A per-database check
 * for the photo column decides which expression fills the product photo flag, and that check is
 * cached in a static dictionary for the life of the process. One batch of three SELECT statements
 * is sent, and its result sets are read back in order into the private row classes at the end of
 * the file.
 */
using System.Collections.Concurrent;
using System.Data;
using Dapper;
using gallaro.Helper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

[ApiController]
[Route("{database}/[controller]")]
public sealed class IsMerkeziController : ControllerBase
{
    /// <summary>
    /// Keyed by database name, ignoring case, so "Shop" and "shop" share one entry; each value
    /// records whether dbo.mehsul has a foto column.
    /// </summary>
    private static readonly ConcurrentDictionary<string, bool> PhotoColumnCache =
        new(StringComparer.OrdinalIgnoreCase);

    private readonly IDbConnectionFactory _connectionFactory;

    public IsMerkeziController(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    [HttpGet("axtaris")]
    public async Task<IActionResult> Search(
        [FromRoute] string database,
        [FromQuery] string q,
        [FromQuery] int limit = 8,
        CancellationToken cancellationToken = default)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        // A null q becomes empty; a 150-character query keeps only its first 100 characters.
        var query = (q ?? string.Empty).Trim();
        if (query.Length > 100)
            query = query[..100];

        // Any other length, including zero, goes on to the database. With an empty query, the
        // product and customer statements match nothing, but the document statement returns the
        // newest documents.
        if (query.Length == 1)
        {
            return Ok(new
            {
                Query = query,
                Products = Array.Empty<object>(),
                Customers = Array.Empty<object>(),
                Documents = Array.Empty<object>()
            });
        }

        // A limit of 20 becomes 12 and a limit of 0 becomes 3; the same cap applies to each of the
        // three lists.
        var take = Math.Clamp(limit, 3, 12);
        // The text is not escaped, so % or _ typed in the query act as LIKE wildcards.
        var pattern = $"%{query}%";

        using var connection = _connectionFactory.CreateConnection(database);
        var hasPhotoColumn = await HasPhotoColumnAsync(connection, database, cancellationToken);
        // Only one of these two fixed strings is ever placed into the SQL, never user text, and
        // both yield a bit so FotoVar maps to bool.
        var productVisualSelect = hasPhotoColumn
            ? "CAST(CASE WHEN m.foto IS NOT NULL AND DATALENGTH(m.foto) > 0 THEN 1 ELSE 0 END AS bit)"
            : "CAST(0 AS bit)";

        // The three statements must stay in this order to match the reads below. Exact barcode,
        // code or number matches sort first. Customer balance is the sum of mexaric minus medaxil
        // over that customer's hereketler rows. MehsulSayi counts malhereket rows that match both
        // the document id and its type.
        const string sql = """
SELECT TOP (@Take)
    m.id,
    ISNULL(m.mehsul, '') AS Mehsul,
    ISNULL(m.barkod, '') AS Barkod,
    ISNULL(m.kod, '') AS Kod,
    ISNULL(m.qalan, 0) AS Qaliq,
    ISNULL(m.aqiymet, 0) AS AlisQiymeti,
    ISNULL(m.sqiymet, 0) AS SatisQiymeti,
    {0} AS FotoVar
FROM dbo.mehsul m
WHERE @Search <> ''
  AND ISNULL(m.aktiv, 1) = 1
  AND (
      ISNULL(m.barkod, '') = @Search
      OR ISNULL(m.kod, '') = @Search
      OR ISNULL(m.mehsul, '') LIKE @Pattern
      OR ISNULL(m.barkod, '') LIKE @Pattern
      OR ISNULL(m.kod, '') LIKE @Pattern
  )
ORDER BY
    CASE WHEN ISNULL(m.barkod, '') = @Search OR ISNULL(m.kod, '') = @Search THEN 0 ELSE 1 END,
    m.mehsul,
    m.id;

;WITH SelectedCustomers AS
(
    SELECT TOP (@Take)
        c.id,
        ISNULL(c.cariad, '') AS CariAd,
        ISNULL(c.kodu, '') AS Kod,
        ISNULL(c.tel1, '') AS Telefon
    FROM dbo.cariler c
    WHERE @Search <> ''
      AND c.id > 1
      AND (
          ISNULL(c.kodu, '') = @Search
          OR ISNULL(c.cariad, '') LIKE @Pattern
          OR ISNULL(c.kodu, '') LIKE @Pattern
          OR ISNULL(c.tel1, '') LIKE @Pattern
      )
    ORDER BY
        CASE WHEN ISNULL(c.kodu, '') = @Search THEN 0 ELSE 1 END,
        c.cariad,
        c.id
)
SELECT
    c.id,
    c.CariAd,
    c.Kod,
    c.Telefon,
    ISNULL(b.Balans, 0) AS Balans
FROM SelectedCustomers c
OUTER APPLY
(
    SELECT CAST(ISNULL(SUM(ISNULL(h.mexaric, 0) - ISNULL(h.medaxil, 0)), 0) AS decimal(18, 2)) AS Balans
    FROM dbo.hereketler h
    WHERE h.idcari = c.id
) b
ORDER BY c.CariAd, c.id;

;WITH SelectedDocuments AS
(
    SELECT TOP (@Take)
        q.id,
        ISNULL(q.idqaimetip, 0) AS Qaimetip,
        ISNULL(q.nomre, '') AS Nomre,
        COALESCE(q.saat, q.tarix1) AS Tarix,
        ISNULL(c.cariad, '') AS CariAd,
        ISNULL(q.yekunmebleg, 0) AS YekunMebleg,
        ISNULL(q.odendi, 0) AS Odendi
    FROM dbo.Qaimeler q
    LEFT JOIN dbo.cariler c ON c.id = q.idcari
    WHERE q.idqaimetip IN (1, 2, 5, 6)
      AND (
          @Search = ''
          OR ISNULL(q.nomre, '') = @Search
          OR ISNULL(q.nomre, '') LIKE @Pattern
          OR ISNULL(c.cariad, '') LIKE @Pattern
      )
    ORDER BY
        CASE WHEN @Search <> '' AND ISNULL(q.nomre, '') = @Search THEN 0 ELSE 1 END,
        COALESCE(q.saat, q.tarix1) DESC,
        q.id DESC
)
SELECT
    q.id,
    q.Qaimetip,
    q.Nomre,
    q.Tarix,
    q.CariAd,
    q.YekunMebleg,
    q.Odendi,
    ISNULL(d.MehsulSayi, 0) AS MehsulSayi
FROM SelectedDocuments q
OUTER APPLY
(
    SELECT COUNT(1) AS MehsulSayi
    FROM dbo.malhereket mh
    WHERE mh.idqaime = q.id
      AND mh.idqaimetipi = q.Qaimetip
) d
ORDER BY q.Tarix DESC, q.id DESC;
""";

        // The {0} placeholder is the only brace pair in the SQL; any literal brace added later
        // would need doubling for string.Format.
        var productsSql = string.Format(sql, productVisualSelect);
        var command = new CommandDefinition(
            productsSql,
            new { Search = query, Pattern = pattern, Take = take },
            commandTimeout: 20,
            cancellationToken: cancellationToken);

        // Each ReadAsync consumes the next result set, so reading out of order would map rows to
        // the wrong class.
        using var result = await connection.QueryMultipleAsync(command);
        var products = (await result.ReadAsync<WorkCenterProduct>()).ToList();
        var customers = (await result.ReadAsync<WorkCenterCustomer>()).ToList();
        var documents = (await result.ReadAsync<WorkCenterDocument>()).ToList();

        return Ok(new { Query = query, Products = products, Customers = customers, Documents = documents });
    }

    private static async Task<bool> HasPhotoColumnAsync(
        IDbConnection connection,
        string database,
        CancellationToken cancellationToken)
    {
        // Two first requests for the same database may both run the check; each stores the same
        // value.
        if (PhotoColumnCache.TryGetValue(database, out var hasPhotoColumn))
            return hasPhotoColumn;

        const string photoColumnSql = """
SELECT CASE WHEN COL_LENGTH('dbo.mehsul', 'foto') IS NULL THEN 0 ELSE 1 END;
""";

        var photoColumnCommand = new CommandDefinition(
            photoColumnSql,
            commandTimeout: 10,
            cancellationToken: cancellationToken);

        // COL_LENGTH gives NULL when the table or column is absent, which the CASE turns into 0.
        var photoColumnExists = await connection.ExecuteScalarAsync<int>(photoColumnCommand);
        hasPhotoColumn = photoColumnExists == 1;
        PhotoColumnCache[database] = hasPhotoColumn;

        return hasPhotoColumn;
    }

    /// <summary>
    /// Dapper maps these row classes from the column aliases in the SQL, so each property name must
    /// match its alias.
    /// </summary>
    private sealed class WorkCenterProduct
    {
        public int Id { get; init; }
        public string Mehsul { get; init; } = string.Empty;
        public string Barkod { get; init; } = string.Empty;
        public string Kod { get; init; } = string.Empty;
        public decimal Qaliq { get; init; }
        public decimal AlisQiymeti { get; init; }
        public decimal SatisQiymeti { get; init; }
        public bool FotoVar { get; init; }
    }

    private sealed class WorkCenterCustomer
    {
        public int Id { get; init; }
        public string CariAd { get; init; } = string.Empty;
        public string Kod { get; init; } = string.Empty;
        public string Telefon { get; init; } = string.Empty;
        public decimal Balans { get; init; }
    }

    private sealed class WorkCenterDocument
    {
        public int Id { get; init; }
        public int Qaimetip { get; init; }
        public string Nomre { get; init; } = string.Empty;
        /// <summary>
        /// Nullable because COALESCE(saat, tarix1) is NULL when both columns are NULL.
        /// </summary>
        public DateTime? Tarix { get; init; }
        public string CariAd { get; init; } = string.Empty;
        public decimal YekunMebleg { get; init; }
        public decimal Odendi { get; init; }
        public int MehsulSayi { get; init; }
    }
}

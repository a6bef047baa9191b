/*
 * Serves a per-database HTTP API for stock reorder suggestions, manual product browsing, supplier
 * lists and order history. Suggestion rows come from a stored procedure and are cached for two
 * minutes per filter set. They are then mapped to mobile rows using the caller's order quantity,
 * filtered by supplier and summarized; the quantity and supplier filters run after the cache, so
 * they share one entry. Supplier and manual product queries look up the product table's supplier
 * column in INFORMATION_SCHEMA at runtime and splice it into the SQL. Saving, history and template
 * deletion go to OrderHistoryService, and both delete endpoints first check a header token with
 * MobileActionAuthorizationService.
 */
using System.Data;
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;
using Microsoft.Extensions.Caching.Memory;

namespace gallaro.Controllers;

/// <summary>
/// The {database} route segment is handed to IDbConnectionFactory by every action, so the URL alone
/// decides which database a request reads or changes.
/// </summary>
[ApiController]
[Route("{database}/[controller]")]
public class SifarisController : ControllerBase
{
    /// <summary>
    /// Stored procedure whose result columns are read into SifarisTeklifiRow by name; its parameter
    /// names are set in GetTeklifler.
    /// </summary>
    private const string ProcedureName = "dbo.p_Sifaris_Teklifleri";
    private readonly IDbConnectionFactory _connectionFactory;
    /// <summary>
    /// Shared by all requests. Keys start with an endpoint prefix ("sifaris" or
    /// "sifaris-suppliers") and the lowercased database name, so entries for different databases or
    /// endpoints never collide.
    /// </summary>
    private readonly IMemoryCache _cache;
    private readonly OrderHistoryService _historyService;
    private readonly MobileActionAuthorizationService _authorization;

    public SifarisController(
        IDbConnectionFactory connectionFactory,
        IMemoryCache cache,
        OrderHistoryService historyService,
        MobileActionAuthorizationService authorization)
    {
        _connectionFactory = connectionFactory;
        _cache = cache;
        _historyService = historyService;
        _authorization = authorization;
    }

    /// <summary>
    /// Returns the suggestion items, a summary and an echo of the effective filter. For the
    /// response echo and the cache key, a null minimumSatisMiqdari or maksimumQaliq is read as 0 or
    /// 3. The raw null is still what the procedure receives.
    /// </summary>
    [HttpGet("Teklifler")]
    public async Task<IActionResult> GetTeklifler(
        [FromRoute] string database,
        DateTime? basTarix = null,
        DateTime? sonTarix = null,
        int? hedefGun = null,
        decimal? minimumSatisMiqdari = 0,
        decimal? maksimumQaliq = 3,
        decimal? sifarisMiqdari = 10,
        bool tedarukcusuzDaxil = true,
        bool yalnizTedarukcusuz = false,
        bool yalnizCoxSatilan = false,
        int? tedarukcuId = null)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        // Only the inputs sent to the procedure form the key. sifarisMiqdari, yalnizTedarukcusuz
        // and tedarukcuId are applied to the cached rows afterwards, so changing them reuses the
        // same entry.
        var cacheKey = BuildSuggestionCacheKey(
            database,
            basTarix,
            sonTarix,
            hedefGun,
            minimumSatisMiqdari,
            maksimumQaliq,
            tedarukcusuzDaxil,
            yalnizCoxSatilan);

        // The factory runs only when the key is missing. A hit returns the same cached list
        // instance, which the code below only reads, so mapping must never modify it.
        var data = await _cache.GetOrCreateAsync(cacheKey, async entry =>
        {
            entry.AbsoluteExpirationRelativeToNow = TimeSpan.FromMinutes(2);

            // The connection exists only inside the factory, so a cache hit opens no database
            // connection.
            using var connection = _connectionFactory.CreateConnection(database);
            var parameters = new DynamicParameters();
            // Dates are cut to midnight, matching the .Date Ticks used in the cache key. For
            // example, 09:15 and 17:40 on the same day share one entry and send the same value.
            parameters.Add("@BasTarix", basTarix?.Date, DbType.DateTime);
            parameters.Add("@SonTarix", sonTarix?.Date, DbType.DateTime);
            parameters.Add("@HedefGun", hedefGun, DbType.Int32);
            parameters.Add("@MinimumSatisMiqdari", minimumSatisMiqdari, DbType.Decimal);
            // @MinimumMenfeet is always sent as null; no request parameter feeds it.
            parameters.Add("@MinimumMenfeet", null, DbType.Decimal);
            parameters.Add("@MaksimumQaliq", maksimumQaliq, DbType.Decimal);
            parameters.Add("@TedarukcusuzDaxil", tedarukcusuzDaxil, DbType.Boolean);
            parameters.Add("@YalnizCoxSatilan", yalnizCoxSatilan, DbType.Boolean);

            // Runs with a 180-second timeout. ToList turns the result into a concrete list so the
            // cache holds data, not a query tied to the disposed connection.
            var rows = await connection.QueryAsync<SifarisTeklifiRow>(
                ProcedureName,
                parameters,
                commandTimeout: 180,
                commandType: CommandType.StoredProcedure);

            return rows.ToList();
        });

        // GetOrCreateAsync is typed as nullable, so a null cached value is treated as an empty
        // result.
        var sourceRows = data ?? new List<SifarisTeklifiRow>();
        // Every item gets this same quantity. For example, 2.3 becomes 3, and 0.5 or null becomes
        // 10.
        var orderQuantity = NormalizeOrderQuantity(sifarisMiqdari);
        var mobileRows = sourceRows.Select(row => ToMobileRow(row, orderQuantity)).ToList();
        // Supplier ids of 0 or 1 mean no supplier here, so a tedarukcuId of 1 or less selects
        // nothing. A concrete id wins over yalnizTedarukcusuz; for example, tedarukcuId 42 with
        // yalnizTedarukcusuz true returns only supplier 42.
        var selectedSupplierId = tedarukcuId ?? 0;
        if (selectedSupplierId > 1)
        {
            mobileRows = mobileRows
                .Where(item => item.TedarukcuId == selectedSupplierId)
                .ToList();
        }
        else if (yalnizTedarukcusuz)
        {
            mobileRows = mobileRows
                .Where(item => item.TedarukcuId <= 1)
                .ToList();
        }
        // The summary is built after filtering, so its counts and totals describe only the
        // returned items.
        var summary = BuildSummary(mobileRows);

        // SifarisMiqdari echoes the normalized quantity, not the raw input. TedarukcuId echoes the
        // raw value, including null.
        return Ok(new
        {
            Items = mobileRows,
            Summary = summary,
            Filter = new
            {
                BasTarix = basTarix?.Date,
                SonTarix = sonTarix?.Date,
                HedefGun = hedefGun,
                MinimumSatisMiqdari = minimumSatisMiqdari ?? 0,
                MaksimumQaliq = maksimumQaliq ?? 3,
                SifarisMiqdari = orderQuantity,
                TedarukcusuzDaxil = tedarukcusuzDaxil,
                YalnizTedarukcusuz = yalnizTedarukcusuz,
                YalnizCoxSatilan = yalnizCoxSatilan,
                TedarukcuId = tedarukcuId
            }
        });
    }

    /// <summary>
    /// Validation happens in OrderHistoryService. An ArgumentException from it becomes a 400
    /// carrying its message; any other exception propagates.
    /// </summary>
    [HttpPost("Saxla")]
    public async Task<IActionResult> Save(
        [FromRoute] string database,
        [FromBody] OrderSaveRequest request,
        CancellationToken cancellationToken)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilenler bazasi adi teleb olunur.");

        try
        {
            var result = await _historyService.SaveAsync(database, request, cancellationToken);
            return Ok(result);
        }
        catch (ArgumentException ex)
        {
            return BadRequest(new { Message = ex.Message });
        }
    }

    [HttpGet("Tarixce")]
    public async Task<IActionResult> GetHistory(
        [FromRoute] string database,
        int tedarukcuId,
        int page = 1,
        int pageSize = 20,
        bool yalnizSablonlar = false,
        CancellationToken cancellationToken = default)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilenler bazasi adi teleb olunur.");

        // History is always scoped to one supplier, so ids of 1 or less are refused before any
        // database call. page and pageSize reach LoadAsync unchanged.
        if (tedarukcuId <= 1)
            return BadRequest(new { Message = "Tarixce ucun konkret tedarukcu secilmelidir." });

        var result = await _historyService.LoadAsync(
            database, tedarukcuId, page, pageSize, yalnizSablonlar, cancellationToken);
        return Ok(result);
    }

    /// <summary>
    /// Authorization runs first, so a caller without permission gets 403 even for an id that
    /// doesn't exist. A zero count from the service means no row matched and becomes a 404.
    /// </summary>
    [HttpDelete("Sablon/{id:long}")]
    public async Task<IActionResult> DeleteTemplate(
        [FromRoute] string database,
        [FromRoute] long id,
        CancellationToken cancellationToken)
    {
        var authorization = await AuthorizeTemplateDeleteAsync(database);
        if (authorization is not null)
            return authorization;

        try
        {
            var deleted = await _historyService.DeleteTemplateAsync(database, id, cancellationToken);
            return deleted != 0
                ? Ok(new { Deleted = deleted })
                : NotFound(new { Message = "Sablon tapilmadi." });
        }
        catch (ArgumentException ex)
        {
            return BadRequest(new { Message = ex.Message });
        }
    }

    /// <summary>
    /// Deletes every template of one supplier. Unlike the single delete, deleting nothing still
    /// returns 200 with Deleted 0.
    /// </summary>
    [HttpDelete("Sablonlar")]
    public async Task<IActionResult> DeleteSupplierTemplates(
        [FromRoute] string database,
        int tedarukcuId,
        CancellationToken cancellationToken)
    {
        var authorization = await AuthorizeTemplateDeleteAsync(database);
        if (authorization is not null)
            return authorization;

        try
        {
            var deleted = await _historyService.DeleteSupplierTemplatesAsync(
                database, tedarukcuId, cancellationToken);
            return Ok(new { Deleted = deleted });
        }
        catch (ArgumentException ex)
        {
            return BadRequest(new { Message = ex.Message });
        }
    }

    /// <summary>
    /// Returns null when the action is allowed, so the caller continues, or a finished 403 result
    /// carrying the service message. The action name passed along identifies this operation to the
    /// authorization service.
    /// </summary>
    private async Task<IActionResult?> AuthorizeTemplateDeleteAsync(string database)
    {
        // A missing header yields a null token, which is passed to AuthorizeAsync unchanged.
        var token = Request.Headers["X-Admin-Action-Token"].FirstOrDefault();
        var result = await _authorization.AuthorizeAsync(
            database, token, "MobilSifarisSablonuSil");
        return result.Allowed
            ? null
            : StatusCode(StatusCodes.Status403Forbidden, new
            {
                message = result.Message
            });
    }

    [HttpGet("Tedarukculer")]
    public async Task<IActionResult> GetTedarukculer([FromRoute] string database, bool butun = false)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        // butun switches between all named accounts and only accounts referenced by a product.
        // Each mode is cached for ten minutes under its own key.
        var cacheKey = $"sifaris-suppliers:{database.ToLowerInvariant()}:{butun}";

        var data = await _cache.GetOrCreateAsync(cacheKey, async entry =>
        {
            entry.AbsoluteExpirationRelativeToNow = TimeSpan.FromMinutes(10);

            using var connection = _connectionFactory.CreateConnection(database);

            // All-accounts mode lists every cariler row with an id above 1 and a non-blank trimmed
            // name, whether or not any product uses it.
            if (butun)
            {
                var allRows = await connection.QueryAsync<SifarisSupplierOption>(
                    """
                    SELECT
                        c.id AS Id,
                        LTRIM(RTRIM(c.cariad)) AS Name
                    FROM dbo.cariler c
                    WHERE c.id > 1
                      AND c.cariad IS NOT NULL
                      AND LTRIM(RTRIM(c.cariad)) <> ''
                    ORDER BY Name;
                    """,
                    commandTimeout: 30);
                return allRows.ToList();
            }

            // The product table may hold the supplier id under either of two column names. The
            // ORDER BY picks 'idtedaukcu' when both exist.
            var supplierColumn = await connection.QueryFirstOrDefaultAsync<string>(
                """
                SELECT TOP 1 COLUMN_NAME
                FROM INFORMATION_SCHEMA.COLUMNS
                WHERE TABLE_NAME = 'mehsul'
                  AND COLUMN_NAME IN ('idtedaukcu', 'idtedarukcu')
                ORDER BY CASE COLUMN_NAME WHEN 'idtedaukcu' THEN 0 ELSE 1 END;
                """);

            // Without either column no product can name a supplier, so an empty list is returned
            // and cached for the full ten minutes.
            if (string.IsNullOrWhiteSpace(supplierColumn))
                return new List<SifarisSupplierOption>();

            // The column name is interpolated because SQL parameters cannot name columns. It can
            // only be one of the two names the lookup above filters on, and it is bracket-quoted.
            // DISTINCT collapses suppliers shared by many products.
            var sql = $"""
                SELECT DISTINCT
                    c.id AS Id,
                    LTRIM(RTRIM(c.cariad)) AS Name
                FROM mehsul m
                INNER JOIN cariler c ON c.id = m.[{supplierColumn}]
                WHERE m.[{supplierColumn}] > 1
                  AND c.cariad IS NOT NULL
                  AND LTRIM(RTRIM(c.cariad)) <> ''
                ORDER BY Name;
                """;

            var rows = await connection.QueryAsync<SifarisSupplierOption>(sql);
            return rows.ToList();
        });

        return Ok(data ?? new List<SifarisSupplierOption>());
    }

    /// <summary>
    /// Pages products for a manual order, either for one supplier or across all products when
    /// butunMehsullar is set. coxSatilan keeps only products with positive net sales in the
    /// analysis window and sorts by that quantity.
    /// </summary>
    [HttpGet("ManualMehsullar")]
    public async Task<IActionResult> GetManualProducts([FromRoute] string database, int tedarukcuId, bool butunMehsullar = false, bool coxSatilan = false, int analizGunSayi = 30, string? axtaris = null, int page = 1, int pageSize = 50)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest(new { Message = "Verilenler bazasi adi teleb olunur." });

        if (tedarukcuId <= 1 && !butunMehsullar)
            return BadRequest(new { Message = "Manual sifaris ucun tedarukcu secilmelidir." });

        // Inputs are clamped before use. For example, page 0 becomes 1, pageSize 500 becomes 100,
        // and analizGunSayi 3 becomes 7; page 3 with pageSize 50 gives offset 100.
        page = Math.Max(1, page);
        pageSize = Math.Clamp(pageSize, 1, 100);
        analizGunSayi = Math.Clamp(analizGunSayi, 7, 365);
        var offset = (page - 1) * pageSize;
        var search = (axtaris ?? string.Empty).Trim();
        if (search.Length > 100)
            search = search[..100];
        // Escapes LIKE wildcards with bracket classes so the text matches literally. '[' must be
        // replaced first, otherwise the brackets added for % and _ would be escaped again. For
        // example, 5%_a becomes %5[%][_]a%.
        var searchPattern = "%" + search
            .Replace("[", "[[]", StringComparison.Ordinal)
            .Replace("%", "[%]", StringComparison.Ordinal)
            .Replace("_", "[_]", StringComparison.Ordinal) + "%";

        using var connection = _connectionFactory.CreateConnection(database);

        // Same column lookup as in GetTedarukculer, done per request here (not cached), with a
        // 20-second timeout.
        var supplierColumn = await connection.QueryFirstOrDefaultAsync<string>(
            """
            SELECT TOP 1 COLUMN_NAME
            FROM INFORMATION_SCHEMA.COLUMNS
            WHERE TABLE_NAME = 'mehsul'
              AND COLUMN_NAME IN ('idtedaukcu', 'idtedarukcu')
            ORDER BY CASE COLUMN_NAME WHEN 'idtedaukcu' THEN 0 ELSE 1 END;
            """,
            commandTimeout: 20);

        // Without a supplier column a supplier request cannot be filtered, so an empty page is
        // returned without querying products. butunMehsullar carries on with no supplier data.
        if (string.IsNullOrWhiteSpace(supplierColumn) && !butunMehsullar)
            return Ok(new ManualProductPage(page, pageSize, 0, false, Array.Empty<ManualProductRow>()));

        var hasSupplierColumn = !string.IsNullOrWhiteSpace(supplierColumn);
        // The four fragments change together when the column is absent: the assigned id becomes 0,
        // the join disappears, and the name becomes an empty nvarchar so ManualProductRow still
        // maps. ISNULL(...,0) lets products with a null supplier match SupplierId 0.
        var supplierFilter = butunMehsullar || !hasSupplierColumn
            ? string.Empty
            : "AND ISNULL(m.[" + supplierColumn + "], 0) = @SupplierId";
        var assignedSupplierExpression = hasSupplierColumn
            ? "ISNULL(m.[" + supplierColumn + "], 0)"
            : "0";
        var supplierJoin = hasSupplierColumn
            ? "LEFT JOIN dbo.cariler assignedSupplier ON assignedSupplier.id = p.AssignedSupplierId"
            : string.Empty;
        var supplierNameExpression = hasSupplierColumn
            ? "LTRIM(RTRIM(ISNULL(assignedSupplier.cariad, '')))"
            : "CAST('' AS nvarchar(200))";

        // Sales adds type-5 quantities and subtracts type-6 quantities within [SalesStart,
        // SalesEnd). When @MostSold is 0, its WHERE clause leaves it empty, so every SoldQuantity
        // is 0. COUNT(1) OVER() stamps the total before paging onto each row. Paging runs before
        // the OUTER APPLY, so the last-purchase lookup touches only the page's rows.
        var sql = $"""
            WITH Sales AS
            (
                SELECT
                    mh.idmal AS ProductId,
                    CAST(SUM(CASE
                        WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                        WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0)
                        ELSE 0
                    END) AS decimal(18,4)) AS SoldQuantity
                FROM dbo.malhereket mh
                WHERE @MostSold = 1
                  AND mh.idqaimetipi IN (5, 6)
                  AND mh.tarix1 >= @SalesStart
                  AND mh.tarix1 < @SalesEnd
                GROUP BY mh.idmal
            ),
            Filtered AS
            (
                SELECT
                    m.id AS Id,
                    LTRIM(RTRIM(ISNULL(m.mehsul, ''))) AS Name,
                    LTRIM(RTRIM(ISNULL(m.kod, ''))) AS Code,
                    LTRIM(RTRIM(ISNULL(m.barkod, ''))) AS Barcode,
                    CAST(ISNULL(m.qalan, 0) AS decimal(18,4)) AS CurrentStock,
                    CAST(ISNULL(m.aqiymet, 0) AS decimal(18,4)) AS CardPurchasePrice,
                    CAST(ISNULL(m.sqiymet, 0) AS decimal(18,4)) AS SalePrice,
                    {assignedSupplierExpression} AS AssignedSupplierId,
                    CAST(ISNULL(s.SoldQuantity, 0) AS decimal(18,4)) AS SoldQuantity,
                    COUNT(1) OVER() AS TotalCount
                FROM dbo.mehsul m
                LEFT JOIN Sales s ON s.ProductId = m.id
                WHERE ISNULL(m.aktiv, 1) = 1
                  AND LTRIM(RTRIM(ISNULL(m.mehsul, ''))) <> ''
                  {supplierFilter}
                  AND (@MostSold = 0 OR ISNULL(s.SoldQuantity, 0) > 0)
                  AND
                  (
                      @Search = ''
                      OR m.mehsul LIKE @SearchPattern
                      OR ISNULL(m.barkod, '') LIKE @SearchPattern
                      OR ISNULL(m.kod, '') LIKE @SearchPattern
                  )
            ),
            Paged AS
            (
                SELECT *
                FROM Filtered
                ORDER BY
                    CASE WHEN @MostSold = 1 THEN SoldQuantity END DESC,
                    Name,
                    Id
                OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY
            )
            SELECT
                p.Id,
                p.Name,
                p.Code,
                p.Barcode,
                p.CurrentStock,
                CAST(COALESCE(NULLIF(lastPurchase.Price, 0), NULLIF(p.CardPurchasePrice, 0), 0) AS decimal(18,4)) AS PurchasePrice,
                p.SalePrice,
                p.AssignedSupplierId,
                {supplierNameExpression} AS AssignedSupplierName,
                p.SoldQuantity,
                CASE
                    WHEN ISNULL(lastPurchase.Price, 0) > 0 THEN N'Son alış'
                    WHEN ISNULL(p.CardPurchasePrice, 0) > 0 THEN N'Məhsul kartı'
                    ELSE N'Qiymət yoxdur'
                END AS PriceSource,
                p.TotalCount
            FROM Paged p
            {supplierJoin}
            OUTER APPLY
            (
                SELECT TOP (1)
                    CAST(COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.menfetqiymet, 0), 0) AS decimal(18,4)) AS Price
                FROM dbo.malhereket mh
                WHERE mh.idmal = p.Id
                  AND (@SupplierId <= 1 OR mh.idcari = @SupplierId)
                  AND mh.idqaimetipi = 1
                  AND ISNULL(mh.giren, 0) > 0
                ORDER BY mh.id DESC
            ) lastPurchase
            ORDER BY
                CASE WHEN @MostSold = 1 THEN p.SoldQuantity END DESC,
                p.Name,
                p.Id;
            """;

        // PurchasePrice comes from the newest type-1 movement with a positive giren, using
        // girenqiymet or else menfetqiymet. That lookup is limited to this supplier when
        // SupplierId is above 1. Zero prices fall through to the card price, and PriceSource
        // reports which one was used. The window covers analizGunSayi whole days ending today:
        // with 30 days it starts 29 days ago at midnight and ends, exclusive, at tomorrow's
        // midnight.
        var rows = await connection.QueryAsync<ManualProductRow>(
            sql,
            new
            {
                SupplierId = tedarukcuId,
                MostSold = coxSatilan,
                SalesStart = DateTime.Today.AddDays(-(analizGunSayi - 1)),
                SalesEnd = DateTime.Today.AddDays(1),
                Search = search,
                SearchPattern = searchPattern,
                Offset = offset,
                PageSize = pageSize
            },
            commandTimeout: 30);

        var pageRows = rows.ToList();
        // Every row carries the same TotalCount, so the first row is read. An empty page,
        // including one past the end, reports 0.
        var totalCount = pageRows.FirstOrDefault()?.TotalCount ?? 0;

        // HasMore compares the rows covered so far with the total. For example, page 2 of size 50
        // with 120 total gives 100 < 120, so more remain.
        return Ok(new ManualProductPage(
            Page: page,
            PageSize: pageSize,
            TotalCount: totalCount,
            HasMore: page * pageSize < totalCount,
            Items: pageRows));
    }

    /// <summary>
    /// Joins the procedure inputs with ':'. Dates become day Ticks and decimals are formatted with
    /// the invariant culture, so the key doesn't depend on the thread culture. Null dates become 0,
    /// and null decimals get the same defaults the response echo shows.
    /// </summary>
    private static string BuildSuggestionCacheKey(
        string database,
        DateTime? startDate,
        DateTime? endDate,
        int? targetDays,
        decimal? minimumSales,
        decimal? maximumStock,
        bool includeWithoutSupplier,
        bool onlyStrongSales)
    {
        return string.Join(
            ':',
            "sifaris",
            database.ToLowerInvariant(),
            startDate?.Date.Ticks ?? 0,
            endDate?.Date.Ticks ?? 0,
            targetDays ?? 0,
            (minimumSales ?? 0).ToString(System.Globalization.CultureInfo.InvariantCulture),
            (maximumStock ?? 3).ToString(System.Globalization.CultureInfo.InvariantCulture),
            includeWithoutSupplier,
            onlyStrongSales);
    }

    /// <summary>
    /// Turns nullable procedure columns into non-null values (0, empty text or a fallback label).
    /// The money fields are recomputed from the requested quantity. For example, quantity 10,
    /// purchase price 2.5 and sale price 4 give order value 25, forecast sales 40 and forecast
    /// profit 15. Sira is capped at int.MaxValue before the cast so a large long cannot wrap.
    /// </summary>
    private static SifarisTeklifiMobileRow ToMobileRow(SifarisTeklifiRow row, decimal orderQuantity)
    {
        return new SifarisTeklifiMobileRow
        {
            Sira = (int)Math.Min(row.Sira ?? 0, int.MaxValue),
            TedarukcuId = row.TedarukcuId ?? 0,
            Tedarukcu = TextOrDefault(row.Tedarukcu, "Tedarukcusuz / son alis tapilmadi"),
            TedarukcuMenbeyi = TextOrDefault(row.TedarukcuMenbeyi, "Teyin edilmeyib"),
            IdMehsul = row.Idmehsul ?? 0,
            Kod = row.Kod ?? string.Empty,
            MehsulAdi = TextOrDefault(row.MehsulAdi, "(adsiz mehsul)"),
            Barkod = row.Barkod ?? string.Empty,
            QalanMiqdar = row.QalanMiqdar ?? 0,
            SatilanMiqdar = row.SatilanMiqdar ?? 0,
            GunlukSatis = row.GunlukSatis ?? 0,
            StokGun = row.StokGun ?? 0,
            HedefGun = row.HedefGun ?? 0,
            HedefMiqdar = row.HedefMiqdar ?? 0,
            SifarisMiqdari = orderQuantity,
            AlisQiymeti = row.AlisQiymeti ?? 0,
            SifarisDeyeri = orderQuantity * (row.AlisQiymeti ?? 0),
            SatisQiymeti = row.SatisQiymeti ?? 0,
            ProqnozSatisDeyeri = orderQuantity * (row.SatisQiymeti ?? 0),
            ProqnozMenfeet = orderQuantity * ((row.SatisQiymeti ?? 0) - (row.AlisQiymeti ?? 0)),
            SatisMebleg = row.SatisMebleg ?? 0,
            MayaDeyeri = row.MayaDeyeri ?? 0,
            Menfeet = row.Menfeet ?? 0,
            SatisSenedSayi = row.SatisSenedSayi ?? 0,
            SonSatisTarixi = row.SonSatisTarixi,
            SifarisSebebi = SimplifyReason(row.SifarisSebebi ?? string.Empty),
            SatisGucu = SimplifySalesStrength(row.SatisGucu ?? string.Empty),
            MenfeetGucu = row.MenfeetGucu ?? string.Empty,
            Prioritet = row.Prioritet ?? 0,
            ReportRowKind = TextOrDefault(row.ReportRowKind, "Info"),
            AnalizBasTarix = row.AnalizBasTarix,
            AnalizSonTarix = row.AnalizSonTarix,
            AnalizGunSayi = row.AnalizGunSayi ?? 0,
            HesabIzah = string.IsNullOrWhiteSpace(row.HesabIzah)
                ? BuildShortExplanation(row, orderQuantity)
                : row.HesabIzah.Trim(),
            DetailText = BuildDetailText(row, orderQuantity)
        };
    }

    /// <summary>
    /// Suppliers are counted by distinct non-blank name ignoring case, not by id. Every row without
    /// a supplier gets the same fallback name from ToMobileRow, so together they count as one
    /// supplier. Prioritet of 90 or more counts as urgent.
    /// </summary>
    private static SifarisTeklifiSummary BuildSummary(List<SifarisTeklifiMobileRow> items)
    {
        var supplierCount = items
            .Select(item => item.Tedarukcu)
            .Where(value => !string.IsNullOrWhiteSpace(value))
            .Distinct(StringComparer.OrdinalIgnoreCase)
            .Count();

        var urgentCount = items.Count(item => item.Prioritet >= 90);
        var withoutSupplierCount = items.Count(item => item.TedarukcuId <= 1);

        return new SifarisTeklifiSummary
        {
            ProductCount = items.Count,
            SupplierCount = supplierCount,
            UrgentCount = urgentCount,
            WithoutSupplierCount = withoutSupplierCount,
            TotalOrderQuantity = items.Sum(item => item.SifarisMiqdari),
            TotalOrderValue = items.Sum(item => item.SifarisDeyeri),
            TotalForecastSales = items.Sum(item => item.ProqnozSatisDeyeri),
            TotalForecastProfit = items.Sum(item => item.ProqnozMenfeet),
            StatusText = items.Count == 0
                ? "Qaliq limitine dusen mehsul tapilmadi."
                : $"{items.Count:n0} mehsul ucun sifaris teklifi hazirlandi.",
            InsightText = urgentCount > 0
                ? $"{urgentCount:n0} mehsul tecili gorunur. Tedarukcu melum deyilse sistem onu tedarukcusuz ayirir."
                : "Sifaris siyahisi hazir qaliq sayina gore hazirlanib."
        };
    }

    /// <summary>
    /// Used when the procedure leaves HesabIzah blank. n0 formatting rounds, so a stock of 12.6
    /// prints as 13, and group separators follow the current culture.
    /// </summary>
    private static string BuildShortExplanation(SifarisTeklifiRow row, decimal orderQuantity)
    {
        var name = TextOrDefault(row.MehsulAdi, "(adsiz mehsul)");
        return $"{name} ucun hazir qaliq {row.QalanMiqdar ?? 0:n0}-dir. Sistem {orderQuantity:n0} eded sifaris teklif edir.";
    }

    /// <summary>
    /// Lines are joined with Environment.NewLine, so line endings follow the server OS. Reason and
    /// strength go through the same simplifications as the row fields.
    /// </summary>
    private static string BuildDetailText(SifarisTeklifiRow row, decimal orderQuantity)
    {
        return
            $"Sifaris izahi{Environment.NewLine}" +
            $"Tedarukcu: {TextOrDefault(row.Tedarukcu, "Tedarukcusuz / son alis tapilmadi")} ({TextOrDefault(row.TedarukcuMenbeyi, "Teyin edilmeyib")}){Environment.NewLine}" +
            $"Mehsul: {TextOrDefault(row.MehsulAdi, "(adsiz mehsul)")}{Environment.NewLine}" +
            $"Hazir qaliq: {row.QalanMiqdar ?? 0:n0}.{Environment.NewLine}" +
            $"Sistem deyerlendirmesi: {SimplifySalesStrength(row.SatisGucu ?? string.Empty)}.{Environment.NewLine}" +
            $"Sifaris edilecek say: {orderQuantity:n0}.{Environment.NewLine}" +
            $"Sebeb: {SimplifyReason(row.SifarisSebebi ?? string.Empty)}";
    }

    /// <summary>
    /// Maps known procedure reason texts to shorter wording. Matching is exact and case-sensitive,
    /// and unknown text, including empty text, passes through unchanged.
    /// </summary>
    private static string SimplifyReason(string reason)
    {
        return reason switch
        {
            "Cox satilir ve menfeetlidir" => "Guclu gedir, qaliq tamamlanmalidir",
            "Cox satildigi ucun tamamlanmalidir" => "Guclu gedir, qaliq tamamlanmalidir",
            "Menfeetli satisa gore tamamlanmalidir" => "Qaliq azalib, sifaris lazimdir",
            "Satis suretine gore tamamlanmalidir" => "Qaliq azalib, sifaris lazimdir",
            "Hedef dovr ucun az qalir" => "Qaliq azdir",
            _ => reason
        };
    }

    /// <summary>
    /// Exact, case-sensitive mapping like SimplifyReason; unmatched values are returned as given.
    /// </summary>
    private static string SimplifySalesStrength(string value)
    {
        return value switch
        {
            "Cox satilan" => "Guclu gedir",
            "Yaxsi satilan" => "Yaxsi gedir",
            "Normal satis" => "Normal",
            _ => value
        };
    }

    /// <summary>
    /// Returns the trimmed value; null, empty or whitespace-only input gets the fallback.
    /// </summary>
    private static string TextOrDefault(string? value, string fallback)
    {
        return string.IsNullOrWhiteSpace(value) ? fallback : value.Trim();
    }

    /// <summary>
    /// Rounds any fraction up, and replaces null or values below 1 with 10. For example, 0.9
    /// becomes 10 and 1.2 becomes 2.
    /// </summary>
    private static decimal NormalizeOrderQuantity(decimal? value)
    {
        var normalized = value ?? 10;
        if (normalized < 1)
            normalized = 10;

        return decimal.Ceiling(normalized);
    }

    /// <summary>
    /// Dapper fills this by column name from the procedure result. Every property is nullable, so
    /// NULL values and columns the procedure omits stay null until ToMobileRow supplies defaults.
    /// </summary>
    private sealed class SifarisTeklifiRow
    {
        public long? Sira { get; set; }
        public int? TedarukcuId { get; set; }
        public string? Tedarukcu { get; set; }
        public string? TedarukcuMenbeyi { get; set; }
        public int? Idmehsul { get; set; }
        public string? Kod { get; set; }
        public string? MehsulAdi { get; set; }
        public string? Barkod { get; set; }
        public decimal? QalanMiqdar { get; set; }
        public decimal? SatilanMiqdar { get; set; }
        public decimal? GunlukSatis { get; set; }
        public decimal? StokGun { get; set; }
        public int? HedefGun { get; set; }
        public decimal? HedefMiqdar { get; set; }
        public decimal? AlisQiymeti { get; set; }
        public decimal? SatisQiymeti { get; set; }
        public decimal? SatisMebleg { get; set; }
        public decimal? MayaDeyeri { get; set; }
        public decimal? Menfeet { get; set; }
        public int? SatisSenedSayi { get; set; }
        public DateTime? SonSatisTarixi { get; set; }
        public string? SifarisSebebi { get; set; }
        public string? SatisGucu { get; set; }
        public string? MenfeetGucu { get; set; }
        public int? Prioritet { get; set; }
        public string? ReportRowKind { get; set; }
        public DateTime? AnalizBasTarix { get; set; }
        public DateTime? AnalizSonTarix { get; set; }
        public int? AnalizGunSayi { get; set; }
        public string? HesabIzah { get; set; }
    }

    /// <summary>
    /// Filled through the Id and Name aliases in both supplier queries; names arrive already
    /// trimmed by SQL.
    /// </summary>
    private sealed class SifarisSupplierOption
    {
        public int Id { get; set; }
        public string Name { get; set; } = string.Empty;
    }

    /// <summary>
    /// Filled by column alias from the manual product query. TotalCount repeats the same window
    /// count on every row of a page.
    /// </summary>
    private sealed class ManualProductRow
    {
        public int Id { get; set; }
        public string Name { get; set; } = string.Empty;
        public string Code { get; set; } = string.Empty;
        public string Barcode { get; set; } = string.Empty;
        public decimal CurrentStock { get; set; }
        public decimal PurchasePrice { get; set; }
        public decimal SalePrice { get; set; }
        public int AssignedSupplierId { get; set; }
        public string AssignedSupplierName { get; set; } = string.Empty;
        public string PriceSource { get; set; } = string.Empty;
        public decimal SoldQuantity { get; set; }
        public int TotalCount { get; set; }
    }

    /// <summary>
    /// Response shape for manual products. Page and PageSize echo the clamped values, not the raw
    /// request.
    /// </summary>
    private sealed record ManualProductPage(
        int Page,
        int PageSize,
        int TotalCount,
        bool HasMore,
        IReadOnlyList<ManualProductRow> Items);

    /// <summary>
    /// Non-null response row. SifarisMiqdari and the three forecast money fields depend on the
    /// request quantity; the other fields copy or default the procedure row.
    /// </summary>
    private sealed class SifarisTeklifiMobileRow
    {
        public int Sira { get; set; }
        public int TedarukcuId { get; set; }
        public string Tedarukcu { get; set; } = string.Empty;
        public string TedarukcuMenbeyi { get; set; } = string.Empty;
        public int IdMehsul { get; set; }
        public string Kod { get; set; } = string.Empty;
        public string MehsulAdi { get; set; } = string.Empty;
        public string Barkod { get; set; } = string.Empty;
        public decimal QalanMiqdar { get; set; }
        public decimal SatilanMiqdar { get; set; }
        public decimal GunlukSatis { get; set; }
        public decimal StokGun { get; set; }
        public int HedefGun { get; set; }
        public decimal HedefMiqdar { get; set; }
        public decimal SifarisMiqdari { get; set; }
        public decimal AlisQiymeti { get; set; }
        public decimal SifarisDeyeri { get; set; }
        public decimal SatisQiymeti { get; set; }
        public decimal ProqnozSatisDeyeri { get; set; }
        public decimal ProqnozMenfeet { get; set; }
        public decimal SatisMebleg { get; set; }
        public decimal MayaDeyeri { get; set; }
        public decimal Menfeet { get; set; }
        public int SatisSenedSayi { get; set; }
        public DateTime? SonSatisTarixi { get; set; }
        public string SifarisSebebi { get; set; } = string.Empty;
        public string SatisGucu { get; set; } = string.Empty;
        public string MenfeetGucu { get; set; } = string.Empty;
        public int Prioritet { get; set; }
        public string ReportRowKind { get; set; } = string.Empty;
        public DateTime? AnalizBasTarix { get; set; }
        public DateTime? AnalizSonTarix { get; set; }
        public int AnalizGunSayi { get; set; }
        public string HesabIzah { get; set; } = string.Empty;
        public string DetailText { get; set; } = string.Empty;
    }
    /// <summary>
    /// Every total is a sum over the filtered mobile rows only, so it changes with tedarukcuId and
    /// yalnizTedarukcusuz.
    /// </summary>
    private sealed class SifarisTeklifiSummary
    {
        public int ProductCount { get; set; }
        public int SupplierCount { get; set; }
        public int UrgentCount { get; set; }
        public int WithoutSupplierCount { get; set; }
        public decimal TotalOrderQuantity { get; set; }
        public decimal TotalOrderValue { get; set; }
        public decimal TotalForecastSales { get; set; }
        public decimal TotalForecastProfit { get; set; }
        public string StatusText { get; set; } = string.Empty;
        public string InsightText { get; set; } = string.Empty;
    }
}

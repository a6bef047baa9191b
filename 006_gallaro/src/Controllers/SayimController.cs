/*
 * Serves an HTTP API, keyed by a route database name, for count documents in dbo.MobilSayim and
 * their per-product lines in dbo.MobilSayimSetir. It can list, create, inspect, report on, edit,
 * delete and complete them. Every action opens its own connection from the factory for the route
 * database and first passes a user check (RequireMobileCountPermission, or
 * RequireMobileReportPermission for the report). Except for the product lookup, each action then
 * calls HasSchema before touching the tables. Status 0 marks an editable document and 1 a
 * completed one: line writes and draft deletes only act on status 0, and completion is handed to
 * the stored procedure dbo.pMobilSayimTamamla. Paged endpoints clamp page to at least 1 and page
 * size to 20..100, and take the total from a windowed COUNT_BIG carried on every returned row.
 */
using System.Data;
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;
using Microsoft.Data.SqlClient;

namespace gallaro.Controllers;

/// <summary>
/// By MVC convention [controller] resolves to "Sayim", so every endpoint sits under
/// {database}/Sayim and receives the database name as a route value.
/// </summary>
[ApiController]
[Route("{database}/[controller]")]
public sealed class SayimController : ControllerBase
{
    /// <summary>
    /// Builds a connection for the database named in the route; each action creates and disposes
    /// its own connection.
    /// </summary>
    private readonly IDbConnectionFactory _connectionFactory;
    /// <summary>
    /// Used only by DeleteDraft, to check the admin action token for the "MobilSayimSil" action.
    /// </summary>
    private readonly MobileActionAuthorizationService _authorization;
    /// <summary>
    /// Validates the per-request user token in IsSignedInUser, tying a user id to the route
    /// database.
    /// </summary>
    private readonly AdminActionTokenService _tokens;

    public SayimController(
        IDbConnectionFactory connectionFactory,
        MobileActionAuthorizationService authorization,
        AdminActionTokenService tokens)
    {
        _connectionFactory = connectionFactory;
        _authorization = authorization;
        _tokens = tokens;
    }

    /// <summary>
    /// Returns one page of count documents with aggregates over their lines. The status text
    /// "draft"/"active" filters to 0, "completed"/"done" to 1, and anything else, including the
    /// default "all", applies no filter.
    /// </summary>
    [HttpGet]
    public async Task<IActionResult> List(
        [FromRoute] string database,
        [FromQuery] string status = "all",
        [FromQuery] int page = 1,
        [FromQuery] int pageSize = 100,
        [FromQuery] int? userId = null)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, userId);
        if (permissionResponse != null) return permissionResponse;

        if (!await HasSchema(connection)) return SchemaMissing();

        // Trimming and lowercasing make inputs such as " Done " match.
        var normalized = status.Trim().ToLowerInvariant();
        int? filter = normalized is "draft" or "active" ? 0 : normalized is "completed" or "done" ? 1 : null;
        // Worked example: page=0, pageSize=500 gives page 1, size 100, offset 0; page=3,
        // pageSize=10 gives size 20 and offset 40.
        var effectivePage = Math.Max(1, page);
        var effectivePageSize = Math.Clamp(pageSize, 20, 100);
        var offset = (effectivePage - 1) * effectivePageSize;

        // OUTER APPLY aggregates each document's lines, and ISNULL turns the NULL aggregates of a
        // line-less document into 0. Rows with previous 10, counted 12 and price 3 add 1 to
        // ExtraCount and 6 to ExtraAmount. COUNT_BIG OVER () is computed before OFFSET/FETCH, so
        // it carries the full filtered count. Id DESC breaks UpdatedAt ties so paging stays
        // stable.
        const string sql = @"
SELECT
    s.Id,
    s.Ad,
    s.Status,
    s.IdAmbar,
    ISNULL(a.ambarad, '') AS Ambar,
    s.IdIstifadeci,
    ISNULL(i.istifadeci, '') AS Istifadeci,
    s.CreatedAt,
    s.UpdatedAt,
    s.CompletedAt,
    ISNULL(x.ProductCount, 0) AS ProductCount,
    ISNULL(x.ExtraCount, 0) AS ExtraCount,
    ISNULL(x.ShortCount, 0) AS ShortCount,
    ISNULL(x.ExtraAmount, 0) AS ExtraAmount,
    ISNULL(x.ShortAmount, 0) AS ShortAmount,
    COUNT_BIG(1) OVER () AS TotalCount
FROM dbo.MobilSayim s
LEFT JOIN dbo.ambarlar a ON a.id = s.IdAmbar
LEFT JOIN dbo.istifadeciler i ON i.id = s.IdIstifadeci
OUTER APPLY
(
    SELECT
        COUNT(1) AS ProductCount,
        SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN 1 ELSE 0 END) AS ExtraCount,
        SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN 1 ELSE 0 END) AS ShortCount,
        SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar
                 THEN (ss.SayilanMiqdar - ss.EvvelkiMiqdar) * ss.Qiymet ELSE 0 END) AS ExtraAmount,
        SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar
                 THEN (ss.EvvelkiMiqdar - ss.SayilanMiqdar) * ss.Qiymet ELSE 0 END) AS ShortAmount
    FROM dbo.MobilSayimSetir ss
    WHERE ss.SayimId = s.Id
) x
WHERE (@Status IS NULL OR s.Status = @Status)
ORDER BY s.UpdatedAt DESC, s.Id DESC
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;";

        // The request-aborted token cancels the query if the client disconnects.
        var rows = (await connection.QueryAsync<CountListRow>(new CommandDefinition(
            sql, new { Status = filter, Offset = offset, PageSize = effectivePageSize }, commandTimeout: 30, cancellationToken: HttpContext.RequestAborted))).ToList();
        // The total comes from the first row, so an empty page reports 0, including a page
        // requested past the last row.
        var total = rows.FirstOrDefault()?.TotalCount ?? 0;
        // Example: with total 250 and size 100, page 2 gives 100+100<250, so HasMore is true; page
        // 3 gives 200+50<250, so it is false.
        return Ok(new { Page = effectivePage, PageSize = effectivePageSize, TotalCount = total, HasMore = offset + rows.Count < total, Items = rows });
    }

    /// <summary>
    /// Creates an editable document. The body's IdIstifadeci is both the user checked for
    /// permission and the user stored on the document.
    /// </summary>
    [HttpPost]
    public async Task<IActionResult> Create(
        [FromRoute] string database,
        [FromBody] CreateCountRequest request)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, request.IdIstifadeci);
        if (permissionResponse != null) return permissionResponse;
        if (!await HasSchema(connection)) return SchemaMissing();

        // A missing or non-positive IdAmbar falls back to the lowest warehouse id. An empty
        // dbo.ambarlar makes QueryFirstOrDefaultAsync<int> return 0, which leads to the 409 below.
        var warehouseId = request.IdAmbar ?? 0;
        if (warehouseId <= 0)
        {
            warehouseId = await connection.QueryFirstOrDefaultAsync<int>(
                "SELECT TOP (1) id FROM dbo.ambarlar ORDER BY id;");
        }
        if (warehouseId <= 0) return Conflict(new { Message = "Anbar tapılmadı." });

        // Local server time is used for both timestamps and for the default name.
        var now = DateTime.Now;
        // The name is trimmed and cut to 150 characters. A blank name becomes the fixed prefix
        // plus the time as day.month.year hours:minutes.
        var name = Clean(request.Ad, 150);
        if (name.Length == 0) name = $"Sayım {now:dd.MM.yyyy HH:mm}";

        // New documents always start with Status 0. OUTPUT INSERTED.Id returns the new identity
        // from the same statement.
        const string sql = @"
INSERT INTO dbo.MobilSayim(Ad, Status, IdAmbar, IdIstifadeci, CreatedAt, UpdatedAt, Qeyd)
OUTPUT INSERTED.Id
VALUES(@Ad, 0, @IdAmbar, @IdIstifadeci, @Now, @Now, @Qeyd);";

        // The note is trimmed, cut to 250 characters and stored as NULL when blank.
        var id = await connection.QuerySingleAsync<long>(new CommandDefinition(sql, new
        {
            Ad = name,
            IdAmbar = warehouseId,
            request.IdIstifadeci,
            Now = now,
            Qeyd = NullIfEmpty(Clean(request.Qeyd, 250))
        }, commandTimeout: 20, cancellationToken: HttpContext.RequestAborted));

        // Echoes the resolved name and warehouse, which may differ from what was sent.
        return Ok(new { Id = id, Ad = name, Status = 0, IdAmbar = warehouseId });
    }

    /// <summary>
    /// Summarises and lists the lines of completed documents whose CompletedAt falls in an
    /// inclusive day range. It uses the report permission rather than the count permission.
    /// </summary>
    [HttpGet("report")]
    public async Task<IActionResult> Report(
        [FromRoute] string database,
        [FromQuery] DateTime startDate,
        [FromQuery] DateTime endDate,
        [FromQuery] int page = 1,
        [FromQuery] int pageSize = 100,
        [FromQuery] int? userId = null)
    {
        // A missing date binds as default(DateTime) and is rejected before any database work.
        if (startDate == default || endDate == default)
            return BadRequest(new { Message = "Tarix aralığı seçilməyib." });

        // Dates are cut to midnight, and the SQL uses CompletedAt < end+1 day as the upper bound.
        // With start = end = day D, that matches CompletedAt from D 00:00 up to but not including
        // D+1 00:00.
        startDate = startDate.Date;
        endDate = endDate.Date;
        if (endDate < startDate)
            return BadRequest(new { Message = "Son tarix ilk tarixdən əvvəl ola bilməz." });

        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileReportPermission(connection, userId);
        if (permissionResponse != null) return permissionResponse;
        if (!await HasSchema(connection)) return SchemaMissing();

        var effectivePage = Math.Max(1, page);
        var effectivePageSize = Math.Clamp(pageSize, 20, 100);
        var offset = (effectivePage - 1) * effectivePageSize;

        // The CTE keeps only Status 1 documents in range. CountDocumentCount is taken from the CTE
        // itself, so documents with no lines still count. LEFT JOIN keeps those documents,
        // COUNT_BIG(ss.Id) ignores their NULL line ids, and COALESCE turns a SUM over no rows into
        // 0. The aggregate has no GROUP BY, so it always yields exactly one row.
        const string summarySql = @"
;WITH CompletedCounts AS
(
    SELECT Id, Ad, IdAmbar, IdIstifadeci, CompletedAt
    FROM dbo.MobilSayim
    WHERE Status = 1
      AND CompletedAt >= @StartDate
      AND CompletedAt < DATEADD(day, 1, @EndDate)
)
SELECT
    (SELECT COUNT_BIG(1) FROM CompletedCounts) AS CountDocumentCount,
    COUNT_BIG(ss.Id) AS ProductCount,
    COALESCE(SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN 1 ELSE 0 END), 0) AS ExtraCount,
    COALESCE(SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN 1 ELSE 0 END), 0) AS ShortCount,
    COALESCE(SUM(CASE WHEN ss.SayilanMiqdar = ss.EvvelkiMiqdar THEN 1 ELSE 0 END), 0) AS SameCount,
    COALESCE(SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN ss.SayilanMiqdar - ss.EvvelkiMiqdar ELSE 0 END), 0) AS ExtraQuantity,
    COALESCE(SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN ss.EvvelkiMiqdar - ss.SayilanMiqdar ELSE 0 END), 0) AS ShortQuantity,
    COALESCE(SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN (ss.SayilanMiqdar - ss.EvvelkiMiqdar) * ss.Qiymet ELSE 0 END), 0) AS ExtraAmount,
    COALESCE(SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN (ss.EvvelkiMiqdar - ss.SayilanMiqdar) * ss.Qiymet ELSE 0 END), 0) AS ShortAmount
FROM CompletedCounts s
LEFT JOIN dbo.MobilSayimSetir ss ON ss.SayimId = s.Id;";

        // The INNER JOINs drop lines whose product row is missing, so the item total can be lower
        // than the summary ProductCount. Ferq and FerqMebleg are signed: previous 10, counted 7,
        // price 2.5 gives -3.000 and -7.50.
        const string itemsSql = @"
;WITH CompletedCounts AS
(
    SELECT Id, Ad, IdAmbar, IdIstifadeci, CompletedAt
    FROM dbo.MobilSayim
    WHERE Status = 1
      AND CompletedAt >= @StartDate
      AND CompletedAt < DATEADD(day, 1, @EndDate)
)
SELECT
    ss.Id,
    s.Id AS SayimId,
    s.Ad AS SayimAdi,
    s.CompletedAt,
    ISNULL(a.ambarad, '') AS Ambar,
    ISNULL(i.istifadeci, '') AS Istifadeci,
    ss.IdMal,
    ISNULL(m.mehsul, '') AS Mehsul,
    ISNULL(m.barkod, '') AS Barkod,
    ISNULL(m.kod, '') AS Kod,
    ss.EvvelkiMiqdar,
    ss.SayilanMiqdar,
    ss.Qiymet,
    CAST(ss.SayilanMiqdar - ss.EvvelkiMiqdar AS decimal(18,3)) AS Ferq,
    CAST((ss.SayilanMiqdar - ss.EvvelkiMiqdar) * ss.Qiymet AS decimal(18,2)) AS FerqMebleg,
    COUNT_BIG(1) OVER () AS TotalCount
FROM CompletedCounts s
INNER JOIN dbo.MobilSayimSetir ss ON ss.SayimId = s.Id
INNER JOIN dbo.mehsul m ON m.id = ss.IdMal
LEFT JOIN dbo.ambarlar a ON a.id = s.IdAmbar
LEFT JOIN dbo.istifadeciler i ON i.id = s.IdIstifadeci
ORDER BY s.CompletedAt DESC, s.Id DESC, ss.Id
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;";

        // Both statements go in one batch and one round trip with shared parameters; each begins
        // with ";WITH", so the newline join keeps them separate.
        using var result = await connection.QueryMultipleAsync(new CommandDefinition(
            summarySql + "\n" + itemsSql,
            new { StartDate = startDate, EndDate = endDate, Offset = offset, PageSize = effectivePageSize },
            commandTimeout: 45,
            cancellationToken: HttpContext.RequestAborted));

        // Result sets must be read in statement order: summary first, then items.
        var summary = await result.ReadSingleAsync<CountReportSummary>();
        var rows = (await result.ReadAsync<CountReportItemRow>()).ToList();
        // When the page is empty, the summary's ProductCount stands in as the total.
        var total = rows.FirstOrDefault()?.TotalCount ?? summary.ProductCount;

        return Ok(new
        {
            StartDate = startDate,
            EndDate = endDate,
            Page = effectivePage,
            PageSize = effectivePageSize,
            TotalCount = total,
            HasMore = offset + rows.Count < total,
            Summary = summary,
            Items = rows
        });
    }

    /// <summary>
    /// Returns a document header plus one page of its lines, optionally filtered. The route
    /// constraint only accepts a long id.
    /// </summary>
    [HttpGet("{id:long}")]
    public async Task<IActionResult> Detail(
        [FromRoute] string database,
        [FromRoute] long id,
        [FromQuery] int page = 1,
        [FromQuery] int pageSize = 100,
        [FromQuery] string? search = null,
        [FromQuery] int? userId = null)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, userId);
        if (permissionResponse != null) return permissionResponse;
        if (!await HasSchema(connection)) return SchemaMissing();

        // LoadHeader returns null for an unknown id, which gives 404 before any line query runs.
        var header = await LoadHeader(connection, id);
        if (header == null) return NotFound(new { Message = "Sayım tapılmadı." });

        var effectivePage = Math.Max(1, page);
        var effectivePageSize = Math.Clamp(pageSize, 20, 100);
        var offset = (effectivePage - 1) * effectivePageSize;
        // A null or blank search becomes "", which the SQL treats as no filter.
        var q = Clean(search, 100);

        // Matches the search as a substring of the product name, barcode or code. Lines are
        // ordered by their own UpdatedAt, newest first, with Id DESC breaking ties.
        const string sql = @"
SELECT
    ss.Id,
    ss.SayimId,
    ss.IdMal,
    ISNULL(m.mehsul, '') AS Mehsul,
    ISNULL(m.barkod, '') AS Barkod,
    ISNULL(m.kod, '') AS Kod,
    ss.EvvelkiMiqdar,
    ss.SayilanMiqdar,
    ss.Qiymet,
    CAST(ss.SayilanMiqdar - ss.EvvelkiMiqdar AS decimal(18,3)) AS Ferq,
    CAST((ss.SayilanMiqdar - ss.EvvelkiMiqdar) * ss.Qiymet AS decimal(18,2)) AS FerqMebleg,
    ss.TetbiqFerqi,
    ss.UpdatedAt,
    COUNT_BIG(1) OVER () AS TotalCount
FROM dbo.MobilSayimSetir ss
INNER JOIN dbo.mehsul m ON m.id = ss.IdMal
WHERE ss.SayimId = @Id
  AND (@Search = '' OR m.mehsul LIKE '%' + @Search + '%' OR m.barkod LIKE '%' + @Search + '%' OR m.kod LIKE '%' + @Search + '%')
ORDER BY ss.UpdatedAt DESC, ss.Id DESC
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;";

        var rows = (await connection.QueryAsync<CountItemRow>(new CommandDefinition(
            sql, new { Id = id, Search = q, Offset = offset, PageSize = effectivePageSize }, commandTimeout: 30, cancellationToken: HttpContext.RequestAborted))).ToList();
        // The total and HasMore work as in List.
        var total = rows.FirstOrDefault()?.TotalCount ?? 0;
        return Ok(new { Header = header, Page = effectivePage, PageSize = effectivePageSize, TotalCount = total, HasMore = offset + rows.Count < total, Items = rows });
    }

    /// <summary>
    /// Looks up at most 50 products for the scanner. It reads only dbo.mehsul, so it skips the
    /// schema check. A NULL aktiv counts as active.
    /// </summary>
    [HttpGet("products")]
    public async Task<IActionResult> Products(
        [FromRoute] string database,
        [FromQuery] string? search = null,
        [FromQuery] int? userId = null)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, userId);
        if (permissionResponse != null) return permissionResponse;

        // Exact barcode or code matches sort ahead of partial matches, then the rest by name and
        // id. With no search text, the first 50 active products by name are returned.
        const string sql = @"
SELECT TOP (50)
    id,
    ISNULL(mehsul, '') AS mehsul,
    ISNULL(barkod, '') AS barkod,
    ISNULL(kod, '') AS kod,
    CAST(ISNULL(qalan, 0) AS decimal(18,3)) AS qaliq,
    CAST(ISNULL(aqiymet, 0) AS decimal(18,4)) AS qiymet
FROM dbo.mehsul
WHERE ISNULL(aktiv, 1) = 1
  AND (@Search = '' OR mehsul LIKE '%' + @Search + '%' OR barkod LIKE '%' + @Search + '%' OR kod LIKE '%' + @Search + '%')
ORDER BY CASE WHEN barkod = @Search OR kod = @Search THEN 0 ELSE 1 END, mehsul, id;";

        // Untyped Dapper rows are serialised with the aliased column names.
        var rows = await connection.QueryAsync(new CommandDefinition(
            sql, new { Search = Clean(search, 100) }, commandTimeout: 20, cancellationToken: HttpContext.RequestAborted));
        return Ok(rows);
    }

    /// <summary>
    /// Adds or updates the line for one product in a draft document. SayilanMiqdar sets the counted
    /// quantity outright; otherwise Artim is added to it.
    /// </summary>
    [HttpPost("{id:long}/items")]
    public async Task<IActionResult> SaveItem(
        [FromRoute] string database,
        [FromRoute] long id,
        [FromBody] SaveCountItemRequest request)
    {
        // The product is named by IdMal > 0 or by a barcode/code string; at least one is required.
        var barcode = Clean(request.Barkod, 100);
        if (request.IdMal <= 0 && barcode.Length == 0)
            return BadRequest(new { Message = "Məhsul və ya barkod seçilməyib." });
        // The "is < 0" pattern is false for null, so omitted values pass these two checks.
        if (request.SayilanMiqdar is < 0)
            return BadRequest(new { Message = "Sayılan miqdar mənfi ola bilməz." });
        if (request.Qiymet is < 0)
            return BadRequest(new { Message = "Qiymət mənfi ola bilməz." });
        // If SayilanMiqdar is absent, Artim must be positive; this guarantees that the
        // Artim!.Value reads below have a value. When SayilanMiqdar is present, Artim is ignored.
        if (request.SayilanMiqdar == null && (request.Artim ?? 0) <= 0)
            return BadRequest(new { Message = "Miqdar yazılmayıb." });

        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, request.IdIstifadeci);
        if (permissionResponse != null) return permissionResponse;
        if (!await HasSchema(connection)) return SchemaMissing();

        // BeginTransaction needs an open connection, so the connection is opened explicitly here.
        connection.Open();
        using var transaction = connection.BeginTransaction();
        try
        {
            // UPDLOCK with HOLDLOCK keeps the document row locked until commit or rollback. Other
            // saves and status changes on the same document wait, so the status checked here stays
            // valid for the whole transaction.
            var status = await connection.QuerySingleOrDefaultAsync<int?>(
                "SELECT Status FROM dbo.MobilSayim WITH (UPDLOCK, HOLDLOCK) WHERE Id = @Id;",
                new { Id = id }, transaction: transaction);
            // These early returns leave the transaction uncommitted; disposing it at the end of
            // the using scope rolls it back.
            if (status == null) return NotFound(new { Message = "Sayım tapılmadı." });
            if (status != 0) return Conflict(new { Message = "Tamamlanmış sayım dəyişdirilə bilməz." });

            // A positive IdMal wins and the barcode is ignored. Otherwise the string is compared
            // with both barkod and kod, and barkod hits rank first, then lowest id. Example: "123"
            // equal to product 9's kod and product 4's barkod selects product 4.
            const string productSql = @"
SELECT id AS IdMal, ISNULL(mehsul, '') AS Mehsul, ISNULL(barkod, '') AS Barkod,
       ISNULL(kod, '') AS Kod, CAST(ISNULL(qalan, 0) AS decimal(18,3)) AS Qaliq,
       CAST(ISNULL(aqiymet, 0) AS decimal(18,4)) AS Qiymet
FROM dbo.mehsul
WHERE (@IdMal > 0 AND id = @IdMal)
   OR (@IdMal <= 0 AND (barkod = @Barkod OR kod = @Barkod))
ORDER BY CASE WHEN barkod = @Barkod THEN 0 WHEN kod = @Barkod THEN 1 ELSE 2 END, id;";

            var product = await connection.QueryFirstOrDefaultAsync<CountProduct>(
                productSql, new { IdMal = request.IdMal, Barkod = barcode }, transaction: transaction);
            if (product == null) return NotFound(new { Message = "Məhsul tapılmadı." });

            var now = DateTime.Now;
            // Locks the existing line, or the key range where it would go, so two concurrent saves
            // of the same product cannot both insert. QuerySingleOrDefaultAsync throws if more
            // than one line matches.
            const string itemSql = @"
SELECT Id, EvvelkiMiqdar, SayilanMiqdar, Qiymet FROM dbo.MobilSayimSetir WITH (UPDLOCK, HOLDLOCK)
WHERE SayimId = @SayimId AND IdMal = @IdMal;";
            var line = await connection.QuerySingleOrDefaultAsync<CountLineState>(
                itemSql, new { SayimId = id, product.IdMal }, transaction: transaction);

            decimal counted;
            decimal expected;
            decimal price;
            long lineId;
            // A first scan snapshots the product's current qalan as EvvelkiMiqdar; later saves
            // keep that snapshot.
            if (line == null)
            {
                // For a new line, an increment counts up from zero.
                counted = request.SayilanMiqdar ?? request.Artim!.Value;
                expected = product.Qaliq;
                // A request price overrides the product's aqiymet.
                price = request.Qiymet ?? product.Qiymet;
                lineId = await connection.QuerySingleAsync<long>(@"
INSERT INTO dbo.MobilSayimSetir(SayimId, IdMal, EvvelkiMiqdar, SayilanMiqdar, Qiymet, CreatedAt, UpdatedAt)
OUTPUT INSERTED.Id
VALUES(@SayimId, @IdMal, @Expected, @Counted, @Price, @Now, @Now);", new
                {
                    SayimId = id,
                    product.IdMal,
                    Expected = product.Qaliq,
                    Counted = counted,
                    Price = price,
                    Now = now
                }, transaction: transaction);
            }
            else
            {
                // Example: stored count 5 with Artim 2 becomes 7; SayilanMiqdar 3 replaces it with
                // 3. The expected quantity never changes on update, and the price stays unless
                // overridden.
                counted = request.SayilanMiqdar ?? line.SayilanMiqdar + request.Artim!.Value;
                expected = line.EvvelkiMiqdar;
                price = request.Qiymet ?? line.Qiymet;
                lineId = line.Id;
                await connection.ExecuteAsync(@"
UPDATE dbo.MobilSayimSetir SET SayilanMiqdar = @Counted, Qiymet = @Price, UpdatedAt = @Now
WHERE Id = @Id;", new { Counted = counted, Price = price, Now = now, Id = lineId }, transaction: transaction);
            }

            // Touching the document's UpdatedAt moves it to the top of List.
            await connection.ExecuteAsync(
                "UPDATE dbo.MobilSayim SET UpdatedAt = @Now WHERE Id = @Id;",
                new { Now = now, Id = id }, transaction: transaction);
            transaction.Commit();
            // Ferq and FerqMebleg are computed here without the SQL rounding. Expected 10, counted
            // 12, price 1.2345 gives 2 and 2.4690.
            return Ok(new
            {
                Id = lineId,
                SayimId = id,
                product.IdMal,
                product.Mehsul,
                product.Barkod,
                product.Kod,
                EvvelkiMiqdar = expected,
                SayilanMiqdar = counted,
                Qiymet = price,
                Ferq = counted - expected,
                FerqMebleg = (counted - expected) * price,
                UpdatedAt = now
            });
        }
        catch
        {
            // Any failure rolls back and rethrows, so no partial line or timestamp change is kept.
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Deletes one line from a draft document.
    /// </summary>
    [HttpDelete("{id:long}/items/{itemId:long}")]
    public async Task<IActionResult> DeleteItem(
        [FromRoute] string database,
        [FromRoute] long id,
        [FromRoute] long itemId,
        [FromQuery] int? userId = null)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, userId);
        if (permissionResponse != null) return permissionResponse;
        if (!await HasSchema(connection)) return SchemaMissing();

        // The join requires the line to belong to this document and the document to be Status 0. A
        // wrong document, a completed document or a missing line all affect 0 rows and give 404.
        const string sql = @"
DELETE ss
FROM dbo.MobilSayimSetir ss
INNER JOIN dbo.MobilSayim s ON s.Id = ss.SayimId
WHERE ss.Id = @ItemId AND ss.SayimId = @Id AND s.Status = 0;";

        var affected = await connection.ExecuteAsync(new CommandDefinition(
            sql, new { Id = id, ItemId = itemId }, commandTimeout: 20, cancellationToken: HttpContext.RequestAborted));
        if (affected == 0) return NotFound(new { Message = "Sətir tapılmadı." });
        // Runs as a separate statement outside any transaction, uses the database clock, and only
        // touches a document that is still a draft.
        await connection.ExecuteAsync(
            "UPDATE dbo.MobilSayim SET UpdatedAt = SYSDATETIME() WHERE Id = @Id AND Status = 0;", new { Id = id });
        return Ok(new { Success = true });
    }

    /// <summary>
    /// Deletes a whole draft document. It needs two checks: the admin action token from the
    /// X-Admin-Action-Token header, then the user token and permission.
    /// </summary>
    [HttpDelete("{id:long}")]
    public async Task<IActionResult> DeleteDraft(
        [FromRoute] string database,
        [FromRoute] long id,
        [FromQuery] int? userId = null)
    {
        var actionToken = Request.Headers["X-Admin-Action-Token"].FirstOrDefault();
        var authorization = await _authorization.AuthorizeAsync(database, actionToken, "MobilSayimSil");
        if (!authorization.Allowed)
            return StatusCode(StatusCodes.Status403Forbidden, new { message = authorization.Message });

        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, userId);
        if (permissionResponse != null) return permissionResponse;
        if (!await HasSchema(connection)) return SchemaMissing();

        // Only Status 0 rows are deleted, so a completed id and an unknown id both give 409.
        const string sql = "DELETE FROM dbo.MobilSayim WHERE Id = @Id AND Status = 0;";
        var affected = await connection.ExecuteAsync(new CommandDefinition(
            sql, new { Id = id }, commandTimeout: 20, cancellationToken: HttpContext.RequestAborted));
        if (affected == 0) return Conflict(new { Message = "Sayım tapılmadı və ya artıq tamamlanıb." });
        return Ok(new { Success = true });
    }

    /// <summary>
    /// Completes a document through dbo.pMobilSayimTamamla, which must exist or the request gets
    /// the same 409 as missing tables.
    /// </summary>
    [HttpPost("{id:long}/complete")]
    public async Task<IActionResult> Complete(
        [FromRoute] string database,
        [FromRoute] long id,
        [FromBody] CompleteCountRequest request)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        var permissionResponse = await RequireMobileCountPermission(connection, request.IdIstifadeci);
        if (permissionResponse != null) return permissionResponse;
        if (!await HasSchema(connection)) return SchemaMissing();
        if (!await HasCompletionProcedure(connection)) return SchemaMissing();

        try
        {
            // The procedure must return exactly one row whose column names match
            // CountCompletionRow.
            var result = await connection.QuerySingleAsync<CountCompletionRow>(new CommandDefinition(
                "dbo.pMobilSayimTamamla", new { SayimId = id, request.IdIstifadeci },
                commandType: CommandType.StoredProcedure, commandTimeout: 60,
                cancellationToken: HttpContext.RequestAborted));

            return Ok(new
            {
                result.Id,
                result.AlreadyCompleted,
                Success = true,
                result.ProductCount,
                result.ExtraCount,
                result.ShortCount,
                SameCount = Math.Max(0, result.ProductCount - result.ExtraCount - result.ShortCount),
                result.ExtraAmount,
                result.ShortAmount
            });
        }
        catch (SqlException ex) when (ex.Number == 50182)
        {
            return Conflict(new { Message = "Sayım hazırda başqa cihazda tamamlanır." });
        }
        catch (SqlException ex) when (ex.Number == 50183)
        {
            return NotFound(new { Message = "Sayım tapılmadı." });
        }
        catch (SqlException ex) when (ex.Number == 50184)
        {
            return BadRequest(new { Message = "Sayımda məhsul yoxdur." });
        }
    }

    /// <summary>
    /// Returns true only when both tables exist as user tables ('U') and the line table has a
    /// Qiymet column; the CASE always yields 0 or 1. Each gated request pays one extra round trip
    /// for this check.
    /// </summary>
    private static async Task<bool> HasSchema(IDbConnection connection)
    {
        const string sql = @"
SELECT CASE WHEN OBJECT_ID(N'dbo.MobilSayim', N'U') IS NOT NULL
              AND OBJECT_ID(N'dbo.MobilSayimSetir', N'U') IS NOT NULL
              AND COL_LENGTH(N'dbo.MobilSayimSetir', N'Qiymet') IS NOT NULL
            THEN 1 ELSE 0 END;";
        var result = await connection.ExecuteScalarAsync<int>(sql);
        return result == 1;
    }

    private static async Task<bool> HasCompletionProcedure(IDbConnection connection)
    {
        // The 'P' object type restricts the match to stored procedures.
        const string sql = @"SELECT CASE WHEN OBJECT_ID(N'dbo.pMobilSayimTamamla', N'P') IS NOT NULL THEN 1 ELSE 0 END;";
        var result = await connection.ExecuteScalarAsync<int>(sql);
        return result == 1;
    }

    /// <summary>
    /// Returns null when the caller may proceed, or a 403 result that the action returns unchanged.
    /// A missing or non-positive user id is refused, as is a token that doesn't validate for this
    /// database and user. The "MobilSayim" flag must then be present and true; a missing key counts
    /// as denied.
    /// </summary>
    private async Task<IActionResult?> RequireMobileCountPermission(IDbConnection connection, int? userId)
    {
        var effectiveUserId = userId ?? 0;
        if (effectiveUserId <= 0 || !IsSignedInUser(effectiveUserId))
        {
            return StatusCode(StatusCodes.Status403Forbidden,
                new { Message = "Mobil sayım üçün istifadəçi məlumatı tələb olunur." });
        }

        var permissions = await MobilePermissionService.LoadMobilePermissionsAsync(connection, effectiveUserId);
        if (!permissions.TryGetValue("MobilSayim", out var enabled) || !enabled)
        {
            return StatusCode(StatusCodes.Status403Forbidden,
                new { Message = "Mobil toplu sayım üçün icazəniz yoxdur." });
        }

        return null;
    }

    /// <summary>
    /// Same flow as RequireMobileCountPermission, but checks the "MobilHesabatGorme" flag with its
    /// own messages.
    /// </summary>
    private async Task<IActionResult?> RequireMobileReportPermission(IDbConnection connection, int? userId)
    {
        var effectiveUserId = userId ?? 0;
        if (effectiveUserId <= 0 || !IsSignedInUser(effectiveUserId))
        {
            return StatusCode(StatusCodes.Status403Forbidden,
                new { Message = "Sayım hesabatı üçün istifadəçi məlumatı tələb olunur." });
        }

        var permissions = await MobilePermissionService.LoadMobilePermissionsAsync(connection, effectiveUserId);
        if (!permissions.TryGetValue("MobilHesabatGorme", out var enabled) || !enabled)
        {
            return StatusCode(StatusCodes.Status403Forbidden,
                new { Message = "Hesabatlara baxış icazəniz yoxdur." });
        }

        return null;
    }

    /// <summary>
    /// The token comes from the header named by MobileActionAuthorizationService.TokenHeaderName
    /// and the database from route values. A client-supplied user id passes only when it equals the
    /// user id inside the token.
    /// </summary>
    private bool IsSignedInUser(int userId)
        => _tokens.TryValidate(Request.Headers[MobileActionAuthorizationService.TokenHeaderName].FirstOrDefault(),
               RouteData.Values["database"] as string, out var tokenUserId)
           && tokenUserId == userId;

    /// <summary>
    /// Gives the same 409 for missing tables, a missing column and a missing completion procedure.
    /// </summary>
    private ObjectResult SchemaMissing()
        => Conflict(new { Message = "Toplu sayım üçün database migration hələ tətbiq edilməyib." });

    /// <summary>
    /// Runs the same per-document aggregate as List, plus Qeyd and without a total. It returns null
    /// when no row matches, and SingleOrDefault throws if several rows match.
    /// </summary>
    private static async Task<CountHeader?> LoadHeader(IDbConnection connection, long id)
    {
        const string sql = @"
SELECT s.Id, s.Ad, s.Status, s.IdAmbar, ISNULL(a.ambarad, '') AS Ambar,
       s.IdIstifadeci, ISNULL(i.istifadeci, '') AS Istifadeci,
       s.CreatedAt, s.UpdatedAt, s.CompletedAt, s.Qeyd,
       ISNULL(x.ProductCount, 0) AS ProductCount,
       ISNULL(x.ExtraCount, 0) AS ExtraCount,
       ISNULL(x.ShortCount, 0) AS ShortCount,
       ISNULL(x.ExtraAmount, 0) AS ExtraAmount,
       ISNULL(x.ShortAmount, 0) AS ShortAmount
FROM dbo.MobilSayim s
LEFT JOIN dbo.ambarlar a ON a.id = s.IdAmbar
LEFT JOIN dbo.istifadeciler i ON i.id = s.IdIstifadeci
OUTER APPLY
(
    SELECT
        COUNT(1) AS ProductCount,
        SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN 1 ELSE 0 END) AS ExtraCount,
        SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN 1 ELSE 0 END) AS ShortCount,
        SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar
                 THEN (ss.SayilanMiqdar - ss.EvvelkiMiqdar) * ss.Qiymet ELSE 0 END) AS ExtraAmount,
        SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar
                 THEN (ss.EvvelkiMiqdar - ss.SayilanMiqdar) * ss.Qiymet ELSE 0 END) AS ShortAmount
    FROM dbo.MobilSayimSetir ss
    WHERE ss.SayimId = s.Id
) x
WHERE s.Id = @Id;";

        return (await connection.QueryAsync<CountHeader>(sql, new { Id = id })).SingleOrDefault();
    }

    private static string Clean(string? value, int length)
    {
        // Trims, then cuts to the given number of UTF-16 chars: "  abcd  " with length 2 gives
        // "ab"; null gives "".
        var text = value?.Trim() ?? string.Empty;
        return text.Length <= length ? text : text[..length];
    }

    /// <summary>
    /// Turns the empty result of Clean into NULL for storage.
    /// </summary>
    private static string? NullIfEmpty(string value) => value.Length == 0 ? null : value;

    /// <summary>
    /// Filled by Dapper through column names. It is left unsealed so CountListRow can extend it
    /// with the windowed total.
    /// </summary>
    private class CountHeader
    {
        public long Id { get; set; }
        public string Ad { get; set; } = string.Empty;
        public int Status { get; set; }
        public int IdAmbar { get; set; }
        public string Ambar { get; set; } = string.Empty;
        public int? IdIstifadeci { get; set; }
        public string Istifadeci { get; set; } = string.Empty;
        public DateTime CreatedAt { get; set; }
        public DateTime UpdatedAt { get; set; }
        public DateTime? CompletedAt { get; set; }
        public string? Qeyd { get; set; }
        public int ProductCount { get; set; }
        public int ExtraCount { get; set; }
        public int ShortCount { get; set; }
        public decimal ExtraAmount { get; set; }
        public decimal ShortAmount { get; set; }
    }

    /// <summary>
    /// Adds the COUNT_BIG OVER () value that List uses for paging.
    /// </summary>
    private sealed class CountListRow : CountHeader
    {
        public long TotalCount { get; set; }
    }

    /// <summary>
    /// One line in Detail; the Ferq values come from SQL already cast to 3 and 2 decimals.
    /// </summary>
    private sealed class CountItemRow
    {
        public long Id { get; set; }
        public long SayimId { get; set; }
        public int IdMal { get; set; }
        public string Mehsul { get; set; } = string.Empty;
        public string Barkod { get; set; } = string.Empty;
        public string Kod { get; set; } = string.Empty;
        public decimal EvvelkiMiqdar { get; set; }
        public decimal SayilanMiqdar { get; set; }
        public decimal Ferq { get; set; }
        public decimal Qiymet { get; set; }
        public decimal FerqMebleg { get; set; }
        /// <summary>
        /// Nullable so that a NULL column value maps to null.
        /// </summary>
        public decimal? TetbiqFerqi { get; set; }
        public DateTime UpdatedAt { get; set; }
        public long TotalCount { get; set; }
    }

    /// <summary>
    /// Product state read inside the SaveItem transaction; Qaliq becomes EvvelkiMiqdar for a new
    /// line.
    /// </summary>
    private sealed class CountProduct
    {
        public int IdMal { get; set; }
        public string Mehsul { get; set; } = string.Empty;
        public string Barkod { get; set; } = string.Empty;
        public string Kod { get; set; } = string.Empty;
        public decimal Qaliq { get; set; }
        public decimal Qiymet { get; set; }
    }

    /// <summary>
    /// The locked current state of an existing line, used to apply increments and keep the snapshot
    /// and price.
    /// </summary>
    private sealed class CountLineState
    {
        public long Id { get; set; }
        public decimal EvvelkiMiqdar { get; set; }
        public decimal SayilanMiqdar { get; set; }
        public decimal Qiymet { get; set; }
    }

    /// <summary>
    /// Shape of the single result row of dbo.pMobilSayimTamamla; AlreadyCompleted is passed through
    /// to the client.
    /// </summary>
    private sealed class CountCompletionRow
    {
        public long Id { get; set; }
        public bool AlreadyCompleted { get; set; }
        public int ProductCount { get; set; }
        public int ExtraCount { get; set; }
        public int ShortCount { get; set; }
        public decimal ExtraAmount { get; set; }
        public decimal ShortAmount { get; set; }
    }

    /// <summary>
    /// The single summary row of the report; its count fields are long, matching the COUNT_BIG
    /// columns.
    /// </summary>
    private sealed class CountReportSummary
    {
        public long CountDocumentCount { get; set; }
        public long ProductCount { get; set; }
        public long ExtraCount { get; set; }
        public long ShortCount { get; set; }
        public long SameCount { get; set; }
        public decimal ExtraQuantity { get; set; }
        public decimal ShortQuantity { get; set; }
        public decimal ExtraAmount { get; set; }
        public decimal ShortAmount { get; set; }
    }

    /// <summary>
    /// One report line joined with its document, warehouse, user and product names.
    /// </summary>
    private sealed class CountReportItemRow
    {
        public long Id { get; set; }
        public long SayimId { get; set; }
        public string SayimAdi { get; set; } = string.Empty;
        public DateTime? CompletedAt { get; set; }
        public string Ambar { get; set; } = string.Empty;
        public string Istifadeci { get; set; } = string.Empty;
        public int IdMal { get; set; }
        public string Mehsul { get; set; } = string.Empty;
        public string Barkod { get; set; } = string.Empty;
        public string Kod { get; set; } = string.Empty;
        public decimal EvvelkiMiqdar { get; set; }
        public decimal SayilanMiqdar { get; set; }
        public decimal Qiymet { get; set; }
        public decimal Ferq { get; set; }
        public decimal FerqMebleg { get; set; }
        public long TotalCount { get; set; }
    }

    /// <summary>
    /// Request body for Create. IdIstifadeci is both the permission subject and the stored user.
    /// </summary>
    public sealed class CreateCountRequest
    {
        public string? Ad { get; set; }
        public int? IdAmbar { get; set; }
        public int? IdIstifadeci { get; set; }
        public string? Qeyd { get; set; }
    }

    /// <summary>
    /// Request body for SaveItem. Either IdMal or Barkod names the product; SayilanMiqdar sets the
    /// count, Artim adds to it, and Qiymet optionally overrides the price.
    /// </summary>
    public sealed class SaveCountItemRequest
    {
        public int IdMal { get; set; }
        public string? Barkod { get; set; }
        public decimal? SayilanMiqdar { get; set; }
        public decimal? Artim { get; set; }
        public decimal? Qiymet { get; set; }
        public int? IdIstifadeci { get; set; }
    }

    /// <summary>
    /// Request body for Complete. IdIstifadeci is checked for permission and passed to the
    /// procedure.
    /// </summary>
    public sealed class CompleteCountRequest
    {
        public int? IdIstifadeci { get; set; }
    }
}

/*
 * Exposes cash-desk endpoints under a route whose first segment picks the database: a lookup of
 * desks, payment types and categories, a filtered and optionally paged list of movements, and
 * create, update and delete of movement rows in dbo.hereketler. Every handler rejects a blank
 * database name first, then gets a connection from the factory for that name. Create and update
 * run inside one transaction: they resolve the user, confirm that the referenced desk, payment
 * type, category and user rows exist, then write, rolling back on any rejected check or exception.
 * Delete instead asks the authorization service first, using a token from a request header.
 */
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

[ApiController]
[Route("{database}/[controller]")]
public class KassaController : ControllerBase
{
    private readonly IDbConnectionFactory _connectionFactory;
    /// <summary>
    /// Used only by DeleteEmeliyyat, to decide whether a removal may go ahead.
    /// </summary>
    private readonly MobileActionAuthorizationService _authorization;

    public KassaController(IDbConnectionFactory connectionFactory, MobileActionAuthorizationService authorization)
    {
        _connectionFactory = connectionFactory;
        _authorization = authorization;
    }

    /// <summary>
    /// Returns three lists in one response, each row shaped as id plus ad, with NULL names turned
    /// into empty strings; desks and payment types come in id order, categories in name order with
    /// blank names dropped.
    /// </summary>
    [HttpGet("secimler")]
    public async Task<IActionResult> GetSecimler([FromRoute] string database)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        // The three queries run one after another on this connection, which Dapper opens and
        // closes around each call because it is not opened here.
        using var connection = _connectionFactory.CreateConnection(database);

        var kassalar = await connection.QueryAsync<dynamic>(@"
                SELECT id, ISNULL(kassaad, '') AS ad
                FROM dbo.kassalar
                ORDER BY id;
            ");

        var odemeTipleri = await connection.QueryAsync<dynamic>(@"
                SELECT id, ISNULL(odemetip, '') AS ad
                FROM dbo.odemetipler
                ORDER BY id;
            ");

        var kategoriyalar = await connection.QueryAsync<dynamic>(@"
                SELECT id, ISNULL(teyinatad, '') AS ad
                FROM dbo.teyyinatlar
                WHERE ISNULL(teyinatad, '') <> ''
                ORDER BY teyinatad;
            ");

        return Ok(new
        {
            Kassalar = kassalar.ToList(),
            OdemeTipleri = odemeTipleri.ToList(),
            Kateqoriyalar = kategoriyalar.ToList()
        });
    }

    /// <summary>
    /// Lists movements of types 1009 to 1012 within a date window, optionally narrowed by a tab and
    /// a free-text search. Omitting page returns a bare array of every match; supplying page
    /// returns an envelope with totals and a hasMore flag.
    /// </summary>
    [HttpGet("emeliyyatlar")]
    public async Task<IActionResult> GetEmeliyyatlar(
        [FromRoute] string database,
        DateTime? startDate = null,
        DateTime? endDate = null,
        int? page = null,
        int pageSize = 100,
        string? search = null,
        string? tab = "all")
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        // Both dates are cut to midnight and end gets one day added, so it is an exclusive bound;
        // with no dates the window is today only, and with only startDate it covers that single
        // day.
        var start = (startDate ?? DateTime.Today).Date;
        var end = (endDate ?? start).Date.AddDays(1);
        // Example: page=0 becomes 1, pageSize=5 is clamped up to 20 and 500 down to 200, and
        // page=3 with pageSize=50 gives offset 100.
        var effectivePage = Math.Max(1, page ?? 1);
        var effectivePageSize = Math.Clamp(pageSize, 20, 200);
        var offset = (effectivePage - 1) * effectivePageSize;
        var normalizedSearch = search?.Trim() ?? string.Empty;
        // Any other tab value, including null or empty, falls back to all, so @Tab is always one
        // of the four strings the SQL tests: received maps to 1009, paid to 1010, cash to 1011 and
        // 1012.
        var effectiveTab = tab?.Trim().ToLowerInvariant() switch
        {
            "received" => "received",
            "paid" => "paid",
            "cash" => "cash",
            _ => "all"
        };
        // The window aggregates are computed over every row matching the WHERE clause before
        // OFFSET/FETCH trims the page, so each returned row carries the full match count and
        // income and outcome sums, not just the page's.
        var countColumn = page.HasValue
            ? ", COUNT(1) OVER () AS TotalCount, SUM(ISNULL(h.medaxil, 0)) OVER () AS TotalIncome, SUM(ISNULL(h.mexaric, 0)) OVER () AS TotalOutcome"
            : string.Empty;
        // Without a page value the statement simply ends, so all matching rows come back even
        // though Offset and PageSize are still bound.
        var paging = page.HasValue
            ? " OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;"
            : ";";

        using var connection = _connectionFactory.CreateConnection(database);
        // Only the two fragments chosen above are interpolated; every request value is passed as a
        // parameter. An empty search skips the LIKE tests, otherwise the trimmed text is matched
        // anywhere in the joined names, the number or the notes. Ordering by time, then id, gives
        // rows sharing a timestamp a fixed order across pages.
        var rows = await connection.QueryAsync<dynamic>($@"
                SELECT
                    h.id,
                    h.idherekettip,
                    ISNULL(ht.herekettip, '') AS HereketTipi,
                    h.idkassa,
                    ISNULL(k.kassaad, '') AS Kassa,
                    h.idcari,
                    ISNULL(c.cariad, '') AS CariHesab,
                    h.idodeme,
                    h.idistifadeci,
                    ISNULL(o.odemetip, '') AS OdemeTipi,
                    h.idteyinat,
                    ISNULL(t.teyinatad, '') AS Kateqoriya,
                    ISNULL(h.medaxil, 0) AS Medaxil,
                    ISNULL(h.mexaric, 0) AS Mexaric,
                    ISNULL(h.gorunenmebleg, 0) AS Mebleg,
                    ISNULL(h.nomre, '') AS Nomre,
                    ISNULL(h.qeydler, '') AS Qeydler,
                    h.saat AS TarixSaat
                    {countColumn}
                FROM dbo.hereketler h
                INNER JOIN dbo.herekettipler ht ON h.idherekettip = ht.id
                LEFT JOIN dbo.kassalar k ON h.idkassa = k.id
                LEFT JOIN dbo.cariler c ON h.idcari = c.id
                LEFT JOIN dbo.odemetipler o ON h.idodeme = o.id
                LEFT JOIN dbo.teyyinatlar t ON h.idteyinat = t.id
                WHERE h.idherekettip IN (1009, 1010, 1011, 1012)
                  AND (@Tab = 'all'
                       OR (@Tab = 'received' AND h.idherekettip = 1009)
                       OR (@Tab = 'paid' AND h.idherekettip = 1010)
                       OR (@Tab = 'cash' AND h.idherekettip IN (1011, 1012)))
                  AND h.saat >= @StartDate
                  AND h.saat < @EndDate
                  AND (@Search = ''
                       OR ht.herekettip LIKE @Pattern
                       OR k.kassaad LIKE @Pattern
                       OR c.cariad LIKE @Pattern
                       OR o.odemetip LIKE @Pattern
                       OR t.teyinatad LIKE @Pattern
                       OR h.nomre LIKE @Pattern
                       OR h.qeydler LIKE @Pattern)
                ORDER BY h.saat DESC, h.id DESC
                {paging}
            ", new
        {
            StartDate = start,
            EndDate = end,
            Search = normalizedSearch,
            Pattern = $"%{normalizedSearch}%",
            Tab = effectiveTab,
            Offset = offset,
            PageSize = effectivePageSize
        }, commandTimeout: 30);

        var items = rows.ToList();
        if (page.HasValue)
        {
            // Dapper's dynamic rows can be read as a dictionary; on an empty page first is null,
            // the readers return 0, so totalCount is 0 and hasMore is false.
            var first = items.FirstOrDefault() as IDictionary<string, object?>;
            var totalCount = ReadInt(first, "TotalCount");
            // hasMore example: offset 100, 50 items and totalCount 180 give 150 < 180, so true; on
            // the last page offset plus item count reaches the total.
            return Ok(new
            {
                page = effectivePage,
                pageSize = effectivePageSize,
                totalCount,
                totalIncome = ReadDecimal(first, "TotalIncome"),
                totalOutcome = ReadDecimal(first, "TotalOutcome"),
                hasMore = offset + items.Count < totalCount,
                items
            });
        }

        // Unpaged callers get a plain JSON array instead of the envelope.
        return Ok(items.ToList());
    }

    /// <summary>
    /// Looks the key up case-insensitively; a missing key yields a default pair whose Value is
    /// null, which becomes 0, and a value of another numeric type is converted with
    /// Convert.ToInt32.
    /// </summary>
    private static int ReadInt(IDictionary<string, object?>? values, string key)
    {
        if (values == null)
        {
            return 0;
        }

        var value = values.FirstOrDefault(item => string.Equals(item.Key, key, StringComparison.OrdinalIgnoreCase)).Value;
        return value is int number ? number : Convert.ToInt32(value ?? 0);
    }

    /// <summary>
    /// Same lookup as ReadInt, for the windowed sums; a null row or missing key gives 0, and a
    /// non-decimal value is converted with Convert.ToDecimal.
    /// </summary>
    private static decimal ReadDecimal(IDictionary<string, object?>? values, string key)
    {
        if (values == null)
        {
            return 0;
        }

        var value = values.FirstOrDefault(item => string.Equals(item.Key, key, StringComparison.OrdinalIgnoreCase)).Value;
        return value is decimal number ? number : Convert.ToDecimal(value ?? 0);
    }

    /// <summary>
    /// Records a new outgoing movement of type 1012, with the amount in mexaric and gorunenmebleg
    /// and medaxil set to 0, numbered from a counter in dbo.Ayar. The field checks run before any
    /// connection is made, each with its own message.
    /// </summary>
    [HttpPost("cixis")]
    public async Task<IActionResult> CreateCixis([FromRoute] string database, [FromBody] CreateKassaCixisRequest request)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        if (request.IdKassa <= 0)
        {
            return BadRequest("Kassa seçilməyib.");
        }

        if (request.IdOdeme <= 0)
        {
            return BadRequest("Ödəniş tipi seçilməyib.");
        }

        if (request.IdTeyinat <= 0)
        {
            return BadRequest("Kateqoriya seçilməyib.");
        }

        if (request.Mebleg <= 0)
        {
            return BadRequest("Məbləğ sıfırdan böyük olmalıdır.");
        }

        using var connection = _connectionFactory.CreateConnection(database);
        // BeginTransaction needs an open connection, and every later call passes the transaction
        // so all of them share it.
        connection.Open();
        using var transaction = connection.BeginTransaction();

        try
        {
            // The resolved id, not the raw request value, is used from here on for both the
            // existence check and the insert.
            var idIstifadeci = await OperationUserResolver.ResolveAsync(connection, transaction, request.IdIstifadeci);

            // Yields 1 only when all four referenced rows exist; any missing one gives 0 and the
            // request is rejected before the counter is touched.
            var linkedRows = await connection.ExecuteScalarAsync<int>(@"
                    SELECT
                        CASE WHEN EXISTS (SELECT 1 FROM dbo.kassalar WHERE id = @IdKassa)
                        AND EXISTS (SELECT 1 FROM dbo.odemetipler WHERE id = @IdOdeme)
                        AND EXISTS (SELECT 1 FROM dbo.teyyinatlar WHERE id = @IdTeyinat)
                        AND EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = @IdIstifadeci)
                        THEN 1 ELSE 0 END;
                ", new
            {
                request.IdKassa,
                request.IdOdeme,
                request.IdTeyinat,
                IdIstifadeci = idIstifadeci
            }, transaction);

            if (linkedRows != 1)
            {
                transaction.Rollback();
                return BadRequest("Kassa, ödəniş tipi, kateqoriya və ya istifadəçi tapılmadı.");
            }

            // UPDLOCK with HOLDLOCK holds the lock on the read of mexaricno until commit, so two
            // concurrent requests cannot read the same value and issue the same number; a NULL
            // counter gives 1, and a later rollback undoes the increment too.
            var nextNo = await connection.ExecuteScalarAsync<decimal>(@"
                    DECLARE @NextNo numeric(18, 0);

                    SELECT @NextNo = ISNULL(mexaricno, 0) + 1
                    FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK);

                    UPDATE dbo.Ayar
                    SET mexaricno = @NextNo;

                    SELECT @NextNo;
                ", transaction: transaction);

            // A missing Tarix falls back to the server's local time; the same value fills tarix1
            // and saat, while tarix2 keeps only its date part.
            var operationDate = request.Tarix ?? DateTime.Now;
            var note = Clean(request.Qeydler, 250);

            // SCOPE_IDENTITY gives the id created by this INSERT, which the trailing SELECT uses
            // to return the stored row. The counter is formatted with "0", so a value of 42 is
            // stored as "42" with no decimal part.
            var inserted = await connection.QuerySingleAsync<dynamic>(@"
                    DECLARE @InsertedId int;

                    INSERT INTO dbo.hereketler
                    (
                        idherekettip,
                        idkassa,
                        idodeme,
                        idteyinat,
                        idistifadeci,
                        tarix1,
                        tarix2,
                        saat,
                        medaxil,
                        mexaric,
                        gorunenmebleg,
                        nomre,
                        qeydler
                    )
                    VALUES
                    (
                        1012,
                        @IdKassa,
                        @IdOdeme,
                        @IdTeyinat,
                        @IdIstifadeci,
                        @Tarix,
                        CONVERT(date, @Tarix),
                        @Tarix,
                        0,
                        @Mebleg,
                        @Mebleg,
                        @Nomre,
                        @Qeydler
                    );

                    SET @InsertedId = CONVERT(int, SCOPE_IDENTITY());

                    SELECT
                        id,
                        idherekettip,
                        idkassa,
                        idodeme,
                        idteyinat,
                        medaxil,
                        mexaric,
                        gorunenmebleg,
                        nomre,
                        qeydler,
                        saat
                    FROM dbo.hereketler
                    WHERE id = @InsertedId;
                ", new
            {
                request.IdKassa,
                request.IdOdeme,
                request.IdTeyinat,
                IdIstifadeci = idIstifadeci,
                request.Mebleg,
                Tarix = operationDate,
                Nomre = nextNo.ToString("0"),
                Qeydler = note
            }, transaction);

            transaction.Commit();
            return Ok(inserted);
        }
        catch
        {
            // Any exception undoes every step, including the counter increment, and is rethrown
            // for the framework to turn into an error response.
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Edits an existing movement, but only one of type 1011 or 1012; the type itself is kept and
    /// decides whether the amount lands in medaxil or mexaric, and nomre is left as it was.
    /// </summary>
    [HttpPut("emeliyyat/{id:int}")]
    public async Task<IActionResult> UpdateEmeliyyat([FromRoute] string database, int id, [FromBody] CreateKassaCixisRequest request)
    {
        if (string.IsNullOrWhiteSpace(database)) return BadRequest("Verilənlər bazası adı tələb olunur.");
        // One combined check: a non-positive id, reference or amount all get the same generic
        // message.
        if (id <= 0 || request.IdKassa <= 0 || request.IdOdeme <= 0 || request.IdTeyinat <= 0 || request.Mebleg <= 0)
            return BadRequest("Kassa əməliyyatı məlumatları düzgün deyil.");

        using var connection = _connectionFactory.CreateConnection(database);
        connection.Open();
        using var transaction = connection.BeginTransaction();
        try
        {
            // Locks the target row for the rest of the transaction, so it cannot change between
            // this read and the UPDATE; a missing id or a row of another type gives null and a
            // 404.
            var movementType = await connection.ExecuteScalarAsync<int?>(@"
SELECT idherekettip
FROM dbo.hereketler WITH (UPDLOCK, HOLDLOCK)
WHERE id = @Id AND idherekettip IN (1011, 1012);", new { Id = id }, transaction);
            if (!movementType.HasValue)
            {
                transaction.Rollback();
                return NotFound("Redaktə edilə bilən kassa ödənişi tapılmadı.");
            }

            var userId = await OperationUserResolver.ResolveAsync(connection, transaction, request.IdIstifadeci);
            var linkedRows = await connection.ExecuteScalarAsync<int>(@"
SELECT CASE WHEN
    EXISTS (SELECT 1 FROM dbo.kassalar WHERE id = @IdKassa)
    AND EXISTS (SELECT 1 FROM dbo.odemetipler WHERE id = @IdOdeme)
    AND EXISTS (SELECT 1 FROM dbo.teyyinatlar WHERE id = @IdTeyinat)
    AND EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = @UserId)
THEN 1 ELSE 0 END;", new
            {
                request.IdKassa,
                request.IdOdeme,
                request.IdTeyinat,
                UserId = userId
            }, transaction);
            if (linkedRows != 1)
            {
                transaction.Rollback();
                return BadRequest("Kassa, ödəniş tipi və ya kateqoriya tapılmadı.");
            }

            var operationDate = request.Tarix ?? DateTime.Now;
            // Example: for a 1011 row with amount 50, medaxil becomes 50 and mexaric 0, and for
            // 1012 the reverse. Repeating the type in WHERE ties the UPDATE to the type read
            // above; notes are trimmed and capped at 250 characters.
            await connection.ExecuteAsync(@"
UPDATE dbo.hereketler
SET idkassa = @IdKassa,
    idodeme = @IdOdeme,
    idteyinat = @IdTeyinat,
    idistifadeci = @UserId,
    tarix1 = @OperationDate,
    tarix2 = CONVERT(date, @OperationDate),
    saat = @OperationDate,
    medaxil = CASE WHEN @MovementType = 1011 THEN @Amount ELSE 0 END,
    mexaric = CASE WHEN @MovementType = 1012 THEN @Amount ELSE 0 END,
    gorunenmebleg = @Amount,
    qeydler = @Note
WHERE id = @Id AND idherekettip = @MovementType;", new
            {
                Id = id,
                MovementType = movementType.Value,
                request.IdKassa,
                request.IdOdeme,
                request.IdTeyinat,
                UserId = userId,
                OperationDate = operationDate,
                Amount = request.Mebleg,
                Note = Clean(request.Qeydler, 250)
            }, transaction);

            transaction.Commit();
            return Ok(new { Id = id });
        }
        catch
        {
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Deletes a movement of any of the four listed types once the authorization service approves
    /// the header token for the named action; otherwise the service's message comes back with 403.
    /// </summary>
    [HttpDelete("emeliyyat/{id:int}")]
    public async Task<IActionResult> DeleteEmeliyyat([FromRoute] string database, int id)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        if (id <= 0)
        {
            return BadRequest("Ödəniş tapılmadı.");
        }

        var adminToken = Request.Headers["X-Admin-Action-Token"].FirstOrDefault();
        var authorization = await _authorization.AuthorizeAsync(
            database,
            adminToken,
            "MobilKassaEmeliyyatiSil");
        if (!authorization.Allowed)
        {
            return StatusCode(StatusCodes.Status403Forbidden, new { message = authorization.Message });
        }

        using var connection = _connectionFactory.CreateConnection(database);
        // A single statement with no transaction; an id that is missing or of another type affects
        // 0 rows and gives 404.
        var affected = await connection.ExecuteAsync(@"
DELETE FROM dbo.hereketler
WHERE id = @Id AND idherekettip IN (1009, 1010, 1011, 1012);", new { Id = id });

        if (affected == 0)
        {
            return NotFound("Ödəniş tapılmadı.");
        }

        return Ok(new { Id = id, Deleted = true });
    }

    /// <summary>
    /// Trims and caps text: null becomes empty, and a 300-character note keeps its first 250
    /// characters.
    /// </summary>
    private static string Clean(string? value, int maxLength)
    {
        var trimmed = value?.Trim() ?? string.Empty;
        return trimmed.Length <= maxLength ? trimmed : trimmed[..maxLength];
    }
}

/// <summary>
/// Body shared by create and update; ids must be positive and Mebleg above zero, while IdIstifadeci
/// goes to the user resolver, a missing Tarix becomes the current time and a missing Qeydler
/// becomes empty.
/// </summary>
public class CreateKassaCixisRequest
{
    public int IdKassa { get; set; }
    public int IdOdeme { get; set; }
    public int IdTeyinat { get; set; }
    public int? IdIstifadeci { get; set; }
    public decimal Mebleg { get; set; }
    public DateTime? Tarix { get; set; }
    public string? Qeydler { get; set; }
}

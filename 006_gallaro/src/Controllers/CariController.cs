/*
 * Serves HTTP endpoints for account records in dbo.cariler and for their product movements and
 * payments, with every route scoped to a database name. Each action checks that name, opens a
 * fresh connection through the connection factory and runs Dapper queries against it. Payment
 * listing, creation and update go to CustomerPaymentService, and this class maps that service's
 * exceptions to status codes. Creating an account runs in one transaction: resolve the operating
 * user, insert the row, optionally write opening-balance movements, then read the row back before
 * committing. Clean and CapitalizeFirstLetter trim and truncate text before anything is written.
 */
using System.Data;
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

/// <summary>
/// Every route begins with a {database} segment, which each action hands to the connection factory
/// to pick the target database.
/// </summary>
[ApiController]
[Route("{database}/[controller]")]
public class CariController : ControllerBase
{
    /// <summary>
    /// Each action creates its own connection from this factory and disposes it with a using
    /// declaration, so connections are not shared between requests.
    /// </summary>
    private readonly IDbConnectionFactory _connectionFactory;
    /// <summary>
    /// Receives the payment endpoints' work; this class only translates its exceptions into HTTP
    /// responses.
    /// </summary>
    private readonly CustomerPaymentService _paymentService;

    public CariController(IDbConnectionFactory connectionFactory, CustomerPaymentService paymentService)
    {
        _connectionFactory = connectionFactory;
        _paymentService = paymentService;
    }

    /// <summary>
    /// Returns at most 200 accounts, newest id first. Rows with id 1 or below and rows with a blank
    /// name are skipped. NULL text columns come back as empty strings.
    /// </summary>
    [HttpGet("cariler")]
    public async Task<IActionResult> GetCariler(
        [FromRoute] string database,
        string? search = null)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        using var connection = _connectionFactory.CreateConnection(database);

        const string sql = @"
                SELECT TOP (200)
                    id,
                    ISNULL(kodu, '') AS kodu,
                    ISNULL(cariad, '') AS cariad,
                    ISNULL(adsoyad, '') AS adsoyad,
                    ISNULL(firma, '') AS firma,
                    ISNULL(tel1, '') AS tel1,
                    ISNULL(tel2, '') AS tel2,
                    ISNULL(email1, '') AS email1,
                    ISNULL(unvan, '') AS unvan,
                    ISNULL(qeydler, '') AS qeydler
                FROM dbo.cariler
                WHERE id > 1
                  AND ISNULL(cariad, '') <> ''
                  AND (@Search IS NULL OR @Search = ''
                    OR cariad LIKE '%' + @Search + '%'
                    OR kodu LIKE '%' + @Search + '%'
                    OR firma LIKE '%' + @Search + '%'
                    OR adsoyad LIKE '%' + @Search + '%'
                    OR tel1 LIKE '%' + @Search + '%')
                ORDER BY id DESC;
            ";

        // The search is trimmed, so null stays null and whitespace becomes empty; the SQL treats
        // both as no filter. Otherwise it is matched as a substring on name, code, company, full
        // name and first phone.
        var cariler = await connection.QueryAsync(sql, new
        {
            Search = search?.Trim()
        });

        return Ok(cariler);
    }

    /// <summary>
    /// Pages the product movement lines of one account for either sales or purchases, within a date
    /// range or over all time, with an optional text filter. The response also carries totals over
    /// the whole filtered set, not just the current page.
    /// </summary>
    [HttpGet("mehsul-hereketleri/{idCari:int}")]
    public async Task<IActionResult> GetCariMehsulHereketleri(
        [FromRoute] string database,
        [FromRoute] int idCari,
        [FromQuery] string nov = "satis",
        [FromQuery] DateTime? startDate = null,
        [FromQuery] DateTime? endDate = null,
        [FromQuery] bool butunDovr = false,
        [FromQuery] int page = 1,
        [FromQuery] int pageSize = 100,
        [FromQuery] string? search = null)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        // Ids of 1 or below are refused, which matches the exclusion in the account list.
        if (idCari <= 1)
            return BadRequest("Cari hesab seçilməyib.");

        // The kind is trimmed and lowercased, so " SATIS " matches "satis". "satis" selects
        // invoice types 5 and 6 and "alis" selects 1 and 2; any other value gives an empty array,
        // which is rejected next. The SQL marks types 2 and 6 as returns.
        var normalizedNov = (nov ?? string.Empty).Trim().ToLowerInvariant();
        var invoiceTypes = normalizedNov switch
        {
            "satis" => new[] { 5, 6 },
            "alis" => new[] { 1, 2 },
            _ => Array.Empty<int>()
        };

        if (invoiceTypes.Length == 0)
            return BadRequest("Növ yalnız 'satis' və ya 'alis' ola bilər.");

        // Without dates the range runs from the first day of the current month to today. Time
        // parts are dropped because the SQL makes the end day inclusive itself.
        var begin = (startDate ?? new DateTime(DateTime.Today.Year, DateTime.Today.Month, 1)).Date;
        var finish = (endDate ?? DateTime.Today).Date;
        // When butunDovr is set the dates are ignored, so their order is not checked.
        if (!butunDovr && finish < begin)
            return BadRequest("Son tarix ilk tarixdən əvvəl ola bilməz.");

        // Page is at least 1 and pageSize is clamped to 20..100. Example: page 3 with pageSize 50
        // gives offset 100; a requested pageSize of 5 becomes 20.
        page = Math.Max(1, page);
        pageSize = Math.Clamp(pageSize, 20, 100);
        var offset = (page - 1) * pageSize;
        // Null becomes an empty string because the SQL tests only @Search = '' to skip filtering.
        var normalizedSearch = (search ?? string.Empty).Trim();

        using var connection = _connectionFactory.CreateConnection(database);
        // The CTE joins movement lines to the product and invoice tables. The date is the invoice
        // time, or the line's tarix1 if there is none. Name and barcode fall back to the product
        // row. Quantity is made positive. Price is the first non-zero of: discounted price, price,
        // then entry price for types 1 and 2 or exit price otherwise. The end bound is below
        // EndDate plus one day, so the whole end day counts.
        const string sql = @"
;WITH Filtered AS
(
    SELECT
        mh.id AS Id,
        mh.idqaime AS InvoiceId,
        mh.idqaimetipi AS InvoiceType,
        COALESCE(q.saat, mh.tarix1) AS OperationDate,
        ISNULL(q.nomre, '') AS InvoiceNo,
        mh.idmal AS ProductId,
        COALESCE(NULLIF(mh.mehsulad, ''), NULLIF(m.mehsul, ''), N'(Adsız məhsul)') AS ProductName,
        COALESCE(NULLIF(mh.barkod, ''), ISNULL(m.barkod, '')) AS Barcode,
        ABS(CAST(ISNULL(mh.miqdar, 0) AS decimal(18, 3))) AS Quantity,
        CAST(COALESCE(
            NULLIF(mh.endrimsonracixanqiymet, 0),
            NULLIF(mh.qiymet, 0),
            CASE WHEN mh.idqaimetipi IN (1, 2) THEN NULLIF(mh.girenqiymet, 0) ELSE NULLIF(mh.cixanqiymet, 0) END,
            0
        ) AS decimal(18, 4)) AS Price,
        CAST(CASE WHEN mh.idqaimetipi IN (2, 6) THEN 1 ELSE 0 END AS bit) AS IsReturn
    FROM dbo.malhereket mh
    LEFT JOIN dbo.mehsul m ON m.id = mh.idmal
    LEFT JOIN dbo.Qaimeler q ON q.id = mh.idqaime AND q.idqaimetip = mh.idqaimetipi
    WHERE mh.idcari = @CustomerId
      AND mh.idqaimetipi IN @InvoiceTypes
      AND (
          @AllTime = 1
          OR (
              COALESCE(q.saat, mh.tarix1) >= @StartDate
              AND COALESCE(q.saat, mh.tarix1) < DATEADD(day, 1, @EndDate)
          )
      )
      AND (
          @Search = ''
          OR COALESCE(NULLIF(mh.mehsulad, ''), ISNULL(m.mehsul, '')) LIKE '%' + @Search + '%'
          OR COALESCE(NULLIF(mh.barkod, ''), ISNULL(m.barkod, '')) LIKE '%' + @Search + '%'
          OR ISNULL(q.nomre, '') LIKE '%' + @Search + '%'
      )
)
SELECT
    Id,
    InvoiceId,
    InvoiceType,
    OperationDate,
    InvoiceNo,
    ProductId,
    ProductName,
    Barcode,
    Quantity,
    Price,
    CAST(Quantity * Price AS decimal(18, 2)) AS Amount,
    IsReturn,
    COUNT_BIG(1) OVER () AS TotalCount,
    CAST(SUM(CASE WHEN IsReturn = 1 THEN -Quantity ELSE Quantity END) OVER () AS decimal(18, 3)) AS TotalQuantity,
    CAST(SUM(CASE WHEN IsReturn = 1 THEN -(Quantity * Price) ELSE Quantity * Price END) OVER () AS decimal(18, 2)) AS TotalAmount,
    CAST(SUM(CASE WHEN IsReturn = 0 THEN Quantity ELSE 0 END) OVER () AS decimal(18, 3)) AS PrimaryQuantity,
    CAST(SUM(CASE WHEN IsReturn = 0 THEN Quantity * Price ELSE 0 END) OVER () AS decimal(18, 2)) AS PrimaryAmount,
    CAST(SUM(CASE WHEN IsReturn = 1 THEN Quantity ELSE 0 END) OVER () AS decimal(18, 3)) AS ReturnQuantity,
    CAST(SUM(CASE WHEN IsReturn = 1 THEN Quantity * Price ELSE 0 END) OVER () AS decimal(18, 2)) AS ReturnAmount
FROM Filtered
ORDER BY OperationDate DESC, Id DESC
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;";

        // Dapper expands the InvoiceTypes array into the IN list. The query times out after 30
        // seconds and is cancelled if the client aborts. The rows are made into a list because
        // they are both counted and read below.
        var rows = (await connection.QueryAsync<CariProductMovementRow>(new CommandDefinition(sql, new
        {
            CustomerId = idCari,
            InvoiceTypes = invoiceTypes,
            StartDate = begin,
            EndDate = finish,
            AllTime = butunDovr,
            Search = normalizedSearch,
            Offset = offset,
            PageSize = pageSize
        }, commandTimeout: 30, cancellationToken: HttpContext.RequestAborted))).ToList();

        // The window sums run over every filtered row before OFFSET/FETCH, so any row holds the
        // full totals. Returns are subtracted in TotalQuantity and TotalAmount. Example: a sale of
        // 3 at 10 and a return of 1 at 10 give TotalQuantity 2, TotalAmount 20, PrimaryAmount 30
        // and ReturnAmount 10. An empty page makes every total 0.
        var first = rows.FirstOrDefault();
        var totalCount = first?.TotalCount ?? 0L;

        // HasMore compares rows seen so far with the full count. Example: offset 100 plus 50 rows
        // against a total of 175 gives true. Items leave out the repeated total columns.
        return Ok(new
        {
            Page = page,
            PageSize = pageSize,
            TotalCount = totalCount,
            TotalQuantity = first?.TotalQuantity ?? 0m,
            TotalAmount = first?.TotalAmount ?? 0m,
            PrimaryQuantity = first?.PrimaryQuantity ?? 0m,
            PrimaryAmount = first?.PrimaryAmount ?? 0m,
            ReturnQuantity = first?.ReturnQuantity ?? 0m,
            ReturnAmount = first?.ReturnAmount ?? 0m,
            HasMore = (long)offset + rows.Count < totalCount,
            Items = rows.Select(row => new
            {
                row.Id,
                row.InvoiceId,
                row.InvoiceType,
                row.OperationDate,
                row.InvoiceNo,
                row.ProductId,
                row.ProductName,
                row.Barcode,
                row.Quantity,
                row.Price,
                row.Amount,
                row.IsReturn
            })
        });
    }

    /// <summary>
    /// Creates an account with an optional opening debt and credit, all in one transaction, and
    /// returns the stored row.
    /// </summary>
    [HttpPost("cari")]
    public async Task<IActionResult> CreateCari(
        [FromRoute] string database,
        [FromBody] CreateCariRequest request)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        if (request == null || string.IsNullOrWhiteSpace(request.Cariad))
            return BadRequest("Cari hesab adı qeyd olunmayıb.");
        // A missing opening amount counts as zero; negative amounts are refused before any
        // database work.
        if ((request.IlkinBorc ?? 0m) < 0 || (request.IlkinAlacaq ?? 0m) < 0)
            return BadRequest("İlkin borc və ilkin alacaq mənfi ola bilməz.");

        using var connection = _connectionFactory.CreateConnection(database);
        // The connection must be open before a transaction can begin on it.
        connection.Open();

        using var transaction = connection.BeginTransaction();

        try
        {
            // The operating user is looked up inside the transaction from the id given in the
            // request.
            var idIstifadeci = await OperationUserResolver.ResolveAsync(connection, transaction, request.IdIstifadeci);
            // A valid user is required only when an opening balance row will be written; an
            // account with no balances is created whatever the lookup returned.
            if ((request.IlkinBorc ?? 0m) > 0 || (request.IlkinAlacaq ?? 0m) > 0)
            {
                if (idIstifadeci <= 0)
                {
                    transaction.Rollback();
                    return BadRequest("İlkin qalıq üçün istifadəçi tapılmadı.");
                }
            }

            // The insert sets idqrub, aktiv and satisqiymet2 to 1 and ilkqaliq to 0, and stamps
            // the server time. SCOPE_IDENTITY returns the id generated by this insert.
            const string insertSql = @"
                INSERT INTO dbo.cariler
                (
                    idqrub,
                    kodu,
                    cariad,
                    adsoyad,
                    firma,
                    tel1,
                    tel2,
                    email1,
                    email2,
                    unvan,
                    qeydler,
                    aktiv,
                    qeydtarix,
                    satisqiymet2,
                    ilkqaliq
                )
                VALUES
                (
                    1,
                    @Kodu,
                    @Cariad,
                    @Adsoyad,
                    @Firma,
                    @Tel1,
                    @Tel2,
                    @Email1,
                    @Email2,
                    @Unvan,
                    @Qeydler,
                    1,
                    GETDATE(),
                    1,
                    0
                );

                SELECT CONVERT(int, SCOPE_IDENTITY());
            ";

            // Text fields are trimmed and cut to their length limits, and the name gets an
            // upper-case first letter.
            var createdId = await connection.QuerySingleAsync<int>(insertSql, new
            {
                Kodu = Clean(request.Kodu, 50),
                Cariad = CapitalizeFirstLetter(request.Cariad.Trim(), 150),
                Adsoyad = Clean(request.Adsoyad, 150),
                Firma = Clean(request.Firma, 150),
                Tel1 = Clean(request.Tel1, 50),
                Tel2 = Clean(request.Tel2, 50),
                Email1 = Clean(request.Email1, 50),
                Email2 = Clean(request.Email2, 50),
                Unvan = Clean(request.Unvan, 200),
                Qeydler = Clean(request.Qeydler, 200)
            }, transaction);

            // Each call writes only when its amount is positive, so an account can get a debt row,
            // a credit row, both or neither.
            await CreateInitialBalanceAsync(connection, transaction, createdId, idIstifadeci, request.IlkinBorc ?? 0m, true);
            await CreateInitialBalanceAsync(connection, transaction, createdId, idIstifadeci, request.IlkinAlacaq ?? 0m, false);

            // The read-back runs on the same transaction, so it sees the uncommitted insert.
            object created = await connection.QuerySingleAsync(@"
                SELECT
                    id,
                    ISNULL(kodu, '') AS kodu,
                    ISNULL(cariad, '') AS cariad,
                    ISNULL(adsoyad, '') AS adsoyad,
                    ISNULL(firma, '') AS firma,
                    ISNULL(tel1, '') AS tel1,
                    ISNULL(tel2, '') AS tel2,
                    ISNULL(email1, '') AS email1,
                    ISNULL(unvan, '') AS unvan,
                    ISNULL(qeydler, '') AS qeydler
                FROM dbo.cariler
                WHERE id = @Id;
            ", new { Id = createdId }, transaction);

            transaction.Commit();

            return Ok(created);
        }
        catch
        {
            // Any failure rolls back the account row and any balance rows together, then rethrows.
            transaction.Rollback();
            throw;
        }
    }
    /// <summary>
    /// Overwrites every editable text field of an account. Omitted fields become empty strings
    /// because Clean turns null into "". Opening balances are not touched.
    /// </summary>
    [HttpPut("cari/{id:int}")]
    public async Task<IActionResult> UpdateCari(
        [FromRoute] string database,
        int id,
        [FromBody] CreateCariRequest request)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        if (id <= 1)
            return BadRequest("Bu cari hesab redaktə oluna bilməz.");

        if (string.IsNullOrWhiteSpace(request.Cariad))
            return BadRequest("Cari hesab adı qeyd olunmayıb.");

        using var connection = _connectionFactory.CreateConnection(database);

        // Both statements require id > 1. A missing id makes the SELECT return nothing, so the
        // call below yields null and the action returns 404.
        const string sql = @"
                UPDATE dbo.cariler
                SET
                    kodu = @Kodu,
                    cariad = @Cariad,
                    adsoyad = @Adsoyad,
                    firma = @Firma,
                    tel1 = @Tel1,
                    tel2 = @Tel2,
                    email1 = @Email1,
                    email2 = @Email2,
                    unvan = @Unvan,
                    qeydler = @Qeydler
                WHERE id = @Id AND id > 1;

                SELECT
                    id,
                    ISNULL(kodu, '') AS kodu,
                    ISNULL(cariad, '') AS cariad,
                    ISNULL(adsoyad, '') AS adsoyad,
                    ISNULL(firma, '') AS firma,
                    ISNULL(tel1, '') AS tel1,
                    ISNULL(tel2, '') AS tel2,
                    ISNULL(email1, '') AS email1,
                    ISNULL(unvan, '') AS unvan,
                    ISNULL(qeydler, '') AS qeydler
                FROM dbo.cariler
                WHERE id = @Id AND id > 1;
            ";

        var updated = await connection.QuerySingleOrDefaultAsync(sql, new
        {
            Id = id,
            Kodu = Clean(request.Kodu, 50),
            Cariad = CapitalizeFirstLetter(request.Cariad.Trim(), 150),
            Adsoyad = Clean(request.Adsoyad, 150),
            Firma = Clean(request.Firma, 150),
            Tel1 = Clean(request.Tel1, 50),
            Tel2 = Clean(request.Tel2, 50),
            Email1 = Clean(request.Email1, 50),
            Email2 = Clean(request.Email2, 50),
            Unvan = Clean(request.Unvan, 200),
            Qeydler = Clean(request.Qeydler, 200)
        });

        if (updated == null)
            return NotFound("Cari hesab tapılmadı.");

        return Ok(updated);
    }

    /// <summary>
    /// Returns the cash desks and payment types as {id, ad} lists ordered by id. The two queries
    /// run one after the other on the same connection.
    /// </summary>
    [HttpGet("odenis-secimler")]
    public async Task<IActionResult> GetOdenisSecimler([FromRoute] string database)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        using var connection = _connectionFactory.CreateConnection(database);

        const string kassaSql = @"
                SELECT
                    id,
                    ISNULL(kassaad, '') AS ad
                FROM dbo.kassalar
                ORDER BY id;
            ";

        const string odemeTipSql = @"
                SELECT
                    id,
                    ISNULL(odemetip, '') AS ad
                FROM dbo.odemetipler
                ORDER BY id;
            ";

        var kassalar = await connection.QueryAsync(kassaSql);
        var odemeTipleri = await connection.QueryAsync(odemeTipSql);

        return Ok(new
        {
            Kassalar = kassalar.ToList(),
            OdemeTipleri = odemeTipleri.ToList()
        });
    }

    /// <summary>
    /// ArgumentException from the service becomes 400 and KeyNotFoundException becomes 404; any
    /// other exception propagates.
    /// </summary>
    [HttpGet("odenisler/{idCari:int}")]
    public async Task<IActionResult> GetOdenisler(
        [FromRoute] string database,
        int idCari,
        string tip,
        int page = 1,
        int pageSize = 100)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        try
        {
            var result = await _paymentService.GetOverviewAsync(database, idCari, tip, page, pageSize, HttpContext.RequestAborted);
            return Ok(result);
        }
        catch (ArgumentException ex)
        {
            return BadRequest(ex.Message);
        }
        catch (KeyNotFoundException ex)
        {
            return NotFound(ex.Message);
        }
    }

    /// <summary>
    /// A TimeoutException from the service is reported as 409 Conflict rather than 500.
    /// </summary>
    [HttpPost("odenis")]
    public async Task<IActionResult> CreateOdenis(
        [FromRoute] string database,
        [FromBody] CreateCariOdenisRequest request)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        try
        {
            var result = await _paymentService.CreateAsync(database, request.ToCommand(), HttpContext.RequestAborted);
            return Ok(result);
        }
        catch (ArgumentException ex)
        {
            return BadRequest(ex.Message);
        }
        catch (TimeoutException ex)
        {
            return StatusCode(StatusCodes.Status409Conflict, ex.Message);
        }
    }

    /// <summary>
    /// Same exception mapping as the listing endpoint: bad input gives 400 and an unknown payment
    /// gives 404.
    /// </summary>
    [HttpPut("odenis/{id:int}")]
    public async Task<IActionResult> UpdateOdenis(
        [FromRoute] string database,
        int id,
        [FromBody] CreateCariOdenisRequest request)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest("Verilənlər bazası adı tələb olunur.");

        try
        {
            var result = await _paymentService.UpdateAsync(database, id, request.ToCommand(), HttpContext.RequestAborted);
            return Ok(result);
        }
        catch (ArgumentException ex)
        {
            return BadRequest(ex.Message);
        }
        catch (KeyNotFoundException ex)
        {
            return NotFound(ex.Message);
        }
    }

    /// <summary>
    /// Writes one hereketler row for an opening balance; zero or negative amounts do nothing. A
    /// debt uses type 1013 and puts the amount in mexaric; a credit uses 1014 and puts it in
    /// medaxil. Example: a debt of 50 gives medaxil 0, mexaric 50, gorunenmebleg 50. The task is
    /// returned without awaiting, so the caller's await completes the insert.
    /// </summary>
    private static Task CreateInitialBalanceAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        int idCari,
        int idIstifadeci,
        decimal amount,
        bool isDebt)
    {
        if (amount <= 0)
            return Task.CompletedTask;

        const string sql = @"
                INSERT INTO dbo.hereketler
                (
                    idherekettip,
                    idcari,
                    tarix1,
                    tarix2,
                    saat,
                    medaxil,
                    mexaric,
                    gorunenmebleg,
                    idistifadeci
                )
                VALUES
                (
                    @HereketTip,
                    @IdCari,
                    CONVERT(date, GETDATE()),
                    CONVERT(date, GETDATE()),
                    GETDATE(),
                    @Medaxil,
                    @Mexaric,
                    @Amount,
                    @IdIstifadeci
                );
            ";

        return connection.ExecuteAsync(sql, new
        {
            HereketTip = isDebt ? 1013 : 1014,
            IdCari = idCari,
            Medaxil = isDebt ? 0m : amount,
            Mexaric = isDebt ? amount : 0m,
            Amount = amount,
            IdIstifadeci = idIstifadeci
        }, transaction);
    }

    /// <summary>
    /// Null becomes "", then the value is trimmed and cut to maxLength characters. Example: "  abcd
    /// " with limit 2 gives "ab".
    /// </summary>
    private static string Clean(string? value, int maxLength)
    {
        var cleaned = value?.Trim() ?? string.Empty;
        if (cleaned.Length > maxLength)
            return cleaned[..maxLength];
        return cleaned;
    }

    /// <summary>
    /// Uppercases only the first character using the current culture and leaves the rest unchanged,
    /// so "əli" becomes "Əli". An empty result is returned as is.
    /// </summary>
    private static string CapitalizeFirstLetter(string? value, int maxLength)
    {
        var cleaned = Clean(value, maxLength);
        if (cleaned.Length == 0)
            return cleaned;

        return char.ToUpper(cleaned[0]) + cleaned[1..];
    }
}

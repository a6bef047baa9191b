/*
 * Serves an HTTP API over a SQL Server database named by the first route segment. It covers
 * barcode lookup, paged listing, creating and editing mehsul rows and their photos, mehsulqrub
 * maintenance, lookup lists, audit history, barcode number generation and stock count movements.
 * Each action opens its own connection from IDbConnectionFactory and runs Dapper queries. Several
 * actions first read INFORMATION_SCHEMA, so the generated SQL names only mehsul columns that exist
 * in that database. Validation helpers return records holding either an error message or
 * normalized values, and actions check IsValid before writing.
 */
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Text.Json;
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;
using Microsoft.Extensions.Configuration;
using Microsoft.Data.SqlClient;

namespace gallaro.Controllers
{
    /// <summary>
    /// Routes every action under "{database}/Barkod", and that segment goes to the connection
    /// factory. Every action returns 400 for a blank database value before it opens a connection.
    /// </summary>
    [ApiController]
    [Route("{database}/[controller]")]
    public class BarkodController : ControllerBase
    {
        /// <summary>
        /// Each action creates one connection from the route's database name and disposes it
        /// through a using declaration at the end of the request.
        /// </summary>
        private readonly IDbConnectionFactory _connectionFactory;
        private readonly IConfiguration _configuration;
        /// <summary>
        /// Used only by the group edit and delete actions. They pass the X-Admin-Action-Token
        /// header value and an action name, and answer 403 with the service's message when Allowed
        /// is false.
        /// </summary>
        private readonly MobileActionAuthorizationService _authorization;

        public BarkodController(
            IDbConnectionFactory connectionFactory,
            IConfiguration configuration,
            MobileActionAuthorizationService authorization)
        {
            _connectionFactory = connectionFactory;
            _configuration = configuration;
            _authorization = authorization;
        }

        /// <summary>
        /// Finds rows whose mehsul.barkod equals the query value exactly, with no trimming on the
        /// column side. Every matching row comes back as an array, or 404 when none match. Supplier
        /// columns come from ResolveSupplierSchemaAsync.
        /// </summary>
        [HttpGet("barkodaxtar")]
        public async Task<IActionResult> BarkodAxtar([FromRoute] string database, [FromQuery] string barkod)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (string.IsNullOrWhiteSpace(barkod))
            {
                return BadRequest("Barkod tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var asyncHelper = new AsyncDatabaseHelper(connection);
            // The supplier column name spliced into the SQL comes from INFORMATION_SCHEMA and can
            // only be one of the two names that method filters on. It is also bracket-quoted.
            var supplierSchema = await ResolveSupplierSchemaAsync(connection);
            // Both branches end with a comma because the fragment sits mid-list before
            // mehsul.idolcu. The fallback still emits idtedaukcu, techizatci and cariad as NULL or
            // empty text, so the result has the same shape whether or not the supplier join
            // exists.
            var supplierSelect = supplierSchema.HasSupplier
                ? $@"
    mehsul.[{supplierSchema.ColumnName}] AS idtedaukcu,
    COALESCE(cariler.cariad, '') AS techizatci,
    COALESCE(cariler.cariad, '') AS cariad,"
                : @"
    NULL AS idtedaukcu,
    '' AS techizatci,
    '' AS cariad,";
            var supplierJoin = supplierSchema.HasSupplier
                ? $@"
LEFT JOIN cariler
    ON mehsul.[{supplierSchema.ColumnName}] = cariler.id"
                : string.Empty;
            // AktivlikDurumu is empty only when aktiv = 1. Any other value, NULL included, takes
            // the ELSE text. Mehsullar behaves differently: there ISNULL(aktiv, 1) counts NULL as
            // active.
            var sql = $@"
SELECT 
    mehsul.id,
    mehsul.mehsul,
    mehsul.idqrub,
    mehsul.idkateqoriya,
    mehsul.kod,
    mehsul.barkod,
    mehsul.ref,
    mehsul.aqiymet,
    mehsul.sqiymet,
    mehsul.perakendeqiymet,
    mehsul.plu,
    mehsul.edv,
    mehsul.marka,
    mehsul.model,
{supplierSelect}
    mehsul.idolcu,
    mehsulolcu.olcu,
    mehsulkateqroiya.kateqoriyad,
    mehsulqrub.qrubad,
    ISNULL(mehsul.qalan, 0) AS qaliq,
    ISNULL(mehsul.giren, 0) AS giris,
    ISNULL(mehsul.cixan, 0) AS cixis,
    mehsul.qeyd,
    CASE 
        WHEN mehsul.aktiv = 1 THEN '' 
        ELSE 'Passiv Mehsul' 
    END AS AktivlikDurumu
FROM mehsul
LEFT JOIN mehsulolcu
    ON mehsul.idolcu = mehsulolcu.id
LEFT JOIN mehsulqrub
    ON mehsul.idqrub = mehsulqrub.id
LEFT JOIN mehsulkateqroiya
    ON mehsul.idkateqoriya = mehsulkateqroiya.id
{supplierJoin}
WHERE mehsul.barkod = @Barkod;
";

            var result = await connection.QueryAsync<dynamic>(sql, new { Barkod = barkod });

            if (!result.Any())
            {
                return NotFound("Məlumat tapılmadı.");
            }

            return Ok(result);
        }

        /// <summary>
        /// Returns one page of rows, filtered by activeOnly and by a substring search over mehsul,
        /// barkod and kod, and ordered by ProductOrderSql. Paging totals go in the X-Total-Count,
        /// X-Total-Pages, X-Page-Number and X-Page-Size headers, while the body is only the row
        /// array.
        /// </summary>
        [HttpGet("mehsullar")]
        public async Task<IActionResult> Mehsullar(
            [FromRoute] string database,
            [FromQuery] string search = "",
            [FromQuery] int pageNumber = 1,
            [FromQuery] int pageSize = 40,
            [FromQuery] bool activeOnly = true,
            [FromQuery] string sort = "",
            [FromQuery] bool includePhoto = false)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            // Zero or negative page numbers become 1, and pageSize is forced into 10..200, so 5
            // becomes 10 and 500 becomes 200. The headers echo these adjusted values, not the ones
            // requested.
            pageNumber = Math.Max(1, pageNumber);
            pageSize = Math.Clamp(pageSize, 10, 200);

            using var connection = _connectionFactory.CreateConnection(database);
            var supplierSchema = await ResolveSupplierSchemaAsync(connection);
            var mehsulColumns = await LoadMehsulColumnsAsync(connection);
            // The query may name mehsul.[foto] only when that column exists, so the column map
            // decides which photo fragment is used.
            var hasFoto = mehsulColumns.ContainsKey("foto");
            // Three cases. With no foto column, both outputs are constants. With the column but
            // includePhoto false, the bytes become a typed NULL, yet hasPhoto is still computed,
            // so clients learn a photo exists without downloading it. Only includePhoto true sends
            // the bytes, which System.Text.Json writes as a base64 string.
            var photoSelect = hasFoto
                ? includePhoto
                    ? @",
    mehsul.[foto] AS fotoBase64,
    CASE WHEN mehsul.[foto] IS NOT NULL AND DATALENGTH(mehsul.[foto]) > 0 THEN CAST(1 AS bit) ELSE CAST(0 AS bit) END AS hasPhoto"
                    : @",
    CAST(NULL AS varbinary(max)) AS fotoBase64,
    CASE WHEN mehsul.[foto] IS NOT NULL AND DATALENGTH(mehsul.[foto]) > 0 THEN CAST(1 AS bit) ELSE CAST(0 AS bit) END AS hasPhoto"
                : @",
    CAST(NULL AS varbinary(max)) AS fotoBase64,
    CAST(0 AS bit) AS hasPhoto";
            var supplierSelect = supplierSchema.HasSupplier
                ? $@"
    mehsul.[{supplierSchema.ColumnName}] AS idtedaukcu,
    COALESCE(cariler.cariad, '') AS techizatci,
    COALESCE(cariler.cariad, '') AS cariad,"
                : @"
    NULL AS idtedaukcu,
    '' AS techizatci,
    '' AS cariad,";
            var supplierJoin = supplierSchema.HasSupplier
                ? $@"
LEFT JOIN cariler
    ON mehsul.[{supplierSchema.ColumnName}] = cariler.id"
                : string.Empty;
            // A null search becomes empty text. Empty text makes @Search = '' true, so SQL Server
            // skips the three LIKE tests.
            var normalizedSearch = search?.Trim() ?? string.Empty;
            // Uses the same WHERE clause as the page query but no joins, since every filter refers
            // only to mehsul columns.
            var countSql = $@"
SELECT COUNT(1)
FROM mehsul

WHERE
    (@ActiveOnly = 0 OR ISNULL(mehsul.aktiv, 1) = 1)
    AND (
        @Search = ''
        OR mehsul.mehsul LIKE @SearchPattern
        OR mehsul.barkod LIKE @SearchPattern
        OR mehsul.kod LIKE @SearchPattern
    );
";
            // The sort value only selects one of a few fixed ORDER BY strings, so caller text
            // never reaches the SQL. OFFSET and FETCH also require the ORDER BY that this always
            // supplies.
            var orderSql = ProductOrderSql(sort);
            var sql = $@"
SELECT
    mehsul.id,
    mehsul.mehsul,
    mehsul.idqrub,
    mehsul.idkateqoriya,
    mehsul.kod,
    mehsul.barkod,
    mehsul.ref,
    mehsul.aqiymet,
    mehsul.sqiymet,
    mehsul.perakendeqiymet,
    mehsul.plu,
    mehsul.edv,
    mehsul.marka,
    mehsul.model,
{supplierSelect}
    mehsul.idolcu,
    mehsul.icsay,
    mehsul.sqiymet2,
    mehsul.qeyd,
    mehsulolcu.olcu,
    mehsulkateqroiya.kateqoriyad,
    mehsulqrub.qrubad,
    ISNULL(mehsul.qalan, 0) AS qaliq,
    ISNULL(mehsul.giren, 0) AS giris,
    ISNULL(mehsul.cixan, 0) AS cixis,
    ISNULL(mehsul.aktiv, 1) AS aktiv
{photoSelect}
FROM mehsul
LEFT JOIN mehsulolcu
    ON mehsul.idolcu = mehsulolcu.id
LEFT JOIN mehsulqrub
    ON mehsul.idqrub = mehsulqrub.id
LEFT JOIN mehsulkateqroiya
    ON mehsul.idkateqoriya = mehsulkateqroiya.id
{supplierJoin}

WHERE
    (@ActiveOnly = 0 OR ISNULL(mehsul.aktiv, 1) = 1)
    AND (
        @Search = ''
        OR mehsul.mehsul LIKE @SearchPattern
        OR mehsul.barkod LIKE @SearchPattern
        OR mehsul.kod LIKE @SearchPattern
    )
{orderSql}
OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY;
";

            // One parameter object serves both queries. Example: pageNumber 3 with pageSize 40
            // gives Offset 80, so rows 81 to 120 of the ordered result are returned. SearchPattern
            // wraps the trimmed text as %text%.
            var parameters = new
            {
                ActiveOnly = activeOnly ? 1 : 0,
                Search = normalizedSearch,
                SearchPattern = $"%{normalizedSearch}%",
                Offset = (pageNumber - 1) * pageSize,
                PageSize = pageSize
            };

            var totalCount = await connection.ExecuteScalarAsync<int>(countSql, parameters);
            // Example: 95 matches with pageSize 40 gives Math.Ceiling(2.375) = 3 pages. Zero
            // matches still report 1 page, so the header never says 0.
            var totalPages = totalCount <= 0
                ? 1
                : (int)Math.Ceiling(totalCount / (double)pageSize);
            var result = await connection.QueryAsync<dynamic>(sql, parameters);

            // InvariantCulture keeps the header numbers as plain digits whatever the server
            // culture is.
            Response.Headers["X-Total-Count"] = totalCount.ToString(CultureInfo.InvariantCulture);
            Response.Headers["X-Total-Pages"] = totalPages.ToString(CultureInfo.InvariantCulture);
            Response.Headers["X-Page-Number"] = pageNumber.ToString(CultureInfo.InvariantCulture);
            Response.Headers["X-Page-Size"] = pageSize.ToString(CultureInfo.InvariantCulture);

            return Ok(result);
        }

        /// <summary>
        /// Returns one mehsul row by id, including the photo bytes whenever the foto column exists.
        /// Unlike the list endpoints, it joins no lookup or supplier tables. It returns 404 when no
        /// row has that id.
        /// </summary>
        [HttpGet("mehsul/{id:int}")]
        public async Task<IActionResult> Mehsul([FromRoute] string database, [FromRoute] int id)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Məhsul id tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var mehsulColumns = await LoadMehsulColumnsAsync(connection);
            var photoSelect = mehsulColumns.ContainsKey("foto")
                ? @",
    mehsul.[foto] AS fotoBase64,
    CASE WHEN mehsul.[foto] IS NOT NULL AND DATALENGTH(mehsul.[foto]) > 0 THEN CAST(1 AS bit) ELSE CAST(0 AS bit) END AS hasPhoto"
                : @",
    CAST(NULL AS varbinary(max)) AS fotoBase64,
    CAST(0 AS bit) AS hasPhoto";
            var result = await connection.QueryAsync<dynamic>($@"
SELECT TOP (1)
    mehsul.id,
    mehsul.mehsul,
    mehsul.idqrub,
    mehsul.idkateqoriya,
    mehsul.kod,
    mehsul.barkod,
    mehsul.ref,
    mehsul.aqiymet,
    mehsul.sqiymet,
    mehsul.perakendeqiymet,
    mehsul.plu,
    mehsul.edv,
    mehsul.marka,
    mehsul.model,
    mehsul.idolcu,
    mehsul.icsay,
    mehsul.sqiymet2,
    mehsul.qeyd,
    ISNULL(mehsul.aktiv, 1) AS aktiv,
    ISNULL(mehsul.qalan, 0) AS qaliq
{photoSelect}
FROM mehsul
WHERE mehsul.id = @Id;
", new { Id = id });

            // TOP (1) yields at most one row, and FirstOrDefault turns an empty result into null
            // for the 404 branch.
            var row = result.FirstOrDefault();
            return row is null ? NotFound("Məhsul tapılmadı.") : Ok(row);
        }

        /// <summary>
        /// Lists every mehsulqrub row. A NULL or whitespace-only name is replaced by 'Qrup ' plus
        /// the id. ORDER BY qrubad sorts by that computed alias, not by the raw column.
        /// </summary>
        [HttpGet("qrublar")]
        public async Task<IActionResult> Qrublar([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var result = await connection.QueryAsync<dynamic>(@"
SELECT
    id,
    COALESCE(NULLIF(LTRIM(RTRIM(qrubad)), ''), CONCAT('Qrup ', id)) AS qrubad
FROM mehsulqrub
ORDER BY qrubad;
");

            return Ok(result);
        }

        /// <summary>
        /// Applies the same blank-name substitution as Qrublar to mehsulolcu, but orders the rows
        /// by id.
        /// </summary>
        [HttpGet("olculer")]
        public async Task<IActionResult> Olculer([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var result = await connection.QueryAsync<dynamic>(@"
SELECT
    id,
    COALESCE(NULLIF(LTRIM(RTRIM(olcu)), ''), CONCAT('Ölçü ', id)) AS olcu
FROM mehsulolcu
ORDER BY id;
");

            return Ok(result);
        }

        /// <summary>
        /// Creates a group from the trimmed name, refusing a name that already exists. Stored names
        /// are trimmed before the comparison, so ' A ' blocks 'A'. Letter case follows the database
        /// collation. The insert and the read-back share one batch, so SCOPE_IDENTITY returns the
        /// new id.
        /// </summary>
        [HttpPost("qrublar")]
        public async Task<IActionResult> QrupYarat([FromRoute] string database, [FromBody] StockGroupRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            var name = request?.Qrubad?.Trim();
            if (string.IsNullOrWhiteSpace(name))
            {
                return BadRequest("Qrup adı qeyd olunmayıb.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var count = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(1)
FROM mehsulqrub
WHERE LTRIM(RTRIM(qrubad)) = @Name;
", new { Name = name });

            if (count > 0)
            {
                return BadRequest("Bu adda stok qrupu artıq var.");
            }

            // QuerySingleAsync expects exactly one row from the trailing SELECT, which is the
            // inserted group with its id and name.
            var row = await connection.QuerySingleAsync(@"
INSERT INTO mehsulqrub (qrubad)
VALUES (@Name);

SELECT id, qrubad
FROM mehsulqrub
WHERE id = CONVERT(int, SCOPE_IDENTITY());
", new { Name = name });

            return Ok(row);
        }

        /// <summary>
        /// Renames a group. The authorization check runs before the body is examined, so a caller
        /// without permission gets 403 even when the name is empty.
        /// </summary>
        [HttpPut("qrublar/{id:int}")]
        public async Task<IActionResult> QrupRedakte([FromRoute] string database, [FromRoute] int id, [FromBody] StockGroupRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Qrup id tələb olunur.");
            }

            var authorization = await _authorization.AuthorizeAsync(
                database,
                Request.Headers["X-Admin-Action-Token"].FirstOrDefault(),
                "MobilStokQrupuSil");
            if (!authorization.Allowed)
            {
                return StatusCode(StatusCodes.Status403Forbidden, new { message = authorization.Message });
            }

            var name = request?.Qrubad?.Trim();
            if (string.IsNullOrWhiteSpace(name))
            {
                return BadRequest("Qrup adı qeyd olunmayıb.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // Excludes the group's own id, so saving a group under its current name is not
            // reported as a duplicate.
            var count = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(1)
FROM mehsulqrub
WHERE id <> @Id AND LTRIM(RTRIM(qrubad)) = @Name;
", new { Id = id, Name = name });

            if (count > 0)
            {
                return BadRequest("Bu adda stok qrupu artıq var.");
            }

            // For an unknown id the UPDATE changes nothing and the SELECT returns no row.
            // QuerySingleOrDefaultAsync then gives null, which becomes 404.
            var row = await connection.QuerySingleOrDefaultAsync(@"
UPDATE mehsulqrub
SET qrubad = @Name
WHERE id = @Id;

SELECT id, qrubad
FROM mehsulqrub
WHERE id = @Id;
", new { Id = id, Name = name });

            return row is null ? NotFound("Stok qrupu tapılmadı.") : Ok(row);
        }

        /// <summary>
        /// Deletes a group only when no mehsul row references it through idqrub; otherwise it
        /// returns 400. The affected row count tells a real delete apart from an unknown id, which
        /// returns 404.
        /// </summary>
        [HttpDelete("qrublar/{id:int}")]
        public async Task<IActionResult> QrupSil([FromRoute] string database, [FromRoute] int id)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Qrup id tələb olunur.");
            }

            var authorization = await _authorization.AuthorizeAsync(
                database,
                Request.Headers["X-Admin-Action-Token"].FirstOrDefault(),
                "MobilStokQrupuSil");
            if (!authorization.Allowed)
            {
                return StatusCode(StatusCodes.Status403Forbidden, new { message = authorization.Message });
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // ISNULL turns a NULL idqrub into 0, which can never equal the positive id checked
            // above, so rows without a group are not counted.
            var usageCount = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(1)
FROM mehsul
WHERE ISNULL(idqrub, 0) = @Id;
", new { Id = id });

            if (usageCount > 0)
            {
                return BadRequest("Bu qrup məhsullarda istifadə olunur. Əvvəl məhsulları başqa qrupa keçirin.");
            }

            var affected = await connection.ExecuteAsync(@"
DELETE FROM mehsulqrub
WHERE id = @Id;
", new { Id = id });

            return affected == 0 ? NotFound("Stok qrupu tapılmadı.") : Ok(new { success = true });
        }

        /// <summary>
        /// Runs dbo.p_MehsulAuditLog for one id with both date bounds passed as NULL DateTime
        /// parameters. Each returned row is reshaped through NormalizeStockAuditRow.
        /// </summary>
        [HttpGet("mehsul/{id:int}/audit")]
        public async Task<IActionResult> MehsulAudit([FromRoute] string database, [FromRoute] int id)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Məhsul id tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var parameters = new DynamicParameters();
            parameters.Add("IdMehsul", id);
            parameters.Add("BasTarix", null, DbType.DateTime);
            parameters.Add("SonTarix", null, DbType.DateTime);
            var rows = await connection.QueryAsync<dynamic>(
                "dbo.p_MehsulAuditLog",
                parameters,
                commandType: CommandType.StoredProcedure);

            // Casting to object makes the call bind statically, so the lambda yields plain
            // objects. Dapper's dynamic rows also implement IDictionary<string, object>, which the
            // normalizer checks for.
            var result = rows.Select(row => NormalizeStockAuditRow((object)row)).ToList();
            return Ok(result);
        }

        /// <summary>
        /// Hands out the next barcode of the requested type from counters in the first Ayar row by
        /// id. The read, the counter update and the commit share one transaction, so concurrent
        /// callers cannot receive the same number.
        /// </summary>
        [HttpPost("barkod-yarat")]
        public async Task<IActionResult> BarkodYarat([FromRoute] string database, [FromBody] BarkodGenerateRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (request is null || string.IsNullOrWhiteSpace(request.Tip))
            {
                return BadRequest("Barkod tipi tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // BeginTransaction needs an open connection, and Dapper only opens a closed connection
            // for the length of a single call, so the connection is opened here.
            if (connection.State != ConnectionState.Open)
            {
                connection.Open();
            }

            using var transaction = connection.BeginTransaction();
            try
            {
                // UPDLOCK with HOLDLOCK keeps the row locked until commit or rollback, so a second
                // request waits here until the first has written its counter. Every command on
                // this connection must carry the transaction, because SqlClient refuses commands
                // that are not enlisted in a pending local transaction.
                var row = await connection.QueryFirstOrDefaultAsync<AyarBarcodeState>(@"
SELECT TOP (1)
    id,
    ean13,
    ean8,
    kgdepartament,
    eddepartament,
    plu
FROM Ayar WITH (UPDLOCK, HOLDLOCK)
ORDER BY id;
", transaction: transaction);

                // Returning here leaves the transaction uncommitted, and its using declaration
                // disposes of it without saving anything.
                if (row is null)
                {
                    return BadRequest("Ayar məlumatı tapılmadı.");
                }

                var generated = await GenerateBarcodeAsync(connection, transaction, row, request.Tip.Trim());
                transaction.Commit();
                return Ok(generated);
            }
            catch (ArgumentException ex)
            {
                // GenerateBarcodeAsync throws ArgumentException for an unknown type. The rollback
                // releases the Ayar lock, and the message goes back as 400.
                transaction.Rollback();
                return BadRequest(ex.Message);
            }
            catch
            {
                // Any other failure is rolled back and rethrown unchanged.
                transaction.Rollback();
                throw;
            }
        }

        /// <summary>
        /// Creates a mehsul row in this order: validate the body, load the real column names,
        /// require the id, mehsul and barkod columns, refuse a barcode already in use, then insert
        /// only the columns this database has. A taken barcode returns 400 that includes the
        /// existing productId.
        /// </summary>
        [HttpPost("mehsul")]
        public async Task<IActionResult> MehsulYarat([FromRoute] string database, [FromBody] MehsulRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            var validation = ValidateMehsulRequest(request);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var columns = await LoadMehsulColumnsAsync(connection);

            if (!columns.ContainsKey("id"))
            {
                return BadRequest("mehsul cədvəlində id sahəsi tapılmadı.");
            }

            if (!columns.ContainsKey("mehsul"))
            {
                return BadRequest("mehsul cədvəlində mehsul sahəsi tapılmadı.");
            }

            if (!columns.TryGetValue("barkod", out var barcodeColumn))
            {
                return BadRequest("mehsul cədvəlində barkod sahəsi tapılmadı.");
            }

            // The lookup trims and converts the stored value, so a stored ' 123 ' counts as taken
            // for the trimmed request value '123'.
            var existingProductId = await FindExistingMehsulIdByBarcodeAsync(connection, barcodeColumn, validation.Barkod);
            if (existingProductId.HasValue)
            {
                return BadRequest(new
                {
                    success = false,
                    productId = existingProductId.Value,
                    message = "Barkod sistemdə mövcuddur. Lütfən barkodu dəyişdirin."
                });
            }

            var parameters = new DynamicParameters();
            var insertColumns = new List<string>();
            var insertValues = new List<string>();
            // Read before building the column lists, because it is the edv value used when the
            // request leaves Edv out.
            var fixedVat = await ReadFixedVatAsync(connection);

            // Each call does nothing when its column is missing, so the statement fits schemas
            // that lack optional columns. The checks above guarantee that mehsul and barkod are
            // always in the lists. qeydtarix gets the server's local time and faiz gets a fixed 0.
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "mehsul", "Mehsul", validation.Mehsul);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "barkod", "Barkod", validation.Barkod);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "idolcu", "Idolcu", validation.Idolcu);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "aqiymet", "Aqiymet", validation.Aqiymet);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "sqiymet", "Sqiymet", validation.Sqiymet);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "qeydtarix", "Qeydtarix", DateTime.Now);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "idqrub", "Idqrub", validation.Idqrub);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "idkateqoriya", "Idkateqoriya", validation.Idkateqoriya);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "faiz", "Faiz", 0m);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "kod", "Kod", validation.Kod);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "ref", "Ref", validation.Ref);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "qeyd", "Qeyd", validation.Qeyd);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "model", "Model", validation.Model);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "marka", "Marka", validation.Marka);
            // Edv and Aktiv come straight from the request, not from validation. A missing Edv
            // falls back to the Ayar value and a missing Aktiv to true.
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "edv", "Edv", request.Edv ?? fixedVat);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "aktiv", "Aktiv", request.Aktiv ?? true);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "sqiymet2", "Sqiymet2", validation.Sqiymet2);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "icsay", "Icsay", validation.Icsay);
            AddInsertColumn(columns, insertColumns, insertValues, parameters, "plu", "Plu", validation.Plu);
            // With no photo supplied, the foto column is left out of the INSERT entirely rather
            // than written as NULL.
            if (validation.Foto != null)
            {
                AddInsertColumn(columns, insertColumns, insertValues, parameters, "foto", "Foto", validation.Foto);
            }

            // Routing OUTPUT through the @Inserted table variable keeps the statement valid on
            // tables with enabled triggers, where SQL Server rejects a bare OUTPUT. The final
            // SELECT returns the new id.
            var sql = $@"
DECLARE @Inserted table(id int);

INSERT INTO mehsul
(
    {string.Join(",\n    ", insertColumns)}
)
OUTPUT INSERTED.id INTO @Inserted
VALUES
(
    {string.Join(",\n    ", insertValues)}
);

SELECT TOP (1) id FROM @Inserted;
";

            int? productId;
            try
            {
                productId = await connection.QuerySingleOrDefaultAsync<int?>(sql, parameters);
            }
            catch (SqlException ex) when (ex.Number is 2601 or 2627)
            {
                // Error numbers 2601 and 2627 are SQL Server's duplicate-key violations of a
                // unique index or constraint. Here they are answered with the same message as the
                // pre-check above.
                return BadRequest("Barkod sistemdə mövcuddur. Lütfən barkodu dəyişdirin.");
            }

            // A null means no id came out of the insert, and that is treated as a failed create.
            if (!productId.HasValue)
            {
                return BadRequest("Yeni məhsul yaradılmadı.");
            }

            return Ok(new
            {
                success = true,
                productId = productId.Value,
                message = "Yeni məhsul yaradıldı."
            });
        }

        /// <summary>
        /// Overwrites an existing row with the validated fields, using the same column-map approach
        /// as MehsulYarat. The barcode may stay on this row but must not belong to another id.
        /// </summary>
        [HttpPut("mehsul/{id:int}")]
        public async Task<IActionResult> MehsulRedakte([FromRoute] string database, [FromRoute] int id, [FromBody] MehsulRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Məhsul id tələb olunur.");
            }

            var validation = ValidateMehsulRequest(request);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var columns = await LoadMehsulColumnsAsync(connection);

            if (!columns.ContainsKey("id"))
            {
                return BadRequest("mehsul cədvəlində id sahəsi tapılmadı.");
            }

            if (!columns.ContainsKey("mehsul"))
            {
                return BadRequest("mehsul cədvəlində mehsul sahəsi tapılmadı.");
            }

            if (!columns.TryGetValue("barkod", out var barcodeColumn))
            {
                return BadRequest("mehsul cədvəlində barkod sahəsi tapılmadı.");
            }

            var existingProductId = await FindExistingMehsulIdByBarcodeAsync(connection, barcodeColumn, validation.Barkod);
            // A match with the same id is the row's own current barcode and is allowed.
            if (existingProductId.HasValue && existingProductId.Value != id)
            {
                return BadRequest("Barkod sistemdə başqa məhsul üçün istifadə olunub.");
            }

            var parameters = new DynamicParameters();
            parameters.Add("Id", id);
            var setParts = new List<string>();

            // These fields are written on every edit. Fields left out of the body are reset to
            // validation defaults: empty text, 0 prices, Idolcu 1 and Icsay 1. They are not left
            // as stored.
            AddUpdateColumn(columns, setParts, parameters, "mehsul", "Mehsul", validation.Mehsul);
            AddUpdateColumn(columns, setParts, parameters, "barkod", "Barkod", validation.Barkod);
            AddUpdateColumn(columns, setParts, parameters, "idolcu", "Idolcu", validation.Idolcu);
            AddUpdateColumn(columns, setParts, parameters, "aqiymet", "Aqiymet", validation.Aqiymet);
            AddUpdateColumn(columns, setParts, parameters, "sqiymet", "Sqiymet", validation.Sqiymet);
            AddUpdateColumn(columns, setParts, parameters, "idqrub", "Idqrub", validation.Idqrub);
            AddUpdateColumn(columns, setParts, parameters, "idkateqoriya", "Idkateqoriya", validation.Idkateqoriya);
            AddUpdateColumn(columns, setParts, parameters, "kod", "Kod", validation.Kod);
            AddUpdateColumn(columns, setParts, parameters, "ref", "Ref", validation.Ref);
            AddUpdateColumn(columns, setParts, parameters, "qeyd", "Qeyd", validation.Qeyd);
            AddUpdateColumn(columns, setParts, parameters, "model", "Model", validation.Model);
            AddUpdateColumn(columns, setParts, parameters, "marka", "Marka", validation.Marka);
            // Edv is written only when supplied, so an omitted Edv keeps the stored value. An
            // omitted Aktiv, by contrast, sets aktiv to true.
            if (request.Edv.HasValue)
            {
                AddUpdateColumn(columns, setParts, parameters, "edv", "Edv", request.Edv.Value);
            }
            AddUpdateColumn(columns, setParts, parameters, "aktiv", "Aktiv", request.Aktiv ?? true);
            AddUpdateColumn(columns, setParts, parameters, "sqiymet2", "Sqiymet2", validation.Sqiymet2);
            AddUpdateColumn(columns, setParts, parameters, "icsay", "Icsay", validation.Icsay);
            AddUpdateColumn(columns, setParts, parameters, "plu", "Plu", validation.Plu);
            // The photo changes only when FotoSilinsin is true or FotoBase64 is present.
            // FotoSilinsin with no FotoBase64 clears the column, and an empty FotoBase64 string
            // also clears it. Image data in FotoBase64 is written even when FotoSilinsin is true,
            // because validation.Foto then holds those bytes.
            if (request.FotoSilinsin == true || request.FotoBase64 != null)
            {
                AddPhotoUpdateColumn(columns, setParts, parameters, validation.Foto);
            }

            // Uses the same OUTPUT INTO pattern as the insert. When nothing is output, no row had
            // that id, and the action returns 404.
            var sql = $@"
DECLARE @Updated table(id int);

UPDATE mehsul
SET
    {string.Join(",\n    ", setParts)}
OUTPUT INSERTED.id INTO @Updated
WHERE id = @Id;

SELECT TOP (1) id FROM @Updated;
";

            int? productId;
            try
            {
                productId = await connection.QuerySingleOrDefaultAsync<int?>(sql, parameters);
            }
            catch (SqlException ex) when (ex.Number is 2601 or 2627)
            {
                return BadRequest("Barkod sistemdə başqa məhsul üçün istifadə olunub.");
            }

            if (!productId.HasValue)
            {
                return NotFound("Məhsul tapılmadı.");
            }

            return Ok(new
            {
                success = true,
                productId = productId.Value,
                message = "Məhsul redaktə olundu."
            });
        }

        /// <summary>
        /// Replaces or clears only the foto column. With FotoSilinsin true, any FotoBase64 is
        /// ignored and NULL is written. Otherwise a non-empty, decodable image within ParsePhoto's
        /// size limit is required.
        /// </summary>
        [HttpPut("mehsul/{id:int}/foto")]
        public async Task<IActionResult> MehsulFotoYenile([FromRoute] string database, [FromRoute] int id, [FromBody] MehsulFotoRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Məhsul id tələb olunur.");
            }

            if (request is null)
            {
                return BadRequest("Foto məlumatı tələb olunur.");
            }

            byte[]? foto = null;
            if (request.FotoSilinsin != true)
            {
                var photo = ParsePhoto(request.FotoBase64);
                if (!photo.IsValid)
                {
                    return BadRequest(photo.Message);
                }

                // ParsePhoto treats null or blank input as valid with no bytes, so that case has
                // to be rejected explicitly here.
                if (photo.Value is null)
                {
                    return BadRequest("Foto seçilməyib.");
                }

                foto = photo.Value;
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var columns = await LoadMehsulColumnsAsync(connection);

            if (!columns.ContainsKey("id"))
            {
                return BadRequest("mehsul cədvəlində id sahəsi tapılmadı.");
            }

            // Without a foto column, AddPhotoUpdateColumn would add nothing and the SET clause
            // would be empty, so the action stops with 400 instead.
            if (!columns.ContainsKey("foto"))
            {
                return BadRequest("mehsul cədvəlində foto sahəsi tapılmadı.");
            }

            var parameters = new DynamicParameters();
            parameters.Add("Id", id);
            var setParts = new List<string>();
            AddPhotoUpdateColumn(columns, setParts, parameters, foto);

            var sql = $@"
DECLARE @Updated table(id int);

UPDATE mehsul
SET
    {string.Join(",\n    ", setParts)}
OUTPUT INSERTED.id INTO @Updated
WHERE id = @Id;

SELECT TOP (1) id FROM @Updated;
";

            var productId = await connection.QuerySingleOrDefaultAsync<int?>(sql, parameters);
            if (!productId.HasValue)
            {
                return NotFound("Məhsul tapılmadı.");
            }

            return Ok(new
            {
                success = true,
                productId = productId.Value,
                message = request.FotoSilinsin == true ? "Foto silindi." : "Foto yeniləndi."
            });
        }

        /// <summary>
        /// Records one stock count movement in malhereket. It reads the current qalan, lets
        /// ValidateSayimRequest turn the counted or explicit quantities into a single giren or
        /// cixan amount, then inserts the movement and returns its identity value as id.
        /// </summary>
        [HttpPost("sayim")]
        public async Task<IActionResult> SayimYaz([FromRoute] string database, [FromBody] SayimRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);

            if (request is null)
            {
                return BadRequest("Sayım məlumatı tələb olunur.");
            }

            if (request.Idmal <= 0)
            {
                return BadRequest("Məhsul id tələb olunur.");
            }

            // ISNULL makes a row with NULL qalan read as 0. A missing row returns null, which
            // becomes 404 before validation runs.
            var currentQuantity = await connection.QuerySingleOrDefaultAsync<decimal?>(
                "SELECT CAST(ISNULL(qalan, 0) AS decimal(18,4)) FROM mehsul WHERE id = @Idmal;",
                new { Idmal = request.Idmal });

            if (!currentQuantity.HasValue)
            {
                return NotFound("Məhsul tapılmadı.");
            }

            var validation = ValidateSayimRequest(request, currentQuantity.Value);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            // INSERT ... SELECT FROM mehsul inserts nothing if the row vanished after the read
            // above. SCOPE_IDENTITY is then NULL and the action answers 404. sayimqaliq stores the
            // quantity as it was before this count.
            const string sql = @"
INSERT INTO malhereket
(
    idqaimetipi,
    idambar,
    idmal,
    tarix1,
    tarix2,
    saat,
    giren,
    cixan,
    idistifadeci,
    sayimqaliq,
    qeydler
)
SELECT TOP (1)
    @Idqaimetipi,
    @Idambar,
    mehsul.id,
    @Tarix1,
    @Tarix2,
    @Saat,
    @Giren,
    @Cixan,
    @Idistifadeci,
    @SayimQaliq,
    @Qeyd
FROM mehsul
WHERE mehsul.id = @Idmal;

SELECT CONVERT(int, SCOPE_IDENTITY());
";

            // Tarix2 gets today's date with no time, Saat gets the full local timestamp, and
            // Tarix1 is the request date from validation.
            var now = DateTime.Now;
            var productState = await connection.QuerySingleOrDefaultAsync<int?>(sql, new
            {
                Idmal = request.Idmal,
                validation.Idqaimetipi,
                validation.Idambar,
                validation.Tarix1,
                Tarix2 = now.Date,
                Saat = now,
                validation.Giren,
                validation.Cixan,
                validation.Idistifadeci,
                validation.SayimQaliq,
                validation.Qeyd
            });

            if (!productState.HasValue)
            {
                return NotFound("Məhsul tapılmadı.");
            }

            return Ok(new
            {
                success = true,
                id = productState.Value,
                idqaimetipi = validation.Idqaimetipi,
                idambar = validation.Idambar,
                sayimqaliq = validation.SayimQaliq,
                movcudMiqdar = validation.MovcudMiqdar,
                message = "Sayım hərəkəti yazıldı."
            });
        }

        /// <summary>
        /// Lists ambarlar rows ordered by id, replacing a blank ambarad with 'Ambar ' plus the id.
        /// </summary>
        [HttpGet("ambarlar")]
        public async Task<IActionResult> Ambarlar([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var result = await connection.QueryAsync<dynamic>(@"
SELECT
    id,
    COALESCE(NULLIF(LTRIM(RTRIM(ambarad)), ''), CONCAT('Ambar ', id)) AS ambarad
FROM ambarlar
ORDER BY id;
");

            return Ok(result);
        }

        /// <summary>
        /// Decides whether supplier data can be joined. mehsul needs an idtedaukcu or idtedarukcu
        /// column, with idtedaukcu preferred when both exist, and cariler must have both id and
        /// cariad, so the count must be exactly 2. Otherwise it returns Empty, and callers emit
        /// placeholder columns and no join.
        /// </summary>
        private static async Task<SupplierSchema> ResolveSupplierSchemaAsync(IDbConnection connection)
        {
            var supplierColumn = await connection.QueryFirstOrDefaultAsync<string>(@"
SELECT TOP 1 COLUMN_NAME
FROM INFORMATION_SCHEMA.COLUMNS
WHERE TABLE_NAME = 'mehsul'
  AND COLUMN_NAME IN ('idtedaukcu', 'idtedarukcu')
ORDER BY CASE COLUMN_NAME WHEN 'idtedaukcu' THEN 0 ELSE 1 END;
");

            if (string.IsNullOrWhiteSpace(supplierColumn))
            {
                return SupplierSchema.Empty;
            }

            var cariColumnsCount = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(*)
FROM INFORMATION_SCHEMA.COLUMNS
WHERE TABLE_NAME = 'cariler'
  AND COLUMN_NAME IN ('id', 'cariad');
");

            return cariColumnsCount == 2
                ? new SupplierSchema(supplierColumn)
                : SupplierSchema.Empty;
        }

        /// <summary>
        /// Maps a procedure row onto one fixed shape while accepting several spellings for each
        /// column. For every output field, the first key in its list that the row contains wins,
        /// matched ignoring case. A row that is not a dictionary is returned unchanged.
        /// </summary>
        private static object NormalizeStockAuditRow(object row)
        {
            if (row is not IDictionary<string, object> values)
            {
                return row;
            }

            var operation = DynamicText(values, "Emeliyyat", "Əməliyyat", "Operation");
            var field = DynamicText(values, "Sahe", "Sahə", "Field");

            return new
            {
                auditId = DynamicInt(values, "AuditId", "Id", "id"),
                tarix = DynamicValue(values, "TarixSaat", "Tarix", "Date", "Saat"),
                emeliyyat = TranslateStockAuditOperation(operation),
                sahe = TranslateStockAuditField(field),
                kohneDeyer = DynamicText(values, "EvvelkiDeyer", "KohneDeyer", "KöhnəDəyər", "OldValue"),
                yeniDeyer = DynamicText(values, "YeniDeyer", "YeniDəyər", "NewValue"),
                istifadeci = DynamicText(values, "AppIstifadeci", "Istifadeci", "İstifadəçi", "User"),
                qeyd = DynamicText(values, "Qeyd", "Note"),
            };
        }

        /// <summary>
        /// Scans the row once per candidate key, so the order of the key list decides priority, not
        /// the row's column order. With keys TarixSaat, Tarix and a row holding both, TarixSaat is
        /// returned. It returns null when no key matches.
        /// </summary>
        private static object? DynamicValue(IDictionary<string, object> values, params string[] keys)
        {
            foreach (var key in keys)
            {
                foreach (var item in values)
                {
                    if (string.Equals(item.Key, key, StringComparison.OrdinalIgnoreCase))
                    {
                        return item.Value;
                    }
                }
            }

            return null;
        }

        /// <summary>
        /// A missing key and a null value both come back as an empty string; any other value is
        /// converted to text and trimmed.
        /// </summary>
        private static string DynamicText(IDictionary<string, object> values, params string[] keys)
        {
            return DynamicValue(values, keys)?.ToString()?.Trim() ?? string.Empty;
        }

        /// <summary>
        /// int is returned as is. long and decimal are cast directly, and a decimal is truncated
        /// toward zero, so 12.9 gives 12. Anything else, null included, is parsed with invariant
        /// culture and falls back to 0.
        /// </summary>
        private static int DynamicInt(IDictionary<string, object> values, params string[] keys)
        {
            var value = DynamicValue(values, keys);

            return value switch
            {
                int number => number,
                long number => (int)number,
                decimal number => (int)number,
                _ => int.TryParse(value?.ToString(), NumberStyles.Any, CultureInfo.InvariantCulture, out var parsed)
                    ? parsed
                    : 0,
            };
        }

        /// <summary>
        /// Matches the trimmed operation ignoring case, so 'insert' maps like 'INSERT'. Unknown
        /// values pass through unchanged, and a blank value becomes the generic text.
        /// </summary>
        private static string TranslateStockAuditOperation(string operation)
        {
            return operation.Trim().ToUpperInvariant() switch
            {
                "INSERT" => "Yeni stok yaradıldı",
                "UPDATE" => "Dəyişiklik edildi",
                "DELETE" => "Stok silindi",
                _ => string.IsNullOrWhiteSpace(operation) ? "Dəyişiklik" : operation,
            };
        }

        /// <summary>
        /// Matches the lowercased field name. The __created and __deleted markers share one label,
        /// and so do both supplier column spellings. Unknown names pass through unchanged, and a
        /// blank name becomes '-'.
        /// </summary>
        private static string TranslateStockAuditField(string field)
        {
            return field.Trim().ToLowerInvariant() switch
            {
                "__created" or "__deleted" => "Stok kartı",
                "mehsul" => "Məhsul adı",
                "kod" => "Kod",
                "barkod" => "Barkod",
                "ref" => "Ref",
                "aqiymet" => "Alış qiyməti",
                "sqiymet" => "Satış qiyməti",
                "sqiymet2" => "Satış qiyməti 2",
                "perakendeqiymet" => "Pərakəndə qiymət",
                "faiz" => "Faiz",
                "edv" => "ƏDV",
                "edvderece" => "ƏDV dərəcəsi",
                "idqrub" => "Qrup",
                "idkateqoriya" => "Kateqoriya",
                "idolcu" => "Ölçü",
                "idtedaukcu" or "idtedarukcu" => "Tədarükçü",
                "marka" => "Marka",
                "model" => "Model",
                "plu" => "PLU",
                "icsay" => "İç say",
                "aktiv" => "Aktiv",
                "qeyd" => "Qeyd",
                "qeydtarix" => "Qeyd tarixi",
                _ => string.IsNullOrWhiteSpace(field) ? "-" : field,
            };
        }

        /// <summary>
        /// Only these spellings choose a name sort; null, empty or unknown values give newest id
        /// first. id DESC as the second key gives rows with equal names a fixed order, so pages do
        /// not overlap.
        /// </summary>
        private static string ProductOrderSql(string? sort)
        {
            return sort?.Trim().ToLowerInvariant() switch
            {
                "name_asc" or "az" => "ORDER BY mehsul.mehsul ASC, mehsul.id DESC",
                "name_desc" or "za" => "ORDER BY mehsul.mehsul DESC, mehsul.id DESC",
                _ => "ORDER BY mehsul.id DESC"
            };
        }

        /// <summary>
        /// Shared by create and update. It returns the first failure in this order: name, barcode,
        /// prices, second price, Idolcu, Icsay, Plu, photo. Defaults are 0 prices, Idolcu 1, Icsay
        /// 1 and Plu 0. Idqrub and Idkateqoriya default to 0 without checks, and text fields are
        /// trimmed to empty. Edv and Aktiv are left to the callers.
        /// </summary>
        private static MehsulValidation ValidateMehsulRequest(MehsulRequest request)
        {
            if (request is null)
            {
                return MehsulValidation.Invalid("Məhsul məlumatı tələb olunur.");
            }

            // The name is trimmed and its first letter uppercased before the emptiness check.
            var mehsul = NormalizeProductName(request.Mehsul);
            if (string.IsNullOrWhiteSpace(mehsul))
            {
                return MehsulValidation.Invalid("Məhsul adı qeyd olunmayıb.");
            }

            var barkod = request.Barkod?.Trim();
            if (string.IsNullOrWhiteSpace(barkod))
            {
                return MehsulValidation.Invalid("Barkod qeyd olunmayıb.");
            }

            var aqiymet = request.Aqiymet ?? 0;
            var sqiymet = request.Sqiymet ?? 0;
            if (aqiymet < 0 || sqiymet < 0)
            {
                return MehsulValidation.Invalid("Qiymət mənfi ola bilməz.");
            }

            var sqiymet2 = request.Sqiymet2 ?? 0;
            if (sqiymet2 < 0)
            {
                return MehsulValidation.Invalid("İkinci satış qiyməti mənfi ola bilməz.");
            }

            // Leaving Idolcu out gives 1, but an explicit 0 or a negative value is rejected; Icsay
            // follows the same rule below.
            var idolcu = request.Idolcu ?? 1;
            if (idolcu <= 0)
            {
                return MehsulValidation.Invalid("Ölçü vahidi qeyd olunmayıb.");
            }

            var icsay = request.Icsay ?? 1;
            if (icsay <= 0)
            {
                return MehsulValidation.Invalid("İç say 0-dan böyük olmalıdır.");
            }

            var plu = request.Plu ?? 0;
            if (plu < 0)
            {
                return MehsulValidation.Invalid("PLU mənfi ola bilməz.");
            }

            var photo = ParsePhoto(request.FotoBase64);
            if (!photo.IsValid)
            {
                return MehsulValidation.Invalid(photo.Message);
            }

            return MehsulValidation.Valid(
                mehsul: mehsul,
                barkod: barkod,
                aqiymet: aqiymet,
                sqiymet: sqiymet,
                idolcu: idolcu,
                idqrub: request.Idqrub ?? 0,
                idkateqoriya: request.Idkateqoriya ?? 0,
                kod: request.Kod?.Trim() ?? string.Empty,
                @ref: request.Ref?.Trim() ?? string.Empty,
                marka: request.Marka?.Trim() ?? string.Empty,
                model: request.Model?.Trim() ?? string.Empty,
                qeyd: request.Qeyd?.Trim() ?? string.Empty,
                sqiymet2: sqiymet2,
                icsay: icsay,
                plu: plu,
                foto: photo.Value);
        }

        /// <summary>
        /// Empty carries a null column name, so HasSupplier is false. Callers interpolate
        /// ColumnName only when HasSupplier is true.
        /// </summary>
        private sealed record SupplierSchema(string ColumnName)
        {
            public static SupplierSchema Empty { get; } = new((string)null!);

            public bool HasSupplier => !string.IsNullOrWhiteSpace(ColumnName);
        }

        /// <summary>
        /// Has three outcomes: valid with bytes, valid with null meaning no photo was given, and
        /// invalid with a message.
        /// </summary>
        private sealed record PhotoValidation(bool IsValid, string Message, byte[]? Value)
        {
            public static PhotoValidation Valid(byte[]? value)
            {
                return new PhotoValidation(true, string.Empty, value);
            }

            public static PhotoValidation Invalid(string message)
            {
                return new PhotoValidation(false, message, null);
            }
        }

        /// <summary>
        /// Accepts raw base64 or a data URL. For 'data:image/png;base64,AAAA', everything up to and
        /// including the first comma is dropped, leaving 'AAAA'. Null or blank input is valid with
        /// no bytes, and any decoding failure becomes the format message.
        /// </summary>
        private static PhotoValidation ParsePhoto(string? value)
        {
            if (value is null)
            {
                return PhotoValidation.Valid(null);
            }

            var raw = value.Trim();
            if (raw.Length == 0)
            {
                return PhotoValidation.Valid(null);
            }

            var comma = raw.IndexOf(',');
            if (raw.StartsWith("data:", StringComparison.OrdinalIgnoreCase) && comma >= 0)
            {
                raw = raw[(comma + 1)..];
            }

            try
            {
                var bytes = Convert.FromBase64String(raw);
                // The limit applies to the decoded bytes: 4 * 1024 * 1024 = 4,194,304 bytes pass,
                // and one byte more fails.
                if (bytes.Length > 4 * 1024 * 1024)
                {
                    return PhotoValidation.Invalid("Foto həcmi 4 MB-dan böyük ola bilməz.");
                }

                return PhotoValidation.Valid(bytes);
            }
            catch
            {
                return PhotoValidation.Invalid("Foto formatı düzgün deyil.");
            }
        }

        private sealed record MehsulValidation(
            bool IsValid,
            string Message,
            string Mehsul,
            string Barkod,
            decimal Aqiymet,
            decimal Sqiymet,
            int Idolcu,
            int Idqrub,
            int Idkateqoriya,
            string Kod,
            string Ref,
            string Marka,
            string Model,
            string Qeyd,
            decimal Sqiymet2,
            decimal Icsay,
            int Plu,
            byte[]? Foto)
        {
            public static MehsulValidation Invalid(string message)
            {
                // The placeholder values mirror the Valid defaults; callers read only IsValid and
                // Message on failure.
                return new MehsulValidation(false, message, string.Empty, string.Empty, 0, 0, 1, 0, 0, string.Empty, string.Empty, string.Empty, string.Empty, string.Empty, 0, 1, 0, null);
            }

            public static MehsulValidation Valid(
                string mehsul,
                string barkod,
                decimal aqiymet,
                decimal sqiymet,
                int idolcu,
                int idqrub,
                int idkateqoriya,
                string kod,
                string @ref,
                string marka,
                string model,
                string qeyd,
                decimal sqiymet2,
                decimal icsay,
                int plu,
                byte[]? foto)
            {
                return new MehsulValidation(true, string.Empty, mehsul, barkod, aqiymet, sqiymet, idolcu, idqrub, idkateqoriya, kod, @ref, marka, model, qeyd, sqiymet2, icsay, plu, foto);
            }
        }

        /// <summary>
        /// Builds a map from each mehsul column name to its exact spelling, with keys compared
        /// ignoring case. Callers can test for 'foto' or 'barkod' in any case and still quote the
        /// real name.
        /// </summary>
        private static async Task<Dictionary<string, string>> LoadMehsulColumnsAsync(IDbConnection connection)
        {
            var columns = await connection.QueryAsync<string>(@"
SELECT COLUMN_NAME
FROM INFORMATION_SCHEMA.COLUMNS
WHERE TABLE_NAME = 'mehsul';
");

            return columns.ToDictionary(column => column, column => column, StringComparer.OrdinalIgnoreCase);
        }

        /// <summary>
        /// Reads Ayar.sabitedv as decimal(16,3) when both the table and the column exist. A missing
        /// table or column, a NULL value, or any exception all yield 0.
        /// </summary>
        private static async Task<decimal> ReadFixedVatAsync(IDbConnection connection)
        {
            try
            {
                return await connection.ExecuteScalarAsync<decimal>(@"
IF OBJECT_ID(N'Ayar', N'U') IS NOT NULL
   AND COL_LENGTH(N'Ayar', N'sabitedv') IS NOT NULL
    SELECT TOP (1) ISNULL(CONVERT(decimal(16, 3), sabitedv), 0) FROM Ayar;
ELSE
    SELECT CONVERT(decimal(16, 3), 0);
");
            }
            catch
            {
                return 0;
            }
        }

        /// <summary>
        /// Appends the bracket-quoted real column name, an @ placeholder and the bound value,
        /// keeping the column and value lists in matching order. When the column is absent it adds
        /// nothing, not even the parameter.
        /// </summary>
        private static void AddInsertColumn(
            IReadOnlyDictionary<string, string> columns,
            ICollection<string> insertColumns,
            ICollection<string> insertValues,
            DynamicParameters parameters,
            string column,
            string parameterName,
            object? value)
        {
            if (!columns.TryGetValue(column, out var databaseColumn))
            {
                return;
            }

            // Doubling ']' keeps the quoting intact, so a name a]b becomes [a]]b].
            insertColumns.Add($"[{databaseColumn.Replace("]", "]]")}]");
            insertValues.Add("@" + parameterName);
            parameters.Add(parameterName, value);
        }

        private static void AddUpdateColumn(
            IReadOnlyDictionary<string, string> columns,
            ICollection<string> setParts,
            DynamicParameters parameters,
            string column,
            string parameterName,
            object? value)
        {
            if (!columns.TryGetValue(column, out var databaseColumn))
            {
                return;
            }

            setParts.Add($"[{databaseColumn.Replace("]", "]]")}] = @{parameterName}");
            parameters.Add(parameterName, value);
        }

        private static void AddPhotoUpdateColumn(
            IReadOnlyDictionary<string, string> columns,
            ICollection<string> setParts,
            DynamicParameters parameters,
            byte[]? value)
        {
            if (!columns.TryGetValue("foto", out var databaseColumn))
            {
                return;
            }

            setParts.Add($"[{databaseColumn.Replace("]", "]]")}] = @Foto");
            parameters.Add("Foto", value, DbType.Binary);
        }

        /// <summary>
        /// Compares the stored barcode, converted to nvarchar(128) and trimmed on both sides, with
        /// the given value, so a column of another type still compares as text. It returns the
        /// first matching id or null.
        /// </summary>
        private static Task<int?> FindExistingMehsulIdByBarcodeAsync(IDbConnection connection, string barcodeColumn, string barcode)
        {
            var barcodeExpression = $"LTRIM(RTRIM(CONVERT(nvarchar(128), {QuoteColumn(barcodeColumn)})))";
            var sql = $@"
SELECT TOP (1) id
FROM mehsul
WHERE {barcodeExpression} = @Barkod;";

            return connection.QuerySingleOrDefaultAsync<int?>(sql, new
            {
                Barkod = barcode
            });
        }

        private static string QuoteColumn(string column)
        {
            // Uses the same bracket quoting as the Add* helpers, doubling any ']' in the name.
            return $"[{column.Replace("]", "]]")}]";
        }

        /// <summary>
        /// Trims the value and uppercases only its first character, so 'abc' becomes 'Abc' and the
        /// rest keeps its case. The uppercasing follows the server's current culture.
        /// </summary>
        private static string NormalizeProductName(string? value)
        {
            var normalized = value?.Trim() ?? string.Empty;
            if (normalized.Length == 0)
            {
                return string.Empty;
            }

            return char.ToUpper(normalized[0], CultureInfo.CurrentCulture) + normalized[1..];
        }

        /// <summary>
        /// The body for both create and update. Nullable members let validation tell omitted values
        /// apart and substitute defaults.
        /// </summary>
        public sealed class MehsulRequest
        {
            public string? Mehsul { get; set; }

            public string? Barkod { get; set; }

            public decimal? Aqiymet { get; set; }

            public decimal? Sqiymet { get; set; }

            public int? Idolcu { get; set; }

            public int? Idqrub { get; set; }

            public int? Idkateqoriya { get; set; }

            public string? Kod { get; set; }

            public string? Ref { get; set; }
            public string? Marka { get; set; }
            public string? Model { get; set; }

            public string? Qeyd { get; set; }
            public decimal? Edv { get; set; }

            public int? Plu { get; set; }

            public bool? Aktiv { get; set; }

            public decimal? Sqiymet2 { get; set; }

            public decimal? Icsay { get; set; }

            /// <summary>
            /// Raw base64 or a data URL. On update, null leaves the photo alone, while an empty
            /// string clears it.
            /// </summary>
            public string? FotoBase64 { get; set; }

            public bool? FotoSilinsin { get; set; }
        }

        /// <summary>
        /// When FotoSilinsin is true the photo is cleared and FotoBase64 is not read.
        /// </summary>
        public sealed class MehsulFotoRequest
        {
            public string? FotoBase64 { get; set; }

            public bool? FotoSilinsin { get; set; }
        }

        public sealed class StockGroupRequest
        {
            public string? Qrubad { get; set; }
        }

        /// <summary>
        /// After lowercasing and removing '-' and '_', the accepted values are ean13, ean8,
        /// terezikg or kg, and terezieded or eded.
        /// </summary>
        public sealed class BarkodGenerateRequest
        {
            public string? Tip { get; set; }
        }

        /// <summary>
        /// Carries either a counted quantity or explicit Giren and Cixan amounts. MovcudMiqdar is
        /// used first and SayimMiqdar only when it is null. A counted quantity replaces any Giren
        /// and Cixan that were sent.
        /// </summary>
        public sealed class SayimRequest
        {
            public int Idmal { get; set; }

            public int? Idambar { get; set; }

            public int? Idistifadeci { get; set; }

            public DateTime? Tarix1 { get; set; }

            public decimal? Giren { get; set; }

            public decimal? Cixan { get; set; }

            public decimal? MovcudMiqdar { get; set; }

            public decimal? SayimMiqdar { get; set; }

            public string? Qeyd { get; set; }
        }

        /// <summary>
        /// Holds the counters read from Ayar under lock; Dapper fills these properties by matching
        /// column names ignoring case. Ean13 and Ean8 are text, while both department prefixes and
        /// the shared plu counter are numeric.
        /// </summary>
        private sealed class AyarBarcodeState
        {
            public int Id { get; set; }

            public string? Ean13 { get; set; }

            public string? Ean8 { get; set; }

            public decimal? Kgdepartament { get; set; }

            public decimal? Eddepartament { get; set; }

            public decimal? Plu { get; set; }
        }

        /// <summary>
        /// Idolcu is 2 for the kg type and 1 for every other type. Plu is set only for the two
        /// scale types.
        /// </summary>
        private sealed record BarkodGenerateResult(
            string Barkod,
            int Idolcu,
            int? Plu,
            string Tip);

        /// <summary>
        /// Normalizes the type ('EAN-13' becomes 'ean13', 'Terezi_KG' becomes 'terezikg'), advances
        /// the matching Ayar counter inside the caller's transaction and returns the new barcode.
        /// The kg and eded types share the plu counter, so issuing one also moves the next suffix
        /// of the other.
        /// </summary>
        private static async Task<BarkodGenerateResult> GenerateBarcodeAsync(
            IDbConnection connection,
            IDbTransaction transaction,
            AyarBarcodeState row,
            string type)
        {
            var normalizedType = type.ToLowerInvariant().Replace("-", string.Empty).Replace("_", string.Empty);

            if (normalizedType == "ean13")
            {
                // ParseLong reads the stored text as a number, so leading zeros are lost. A stored
                // '0000000000123' yields 124, which is returned and saved as '124'.
                var next = ParseLong(row.Ean13) + 1;
                await connection.ExecuteAsync("UPDATE Ayar SET ean13 = @Value WHERE id = @Id;", new { Value = next.ToString(CultureInfo.InvariantCulture), row.Id }, transaction);
                return new BarkodGenerateResult(next.ToString(CultureInfo.InvariantCulture), 1, null, "ean13");
            }

            if (normalizedType == "ean8")
            {
                var next = ParseLong(row.Ean8) + 1;
                await connection.ExecuteAsync("UPDATE Ayar SET ean8 = @Value WHERE id = @Id;", new { Value = next.ToString(CultureInfo.InvariantCulture), row.Id }, transaction);
                return new BarkodGenerateResult(next.ToString(CultureInfo.InvariantCulture), 1, null, "ean8");
            }

            if (normalizedType is "terezikg" or "kg")
            {
                // Example: plu 122 with Kgdepartament 27 gives next 123, suffix '00123', barcode
                // '2700123' and Plu 123. Past 99999 the suffix wraps, since next 100123 also
                // yields '00123'.
                var next = ParseLong(row.Plu) + 1;
                var suffix = BarcodeSuffix(next);
                var barcode = DecimalText(row.Kgdepartament) + suffix;
                await connection.ExecuteAsync("UPDATE Ayar SET plu = @Value WHERE id = @Id;", new { Value = next, row.Id }, transaction);
                return new BarkodGenerateResult(barcode, 2, int.Parse(suffix, CultureInfo.InvariantCulture), "terezikg");
            }

            if (normalizedType is "terezieded" or "eded")
            {
                var next = ParseLong(row.Plu) + 1;
                var suffix = BarcodeSuffix(next);
                var barcode = DecimalText(row.Eddepartament) + suffix;
                await connection.ExecuteAsync("UPDATE Ayar SET plu = @Value WHERE id = @Id;", new { Value = next, row.Id }, transaction);
                return new BarkodGenerateResult(barcode, 1, int.Parse(suffix, CultureInfo.InvariantCulture), "terezieded");
            }

            throw new ArgumentException("Barkod tipi düzgün deyil.");
        }

        /// <summary>
        /// Returns 0 for null and passes int and long through. A decimal goes through
        /// Convert.ToInt64, which rounds to the nearest whole number. Strings are parsed with
        /// NumberStyles.Any in invariant culture, and unparsable text gives 0.
        /// </summary>
        private static long ParseLong(object? value)
        {
            return value switch
            {
                null => 0,
                long number => number,
                int number => number,
                decimal number => Convert.ToInt64(number),
                _ => long.TryParse(value.ToString(), NumberStyles.Any, CultureInfo.InvariantCulture, out var parsed) ? parsed : 0,
            };
        }

        /// <summary>
        /// Writes the prefix as a whole number without separators. A null prefix gives '0', so the
        /// barcode is then '0' followed by the five-digit suffix.
        /// </summary>
        private static string DecimalText(decimal? value)
        {
            return (value ?? 0).ToString("0", CultureInfo.InvariantCulture);
        }

        /// <summary>
        /// Keeps the last five digits of the absolute value, zero-padded: 7 gives '00007' and
        /// 1234567 gives '34567'.
        /// </summary>
        private static string BarcodeSuffix(long value)
        {
            return (Math.Abs(value) % 100_000).ToString("00000", CultureInfo.InvariantCulture);
        }

        private sealed record SayimValidation(
            bool IsValid,
            string Message,
            decimal Giren,
            decimal Cixan,
            int Idqaimetipi,
            int Idambar,
            int Idistifadeci,
            DateTime Tarix1,
            string? Qeyd,
            decimal SayimQaliq,
            decimal? MovcudMiqdar)
        {
            public static SayimValidation Invalid(string message)
            {
                // The placeholder values are never read, because callers stop at IsValid and
                // Message.
                return new SayimValidation(false, message, 0, 0, 0, 1, 0, DateTime.Today, null, 0, null);
            }

            public static SayimValidation Valid(
                decimal giren,
                decimal cixan,
                int idqaimetipi,
                int idambar,
                int idistifadeci,
                DateTime tarix1,
                string? qeyd,
                decimal sayimQaliq,
                decimal? movcudMiqdar)
            {
                return new SayimValidation(true, string.Empty, giren, cixan, idqaimetipi, idambar, idistifadeci, tarix1, qeyd, sayimQaliq, movcudMiqdar);
            }
        }

        /// <summary>
        /// Example with current quantity 10: a count of 7 gives delta -3, so cixan is 3 and
        /// idqaimetipi is 14. A count of 12 gives giren 2 and idqaimetipi 13, and a count of 10 is
        /// rejected as unchanged. Without a counted quantity, exactly one of Giren or Cixan must be
        /// positive.
        /// </summary>
        private static SayimValidation ValidateSayimRequest(SayimRequest request, decimal currentQuantity)
        {
            if (request.Idmal <= 0)
            {
                return SayimValidation.Invalid("Məhsul id tələb olunur.");
            }

            // A missing Idambar defaults to 1, while an explicit 0 or negative value is rejected.
            var idambar = request.Idambar ?? 1;
            if (idambar <= 0)
            {
                return SayimValidation.Invalid("Ambar seçilməlidir.");
            }

            var countedQuantity = request.MovcudMiqdar ?? request.SayimMiqdar;
            var giren = request.Giren ?? 0;
            var cixan = request.Cixan ?? 0;
            decimal? movcudMiqdar = null;

            if (countedQuantity.HasValue)
            {
                if (countedQuantity.Value < 0)
                {
                    return SayimValidation.Invalid("Mövcud miqdar 0-dan aşağı ola bilməz.");
                }

                movcudMiqdar = countedQuantity.Value;
                var delta = countedQuantity.Value - currentQuantity;
                if (delta == 0)
                {
                    return SayimValidation.Invalid("Mövcud miqdar dəyişməyib.");
                }

                giren = delta > 0 ? delta : 0;
                cixan = delta < 0 ? Math.Abs(delta) : 0;
            }

            if (giren < 0 || cixan < 0)
            {
                return SayimValidation.Invalid("Miqdar 0-dan aşağı ola bilməz.");
            }

            var isIncoming = giren > 0;
            var isOutgoing = cixan > 0;
            if (isIncoming == isOutgoing)
            {
                return SayimValidation.Invalid("Eyni anda yalnız girən və ya çıxan miqdar yazıla bilər.");
            }

            // Qeyd is trimmed before the length check, so surrounding spaces do not count toward
            // the 200 limit. Blank text is stored as NULL.
            var qeyd = request.Qeyd?.Trim();
            if (qeyd?.Length > 200)
            {
                return SayimValidation.Invalid("Qeyd maksimum 200 simvol ola bilər.");
            }

            // sayimQaliq is the quantity before the count. Tarix1 keeps only the date part, and a
            // missing Idistifadeci becomes 0.
            return SayimValidation.Valid(
                giren: isIncoming ? giren : 0,
                cixan: isOutgoing ? cixan : 0,
                idqaimetipi: isIncoming ? 13 : 14,
                idambar: idambar,
                idistifadeci: request.Idistifadeci ?? 0,
                tarix1: (request.Tarix1 ?? DateTime.Today).Date,
                qeyd: string.IsNullOrWhiteSpace(qeyd) ? null : qeyd,
                sayimQaliq: currentQuantity,
                movcudMiqdar: movcudMiqdar);
        }
    }
}

/*
 * Looks up at most 25 products in the named database, either by exact barcode or by a substring of
 * name, barcode or code. Each row carries unit, group, category and supplier names, stock counts,
 * and the latest date from matching malhereket rows. Before the main query, it reads the mehsul
 * column list so a photo flag is built only when a foto column exists; photo bytes themselves are
 * never returned. Missing input gives 400 and no match gives 404.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Threading.Tasks;
using gallaro.Helper;
using Dapper;
using Microsoft.AspNetCore.Mvc;
using Microsoft.Extensions.Configuration;

namespace gallaro.Controllers
{
    [ApiController]
    [Route("{database}/[controller]")]
    public class PwAMehsulController : ControllerBase
    {
        private readonly IDbConnectionFactory _connectionFactory;
        private readonly IConfiguration _configuration;

        public PwAMehsulController(IDbConnectionFactory connectionFactory, IConfiguration configuration)
        {
            _connectionFactory = connectionFactory;
            _configuration = configuration;
        }

        [HttpGet("barkodaxtar")]
        public async Task<IActionResult> PwABarkodAxtar(
            [FromRoute] string database,
            [FromQuery] string? barkod,
            [FromQuery] string? search)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            // Null inputs become empty strings, which the SQL treats as not supplied through the
            // @Barkod <> '' and @Search <> '' guards.
            var barcodeValue = barkod?.Trim() ?? string.Empty;
            var searchValue = search?.Trim() ?? string.Empty;

            if (string.IsNullOrWhiteSpace(barcodeValue) && string.IsNullOrWhiteSpace(searchValue))
            {
                return BadRequest("Barkod və ya məhsul adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var db = new AsyncDatabaseHelper(connection);

            // The schema lookup runs on the same connection before the main query, and its result
            // only decides which photo columns are spliced in.
            var columns = await LoadMehsulColumnsAsync(connection);

            // Both variants produce the same column names, so callers always see the same row
            // shape: fotoBase64 is always NULL, and hasPhoto is 1 only for a non-empty foto value.
            // The leading and trailing commas let the fragment sit between sonalimtarixi and olcu
            // in the query below.
            var photoSelect = columns.ContainsKey("foto")
                ? @",
    CAST(NULL AS varbinary(max)) AS fotoBase64,
    CASE WHEN mehsul.[foto] IS NOT NULL AND DATALENGTH(mehsul.[foto]) > 0 THEN CAST(1 AS bit) ELSE CAST(0 AS bit) END AS hasPhoto,"
                : @",
    CAST(NULL AS varbinary(max)) AS fotoBase64,
    CAST(0 AS bit) AS hasPhoto,";

            // OUTER APPLY keeps products that have no matching movement rows, giving them a NULL
            // sonalimtarixi. The ORDER BY puts exact barcode hits first and then sorts by name;
            // for example, barkod=123 with search=su returns the product with barcode 123 ahead of
            // any name containing su. TOP (25) is applied after that sort.
            var query = $@"
SELECT TOP (25)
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
    mehsul.idtedaukcu,
    mehsul.aktiv,

    ISNULL(mehsul.giren, 0) AS giris,
    ISNULL(mehsul.cixan, 0) AS cixis,
    ISNULL(mehsul.qalan, 0) AS qaliq,

    sonalis.sonalimtarixi
{photoSelect}

    mehsulolcu.olcu,
    mehsulkateqroiya.kateqoriyad,
    mehsulqrub.qrubad,
    cariler.cariad

FROM mehsul
LEFT JOIN mehsulolcu 
    ON mehsul.idolcu = mehsulolcu.id
LEFT JOIN mehsulqrub 
    ON mehsul.idqrub = mehsulqrub.id
LEFT JOIN mehsulkateqroiya 
    ON mehsul.idkateqoriya = mehsulkateqroiya.id
LEFT JOIN cariler 
    ON mehsul.idtedaukcu = cariler.id

OUTER APPLY
(
    SELECT MAX(mh.tarix1) AS sonalimtarixi
    FROM malhereket AS mh
    WHERE mh.idmal = mehsul.id
      AND mh.idqaimetipi IN (1, 13)
      AND ISNULL(mh.silinme, 0) = 0
) AS sonalis

WHERE
    (@Barkod <> '' AND mehsul.barkod = @Barkod)
    OR
    (@Search <> '' AND (
        mehsul.mehsul LIKE @SearchPattern
        OR mehsul.barkod LIKE @SearchPattern
        OR mehsul.kod LIKE @SearchPattern
    ))
ORDER BY
    CASE WHEN mehsul.barkod = @Barkod THEN 0 ELSE 1 END,
    mehsul.mehsul;
";

            // SearchPattern wraps the trimmed text in %, so cay matches any name, barcode or code
            // containing it; an empty search still yields %%, but the @Search guard disables that
            // branch.
            var items = await connection.QueryAsync(
                query,
                new
                {
                    Barkod = barcodeValue,
                    Search = searchValue,
                    SearchPattern = $"%{searchValue}%"
                });

            // An empty match is reported as 404 rather than as an empty array.
            if (!items.Any())
            {
                return NotFound("Məlumat tapılmadı.");
            }

            return Ok(items);
        }

        private static async Task<Dictionary<string, string>> LoadMehsulColumnsAsync(IDbConnection connection)
        {
            var rows = await connection.QueryAsync<string>(
                @"
SELECT COLUMN_NAME
FROM INFORMATION_SCHEMA.COLUMNS
WHERE TABLE_NAME = 'mehsul';
");

            // Case-insensitive keys let the ContainsKey("foto") check succeed whatever casing the
            // column name is stored with.
            return rows.ToDictionary(column => column, column => column, StringComparer.OrdinalIgnoreCase);
        }
    }
}

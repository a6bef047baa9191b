/*
 * Exposes an HTTP API over a sales and stock database chosen per request by a route segment. It
 * serves lookup lists for the sales screen, lists and details of invoices, a toggle for the
 * out-of-stock setting, saving of sale, sale-return, purchase and purchase-return invoices, and
 * recording of refused items. Each action opens its own connection through the factory for the
 * named database and runs its SQL through Dapper. SaveInvoice does all its work in one
 * transaction: it takes application locks, validates references, builds priced lines with
 * BuildLines, optionally applies campaign pricing and a stock guard, writes the header and line
 * rows, and checks related movement rows before committing. Static helpers hold the invoice type
 * codes, rounding rules and token rules that the actions share.
 */
using System.Data;
using System.Security.Cryptography;
using Dapper;
using gallaro.Helper;
using gallaro.Models;
using gallaro.Services;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers
{
    /// <summary>
    /// The route starts with a {database} segment, so every action receives the target database
    /// name from the URL. Each action rejects a blank name before it asks the connection factory
    /// for a connection.
    /// </summary>
    [ApiController]
    [Route("{database}/[controller]")]
    public class SatisController : ControllerBase
    {
        /// <summary>
        /// Invoice type codes stored in Qaimeler.idqaimetip and malhereket.idqaimetipi. Types 1 and
        /// 2 form the purchase group, and 5 and 6 form the sale group, as IsPurchaseInvoice and
        /// IsSaleInvoice define them.
        /// </summary>
        private const int PurchaseInvoiceType = 1;
        /// <summary>
        /// Type 2 belongs to the purchase group. It moves stock out, and ResolveStockMovement puts
        /// the quantity in cixan.
        /// </summary>
        private const int PurchaseReturnInvoiceType = 2;
        /// <summary>
        /// Type 5 is the default: ResolveInvoiceType maps a null or unknown request type to it.
        /// Only this type gets campaign pricing and the out-of-stock guard.
        /// </summary>
        private const int SaleInvoiceType = 5;
        /// <summary>
        /// Type 6 belongs to the sale group. It moves stock in, and its payment movements are
        /// counted under movement type 4 instead of 3.
        /// </summary>
        private const int ReturnInvoiceType = 6;
        /// <summary>
        /// The customer id 1 gets special handling throughout. The lookup list shows it first with
        /// a null balance, purchases may not use it, and sales to it must be paid in full.
        /// </summary>
        private const int RetailCustomerId = 1;
        /// <summary>
        /// Creates one connection per action for the database named in the route. Each action
        /// disposes the connection with a using declaration.
        /// </summary>
        private readonly IDbConnectionFactory _connectionFactory;
        /// <summary>
        /// Used only by SaveInvoice, for sale invoices that have CampaignsChecked set. It
        /// calculates campaign prices before lines are written and stores the applications
        /// afterwards.
        /// </summary>
        private readonly SalesCampaignService _salesCampaignService;

        public SatisController(
            IDbConnectionFactory connectionFactory,
            SalesCampaignService salesCampaignService)
        {
            _connectionFactory = connectionFactory;
            _salesCampaignService = salesCampaignService;
        }

        [HttpGet("secimler")]
        public async Task<IActionResult> GetSecimler([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // Cash registers and payment types are returned as id/name pairs ordered by id. Null
            // names become empty strings, so clients never receive null names.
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

            // The CTE picks at most 200 customers with a non-empty cariad, with id 1 first and the
            // rest by name, before joining hereketler. The 200 limit therefore applies to
            // customers, not to movement rows. The balance is the sum of mexaric minus medaxil per
            // customer, cast to decimal(18,2). A customer with no movements gets 0, and customer 1
            // gets NULL.
            var cariler = await connection.QueryAsync<dynamic>(@"
                WITH SecilenCariler AS
                (
                    SELECT TOP (200)
                        id,
                        ISNULL(cariad, '') AS cariad,
                        ISNULL(adsoyad, '') AS adsoyad,
                        ISNULL(tel1, '') AS tel1
                    FROM dbo.cariler
                    WHERE ISNULL(cariad, '') <> ''
                    ORDER BY CASE WHEN id = 1 THEN 0 ELSE 1 END, cariad
                )
                SELECT
                    c.id,
                    c.cariad,
                    c.adsoyad,
                    c.tel1,
                    CASE WHEN c.id = 1 THEN NULL ELSE
                        CAST(ISNULL(SUM(ISNULL(h.mexaric, 0) - ISNULL(h.medaxil, 0)), 0) AS decimal(18, 2))
                    END AS balance
                FROM SecilenCariler c
                LEFT JOIN dbo.hereketler h ON h.idcari = c.id
                GROUP BY c.id, c.cariad, c.adsoyad, c.tel1
                ORDER BY CASE WHEN c.id = 1 THEN 0 ELSE 1 END, c.cariad;
            ");

            // Both helpers check that their table or column exists first. On a database without
            // the bitenmehsul column or the saticilar table, this endpoint still returns false or
            // an empty seller list instead of failing.
            var blockOutOfStockSales = await LoadBlockOutOfStockAsync(connection);
            var sellers = await LoadActiveSellersAsync(connection);

            // Bundles all lookup lists into one response so the sales screen can load its choices
            // in a single request.
            return Ok(new
            {
                Kassalar = kassalar.ToList(),
                OdemeTipleri = odemeTipleri.ToList(),
                Cariler = cariler.ToList(),
                Saticilar = sellers,
                BlockOutOfStockSales = blockOutOfStockSales
            });
        }

        /// <summary>
        /// Returns, for one supplier, the products it has sold to the store on purchase invoices
        /// (type 1), one row per product. Each row carries the price from that product's most
        /// recent purchase line.
        /// </summary>
        [HttpGet("tedarukcu/{supplierId:int}/alinmis-mehsullar")]
        public async Task<IActionResult> GetSupplierPurchasedProducts(
            [FromRoute] string database,
            [FromRoute] int supplierId,
            [FromQuery] string search = "")
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            // Ids of 1 or below are rejected, which also excludes the customer id 1, so only a
            // real supplier can be queried.
            if (supplierId <= 1)
            {
                return BadRequest("Tədarükçü seçilməyib.");
            }

            // A null search becomes an empty string. The SQL treats an empty @Search as "no
            // filter", and the same text wrapped in % is used as a contains pattern for LIKE.
            var normalizedSearch = search?.Trim() ?? string.Empty;

            using var connection = _connectionFactory.CreateConnection(database);
            // ROW_NUMBER per product, ordered by purchase time descending and then by movement id
            // descending, picks the latest purchase line as sira = 1. So aqiymet is the last
            // purchase price, not the product's stored purchase price. COUNT OVER gives the number
            // of purchase lines for that product from this supplier. Rows with no saat or tarix1
            // fall back to a fixed early datetime, so they sort last. Only active products are
            // included, and at most 200 rows are returned, newest first.
            var rows = await connection.QueryAsync<dynamic>(@"
WITH SupplierPurchaseHistory AS
(
    SELECT
        m.id,
        ISNULL(m.mehsul, '') AS mehsul,
        ISNULL(m.idqrub, 0) AS idqrub,
        ISNULL(m.idkateqoriya, 0) AS idkateqoriya,
        ISNULL(m.kod, '') AS kod,
        ISNULL(m.barkod, '') AS barkod,
        ISNULL(m.ref, '') AS ref,
        ISNULL(mh.qiymet, 0) AS aqiymet,
        ISNULL(m.sqiymet, 0) AS sqiymet,
        ISNULL(m.perakendeqiymet, 0) AS perakendeqiymet,
        ISNULL(m.plu, 0) AS plu,
        ISNULL(m.edv, 0) AS edv,
        ISNULL(m.marka, '') AS marka,
        ISNULL(m.model, '') AS model,
        ISNULL(m.idolcu, 1) AS idolcu,
        ISNULL(m.icsay, 1) AS icsay,
        ISNULL(m.sqiymet2, 0) AS sqiymet2,
        ISNULL(m.qeyd, '') AS qeyd,
        ISNULL(m.qalan, 0) AS qaliq,
        ISNULL(m.aktiv, 1) AS aktiv,
        COALESCE(q.saat, q.tarix1, CONVERT(datetime, '19000101', 112)) AS sonAlisTarixi,
        COUNT(1) OVER (PARTITION BY m.id) AS alisSetriSayi,
        ROW_NUMBER() OVER
        (
            PARTITION BY m.id
            ORDER BY COALESCE(q.saat, q.tarix1, CONVERT(datetime, '19000101', 112)) DESC, mh.id DESC
        ) AS sira
    FROM dbo.Qaimeler q
    INNER JOIN dbo.malhereket mh
        ON mh.idqaime = q.id
       AND mh.idqaimetipi = q.idqaimetip
    INNER JOIN dbo.mehsul m ON m.id = mh.idmal
    WHERE q.idqaimetip = @PurchaseType
      AND q.idcari = @SupplierId
      AND ISNULL(m.aktiv, 1) = 1
      AND
      (
          @Search = ''
          OR ISNULL(m.mehsul, '') LIKE @SearchPattern
          OR ISNULL(m.barkod, '') LIKE @SearchPattern
          OR ISNULL(m.kod, '') LIKE @SearchPattern
      )
)
SELECT TOP (200)
    id, mehsul, idqrub, idkateqoriya, kod, barkod, ref,
    aqiymet, sqiymet, perakendeqiymet, plu, edv, marka, model,
    idolcu, icsay, sqiymet2, qeyd, qaliq, aktiv,
    CAST(0 AS bit) AS hasPhoto,
    sonAlisTarixi,
    alisSetriSayi
FROM SupplierPurchaseHistory
WHERE sira = 1
ORDER BY sonAlisTarixi DESC, mehsul;",
                new
                {
                    PurchaseType = PurchaseInvoiceType,
                    SupplierId = supplierId,
                    Search = normalizedSearch,
                    SearchPattern = $"%{normalizedSearch}%"
                });

            return Ok(rows.ToList());
        }

        /// <summary>
        /// Reports whether the bitenmehsul setting exists in this database (Available) and its
        /// current value. The value is read only when the column exists, because the &amp;&amp;
        /// short-circuits.
        /// </summary>
        [HttpGet("ayarlar")]
        public async Task<IActionResult> GetSalesSettings([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var hasColumn = await HasBlockOutOfStockSettingAsync(connection);
            return Ok(new
            {
                Available = hasColumn,
                BlockOutOfStockSales = hasColumn && await LoadBlockOutOfStockAsync(connection)
            });
        }

        /// <summary>
        /// Writes the out-of-stock flag to the Ayar row with the lowest id. It returns 409 Conflict
        /// when the column is missing, or when the table has no row to update.
        /// </summary>
        [HttpPut("ayarlar")]
        public async Task<IActionResult> UpdateSalesSettings(
            [FromRoute] string database,
            [FromBody] UpdateSalesSettingsRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // The column check comes first so that the UPDATE never runs against a schema without
            // bitenmehsul.
            if (!await HasBlockOutOfStockSettingAsync(connection))
            {
                return Conflict(new { Message = "Ayar.bitenmehsul sahəsi bu bazada mövcud deyil." });
            }

            // Targets a single row through the TOP (1) subquery, so databases with several Ayar
            // rows only change the first one by id.
            var updated = await connection.ExecuteAsync(@"
UPDATE dbo.Ayar
SET bitenmehsul = @BlockOutOfStockSales
WHERE id = (SELECT TOP (1) id FROM dbo.Ayar ORDER BY id);",
                new { BlockOutOfStockSales = request.BlockOutOfStockSales });
            // ExecuteAsync returns the affected row count. Zero means the Ayar table is empty, and
            // that is reported as a conflict, not as a success.
            if (updated == 0)
            {
                return Conflict(new { Message = "Ayar cədvəlində parametr sətri tapılmadı." });
            }

            return Ok(new
            {
                Available = true,
                BlockOutOfStockSales = request.BlockOutOfStockSales
            });
        }

        /// <summary>
        /// Lists all invoices of the requested group (sale or purchase) within a date range. Each
        /// row includes the number of distinct lines and the summed quantity.
        /// </summary>
        [HttpGet("emeliyyatlar")]
        public async Task<IActionResult> GetEmeliyyatlar(
            [FromRoute] string database,
            DateTime? startDate = null,
            DateTime? endDate = null,
            string? kind = null)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            // Dates are truncated to midnight, and the end becomes exclusive by adding one day.
            // With no parameters the window covers today only. With only startDate set, it covers
            // that one day. When both are given, both days are included.
            var start = (startDate ?? DateTime.Today).Date;
            var end = (endDate ?? start).Date.AddDays(1);
            // Any kind other than "purchase", matched case-insensitively, yields sale types 5 and
            // 6. A null or misspelled kind therefore lists sales.
            var invoiceTypes = ResolveOperationInvoiceTypes(kind);

            using var connection = _connectionFactory.CreateConnection(database);
            // OUTER APPLY counts the malhereket rows that match both the invoice id and its type.
            // Invoices with no lines still appear, with counts of 0 after ISNULL. Dapper expands
            // @InvoiceTypes from the array into an IN list.
            var rows = await connection.QueryAsync<dynamic>(@"
                SELECT
                    q.id,
                    q.nomre,
                    q.saat AS TarixSaat,
                    q.idcari,
                    ISNULL(c.cariad, '') AS CariHesab,
                    q.idkassa,
                    ISNULL(k.kassaad, '') AS Kassa,
                    ISNULL(q.mebleg, 0) AS Mebleg,
                    ISNULL(q.endirim, 0) AS Endirim,
                    ISNULL(q.yekunmebleg, 0) AS YekunMebleg,
                    ISNULL(q.nagdodeme, 0) AS NagdOdeme,
                    ISNULL(q.kreditodeme, 0) AS KartOdeme,
                    ISNULL(q.bonusodeme, 0) AS BonusOdeme,
                    ISNULL(q.odendi, 0) AS Odendi,
                    ISNULL(q.qaytarildi, 0) AS Qaytarildi,
                    ISNULL(d.CesidSayi, 0) AS CesidSayi,
                    ISNULL(d.MiqdarSayi, 0) AS MiqdarSayi,
                    ISNULL(q.qeydler, '') AS Qeydler,
                    ISNULL(q.idqaimetip, 0) AS IdQaimetip
                FROM dbo.Qaimeler q
                LEFT JOIN dbo.cariler c ON c.id = q.idcari
                LEFT JOIN dbo.kassalar k ON k.id = q.idkassa
                OUTER APPLY (
                    SELECT
                        COUNT(*) AS CesidSayi,
                        SUM(ISNULL(mh.miqdar, 0)) AS MiqdarSayi
                    FROM dbo.malhereket mh
                    WHERE mh.idqaime = q.id
                      AND mh.idqaimetipi = q.idqaimetip
                ) d
                WHERE q.idqaimetip IN @InvoiceTypes
                  AND q.saat >= @StartDate
                  AND q.saat < @EndDate
                ORDER BY q.saat DESC, q.id DESC;
            ", new { InvoiceTypes = invoiceTypes, StartDate = start, EndDate = end });

            return Ok(rows.ToList());
        }

        /// <summary>
        /// The paged form of the operations list. It adds free-text search and returns totals for
        /// the whole filtered set next to one page of rows.
        /// </summary>
        [HttpGet("emeliyyatlar-sehife")]
        public async Task<IActionResult> GetEmeliyyatlarSehife(
            [FromRoute] string database,
            DateTime? startDate = null,
            DateTime? endDate = null,
            string? kind = null,
            int page = 1,
            int pageSize = 100,
            string? search = null)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            var start = (startDate ?? DateTime.Today).Date;
            var endExclusive = (endDate ?? start).Date.AddDays(1);
            // The page is at least 1, and the page size is forced into 20–200. For example, page 3
            // with pageSize 500 becomes a size of 200 and an offset of 400, and pageSize 5 becomes
            // 20.
            var safePage = Math.Max(1, page);
            var safePageSize = Math.Clamp(pageSize, 20, 200);
            var offset = (safePage - 1) * safePageSize;
            var invoiceTypes = ResolveOperationInvoiceTypes(kind);
            // The search is trimmed and cut to 100 characters. An empty result disables the search
            // filter in both SQL statements.
            var normalizedSearch = Clean(search, 100);

            using var connection = _connectionFactory.CreateConnection(database);
            // Two result sets in one round trip. The first is the summary over every matching
            // invoice. The second is one page of the same filter. Both WHERE clauses must stay
            // identical, or the totals and the pages will disagree. Line counts are computed only
            // for the paged rows, after OFFSET/FETCH. TotalDebt adds only the positive part of
            // yekunmebleg minus odendi per invoice. The command gives up after 20 seconds or when
            // the client aborts the request.
            using var grid = await connection.QueryMultipleAsync(new CommandDefinition(@"
                SELECT
                    COUNT_BIG(*) AS TotalCount,
                    CAST(ISNULL(SUM(ISNULL(q.yekunmebleg, 0)), 0) AS decimal(18, 2)) AS TotalAmount,
                    CAST(ISNULL(SUM(ISNULL(q.odendi, 0)), 0) AS decimal(18, 2)) AS TotalPaid,
                    CAST(ISNULL(SUM(CASE
                        WHEN ISNULL(q.yekunmebleg, 0) > ISNULL(q.odendi, 0)
                        THEN ISNULL(q.yekunmebleg, 0) - ISNULL(q.odendi, 0)
                        ELSE 0
                    END), 0) AS decimal(18, 2)) AS TotalDebt
                FROM dbo.Qaimeler q
                LEFT JOIN dbo.cariler c ON c.id = q.idcari
                LEFT JOIN dbo.kassalar k ON k.id = q.idkassa
                WHERE q.idqaimetip IN @InvoiceTypes
                  AND q.saat >= @StartDate
                  AND q.saat < @EndDateExclusive
                  AND (
                      @Search = ''
                      OR ISNULL(q.nomre, '') LIKE '%' + @Search + '%'
                      OR ISNULL(c.cariad, '') LIKE '%' + @Search + '%'
                      OR ISNULL(k.kassaad, '') LIKE '%' + @Search + '%'
                      OR ISNULL(q.qeydler, '') LIKE '%' + @Search + '%'
                  );

                ;WITH PagedInvoices AS
                (
                    SELECT
                        q.id,
                        q.nomre,
                        q.saat AS TarixSaat,
                        q.idcari,
                        ISNULL(c.cariad, '') AS CariHesab,
                        q.idkassa,
                        ISNULL(k.kassaad, '') AS Kassa,
                        ISNULL(q.mebleg, 0) AS Mebleg,
                        ISNULL(q.endirim, 0) AS Endirim,
                        ISNULL(q.yekunmebleg, 0) AS YekunMebleg,
                        ISNULL(q.nagdodeme, 0) AS NagdOdeme,
                        ISNULL(q.kreditodeme, 0) AS KartOdeme,
                        ISNULL(q.bonusodeme, 0) AS BonusOdeme,
                        ISNULL(q.odendi, 0) AS Odendi,
                        ISNULL(q.qaytarildi, 0) AS Qaytarildi,
                        ISNULL(q.qeydler, '') AS Qeydler,
                        ISNULL(q.idqaimetip, 0) AS IdQaimetip
                    FROM dbo.Qaimeler q
                    LEFT JOIN dbo.cariler c ON c.id = q.idcari
                    LEFT JOIN dbo.kassalar k ON k.id = q.idkassa
                    WHERE q.idqaimetip IN @InvoiceTypes
                      AND q.saat >= @StartDate
                      AND q.saat < @EndDateExclusive
                      AND (
                          @Search = ''
                          OR ISNULL(q.nomre, '') LIKE '%' + @Search + '%'
                          OR ISNULL(c.cariad, '') LIKE '%' + @Search + '%'
                          OR ISNULL(k.kassaad, '') LIKE '%' + @Search + '%'
                          OR ISNULL(q.qeydler, '') LIKE '%' + @Search + '%'
                      )
                    ORDER BY q.saat DESC, q.id DESC
                    OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY
                )
                SELECT
                    p.*,
                    ISNULL(d.CesidSayi, 0) AS CesidSayi,
                    ISNULL(d.MiqdarSayi, 0) AS MiqdarSayi
                FROM PagedInvoices p
                OUTER APPLY
                (
                    SELECT
                        COUNT(*) AS CesidSayi,
                        SUM(ISNULL(mh.miqdar, 0)) AS MiqdarSayi
                    FROM dbo.malhereket mh
                    WHERE mh.idqaime = p.id
                      AND mh.idqaimetipi = p.IdQaimetip
                ) d
                ORDER BY p.TarixSaat DESC, p.id DESC;
            ", new
            {
                InvoiceTypes = invoiceTypes,
                StartDate = start,
                EndDateExclusive = endExclusive,
                Search = normalizedSearch,
                Offset = offset,
                PageSize = safePageSize
            }, commandTimeout: 20, cancellationToken: HttpContext.RequestAborted));

            // The results must be read in the order the SQL returns them: the single summary row
            // first, then the page rows.
            var summary = await grid.ReadSingleAsync<SaleOperationPageSummary>();
            var rows = (await grid.ReadAsync<SaleOperationPageRow>()).ToList();

            // HasMore compares the rows seen so far with the total. For example, an offset of 400
            // plus 200 rows against a total of 650 gives true, and the next page returns the last
            // 50. The offset is cast to long to match the long TotalCount.
            return Ok(new
            {
                Page = safePage,
                PageSize = safePageSize,
                TotalCount = summary.TotalCount,
                TotalAmount = summary.TotalAmount,
                TotalPaid = summary.TotalPaid,
                TotalDebt = summary.TotalDebt,
                HasMore = (long)offset + rows.Count < summary.TotalCount,
                Items = rows
            });
        }

        /// <summary>
        /// Returns one invoice summary row of any of the four handled types. It uses the same
        /// columns as the paged list, and returns 404 when the id does not exist or has another
        /// type.
        /// </summary>
        [HttpGet("emeliyyat/{invoiceId:int}")]
        public async Task<IActionResult> GetEmeliyyat([FromRoute] string database, [FromRoute] int invoiceId)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (invoiceId <= 0)
            {
                return BadRequest("Qaimə seçilməyib.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var row = await connection.QuerySingleOrDefaultAsync<SaleOperationPageRow>(@"
SELECT TOP (1)
    q.id,
    q.nomre,
    q.saat AS TarixSaat,
    q.idcari,
    ISNULL(c.cariad, '') AS CariHesab,
    q.idkassa,
    ISNULL(k.kassaad, '') AS Kassa,
    ISNULL(q.mebleg, 0) AS Mebleg,
    ISNULL(q.endirim, 0) AS Endirim,
    ISNULL(q.yekunmebleg, 0) AS YekunMebleg,
    ISNULL(q.nagdodeme, 0) AS NagdOdeme,
    ISNULL(q.kreditodeme, 0) AS KartOdeme,
    ISNULL(q.bonusodeme, 0) AS BonusOdeme,
    ISNULL(q.odendi, 0) AS Odendi,
    ISNULL(q.qaytarildi, 0) AS Qaytarildi,
    ISNULL(q.qeydler, '') AS Qeydler,
    ISNULL(q.idqaimetip, 0) AS IdQaimetip,
    ISNULL(details.CesidSayi, 0) AS CesidSayi,
    ISNULL(details.MiqdarSayi, 0) AS MiqdarSayi
FROM dbo.Qaimeler q
LEFT JOIN dbo.cariler c ON c.id = q.idcari
LEFT JOIN dbo.kassalar k ON k.id = q.idkassa
OUTER APPLY
(
    SELECT
        COUNT(*) AS CesidSayi,
        SUM(ISNULL(mh.miqdar, 0)) AS MiqdarSayi
    FROM dbo.malhereket mh
    WHERE mh.idqaime = q.id
      AND mh.idqaimetipi = q.idqaimetip
) details
WHERE q.id = @InvoiceId
  AND q.idqaimetip IN @InvoiceTypes;",
                new
                {
                    InvoiceId = invoiceId,
                    InvoiceTypes = new[]
                    {
                        PurchaseInvoiceType,
                        PurchaseReturnInvoiceType,
                        SaleInvoiceType,
                        ReturnInvoiceType
                    }
                });

            return row is null ? NotFound("Qaimə tapılmadı.") : Ok(row);
        }

        /// <summary>
        /// Returns the lines of one invoice of the four handled types, with each product name and
        /// barcode taken from the line if set and from the product otherwise.
        /// </summary>
        [HttpGet("detallar")]
        public async Task<IActionResult> GetDetallar([FromRoute] string database, int idQaime)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (idQaime <= 0)
            {
                return BadRequest("Satış id tələb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // The subquery resolves the invoice's own type, so that lines are matched on both id
            // and type. If the invoice does not exist or has another type, the subquery yields
            // NULL, no line matches, and the response is an empty list rather than 404.
            // SetirToplam falls back to quantity times price when the stored line total is null.
            var rows = await connection.QueryAsync<dynamic>(@"
                SELECT
                    mh.id,
                    mh.idmal AS IdMal,
                    COALESCE(NULLIF(mh.mehsulad, ''), m.mehsul, '') AS Mehsul,
                    COALESCE(NULLIF(mh.barkod, ''), m.barkod, '') AS Barkod,
                    ISNULL(mh.miqdar, 0) AS Miqdar,
                    ISNULL(mh.qiymet, 0) AS Qiymet,
                    ISNULL(mh.endirimfaiz, 0) AS EndirimFaiz,
                    ISNULL(mh.endirimmebleg, 0) AS EndirimMebleg,
                    ISNULL(mh.setirtoplam, ISNULL(mh.miqdar, 0) * ISNULL(mh.qiymet, 0)) AS SetirToplam,
                    ISNULL(mh.idsatici, 0) AS IdSatici,
                    ISNULL(mh.satici, '') AS Satici
                FROM dbo.malhereket mh
                LEFT JOIN dbo.mehsul m ON m.id = mh.idmal
                WHERE mh.idqaime = @IdQaime
                  AND mh.idqaimetipi = (
                      SELECT TOP (1) idqaimetip
                      FROM dbo.Qaimeler
                      WHERE id = @IdQaime
                        AND idqaimetip IN @InvoiceTypes
                  )
                ORDER BY mh.id;
            ", new
            {
                IdQaime = idQaime,
                InvoiceTypes = new[]
                {
                    PurchaseInvoiceType,
                    PurchaseReturnInvoiceType,
                    SaleInvoiceType,
                    ReturnInvoiceType
                }
            });

            return Ok(rows.ToList());
        }

        /// <summary>
        /// Loads a purchase or purchase-return invoice in the shape the editor needs: a header plus
        /// lines that combine the product data with the values stored on each line. Other invoice
        /// types return 404.
        /// </summary>
        [HttpGet("satis/{invoiceId:int}/redakte")]
        public async Task<IActionResult> GetEditablePurchaseInvoice(
            [FromRoute] string database,
            [FromRoute] int invoiceId)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (invoiceId <= 0)
            {
                return BadRequest("Qaimə seçilməyib.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var header = await connection.QuerySingleOrDefaultAsync(@"
SELECT TOP (1)
    q.id AS Id,
    q.idqaimetip AS IdQaimetip,
    q.idcari AS IdCari,
    q.idkassa AS IdKassa,
    q.idambar AS IdAmbar,
    q.idistifadeci AS IdIstifadeci,
    ISNULL(q.saat, GETDATE()) AS Tarix,
    ISNULL(q.nomre, '') AS Nomre,
    ISNULL(q.qeydler, '') AS Qeydler
FROM dbo.Qaimeler q
WHERE q.id = @InvoiceId
  AND q.idqaimetip IN (@PurchaseType, @PurchaseReturnType);",
                new
                {
                    InvoiceId = invoiceId,
                    PurchaseType = PurchaseInvoiceType,
                    PurchaseReturnType = PurchaseReturnInvoiceType
                });
            if (header is null)
            {
                return NotFound("Alış və ya alış qaytarma qaiməsi tapılmadı.");
            }

            // The inner join to mehsul leaves out lines whose product row no longer exists. Each
            // line carries IdMalHereket, which the client sends back so that SaveInvoice can
            // update that row instead of inserting a new one. SatisQiymeti falls back to the
            // product's sale price when the line has none.
            var lines = await connection.QueryAsync<dynamic>(@"
SELECT
    mh.id AS IdMalHereket,
    m.id AS Id,
    ISNULL(m.mehsul, '') AS Mehsul,
    ISNULL(m.barkod, '') AS Barkod,
    ISNULL(m.kod, '') AS Kod,
    ISNULL(m.aqiymet, 0) AS Aqiymet,
    ISNULL(m.sqiymet, 0) AS Sqiymet,
    ISNULL(m.perakendeqiymet, 0) AS Perakendeqiymet,
    ISNULL(m.edv, 0) AS Edv,
    ISNULL(m.idolcu, 1) AS Idolcu,
    ISNULL(m.icsay, 1) AS Icsay,
    ISNULL(m.sqiymet2, 0) AS Sqiymet2,
    ISNULL(m.qalan, 0) AS Qaliq,
    ISNULL(m.aktiv, 1) AS Aktiv,
    CAST(0 AS bit) AS HasPhoto,
    ISNULL(mh.miqdar, 0) AS Miqdar,
    ISNULL(mh.qiymet, 0) AS Qiymet,
    ISNULL(mh.satisqiymeti, ISNULL(m.sqiymet, 0)) AS SatisQiymeti,
    ISNULL(mh.endirimfaiz, 0) AS EndirimFaiz,
    ISNULL(mh.idsatici, 0) AS IdSatici,
    ISNULL(mh.satici, '') AS Satici
FROM dbo.malhereket mh
INNER JOIN dbo.mehsul m ON m.id = mh.idmal
WHERE mh.idqaime = @InvoiceId
  AND mh.idqaimetipi IN (@PurchaseType, @PurchaseReturnType)
ORDER BY mh.id;",
                new
                {
                    InvoiceId = invoiceId,
                    PurchaseType = PurchaseInvoiceType,
                    PurchaseReturnType = PurchaseReturnInvoiceType
                });

            return Ok(new
            {
                Header = header,
                Lines = lines.ToList()
            });
        }

        /// <summary>
        /// Creates a new invoice. A null editing id makes SaveInvoice insert a header and, when
        /// ClientRequestId is given, enforce one invoice per request token.
        /// </summary>
        [HttpPost("satis")]
        public Task<IActionResult> CreateSatis([FromRoute] string database, [FromBody] CreateSatisRequest request)
            => SaveInvoice(database, request, null);

        /// <summary>
        /// Updates an existing invoice. SaveInvoice only finds purchase and purchase-return headers
        /// for editing, so other types return 404.
        /// </summary>
        [HttpPut("satis/{invoiceId:int}")]
        public Task<IActionResult> UpdatePurchaseInvoice(
            [FromRoute] string database,
            [FromRoute] int invoiceId,
            [FromBody] CreateSatisRequest request)
            => SaveInvoice(database, request, invoiceId);

        /// <summary>
        /// Saves a new invoice or rewrites an edited one inside a single transaction. The order
        /// matters: locks and the duplicate-token check come first, then reference and product
        /// checks, then line pricing, campaign pricing and the stock guard, then the header write,
        /// line reconciliation and movement writes, and finally consistency counts before commit.
        /// Any exception rolls the whole transaction back and is rethrown.
        /// </summary>
        private async Task<IActionResult> SaveInvoice(
            string database,
            CreateSatisRequest request,
            int? editingInvoiceId)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            var validation = ValidateRequest(request);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            // The same resolved type is used for every later decision. A request without
            // IdQaimetip is saved as a sale (type 5).
            var invoiceType = ResolveInvoiceType(request.IdQaimetip);
            // Purchase types record no cash register: the id stays 0 and the kassalar existence
            // check is skipped.
            var requiresCashRegister = !IsPurchaseInvoice(invoiceType);

            using var connection = _connectionFactory.CreateConnection(database);
            // The connection is opened explicitly because BeginTransaction needs an open
            // connection, and every later command is passed this transaction.
            connection.Open();
            using var transaction = connection.BeginTransaction();

            try
            {
                EditableInvoiceRow? editingInvoice = null;
                if (editingInvoiceId.HasValue)
                {
                    if (editingInvoiceId.Value <= 0)
                    {
                        return BadRequest("Redaktə ediləcək qaimə seçilməyib.");
                    }

                    // An exclusive application lock named after the invoice id makes concurrent
                    // edits of the same invoice wait for each other, for up to 10 seconds. The
                    // lock owner is the transaction, so the lock is released at commit or
                    // rollback. sp_getapplock returns a negative code when the lock is not
                    // granted, and that is turned into a TimeoutException.
                    var editLockResult = await connection.ExecuteScalarAsync<int>(@"
DECLARE @Result int;
EXEC @Result = sys.sp_getapplock
    @Resource = @Resource,
    @LockMode = 'Exclusive',
    @LockOwner = 'Transaction',
    @LockTimeout = 10000;
SELECT @Result;",
                        new { Resource = $"mobile-invoice-edit:{editingInvoiceId.Value}" },
                        transaction);
                    if (editLockResult < 0)
                    {
                        throw new TimeoutException("Qaimə redaktə üçün kilidlənmədi. Yenidən yoxlayın.");
                    }

                    // UPDLOCK with HOLDLOCK keeps the header row locked until the transaction
                    // ends. The filter limits editing to purchase and purchase-return invoices, so
                    // editing any other type reaches the 404 below.
                    editingInvoice = await connection.QuerySingleOrDefaultAsync<EditableInvoiceRow>(@"
SELECT TOP (1)
    id AS Id,
    idqaimetip AS InvoiceType,
    idcari AS CustomerId,
    idkassa AS CashRegisterId,
    idambar AS WarehouseId,
    ISNULL(nomre, '') AS DocumentNo,
    ISNULL(saat, GETDATE()) AS OperationDate
FROM dbo.Qaimeler WITH (UPDLOCK, HOLDLOCK)
WHERE id = @InvoiceId
  AND idqaimetip IN (@PurchaseType, @PurchaseReturnType);",
                        new
                        {
                            InvoiceId = editingInvoiceId.Value,
                            PurchaseType = PurchaseInvoiceType,
                            PurchaseReturnType = PurchaseReturnInvoiceType
                        },
                        transaction);
                    if (editingInvoice is null)
                    {
                        return NotFound("Alış və ya alış qaytarma qaiməsi tapılmadı.");
                    }

                    // The type sent with an edit must equal the stored type. For example, a
                    // purchase cannot be turned into a purchase return by editing it, because
                    // stock direction and numbering depend on the type.
                    var editingInvoiceType = ResolveInvoiceType(request.IdQaimetip);
                    if (editingInvoiceType != editingInvoice.InvoiceType)
                    {
                        return BadRequest("Qaimə tipi redaktə zamanı dəyişdirilə bilməz.");
                    }
                }

                string? requestToken;
                try
                {
                    // Request tokens only apply to new invoices. Edits are identified by the
                    // invoice id, so the token is ignored. An invalid token length ends in 400
                    // after an explicit rollback.
                    requestToken = editingInvoice is null
                        ? NormalizeRequestToken(request.ClientRequestId)
                        : null;
                }
                catch (ArgumentException ex)
                {
                    transaction.Rollback();
                    return BadRequest(ex.Message);
                }
                if (requestToken is not null)
                {
                    // A second application lock, keyed by the token, serializes two submissions of
                    // the same request. The second one waits and then finds the invoice the first
                    // one committed, instead of creating a duplicate.
                    var duplicateLockResult = await connection.ExecuteScalarAsync<int>(@"
DECLARE @Result int;
EXEC @Result = sys.sp_getapplock
    @Resource = @Resource,
    @LockMode = 'Exclusive',
    @LockOwner = 'Transaction',
    @LockTimeout = 10000;
SELECT @Result;",
                        new { Resource = $"mobile-invoice:{requestToken}" },
                        transaction);
                    if (duplicateLockResult < 0)
                    {
                        throw new TimeoutException("Qaimə yoxlaması tamamlanmadı. Yenidən yoxlayın.");
                    }

                    // The normalized token is stored in qaimeno when an invoice is inserted, so an
                    // existing row with the same qaimeno and one of the four types means that this
                    // request was already saved.
                    var existing = await connection.QuerySingleOrDefaultAsync<ExistingInvoiceRow>(@"
SELECT TOP (1)
    id AS Id,
    idqaimetip AS InvoiceType,
    idcari AS CustomerId,
    ISNULL(nomre, '') AS DocumentNo,
    ISNULL(yekunmebleg, 0) AS Total,
    ISNULL(odendi, 0) AS Paid
FROM dbo.Qaimeler WITH (UPDLOCK, HOLDLOCK)
WHERE qaimeno = @RequestToken
  AND idqaimetip IN @InvoiceTypes;",
                        new
                        {
                            RequestToken = requestToken,
                            InvoiceTypes = new[]
                            {
                                PurchaseInvoiceType,
                                PurchaseReturnInvoiceType,
                                SaleInvoiceType,
                                ReturnInvoiceType
                            }
                        },
                        transaction);

                    if (existing is not null)
                    {
                        var expectedType = ResolveInvoiceType(request.IdQaimetip);
                        // A reused token only counts as the same request if the type and the
                        // customer match. Otherwise the token belongs to another invoice, and the
                        // exception rolls back and surfaces to the caller.
                        if (existing.InvoiceType != expectedType || existing.CustomerId != request.IdCari)
                        {
                            throw new InvalidOperationException("Sorğu açarı başqa qaiməyə aiddir.");
                        }

                        // A repeat of a saved request commits the read-only transaction, which
                        // releases the lock, and echoes the stored invoice with TekrarSorğu =
                        // true, so the client can treat the retry as a success.
                        transaction.Commit();
                        return Ok(new
                        {
                            Id = existing.Id,
                            Nomre = existing.DocumentNo,
                            YekunMebleg = existing.Total,
                            Odendi = existing.Paid,
                            Qaliq = Round(existing.Total - existing.Paid),
                            Mesaj = SuccessMessage(existing.InvoiceType),
                            TekrarSorğu = true
                        });
                    }
                }

                // For sale types, a missing or non-positive IdKassa falls back to the cash
                // register with the lowest id. If kassalar is empty, that query returns 0 and the
                // existence check below fails.
                var cashRegisterId = requiresCashRegister ? request.IdKassa ?? 0 : 0;
                if (requiresCashRegister && cashRegisterId <= 0)
                {
                    cashRegisterId = await connection.ExecuteScalarAsync<int>(
                        "SELECT TOP (1) id FROM dbo.kassalar ORDER BY id;",
                        transaction: transaction);
                }

                var userId = await OperationUserResolver.ResolveAsync(
                    connection,
                    transaction,
                    request.IdIstifadeci);
                var warehouseId = request.IdAmbar ?? 0;
                // A requested warehouse of 0 or less selects the lowest-id warehouse. A positive
                // id is used only if it exists. Otherwise the scalar query finds no row, Dapper
                // returns 0, and the existence check rejects the request.
                var resolvedWarehouseId = await connection.ExecuteScalarAsync<int>(@"
                    SELECT TOP (1) id
                    FROM dbo.ambarlar
                    WHERE @RequestedId <= 0 OR id = @RequestedId
                    ORDER BY id;
                ",
                    new { RequestedId = warehouseId },
                    transaction);

                // Checks the customer, the user, the warehouse and, for sale types only, the cash
                // register in one round trip. The result is 1 only when all required rows exist.
                var exists = await connection.ExecuteScalarAsync<int>(@"
                    SELECT
                        CASE WHEN EXISTS (SELECT 1 FROM dbo.cariler WHERE id = @IdCari)
                        AND (@RequiresCashRegister = 0 OR EXISTS (SELECT 1 FROM dbo.kassalar WHERE id = @IdKassa))
                        AND EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = @IdIstifadeci)
                        AND EXISTS (SELECT 1 FROM dbo.ambarlar WHERE id = @IdAmbar)
                        THEN 1 ELSE 0 END;
                ",
                    new
                    {
                        IdCari = request.IdCari,
                        IdKassa = cashRegisterId,
                        RequiresCashRegister = requiresCashRegister,
                        IdIstifadeci = userId,
                        IdAmbar = resolvedWarehouseId
                    },
                    transaction);

                if (exists != 1)
                {
                    transaction.Rollback();
                    return BadRequest(requiresCashRegister
                        ? "Cari hesab, kassa, anbar və ya istifadəçi tapılmadı."
                        : "Cari hesab, anbar və ya istifadəçi tapılmadı.");
                }

                // Products are loaded once for the distinct ids. Each request item is then checked
                // against this dictionary, so a repeated product id is validated every time it
                // appears.
                var productIds = request.Items.Select(x => x.IdMal).Distinct().ToArray();
                var productRows = await connection.QueryAsync<SatisProductRow>(@"
                    SELECT
                        id,
                        ISNULL(mehsul, '') AS Mehsul,
                        ISNULL(barkod, '') AS Barkod,
                        ISNULL(kod, '') AS Kod,
                        ISNULL(aqiymet, 0) AS Aqiymet,
                        ISNULL(sqiymet, 0) AS Sqiymet,
                        ISNULL(perakendeqiymet, 0) AS Perakendeqiymet,
                        ISNULL(edv, 0) AS Edv,
                        ISNULL(idolcu, 1) AS Idolcu,
                        ISNULL(icsay, 1) AS Icsay,
                        ISNULL(sqiymet2, 0) AS Sqiymet2,
                        ISNULL(qalan, 0) AS Qaliq,
                        ISNULL(aktiv, 1) AS Aktiv
                    FROM dbo.mehsul
                    WHERE id IN @ProductIds;
                ",
                    new { ProductIds = productIds },
                    transaction);
                var products = productRows.ToDictionary(x => x.Id);

                foreach (var item in request.Items)
                {
                    if (!products.TryGetValue(item.IdMal, out var row))
                    {
                        transaction.Rollback();
                        return BadRequest($"Məhsul tapılmadı: {item.IdMal}");
                    }

                    if (!row.Aktiv)
                    {
                        transaction.Rollback();
                        return BadRequest($"{row.Mehsul} əməliyyat üçün aktiv deyil.");
                    }
                }

                // Seller ids are honoured only for sale types. For purchases they are dropped here
                // and ignored by BuildLines when it groups lines.
                var allowSeller = IsSaleInvoice(invoiceType);
                var sellerIds = allowSeller
                    ? request.Items.Where(x => (x.IdSatici ?? 0) > 0).Select(x => x.IdSatici!.Value).Distinct().ToArray()
                    : Array.Empty<int>();
                // LoadSellersAsync returns only active sellers that exist, so a count lower than
                // the number of distinct requested ids means at least one id is unknown or
                // inactive. When the saticilar table is missing, any requested seller fails this
                // check.
                var sellers = await LoadSellersAsync(connection, sellerIds, transaction);
                if (sellers.Count != sellerIds.Length)
                {
                    transaction.Rollback();
                    return BadRequest("Seçilmiş satıcılardan biri tapılmadı və ya aktiv deyil.");
                }

                // The last argument lets purchase invoices (type 1 only) store the client's sale
                // price on each line. All other types take the product's current sale price.
                var lines = BuildLines(
                    request.Items,
                    products,
                    sellers,
                    allowSeller,
                    invoiceType == PurchaseInvoiceType);

                // Lines are numbered from 1 in list order. ApplyCampaignCalculation depends on
                // that numbering, and on the response repeating each product and quantity, to
                // match results back to lines.
                if (invoiceType == SaleInvoiceType && request.CampaignsChecked)
                {
                    var campaignCalculation = await _salesCampaignService.CalculateAsync(
                        connection,
                        transaction,
                        lines.Select((line, index) => new CalculateSalesCampaignLineRequest
                        {
                            LineNo = index + 1,
                            ProductId = line.IdMal,
                            Quantity = line.Miqdar,
                            UnitPrice = line.Qiymet,
                            ManualDiscountPercent = line.EndirimFaiz
                        }).ToArray());

                    ApplyCampaignCalculation(lines, campaignCalculation);
                }

                // The out-of-stock guard runs only for type 5 and only when the Ayar setting is
                // on. Sale returns and purchases are never blocked.
                var blockOutOfStockSales = invoiceType == SaleInvoiceType
                                           && await LoadBlockOutOfStockAsync(connection, transaction);
                if (blockOutOfStockSales)
                {
                    // The stock rows stay locked (UPDLOCK, HOLDLOCK) until commit, so concurrent
                    // sales of the same products wait here instead of both passing the check on
                    // the same remaining quantity.
                    var stockRows = await connection.QueryAsync<StockGuardRow>(@"
SELECT id AS ProductId, ISNULL(mehsul, '') AS ProductName,
       ISNULL(barkod, '') AS Barcode, ISNULL(qalan, 0) AS RemainingQuantity
FROM dbo.mehsul WITH (UPDLOCK, HOLDLOCK)
WHERE id IN @ProductIds;",
                        new { ProductIds = productIds },
                        transaction);
                    var stock = stockRows.ToDictionary(item => item.ProductId);

                    foreach (var line in lines)
                    {
                        if (!stock.TryGetValue(line.IdMal, out var row))
                        {
                            transaction.Rollback();
                            return BadRequest($"Məhsul qalığı yoxlanılmadı: {line.Mehsul}");
                        }

                        // Items whose barcode is seven characters long and starts with "27" skip
                        // both stock checks.
                        if (!IsScaleBarcode(row.Barcode))
                        {
                            if (row.RemainingQuantity <= 0)
                            {
                                transaction.Rollback();
                                return BadRequest($"{row.ProductName} məhsulunun qalığı bitib. Satışa icazə verilmir.");
                            }

                            // Quantities are summed across all lines of the product, because
                            // BuildLines can split one product into several lines, one per seller.
                            // For example, with 5 remaining and two lines of 3, the request asks
                            // for 6 and is rejected.
                            var requestedQuantity = lines
                                .Where(x => x.IdMal == line.IdMal)
                                .Sum(x => x.Miqdar);
                            if (requestedQuantity > row.RemainingQuantity)
                            {
                                transaction.Rollback();
                                return BadRequest(
                                    $"{row.ProductName} üçün maksimum {row.RemainingQuantity:0.####} ədəd satıla bilər.");
                            }
                        }
                    }
                }

                // Header totals are sums of the rounded line values, rounded again. VatAmount is
                // always 0 from BuildLines, so the stored VAT total is 0.
                var totalAmount = Round(lines.Sum(x => x.LineTotal));
                var discountAmount = Round(lines.Sum(x => x.DiscountAmount));
                var vatAmount = Round(lines.Sum(x => x.VatAmount));
                var payableAmount = Round(lines.Sum(x => x.PayableTotal));
                // Purchases record no payments: cash, card and bonus are forced to 0, so
                // paidAmount is 0 and the payment type resolves to 5.
                var cashAmount = Round(IsPurchaseInvoice(invoiceType) ? 0 : request.NagdOdeme ?? 0);
                var cardAmount = Round(IsPurchaseInvoice(invoiceType) ? 0 : request.KartOdeme ?? 0);
                var bonusAmount = Round(IsPurchaseInvoice(invoiceType) ? 0 : request.BonusOdeme ?? 0);
                var paidAmount = Round(cashAmount + cardAmount + bonusAmount);

                // Overpayment is rejected for every type. A partial or zero payment is allowed,
                // except for the customer id 1 on sale types, which must pay exactly the payable
                // amount.
                if (paidAmount > payableAmount)
                {
                    transaction.Rollback();
                    return BadRequest("Ödəniş yekun məbləğdən böyük ola bilməz.");
                }

                if (IsSaleInvoice(invoiceType) &&
                    request.IdCari == RetailCustomerId &&
                    paidAmount != payableAmount)
                {
                    transaction.Rollback();
                    return BadRequest("Pərakəndə müştəri üçün satış tam ödənilməlidir.");
                }

                // Maps the three payment amounts to the code stored in idodenistip. See
                // ResolvePaymentType for the cases.
                var paymentType = ResolvePaymentType(cashAmount, cardAmount, bonusAmount, paidAmount);
                // An explicit date in the request wins. An edit without a date keeps the invoice's
                // stored date, and a new invoice without a date uses the local current time.
                var operationDate = request.Tarix ?? editingInvoice?.OperationDate ?? DateTime.Now;
                // An edit keeps its document number. Only new invoices consume a number from the
                // Ayar counters, inside this transaction, so a rollback also undoes the counter
                // increment.
                var documentNo = editingInvoice?.DocumentNo
                                 ?? await CreateDocumentNo(connection, transaction, invoiceType);
                var note = Clean(request.Qeydler, 250);

                int invoiceId;
                if (editingInvoice is null)
                {
                    // Inserts the header and returns its new id through SCOPE_IDENTITY. The
                    // request token goes into qaimeno, which is where the duplicate check above
                    // looks for it. It is NULL when the client sent no ClientRequestId.
                    invoiceId = await connection.ExecuteScalarAsync<int>(@"
                    INSERT INTO dbo.Qaimeler
                    (
                        idqaimetip,
                        idqaime,
                        idcari,
                        idemekdas,
                        idistifadeci,
                        idkassa,
                        idkart,
                        idbonustip,
                        idodenistip,
                        idambar,
                        tarix1,
                        tarix2,
                        saat,
                        nomre,
                        mebleg,
                        endirim,
                        endirimfaiz,
                        edvtoplam,
                        yekunmebleg,
                        odendi,
                        qaytarildi,
                        nagdodeme,
                        kreditodeme,
                        bonusodeme,
                        qeydler,
                        barkod,
                        qaimeno
                    )
                    VALUES
                    (
                        @Idqaimetip,
                        0,
                        @IdCari,
                        0,
                        @IdIstifadeci,
                        @IdKassa,
                        0,
                        0,
                        @Idodenistip,
                        @IdAmbar,
                        CONVERT(date, @Tarix),
                        CONVERT(date, @Tarix),
                        @Tarix,
                        @Nomre,
                        @Mebleg,
                        @Endirim,
                        0,
                        @EdvToplam,
                        @YekunMebleg,
                        @Odendi,
                        0,
                        @NagdOdeme,
                        @KartOdeme,
                        @BonusOdeme,
                        @Qeydler,
                        '',
                        @RequestToken
                    );

                    SELECT CONVERT(int, SCOPE_IDENTITY());
                ",
                        new
                        {
                            Idqaimetip = invoiceType,
                            IdCari = request.IdCari,
                            IdIstifadeci = userId,
                            IdKassa = cashRegisterId,
                            Idodenistip = paymentType,
                            IdAmbar = resolvedWarehouseId,
                            Tarix = operationDate,
                            Nomre = documentNo,
                            Mebleg = totalAmount,
                            Endirim = discountAmount,
                            EdvToplam = vatAmount,
                            YekunMebleg = payableAmount,
                            Odendi = paidAmount,
                            NagdOdeme = cashAmount,
                            KartOdeme = cardAmount,
                            BonusOdeme = bonusAmount,
                            Qeydler = note,
                            RequestToken = requestToken
                        },
                        transaction: transaction);
                }
                else
                {
                    invoiceId = editingInvoice.Id;
                    // The update rewrites every amount and reference on the header but leaves the
                    // type, the number and qaimeno as they are. The WHERE clause includes the
                    // type, so a row whose type no longer matches is not touched, and the count
                    // check below turns that into an exception.
                    var headerUpdated = await connection.ExecuteAsync(@"
UPDATE dbo.Qaimeler
SET idcari = @IdCari,
    idistifadeci = @IdIstifadeci,
    idkassa = @IdKassa,
    idodenistip = @Idodenistip,
    idambar = @IdAmbar,
    tarix1 = CONVERT(date, @Tarix),
    tarix2 = CONVERT(date, @Tarix),
    saat = @Tarix,
    mebleg = @Mebleg,
    endirim = @Endirim,
    endirimfaiz = 0,
    edvtoplam = @EdvToplam,
    yekunmebleg = @YekunMebleg,
    odendi = @Odendi,
    nagdodeme = @NagdOdeme,
    kreditodeme = @KartOdeme,
    bonusodeme = @BonusOdeme,
    qeydler = @Qeydler
WHERE id = @InvoiceId
  AND idqaimetip = @InvoiceType;",
                        new
                        {
                            InvoiceId = invoiceId,
                            InvoiceType = invoiceType,
                            IdCari = request.IdCari,
                            IdIstifadeci = userId,
                            IdKassa = cashRegisterId,
                            Idodenistip = paymentType,
                            IdAmbar = resolvedWarehouseId,
                            Tarix = operationDate,
                            Mebleg = totalAmount,
                            Endirim = discountAmount,
                            EdvToplam = vatAmount,
                            YekunMebleg = payableAmount,
                            Odendi = paidAmount,
                            NagdOdeme = cashAmount,
                            KartOdeme = cardAmount,
                            BonusOdeme = bonusAmount,
                            Qeydler = note
                        },
                        transaction);
                    if (headerUpdated != 1)
                    {
                        throw new InvalidOperationException("Qaimənin başlıq məlumatları yenilənmədi.");
                    }
                }

                var existingMovementIds = new HashSet<int>();
                if (editingInvoice is not null)
                {
                    // Loads and locks the line ids the invoice currently has. Lines the client
                    // still sends keep their ids, and all the others are deleted.
                    var loadedMovementIds = await connection.QueryAsync<int>(@"
SELECT id
FROM dbo.malhereket WITH (UPDLOCK, HOLDLOCK)
WHERE idqaime = @InvoiceId AND idqaimetipi = @InvoiceType;",
                        new { InvoiceId = invoiceId, InvoiceType = invoiceType },
                        transaction);
                    existingMovementIds = loadedMovementIds.ToHashSet();

                    var retainedIds = lines
                        .Where(line => line.IdMalHereket > 0)
                        .Select(line => line.IdMalHereket)
                        .ToArray();
                    // Each retained IdMalHereket must be unique and must belong to this invoice.
                    // Otherwise an edit could overwrite a line of another invoice, or two client
                    // lines could update the same row.
                    if (retainedIds.Length != retainedIds.Distinct().Count() ||
                        retainedIds.Any(id => !existingMovementIds.Contains(id)))
                    {
                        throw new InvalidOperationException("Qaimə sətrlərindən biri bu qaiməyə aid deyil.");
                    }

                    // For example, stored ids {10, 11, 12} with retained [10, 12] delete 11.
                    // Client lines without an id (0) become inserts in the loop below.
                    var removedIds = existingMovementIds.Except(retainedIds).ToArray();
                    if (removedIds.Length > 0)
                    {
                        await connection.ExecuteAsync(@"
DELETE FROM dbo.malhereket
WHERE idqaime = @InvoiceId
  AND idqaimetipi = @InvoiceType
  AND id IN @RemovedIds;",
                            new { InvoiceId = invoiceId, InvoiceType = invoiceType, RemovedIds = removedIds },
                            transaction);
                    }
                }

                foreach (var line in lines)
                {
                    // Decides, per line, whether the quantity and net price go to the incoming
                    // (giren) or the outgoing (cixan) columns. The type came through validation,
                    // so the default branch that throws is not reached.
                    var movement = ResolveStockMovement(invoiceType, line.Miqdar, line.NetPrice);
                    // One batch either updates the given line or inserts a new one, and returns
                    // the row id in both cases. An update that does not affect exactly one row
                    // raises SQL error 50021, which fails the whole save. The returned id is
                    // written back to the line, so new lines have real ids when campaign
                    // applications reference them.
                    line.IdMalHereket = await connection.ExecuteScalarAsync<int>(@"
                    DECLARE @ResolvedMovementId int;
                    IF @IdMalHereket > 0
                    BEGIN
                        UPDATE dbo.malhereket
                        SET idcari = @IdCari,
                            idambar = @IdAmbar,
                            idmal = @IdMal,
                            tarix1 = CONVERT(date, @Tarix),
                            tarix2 = CONVERT(date, @Tarix),
                            saat = @Tarix,
                            giren = @Giren,
                            cixan = @Cixan,
                            menfetqiymet = @MenfetQiymet,
                            girenqiymet = @GirenQiymet,
                            cixanqiymet = @CixanQiymet,
                            endrimsonracixanqiymet = @EndirimSonraCixanQiymet,
                            satisqiymeti = @SatisQiymeti,
                            endirimfaiz = @EndirimFaiz,
                            endirimmebleg = @EndirimMebleg,
                            edv = @Edv,
                            edvmebleg = @EdvMebleg,
                            idistifadeci = @IdIstifadeci,
                            barkod = @Barkod,
                            miqdar = @Miqdar,
                            qiymet = @Qiymet,
                            mehsulad = @MehsulAd,
                            nomre = @Nomre,
                            qeydler = @Qeydler,
                            idolcu = @IdOlcu,
                            setirtoplam = @SetirToplam,
                            icsay = @IcSay,
                            kod = @Kod,
                            sqiymet2 = @Sqiymet2,
                            idsatici = @IdSatici,
                            satici = @Satici
                        WHERE id = @IdMalHereket
                          AND idqaime = @IdQaime
                          AND idqaimetipi = @Idqaimetipi;

                        IF @@ROWCOUNT <> 1
                            THROW 50021, N'Qaimə sətri yenilənmədi.', 1;
                        SET @ResolvedMovementId = @IdMalHereket;
                    END
                    ELSE
                    BEGIN
                        INSERT INTO dbo.malhereket
                        (
                            idservis,
                            idqaime,
                            idqaimetipi,
                            idcari,
                            idambar,
                            idmal,
                            tarix1,
                            tarix2,
                            saat,
                            giren,
                            cixan,
                            menfetqiymet,
                            girenqiymet,
                            cixanqiymet,
                            endrimsonracixanqiymet,
                            satisqiymeti,
                            endirimfaiz,
                            endirimmebleg,
                            edv,
                            edvmebleg,
                            idistifadeci,
                            barkod,
                            miqdar,
                            qiymet,
                            mehsulad,
                            nomre,
                            qeydler,
                            idolcu,
                            setirtoplam,
                            icsay,
                            kod,
                            sqiymet2,
                            idsatici,
                            satici
                        )
                        VALUES
                        (
                            0,
                            @IdQaime,
                            @Idqaimetipi,
                            @IdCari,
                            @IdAmbar,
                            @IdMal,
                            CONVERT(date, @Tarix),
                            CONVERT(date, @Tarix),
                            @Tarix,
                            @Giren,
                            @Cixan,
                            @MenfetQiymet,
                            @GirenQiymet,
                            @CixanQiymet,
                            @EndirimSonraCixanQiymet,
                            @SatisQiymeti,
                            @EndirimFaiz,
                            @EndirimMebleg,
                            @Edv,
                            @EdvMebleg,
                            @IdIstifadeci,
                            @Barkod,
                            @Miqdar,
                            @Qiymet,
                            @MehsulAd,
                            @Nomre,
                            @Qeydler,
                            @IdOlcu,
                            @SetirToplam,
                            @IcSay,
                            @Kod,
                            @Sqiymet2,
                            @IdSatici,
                            @Satici
                        );
                        SET @ResolvedMovementId = CONVERT(int, SCOPE_IDENTITY());
                    END
                    SELECT @ResolvedMovementId;
                    ", new
                    {
                        IdMalHereket = line.IdMalHereket,
                        IdQaime = invoiceId,
                        Idqaimetipi = invoiceType,
                        IdCari = request.IdCari,
                        IdAmbar = resolvedWarehouseId,
                        IdMal = line.IdMal,
                        Tarix = operationDate,
                        MenfetQiymet = line.MenfetQiymet,
                        Qiymet = line.Qiymet,
                        Giren = movement.Giren,
                        Cixan = movement.Cixan,
                        GirenQiymet = movement.GirenQiymet,
                        CixanQiymet = movement.CixanQiymet,
                        EndirimSonraCixanQiymet = line.NetPrice,
                        SatisQiymeti = line.SatisQiymet,
                        EndirimFaiz = line.EndirimFaiz,
                        EndirimMebleg = line.DiscountAmount,
                        Edv = line.Edv,
                        EdvMebleg = line.VatAmount,
                        IdIstifadeci = userId,
                        Barkod = line.Barkod,
                        Miqdar = line.Miqdar,
                        MehsulAd = line.Mehsul,
                        Nomre = documentNo,
                        Qeydler = note,
                        IdOlcu = line.IdOlcu,
                        SetirToplam = line.PayableTotal,
                        IcSay = line.IcSay,
                        Kod = line.Kod,
                        Sqiymet2 = line.Sqiymet2,
                        IdSatici = line.IdSatici,
                        Satici = line.Satici
                    }, transaction: transaction);
                }

                if (invoiceType == SaleInvoiceType && request.CampaignsChecked)
                {
                    // Only lines where the campaign actually applied (a CampaignId and a positive
                    // campaign quantity) are saved as applications. LineNo keeps the line's
                    // original position, so it matches the numbering sent to CalculateAsync.
                    var applications = lines.Select((line, index) => new
                        {
                            line,
                            index
                        })
                        .Where(item => item.line.CampaignId.HasValue && item.line.CampaignQuantity > 0)
                        .Select(item => new SalesCampaignApplicationLine
                        {
                            LineNo = item.index + 1,
                            MovementId = item.line.IdMalHereket,
                            CampaignId = item.line.CampaignId!.Value,
                            ProductId = item.line.IdMal,
                            ProductName = item.line.Mehsul,
                            Barcode = item.line.Barkod,
                            Quantity = item.line.CampaignQuantity,
                            OriginalUnitPrice = item.line.Qiymet,
                            CampaignUnitPrice = item.line.CampaignUnitPrice,
                            DiscountAmount = item.line.CampaignDiscountAmount
                        })
                        .ToArray();

                    // The Guid is derived from the request token, or from the invoice id when
                    // there is none. A retried or re-saved invoice therefore produces the same
                    // Guid each time.
                    await _salesCampaignService.SaveApplicationsAsync(
                        connection,
                        transaction,
                        DeterministicGuid(requestToken ?? $"invoice:{invoiceId}"),
                        invoiceId,
                        1,
                        userId,
                        applications);
                }

                // After all writes, the number of line rows for the invoice must equal the number
                // of built lines. A mismatch aborts the save.
                var movementCount = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(1)
FROM dbo.malhereket
WHERE idqaime = @InvoiceId AND idqaimetipi = @InvoiceType;",
                    new { InvoiceId = invoiceId, InvoiceType = invoiceType },
                    transaction);
                if (movementCount != lines.Count)
                {
                    throw new InvalidOperationException("Qaimənin məhsul hərəkətləri tam yazılmadı.");
                }

                // Maps the invoice type to the hereketler movement type that the invoice must
                // have. This controller does not insert those rows itself; it only counts them
                // below.
                var cariMovementType = invoiceType switch
                {
                    PurchaseInvoiceType => 1,
                    PurchaseReturnInvoiceType => 1015,
                    SaleInvoiceType => 2,
                    ReturnInvoiceType => 1016,
                    _ => 0
                };
                var cariMovementCount = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(1)
FROM dbo.hereketler
WHERE idqaime = @InvoiceId AND idherekettip = @MovementType;",
                    new { InvoiceId = invoiceId, MovementType = cariMovementType },
                    transaction);
                // Exactly one customer-account movement of the mapped type must exist for the
                // invoice. None, or more than one, rolls everything back.
                if (cariMovementCount != 1)
                {
                    throw new InvalidOperationException(
                        "Qaimə cari hesaba tam işlənmədi. Əməliyyat geri qaytarıldı.");
                }

                if (IsSaleInvoice(invoiceType))
                {
                    // A sale type expects one payment movement for each non-zero method. For
                    // example, cash 10 and card 5 with bonus 0 expects 2 rows, and an unpaid sale
                    // expects 0.
                    var expectedCashMovementCount =
                        (cashAmount > 0 ? 1 : 0) +
                        (cardAmount > 0 ? 1 : 0) +
                        (bonusAmount > 0 ? 1 : 0);
                    var cashMovementType = invoiceType == SaleInvoiceType ? 3 : 4;
                    var actualCashMovementCount = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(1)
FROM dbo.hereketler
WHERE idqaime = @InvoiceId AND idherekettip = @MovementType;",
                        new { InvoiceId = invoiceId, MovementType = cashMovementType },
                        transaction);
                    if (actualCashMovementCount != expectedCashMovementCount)
                    {
                        throw new InvalidOperationException(
                            "Qaimənin ödəniş hərəkətləri tam yazılmadı. Əməliyyat geri qaytarıldı.");
                    }
                }

                // Commit happens only after every count check has passed. The locks taken through
                // sp_getapplock and the table hints are released here.
                transaction.Commit();

                return Ok(new
                {
                    Id = invoiceId,
                    Nomre = documentNo,
                    YekunMebleg = payableAmount,
                    Odendi = paidAmount,
                    Qaliq = Round(payableAmount - paidAmount),
                    Mesaj = editingInvoice is null
                        ? SuccessMessage(invoiceType)
                        : UpdateSuccessMessage(invoiceType)
                });
            }
            catch
            {
                // Any exception, including TimeoutException and InvalidOperationException from the
                // checks above, undoes all writes. It is then rethrown to the framework instead of
                // being turned into a response.
                transaction.Rollback();
                throw;
            }
        }

        /// <summary>
        /// Records items that were refused during a sale. Each item becomes a standalone malhereket
        /// row with no invoice. A client request token makes retries return the earlier result
        /// instead of writing rows again.
        /// </summary>
        [HttpPost("imtina")]
        public async Task<IActionResult> RecordRefusal(
            [FromRoute] string database,
            [FromBody] RecordRefusalRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (request.IdIstifadeci <= 0)
            {
                return BadRequest("İstifadəçi seçilməyib.");
            }

            if (request.IdKassa <= 0)
            {
                return BadRequest("Kassa seçilməyib.");
            }

            // Between 1 and 200 items are accepted. Each item needs a positive product id and
            // quantity and a non-negative price.
            if (request.Items.Count == 0 || request.Items.Count > 200)
            {
                return BadRequest("İmtina edilən məhsullar tapılmadı.");
            }

            if (request.Items.Any(x => x.IdMal <= 0 || x.Miqdar <= 0 || x.Qiymet < 0))
            {
                return BadRequest("İmtina edilən məhsul məlumatları düzgün deyil.");
            }

            string requestToken;
            try
            {
                // Unlike sale tokens, a refusal token is required, and it must be 8 to 40
                // characters long after trimming.
                requestToken = NormalizeRefusalToken(request.ClientRequestId);
            }
            catch (ArgumentException ex)
            {
                return BadRequest(ex.Message);
            }

            using var connection = _connectionFactory.CreateConnection(database);
            connection.Open();
            using var transaction = connection.BeginTransaction();

            try
            {
                // Serializes requests that carry the same refusal token, so that a retry waits for
                // the first attempt and then sees its rows.
                var lockResult = await connection.ExecuteScalarAsync<int>(@"
DECLARE @Result int;
EXEC @Result = sys.sp_getapplock
    @Resource = @Resource,
    @LockMode = 'Exclusive',
    @LockOwner = 'Transaction',
    @LockTimeout = 10000;
SELECT @Result;",
                    new { Resource = $"mobile-refusal:{requestToken}" },
                    transaction);
                if (lockResult < 0)
                {
                    throw new TimeoutException("İmtina qeydi yoxlanılmadı. Yenidən cəhd edin.");
                }

                // Earlier rows for this token are recognised by nomre holding the token, invoice
                // id and type both 0, and a positive silinme. The refused quantity is stored in
                // silinme, not in miqdar.
                var existingCount = await connection.ExecuteScalarAsync<int>(@"
SELECT COUNT(1)
FROM dbo.malhereket WITH (UPDLOCK, HOLDLOCK)
WHERE nomre = @RequestToken
  AND ISNULL(idqaime, 0) = 0
  AND ISNULL(idqaimetipi, 0) = 0
  AND ISNULL(silinme, 0) > 0;",
                    new { RequestToken = requestToken },
                    transaction);
                if (existingCount > 0)
                {
                    // The stored row count is compared with the number of items sent. One row is
                    // written per item without merging, so the same list retried matches, and a
                    // different list under the same token is rejected.
                    if (existingCount != request.Items.Count)
                    {
                        throw new InvalidOperationException("İmtina sorğu açarı başqa məhsul siyahısına aiddir.");
                    }

                    transaction.Commit();
                    return Ok(new { SavedCount = existingCount, AlreadyRecorded = true });
                }

                var cashRegisterExists = await connection.ExecuteScalarAsync<int>(@"
SELECT CASE WHEN EXISTS(SELECT 1 FROM dbo.kassalar WHERE id = @Id) THEN 1 ELSE 0 END;",
                    new { Id = request.IdKassa },
                    transaction);
                if (cashRegisterExists == 0)
                {
                    return BadRequest("Kassa tapılmadı.");
                }

                var userExists = await connection.ExecuteScalarAsync<int>(@"
SELECT CASE WHEN EXISTS(SELECT 1 FROM dbo.istifadeciler WHERE id = @Id) THEN 1 ELSE 0 END;",
                    new { Id = request.IdIstifadeci },
                    transaction);
                if (userExists == 0)
                {
                    return BadRequest("İstifadəçi tapılmadı.");
                }

                var productIds = request.Items.Select(x => x.IdMal).Distinct().ToArray();
                var productRows = await connection.QueryAsync<RefusalProductRow>(@"
SELECT
    id AS Id,
    ISNULL(mehsul, '') AS Name,
    ISNULL(barkod, '') AS Barcode,
    ISNULL(edv, 0) AS Vat,
    ISNULL(idolcu, 1) AS UnitId
FROM dbo.mehsul
WHERE id IN @ProductIds;",
                    new { ProductIds = productIds },
                    transaction);
                var products = productRows.ToDictionary(x => x.Id);
                // The dictionary keys are the distinct product ids, so fewer entries than
                // requested ids means at least one product does not exist.
                if (products.Count != productIds.Length)
                {
                    return BadRequest("İmtina edilən məhsullardan biri tapılmadı.");
                }

                // One timestamp is shared by every row of this refusal, so the rows belong
                // together by both time and token.
                var now = DateTime.Now;
                foreach (var item in request.Items)
                {
                    var product = products[item.IdMal];
                    // giren, cixan and miqdar are written as 0, so these rows do not move stock.
                    // The refused quantity goes into silinme, the cash register into
                    // idkassasilinme, and the fixed note marks the row's origin.
                    await connection.ExecuteAsync(@"
INSERT INTO dbo.malhereket
(
    idmal, tarix1, tarix2, saat, giren, cixan, edv, miqdar,
    idistifadeci, idqaime, idqaimetipi, qiymet, barkod, mehsulad,
    nomre, silinme, qeydler, idolcu, idkassasilinme
)
VALUES
(
    @IdMal, CONVERT(date, @Now), CONVERT(date, @Now), @Now, 0, 0, @Vat, 0,
    @IdIstifadeci, 0, 0, @Qiymet, @Barcode, @Name,
    @RequestToken, @Miqdar, N'Mobil satış imtina', @UnitId, @IdKassa
);",
                        new
                        {
                            item.IdMal,
                            Now = now,
                            product.Vat,
                            request.IdIstifadeci,
                            item.Qiymet,
                            product.Barcode,
                            product.Name,
                            RequestToken = requestToken,
                            item.Miqdar,
                            product.UnitId,
                            request.IdKassa
                        },
                        transaction);
                }

                transaction.Commit();
                return Ok(new { SavedCount = request.Items.Count, AlreadyRecorded = false });
            }
            catch
            {
                transaction.Rollback();
                throw;
            }
        }

        /// <summary>
        /// Performs the request checks that need no database access and returns the first failure
        /// message. The type check runs before the type is resolved, so an explicit unknown type is
        /// rejected instead of silently becoming a sale.
        /// </summary>
        private static RequestValidation ValidateRequest(CreateSatisRequest? request)
        {
            if (request is null)
            {
                return RequestValidation.Invalid("Satış məlumatı tələb olunur.");
            }

            if (request.IdQaimetip.HasValue &&
                !IsPurchaseInvoice(request.IdQaimetip.Value) &&
                !IsSaleInvoice(request.IdQaimetip.Value))
            {
                return RequestValidation.Invalid(
                    "Sənəd tipi alış, alış qaytarma, satış və ya satış qaytarma ola bilər.");
            }

            if (request.IdCari <= 0)
            {
                return RequestValidation.Invalid("Cari hesab seçilməyib.");
            }

            var invoiceType = ResolveInvoiceType(request.IdQaimetip);
            // The default type is resolved here in the same way SaveInvoice resolves it, so a
            // request without IdQaimetip is validated as a sale.
            if (IsPurchaseInvoice(invoiceType) && request.IdCari == RetailCustomerId)
            {
                return RequestValidation.Invalid("Alış üçün tədarükçü seçilməlidir.");
            }

            if ((request.NagdOdeme ?? 0) < 0 ||
                (request.KartOdeme ?? 0) < 0 ||
                (request.BonusOdeme ?? 0) < 0)
            {
                return RequestValidation.Invalid("Ödəniş məbləği 0-dan aşağı ola bilməz.");
            }

            if (request.Items is null || request.Items.Count == 0)
            {
                return RequestValidation.Invalid("Satış üçün məhsul əlavə olunmayıb.");
            }

            foreach (var item in request.Items)
            {
                if (item.IdMal <= 0)
                {
                    return RequestValidation.Invalid("Məhsul seçilməyib.");
                }

                if (item.Miqdar <= 0)
                {
                    return RequestValidation.Invalid("Miqdar sıfırdan böyük olmalıdır.");
                }

                if (item.Qiymet < 0)
                {
                    return RequestValidation.Invalid("Qiymət 0-dan aşağı ola bilməz.");
                }

                if (invoiceType == PurchaseInvoiceType && (item.SatisQiymeti ?? 0) < 0)
                {
                    return RequestValidation.Invalid("Satış qiyməti 0-dan aşağı ola bilməz.");
                }

                if (item.EndirimFaiz < 0 || item.EndirimFaiz > 100)
                {
                    return RequestValidation.Invalid("Endirim faizi 0-100 aralığında olmalıdır.");
                }

                var discountAmount = item.EndirimMebleg ?? 0;
                if (discountAmount < 0)
                {
                    return RequestValidation.Invalid("Endirim məbləği 0-dan aşağı ola bilməz.");
                }

                // A fixed discount amount must stay below the unit price when both are positive.
                // For example, price 10 with discount 10 is rejected, and discount 9.99 passes.
                if (discountAmount > 0 && item.Qiymet > 0 && discountAmount >= item.Qiymet)
                {
                    return RequestValidation.Invalid("Endirim məbləği qiymətdən kiçik olmalıdır.");
                }
            }

            return RequestValidation.Valid();
        }

        /// <summary>
        /// Result of ValidateRequest. Message is empty when IsValid is true.
        /// </summary>
        private sealed record RequestValidation(bool IsValid, string Message)
        {
            public static RequestValidation Valid() => new(true, string.Empty);

            public static RequestValidation Invalid(string message) => new(false, message);
        }

        /// <summary>
        /// Product columns that SaveInvoice needs to build lines. Aktiv comes from ISNULL(aktiv,
        /// 1), so products with a null flag count as active.
        /// </summary>
        private sealed class SatisProductRow
        {
            public int Id { get; set; }
            public string Mehsul { get; set; } = string.Empty;
            public string Barkod { get; set; } = string.Empty;
            public string Kod { get; set; } = string.Empty;
            public decimal Aqiymet { get; set; }
            public decimal Sqiymet { get; set; }
            public decimal Perakendeqiymet { get; set; }
            public decimal Edv { get; set; }
            public int Idolcu { get; set; }
            public decimal Icsay { get; set; }
            public decimal Sqiymet2 { get; set; }
            public bool Aktiv { get; set; }
        }

        /// <summary>
        /// One priced invoice line as it is written to malhereket. BuildLines fills the base prices
        /// and ApplyCampaignCalculation may overwrite them. IdMalHereket is 0 for lines not yet
        /// stored and is set to the real row id after the upsert. Qiymet is the unit price before
        /// discount, NetPrice the unit price after it, LineTotal is quantity × Qiymet, and
        /// PayableTotal is what the customer pays for the line.
        /// </summary>
        private sealed class SatisLine
        {
            public int IdMalHereket { get; set; }
            public int IdMal { get; set; }
            public string Mehsul { get; set; } = string.Empty;
            public string Barkod { get; set; } = string.Empty;
            public string Kod { get; set; } = string.Empty;
            public decimal Miqdar { get; set; }
            public decimal Qiymet { get; set; }
            public decimal NetPrice { get; set; }
            public decimal MenfetQiymet { get; set; }
            public decimal SatisQiymet { get; set; }
            public decimal EndirimFaiz { get; set; }
            public decimal DiscountAmount { get; set; }
            public decimal Edv { get; set; }
            public decimal VatAmount { get; set; }
            public decimal LineTotal { get; set; }
            public decimal PayableTotal { get; set; }
            public int IdOlcu { get; set; }
            public decimal IcSay { get; set; }
            public decimal Sqiymet2 { get; set; }
            public int IdSatici { get; set; }
            public string Satici { get; set; } = string.Empty;
            public int? CampaignId { get; set; }
            public string CampaignName { get; set; } = string.Empty;
            public decimal CampaignQuantity { get; set; }
            public decimal RegularQuantity { get; set; }
            public decimal CampaignUnitPrice { get; set; }
            public decimal CampaignDiscountAmount { get; set; }
        }

        /// <summary>
        /// An id/name pair from saticilar, returned by both seller loaders.
        /// </summary>
        private sealed class SellerRow
        {
            public int Id { get; set; }
            public string Name { get; set; } = string.Empty;
        }

        /// <summary>
        /// The product columns copied onto each refusal row.
        /// </summary>
        private sealed class RefusalProductRow
        {
            public int Id { get; set; }
            public string Name { get; set; } = string.Empty;
            public string Barcode { get; set; } = string.Empty;
            public decimal Vat { get; set; }
            public int UnitId { get; set; }
        }

        /// <summary>
        /// The locked stock snapshot that the out-of-stock guard reads. RemainingQuantity is qalan,
        /// with null treated as 0.
        /// </summary>
        private sealed class StockGuardRow
        {
            public int ProductId { get; init; }
            public string ProductName { get; init; } = string.Empty;
            public string Barcode { get; init; } = string.Empty;
            public decimal RemainingQuantity { get; init; }
        }

        /// <summary>
        /// Turns request items into priced lines. Items are first merged by product and seller,
        /// then each merged item is priced from its own values or from the product row. All money
        /// values are rounded to 2 decimals and net unit prices to 4. The products dictionary must
        /// hold every item's product, and sellers must hold every positive seller id after
        /// allowSeller filtering; SaveInvoice checks both before calling this.
        /// </summary>
        private static List<SatisLine> BuildLines(
            IReadOnlyCollection<CreateSatisItemRequest> items,
            IReadOnlyDictionary<int, SatisProductRow> products,
            IReadOnlyDictionary<int, SellerRow> sellers,
            bool allowSeller,
            bool allowPurchaseSalePrice)
        {
            // Duplicate items merge by product and seller. For example, two items for product 7
            // with quantities 1 and 2 and no seller become one line with quantity 3. The price,
            // sale price, discount and IdMalHereket are taken from the first item of the group,
            // and later values are dropped.
            var groupedItems = items
                .GroupBy(x => new
                {
                    x.IdMal,
                    IdSatici = allowSeller ? x.IdSatici ?? 0 : 0
                })
                .Select(group =>
                {
                    var first = group.First();
                    return new CreateSatisItemRequest
                    {
                        IdMalHereket = first.IdMalHereket,
                        IdMal = group.Key.IdMal,
                        IdSatici = group.Key.IdSatici > 0 ? group.Key.IdSatici : null,
                        Miqdar = group.Sum(x => x.Miqdar),
                        Qiymet = first.Qiymet,
                        SatisQiymeti = first.SatisQiymeti,
                        EndirimFaiz = first.ResolvedDiscountPercent()
                    };
                });

            var lines = new List<SatisLine>();
            foreach (var item in groupedItems)
            {
                var row = products[item.IdMal];
                // A price of 0 falls back to the product's retail price, and then to its sale
                // price.
                var unitPrice = item.Qiymet > 0
                    ? item.Qiymet
                    : row.Perakendeqiymet > 0
                        ? row.Perakendeqiymet
                        : row.Sqiymet;
                var lineTotal = Round(item.Miqdar * unitPrice);
                // Example with quantity 2, price 10, discount 15% and edv 18: lineTotal is 20.00,
                // netPrice is 10 × 85 / 100 = 8.5000, payableTotal is 17.00, and discountAmount is
                // 2 × 10 × 15 / 118 ≈ 2.5424, which rounds to 2.54.
                var netPrice = Math.Round(
                    unitPrice * (100m - item.EndirimFaiz) / 100m,
                    4,
                    MidpointRounding.AwayFromZero);
                var payableTotal = Round(item.Miqdar * netPrice);
                var discountAmount = item.EndirimFaiz == 0
                    ? 0
                    : Round(item.Miqdar * unitPrice * item.EndirimFaiz / (100m + row.Edv));

                // Unit and pack size values of 0 or less are stored as 1. The seller name is
                // copied onto the line, so later renames of the seller do not change saved lines.
                lines.Add(new SatisLine
                {
                    IdMalHereket = item.IdMalHereket,
                    IdMal = row.Id,
                    Mehsul = row.Mehsul,
                    Barkod = row.Barkod,
                    Kod = row.Kod,
                    Miqdar = item.Miqdar,
                    Qiymet = unitPrice,
                    NetPrice = netPrice,
                    MenfetQiymet = row.Aqiymet,
                    SatisQiymet = allowPurchaseSalePrice
                        ? Math.Round(item.SatisQiymeti ?? row.Sqiymet, 3, MidpointRounding.AwayFromZero)
                        : row.Sqiymet,
                    EndirimFaiz = item.EndirimFaiz,
                    DiscountAmount = discountAmount,
                    Edv = row.Edv,
                    VatAmount = 0,
                    LineTotal = lineTotal,
                    PayableTotal = payableTotal,
                    IdOlcu = row.Idolcu <= 0 ? 1 : row.Idolcu,
                    IcSay = row.Icsay <= 0 ? 1 : row.Icsay,
                    Sqiymet2 = row.Sqiymet2,
                    IdSatici = item.IdSatici ?? 0,
                    Satici = item.IdSatici.HasValue ? sellers[item.IdSatici.Value].Name : string.Empty
                });
            }

            return lines;
        }

        /// <summary>
        /// Overwrites line prices with a campaign calculation. The calculation must return one
        /// result per line, numbered from 1 in list order, with the same product and quantity. Any
        /// mismatch throws, and SaveInvoice rolls back. Lines where the campaign did not apply keep
        /// their BuildLines prices.
        /// </summary>
        private static void ApplyCampaignCalculation(
            IReadOnlyList<SatisLine> lines,
            SalesCampaignCalculation calculation)
        {
            if (calculation.Lines.Count != lines.Count)
            {
                throw new InvalidOperationException(
                    "Kampaniya hesablaması səbətin bütün sətirlərini qaytarmadı.");
            }

            var responses = calculation.Lines.ToDictionary(item => item.LineNo);
            for (var index = 0; index < lines.Count; index++)
            {
                var line = lines[index];
                if (!responses.TryGetValue(index + 1, out var response) ||
                    response.ProductId != line.IdMal ||
                    response.Quantity != line.Miqdar)
                {
                    throw new InvalidOperationException(
                        "Kampaniya hesablaması səbətlə uyğun gəlmir.");
                }

                if (!response.Applied)
                {
                    continue;
                }

                line.CampaignId = response.CampaignId;
                line.CampaignName = response.CampaignName;
                line.CampaignQuantity = response.CampaignQuantity;
                line.RegularQuantity = response.RegularQuantity;
                line.CampaignUnitPrice = response.CampaignUnitPrice;
                line.CampaignDiscountAmount = response.DiscountAmount;
                // Example: quantity 3 at 10 with FinalLineTotal 25 gives PayableTotal 25.00,
                // NetPrice 8.3333, DiscountAmount 30.00 − 25.00 = 5.00, and EndirimFaiz (1 −
                // 0.83333) × 100 = 16.6670. The discount percent is derived again from the
                // campaign price so that the stored line agrees with itself.
                line.PayableTotal = Round(response.FinalLineTotal);
                line.NetPrice = line.Miqdar <= 0
                    ? 0
                    : Math.Round(
                        response.FinalLineTotal / line.Miqdar,
                        4,
                        MidpointRounding.AwayFromZero);
                line.DiscountAmount = Round(line.LineTotal - line.PayableTotal);
                line.EndirimFaiz = line.Qiymet <= 0
                    ? 0
                    : Math.Round(
                        (1m - line.NetPrice / line.Qiymet) * 100m,
                        4,
                        MidpointRounding.AwayFromZero);
            }
        }

        /// <summary>
        /// Derives a Guid from a string. The first 16 bytes of its SHA-256 hash are used, with the
        /// version nibble set to 4 and the variant bits set to the standard layout. The same input
        /// always yields the same Guid, which lets saved campaign applications be tied to a request
        /// or an invoice.
        /// </summary>
        private static Guid DeterministicGuid(string value)
        {
            var hash = SHA256.HashData(System.Text.Encoding.UTF8.GetBytes(value));
            var bytes = hash[..16];
            bytes[7] = (byte)((bytes[7] & 0x0F) | 0x40);
            bytes[8] = (byte)((bytes[8] & 0x3F) | 0x80);
            return new Guid(bytes);
        }

        /// <summary>
        /// Returns 5 when nothing was paid, 4 when more than one method has a positive amount, and
        /// otherwise 1, 2 or 3 for cash only, card only or bonus only. For example, cash 10 with
        /// card 5 gives 4, and cash 10 alone gives 1.
        /// </summary>
        private static int ResolvePaymentType(decimal cash, decimal card, decimal bonus, decimal paid)
        {
            if (paid <= 0)
            {
                return 5;
            }

            var methodCount = 0;
            if (cash > 0)
            {
                methodCount++;
            }
            if (card > 0)
            {
                methodCount++;
            }
            if (bonus > 0)
            {
                methodCount++;
            }

            if (methodCount > 1)
            {
                return 4;
            }

            if (cash > 0)
            {
                return 1;
            }

            if (card > 0)
            {
                return 2;
            }

            return bonus > 0 ? 3 : 5;
        }

        /// <summary>
        /// Returns null when the client sent no token, which turns off duplicate detection. A
        /// trimmed token of 8 to 80 characters gets the "MOBINV:" prefix: "  abc12345 " becomes
        /// "MOBINV:abc12345". Any other length throws ArgumentException, which the caller turns
        /// into 400.
        /// </summary>
        private static string? NormalizeRequestToken(string? value)
        {
            var token = value?.Trim();
            if (string.IsNullOrEmpty(token))
            {
                return null;
            }

            if (token.Length is < 8 or > 80)
            {
                throw new ArgumentException("Sorğu açarı düzgün deyil.");
            }

            return $"MOBINV:{token}";
        }

        /// <summary>
        /// Same idea as NormalizeRequestToken, but a token is mandatory, the upper limit is 40
        /// characters, and the prefix is "MOBREF:", so refusal tokens never look like invoice
        /// tokens.
        /// </summary>
        private static string NormalizeRefusalToken(string? value)
        {
            var token = value?.Trim();
            if (string.IsNullOrEmpty(token) ||
                token.Length is < 8 or > 40)
            {
                throw new ArgumentException("İmtina sorğu açarı düzgün deyil.");
            }

            return $"MOBREF:{token}";
        }

        /// <summary>
        /// Checks the schema for the dbo.Ayar table and its bitenmehsul column, so the code can
        /// handle databases that lack the setting.
        /// </summary>
        private static async Task<bool> HasBlockOutOfStockSettingAsync(
            IDbConnection connection,
            IDbTransaction? transaction = null)
        {
            var result = await connection.ExecuteScalarAsync<int>(@"
SELECT CASE
    WHEN OBJECT_ID(N'dbo.Ayar', N'U') IS NOT NULL
     AND COL_LENGTH(N'dbo.Ayar', N'bitenmehsul') IS NOT NULL
    THEN 1 ELSE 0 END;",
                transaction: transaction);
            return result == 1;
        }

        /// <summary>
        /// Returns false when the column is missing or Ayar has no rows. Otherwise it returns the
        /// flag from the lowest-id row, with NULL read as false.
        /// </summary>
        private static async Task<bool> LoadBlockOutOfStockAsync(
            IDbConnection connection,
            IDbTransaction? transaction = null)
        {
            if (!await HasBlockOutOfStockSettingAsync(connection, transaction))
            {
                return false;
            }

            return await connection.ExecuteScalarAsync<bool>(@"
SELECT ISNULL((SELECT TOP (1) bitenmehsul FROM dbo.Ayar ORDER BY id), 0);",
                transaction: transaction);
        }

        /// <summary>
        /// Lists up to 500 active sellers with a non-empty name for the lookup screen, sorted by
        /// name. A null aktiv counts as active. A missing table gives an empty list.
        /// </summary>
        private static async Task<List<SellerRow>> LoadActiveSellersAsync(
            IDbConnection connection,
            IDbTransaction? transaction = null)
        {
            var table = await connection.ExecuteScalarAsync<int>(@"
SELECT CASE WHEN OBJECT_ID(N'dbo.saticilar', N'U') IS NULL THEN 0 ELSE 1 END;",
                transaction: transaction);
            if (table == 0)
            {
                return [];
            }

            var rows = await connection.QueryAsync<SellerRow>(@"
SELECT TOP (500)
    id AS Id,
    ISNULL(saticiadsoyad, '') AS Name
FROM dbo.saticilar
WHERE ISNULL(aktiv, 1) = 1
  AND ISNULL(saticiadsoyad, '') <> ''
ORDER BY saticiadsoyad, id;",
                transaction: transaction);

            return rows.ToList();
        }

        /// <summary>
        /// Loads the requested sellers that exist and are active, keyed by id. It skips both
        /// queries when no ids are given, and returns an empty dictionary when the table is
        /// missing, so the caller's count check fails for any requested seller.
        /// </summary>
        private static async Task<Dictionary<int, SellerRow>> LoadSellersAsync(
            IDbConnection connection,
            IReadOnlyCollection<int> sellerIds,
            IDbTransaction transaction)
        {
            if (sellerIds.Count == 0)
            {
                return new Dictionary<int, SellerRow>();
            }

            var table = await connection.ExecuteScalarAsync<int>(@"
SELECT CASE WHEN OBJECT_ID(N'dbo.saticilar', N'U') IS NULL THEN 0 ELSE 1 END;",
                transaction: transaction);

            if (table == 0)
            {
                return new Dictionary<int, SellerRow>();
            }

            var rows = await connection.QueryAsync<SellerRow>(@"
SELECT
    id AS Id,
    ISNULL(saticiadsoyad, '') AS Name
FROM dbo.saticilar
WHERE id IN @SellerIds
  AND ISNULL(aktiv, 1) = 1;",
                new { SellerIds = sellerIds },
                transaction);

            return rows.ToDictionary(x => x.Id);
        }

        /// <summary>
        /// The barcode is trimmed first. "  2712345 " is length 7 and starts with "27", so it
        /// returns true. "27123456" returns false because its length is 8. A null barcode returns
        /// false.
        /// </summary>
        private static bool IsScaleBarcode(string? barcode)
        {
            var normalized = barcode?.Trim() ?? string.Empty;
            return normalized.Length == 7 && normalized.StartsWith("27", StringComparison.Ordinal);
        }

        /// <summary>
        /// Maps 1, 2 and 6 to themselves and everything else, including null, to 5. ValidateRequest
        /// rejects explicit unknown codes before this default is reached.
        /// </summary>
        private static int ResolveInvoiceType(int? invoiceType)
        {
            return invoiceType switch
            {
                PurchaseInvoiceType => PurchaseInvoiceType,
                PurchaseReturnInvoiceType => PurchaseReturnInvoiceType,
                ReturnInvoiceType => ReturnInvoiceType,
                _ => SaleInvoiceType
            };
        }

        /// <summary>
        /// "purchase" in any letter case selects types 1 and 2. Any other value, including null,
        /// selects 5 and 6.
        /// </summary>
        private static int[] ResolveOperationInvoiceTypes(string? kind)
        {
            return string.Equals(kind, "purchase", StringComparison.OrdinalIgnoreCase)
                ? [PurchaseInvoiceType, PurchaseReturnInvoiceType]
                : [SaleInvoiceType, ReturnInvoiceType];
        }

        private static bool IsPurchaseInvoice(int invoiceType)
        {
            return invoiceType is PurchaseInvoiceType or PurchaseReturnInvoiceType;
        }

        private static bool IsSaleInvoice(int invoiceType)
        {
            return invoiceType is SaleInvoiceType or ReturnInvoiceType;
        }

        /// <summary>
        /// Stock quantities and prices for one line. Exactly one side, incoming (Giren) or outgoing
        /// (Cixan), is non-zero.
        /// </summary>
        private sealed record StockMovement(
            decimal Giren,
            decimal Cixan,
            decimal GirenQiymet,
            decimal CixanQiymet);

        /// <summary>
        /// Purchases and sale returns put the quantity and net price on the incoming side. Purchase
        /// returns and sales put them on the outgoing side.
        /// </summary>
        private static StockMovement ResolveStockMovement(int invoiceType, decimal quantity, decimal netPrice)
        {
            return invoiceType switch
            {
                PurchaseInvoiceType => new StockMovement(quantity, 0, netPrice, 0),
                PurchaseReturnInvoiceType => new StockMovement(0, quantity, 0, netPrice),
                SaleInvoiceType => new StockMovement(0, quantity, 0, netPrice),
                ReturnInvoiceType => new StockMovement(quantity, 0, netPrice, 0),
                _ => throw new InvalidOperationException("Dəstəklənməyən faktura tipi.")
            };
        }

        /// <summary>
        /// Confirmation text for a newly saved invoice. Sale type 5 and any other value fall to the
        /// last branch.
        /// </summary>
        private static string SuccessMessage(int invoiceType)
        {
            return invoiceType switch
            {
                PurchaseInvoiceType => "Alış tamamlandı.",
                PurchaseReturnInvoiceType => "Alış qaytarma tamamlandı.",
                ReturnInvoiceType => "Qaytarma tamamlandı.",
                _ => "Satış tamamlandı."
            };
        }

        /// <summary>
        /// Key fields of an invoice found by request token. They are used to check that a retry
        /// matches, and to rebuild the original response.
        /// </summary>
        private sealed class ExistingInvoiceRow
        {
            public int Id { get; init; }

            public int InvoiceType { get; init; }

            public int CustomerId { get; init; }

            public string DocumentNo { get; init; } = string.Empty;

            public decimal Total { get; init; }

            public decimal Paid { get; init; }
        }

        /// <summary>
        /// The locked header of an invoice being edited. Only Id, InvoiceType, DocumentNo and
        /// OperationDate feed into the save.
        /// </summary>
        private sealed class EditableInvoiceRow
        {
            public int Id { get; init; }

            public int InvoiceType { get; init; }

            public int CustomerId { get; init; }

            public int CashRegisterId { get; init; }

            public int WarehouseId { get; init; }

            public string DocumentNo { get; init; } = string.Empty;

            public DateTime OperationDate { get; init; }
        }

        /// <summary>
        /// Totals over the whole filtered set on the paged list. TotalCount is long because the SQL
        /// uses COUNT_BIG.
        /// </summary>
        private sealed class SaleOperationPageSummary
        {
            public long TotalCount { get; set; }
            public decimal TotalAmount { get; set; }
            public decimal TotalPaid { get; set; }
            public decimal TotalDebt { get; set; }
        }

        /// <summary>
        /// Row shape shared by the paged list and the single-invoice endpoint. Properties map by
        /// column alias.
        /// </summary>
        private sealed class SaleOperationPageRow
        {
            public int Id { get; set; }
            public string Nomre { get; set; } = string.Empty;
            public DateTime TarixSaat { get; set; }
            public int IdCari { get; set; }
            public string CariHesab { get; set; } = string.Empty;
            public int IdKassa { get; set; }
            public string Kassa { get; set; } = string.Empty;
            public decimal Mebleg { get; set; }
            public decimal Endirim { get; set; }
            public decimal YekunMebleg { get; set; }
            public decimal NagdOdeme { get; set; }
            public decimal KartOdeme { get; set; }
            public decimal BonusOdeme { get; set; }
            public decimal Odendi { get; set; }
            public decimal Qaytarildi { get; set; }
            public string Qeydler { get; set; } = string.Empty;
            public int IdQaimetip { get; set; }
            public int CesidSayi { get; set; }
            public decimal MiqdarSayi { get; set; }
        }

        /// <summary>
        /// Confirmation text after an edit. Since only purchase types can be edited, the generic
        /// branch is a fallback.
        /// </summary>
        private static string UpdateSuccessMessage(int invoiceType)
        {
            return invoiceType switch
            {
                PurchaseInvoiceType => "Alış qaiməsi yeniləndi.",
                PurchaseReturnInvoiceType => "Alış qaytarma qaiməsi yeniləndi.",
                _ => "Qaimə yeniləndi."
            };
        }

        /// <summary>
        /// Issues the next document number from counters in dbo.Ayar, inside the caller's
        /// transaction. UPDLOCK with HOLDLOCK keeps concurrent saves from reading the same counter
        /// value, and a rollback undoes the increment. The UPDATE has no WHERE, so it sets the
        /// counter on every Ayar row.
        /// </summary>
        private static async Task<string> CreateDocumentNo(IDbConnection connection, IDbTransaction transaction, int invoiceType)
        {
            if (invoiceType == PurchaseInvoiceType)
            {
                var purchaseNo = await connection.ExecuteScalarAsync<decimal>(@"
                    DECLARE @NextNo numeric(18, 0);

                    SELECT @NextNo = ISNULL(alisno, 0) + 1
                    FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK);

                    UPDATE dbo.Ayar
                    SET alisno = @NextNo;

                    SELECT @NextNo;
                ", transaction: transaction);

                // Purchase numbers get the "AL" prefix. For example, a stored alisno of 41 yields
                // "AL42".
                return $"AL{purchaseNo:0}";
            }

            if (invoiceType == PurchaseReturnInvoiceType)
            {
                var returnNo = await connection.ExecuteScalarAsync<decimal>(@"
                    DECLARE @NextNo numeric(18, 0);

                    SELECT @NextNo = ISNULL(alisqaytar, 0) + 1
                    FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK);

                    UPDATE dbo.Ayar
                    SET alisqaytar = @NextNo;

                    SELECT @NextNo;
                ", transaction: transaction);

                // Purchase-return numbers use their own counter and the "ALQ" prefix.
                return $"ALQ{returnNo:0}";
            }

            // Sale and sale-return invoices share the perakendeqebzno counter, and their number is
            // the plain integer with no prefix.
            var nextNo = await connection.ExecuteScalarAsync<decimal>(@"
                DECLARE @NextNo numeric(18, 0);

                SELECT @NextNo = ISNULL(perakendeqebzno, 0) + 1
                FROM dbo.Ayar WITH (UPDLOCK, HOLDLOCK);

                UPDATE dbo.Ayar
                SET perakendeqebzno = @NextNo;

                SELECT @NextNo;
            ", transaction: transaction);

            return nextNo.ToString("0");
        }

        /// <summary>
        /// Money rounding to 2 decimals with midpoints rounded away from zero: 2.345 becomes 2.35
        /// and −2.345 becomes −2.35, not banker's rounding.
        /// </summary>
        private static decimal Round(decimal value)
        {
            return Math.Round(value, 2, MidpointRounding.AwayFromZero);
        }

        /// <summary>
        /// Trims the value and cuts it to maxLength characters. Null becomes an empty string, which
        /// the SQL filters treat as "no search".
        /// </summary>
        private static string Clean(string? value, int maxLength)
        {
            var result = value?.Trim() ?? string.Empty;
            return result.Length <= maxLength
                ? result
                : result[..maxLength];
        }
    }
}

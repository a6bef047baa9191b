/*
 * Serves the system check report over HTTP under {database}/Rapor: the full report for a date,
 * paged results for one check code, paged idle and dead product lists, and a dead-product summary.
 * Every action checks its route and query values in order and returns 400 at the first failure. It
 * then hands the rest, with the request-abort token, to SystemCheckReportService and wraps that
 * result in 200. The service decides which issue codes and dead-product scopes are allowed, so
 * this controller keeps no list of them, and forceRefresh is passed through unchanged.
 */
using System;
using System.Globalization;
using System.Threading.Tasks;
using gallaro.Services;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers
{
    [ApiController]
    [Route("{database}/Rapor")]
    public sealed class SystemCheckController : ControllerBase
    {
        private readonly SystemCheckReportService _service;

        public SystemCheckController(SystemCheckReportService service)
        {
            _service = service;
        }

        /// <summary>
        /// The report date defaults to the server's local today. A given tarix must match
        /// yyyy-MM-dd exactly under invariant culture, so a month or day written with one digit
        /// instead of two is rejected.
        /// </summary>
        [HttpGet("sistem-yoxlamasi")]
        public async Task<IActionResult> Get(
            [FromRoute] string database,
            [FromQuery] string? tarix,
            [FromQuery] bool forceRefresh = false)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            var reportDate = DateTime.Today;
            // TryParseExact always writes reportDate, so the today default only survives when
            // tarix is blank.
            if (!string.IsNullOrWhiteSpace(tarix)
                && !DateTime.TryParseExact(
                    tarix,
                    "yyyy-MM-dd",
                    CultureInfo.InvariantCulture,
                    DateTimeStyles.None,
                    out reportDate))
            {
                return BadRequest("Tarix formatı yyyy-MM-dd olmalıdır.");
            }

            return Ok(await _service.GetAsync(
                database,
                reportDate,
                forceRefresh,
                HttpContext.RequestAborted));
        }

        /// <summary>
        /// Unlike the stock breakdown endpoints, paging here is checked rather than clamped: page 0
        /// or pageSize 101 returns 400. The search value is passed on unchanged, null included.
        /// </summary>
        [HttpGet("sistem-yoxlamasi/hereketsiz-mehsullar")]
        public async Task<IActionResult> GetUnusedProducts(
            [FromRoute] string database,
            [FromQuery] int page = 1,
            [FromQuery] int pageSize = 100,
            [FromQuery] string? search = null)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (page < 1)
            {
                return BadRequest("Səhifə 1-dən kiçik ola bilməz.");
            }

            if (pageSize < 1 || pageSize > 100)
            {
                return BadRequest("Səhifə ölçüsü 1-100 arasında olmalıdır.");
            }

            return Ok(await _service.GetUnusedProductsAsync(
                database,
                page,
                pageSize,
                search,
                HttpContext.RequestAborted));
        }

        /// <summary>
        /// The checks run in a fixed order (database, page, pageSize, supplier scope, supplierId
        /// sign, activity scope), and the first failure decides the 400 message.
        /// </summary>
        [HttpGet("sistem-yoxlamasi/olu-mehsullar")]
        public async Task<IActionResult> GetDeadProducts(
            [FromRoute] string database,
            [FromQuery] int page = 1,
            [FromQuery] int pageSize = 100,
            [FromQuery] string? search = null,
            [FromQuery] string supplierScope = "all",
            [FromQuery] int supplierId = 0,
            [FromQuery] string activityScope = "all",
            [FromQuery] bool forceRefresh = false)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (page < 1)
            {
                return BadRequest("Səhifə 1-dən kiçik ola bilməz.");
            }

            if (pageSize < 1 || pageSize > 100)
            {
                return BadRequest("Səhifə ölçüsü 1-100 arasında olmalıdır.");
            }

            if (!_service.IsSupportedDeadProductScope(supplierScope))
            {
                return BadRequest("Tədarükçü filtri düzgün deyil.");
            }

            // Only the sign is checked, so supplierId 0 is accepted, and it is never compared
            // against supplierScope here.
            if (supplierId < 0)
            {
                return BadRequest("Tədarükçü ID-si mənfi ola bilməz.");
            }

            if (!_service.IsSupportedDeadProductActivityScope(activityScope))
            {
                return BadRequest("Məhsul hərəkəti filtri düzgün deyil.");
            }

            return Ok(await _service.GetDeadProductsAsync(
                database,
                page,
                pageSize,
                search,
                supplierScope,
                supplierId,
                activityScope,
                forceRefresh,
                HttpContext.RequestAborted));
        }

        /// <summary>
        /// The summary needs only the database and the refresh flag; it takes no paging or filters.
        /// </summary>
        [HttpGet("sistem-yoxlamasi/olu-mehsullar/xulase")]
        public async Task<IActionResult> GetDeadProductOverview(
            [FromRoute] string database,
            [FromQuery] bool forceRefresh = false)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            return Ok(await _service.GetDeadProductOverviewAsync(
                database,
                forceRefresh,
                HttpContext.RequestAborted));
        }

        /// <summary>
        /// The code is checked before paging and date. So a request with an unknown code and a bad
        /// date reports the code error.
        /// </summary>
        [HttpGet("sistem-yoxlamasi/{code}/neticeler")]
        public async Task<IActionResult> GetIssueResults(
            [FromRoute] string database,
            [FromRoute] string code,
            [FromQuery] string? tarix,
            [FromQuery] int page = 1,
            [FromQuery] int pageSize = 100,
            [FromQuery] bool forceRefresh = false)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilənlər bazası adı tələb olunur.");
            }

            if (!_service.IsSupportedIssueCode(code))
            {
                return BadRequest("Yoxlama kodu düzgün deyil.");
            }

            if (page < 1)
            {
                return BadRequest("Səhifə 1-dən kiçik ola bilməz.");
            }

            if (pageSize < 1 || pageSize > 100)
            {
                return BadRequest("Səhifə ölçüsü 1-100 arasında olmalıdır.");
            }

            // Same date rule as Get: blank tarix means today, and any other value must be exact
            // yyyy-MM-dd.
            var reportDate = DateTime.Today;
            if (!string.IsNullOrWhiteSpace(tarix)
                && !DateTime.TryParseExact(
                    tarix,
                    "yyyy-MM-dd",
                    CultureInfo.InvariantCulture,
                    DateTimeStyles.None,
                    out reportDate))
            {
                return BadRequest("Tarix formatı yyyy-MM-dd olmalıdır.");
            }

            return Ok(await _service.GetIssuePageAsync(
                database,
                reportDate,
                code,
                page,
                pageSize,
                forceRefresh,
                HttpContext.RequestAborted));
        }
    }
}

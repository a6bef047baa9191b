/*
 * Serves stock balances split by supplier or by product group as paged HTTP endpoints under a
 * per-database route. Each action first checks the route database, then maps the dimension and
 * balance text to enums through the two Try helpers and adjusts the paging values. It passes all
 * of this, with the request-abort token, to StockBreakdownReadService and returns that service's
 * result as 200. An invalid value returns 400 before the service is ever called.
 */
using System;
using System.Threading.Tasks;
using gallaro.Services;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers
{
    [ApiController]
    [Route("{database}/[controller]")]
    public sealed class StockBreakdownController : ControllerBase
    {
        /// <summary>
        /// Injected read service that does all the querying; this controller only checks and
        /// normalizes input.
        /// </summary>
        private readonly StockBreakdownReadService _service;
        public StockBreakdownController(StockBreakdownReadService service) { _service = service; }

        /// <summary>
        /// A page below 1 is raised to 1, and pageSize is forced into the range 20 to 200, so
        /// pageSize 5 is sent as 20 and 500 as 200.
        /// </summary>
        [HttpGet("{dimension}")]
        public async Task<IActionResult> GetGroups([FromRoute] string database, [FromRoute] string dimension, int page = 1, int pageSize = 100, string balance = "positive", string? search = null)
        {
            if (string.IsNullOrWhiteSpace(database)) return BadRequest("Verilənlər bazası adı tələb olunur.");
            if (!TryDimension(dimension, out var mode)) return BadRequest("Qalıq bölgüsü yalnız suppliers və groups ola bilər.");
            if (!TryBalance(balance, out var balanceFilter)) return BadRequest("Qalıq filtri yalnız positive, negative, zero və all ola bilər.");
            return Ok(await _service.GetGroupsAsync(database, mode, balanceFilter, Math.Max(1, page), Math.Clamp(pageSize, 20, 200), search, HttpContext.RequestAborted));
        }

        /// <summary>
        /// The int route constraint keeps non-numeric ids from matching this route, and a negative
        /// groupId is raised to 0 by Math.Max before it reaches the service.
        /// </summary>
        [HttpGet("{dimension}/{groupId:int}/products")]
        public async Task<IActionResult> GetProducts([FromRoute] string database, [FromRoute] string dimension, [FromRoute] int groupId, int page = 1, int pageSize = 100, string balance = "positive", string? search = null)
        {
            if (string.IsNullOrWhiteSpace(database)) return BadRequest("Verilənlər bazası adı tələb olunur.");
            if (!TryDimension(dimension, out var mode)) return BadRequest("Qalıq bölgüsü yalnız suppliers və groups ola bilər.");
            if (!TryBalance(balance, out var balanceFilter)) return BadRequest("Qalıq filtri yalnız positive, negative, zero və all ola bilər.");
            return Ok(await _service.GetProductsAsync(database, mode, balanceFilter, Math.Max(0, groupId), Math.Max(1, page), Math.Clamp(pageSize, 20, 200), search, HttpContext.RequestAborted));
        }

        /// <summary>
        /// Matches the route segment without regard to case. On failure the out value is still set
        /// to Supplier because an out parameter must be assigned, but callers reject any false
        /// result.
        /// </summary>
        private static bool TryDimension(string value, out StockBreakdownDimension dimension)
        {
            if (string.Equals(value, "suppliers", StringComparison.OrdinalIgnoreCase)) { dimension = StockBreakdownDimension.Supplier; return true; }
            if (string.Equals(value, "groups", StringComparison.OrdinalIgnoreCase)) { dimension = StockBreakdownDimension.ProductGroup; return true; }
            dimension = StockBreakdownDimension.Supplier;
            return false;
        }

        private static bool TryBalance(string value, out StockBalanceFilter balance)
        {
            // Trims and lowercases first, so " ALL " matches. Any other text maps to the cast
            // value -1, and Enum.IsDefined then decides whether the result counts.
            balance = value.Trim().ToLowerInvariant() switch
            {
                "positive" => StockBalanceFilter.Positive,
                "negative" => StockBalanceFilter.Negative,
                "zero" => StockBalanceFilter.Zero,
                "all" => StockBalanceFilter.All,
                _ => (StockBalanceFilter)(-1)
            };
            return Enum.IsDefined(balance);
        }
    }
}

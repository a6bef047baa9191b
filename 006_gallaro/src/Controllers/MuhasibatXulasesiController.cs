/*
 * Serves an accounting summary for the database named in the route, over a date range that
 * defaults to the current month so far. Validated, day-only bounds are passed to
 * AccountingSummaryService.LoadAsync along with the request's abort token.
 */
using gallaro.Services;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

[ApiController]
[Route("{database}/MuhasibatXulasesi")]
public sealed class MuhasibatXulasesiController : ControllerBase
{
    private readonly AccountingSummaryService _service;

    public MuhasibatXulasesiController(AccountingSummaryService service)
    {
        _service = service;
    }

    [HttpGet]
    public async Task<IActionResult> Get(
        [FromRoute] string database,
        [FromQuery] DateTime? startDate,
        [FromQuery] DateTime? endDate)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        var today = DateTime.Today;
        // A missing start becomes the first of the current month and a missing end becomes today;
        // .Date drops any time part so both bounds are whole days.
        var start = (startDate ?? new DateTime(today.Year, today.Month, 1)).Date;
        var end = (endDate ?? today).Date;

        // An equal start and end is allowed and covers a single day.
        if (start > end)
        {
            return BadRequest("İlk tarix son tarixdən böyük ola bilməz.");
        }

        var result = await _service.LoadAsync(database, start, end, HttpContext.RequestAborted);
        return Ok(result);
    }
}

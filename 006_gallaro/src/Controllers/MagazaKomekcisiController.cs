/*
 * Four GET actions follow the same path. Each rejects a blank database route value, turns the
 * optional tarix query value into a report date, and hands the database, the date, the
 * forceRefresh flag and the request's abort token to one injected service. The service's result is
 * returned unchanged inside a 200 OK response. The controller keeps no state of its own between
 * calls.
 */
using System;
using System.Globalization;
using System.Threading.Tasks;
using gallaro.Services;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

/// <summary>
/// Every action is reached as /{database}/MagazaKomekcisi/&lt;action&gt;, so the database name
/// always arrives as a path segment.
/// </summary>
[ApiController]
[Route("{database}/MagazaKomekcisi")]
public sealed class MagazaKomekcisiController : ControllerBase
{
    /// <summary>
    /// Each action calls exactly one of these four services.
    /// </summary>
    private readonly StoreAssistantService _service;
    private readonly StoreAssistantInsightsService _insightsService;
    private readonly StoreAssistantQuestionsService _questionsService;
    private readonly StoreAssistantCampaignSuggestionService _campaignSuggestionService;

    public MagazaKomekcisiController(
        StoreAssistantService service,
        StoreAssistantInsightsService insightsService,
        StoreAssistantQuestionsService questionsService,
        StoreAssistantCampaignSuggestionService campaignSuggestionService)
    {
        _service = service;
        _insightsService = insightsService;
        _questionsService = questionsService;
        _campaignSuggestionService = campaignSuggestionService;
    }

    [HttpGet("bugun")]
    public async Task<IActionResult> GetToday(
        [FromRoute] string database,
        [FromQuery] string? tarix,
        [FromQuery] bool forceRefresh = false)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        // When tarix is null or whitespace, the && short-circuits, TryParseExact never runs, and
        // the server's local date at midnight is used. Otherwise the text must match yyyy-MM-dd
        // exactly, so a one-digit month or an added time part is rejected.
        var reportDate = DateTime.Today;
        if (!string.IsNullOrWhiteSpace(tarix)
            && !DateTime.TryParseExact(tarix, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, out reportDate))
        {
            // A failed parse has already overwritten reportDate with its default value, but
            // returning here keeps that value from being used.
            return BadRequest("Tarix formatı yyyy-MM-dd olmalıdır.");
        }

        // RequestAborted lets the service stop its work if the client disconnects. forceRefresh is
        // passed through as given.
        var report = await _service.GetTodayAsync(database, reportDate, forceRefresh, HttpContext.RequestAborted);
        return Ok(report);
    }

    [HttpGet("hazir-suallar")]
    public async Task<IActionResult> GetReadyQuestions(
        [FromRoute] string database,
        [FromQuery] string? tarix,
        [FromQuery] bool forceRefresh = false)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        var reportDate = DateTime.Today;
        if (!string.IsNullOrWhiteSpace(tarix)
            && !DateTime.TryParseExact(tarix, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, out reportDate))
        {
            return BadRequest("Tarix formatı yyyy-MM-dd olmalıdır.");
        }

        var report = await _insightsService.GetAsync(database, reportDate, forceRefresh, HttpContext.RequestAborted);
        return Ok(report);
    }

    [HttpGet("suallar")]
    public async Task<IActionResult> GetQuestions(
        [FromRoute] string database,
        [FromQuery] string? tarix,
        [FromQuery] bool forceRefresh = false)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        var reportDate = DateTime.Today;
        if (!string.IsNullOrWhiteSpace(tarix)
            && !DateTime.TryParseExact(tarix, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, out reportDate))
        {
            return BadRequest("Tarix formatı yyyy-MM-dd olmalıdır.");
        }

        var report = await _questionsService.GetAsync(database, reportDate, forceRefresh, HttpContext.RequestAborted);
        return Ok(report);
    }

    [HttpGet("kampaniya-teklifi")]
    public async Task<IActionResult> GetCampaignSuggestion(
        [FromRoute] string database,
        [FromQuery] string? tarix,
        [FromQuery] bool forceRefresh = false)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        var reportDate = DateTime.Today;
        if (!string.IsNullOrWhiteSpace(tarix)
            && !DateTime.TryParseExact(tarix, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, out reportDate))
        {
            return BadRequest("Tarix formatı yyyy-MM-dd olmalıdır.");
        }

        // Validation and date handling are the same as in GetToday. Only the service called
        // differs.
        var report = await _campaignSuggestionService.GetAsync(database, reportDate, forceRefresh, HttpContext.RequestAborted);
        return Ok(report);
    }
}

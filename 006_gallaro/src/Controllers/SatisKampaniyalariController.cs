/*
 * HTTP endpoints for sales campaigns, each scoped to the database named in the route and passed
 * straight to SalesCampaignService, which does the actual listing, saving, state changes, deletion
 * and price calculation. The actions turn known failures into status codes: ArgumentException
 * becomes 400, SalesCampaignConflictException becomes 409, and a SqlException that
 * SalesCampaignExceptionFilter.IsSchemaError does not flag becomes 409. Any other exception,
 * including schema errors, leaves the action and reaches the SalesCampaignExceptionFilter attached
 * to the controller. Deletion alone first checks a mobile admin action token through
 * MobileActionAuthorizationService.
 */
using Microsoft.AspNetCore.Mvc;
using gallaro.Filters;
using gallaro.Models;
using gallaro.Services;

namespace gallaro.Controllers;

/// <summary>
/// The filter is resolved through ServiceFilter, so SalesCampaignExceptionFilter must be registered
/// in dependency injection.
/// </summary>
[ApiController]
[Route("{database}/SatisKampaniyalari")]
[ServiceFilter(typeof(SalesCampaignExceptionFilter))]
public sealed class SatisKampaniyalariController : ControllerBase
{
    private readonly SalesCampaignService _service;
    private readonly MobileActionAuthorizationService _authorization;

    public SatisKampaniyalariController(
        SalesCampaignService service,
        MobileActionAuthorizationService authorization)
    {
        _service = service;
        _authorization = authorization;
    }

    [HttpGet]
    public async Task<IActionResult> List(
        [FromRoute] string database,
        [FromQuery] string? search,
        [FromQuery] string? currentState)
        => Ok(await _service.ListAsync(database, search, currentState));

    [HttpGet("status")]
    public async Task<IActionResult> Status([FromRoute] string database)
        => Ok(await _service.GetSystemStatusAsync(database));

    [HttpGet("{id:int}")]
    public async Task<IActionResult> Get([FromRoute] string database, [FromRoute] int id)
    {
        var result = await _service.GetAsync(database, id);
        // A null result from the service is reported as 404 with a fixed message.
        return result is null ? NotFound("Kampaniya tapılmadı.") : Ok(result);
    }

    [HttpGet("hedefler")]
    public async Task<IActionResult> Targets(
        [FromRoute] string database,
        [FromQuery] byte targetType,
        [FromQuery] string? search,
        [FromQuery] int limit = 100)
        => Ok(await _service.GetTargetOptionsAsync(database, targetType, search, limit));

    [HttpPost]
    public async Task<IActionResult> Save(
        [FromRoute] string database,
        [FromBody] SaveSalesCampaignRequest request)
    {
        try
        {
            return Ok(await _service.SaveAsync(database, request));
        }
        catch (ArgumentException exception)
        {
            return BadRequest(exception.Message);
        }
        catch (SalesCampaignConflictException exception)
        {
            return Conflict(exception.Message);
        }
    }

    [HttpPost("{id:int}/yayinla")]
    public async Task<IActionResult> Publish(
        [FromRoute] string database,
        [FromRoute] int id,
        [FromBody] SalesCampaignStateRequest request)
    {
        try
        {
            await _service.PublishAsync(database, id, request);
            return NoContent();
        }
        catch (SalesCampaignConflictException exception)
        {
            return Conflict(exception.Message);
        }
        catch (Microsoft.Data.SqlClient.SqlException exception)
            when (!SalesCampaignExceptionFilter.IsSchemaError(exception))
        {
            return Conflict(exception.Message);
        }
    }

    [HttpPost("{id:int}/dayandir")]
    public async Task<IActionResult> Stop(
        [FromRoute] string database,
        [FromRoute] int id,
        [FromBody] SalesCampaignStateRequest request)
    {
        try
        {
            // Unlike Publish, Stop has no handler for SalesCampaignConflictException, so that
            // exception goes to the controller filter.
            await _service.StopAsync(database, id, request);
            return NoContent();
        }
        catch (Microsoft.Data.SqlClient.SqlException exception)
            when (!SalesCampaignExceptionFilter.IsSchemaError(exception))
        {
            return Conflict(exception.Message);
        }
    }

    [HttpDelete("{id:int}")]
    public async Task<IActionResult> Delete(
        [FromRoute] string database,
        [FromRoute] int id,
        [FromQuery] string rowVersion)
    {
        // A missing header yields a null token, which is still passed to the authorization check.
        var token = Request.Headers["X-Admin-Action-Token"].FirstOrDefault();
        var authorization = await _authorization.AuthorizeAsync(
            database,
            token,
            "MobilSatisKampaniyasiSil");
        // Authorization runs before the service call, so a denied request never reaches
        // DeleteAsync and gets 403 with the service's message as JSON.
        if (!authorization.Allowed)
            return StatusCode(StatusCodes.Status403Forbidden, new { message = authorization.Message });

        try
        {
            // The row version arrives as a query string and is handed to the service as text.
            await _service.DeleteAsync(database, id, rowVersion);
            return NoContent();
        }
        catch (ArgumentException exception)
        {
            return BadRequest(exception.Message);
        }
        catch (SalesCampaignConflictException exception)
        {
            return Conflict(exception.Message);
        }
    }

    [HttpPost("hesabla")]
    public async Task<IActionResult> Calculate(
        [FromRoute] string database,
        [FromBody] CalculateSalesCampaignRequest request)
    {
        try
        {
            return Ok(await _service.CalculateAsync(database, request));
        }
        catch (ArgumentException exception)
        {
            return BadRequest(exception.Message);
        }
        catch (Microsoft.Data.SqlClient.SqlException exception)
            when (!SalesCampaignExceptionFilter.IsSchemaError(exception))
        {
            // Non-schema SQL errors here return a fixed message instead of the exception text.
            return Conflict("Kampaniya sistemi bu verilənlər bazasında hazır deyil.");
        }
    }
}

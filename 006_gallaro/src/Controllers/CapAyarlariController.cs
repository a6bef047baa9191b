/*
 * Serves HTTP endpoints for one database's mobile print settings: a snapshot read, the business
 * profile, templates and their default flag, and printer routes keyed by purpose. Each action
 * passes a lambda over the injected service to one of two wrappers. The wrappers first reject a
 * blank database route value, and only then run the lambda. They turn its outcome into 200, 201 or
 * 204, or turn a thrown exception into an error response. The injected service is the controller's
 * only state.
 */
using gallaro.Models;
using gallaro.Services;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

[ApiController]
[Route("{database}/CapAyarlari")]
public sealed class CapAyarlariController : ControllerBase
{
    private readonly MobilePrintSettingsService _service;

    public CapAyarlariController(MobilePrintSettingsService service)
    {
        _service = service;
    }

    [HttpGet]
    public Task<IActionResult> GetSnapshot(
        [FromRoute] string database,
        CancellationToken cancellationToken)
    {
        // The lambda only captures the route value and token, so the service call starts inside
        // the wrapper and only after the blank-name check passes.
        return ExecuteAsync(
            database,
            () => _service.GetSnapshotAsync(database, cancellationToken));
    }

    [HttpPut("profil")]
    public Task<IActionResult> UpdateProfile(
        [FromRoute] string database,
        [FromBody] UpdateMobilePrintBusinessProfileRequest request,
        CancellationToken cancellationToken)
    {
        return ExecuteAsync(
            database,
            () => _service.UpdateProfileAsync(database, request, cancellationToken));
    }

    [HttpPost("sablonlar")]
    public Task<IActionResult> CreateTemplate(
        [FromRoute] string database,
        [FromBody] SaveMobilePrintTemplateRequest request,
        CancellationToken cancellationToken)
    {
        // With created set to true, the wrapper returns 201 with the created object as the body
        // instead of 200; no Location header is added.
        return ExecuteAsync(
            database,
            () => _service.CreateTemplateAsync(database, request, cancellationToken),
            created: true);
    }

    [HttpPut("sablonlar/{templateId:guid}")]
    public Task<IActionResult> UpdateTemplate(
        [FromRoute] string database,
        [FromRoute] Guid templateId,
        [FromBody] SaveMobilePrintTemplateRequest request,
        CancellationToken cancellationToken)
    {
        return ExecuteAsync(
            database,
            () => _service.UpdateTemplateAsync(database, templateId, request, cancellationToken));
    }

    [HttpPut("sablonlar/{templateId:guid}/esas")]
    public Task<IActionResult> SetDefaultTemplate(
        [FromRoute] string database,
        [FromRoute] Guid templateId,
        [FromBody] SetDefaultMobilePrintTemplateRequest request,
        CancellationToken cancellationToken)
    {
        return ExecuteAsync(
            database,
            () => _service.SetDefaultTemplateAsync(database, templateId, request, cancellationToken));
    }

    [HttpDelete("sablonlar/{templateId:guid}")]
    public Task<IActionResult> DeleteTemplate(
        [FromRoute] string database,
        [FromRoute] Guid templateId,
        [FromQuery] int version,
        [FromQuery] int? userId,
        CancellationToken cancellationToken)
    {
        // Both query values bind without being required: a missing version arrives as 0 and a
        // missing userId as null, and both go to the service unchanged.
        return ExecuteNoContentAsync(
            database,
            () => _service.DeleteTemplateAsync(database, templateId, version, userId, cancellationToken));
    }

    /// <summary>
    /// Unlike templateId, purpose has no route constraint, so any text reaches the service, which
    /// must judge whether it is valid.
    /// </summary>
    [HttpPut("printerler/{purpose}")]
    public Task<IActionResult> SavePrinterRoute(
        [FromRoute] string database,
        [FromRoute] string purpose,
        [FromBody] SaveMobilePrinterRouteRequest request,
        CancellationToken cancellationToken)
    {
        return ExecuteAsync(
            database,
            () => _service.SaveRouteAsync(database, purpose, request, cancellationToken));
    }

    [HttpDelete("printerler/{purpose}")]
    public Task<IActionResult> DeletePrinterRoute(
        [FromRoute] string database,
        [FromRoute] string purpose,
        [FromQuery] int version,
        CancellationToken cancellationToken)
    {
        return ExecuteNoContentAsync(
            database,
            () => _service.DeleteRouteAsync(database, purpose, version, cancellationToken));
    }

    /// <summary>
    /// Shared path for actions that return a value, which becomes the response body.
    /// </summary>
    private async Task<IActionResult> ExecuteAsync<T>(
        string database,
        Func<Task<T>> action,
        bool created = false)
    {
        // A whitespace-only value such as "  " counts as blank, so the request gets 400 and the
        // action is never invoked.
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest(new { message = "Database adı boş ola bilməz." });

        try
        {
            var result = await action();
            return created
                ? StatusCode(StatusCodes.Status201Created, result)
                : Ok(result);
        }
        catch (Exception exception)
        {
            // Every exception from the action, of any type, is caught here and mapped by
            // FromException, so none escapes to the framework's own error handling.
            return FromException(exception);
        }
    }

    /// <summary>
    /// Same guard and exception mapping as ExecuteAsync, for actions with no result; success yields
    /// 204 with an empty body.
    /// </summary>
    private async Task<IActionResult> ExecuteNoContentAsync(
        string database,
        Func<Task> action)
    {
        if (string.IsNullOrWhiteSpace(database))
            return BadRequest(new { message = "Database adı boş ola bilməz." });

        try
        {
            await action();
            return NoContent();
        }
        catch (Exception exception)
        {
            return FromException(exception);
        }
    }

    private IActionResult FromException(Exception exception)
    {
        // Four known exception types map to 400, 409, 404 and 503, each with a fixed error code
        // and the exception's own message. Any other exception falls to the last arm and gets 500
        // with a fixed message, so its text never reaches the client.
        return exception switch
        {
            MobilePrintValidationException =>
                BadRequest(new
                {
                    error = "invalid_print_settings",
                    message = exception.Message
                }),
            MobilePrintConcurrencyException =>
                Conflict(new
                {
                    error = "print_settings_changed",
                    message = exception.Message
                }),
            MobilePrintNotFoundException =>
                NotFound(new
                {
                    error = "print_settings_not_found",
                    message = exception.Message
                }),
            MobilePrintSchemaUnavailableException =>
                StatusCode(StatusCodes.Status503ServiceUnavailable, new
                {
                    error = "print_settings_migration_required",
                    message = exception.Message
                }),
            _ =>
                StatusCode(StatusCodes.Status500InternalServerError, new
                {
                    error = "print_settings_error",
                    message = "Çap ayarları əməliyyatı tamamlanmadı."
                })
        };
    }
}

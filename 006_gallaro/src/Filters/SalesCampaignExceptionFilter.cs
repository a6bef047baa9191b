/*
 * Exception filter that turns SQL errors pointing at missing schema objects into a 409 Conflict
 * reply with a fixed code and message, and lets every other exception pass on untouched.
 */
using Microsoft.AspNetCore.Mvc;
using Microsoft.AspNetCore.Mvc.Filters;
using Microsoft.Data.SqlClient;

namespace gallaro.Filters;

public sealed class SalesCampaignExceptionFilter : IExceptionFilter
{
    public const string SchemaNotReadyCode = "campaign_schema_not_ready";

    /// <summary>
    /// Only these four SQL Server error numbers count; any other number, even from the same query,
    /// is not matched.
    /// </summary>
    public static bool IsSchemaError(SqlException error) =>
        error.Number is 207 or 208 or 2715 or 2812;

    public void OnException(ExceptionContext context)
    {
        if (context.Exception is not SqlException sqlException ||
            !IsSchemaError(sqlException))
        {
            return;
        }

        context.Result = new ObjectResult(new
        {
            code = SchemaNotReadyCode,
            message = "Bu şöbənin kampaniya sistemi hazır deyil. Masaüstü tətbiqdə verilənlər bazası yeniləmələrini (185 və 186) tamamlayın."
        })
        {
            StatusCode = StatusCodes.Status409Conflict
        };
        // Marking the exception handled stops it from reaching later handlers, and the client
        // receives only the code and message fields.
        context.ExceptionHandled = true;
    }
}

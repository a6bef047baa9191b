/*
 * Defines four sealed exception types for mobile print settings. The validation and not-found
 * types carry a message supplied by the caller.
 */
using gallaro.Helper;
using Dapper;
using Newtonsoft.Json;

namespace gallaro.Services;

public sealed class MobilePrintValidationException : Exception
{
    public MobilePrintValidationException(string message) : base(message)
    {
    }
}

public sealed class MobilePrintConcurrencyException : Exception
{
    /// <summary>
    /// Takes no arguments, so every instance carries the same built-in message; the
    /// schema-unavailable type below works the same way.
    /// </summary>
    public MobilePrintConcurrencyException()
        : base("Çap ayarları başqa cihazda dəyişdirilib. Səhifəni yeniləyin.")
    {
    }
}

public sealed class MobilePrintNotFoundException : Exception
{
    public MobilePrintNotFoundException(string message) : base(message)
    {
    }
}

public sealed class MobilePrintSchemaUnavailableException : Exception
{
    public MobilePrintSchemaUnavailableException()
        : base("Mobil çap ayarları üçün database migration hələ tətbiq edilməyib.")
    {
    }
}

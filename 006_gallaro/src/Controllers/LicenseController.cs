/*
 * Reports whether the license stored in the named database is still valid. Status checks that
 * dbo.lisenziya exists, reads its newest row and turns the encrypted end date into a date through
 * DecodeSontarix. It answers 200 with a LicenseStatusResponse in every case, so a missing table,
 * missing row or unreadable date each comes back as inactive with its own message.
 */
using System.Data;
using System.Globalization;
using System.Security.Cryptography;
using System.Text;
using gallaro.Helper;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers;

[ApiController]
[Route("{database}/[controller]")]
public class LicenseController : ControllerBase
{
    private readonly IDbConnectionFactory _connectionFactory;
    /// <summary>
    /// Extra entropy for ProtectedData.Unprotect; it must match the bytes used when the value was
    /// protected, or decryption fails.
    /// </summary>
    private static readonly byte[] LicenseEntropy = Encoding.UTF8.GetBytes("LICENSE_ENTROPY_PLACEHOLDER");

    public LicenseController(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    [HttpGet("status")]
    public async Task<IActionResult> Status([FromRoute] string database)
    {
        if (string.IsNullOrWhiteSpace(database))
        {
            return BadRequest("Verilənlər bazası adı tələb olunur.");
        }

        using var connection = _connectionFactory.CreateConnection(database);
        // OBJECT_ID with type 'U' tests for a user table, so a database without it gets an
        // inactive answer rather than a SQL error.
        var tableExists = await connection.ExecuteScalarAsync<int>(@"
                SELECT CASE WHEN OBJECT_ID('dbo.lisenziya', 'U') IS NULL THEN 0 ELSE 1 END;
            ");

        if (tableExists == 0)
        {
            return Ok(new LicenseStatusResponse
            {
                Active = false,
                Title = string.Empty,
                Message = "Lisenziya cədvəli tapılmadı."
            });
        }

        // Only the row with the highest id counts; the end-date column is converted to text so it
        // arrives as the base64 string DecodeSontarix expects.
        var license = await connection.QueryFirstOrDefaultAsync<LicenseRow>(@"
                SELECT TOP (1)
                    ISNULL(title, '') AS Title,
                    ISNULL(CONVERT(nvarchar(512), sontarix), '') AS EncryptedEndDate
                FROM dbo.lisenziya
                ORDER BY id DESC;
            ");

        if (license == null)
        {
            return Ok(new LicenseStatusResponse
            {
                Active = false,
                Title = string.Empty,
                Message = "Lisenziya məlumatı tapılmadı."
            });
        }

        var endDate = DecodeSontarix(license.EncryptedEndDate);
        if (!endDate.HasValue)
        {
            return Ok(new LicenseStatusResponse
            {
                Active = false,
                Title = license.Title,
                Message = "Lisenziya tarixi oxunmadı."
            });
        }

        // The license stays active through its end date: an end date equal to today is active with
        // DaysLeft 0, and one ten days ahead gives 10.
        var today = DateTime.Today;
        var endDateOnly = endDate.Value.Date;
        var active = endDateOnly >= today;

        return Ok(new LicenseStatusResponse
        {
            Active = active,
            Title = license.Title,
            EndDate = endDateOnly,
            DaysLeft = active ? (endDateOnly - today).Days : 0,
            Message = active ? "Lisenziya aktivdir." : "Sizin lisenziyanız bitmişdir."
        });
    }

    /// <summary>
    /// Decodes base64, unprotects with Windows DPAPI at machine scope using the entropy above, then
    /// parses the UTF-8 text as an exact yyyy-MM-dd date. Bad base64, a failed unprotect or a
    /// different format is caught and yields null, as do blank input and non-Windows hosts.
    /// </summary>
    private static DateTime? DecodeSontarix(string encryptedText)
    {
        try
        {
            if (string.IsNullOrWhiteSpace(encryptedText) || !OperatingSystem.IsWindows())
            {
                return null;
            }

            var rawBytes = Convert.FromBase64String(encryptedText.Trim());
            var plainBytes = ProtectedData.Unprotect(rawBytes, LicenseEntropy, DataProtectionScope.LocalMachine);
            var value = Encoding.UTF8.GetString(plainBytes);
            return DateTime.ParseExact(value, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None);
        }
        catch
        {
            return null;
        }
    }

    /// <summary>Dapper SELECT nəticəsi uçun daxili sinif — anonymous type əvəzinə explicit class.</summary>
    private sealed class LicenseRow
    {
        public string Title { get; set; } = string.Empty;
        public string EncryptedEndDate { get; set; } = string.Empty;
    }
}

/// <summary>
/// EndDate stays null and DaysLeft 0 in every inactive response except an expired license, which
/// still carries its end date.
/// </summary>
public class LicenseStatusResponse
{
    public bool Active { get; set; }
    public DateTime? EndDate { get; set; }
    public int DaysLeft { get; set; }
    public string Title { get; set; } = string.Empty;
    public string Message { get; set; } = string.Empty;
}

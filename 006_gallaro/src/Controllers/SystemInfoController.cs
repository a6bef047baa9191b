/*
 * Reports three version numbers for one database: the service assembly's version, a fixed contract
 * number, and the highest value in that database's dbo.VersionInfo table. The connection comes
 * from IDbConnectionFactory using the route database name. The response is marked no-store, so
 * clients and proxies do not reuse an older answer.
 */
using System.Reflection;
using System.Threading;
using System.Threading.Tasks;
using gallaro.Helper;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers
{
    [ApiController]
    [Route("{database}/System")]
    public class SystemInfoController : ControllerBase
    {
        /// <summary>
        /// Fixed contract number sent to clients. It is separate from both the assembly version and
        /// the database version.
        /// </summary>
        private const int ContractVersion = 4;

        private readonly IDbConnectionFactory _connectionFactory;

        public SystemInfoController(IDbConnectionFactory connectionFactory)
        {
            _connectionFactory = connectionFactory;
        }

        [HttpGet("version")]
        [ResponseCache(NoStore = true, Location = ResponseCacheLocation.None)]
        public async Task<IActionResult> Version([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilenler bazasi adi teleb olunur.");

            using var connection = _connectionFactory.CreateConnection(database);
            // Returns 0 when dbo.VersionInfo does not exist or holds no rows, so a database
            // without the table reports 0 instead of failing. With CancellationToken.None the
            // query keeps running even if the client disconnects.
            var databaseVersion = await connection.ExecuteScalarAsync<long>(
                new CommandDefinition(
                    """
                    IF OBJECT_ID(N'dbo.VersionInfo', N'U') IS NULL
                    BEGIN
                        SELECT CONVERT(bigint, 0);
                        RETURN;
                    END;

                    SELECT ISNULL(MAX(CONVERT(bigint, [Version])), 0)
                    FROM dbo.VersionInfo;
                    """,
                    cancellationToken: CancellationToken.None));

            var assembly = typeof(SystemInfoController).Assembly;
            var info = assembly.GetCustomAttribute<AssemblyInformationalVersionAttribute>();
            // Uses the informational version with its build metadata removed first. If that is
            // missing, it falls back to the assembly version cut to three parts, and then to
            // 0.0.0.
            var apiVersion = NormalizeVersion(info?.InformationalVersion)
                             ?? assembly.GetName().Version?.ToString(3)
                             ?? "0.0.0";

            return Ok(new ApiVersionResponse
            {
                ApiVersion = apiVersion,
                ContractVersion = ContractVersion,
                DatabaseVersion = databaseVersion
            });
        }

        /// <summary>
        /// Cuts at the first '+', so "1.4.2+abc" becomes "1.4.2". Blank input gives null, which
        /// makes the caller fall back to the next source.
        /// </summary>
        private static string? NormalizeVersion(string? value)
        {
            if (string.IsNullOrWhiteSpace(value)) return null;

            var metadataIndex = value.IndexOf('+');
            return (metadataIndex < 0 ? value : value[..metadataIndex]).Trim();
        }
    }

    public sealed class ApiVersionResponse
    {
        public string ApiVersion { get; init; } = string.Empty;
        public int ContractVersion { get; init; }
        public long DatabaseVersion { get; init; }
    }
}

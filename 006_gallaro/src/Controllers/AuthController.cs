/*
 * Authenticates mobile users against a per-request database named in the route, then returns their
 * identity, an admin action token and their permission set. Login trims the credentials, looks up
 * a single user row, and checks that it is active and that the password matches. Only then does it
 * load permissions over the same connection and flatten them into fixed flags plus per-resource
 * access maps. Ping only checks that a database name was supplied.
 */
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;
using System.ComponentModel.DataAnnotations;

namespace gallaro.Controllers
{
    /// <summary>
    /// The {database} route segment picks which database each request runs against, through the
    /// connection factory.
    /// </summary>
    [ApiController]
    [Route("{database}/[controller]")]
    public class AuthController : ControllerBase
    {
        private readonly IDbConnectionFactory _connectionFactory;
        private readonly AdminActionTokenService _adminTokens;

        public AuthController(IDbConnectionFactory connectionFactory, AdminActionTokenService adminTokens)
        {
            _connectionFactory = connectionFactory;
            _adminTokens = adminTokens;
        }

        [HttpGet("ping")]
        public IActionResult Ping([FromRoute] string database)
        {
            // Returns 400 for a blank database name and 204 otherwise, without opening any
            // connection.
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilenler bazasi adi teleb olunur.");

            return NoContent();
        }

        [HttpPost("login")]
        public async Task<IActionResult> Login([FromRoute] string database, [FromBody] MobileLoginRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
                return BadRequest("Verilenler bazasi adi teleb olunur.");

            // Both values are trimmed, so leading or trailing spaces typed on the device are
            // ignored; a null field becomes empty and fails the length check below.
            var username = request.Username?.Trim() ?? string.Empty;
            var password = request.Password?.Trim() ?? string.Empty;
            if (username.Length == 0 || password.Length == 0)
                return BadRequest("Istifadeci adi ve sifre teleb olunur.");

            using var connection = _connectionFactory.CreateConnection(database);
            // The stored username is trimmed in SQL so it compares equal to the trimmed input. A
            // NULL aktiv column is read as active, and TOP (1) takes a single row if several
            // match.
            var user = await connection.QueryFirstOrDefaultAsync<UserRow>(@"
SELECT TOP (1)
    id AS Id,
    ISNULL(istifadeci, '') AS Username,
    ISNULL(parol, '') AS Password,
    ISNULL(adsoyad, '') AS FullName,
    ISNULL(aktiv, 1) AS Active
FROM dbo.istifadeciler
WHERE LTRIM(RTRIM(ISNULL(istifadeci, ''))) = @Username;
", new { Username = username });

            // An unknown user, an inactive user and a wrong password all give the same 401 body.
            // The stored password is trimmed and then compared ordinally, which is case-sensitive.
            if (user == null ||
                !user.Active ||
                !string.Equals(user.Password.Trim(), password, StringComparison.Ordinal))
            {
                return Unauthorized(new { Message = "Istifadeci adi ve ya sifre yanlisdir." });
            }

            // Runs only after the credential check, reusing the open connection, so permissions
            // are read from the same database.
            var permissions = await MobilePermissionService.LoadMobilePermissionsAsync(connection, user.Id);

            // FullName falls back to Username when blank; the token is issued for this database
            // and user id pair.
            return Ok(new MobileLoginResponse
            {
                UserId = user.Id,
                Username = user.Username,
                FullName = string.IsNullOrWhiteSpace(user.FullName) ? user.Username : user.FullName,
                AdminActionToken = _adminTokens.Issue(database, user.Id),
                Permissions = new MobilePermissions
                {
                    MobilHesabatGorme = permissions["MobilHesabatGorme"],
                    MobilEmeliyyatGorme = permissions["MobilEmeliyyatGorme"],
                    MobilSatisEtme = permissions["MobilSatisEtme"],
                    MobilSuretliBarkodAxtarisi = permissions["MobilSuretliBarkodAxtarisi"],
                    MobilBarkodAxtarisdaQaliqGorme = permissions["MobilBarkodAxtarisdaQaliqGorme"],
                    MobilQaliqdaGirisCixisGorme = permissions["MobilQaliqdaGirisCixisGorme"],
                    MobilQaliqdaGirisCixisEtme = permissions["MobilQaliqdaGirisCixisEtme"],
                    MobilMehsulDeyis = permissions["MobilMehsulDeyis"],
                    MobilSayim = permissions["MobilSayim"],
                    MobilMenfeetMeblegGorme = permissions["MobilMenfeetMeblegGorme"],
                    HomeAccess = PermissionCatalog.ResourceValues(permissions, "home"),
                    OperationAccess = PermissionCatalog.ResourceValues(permissions, "operation"),
                    ReportAccess = PermissionCatalog.ResourceValues(permissions, "report"),
                    ActionAccess = PermissionCatalog.ResourceValues(permissions, "action")
                }
            });
        }

        /// <summary>
        /// Dapper fills these properties from the column aliases in the login query, so renaming
        /// one means changing its alias too.
        /// </summary>
        private sealed class UserRow
        {
            public int Id { get; set; }
            public string Username { get; set; } = string.Empty;
            public string Password { get; set; } = string.Empty;
            public string FullName { get; set; } = string.Empty;
            public bool Active { get; set; }
        }
    }

    /// <summary>
    /// Because the controller uses [ApiController], a request missing either [Required] field is
    /// rejected with 400 before Login runs.
    /// </summary>
    public class MobileLoginRequest
    {
        [Required]
        public string Username { get; set; } = null!;

        [Required]
        public string Password { get; set; } = null!;
    }

    public class MobileLoginResponse
    {
        public int UserId { get; set; }
        public string? AdminActionToken { get; set; }
        public string Username { get; set; } = string.Empty;
        public string FullName { get; set; } = string.Empty;
        public MobilePermissions Permissions { get; set; } = new();
    }

    public class MobilePermissions
    {
        public bool MobilHesabatGorme { get; set; }
        public bool MobilEmeliyyatGorme { get; set; }
        public bool MobilSatisEtme { get; set; }
        public bool MobilSuretliBarkodAxtarisi { get; set; }
        public bool MobilBarkodAxtarisdaQaliqGorme { get; set; }
        public bool MobilQaliqdaGirisCixisGorme { get; set; }
        public bool MobilQaliqdaGirisCixisEtme { get; set; }
        public bool MobilMehsulDeyis { get; set; }
        public bool MobilSayim { get; set; }
        public bool MobilMenfeetMeblegGorme { get; set; }
        /// <summary>
        /// These maps start empty with case-insensitive keys, but Login replaces them with the maps
        /// built by ResourceValues.
        /// </summary>
        public IReadOnlyDictionary<string, bool> HomeAccess { get; set; } = new Dictionary<string, bool>(StringComparer.OrdinalIgnoreCase);
        public IReadOnlyDictionary<string, bool> OperationAccess { get; set; } = new Dictionary<string, bool>(StringComparer.OrdinalIgnoreCase);
        public IReadOnlyDictionary<string, bool> ReportAccess { get; set; } = new Dictionary<string, bool>(StringComparer.OrdinalIgnoreCase);
        public IReadOnlyDictionary<string, bool> ActionAccess { get; set; } = new Dictionary<string, bool>(StringComparer.OrdinalIgnoreCase);
    }
}

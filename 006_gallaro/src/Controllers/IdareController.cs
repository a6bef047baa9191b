/*
 * Exposes HTTP endpoints that read and edit one company database, chosen by the route's database
 * segment: users, their mobile permissions, permission templates, cashboxes and warehouses,
 * sellers and deletion passwords. Each action checks the route value and request body, opens its
 * own connection through the factory, and runs Dapper SQL or hands off to the permission and
 * seller services. User create and edit run in a serializable transaction and take two application
 * locks before checking that the username and PIN are unique, so two concurrent requests cannot
 * both claim the same value. Failures reported as InvalidOperationException become 400 responses
 * with the exception message.
 */
using gallaro.Helper;
using gallaro.Services;
using Dapper;
using Microsoft.AspNetCore.Mvc;

namespace gallaro.Controllers
{
    [ApiController]
    [Route("{database}/[controller]")]
    public class IdareController : ControllerBase
    {
        /// <summary>
        /// Builds a new connection for the database named in the route; every action disposes its
        /// connection when it returns.
        /// </summary>
        private readonly IDbConnectionFactory _connectionFactory;
        /// <summary>
        /// Seller creation and next-code lookup go through this service, which takes the database
        /// name rather than an open connection.
        /// </summary>
        private readonly SellerManagementService _sellerManagement;

        public IdareController(IDbConnectionFactory connectionFactory, SellerManagementService sellerManagement)
        {
            _connectionFactory = connectionFactory;
            _sellerManagement = sellerManagement;
        }

        /// <summary>
        /// Returns both lists in one response so a user form can fill its cashbox and warehouse
        /// pickers with a single call.
        /// </summary>
        [HttpGet("secimler")]
        public async Task<IActionResult> Secimler([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // If the table is missing, the batch returns an empty result with the same two columns
            // and stops, so Dapper reads zero rows instead of failing on an unknown table. Null
            // names come back as empty strings.
            const string kassalarSql = @"
IF OBJECT_ID(N'dbo.kassalar', N'U') IS NULL
BEGIN
    SELECT CAST(NULL AS int) AS id, CAST(NULL AS nvarchar(100)) AS ad WHERE 1 = 0;
    RETURN;
END;

SELECT id, ISNULL(kassaad, '') AS ad
FROM dbo.kassalar
ORDER BY id;
";

            var kassalar = await connection.QueryAsync(kassalarSql);

            // Same shape as the cashbox query: an empty typed result when the table is absent,
            // otherwise id and name ordered by id.
            const string ambarlarSql = @"
IF OBJECT_ID(N'dbo.ambarlar', N'U') IS NULL
BEGIN
    SELECT CAST(NULL AS int) AS id, CAST(NULL AS nvarchar(100)) AS ad WHERE 1 = 0;
    RETURN;
END;

SELECT id, ISNULL(ambarad, '') AS ad
FROM dbo.ambarlar
ORDER BY id;
";

            var ambarlar = await connection.QueryAsync(ambarlarSql);
            return Ok(new
            {
                kassalar = kassalar.ToList(),
                ambarlar = ambarlar.ToList()
            });
        }

        [HttpGet("istifadeciler")]
        public async Task<IActionResult> Istifadeciler([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // The parol and pinkod columns are always sent as empty strings, so stored passwords
            // and PINs never reach the client. A null aktiv is reported as 1.
            const string sql = @"
SELECT
    id,
    ISNULL(istifadeci, '') AS istifadeci,
    CAST('' AS nvarchar(1)) AS parol,
    ISNULL(adsoyad, '') AS adsoyad,
    ISNULL(aktiv, 1) AS aktiv,
    idambar,
    idkassa,
    CAST('' AS nvarchar(1)) AS pinkod,
    ISNULL(adminemail, '') AS adminemail,
    qeydtarix
FROM dbo.istifadeciler
ORDER BY id;
";

            var users = await connection.QueryAsync(sql);
            return Ok(users.ToList());
        }

        [HttpGet("icazeler")]
        public async Task<IActionResult> Icazeler([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // The whole catalog is returned as the service builds it; this action adds nothing
            // beyond the database-name check.
            var permissions = await MobilePermissionService.LoadPermissionCatalogAsync(connection);
            return Ok(permissions);
        }

        [HttpGet("mobil-icazeler")]
        public Task<IActionResult> MobilIcazeler([FromRoute] string database)
        {
            // Second route for the same catalog; both paths run the same code.
            return Icazeler(database);
        }

        [HttpGet("pin-yoxla")]
        public async Task<IActionResult> PinYoxla([FromRoute] string database, [FromQuery] string? pin, [FromQuery] int excludeId = 0)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            // A null or whitespace-only PIN becomes empty and is rejected; otherwise surrounding
            // spaces are dropped, so " 1234 " is checked as "1234".
            var pinCode = pin?.Trim() ?? string.Empty;
            if (pinCode.Length == 0)
            {
                return BadRequest("PIN kod qeyd olunmalidir.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // A negative excludeId is clamped to 0. An editing form passes the user's own id so
            // that user's current PIN is not reported as taken.
            var exists = await PinCodeExistsAsync(connection, pinCode, Math.Max(0, excludeId));
            return Ok(new
            {
                available = !exists,
                message = exists
                    ? "Bu PIN kod basqa istifadecide istifade olunur."
                    : "PIN kod istifade oluna biler."
            });
        }

        [HttpPost("istifadeciler")]
        public async Task<IActionResult> IstifadeciYarat([FromRoute] string database, [FromBody] IstifadeciRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            var validation = ValidateIstifadeci(request, isCreate: true, id: 0);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // Opened explicitly because a transaction can only begin on an open connection, and
            // every following query must share it.
            connection.Open();
            // Serializable isolation together with the application locks keeps the uniqueness
            // checks and the insert atomic with respect to other create or edit requests.
            using var transaction = connection.BeginTransaction(System.Data.IsolationLevel.Serializable);

            try
            {
                // Must run before the two existence checks; otherwise a parallel request could
                // pass the same checks before this insert commits.
                await LockUserIdentityAsync(connection, transaction, validation.Username, validation.PinCode);

                // Excluded id 0 means every existing row is compared on create.
                var usernameExists = await UserNameExistsAsync(connection, validation.Username, 0, transaction);
                if (usernameExists)
                {
                    throw new InvalidOperationException("Bu istifadeci adi artiq movcuddur.");
                }

                var pinExists = await PinCodeExistsAsync(connection, validation.PinCode, 0, transaction);
                if (pinExists)
                {
                    throw new InvalidOperationException("Bu PIN kod basqa istifadecide istifade olunur.");
                }

                // Inserts the row with the server's current time as the registration date and
                // reads the new identity back in the same batch. Parameters come from the
                // validation record's properties of the same names.
                const string sql = @"
INSERT INTO dbo.istifadeciler
(
    istifadeci,
    parol,
    adsoyad,
    qeydtarix,
    aktiv,
    idambar,
    idkassa,
    pinkod,
    adminemail
)
VALUES
(
    @Username,
    @Password,
    @FullName,
    GETDATE(),
    @Active,
    @WarehouseId,
    @CashboxId,
    @PinCode,
    @AdminEmail
);

SELECT CONVERT(int, SCOPE_IDENTITY());
";

                var id = await connection.ExecuteScalarAsync<int>(sql, validation, transaction);

                // A positive template id wins over an explicit permission list; a null or
                // non-positive id falls back to the list, and if neither is given no permissions
                // are written.
                if (request.TemplateId is > 0)
                {
                    await MobilePermissionService.ApplyTemplateToUserAsync(connection, id, request.TemplateId.Value, transaction);
                }
                else if (request.Permissions is not null)
                {
                    await MobilePermissionService.SaveUserPermissionsAsync(connection, id, ReadPermissionMap(request.Permissions), transaction);
                }

                // The user row and its permissions become visible together only here; an exception
                // thrown before this point means nothing is committed.
                transaction.Commit();

                return Ok(new
                {
                    success = true,
                    id,
                    message = "Istifadeci yaradildi."
                });
            }
            catch (InvalidOperationException ex)
            {
                transaction.Rollback();
                return BadRequest(ex.Message);
            }
        }

        [HttpPut("istifadeciler/{id:int}")]
        public async Task<IActionResult> IstifadeciRedakte([FromRoute] string database, [FromRoute] int id, [FromBody] IstifadeciRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Istifadeci id teleb olunur.");
            }

            var validation = ValidateIstifadeci(request, isCreate: false, id: id);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            using var connection = _connectionFactory.CreateConnection(database);
            connection.Open();
            using var transaction = connection.BeginTransaction(System.Data.IsolationLevel.Serializable);

            try
            {
                // Reads the stored name and PIN inside the transaction so the change detection
                // below compares against the same state the update will modify.
                const string currentUserSql = @"
SELECT
    ISNULL(istifadeci, '') AS Username,
    ISNULL(pinkod, '') AS PinCode
FROM dbo.istifadeciler
WHERE id = @Id;
";
                var currentUser = await connection.QueryFirstOrDefaultAsync<UserIdentityRow>(
                    currentUserSql,
                    new { Id = id },
                    transaction);
                if (currentUser is null)
                {
                    transaction.Rollback();
                    return NotFound("Istifadeci tapilmadi.");
                }

                // User 1's name is never updated by the SQL below, so it is never treated as
                // changed. Other names compare case-insensitively after trimming the stored value:
                // stored "Ali " against "ali" counts as unchanged and skips the duplicate check.
                var usernameChanged = id != 1 && !string.Equals(
                    currentUser.Username.Trim(),
                    validation.Username,
                    StringComparison.OrdinalIgnoreCase);
                // An empty PIN means keep the current one, so it never counts as a change. PINs
                // compare case-sensitively, so "ab12" against stored "AB12" is a change.
                var pinChanged = validation.PinCode.Length > 0 && !string.Equals(
                    currentUser.PinCode.Trim(),
                    validation.PinCode,
                    StringComparison.Ordinal);

                // Locks are taken even when nothing changed, so edits and creates touching the
                // same name or PIN run one after another.
                await LockUserIdentityAsync(connection, transaction, validation.Username, validation.PinCode);

                if (usernameChanged && await UserNameExistsAsync(connection, validation.Username, id, transaction))
                {
                    throw new InvalidOperationException("Bu istifadeci adi artiq movcuddur.");
                }

                if (pinChanged && await PinCodeExistsAsync(connection, validation.PinCode, id, transaction))
                {
                    throw new InvalidOperationException("Bu PIN kod basqa istifadecide istifade olunur.");
                }

                // User 1 keeps its name and is forced active whatever the request says. An empty
                // password or PIN leaves the stored value untouched; every other column is
                // overwritten, including nulls for warehouse and cashbox.
                const string sql = @"
UPDATE dbo.istifadeciler
SET istifadeci = CASE WHEN @Id = 1 THEN istifadeci ELSE @Username END,
    parol = CASE WHEN @Password = '' THEN parol ELSE @Password END,
    adsoyad = @FullName,
    aktiv = CASE WHEN @Id = 1 THEN 1 ELSE @Active END,
    idambar = @WarehouseId,
    idkassa = @CashboxId,
    pinkod = CASE WHEN @PinCode = '' THEN pinkod ELSE @PinCode END,
    adminemail = @AdminEmail
WHERE id = @Id;
";

                var updated = await connection.ExecuteAsync(sql, validation, transaction);
                // The row was found above, so zero affected rows here is handled as not found in
                // case it disappeared in between; the transaction is rolled back first.
                if (updated == 0)
                {
                    transaction.Rollback();
                    return NotFound("Istifadeci tapilmadi.");
                }

                // Same rule as on create: a positive template id replaces the permissions,
                // otherwise an explicit list is saved, otherwise permissions are left alone.
                if (request.TemplateId is > 0)
                {
                    await MobilePermissionService.ApplyTemplateToUserAsync(connection, id, request.TemplateId.Value, transaction);
                }
                else if (request.Permissions is not null)
                {
                    await MobilePermissionService.SaveUserPermissionsAsync(connection, id, ReadPermissionMap(request.Permissions), transaction);
                }

                transaction.Commit();

                return Ok(new
                {
                    success = true,
                    id,
                    message = "Istifadeci melumati yenilendi."
                });
            }
            catch (InvalidOperationException ex)
            {
                transaction.Rollback();
                return BadRequest(ex.Message);
            }
        }

        [HttpGet("istifadeciler/{id:int}/icazeler")]
        public async Task<IActionResult> IstifadeciIcazeleri([FromRoute] string database, [FromRoute] int id)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Istifadeci id teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // The existence check separates an unknown user (404) from a service failure (400).
            var userExists = await UserExistsAsync(connection, id);
            if (!userExists)
            {
                return NotFound("Istifadeci tapilmadi.");
            }

            try
            {
                var permissions = await MobilePermissionService.LoadUserPermissionItemsAsync(connection, id);
                return Ok(permissions);
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }
        }

        [HttpPut("istifadeciler/{id:int}/icazeler")]
        public async Task<IActionResult> IstifadeciIcazeleriniYaz([FromRoute] string database, [FromRoute] int id, [FromBody] MobilePermissionSaveRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Istifadeci id teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var userExists = await UserExistsAsync(connection, id);
            if (!userExists)
            {
                return NotFound("Istifadeci tapilmadi.");
            }

            try
            {
                // Runs without a transaction. A null permission list becomes an empty map rather
                // than an error.
                await MobilePermissionService.SaveUserPermissionsAsync(connection, id, ReadPermissionMap(request.Permissions));
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }

            return Ok(new
            {
                success = true,
                id,
                message = "Icazeler yenilendi."
            });
        }

        [HttpPost("istifadeciler/{id:int}/icaze-sablonu/{templateId:int}")]
        public async Task<IActionResult> IstifadeciyeSablonTetbiqEt([FromRoute] string database, [FromRoute] int id, [FromRoute] int templateId)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0 || templateId <= 0)
            {
                return BadRequest("Istifadeci ve sablon id teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var userExists = await UserExistsAsync(connection, id);
            if (!userExists)
            {
                return NotFound("Istifadeci tapilmadi.");
            }

            try
            {
                // The user is checked here, but whether the template exists is not checked in this
                // method; an InvalidOperationException from the service becomes a 400.
                await MobilePermissionService.ApplyTemplateToUserAsync(connection, id, templateId);
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }

            return Ok(new
            {
                success = true,
                id,
                templateId,
                message = "Sablon tetbiq edildi."
            });
        }

        [HttpGet("icaze-sablonlari")]
        public async Task<IActionResult> IcazeSablonlari([FromRoute] string database, [FromQuery] bool includeInactive = true)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            var templates = await MobilePermissionService.LoadTemplatesAsync(connection, includeInactive);
            return Ok(templates);
        }

        [HttpGet("icaze-sablonlari/{id:int}/icazeler")]
        public async Task<IActionResult> IcazeSablonuIcazeleri([FromRoute] string database, [FromRoute] int id)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Sablon id teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            try
            {
                var permissions = await MobilePermissionService.LoadTemplatePermissionItemsAsync(connection, id);
                return Ok(permissions);
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }
        }

        [HttpPost("icaze-sablonlari")]
        public Task<IActionResult> IcazeSablonuYarat([FromRoute] string database, [FromBody] PermissionTemplateRequest request)
            => SaveTemplate(database, 0, request);

        [HttpPut("icaze-sablonlari/{id:int}")]
        public Task<IActionResult> IcazeSablonuRedakte([FromRoute] string database, [FromRoute] int id, [FromBody] PermissionTemplateRequest request)
        {
            // Only edits check the id here; the database name is validated inside SaveTemplate for
            // both routes.
            if (id <= 0)
            {
                return Task.FromResult<IActionResult>(BadRequest("Sablon id teleb olunur."));
            }

            return SaveTemplate(database, id, request);
        }

        [HttpPut("icaze-sablonlari/{id:int}/aktiv")]
        public async Task<IActionResult> IcazeSablonuStatusu([FromRoute] string database, [FromRoute] int id, [FromBody] PermissionTemplateStatusRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Sablon id teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            try
            {
                // A body without Active, or with Active null, re-activates the template.
                await MobilePermissionService.SetTemplateActiveAsync(connection, id, request.Active ?? true);
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }

            return Ok(new
            {
                success = true,
                id,
                message = "Sablon statusu yenilendi."
            });
        }

        [HttpGet("saticilar")]
        public async Task<IActionResult> Saticilar([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // Sellers are sorted by name, with id breaking ties between equal names. Null store
            // ids come back as 0 and a null aktiv as 1.
            const string sql = @"
SELECT
    id,
    ISNULL(saticiadsoyad, '') AS saticiadsoyad,
    ISNULL(barkod, '') AS barkod,
    ISNULL(aktiv, 1) AS aktiv,
    ISNULL(idmagaza, 0) AS idmagaza,
    qeydtarixi
FROM dbo.saticilar
ORDER BY saticiadsoyad, id;
";

            var sellers = await connection.QueryAsync(sql);
            return Ok(sellers.ToList());
        }

        [HttpPost("saticilar")]
        public async Task<IActionResult> SaticiYarat([FromRoute] string database, [FromBody] SaticiRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            // A code is required unless the client asks for one to be generated, in which case an
            // empty or given code is passed along with the flag.
            var validation = ValidateSatici(request, requireCode: request?.AutoGenerateCode != true);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            try
            {
                // The command carries the trimmed, defaulted values from validation; the service
                // decides the final code and returns it as barkod.
                var created = await _sellerManagement.CreateAsync(database, new SellerCreateCommand(
                    validation.Ad,
                    validation.Kod,
                    validation.Aktiv,
                    validation.Idmagaza,
                    request?.AutoGenerateCode == true));
                return Ok(new
                {
                    success = true,
                    id = created.Id,
                    barkod = created.Code,
                    message = "Satici yaradildi."
                });
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }
        }

        [HttpGet("saticilar/novbeti-kod")]
        public async Task<IActionResult> SaticiNovbetiKod([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            try
            {
                // Returns the code the service would hand out next; nothing is stored by this
                // call.
                var code = await _sellerManagement.GetNextCodeAsync(database);
                return Ok(new { barkod = code });
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }
        }

        [HttpPut("saticilar/{id:int}")]
        public async Task<IActionResult> SaticiRedakte([FromRoute] string database, [FromRoute] int id, [FromBody] SaticiRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Satici id teleb olunur.");
            }

            // Edits always require a non-empty code, since this route has no generation option.
            var validation = ValidateSatici(request);
            if (!validation.IsValid)
            {
                return BadRequest(validation.Message);
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // Overwrites all four editable columns; the registration date is not touched.
            const string sql = @"
UPDATE dbo.saticilar
SET saticiadsoyad = @Ad,
    barkod = @Kod,
    aktiv = @Aktiv,
    idmagaza = @Idmagaza
WHERE id = @Id;
";

            var updated = await connection.ExecuteAsync(sql, new
            {
                Id = id,
                validation.Ad,
                validation.Kod,
                validation.Aktiv,
                validation.Idmagaza
            });

            if (updated == 0)
            {
                return NotFound("Satici tapilmadi.");
            }

            return Ok(new
            {
                success = true,
                id,
                message = "Satici yenilendi."
            });
        }

        [HttpGet("silinmeparollar")]
        public async Task<IActionResult> SilinmeParollar([FromRoute] string database)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // Returns each deletion password with its id; null values are sent as empty strings.
            const string sql = @"
SELECT
    id,
    ISNULL(silparol, '') AS silparol
FROM dbo.Silinmeparol
ORDER BY id;
";

            var items = await connection.QueryAsync(sql);
            return Ok(items.ToList());
        }

        [HttpPost("silinmeparollar")]
        public async Task<IActionResult> SilinmeParolYarat([FromRoute] string database, [FromBody] SilinmeParolRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            // The value is trimmed before storing, so surrounding spaces are not saved.
            var silparol = request.Silparol?.Trim() ?? string.Empty;
            if (silparol.Length == 0)
            {
                return BadRequest("Sifre qeyd olunmalidir.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            // Inserts and reads the new identity in one batch, the same pattern used for users.
            const string sql = @"
INSERT INTO dbo.Silinmeparol (silparol)
VALUES (@Silparol);

SELECT CONVERT(int, SCOPE_IDENTITY());
";

            var id = await connection.ExecuteScalarAsync<int>(sql, new { Silparol = silparol });
            return Ok(new
            {
                success = true,
                id,
                message = "Silinme sifresi yaradildi."
            });
        }

        [HttpPut("silinmeparollar/{id:int}")]
        public async Task<IActionResult> SilinmeParolRedakte([FromRoute] string database, [FromRoute] int id, [FromBody] SilinmeParolRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            if (id <= 0)
            {
                return BadRequest("Sifre id teleb olunur.");
            }

            // Same trim-and-require rule as on create; the row is matched by id only.
            var silparol = request.Silparol?.Trim() ?? string.Empty;
            if (silparol.Length == 0)
            {
                return BadRequest("Sifre qeyd olunmalidir.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            const string sql = @"
UPDATE dbo.Silinmeparol
SET silparol = @Silparol
WHERE id = @Id;
";

            var updated = await connection.ExecuteAsync(sql, new { Id = id, Silparol = silparol });
            if (updated == 0)
            {
                return NotFound("Sifre tapilmadi.");
            }

            return Ok(new
            {
                success = true,
                id,
                message = "Silinme sifresi yenilendi."
            });
        }

        /// <summary>
        /// Shared by create (id 0) and edit (positive id). Missing request fields get defaults:
        /// empty name and note, active true, all-permissions false, and an empty map when no
        /// permission list is sent.
        /// </summary>
        private async Task<IActionResult> SaveTemplate(string database, int id, PermissionTemplateRequest request)
        {
            if (string.IsNullOrWhiteSpace(database))
            {
                return BadRequest("Verilenler bazasi adi teleb olunur.");
            }

            using var connection = _connectionFactory.CreateConnection(database);
            try
            {
                // Returns the id the service saved under, which is the new id on create.
                var savedId = await MobilePermissionService.SaveTemplateAsync(
                    connection,
                    id,
                    request.Name ?? string.Empty,
                    request.Note ?? string.Empty,
                    request.Active ?? true,
                    request.AllPermissions ?? false,
                    ReadPermissionMap(request.Permissions));

                return Ok(new
                {
                    success = true,
                    id = savedId,
                    message = "Sablon saxlanildi."
                });
            }
            catch (InvalidOperationException ex)
            {
                return BadRequest(ex.Message);
            }
        }

        /// <summary>
        /// Runs without a transaction; only used by actions that do not lock.
        /// </summary>
        private static async Task<bool> UserExistsAsync(System.Data.IDbConnection connection, int id)
        {
            const string sql = @"SELECT COUNT(1) FROM dbo.istifadeciler WHERE id = @Id;";

            var count = await connection.ExecuteScalarAsync<int>(sql, new { Id = id });
            return count > 0;
        }

        /// <summary>
        /// Stored names are trimmed on the database side, while the incoming name is already
        /// trimmed by validation, so "ali " and "ali" match. Case sensitivity follows the column's
        /// collation.
        /// </summary>
        private static async Task<bool> UserNameExistsAsync(
            System.Data.IDbConnection connection,
            string username,
            int excludedId,
            System.Data.IDbTransaction? transaction = null)
        {
            const string sql = @"
SELECT COUNT(1)
FROM dbo.istifadeciler
WHERE LTRIM(RTRIM(ISNULL(istifadeci, ''))) = @Username
  AND id <> @ExcludedId;
";

            // Passing the transaction is required when called inside one; on a connection with an
            // open transaction the command has to be enlisted in it.
            var count = await connection.ExecuteScalarAsync<int>(
                sql,
                new { Username = username, ExcludedId = excludedId },
                transaction);
            return count > 0;
        }

        /// <summary>
        /// Same pattern as the username check: trimmed stored PINs compared to the trimmed input,
        /// excluding one id (0 excludes nothing).
        /// </summary>
        private static async Task<bool> PinCodeExistsAsync(
            System.Data.IDbConnection connection,
            string pinCode,
            int excludedId,
            System.Data.IDbTransaction? transaction = null)
        {
            const string sql = @"
SELECT COUNT(1)
FROM dbo.istifadeciler
WHERE LTRIM(RTRIM(ISNULL(pinkod, ''))) = @PinCode
  AND id <> @ExcludedId;
";

            var count = await connection.ExecuteScalarAsync<int>(
                sql,
                new { PinCode = pinCode, ExcludedId = excludedId },
                transaction);
            return count > 0;
        }

        /// <summary>
        /// Takes two exclusive application locks owned by the transaction, one keyed by PIN and one
        /// by lowercased username, so they are released when the transaction commits or rolls back.
        /// Both callers take the PIN lock first and the name lock second.
        /// </summary>
        private static async Task LockUserIdentityAsync(
            System.Data.IDbConnection connection,
            System.Data.IDbTransaction transaction,
            string username,
            string pinCode)
        {
            // sp_getapplock returns 0 or 1 when the lock is granted and a negative value on
            // timeout, deadlock or error; the final SELECT yields 1 only when both calls
            // succeeded. Each waits at most 10000 ms.
            const string sql = @"
DECLARE @PinResult int;
EXEC @PinResult = sys.sp_getapplock
    @Resource = @PinResource,
    @LockMode = 'Exclusive',
    @LockOwner = 'Transaction',
    @LockTimeout = 10000;
DECLARE @UserResult int;
EXEC @UserResult = sys.sp_getapplock
    @Resource = @UserResource,
    @LockMode = 'Exclusive',
    @LockOwner = 'Transaction',
    @LockTimeout = 10000;
SELECT CASE WHEN @PinResult >= 0 AND @UserResult >= 0 THEN 1 ELSE 0 END;
";

            var lockAcquired = await connection.ExecuteScalarAsync<int>(
                sql,
                new
                {
                    PinResource = "SelviRo:UserPin:" + pinCode,
                    UserResource = "SelviRo:UserName:" + username.ToLowerInvariant()
                },
                transaction);
            // Throwing InvalidOperationException lets the calling action roll back and answer 400
            // with a retry message.
            if (lockAcquired != 1)
            {
                throw new InvalidOperationException("PIN kod ve istifadeci adi yoxlanila bilmedi. Yeniden cehd edin.");
            }
        }

        /// <summary>
        /// Turns the request list into a code-to-allowed map for the permission service. Keys
        /// compare case-insensitively, so a later entry for the same code overwrites an earlier
        /// one.
        /// </summary>
        private static Dictionary<string, bool> ReadPermissionMap(IEnumerable<MobilePermissionRequest>? permissions)
        {
            var result = new Dictionary<string, bool>(StringComparer.OrdinalIgnoreCase);
            if (permissions is null)
            {
                return result;
            }

            foreach (var permission in permissions)
            {
                // Code is preferred over Column; entries with neither, or only whitespace, are
                // skipped.
                var identifier = (permission.Code ?? permission.Column ?? string.Empty).Trim();
                if (identifier.Length == 0)
                {
                    continue;
                }

                // A known identifier is stored under the catalog's own code, so a request that
                // names a permission by either form lands on one key.
                var definition = PermissionCatalog.Find(identifier);
                if (definition is not null)
                {
                    result[definition.Code] = permission.Allowed ?? false;
                    continue;
                }

                // Unknown identifiers are kept as sent. Example: Code "x" allowed true followed by
                // Column "X" with Allowed null leaves one entry under key "x" with value false,
                // because the indexer keeps the first key and null becomes false.
                result[identifier] = permission.Allowed ?? false;
            }

            return result;
        }

        /// <summary>
        /// Trims and defaults the request into a record whose property names match the user SQL
        /// parameters. Create always passes id 0, so the user-1 exemption below only applies to
        /// edits.
        /// </summary>
        private static IstifadeciValidation ValidateIstifadeci(IstifadeciRequest request, bool isCreate, int id)
        {
            if (request is null)
            {
                return IstifadeciValidation.Invalid("Istifadeci melumati teleb olunur.");
            }

            var username = request.Istifadeci?.Trim() ?? string.Empty;
            // User 1 may be sent without a name because the update SQL never changes it; every
            // other user needs one.
            if (id != 1 && username.Length == 0)
            {
                return IstifadeciValidation.Invalid("Istifadeci adi qeyd olunmalidir.");
            }

            // An empty password is allowed: on edit it keeps the stored password, on create it
            // inserts an empty string.
            var password = request.Parol?.Trim() ?? string.Empty;
            var pinCode = request.Pinkod?.Trim() ?? string.Empty;

            // Only creation requires a PIN; on edit an empty PIN keeps the current one.
            if (isCreate && pinCode.Length == 0)
            {
                return IstifadeciValidation.Invalid("PIN kod qeyd olunmalidir.");
            }

            if (isCreate && username.Length == 0)
            {
                return IstifadeciValidation.Invalid("Istifadeci adi qeyd olunmalidir.");
            }

            // Active defaults to true when omitted, and warehouse and cashbox ids that are
            // missing, zero or negative become null.
            return IstifadeciValidation.Valid(
                id,
                username,
                password,
                request.Adsoyad?.Trim() ?? string.Empty,
                request.Aktiv ?? true,
                NormalizeId(request.Idambar),
                NormalizeId(request.Idkassa),
                pinCode,
                request.Adminemail?.Trim() ?? string.Empty);
        }

        /// <summary>
        /// Validates seller input; the name is always required, the code only when requireCode is
        /// true.
        /// </summary>
        private static SaticiValidation ValidateSatici(SaticiRequest request, bool requireCode = true)
        {
            if (request is null)
            {
                return SaticiValidation.Invalid("Satici melumati teleb olunur.");
            }

            var ad = request.Saticiadsoyad?.Trim() ?? string.Empty;
            if (ad.Length == 0)
            {
                return SaticiValidation.Invalid("Satici adi qeyd olunmalidir.");
            }

            var kod = request.Barkod?.Trim() ?? string.Empty;
            if (requireCode && kod.Length == 0)
            {
                return SaticiValidation.Invalid("Satici kodu qeyd olunmalidir.");
            }

            // Active defaults to true and a missing store id becomes 0, unlike user ids which
            // become null.
            return SaticiValidation.Valid(
                ad,
                kod,
                request.Aktiv ?? true,
                request.Idmagaza ?? 0);
        }

        /// <summary>
        /// Maps 0, negatives and null to null so non-positive ids are stored as NULL; for example
        /// -3 gives null and 7 gives 7.
        /// </summary>
        private static int? NormalizeId(int? value)
            => value.HasValue && value.Value > 0 ? value.Value : null;

        /// <summary>
        /// Body for user create and edit; every field is optional and validation supplies defaults.
        /// </summary>
        public sealed class IstifadeciRequest
        {
            public string? Istifadeci { get; set; }
            public string? Parol { get; set; }
            public string? Adsoyad { get; set; }
            public bool? Aktiv { get; set; }
            public int? Idambar { get; set; }
            public int? Idkassa { get; set; }
            public string? Pinkod { get; set; }
            public string? Adminemail { get; set; }
            public int? TemplateId { get; set; }
            public List<MobilePermissionRequest>? Permissions { get; set; }
        }

        /// <summary>
        /// Body for replacing a user's permissions directly.
        /// </summary>
        public sealed class MobilePermissionSaveRequest
        {
            public List<MobilePermissionRequest>? Permissions { get; set; }
        }

        /// <summary>
        /// One permission entry; it may name the permission by Code or by Column, and a null
        /// Allowed counts as denied.
        /// </summary>
        public sealed class MobilePermissionRequest
        {
            public string? Code { get; set; }
            public string? Column { get; set; }
            public bool? Allowed { get; set; }
        }

        /// <summary>
        /// Body for template create and edit; null fields are defaulted in SaveTemplate.
        /// </summary>
        public sealed class PermissionTemplateRequest
        {
            public string? Name { get; set; }
            public string? Note { get; set; }
            public bool? Active { get; set; }
            public bool? AllPermissions { get; set; }
            public List<MobilePermissionRequest>? Permissions { get; set; }
        }

        /// <summary>
        /// A null Active is treated as true by the status action.
        /// </summary>
        public sealed class PermissionTemplateStatusRequest
        {
            public bool? Active { get; set; }
        }
        /// <summary>
        /// Receives the stored name and PIN by the column aliases in the edit query; the defaults
        /// keep both non-null.
        /// </summary>
        private sealed class UserIdentityRow
        {
            public string Username { get; set; } = string.Empty;
            public string PinCode { get; set; } = string.Empty;
        }

        /// <summary>
        /// Body for seller create and edit; AutoGenerateCode only affects creation.
        /// </summary>
        public sealed class SaticiRequest
        {
            public string? Saticiadsoyad { get; set; }
            public string? Barkod { get; set; }
            public bool? Aktiv { get; set; }
            public int? Idmagaza { get; set; }
            public bool? AutoGenerateCode { get; set; }
        }

        /// <summary>
        /// Body for both deletion-password actions.
        /// </summary>
        public sealed class SilinmeParolRequest
        {
            public string? Silparol { get; set; }
        }

        /// <summary>
        /// Either an error message or the normalized user values; its property names double as the
        /// SQL parameter names for the insert and update.
        /// </summary>
        private sealed record IstifadeciValidation(
            bool IsValid,
            string? Message,
            int Id,
            string Username,
            string Password,
            string FullName,
            bool Active,
            int? WarehouseId,
            int? CashboxId,
            string PinCode,
            string AdminEmail)
        {
            /// <summary>
            /// Invalid results carry neutral defaults; callers read only IsValid and Message from
            /// them.
            /// </summary>
            public static IstifadeciValidation Invalid(string message) => new(false, message, 0, string.Empty, string.Empty, string.Empty, true, null, null, string.Empty, string.Empty);

            public static IstifadeciValidation Valid(int id, string username, string password, string fullName, bool active, int? warehouseId, int? cashboxId, string pinCode, string adminEmail)
                => new(true, string.Empty, id, username, password, fullName, active, warehouseId, cashboxId, pinCode, adminEmail);
        }

        /// <summary>
        /// Seller counterpart of the user validation record, used to build the service command and
        /// the update parameters.
        /// </summary>
        private sealed record SaticiValidation(
            bool IsValid,
            string? Message,
            string Ad,
            string Kod,
            bool Aktiv,
            int Idmagaza)
        {
            public static SaticiValidation Invalid(string message) => new(false, message, string.Empty, string.Empty, true, 0);

            public static SaticiValidation Valid(string ad, string kod, bool aktiv, int idmagaza)
                => new(true, string.Empty, ad, kod, aktiv, idmagaza);
        }
    }
}

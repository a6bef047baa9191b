/*
 * Reads and writes staff permissions and permission templates in SQL Server through Dapper. Each
 * call rebuilds the list of permission definitions from the bit columns of dbo.selahiyetler,
 * adding PermissionCatalog.Mobile when dbo.mobil_istifadeci_icazeleri exists, and every load and
 * save works from that list. When that table exists, mobile permissions are stored as one row per
 * granted code. Other permissions, and mobile ones when the table is absent, are bit columns on
 * one dbo.selahiyetler row per user. User id 1 gets every permission on load and save. Templates
 * are applied by loading their values and passing them to SaveUserPermissionsAsync.
 */
using System.Text;
using Dapper;

namespace gallaro.Services;

public static class MobilePermissionService
{
    private const string MobileUserPermissionsTable = "dbo.mobil_istifadeci_icazeleri";

    /// <summary>
    /// Returns a value for every code in PermissionCatalog.Mobile, keyed case-insensitively by
    /// Code. It uses the row-per-grant table when it exists and falls back to the bit columns of
    /// dbo.selahiyetler otherwise.
    /// </summary>
    public static async Task<Dictionary<string, bool>> LoadMobilePermissionsAsync(
        System.Data.IDbConnection connection,
        int userId)
    {
        var mobilePermissions = PermissionCatalog.Mobile;
        // User id 1 gets every mobile permission without touching the database.
        if (userId == 1)
        {
            return mobilePermissions.ToDictionary(
                item => item.Code,
                _ => true,
                StringComparer.OrdinalIgnoreCase);
        }

        // Starts with everything denied, so only stored grants or column values turn entries on.
        var permissions = mobilePermissions.ToDictionary(
            item => item.Code,
            _ => false,
            StringComparer.OrdinalIgnoreCase);

        if (await MobileUserPermissionsTableExistsAsync(connection))
        {
            var storedPermissions = await connection.QueryAsync<string>(
                """
                SELECT icaze_kodu
                FROM dbo.mobil_istifadeci_icazeleri
                WHERE idistifadeci = @UserId;
                """,
                new { UserId = userId });

            // Stored rows may hold either the DatabaseColumn or the Code of a permission, so both
            // lookups are built. SaveUserPermissionsAsync writes DatabaseColumn but deletes under
            // both names.
            var byStorageCode = mobilePermissions.ToDictionary(
                item => item.DatabaseColumn,
                item => item,
                StringComparer.OrdinalIgnoreCase);
            var byCode = mobilePermissions.ToDictionary(
                item => item.Code,
                item => item,
                StringComparer.OrdinalIgnoreCase);

            foreach (var storedPermission in storedPermissions)
            {
                // Unknown stored codes are ignored. A row with no matching definition grants
                // nothing.
                if (byStorageCode.TryGetValue(storedPermission, out var permission) ||
                    byCode.TryGetValue(storedPermission, out permission))
                {
                    permissions[permission.Code] = true;
                }
            }

            return PermissionCatalog.NormalizeMobilePermissionValues(permissions);
        }

        // From here the row-per-grant table is absent, and values come from whichever catalog
        // columns exist on dbo.selahiyetler.
        var existingColumns = await LoadExistingPermissionColumnsAsync(connection, mobilePermissions);

        // If none of the catalog's columns exist on dbo.selahiyetler, every mobile permission is
        // granted rather than all denied.
        if (existingColumns.Count == 0)
        {
            foreach (var code in permissions.Keys.ToList())
            {
                permissions[code] = true;
            }

            return permissions;
        }

        // Permissions flagged DefaultAllowedWhenMissing count as granted when their column is
        // absent. Permissions whose column exists are read below.
        foreach (var permission in mobilePermissions.Where(item =>
                     item.DefaultAllowedWhenMissing && !existingColumns.Contains(item.DatabaseColumn)))
        {
            permissions[permission.Code] = true;
        }

        // Each column becomes MAX(CAST(ISNULL(col, 0) AS int)) aliased to the permission's Code. A
        // NULL counts as 0, and if the user has several rows, one set bit grants it. Example: rows
        // holding NULL and 1 give 1.
        var selectParts = mobilePermissions
            .Where(item => existingColumns.Contains(item.DatabaseColumn))
            .Select(item =>
                "MAX(CAST(ISNULL(" +
                MobilePermissionCatalog.QuoteName(item.DatabaseColumn) +
                ", 0) AS int)) AS " +
                MobilePermissionCatalog.QuoteName(item.Code))
            .ToList();

        if (selectParts.Count == 0)
        {
            return permissions;
        }

        var row = await connection.QueryFirstOrDefaultAsync<dynamic>(
            $"""
            SELECT {string.Join(", ", selectParts)}
            FROM dbo.selahiyetler
            WHERE idistifadeci = @UserId;
            """,
            new { UserId = userId });

        // A user with no dbo.selahiyetler row keeps the defaults built above and is not given a
        // row here.
        if (row is null)
        {
            return permissions;
        }

        // Dapper's dynamic rows can be read as a dictionary keyed by column alias, and the aliases
        // here are the permission Codes.
        var values = (IDictionary<string, object?>)row;
        foreach (var permission in mobilePermissions)
        {
            if (values.TryGetValue(permission.Code, out var value))
            {
                permissions[permission.Code] = MobilePermissionCatalog.ToBool(value);
            }
        }

        return PermissionCatalog.NormalizeMobilePermissionValues(permissions);
    }

    /// <summary>
    /// Lists every current definition with all values false, for showing the permission list with
    /// nothing selected.
    /// </summary>
    public static async Task<IReadOnlyList<MobilePermissionValue>> LoadPermissionCatalogAsync(
        System.Data.IDbConnection connection)
    {
        var definitions = await LoadPermissionDefinitionsAsync(connection);
        var emptyValues = definitions.ToDictionary(
            item => item.Code,
            _ => false,
            StringComparer.OrdinalIgnoreCase);

        return ToPermissionItems(definitions, emptyValues);
    }

    /// <summary>
    /// Builds the display items for one user, combining definitions from the database with that
    /// user's stored values.
    /// </summary>
    public static async Task<IReadOnlyList<MobilePermissionValue>> LoadUserPermissionItemsAsync(
        System.Data.IDbConnection connection,
        int userId)
    {
        var definitions = await LoadPermissionDefinitionsAsync(connection);
        // The administrator check runs before anything is written, so viewing user 1 never creates
        // a dbo.selahiyetler row.
        if (userId == 1)
        {
            var allValues = definitions.ToDictionary(
                item => item.Code,
                _ => true,
                StringComparer.OrdinalIgnoreCase);

            return ToPermissionItems(definitions, allValues);
        }

        // Viewing any other user inserts an empty dbo.selahiyetler row for them if none exists.
        await EnsureUserPermissionRowAsync(connection, userId);
        var values = await LoadPermissionValuesAsync(connection, userId, definitions);
        return ToPermissionItems(definitions, values);
    }

    /// <summary>
    /// Writes the given values for one user. The optional transaction is passed to every command,
    /// so ApplyTemplateToUserAsync can run the whole save inside its caller's transaction.
    /// </summary>
    public static async Task SaveUserPermissionsAsync(
        System.Data.IDbConnection connection,
        int userId,
        IReadOnlyDictionary<string, bool> permissions,
        System.Data.IDbTransaction? transaction = null)
    {
        var definitions = await LoadPermissionDefinitionsAsync(connection, transaction);
        var normalizedPermissions = PermissionCatalog.NormalizeMobilePermissionValues(permissions);
        var isAdministrator = userId == 1;

        // For user 1 every definition is written as granted, whatever the input says. For others
        // only definitions found in the input, by Code or by DatabaseColumn, are written, and
        // permissions left out of the dictionary keep their stored values.
        var updates = isAdministrator
            ? definitions.ToList()
            : definitions
                .Where(item => TryFindPermissionValue(normalizedPermissions, item, out _))
                .ToList();

        if (updates.Count == 0)
        {
            return;
        }

        var mobileTableExists = await MobileUserPermissionsTableExistsAsync(connection, transaction);
        var mobileUpdates = updates.Where(item => item.IsMobile).ToList();
        // Mobile permissions go to the row-per-grant table only when it exists. The legacy column
        // update below may also write them when a matching column exists.
        if (mobileTableExists && mobileUpdates.Count > 0)
        {
            foreach (var permission in mobileUpdates)
            {
                var allowed = isAdministrator;
                if (!isAdministrator)
                {
                    TryFindPermissionValue(normalizedPermissions, permission, out allowed);
                }

                // A grant upserts the user's row, stored under DatabaseColumn, and refreshes
                // yenilendi if it already exists. A denial deletes rows stored under either
                // DatabaseColumn or Code, because loading accepts both.
                if (allowed)
                {
                    await connection.ExecuteAsync(
                        """
                        MERGE dbo.mobil_istifadeci_icazeleri AS target
                        USING
                        (
                            SELECT @UserId AS idistifadeci,
                                   @PermissionCode AS icaze_kodu
                        ) AS source
                            ON target.idistifadeci = source.idistifadeci
                           AND target.icaze_kodu = source.icaze_kodu
                        WHEN MATCHED THEN
                            UPDATE SET yenilendi = SYSDATETIME()
                        WHEN NOT MATCHED THEN
                            INSERT (idistifadeci, icaze_kodu)
                            VALUES (source.idistifadeci, source.icaze_kodu);
                        """,
                        new
                        {
                            UserId = userId,
                            PermissionCode = permission.DatabaseColumn
                        },
                        transaction);
                }
                else
                {
                    await connection.ExecuteAsync(
                        """
                        DELETE FROM dbo.mobil_istifadeci_icazeleri
                        WHERE idistifadeci = @UserId
                          AND icaze_kodu IN @PermissionCodes;
                        """,
                        new
                        {
                            UserId = userId,
                            PermissionCodes = new[] { permission.DatabaseColumn, permission.Code }
                        },
                        transaction);
                }
            }
        }

        // Only definitions with an actual column in dbo.selahiyetler can be written by the UPDATE.
        // Mobile ones with a column are written here as well as to the row table.
        var existingColumns = await LoadExistingPermissionColumnsAsync(connection, updates, transaction);
        var legacyUpdates = updates
            .Where(item => !item.IsMobile || !mobileTableExists || existingColumns.Contains(item.DatabaseColumn))
            .Where(item => existingColumns.Contains(item.DatabaseColumn))
            .ToList();

        if (legacyUpdates.Count == 0)
        {
            return;
        }

        // The UPDATE needs a row to hit, so an empty row is inserted first for a user who has
        // none.
        await EnsureUserPermissionRowAsync(connection, userId, transaction);

        // Column names go into the SET text and each value is bound as a parameter named after the
        // permission's Code. Example: column X with code y gives "X = @y".
        var setParts = string.Join(", ", legacyUpdates.Select(item =>
            MobilePermissionCatalog.QuoteName(item.DatabaseColumn) + " = @" + item.Code));

        var parameters = new DynamicParameters();
        parameters.Add("UserId", userId);
        foreach (var permission in legacyUpdates)
        {
            var allowed = isAdministrator;
            if (!isAdministrator)
            {
                TryFindPermissionValue(normalizedPermissions, permission, out allowed);
            }

            // For a non-administrator every item in legacyUpdates was found in the input, so
            // allowed holds the requested value.
            parameters.Add(permission.Code, allowed);
        }

        await connection.ExecuteAsync(
            $"""
            UPDATE dbo.selahiyetler
            SET {setParts}
            WHERE idistifadeci = @UserId;
            """,
            parameters,
            transaction);
    }

    /// <summary>
    /// Returns template headers, or an empty list when either template table is missing.
    /// </summary>
    public static async Task<IReadOnlyList<PermissionTemplateSummary>> LoadTemplatesAsync(
        System.Data.IDbConnection connection,
        bool includeInactive)
    {
        if (!await TemplateTablesExistAsync(connection))
        {
            return Array.Empty<PermissionTemplateSummary>();
        }

        // A NULL aktiv counts as active and a NULL sira as 500. Rows are sorted by that order,
        // then name, then id, so the order is stable for equal values.
        var rows = await connection.QueryAsync<PermissionTemplateRow>(
            """
            SELECT
                id AS Id,
                ISNULL(sablon_kodu, '') AS Code,
                ISNULL(sablon_adi, '') AS Name,
                ISNULL(qeyd, '') AS Note,
                CAST(ISNULL(aktiv, 1) AS bit) AS Active,
                CAST(ISNULL(sistem, 0) AS bit) AS [System],
                CAST(ISNULL(butun_icazeler, 0) AS bit) AS AllPermissions,
                ISNULL(sira, 500) AS [Order]
            FROM dbo.selahiyet_sablonlari
            WHERE (@IncludeInactive = 1 OR ISNULL(aktiv, 1) = 1)
            ORDER BY ISNULL(sira, 500), ISNULL(sablon_adi, ''), id;
            """,
            new { IncludeInactive = includeInactive });

        return rows
            .Select(item => new PermissionTemplateSummary(
                item.Id,
                item.Code,
                item.Name,
                item.Note,
                item.Active,
                item.System,
                item.AllPermissions,
                item.Order))
            .ToList();
    }

    /// <summary>
    /// Returns display items for a template. When the template tables are missing, every value is
    /// false.
    /// </summary>
    public static async Task<IReadOnlyList<MobilePermissionValue>> LoadTemplatePermissionItemsAsync(
        System.Data.IDbConnection connection,
        int templateId)
    {
        var definitions = await LoadPermissionDefinitionsAsync(connection);
        if (!await TemplateTablesExistAsync(connection))
        {
            var emptyValues = definitions.ToDictionary(
                item => item.Code,
                _ => false,
                StringComparer.OrdinalIgnoreCase);

            return ToPermissionItems(definitions, emptyValues);
        }

        var values = await LoadTemplatePermissionsAsync(connection, templateId, definitions);
        return ToPermissionItems(definitions, values);
    }

    /// <summary>
    /// Creates or updates a template and its full permission set in one transaction, and returns
    /// the template's id.
    /// </summary>
    public static async Task<int> SaveTemplateAsync(
        System.Data.IDbConnection connection,
        int templateId,
        string name,
        string? note,
        bool active,
        bool allPermissions,
        IReadOnlyDictionary<string, bool> permissions)
    {
        // A null or whitespace-only name is rejected before any database call.
        var cleanName = (name ?? string.Empty).Trim();
        if (cleanName.Length == 0)
        {
            throw new InvalidOperationException("Sablon adi bos ola bilmez.");
        }

        await RequireTemplateTablesAsync(connection);
        var definitions = await LoadPermissionDefinitionsAsync(connection);
        var normalizedPermissions = PermissionCatalog.NormalizeMobilePermissionValues(permissions);

        // BeginTransaction needs an open connection, while Dapper opens a closed connection only
        // for the span of a single command.
        if (connection.State != System.Data.ConnectionState.Open)
        {
            connection.Open();
        }

        using var transaction = connection.BeginTransaction();
        try
        {
            // The code comes only from the name. With templateId 0 or less, saving a name whose
            // code already exists updates that template instead of inserting a second one.
            var code = BuildTemplateCode(cleanName);
            // When templateId is positive, the template is updated by id, and error 51002 is
            // raised if no row matched; the stored code is not changed. Otherwise it looks up the
            // code, inserting a template with sistem 0 and sira 500 or updating the one it found.
            // The final SELECT returns the id in every branch.
            var savedId = await connection.ExecuteScalarAsync<int>(
                """
                DECLARE @TemplateId int = @InputTemplateId;

                IF @TemplateId > 0
                BEGIN
                    UPDATE dbo.selahiyet_sablonlari
                    SET sablon_adi = @Name,
                        qeyd = @Note,
                        aktiv = @Active,
                        butun_icazeler = @AllPermissions,
                        yenilendi = SYSDATETIME()
                    WHERE id = @TemplateId;

                    IF @@ROWCOUNT = 0
                        THROW 51002, 'Sablon tapilmadi.', 1;
                END
                ELSE
                BEGIN
                    SELECT @TemplateId = id
                    FROM dbo.selahiyet_sablonlari
                    WHERE sablon_kodu = @Code;

                    IF @TemplateId IS NULL
                    BEGIN
                        INSERT INTO dbo.selahiyet_sablonlari
                            (sablon_kodu, sablon_adi, qeyd, aktiv, sistem, butun_icazeler, sira)
                        VALUES
                            (@Code, @Name, @Note, @Active, 0, @AllPermissions, 500);

                        SET @TemplateId = CONVERT(int, SCOPE_IDENTITY());
                    END
                    ELSE
                    BEGIN
                        UPDATE dbo.selahiyet_sablonlari
                        SET sablon_adi = @Name,
                            qeyd = @Note,
                            aktiv = @Active,
                            butun_icazeler = @AllPermissions,
                            yenilendi = SYSDATETIME()
                        WHERE id = @TemplateId;
                    END
                END;

                SELECT @TemplateId;
                """,
                new
                {
                    InputTemplateId = templateId > 0 ? templateId : (int?)null,
                    Code = code,
                    Name = cleanName,
                    Note = string.IsNullOrWhiteSpace(note) ? null : note.Trim(),
                    Active = active,
                    AllPermissions = allPermissions
                },
                transaction);

            // Every definition gets a row, not just those in the input. Missing entries are saved
            // as false, and allPermissions forces true.
            foreach (var permission in definitions)
            {
                TryFindPermissionValue(normalizedPermissions, permission, out var value);
                await connection.ExecuteAsync(
                    """
                    MERGE dbo.selahiyet_sablon_icazeleri AS target
                    USING
                    (
                        SELECT @TemplateId AS sablon_id,
                               @PermissionCode AS icaze_kodu,
                               @Allowed AS icazelidir
                    ) AS source
                        ON target.sablon_id = source.sablon_id
                       AND target.icaze_kodu = source.icaze_kodu
                    WHEN MATCHED THEN
                        UPDATE SET icazelidir = source.icazelidir
                    WHEN NOT MATCHED THEN
                        INSERT (sablon_id, icaze_kodu, icazelidir)
                        VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);
                    """,
                    new
                    {
                        TemplateId = savedId,
                        PermissionCode = permission.DatabaseColumn,
                        Allowed = allPermissions || value
                    },
                    transaction);
            }

            transaction.Commit();
            return savedId;
        }
        catch
        {
            // Any failure in the header or permission writes undoes all of them, then the
            // exception is rethrown to the caller.
            transaction.Rollback();
            throw;
        }
    }

    /// <summary>
    /// Flips aktiv on one template and throws when the id matches no row.
    /// </summary>
    public static async Task SetTemplateActiveAsync(
        System.Data.IDbConnection connection,
        int templateId,
        bool active)
    {
        await RequireTemplateTablesAsync(connection);
        var affected = await connection.ExecuteAsync(
            """
            UPDATE dbo.selahiyet_sablonlari
            SET aktiv = @Active,
                yenilendi = SYSDATETIME()
            WHERE id = @TemplateId;
            """,
            new { TemplateId = templateId, Active = active });

        if (affected == 0)
        {
            throw new InvalidOperationException("Sablon tapilmadi.");
        }
    }

    /// <summary>
    /// Copies a template's values onto a user. This runs within the caller's transaction when one
    /// is passed.
    /// </summary>
    public static async Task ApplyTemplateToUserAsync(
        System.Data.IDbConnection connection,
        int userId,
        int templateId,
        System.Data.IDbTransaction? transaction = null)
    {
        await RequireTemplateTablesAsync(connection, transaction);
        var definitions = await LoadPermissionDefinitionsAsync(connection, transaction);
        // The user's dbo.selahiyetler row is created before the template check, so it is created
        // even when the check below throws.
        await EnsureUserPermissionRowAsync(connection, userId, transaction);

        // Only an active template can be applied, with a NULL aktiv counting as active. A template
        // that is inactive or missing throws.
        var exists = await connection.ExecuteScalarAsync<int>(
            """
            SELECT COUNT(1)
            FROM dbo.selahiyet_sablonlari
            WHERE id = @TemplateId AND ISNULL(aktiv, 1) = 1;
            """,
            new { TemplateId = templateId },
            transaction);

        if (exists == 0)
        {
            throw new InvalidOperationException("Aktiv sablon tapilmadi.");
        }

        // The loaded dictionary holds an entry for every definition, so SaveUserPermissionsAsync
        // overwrites all of the user's permissions rather than just some.
        var permissions = await LoadTemplatePermissionsAsync(connection, templateId, definitions, transaction);
        await SaveUserPermissionsAsync(connection, userId, permissions, transaction);
    }

    /// <summary>
    /// Throws when dbo.selahiyetler is not a user table. Every definition load calls this first.
    /// </summary>
    private static async Task RequirePermissionTableAsync(
        System.Data.IDbConnection connection,
        System.Data.IDbTransaction? transaction = null)
    {
        var exists = await connection.ExecuteScalarAsync<int>(
            """
            SELECT CASE WHEN OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL THEN 0 ELSE 1 END;
            """,
            transaction: transaction);

        if (exists == 0)
        {
            throw new InvalidOperationException("Selahiyyet cedveli tapilmadi.");
        }
    }

    /// <summary>
    /// Returns true only when both template tables exist, since templates need the header table and
    /// the per-permission table together.
    /// </summary>
    private static async Task<bool> TemplateTablesExistAsync(
        System.Data.IDbConnection connection,
        System.Data.IDbTransaction? transaction = null)
    {
        var exists = await connection.ExecuteScalarAsync<int>(
            """
            SELECT
                CASE
                    WHEN OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
                     AND OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
                    THEN 1 ELSE 0
                END;
            """,
            transaction: transaction);

        return exists == 1;
    }

    /// <summary>
    /// Checked on every call rather than cached, so a table added to the database takes effect on
    /// the next request.
    /// </summary>
    private static async Task<bool> MobileUserPermissionsTableExistsAsync(
        System.Data.IDbConnection connection,
        System.Data.IDbTransaction? transaction = null)
    {
        var exists = await connection.ExecuteScalarAsync<int>(
            """
            SELECT CASE
                WHEN OBJECT_ID(N'dbo.mobil_istifadeci_icazeleri', N'U') IS NULL
                THEN 0 ELSE 1 END;
            """,
            transaction: transaction);

        return exists == 1;
    }

    private static async Task RequireTemplateTablesAsync(
        System.Data.IDbConnection connection,
        System.Data.IDbTransaction? transaction = null)
    {
        if (!await TemplateTablesExistAsync(connection, transaction))
        {
            throw new InvalidOperationException(
                "Selahiyyet sablonu cedvelleri tapilmadi. Veritabaninda movcud cedveller olmalidir.");
        }
    }

    /// <summary>
    /// Dapper maps query results onto this class by the column aliases in LoadTemplatesAsync.
    /// [System] and [Order] are bracketed in that query so they can be used as aliases.
    /// </summary>
    private sealed class PermissionTemplateRow
    {
        public int Id { get; set; }
        public string Code { get; set; } = string.Empty;
        public string Name { get; set; } = string.Empty;
        public string Note { get; set; } = string.Empty;
        public bool Active { get; set; }
        public bool System { get; set; }
        public bool AllPermissions { get; set; }
        public int Order { get; set; }
    }

    /// <summary>
    /// Builds the definition list for every load and save. Catalog metadata is used when
    /// PermissionCatalog.Find recognises a column name, and a generated definition otherwise.
    /// </summary>
    private static async Task<IReadOnlyList<PermissionDefinition>> LoadPermissionDefinitionsAsync(
        System.Data.IDbConnection connection,
        System.Data.IDbTransaction? transaction = null)
    {
        await RequirePermissionTableAsync(connection, transaction);

        // Only non-computed bit columns count as permissions, so id columns such as idistifadeci
        // and any other non-bit columns are left out.
        var columns = await connection.QueryAsync<PermissionColumnRow>(
            """
            SELECT c.name AS Name,
                   c.column_id AS ColumnId
            FROM sys.columns c
            INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
            WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
              AND t.name = N'bit'
              AND c.is_computed = 0
            ORDER BY c.column_id;
            """,
            transaction: transaction);

        var result = new List<PermissionDefinition>();
        foreach (var column in columns)
        {
            // An unknown column gets order 1000 plus its column_id, so column_id 7 gives 1007,
            // which keeps table order among unknown columns.
            result.Add(PermissionCatalog.Find(column.Name) ??
                       PermissionCatalog.FromUnknownColumn(column.Name, 1000 + column.ColumnId));
        }

        if (await MobileUserPermissionsTableExistsAsync(connection, transaction))
        {
            result.AddRange(PermissionCatalog.Mobile);
        }

        // DistinctBy keeps the first item for each DatabaseColumn, so a column-based definition
        // wins over a mobile catalog entry with the same name. The result is sorted by group
        // order, then item order, then title.
        return result
            .DistinctBy(item => item.DatabaseColumn, StringComparer.OrdinalIgnoreCase)
            .OrderBy(item => PermissionCatalog.GroupFor(item.GroupCode).Order)
            .ThenBy(item => item.Order)
            .ThenBy(item => item.Title)
            .ToList();
    }

    /// <summary>
    /// Returns the subset of the given DatabaseColumn names that exist on dbo.selahiyetler,
    /// compared case-insensitively.
    /// </summary>
    private static async Task<HashSet<string>> LoadExistingPermissionColumnsAsync(
        System.Data.IDbConnection connection,
        IReadOnlyList<PermissionDefinition> permissions,
        System.Data.IDbTransaction? transaction = null)
    {
        var names = permissions.Select(item => item.DatabaseColumn).ToArray();
        // An empty list returns at once, skipping the database round trip.
        if (names.Length == 0)
        {
            return new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        }

        // Dapper expands the array parameter in IN @Columns into one parameter per name.
        var existing = await connection.QueryAsync<string>(
            """
            SELECT name
            FROM sys.columns
            WHERE object_id = OBJECT_ID('dbo.selahiyetler')
              AND name IN @Columns;
            """,
            new { Columns = names },
            transaction);

        return existing.ToHashSet(StringComparer.OrdinalIgnoreCase);
    }

    /// <summary>
    /// Reads one user's value for every definition. Mobile definitions are read from the row table
    /// when it exists, and all others from the bit columns.
    /// </summary>
    private static async Task<Dictionary<string, bool>> LoadPermissionValuesAsync(
        System.Data.IDbConnection connection,
        int userId,
        IReadOnlyList<PermissionDefinition> definitions)
    {
        var result = definitions.ToDictionary(
            item => item.Code,
            _ => false,
            StringComparer.OrdinalIgnoreCase);

        var mobileTableExists = await MobileUserPermissionsTableExistsAsync(connection);
        if (mobileTableExists)
        {
            var mobileDefinitions = definitions
                .Where(item => item.IsMobile)
                .ToList();
            var byStorageCode = mobileDefinitions.ToDictionary(
                item => item.DatabaseColumn,
                item => item,
                StringComparer.OrdinalIgnoreCase);
            var byCode = mobileDefinitions.ToDictionary(
                item => item.Code,
                item => item,
                StringComparer.OrdinalIgnoreCase);

            var storedPermissions = await connection.QueryAsync<string>(
                """
                SELECT icaze_kodu
                FROM dbo.mobil_istifadeci_icazeleri
                WHERE idistifadeci = @UserId;
                """,
                new { UserId = userId });

            foreach (var storedPermission in storedPermissions)
            {
                if (byStorageCode.TryGetValue(storedPermission, out var permission) ||
                    byCode.TryGetValue(storedPermission, out permission))
                {
                    result[permission.Code] = true;
                }
            }
        }

        var existingColumns = await LoadExistingPermissionColumnsAsync(connection, definitions);
        // A mobile definition is read from its column only when the row table is absent. Otherwise
        // the row table alone decides its value, even if a column with that name exists.
        var legacyDefinitions = definitions
            .Where(item => existingColumns.Contains(item.DatabaseColumn) && (!item.IsMobile || !mobileTableExists))
            .ToList();
        // Uses the same MAX/ISNULL projection as LoadMobilePermissionsAsync, aliased by Code.
        var selectParts = legacyDefinitions
            .Select(item =>
                "MAX(CAST(ISNULL(" +
                MobilePermissionCatalog.QuoteName(item.DatabaseColumn) +
                ", 0) AS int)) AS " +
                MobilePermissionCatalog.QuoteName(item.Code))
            .ToList();

        if (selectParts.Count == 0)
        {
            return result;
        }

        var row = await connection.QueryFirstOrDefaultAsync<dynamic>(
            $"""
            SELECT {string.Join(", ", selectParts)}
            FROM dbo.selahiyetler
            WHERE idistifadeci = @UserId;
            """,
            new { UserId = userId });

        if (row is null)
        {
            return result;
        }

        var values = (IDictionary<string, object?>)row;
        foreach (var definition in legacyDefinitions)
        {
            if (values.TryGetValue(definition.Code, out var value))
            {
                result[definition.Code] = MobilePermissionCatalog.ToBool(value);
            }
        }

        return result;
    }

    /// <summary>
    /// Inserts a dbo.selahiyetler row holding only the user id when none exists. This insert relies
    /// on every other column accepting NULL or a default.
    /// </summary>
    private static async Task EnsureUserPermissionRowAsync(
        System.Data.IDbConnection connection,
        int userId,
        System.Data.IDbTransaction? transaction = null)
    {
        await connection.ExecuteAsync(
            """
            IF NOT EXISTS (SELECT 1 FROM dbo.selahiyetler WHERE idistifadeci = @UserId)
            BEGIN
                INSERT INTO dbo.selahiyetler (idistifadeci) VALUES (@UserId);
            END;
            """,
            new { UserId = userId },
            transaction);
    }

    /// <summary>
    /// Returns a value for every definition. It is all false for an id of 0 or less or for an
    /// unknown template, and all true when the template's butun_icazeler flag is set.
    /// </summary>
    private static async Task<Dictionary<string, bool>> LoadTemplatePermissionsAsync(
        System.Data.IDbConnection connection,
        int templateId,
        IReadOnlyList<PermissionDefinition> definitions,
        System.Data.IDbTransaction? transaction = null)
    {
        var result = definitions.ToDictionary(
            item => item.Code,
            _ => false,
            StringComparer.OrdinalIgnoreCase);

        if (templateId <= 0)
        {
            return result;
        }

        var header = await connection.QueryFirstOrDefaultAsync<PermissionTemplateFlagRow>(
            """
            SELECT
                CAST(ISNULL(butun_icazeler, 0) AS bit) AS AllPermissions
            FROM dbo.selahiyet_sablonlari
            WHERE id = @TemplateId;
            """,
            new { TemplateId = templateId },
            transaction);

        if (header is null)
        {
            return result;
        }

        if (header.AllPermissions)
        {
            foreach (var code in result.Keys.ToList())
            {
                result[code] = true;
            }

            return result;
        }

        // Per-permission rows are matched on DatabaseColumn only, because SaveTemplateAsync stores
        // DatabaseColumn in icaze_kodu. A NULL icazelidir reads as false.
        var values = await connection.QueryAsync<TemplatePermissionRow>(
            """
            SELECT icaze_kodu AS Code,
                   CAST(ISNULL(icazelidir, 0) AS bit) AS Allowed
            FROM dbo.selahiyet_sablon_icazeleri
            WHERE sablon_id = @TemplateId
              AND icaze_kodu IN @Columns;
            """,
            new
            {
                TemplateId = templateId,
                Columns = definitions.Select(item => item.DatabaseColumn).ToArray()
            },
            transaction);

        var byCode = definitions.ToDictionary(
            item => item.DatabaseColumn,
            item => item,
            StringComparer.OrdinalIgnoreCase);

        foreach (var value in values)
        {
            // Rows for codes that are no longer defined are skipped, and definitions without a row
            // stay false.
            if (byCode.TryGetValue(value.Code, out var definition))
            {
                result[definition.Code] = value.Allowed;
            }
        }

        return result;
    }

    private sealed class PermissionTemplateFlagRow
    {
        public bool AllPermissions { get; set; }
    }

    private sealed class TemplatePermissionRow
    {
        public string Code { get; set; } = string.Empty;
        public bool Allowed { get; set; }
    }

    private sealed class PermissionColumnRow
    {
        public string Name { get; set; } = string.Empty;
        public int ColumnId { get; set; }
    }

    /// <summary>
    /// Pairs each definition with its group metadata and its value. A definition missing from the
    /// values, or set false, is shown as not allowed.
    /// </summary>
    private static IReadOnlyList<MobilePermissionValue> ToPermissionItems(
        IReadOnlyList<PermissionDefinition> definitions,
        IReadOnlyDictionary<string, bool> values)
    {
        return definitions.Select(item =>
        {
            var group = PermissionCatalog.GroupFor(item.GroupCode);
            var allowed = TryFindPermissionValue(values, item, out var value) && value;
            return new MobilePermissionValue(
                item.Code,
                item.DatabaseColumn,
                item.Title,
                item.Description,
                allowed,
                group.Code,
                group.Title,
                group.Order,
                item.Order,
                item.IsMobile,
                item.RequiredPermissionCode,
                item.ParentPermissionCode);
        }).ToList();
    }

    /// <summary>
    /// Looks up a permission's value by Code first and then by DatabaseColumn, using the
    /// dictionary's own comparer. It returns false with allowed false when neither key is present.
    /// </summary>
    private static bool TryFindPermissionValue(
        IReadOnlyDictionary<string, bool> values,
        PermissionDefinition permission,
        out bool allowed)
    {
        if (values.TryGetValue(permission.Code, out allowed))
        {
            return true;
        }

        if (values.TryGetValue(permission.DatabaseColumn, out allowed))
        {
            return true;
        }

        allowed = false;
        return false;
    }

    /// <summary>
    /// Lowercases the name, keeps letters and digits, and turns each run of other characters into
    /// one underscore. Example: "Kassa  Operator-2" becomes "kassa_operator_2".
    /// </summary>
    private static string BuildTemplateCode(string name)
    {
        var builder = new StringBuilder();
        foreach (var ch in name.Trim().ToLowerInvariant())
        {
            if (char.IsLetterOrDigit(ch))
            {
                builder.Append(ch);
            }
            else if (builder.Length > 0 && builder[^1] != '_')
            {
                builder.Append('_');
            }
        }

        var code = builder.ToString().Trim('_');
        // A name with no letters or digits, such as "!!!", falls back to "sablon".
        if (string.IsNullOrWhiteSpace(code))
        {
            code = "sablon";
        }

        // Codes are capped at 50 characters, and an underscore left at the cut point is trimmed
        // off.
        return code.Length <= 50 ? code : code[..50].TrimEnd('_');
    }
}

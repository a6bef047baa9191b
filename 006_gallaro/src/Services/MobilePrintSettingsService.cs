/*
 * Reads and writes three groups of mobile print settings in SQL Server through Dapper: one shop
 * profile row, typed receipt and label templates, and one printer route per print purpose. Every
 * public method first checks that all three tables exist. Reads degrade to an unavailable snapshot
 * when they don't, while writes throw. Request text, IDs and template JSON are validated and
 * normalized before any connection is opened. Each row carries a version number: a write names the
 * version it last saw, the SQL matches it in its WHERE clause, and the write bumps it by one.
 * Writes that touch several rows run in one transaction and re-read the saved row afterwards.
 */
using System.Data;
using gallaro.Helper;
using gallaro.Models;
using Dapper;

namespace gallaro.Services;

/// <summary>
/// Holds no state beyond the connection factory, so each call opens and disposes its own connection
/// and nothing is shared between concurrent calls.
/// </summary>
public sealed class MobilePrintSettingsService
{
    /// <summary>
    /// Put into the snapshot as its message when the tables are missing, so a read can report the
    /// condition instead of failing.
    /// </summary>
    public const string MigrationRequiredMessage =
        "Mobil çap ayarları üçün database migration hələ tətbiq edilməyib.";
    /// <summary>
    /// Upper bound on the template configuration, measured in UTF-8 bytes rather than characters.
    /// </summary>
    private const int MaxConfigurationBytes = 32768;
    /// <summary>
    /// Gives a fresh connection for the database name passed to each public method.
    /// </summary>
    private readonly IDbConnectionFactory _connectionFactory;

    public MobilePrintSettingsService(IDbConnectionFactory connectionFactory)
    {
        _connectionFactory = connectionFactory;
    }

    /// <summary>
    /// Builds the whole settings view in one round trip. The active templates and the two known
    /// routes are mapped to API models, and the profile may be null when its single row is absent.
    /// When the schema check fails, it returns a snapshot marked unavailable, with empty arrays and
    /// no profile, rather than throwing.
    /// </summary>
    public async Task<MobilePrintSettingsSnapshot> GetSnapshotAsync(
        string database,
        CancellationToken cancellationToken)
    {
        using var connection = _connectionFactory.CreateConnection(database);
        // Runs before the main batch, because querying tables that don't exist would fail the
        // whole batch.
        var available = await HasSchemaAsync(connection, cancellationToken);
        if (!available)
        {
            return new MobilePrintSettingsSnapshot(
                false, MigrationRequiredMessage, null, [], []);
        }

        // Three result sets in one batch: profile row Id 1, active templates ordered by type, sort
        // order, then name, and routes limited to Receipt and BarcodeLabel. The reads below
        // consume them in exactly this order.
        const string sql = """
        SELECT TOP (1)
            MagazaAdi AS StoreName,
            Unvan AS Address,
            Telefon1 AS Phone1,
            Telefon2 AS Phone2,
            Voen AS TaxId,
            AltYazi AS Footer,
            Versiya AS Version,
            Yenilendi AS UpdatedAt
        FROM dbo.MobilCapMagazaProfili
        WHERE Id = 1;

        SELECT
            SablonId AS TemplateId,
            SablonTipi AS TemplateType,
            Ad AS Name,
            KonfiqurasiyaJson AS ConfigurationJson,
            Esas AS IsDefault,
            SistemSablonu AS IsSystem,
            Aktiv AS IsActive,
            Sira AS SortOrder,
            Versiya AS Version,
            Yenilendi AS UpdatedAt
        FROM dbo.MobilCapSablonlari
        WHERE Aktiv = 1
        ORDER BY SablonTipi, Sira, Ad;

        SELECT
            CapNovu AS Purpose,
            RTRIM(AgentId) AS AgentId,
            AgentAdi AS AgentName,
            RTRIM(PrinterId) AS PrinterId,
            PrinterAdi AS PrinterName,
            Versiya AS Version,
            Yenilendi AS UpdatedAt
        FROM dbo.MobilCapPrinterMarsrutlari
        WHERE CapNovu IN ('Receipt', 'BarcodeLabel')
        ORDER BY CapNovu;
        """;
        var command = new CommandDefinition(
            sql, cancellationToken: cancellationToken);
        using var multi = await connection.QueryMultipleAsync(command);
        // Yields null when no profile row with Id 1 exists, and that null passes through to the
        // snapshot.
        var profile = await multi.ReadSingleOrDefaultAsync<BusinessProfileRow>();
        // ToTemplate parses each stored JSON string, so a malformed stored configuration makes the
        // whole snapshot call throw.
        var templates = (await multi.ReadAsync<TemplateRow>())
            .Select(ToTemplate)
            .ToArray();
        var routes = (await multi.ReadAsync<PrinterRouteRow>())
            .Select(ToRoute)
            .ToArray();
        return new MobilePrintSettingsSnapshot(
            true,
            null,
            profile is null ? null : ToProfile(profile),
            templates,
            routes);
    }

    /// <summary>
    /// Overwrites the single profile row when the caller's version matches, then returns the
    /// freshly read row with its new version and timestamp. All text is trimmed and length-checked
    /// before the database is touched.
    /// </summary>
    public async Task<MobilePrintBusinessProfile> UpdateProfileAsync(
        string database,
        UpdateMobilePrintBusinessProfileRequest request,
        CancellationToken cancellationToken)
    {
        var storeName = RequiredText(request.StoreName, "Mağaza adı", 160);
        var address = OptionalText(request.Address, "Ünvan", 300);
        var phone1 = OptionalText(request.Phone1, "Telefon 1", 50);
        var phone2 = OptionalText(request.Phone2, "Telefon 2", 50);
        var taxId = OptionalText(request.TaxId, "VÖEN", 50);
        // The footer is stored as an empty string when blank, while the other optional fields
        // become null.
        var footer = OptionalText(request.Footer, "Alt yazı", 300) ?? string.Empty;
        // Versions start above zero for the profile, so zero or a negative value can never match a
        // row and is rejected early.
        if (request.Version <= 0)
        {
            throw new MobilePrintValidationException("Profil versiyası yanlışdır.");
        }

        using var connection = _connectionFactory.CreateConnection(database);
        // Throws the schema-unavailable exception instead of letting the UPDATE fail on a missing
        // table.
        await EnsureSchemaAsync(connection, cancellationToken);
        // The WHERE clause pairs the fixed Id 1 with the caller's version, so the update and the
        // version check happen in one statement. For example, with version 5 the row becomes
        // version 6, and a second caller still sending 5 then updates nothing.
        const string sql = """
        UPDATE dbo.MobilCapMagazaProfili
        SET MagazaAdi = @StoreName,
            Unvan = @Address,
            Telefon1 = @Phone1,
            Telefon2 = @Phone2,
            Voen = @TaxId,
            AltYazi = @Footer,
            Versiya = Versiya + 1,
            YenileyenIstifadeciId = @UserId,
            Yenilendi = SYSUTCDATETIME()
        WHERE Id = 1 AND Versiya = @Version;
        """;
        var command = new CommandDefinition(
            sql,
            new
            {
                StoreName = storeName,
                Address = address,
                Phone1 = phone1,
                Phone2 = phone2,
                TaxId = taxId,
                Footer = footer,
                request.UserId,
                request.Version,
            },
            cancellationToken: cancellationToken);
        var affected = await connection.ExecuteAsync(command);
        // Zero rows covers both a stale version and a missing profile row. Both surface as a
        // concurrency exception.
        if (affected == 0)
        {
            throw new MobilePrintConcurrencyException();
        }
        // QuerySingleAsync requires exactly one row here. The read supplies the server-set version
        // and UTC timestamp that the caller needs for its next update.
        var row = await connection.QuerySingleAsync<BusinessProfileRow>(
            new CommandDefinition(
                """
                SELECT
                    MagazaAdi AS StoreName,
                    Unvan AS Address,
                    Telefon1 AS Phone1,
                    Telefon2 AS Phone2,
                    Voen AS TaxId,
                    AltYazi AS Footer,
                    Versiya AS Version,
                    Yenilendi AS UpdatedAt
                FROM dbo.MobilCapMagazaProfili
                WHERE Id = 1;
                """,
                cancellationToken: cancellationToken));
        return ToProfile(row);
    }

    /// <summary>
    /// Inserts a new active, non-system template under a fresh GUID. When MakeDefault is set, it
    /// first demotes the current defaults of the same type inside the same transaction, so at no
    /// committed point are there two defaults of that type. Returns the row as stored.
    /// </summary>
    public async Task<MobilePrintTemplate> CreateTemplateAsync(
        string database,
        SaveMobilePrintTemplateRequest request,
        CancellationToken cancellationToken)
    {
        var values = ValidateTemplate(request);
        using var connection = _connectionFactory.CreateConnection(database);
        await EnsureSchemaAsync(connection, cancellationToken);
        // The connection must be open before BeginTransaction. Opening it here also keeps it open
        // across the transaction's commands and the final read.
        connection.Open();
        using var transaction = connection.BeginTransaction();
        var id = Guid.NewGuid();
        try
        {
            // No template ID is excluded here, because the new row doesn't exist yet and can't be
            // caught by the clear.
            if (request.MakeDefault)
            {
                await ClearDefaultAsync(
                    connection, transaction, values.Type, request.UserId,
                    cancellationToken);
            }
            const string insertSql = """
            INSERT INTO dbo.MobilCapSablonlari
                (SablonId, SablonTipi, Ad, KonfiqurasiyaJson, Esas,
                 SistemSablonu, Aktiv, Sira, YenileyenIstifadeciId)
            VALUES
                (@TemplateId, @TemplateType, @Name, @ConfigurationJson,
                 @IsDefault, 0, 1, @SortOrder, @UserId);
            """;
            // Runs under the transaction, so a failed insert also undoes the default clearing done
            // above.
            await connection.ExecuteAsync(new CommandDefinition(insertSql, new
            {
                TemplateId = id,
                TemplateType = values.Type,
                Name = values.Name,
                ConfigurationJson = values.ConfigurationJson,
                IsDefault = request.MakeDefault,
                SortOrder = values.SortOrder,
                request.UserId,
            }, transaction: transaction, cancellationToken: cancellationToken));
            transaction.Commit();
        }
        catch
        {
            TryRollback(transaction);
            throw;
        }
        // Reads after the commit without the transaction, to return the server-filled version and
        // timestamp.
        return await GetTemplateAsync(connection, id, cancellationToken);
    }

    /// <summary>
    /// Changes name, configuration, sort order and optionally the default flag of an active
    /// template. The caller's version is checked twice: once against a locked-in read, then again
    /// in the UPDATE's WHERE clause. The template type can't change.
    /// </summary>
    public async Task<MobilePrintTemplate> UpdateTemplateAsync(
        string database,
        Guid templateId,
        SaveMobilePrintTemplateRequest request,
        CancellationToken cancellationToken)
    {
        if (templateId == Guid.Empty || request.Version <= 0)
        {
            throw new MobilePrintValidationException("Şablon və ya versiya yanlışdır.");
        }
        // Validation runs before any database work, so invalid JSON never opens a connection.
        var values = ValidateTemplate(request);
        using var connection = _connectionFactory.CreateConnection(database);
        await EnsureSchemaAsync(connection, cancellationToken);
        connection.Open();
        using var transaction = connection.BeginTransaction();
        try
        {
            const string selectSql = """
            SELECT SablonTipi AS TemplateType, Esas AS IsDefault, Versiya AS Version
            FROM dbo.MobilCapSablonlari
            WHERE SablonId = @TemplateId AND Aktiv = 1;
            """;
            // Filters on Aktiv = 1, so a soft-deleted template reads as not found.
            var current = await connection.QuerySingleOrDefaultAsync<TemplateIdentityRow>(
                new CommandDefinition(selectSql, new { TemplateId = templateId },
                    transaction, cancellationToken: cancellationToken));
            if (current is null)
            {
                throw new MobilePrintNotFoundException("Şablon tapılmadı.");
            }
            // Failing here, before ClearDefaultAsync, avoids bumping other templates' versions for
            // a request that will be rejected anyway.
            if (current.Version != request.Version)
            {
                throw new MobilePrintConcurrencyException();
            }
            // Compared with the trimmed, ordinal type from ValidateTemplate, so even a change in
            // letter case is refused.
            if (!string.Equals(
                    current.TemplateType, values.Type, StringComparison.Ordinal))
            {
                throw new MobilePrintValidationException(
                    "Şablon tipi sonradan dəyişdirilə bilməz.");
            }
            // An update can make a template default but never clears an existing default flag. For
            // example, current true with MakeDefault false stays true.
            var isDefault = current.IsDefault || request.MakeDefault;
            if (request.MakeDefault)
            {
                // Passing templateId keeps this template's own version untouched. If the clear
                // bumped it, the UPDATE below would no longer match the caller's version and would
                // always fail.
                await ClearDefaultAsync(
                    connection, transaction, values.Type, request.UserId,
                    cancellationToken, templateId);
            }
            const string updateSql = """
            UPDATE dbo.MobilCapSablonlari
            SET Ad = @Name,
                KonfiqurasiyaJson = @ConfigurationJson,
                Esas = @IsDefault,
                Sira = @SortOrder,
                Versiya = Versiya + 1,
                YenileyenIstifadeciId = @UserId,
                Yenilendi = SYSUTCDATETIME()
            WHERE SablonId = @TemplateId AND Aktiv = 1 AND Versiya = @Version;
            """;
            var affected = await connection.ExecuteAsync(new CommandDefinition(updateSql, new
            {
                TemplateId = templateId,
                Name = values.Name,
                ConfigurationJson = values.ConfigurationJson,
                IsDefault = isDefault,
                SortOrder = values.SortOrder,
                request.UserId,
                request.Version,
            }, transaction, cancellationToken: cancellationToken));
            // Catches a version change between the select and the update.
            if (affected == 0)
            {
                throw new MobilePrintConcurrencyException();
            }
            transaction.Commit();
        }
        catch
        {
            TryRollback(transaction);
            throw;
        }
        return await GetTemplateAsync(connection, templateId, cancellationToken);
    }

    /// <summary>
    /// Makes one active template the default for its type, demoting any other default of that type
    /// in the same transaction. The type is taken from the stored row, not from the request.
    /// </summary>
    public async Task<MobilePrintTemplate> SetDefaultTemplateAsync(
        string database,
        Guid templateId,
        SetDefaultMobilePrintTemplateRequest request,
        CancellationToken cancellationToken)
    {
        if (templateId == Guid.Empty || request.Version <= 0)
        {
            throw new MobilePrintValidationException("Şablon və ya versiya yanlışdır.");
        }

        using var connection = _connectionFactory.CreateConnection(database);
        await EnsureSchemaAsync(connection, cancellationToken);
        connection.Open();
        using var transaction = connection.BeginTransaction();
        try
        {
            const string selectSql = """
            SELECT SablonTipi AS TemplateType, Esas AS IsDefault, Versiya AS Version
            FROM dbo.MobilCapSablonlari
            WHERE SablonId = @TemplateId AND Aktiv = 1;
            """;
            var current = await connection.QuerySingleOrDefaultAsync<TemplateIdentityRow>(
                new CommandDefinition(selectSql, new { TemplateId = templateId },
                    transaction, cancellationToken: cancellationToken));
            if (current is null)
            {
                throw new MobilePrintNotFoundException("Şablon tapılmadı.");
            }
            if (current.Version != request.Version)
            {
                throw new MobilePrintConcurrencyException();
            }

            // Excludes the target so its version stays equal to the caller's and the following
            // UPDATE still matches.
            await ClearDefaultAsync(
                connection, transaction, current.TemplateType, request.UserId,
                cancellationToken, templateId);
            // Bumps the version even when the template was already the default, so the caller must
            // use the returned version afterwards.
            const string updateSql = """
            UPDATE dbo.MobilCapSablonlari
            SET Esas = 1,
                Versiya = Versiya + 1,
                YenileyenIstifadeciId = @UserId,
                Yenilendi = SYSUTCDATETIME()
            WHERE SablonId = @TemplateId AND Aktiv = 1 AND Versiya = @Version;
            """;
            var affected = await connection.ExecuteAsync(new CommandDefinition(updateSql, new
            {
                TemplateId = templateId,
                request.UserId,
                request.Version,
            }, transaction, cancellationToken: cancellationToken));
            if (affected == 0)
            {
                throw new MobilePrintConcurrencyException();
            }
            transaction.Commit();
        }
        catch
        {
            TryRollback(transaction);
            throw;
        }

        return await GetTemplateAsync(connection, templateId, cancellationToken);
    }

    /// <summary>
    /// Soft-deletes a template by clearing its active flag. The guards sit in the UPDATE itself, so
    /// the common case costs one statement.
    /// </summary>
    public async Task DeleteTemplateAsync(
        string database,
        Guid templateId,
        int version,
        int? userId,
        CancellationToken cancellationToken)
    {
        if (templateId == Guid.Empty || version <= 0)
        {
            throw new MobilePrintValidationException("Şablon və ya versiya yanlışdır.");
        }
        using var connection = _connectionFactory.CreateConnection(database);
        await EnsureSchemaAsync(connection, cancellationToken);
        // System templates and the current default are excluded in SQL. A matching version alone
        // is therefore not enough to delete them.
        const string sql = """
        UPDATE dbo.MobilCapSablonlari
        SET Aktiv = 0,
            Versiya = Versiya + 1,
            YenileyenIstifadeciId = @UserId,
            Yenilendi = SYSUTCDATETIME()
        WHERE SablonId = @TemplateId
          AND Aktiv = 1
          AND SistemSablonu = 0
          AND Esas = 0
          AND Versiya = @Version;
        """;
        var affected = await connection.ExecuteAsync(new CommandDefinition(sql, new
        {
            TemplateId = templateId,
            Version = version,
            UserId = userId,
        }, cancellationToken: cancellationToken));
        // Zero rows can mean several things, so the row is re-read to pick the specific exception.
        // The checks run in order: missing, then system, then default, and otherwise a stale
        // version.
        if (affected == 0)
        {
            const string selectSql = """
            SELECT SistemSablonu AS IsSystem, Esas AS IsDefault, Versiya AS Version
            FROM dbo.MobilCapSablonlari
            WHERE SablonId = @TemplateId AND Aktiv = 1;
            """;
            var current = await connection.QuerySingleOrDefaultAsync<TemplateDeleteStateRow>(
                new CommandDefinition(selectSql, new { TemplateId = templateId },
                    cancellationToken: cancellationToken));
            if (current is null)
            {
                throw new MobilePrintNotFoundException("Şablon tapılmadı.");
            }
            if (current.IsSystem)
            {
                throw new MobilePrintValidationException("Hazır sistem şablonu silinə bilməz.");
            }
            if (current.IsDefault)
            {
                throw new MobilePrintValidationException(
                    "Standart şablonu silməzdən əvvəl başqa şablon seçin.");
            }
            // Reached when the template exists, is neither system nor default, so the version must
            // have differed.
            throw new MobilePrintConcurrencyException();
        }
    }

    /// <summary>
    /// Creates or replaces the route for one print purpose. A version of 0 means the caller expects
    /// no route yet, and any positive version must equal the stored one. Agent and printer IDs are
    /// normalized to 32 lowercase hex digits. Returns the route as stored.
    /// </summary>
    public async Task<MobilePrinterRoute> SaveRouteAsync(
        string database,
        string purpose,
        SaveMobilePrinterRouteRequest request,
        CancellationToken cancellationToken)
    {
        purpose = NormalizePurpose(purpose);
        // Both IDs must be GUIDs written as 32 hex digits with no dashes or braces.
        var agentId = NormalizeHexId(request.AgentId, "Agent ID");
        var printerId = NormalizeHexId(request.PrinterId, "Printer ID");
        var agentName = RequiredText(request.AgentName, "Agent adı", 100);
        var printerName = RequiredText(request.PrinterName, "Printer adı", 200);
        // Zero is allowed here, unlike in the other methods, because it signals a create.
        if (request.Version < 0)
        {
            throw new MobilePrintValidationException("Printer marşrutu versiyası yanlışdır.");
        }

        using var connection = _connectionFactory.CreateConnection(database);
        await EnsureSchemaAsync(connection, cancellationToken);
        connection.Open();
        using var transaction = connection.BeginTransaction();
        try
        {
            const string currentSql = """
            SELECT Versiya
            FROM dbo.MobilCapPrinterMarsrutlari
            WHERE CapNovu = @Purpose;
            """;
            // Read as int? so that a missing row gives null, which separates insert from update.
            var current = await connection.QuerySingleOrDefaultAsync<int?>(
                new CommandDefinition(currentSql, new { Purpose = purpose },
                    transaction, cancellationToken: cancellationToken));
            if (current is null)
            {
                // A positive version for a route that doesn't exist means another user deleted it,
                // so this is treated as a conflict.
                if (request.Version != 0)
                {
                    throw new MobilePrintConcurrencyException();
                }
                // Versiya and Yenilendi aren't listed here and come from the table's own defaults.
                const string insertSql = """
                INSERT INTO dbo.MobilCapPrinterMarsrutlari
                    (CapNovu, AgentId, AgentAdi, PrinterId, PrinterAdi,
                     YenileyenIstifadeciId)
                VALUES
                    (@Purpose, @AgentId, @AgentName, @PrinterId, @PrinterName,
                     @UserId);
                """;
                await connection.ExecuteAsync(new CommandDefinition(insertSql, new
                {
                    Purpose = purpose,
                    AgentId = agentId,
                    AgentName = agentName,
                    PrinterId = printerId,
                    PrinterName = printerName,
                    request.UserId,
                }, transaction, cancellationToken: cancellationToken));
            }
            else
            {
                // Version 0 against an existing route fails here, so two users creating the same
                // route can't both succeed.
                if (current.Value != request.Version)
                {
                    throw new MobilePrintConcurrencyException();
                }
                const string updateSql = """
                UPDATE dbo.MobilCapPrinterMarsrutlari
                SET AgentId = @AgentId,
                    AgentAdi = @AgentName,
                    PrinterId = @PrinterId,
                    PrinterAdi = @PrinterName,
                    Versiya = Versiya + 1,
                    YenileyenIstifadeciId = @UserId,
                    Yenilendi = SYSUTCDATETIME()
                WHERE CapNovu = @Purpose AND Versiya = @Version;
                """;
                var affected = await connection.ExecuteAsync(new CommandDefinition(updateSql, new
                {
                    Purpose = purpose,
                    AgentId = agentId,
                    AgentName = agentName,
                    PrinterId = printerId,
                    PrinterName = printerName,
                    request.UserId,
                    request.Version,
                }, transaction, cancellationToken: cancellationToken));
                // Guards against a change between the select and the update within this
                // transaction.
                if (affected == 0)
                {
                    throw new MobilePrintConcurrencyException();
                }
            }
            transaction.Commit();
        }
        catch
        {
            TryRollback(transaction);
            throw;
        }
        // Reads after commit to return the new version and the trimmed IDs.
        return await GetRouteAsync(connection, purpose, cancellationToken);
    }

    /// <summary>
    /// Deletes the route for a purpose only when the caller's version matches. This is a hard
    /// delete, unlike templates.
    /// </summary>
    public async Task DeleteRouteAsync(
        string database,
        string purpose,
        int version,
        CancellationToken cancellationToken)
    {
        purpose = NormalizePurpose(purpose);
        if (version <= 0)
        {
            throw new MobilePrintValidationException("Printer marşrutu versiyası yanlışdır.");
        }
        using var connection = _connectionFactory.CreateConnection(database);
        await EnsureSchemaAsync(connection, cancellationToken);
        const string sql = """
        DELETE FROM dbo.MobilCapPrinterMarsrutlari
        WHERE CapNovu = @Purpose AND Versiya = @Version;
        """;
        var affected = await connection.ExecuteAsync(new CommandDefinition(sql, new
        {
            Purpose = purpose,
            Version = version,
        }, cancellationToken: cancellationToken));
        // Also raised when no route exists for the purpose, since the statement can't tell that
        // apart from a version mismatch.
        if (affected == 0)
        {
            throw new MobilePrintConcurrencyException();
        }
    }

    /// <summary>
    /// Demotes every active default template of one type, bumping their versions and recording the
    /// user. It must be called inside the caller's transaction, so the demotion and the new default
    /// commit or roll back together.
    /// </summary>
    private static async Task ClearDefaultAsync(
        IDbConnection connection,
        IDbTransaction transaction,
        string templateType,
        int? userId,
        CancellationToken cancellationToken,
        Guid? exceptTemplateId = null)
    {
        // A null ExceptTemplateId makes the last condition true for every row. Otherwise the named
        // template is skipped.
        const string sql = """
        UPDATE dbo.MobilCapSablonlari
        SET Esas = 0,
            Versiya = Versiya + 1,
            YenileyenIstifadeciId = @UserId,
            Yenilendi = SYSUTCDATETIME()
        WHERE SablonTipi = @TemplateType
          AND Aktiv = 1
          AND Esas = 1
          AND (@ExceptTemplateId IS NULL OR SablonId <> @ExceptTemplateId);
        """;
        await connection.ExecuteAsync(new CommandDefinition(sql, new
        {
            TemplateType = templateType,
            UserId = userId,
            ExceptTemplateId = exceptTemplateId,
        }, transaction, cancellationToken: cancellationToken));
    }

    /// <summary>
    /// Called from the catch blocks before rethrowing, so a rollback problem doesn't replace the
    /// exception that caused it.
    /// </summary>
    private static void TryRollback(IDbTransaction transaction)
    {
        try
        {
            transaction.Rollback();
        }
        catch (InvalidOperationException)
        {
            // The transaction may already have been committed or rolled back;
            // preserve the original error.
        }
    }

    /// <summary>
    /// Has no Aktiv filter, so it also returns inactive rows. It throws if the ID doesn't exist,
    /// because QuerySingleAsync needs exactly one row.
    /// </summary>
    private static async Task<MobilePrintTemplate> GetTemplateAsync(
        IDbConnection connection,
        Guid templateId,
        CancellationToken cancellationToken)
    {
        const string sql = """
        SELECT
            SablonId AS TemplateId,
            SablonTipi AS TemplateType,
            Ad AS Name,
            KonfiqurasiyaJson AS ConfigurationJson,
            Esas AS IsDefault,
            SistemSablonu AS IsSystem,
            Aktiv AS IsActive,
            Sira AS SortOrder,
            Versiya AS Version,
            Yenilendi AS UpdatedAt
        FROM dbo.MobilCapSablonlari
        WHERE SablonId = @TemplateId;
        """;
        var row = await connection.QuerySingleAsync<TemplateRow>(
            new CommandDefinition(sql, new { TemplateId = templateId },
                cancellationToken: cancellationToken));
        return ToTemplate(row);
    }

    /// <summary>
    /// Trims trailing spaces from the stored IDs, just as the snapshot query does. It throws if no
    /// route exists for the purpose.
    /// </summary>
    private static async Task<MobilePrinterRoute> GetRouteAsync(
        IDbConnection connection,
        string purpose,
        CancellationToken cancellationToken)
    {
        const string sql = """
        SELECT
            CapNovu AS Purpose,
            RTRIM(AgentId) AS AgentId,
            AgentAdi AS AgentName,
            RTRIM(PrinterId) AS PrinterId,
            PrinterAdi AS PrinterName,
            Versiya AS Version,
            Yenilendi AS UpdatedAt
        FROM dbo.MobilCapPrinterMarsrutlari
        WHERE CapNovu = @Purpose;
        """;
        var row = await connection.QuerySingleAsync<PrinterRouteRow>(
            new CommandDefinition(sql, new { Purpose = purpose },
                cancellationToken: cancellationToken));
        return ToRoute(row);
    }

    /// <summary>
    /// Returns trimmed type and name, the configuration's raw JSON text and the sort order. Checks
    /// run in order: type, name, sort range, configuration content, then size, and the first
    /// failure throws.
    /// </summary>
    private static (string Type, string Name, string ConfigurationJson, int SortOrder)
        ValidateTemplate(SaveMobilePrintTemplateRequest request)
    {
        // A null type becomes empty and then fails the type check.
        var type = request.TemplateType?.Trim() ?? string.Empty;
        if (!MobilePrintKinds.IsTemplateType(type))
        {
            throw new MobilePrintValidationException("Şablon tipi yanlışdır.");
        }
        var name = RequiredText(request.Name, "Şablon adı", 100);
        // Both ends are inclusive: 0 and 10000 pass, while -1 and 10001 fail.
        if (request.SortOrder is < 0 or > 10_000)
        {
            throw new MobilePrintValidationException(
                "Şablon sırası 0-10000 aralığında olmalıdır.");
        }
        ValidateConfiguration(type, request.Configuration);
        // The raw text is stored exactly as sent. Values that were accepted only after trimming,
        // such as a media of " roll ", keep their spaces in the stored JSON.
        var json = request.Configuration.GetRawText();
        // Counted in bytes: 16384 characters of "ə", two bytes each, reach exactly 32768 and pass,
        // while one more such character fails.
        if (System.Text.Encoding.UTF8.GetByteCount(json) > MaxConfigurationBytes)
        {
            throw new MobilePrintValidationException(
                "Şablon konfiqurasiyası 32 KB limitini keçir.");
        }
        return (type, name, json, request.SortOrder);
    }

    /// <summary>
    /// Checks the configuration's shape for its template type and schema version. Every version
    /// needs schemaVersion and a fields object. Receipts and labels then need different properties,
    /// and higher schema versions add more required ones.
    /// </summary>
    private static void ValidateConfiguration(
        string templateType,
        System.Text.Json.JsonElement configuration)
    {
        if (configuration.ValueKind != System.Text.Json.JsonValueKind.Object)
        {
            throw new MobilePrintValidationException(
                "Şablon konfiqurasiyası JSON obyekt olmalıdır.");
        }
        // Must be a JSON integer; a value such as 2.5 fails inside RequiredInt.
        var schemaVersion = RequiredInt(configuration, "schemaVersion");
        if (schemaVersion is not 1 and not 2 and not 3 and not 4)
        {
            throw new MobilePrintValidationException(
                "Şablon schema versiyası dəstəklənmir.");
        }
        // Only checks that fields is an object; its contents are not inspected.
        if (!configuration.TryGetProperty("fields", out var fields)
            || fields.ValueKind != System.Text.Json.JsonValueKind.Object)
        {
            throw new MobilePrintValidationException("Şablon sahələri tapılmadı.");
        }

        // Ordinal comparison, so only the exact spelling Receipt takes this branch, and every
        // other accepted type is checked as a label.
        if (string.Equals(templateType, "Receipt", StringComparison.Ordinal))
        {
            var paperWidth = RequiredNumber(configuration, "paperWidthMm");
            // Schema 1 has no media property and is treated as roll paper. From schema 2 on, media
            // must be present.
            var media = schemaVersion == 1
                ? "roll"
                : RequiredConfigurationText(configuration, "media", 16);
            if (media is not ("roll" or "sheet"))
            {
                throw new MobilePrintValidationException("Kağız formatı yanlışdır.");
            }
            var isRoll = media == "roll";
            // Roll width is limited to 48–120 mm. For example, 80 passes, and 40 fails on roll
            // paper even though a sheet of width 40 would fail its own check instead.
            if (isRoll && paperWidth is < 48 or > 120)
            {
                throw new MobilePrintValidationException(
                    "Çek eni 48-120 mm aralığında olmalıdır.");
            }
            // Sheets need a height as well. For example, 210 by 297 passes, while a width of 300
            // or a height of 90 fails.
            if (media == "sheet")
            {
                var height = RequiredNumber(configuration, "paperHeightMm");
                if (paperWidth is < 70 or > 297
                    || height is < 100 or > 420)
                {
                    throw new MobilePrintValidationException(
                        "Sənəd kağızı ölçüsü icazə verilən aralıqda deyil.");
                }
            }
            // From schema 2 a non-empty title of up to 100 characters and an orientation are
            // required. The title is only checked, not used.
            if (schemaVersion >= 2)
            {
                RequiredConfigurationText(configuration, "documentTitle", 100);
                var orientation = RequiredConfigurationText(
                    configuration, "orientation", 16);
                if (orientation is not ("portrait" or "landscape"))
                {
                    throw new MobilePrintValidationException(
                        "Sənəd istiqaməti yanlışdır.");
                }
            }
            // fontScale is optional. It is checked only when present and numeric, so 0.7 and 1.5
            // pass and 1.6 fails.
            if (configuration.TryGetProperty("fontScale", out var fontScale)
                && fontScale.ValueKind == System.Text.Json.JsonValueKind.Number
                && (fontScale.GetDouble() < 0.7 || fontScale.GetDouble() > 1.5))
            {
                throw new MobilePrintValidationException(
                    "Çek şrift ölçüsü 0.7-1.5 aralığında olmalıdır.");
            }
            // Column layout becomes required from schema 3.
            if (schemaVersion >= 3)
            {
                ValidateReceiptColumns(configuration, schemaVersion);
            }
            return;
        }

        // Label width must be 20–120 mm and height 10–100 mm, checked below. The values are also
        // kept as the bounds for element placement.
        var width = RequiredNumber(configuration, "labelWidthMm");
        var labelHeight = RequiredNumber(configuration, "labelHeightMm");
        var copies = RequiredInt(configuration, "defaultCopies");
        if (width is < 20 or > 120 || labelHeight is < 10 or > 100)
        {
            throw new MobilePrintValidationException(
                "Etiket ölçüsü icazə verilən aralıqda deyil.");
        }
        if (copies is < 1 or > 20)
        {
            throw new MobilePrintValidationException(
                "Standart etiket sayı 1-20 aralığında olmalıdır.");
        }
        // Unlike receipts, labels need an orientation at every schema version.
        var orientationValue = configuration.TryGetProperty(
            "orientation", out var orientationElement)
            && orientationElement.ValueKind == System.Text.Json.JsonValueKind.String
                ? orientationElement.GetString()
                : null;
        if (orientationValue is not ("portrait" or "landscape"))
        {
            throw new MobilePrintValidationException("Etiket istiqaməti yanlışdır.");
        }
        // Schema 1 labels are treated as auto. Later versions must name one of the five accepted
        // symbologies exactly.
        var rawSymbology = schemaVersion == 1
            ? "auto"
            : RequiredConfigurationText(configuration, "symbology", 16);
        if (rawSymbology is not ("auto" or "ean13" or "ean8" or "upca" or "code128"))
        {
            throw new MobilePrintValidationException("Barkod növü yanlışdır.");
        }
        // From schema 3, every placed element must fit inside the label size checked above.
        if (schemaVersion >= 3)
        {
            ValidateBarcodeElements(configuration, width, labelHeight);
        }
    }

    /// <summary>
    /// Requires 1–7 column objects, each with a distinct key from the seven allowed names, a label,
    /// a width weight of 0.5–6 and an alignment. Schema 4 adds per-column roll settings.
    /// </summary>
    private static void ValidateReceiptColumns(
        System.Text.Json.JsonElement configuration,
        int schemaVersion)
    {
        if (!configuration.TryGetProperty("columns", out var columns)
            || columns.ValueKind != System.Text.Json.JsonValueKind.Array
            || columns.GetArrayLength() is < 1 or > 7)
        {
            throw new MobilePrintValidationException("Qaimə sütunları yanlışdır.");
        }
        // The set has seven names and duplicates are refused, so the 7-column upper limit allows
        // each key at most once.
        var allowed = new HashSet<string>(StringComparer.Ordinal)
        {
            "productName", "barcode", "quantity", "unitPrice",
            "discountPercent", "discountAmount", "lineTotal",
        };
        var seen = new HashSet<string>(StringComparer.Ordinal);
        foreach (var column in columns.EnumerateArray())
        {
            if (column.ValueKind != System.Text.Json.JsonValueKind.Object)
            {
                throw new MobilePrintValidationException(
                    "Qaimə sütunu JSON obyekt olmalıdır.");
            }
            var key = RequiredConfigurationText(column, "key", 32);
            // HashSet.Add returns false for a key already seen. For example, two quantity columns
            // fail on the second one.
            if (!allowed.Contains(key) || !seen.Add(key))
            {
                throw new MobilePrintValidationException(
                    "Qaimə sütununda təkrar və ya yanlış sahə var.");
            }
            RequiredConfigurationText(column, "label", 40);
            var width = RequiredNumber(column, "widthWeight");
            if (width is < 0.5 or > 6)
            {
                throw new MobilePrintValidationException(
                    "Qaimə sütun eni 0.5-6 aralığında olmalıdır.");
            }
            ValidateAlignment(column);
            if (schemaVersion >= 4)
            {
                // rollRow must be an integer from 0 to 9.
                var row = RequiredInt(column, "rollRow");
                if (row is < 0 or > 9)
                {
                    throw new MobilePrintValidationException(
                        "POS məhsul sətri 1-10 aralığında olmalıdır.");
                }
                // Only the presence and boolean type are checked; the values are not used here.
                RequiredBoolean(column, "showLabelOnRoll");
                RequiredBoolean(column, "boldOnRoll");
            }
        }
    }

    /// <summary>
    /// Requires 1–6 element objects, each with a distinct key from six allowed names. Each must sit
    /// inside the label: non-negative left and top, positive size, right and bottom edges within
    /// the label dimensions, a font of 5–36 pt, a boolean bold flag and an alignment.
    /// </summary>
    private static void ValidateBarcodeElements(
        System.Text.Json.JsonElement configuration,
        double labelWidth,
        double labelHeight)
    {
        if (!configuration.TryGetProperty("elements", out var elements)
            || elements.ValueKind != System.Text.Json.JsonValueKind.Array
            || elements.GetArrayLength() is < 1 or > 6)
        {
            throw new MobilePrintValidationException(
                "Etiket dizayn elementləri yanlışdır.");
        }
        var allowed = new HashSet<string>(StringComparer.Ordinal)
        {
            "storeName", "productName", "productCode", "price",
            "barcode", "barcodeText",
        };
        var seen = new HashSet<string>(StringComparer.Ordinal);
        foreach (var element in elements.EnumerateArray())
        {
            if (element.ValueKind != System.Text.Json.JsonValueKind.Object)
            {
                throw new MobilePrintValidationException(
                    "Etiket elementi JSON obyekt olmalıdır.");
            }
            var key = RequiredConfigurationText(element, "key", 32);
            if (!allowed.Contains(key) || !seen.Add(key))
            {
                throw new MobilePrintValidationException(
                    "Etiket elementində təkrar və ya yanlış sahə var.");
            }
            var left = RequiredNumber(element, "leftMm");
            var top = RequiredNumber(element, "topMm");
            var width = RequiredNumber(element, "widthMm");
            var height = RequiredNumber(element, "heightMm");
            var font = RequiredNumber(element, "fontSizePt");
            // The 0.01 mm slack absorbs rounding. On a 50 mm label, left 2 with width 48 reaches
            // 50 and passes, and width 48.005 still passes, but width 48.02 reaches 50.02 and
            // fails.
            if (left < 0 || top < 0 || width <= 0 || height <= 0
                || left + width > labelWidth + 0.01
                || top + height > labelHeight + 0.01)
            {
                throw new MobilePrintValidationException(
                    "Etiket elementi kağız sərhədini keçir.");
            }
            if (font is < 5 or > 36)
            {
                throw new MobilePrintValidationException(
                    "Etiket yazı ölçüsü 5-36 aralığında olmalıdır.");
            }
            // Requires a JSON true or false. Strings such as "true" and numbers are refused.
            if (!element.TryGetProperty("bold", out var bold)
                || bold.ValueKind is not (System.Text.Json.JsonValueKind.True or System.Text.Json.JsonValueKind.False))
            {
                throw new MobilePrintValidationException(
                    "Etiket qalın yazı ayarı yanlışdır.");
            }
            ValidateAlignment(element);
        }
    }

    /// <summary>
    /// Shared by receipt columns and label elements. The trimmed value must be exactly left, center
    /// or right.
    /// </summary>
    private static void ValidateAlignment(System.Text.Json.JsonElement value)
    {
        var alignment = RequiredConfigurationText(value, "alignment", 16);
        if (alignment is not ("left" or "center" or "right"))
        {
            throw new MobilePrintValidationException(
                "Yerləşdirmə istiqaməti yanlışdır.");
        }
    }

    /// <summary>
    /// Returns the trimmed string after requiring a JSON string of 1 to maxLength characters once
    /// trimmed. The error messages name the JSON property itself.
    /// </summary>
    private static string RequiredConfigurationText(
        System.Text.Json.JsonElement value,
        string property,
        int maxLength)
    {
        if (!value.TryGetProperty(property, out var element)
            || element.ValueKind != System.Text.Json.JsonValueKind.String)
        {
            throw new MobilePrintValidationException(
                property + " mətn olmalıdır.");
        }
        // A string of only spaces trims to empty and fails the length check.
        var text = element.GetString()?.Trim() ?? string.Empty;
        if (text.Length is < 1 || text.Length > maxLength)
        {
            throw new MobilePrintValidationException(property + " yanlışdır.");
        }
        return text;
    }

    /// <summary>
    /// TryGetInt32 refuses fractions and values outside the int range, so a JSON number such as 3.5
    /// throws here rather than being rounded.
    /// </summary>
    private static int RequiredInt(
        System.Text.Json.JsonElement value,
        string property)
    {
        if (!value.TryGetProperty(property, out var element)
            || element.ValueKind != System.Text.Json.JsonValueKind.Number
            || !element.TryGetInt32(out var parsed))
        {
            throw new MobilePrintValidationException(
                property + " tam ədəd olmalıdır.");
        }
        return parsed;
    }

    /// <summary>
    /// Used only to enforce presence and type. The value itself is not returned.
    /// </summary>
    private static void RequiredBoolean(
        System.Text.Json.JsonElement value,
        string property)
    {
        if (!value.TryGetProperty(property, out var element)
            || element.ValueKind is not System.Text.Json.JsonValueKind.True
                and not System.Text.Json.JsonValueKind.False)
        {
            throw new MobilePrintValidationException(
                property + " doğru/yanlış olmalıdır.");
        }
    }

    /// <summary>
    /// Any JSON number is accepted and read as a double. The range checks are left to the callers.
    /// </summary>
    private static double RequiredNumber(
        System.Text.Json.JsonElement value,
        string property)
    {
        if (!value.TryGetProperty(property, out var element)
            || element.ValueKind != System.Text.Json.JsonValueKind.Number)
        {
            throw new MobilePrintValidationException(
                property + " rəqəm olmalıdır.");
        }
        return element.GetDouble();
    }

    /// <summary>
    /// Trims, then relies on MobilePrintKinds.IsPurpose, and returns the trimmed value used as the
    /// route key.
    /// </summary>
    private static string NormalizePurpose(string value)
    {
        var purpose = value?.Trim() ?? string.Empty;
        if (!MobilePrintKinds.IsPurpose(purpose))
        {
            throw new MobilePrintValidationException("Çap növü yanlışdır.");
        }
        return purpose;
    }

    /// <summary>
    /// Parses the "N" GUID format and re-formats it, which yields lowercase. For example, 32
    /// uppercase hex digits come back as the same digits in lowercase, while a dashed GUID is
    /// refused.
    /// </summary>
    private static string NormalizeHexId(string value, string label)
    {
        var clean = value?.Trim() ?? string.Empty;
        if (!Guid.TryParseExact(clean, "N", out var parsed))
        {
            throw new MobilePrintValidationException(label + " yanlışdır.");
        }
        return parsed.ToString("N");
    }

    /// <summary>
    /// Trims, then requires 1 to maxLength characters. A null or blank value throws, and "  Shop  "
    /// returns "Shop".
    /// </summary>
    private static string RequiredText(string value, string label, int maxLength)
    {
        var clean = value?.Trim() ?? string.Empty;
        if (clean.Length == 0 || clean.Length > maxLength)
        {
            throw new MobilePrintValidationException(
                $"{label} 1-{maxLength} simvol aralığında olmalıdır.");
        }
        return clean;
    }

    /// <summary>
    /// Trims and enforces only the upper bound. Blank or null becomes null, so "   " is stored as
    /// null rather than as an empty string.
    /// </summary>
    private static string? OptionalText(string value, string label, int maxLength)
    {
        var clean = value?.Trim() ?? string.Empty;
        if (clean.Length > maxLength)
        {
            throw new MobilePrintValidationException(
                $"{label} {maxLength} simvolu keçməməlidir.");
        }
        return clean.Length == 0 ? null : clean;
    }

    /// <summary>
    /// Guard used by every write path, so writes fail with a specific exception instead of a SQL
    /// error about a missing table.
    /// </summary>
    private static async Task EnsureSchemaAsync(
        IDbConnection connection,
        CancellationToken cancellationToken)
    {
        var available = await HasSchemaAsync(connection, cancellationToken);
        if (!available)
        {
            throw new MobilePrintSchemaUnavailableException();
        }
    }

    /// <summary>
    /// Returns true only when all three tables exist as user tables. With just one or two of them
    /// present, the service counts as unavailable.
    /// </summary>
    private static async Task<bool> HasSchemaAsync(
        IDbConnection connection,
        CancellationToken cancellationToken)
    {
        const string sql = """
        SELECT
            CASE WHEN OBJECT_ID(N'dbo.MobilCapMagazaProfili', N'U') IS NOT NULL
                   AND OBJECT_ID(N'dbo.MobilCapSablonlari', N'U') IS NOT NULL
                   AND OBJECT_ID(N'dbo.MobilCapPrinterMarsrutlari', N'U') IS NOT NULL
                 THEN 1 ELSE 0 END;
        """;
        return await connection.QuerySingleAsync<int>(
                   new CommandDefinition(sql, cancellationToken: cancellationToken))
               == 1;
    }

    /// <summary>
    /// SpecifyKind relabels the timestamp as UTC without shifting the clock value. It matches the
    /// SYSUTCDATETIME values written by the updates.
    /// </summary>
    private static MobilePrintBusinessProfile ToProfile(
        BusinessProfileRow row) =>
        new(row.StoreName, row.Address, row.Phone1, row.Phone2,
            row.TaxId, row.Footer, row.Version,
            DateTime.SpecifyKind(row.UpdatedAt, DateTimeKind.Utc));

    /// <summary>
    /// Parses the stored JSON into an element. Clone is needed because the document is disposed
    /// when the method returns, and the clone must outlive it.
    /// </summary>
    private static MobilePrintTemplate ToTemplate(TemplateRow row)
    {
        using var document = System.Text.Json.JsonDocument.Parse(row.ConfigurationJson);
        return new MobilePrintTemplate(
            row.TemplateId, row.TemplateType, row.Name,
            document.RootElement.Clone(), row.IsDefault, row.IsSystem,
            row.IsActive, row.SortOrder, row.Version,
            DateTime.SpecifyKind(row.UpdatedAt, DateTimeKind.Utc));
    }

    /// <summary>
    /// The IDs arrive already trimmed of trailing spaces by the SQL, and are passed on unchanged.
    /// </summary>
    private static MobilePrinterRoute ToRoute(PrinterRouteRow row) =>
        new(row.Purpose, row.AgentId, row.AgentName, row.PrinterId,
            row.PrinterName, row.Version,
            DateTime.SpecifyKind(row.UpdatedAt, DateTimeKind.Utc));

    /// <summary>
    /// Dapper maps columns by their SQL aliases onto these property names, so renaming either side
    /// breaks the mapping. The same holds for the other row classes.
    /// </summary>
    private sealed class BusinessProfileRow
    {
        public string StoreName { get; init; } = string.Empty;
        public string? Address { get; init; }
        public string? Phone1 { get; init; }
        public string? Phone2 { get; init; }
        public string? TaxId { get; init; }
        public string Footer { get; init; } = string.Empty;
        public int Version { get; init; }
        public DateTime UpdatedAt { get; init; }
    }

    private sealed class TemplateRow
    {
        public Guid TemplateId { get; init; }
        public string TemplateType { get; init; } = string.Empty;
        public string Name { get; init; } = string.Empty;
        public string ConfigurationJson { get; init; } = "{}";
        public bool IsDefault { get; init; }
        public bool IsSystem { get; init; }
        public bool IsActive { get; init; }
        public int SortOrder { get; init; }
        public int Version { get; init; }
        public DateTime UpdatedAt { get; init; }
    }

    private sealed class PrinterRouteRow
    {
        public string Purpose { get; init; } = string.Empty;
        public string AgentId { get; init; } = string.Empty;
        public string AgentName { get; init; } = string.Empty;
        public string PrinterId { get; init; } = string.Empty;
        public string PrinterName { get; init; } = string.Empty;
        public int Version { get; init; }
        public DateTime UpdatedAt { get; init; }
    }

    /// <summary>
    /// The locked-in read for updates and default changes: the type for immutability checks, the
    /// current default flag and the version to compare.
    /// </summary>
    private sealed class TemplateIdentityRow
    {
        public string TemplateType { get; init; } = string.Empty;
        public bool IsDefault { get; init; }
        public int Version { get; init; }
    }

    /// <summary>
    /// Read only after a delete matched no rows, to pick which exception explains the refusal.
    /// </summary>
    private sealed class TemplateDeleteStateRow
    {
        public bool IsSystem { get; init; }
        public bool IsDefault { get; init; }
        public int Version { get; init; }
    }
}

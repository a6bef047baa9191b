/*
 * Builds a change log for dbo.mehsul rows out of fixed SQL Server scripts that a FluentMigrator
 * migration queues through Apply, in the order Apply lists them. Apply removes two older triggers,
 * creates or repairs dbo.MehsulAuditLog, and stops with a single error if required tables or
 * columns are absent. It then adds indexes, can fold older INSERT rows into one per product, and
 * recreates the report procedure and the trigger on dbo.mehsul. The trigger writes a row for each
 * created or deleted product and a row for each changed column. DropAll removes the trigger, the
 * procedure and the table, in that order.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Holds every script as a constant, so all SQL for this schema step lives in one place; only
    /// Apply and DropAll are reachable from outside.
    /// </summary>
    internal static class MehsulAuditLogMigrationSql
    {
        /// <summary>
        /// Each DROP is guarded by OBJECT_ID with type TR, so the script passes whether or not
        /// dbo.yenieklendiyinde and dbo.degistirildiyinde exist.
        /// </summary>
        private const string DropLegacyTriggersSql = @"
IF OBJECT_ID(N'dbo.yenieklendiyinde', N'TR') IS NOT NULL
    DROP TRIGGER dbo.yenieklendiyinde;

IF OBJECT_ID(N'dbo.degistirildiyinde', N'TR') IS NOT NULL
    DROP TRIGGER dbo.degistirildiyinde;
";

        /// <summary>
        /// Creates the log table only when it is absent, so an existing table and its rows are
        /// kept. Sahe holds either a dbo.mehsul column name or one of the markers __created and
        /// __deleted. TarixSaat defaults to GETDATE(), which is server local time, at millisecond
        /// precision.
        /// </summary>
        private const string EnsureTableSql = @"
IF OBJECT_ID(N'dbo.MehsulAuditLog', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MehsulAuditLog
    (
        Id bigint IDENTITY(1,1) NOT NULL CONSTRAINT PK_MehsulAuditLog PRIMARY KEY,
        IdMehsul int NOT NULL,
        Emeliyyat nvarchar(20) NOT NULL,
        Sahe nvarchar(64) NOT NULL,
        SaheAdi nvarchar(100) NOT NULL,
        EvvelkiDeyer nvarchar(max) NULL,
        YeniDeyer nvarchar(max) NULL,
        MehsulAdi nvarchar(200) NULL,
        Barkod nvarchar(100) NULL,
        TarixSaat datetime2(3) NOT NULL CONSTRAINT DF_MehsulAuditLog_TarixSaat DEFAULT (GETDATE()),
        DbIstifadeci nvarchar(128) NULL,
        AppIstifadeci nvarchar(128) NULL,
        HostAdi nvarchar(128) NULL,
        ProgramAdi nvarchar(128) NULL,
        SessionId int NULL
    );
END
";

        /// <summary>
        /// Adds only the optional columns, each as nullable with no default, so existing rows
        /// simply get NULL. The key columns Id, IdMehsul, Emeliyyat, Sahe, SaheAdi and TarixSaat
        /// are not added here; ValidatePrerequisitesSql reports them if they are missing.
        /// </summary>
        private const string RepairAuditLogColumnsSql = @"
IF OBJECT_ID(N'dbo.MehsulAuditLog', N'U') IS NOT NULL
BEGIN
    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'EvvelkiDeyer') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD EvvelkiDeyer nvarchar(max) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'YeniDeyer') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD YeniDeyer nvarchar(max) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'MehsulAdi') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD MehsulAdi nvarchar(200) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'Barkod') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD Barkod nvarchar(100) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'DbIstifadeci') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD DbIstifadeci nvarchar(128) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'AppIstifadeci') IS NULL
    ALTER TABLE dbo.MehsulAuditLog ADD AppIstifadeci nvarchar(128) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'HostAdi') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD HostAdi nvarchar(128) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'ProgramAdi') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD ProgramAdi nvarchar(128) NULL;

    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'SessionId') IS NULL
        ALTER TABLE dbo.MehsulAuditLog ADD SessionId int NULL;
END
";

        private const string ValidatePrerequisitesSql = @"
DECLARE @missing nvarchar(max);
SET @missing = N'';

IF OBJECT_ID(N'dbo.MehsulAuditLog', N'U') IS NULL SET @missing = @missing + N'dbo.MehsulAuditLog table; ';
IF OBJECT_ID(N'dbo.mehsul', N'U') IS NULL SET @missing = @missing + N'dbo.mehsul table; ';
IF OBJECT_ID(N'dbo.cariler', N'U') IS NULL SET @missing = @missing + N'dbo.cariler table; ';

IF OBJECT_ID(N'dbo.MehsulAuditLog', N'U') IS NOT NULL
BEGIN
    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'Id') IS NULL SET @missing = @missing + N'MehsulAuditLog.Id; ';
    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'IdMehsul') IS NULL SET @missing = @missing + N'MehsulAuditLog.IdMehsul; ';
    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'Emeliyyat') IS NULL SET @missing = @missing + N'MehsulAuditLog.Emeliyyat; ';
    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'Sahe') IS NULL SET @missing = @missing + N'MehsulAuditLog.Sahe; ';
    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'SaheAdi') IS NULL SET @missing = @missing + N'MehsulAuditLog.SaheAdi; ';
    IF COL_LENGTH(N'dbo.MehsulAuditLog', N'TarixSaat') IS NULL SET @missing = @missing + N'MehsulAuditLog.TarixSaat; ';
END

IF OBJECT_ID(N'dbo.cariler', N'U') IS NOT NULL
BEGIN
    IF COL_LENGTH(N'dbo.cariler', N'id') IS NULL SET @missing = @missing + N'cariler.id; ';
    IF COL_LENGTH(N'dbo.cariler', N'cariad') IS NULL SET @missing = @missing + N'cariler.cariad; ';
END

IF OBJECT_ID(N'dbo.mehsul', N'U') IS NOT NULL
BEGIN
    IF COL_LENGTH(N'dbo.mehsul', N'id') IS NULL SET @missing = @missing + N'mehsul.id; ';
    IF COL_LENGTH(N'dbo.mehsul', N'mehsul') IS NULL SET @missing = @missing + N'mehsul.mehsul; ';
    IF COL_LENGTH(N'dbo.mehsul', N'kod') IS NULL SET @missing = @missing + N'mehsul.kod; ';
    IF COL_LENGTH(N'dbo.mehsul', N'barkod') IS NULL SET @missing = @missing + N'mehsul.barkod; ';
    IF COL_LENGTH(N'dbo.mehsul', N'ref') IS NULL SET @missing = @missing + N'mehsul.ref; ';
    IF COL_LENGTH(N'dbo.mehsul', N'aqiymet') IS NULL SET @missing = @missing + N'mehsul.aqiymet; ';
    IF COL_LENGTH(N'dbo.mehsul', N'sqiymet') IS NULL SET @missing = @missing + N'mehsul.sqiymet; ';
    IF COL_LENGTH(N'dbo.mehsul', N'sqiymet2') IS NULL SET @missing = @missing + N'mehsul.sqiymet2; ';
    IF COL_LENGTH(N'dbo.mehsul', N'perakendeqiymet') IS NULL SET @missing = @missing + N'mehsul.perakendeqiymet; ';
    IF COL_LENGTH(N'dbo.mehsul', N'faiz') IS NULL SET @missing = @missing + N'mehsul.faiz; ';
    IF COL_LENGTH(N'dbo.mehsul', N'edv') IS NULL SET @missing = @missing + N'mehsul.edv; ';
    IF COL_LENGTH(N'dbo.mehsul', N'edvderece') IS NULL SET @missing = @missing + N'mehsul.edvderece; ';
    IF COL_LENGTH(N'dbo.mehsul', N'idqrub') IS NULL SET @missing = @missing + N'mehsul.idqrub; ';
    IF COL_LENGTH(N'dbo.mehsul', N'idkateqoriya') IS NULL SET @missing = @missing + N'mehsul.idkateqoriya; ';
    IF COL_LENGTH(N'dbo.mehsul', N'idolcu') IS NULL SET @missing = @missing + N'mehsul.idolcu; ';
    IF COL_LENGTH(N'dbo.mehsul', N'idtedaukcu') IS NULL SET @missing = @missing + N'mehsul.idtedaukcu; ';
    IF COL_LENGTH(N'dbo.mehsul', N'marka') IS NULL SET @missing = @missing + N'mehsul.marka; ';
    IF COL_LENGTH(N'dbo.mehsul', N'model') IS NULL SET @missing = @missing + N'mehsul.model; ';
    IF COL_LENGTH(N'dbo.mehsul', N'plu') IS NULL SET @missing = @missing + N'mehsul.plu; ';
    IF COL_LENGTH(N'dbo.mehsul', N'icsay') IS NULL SET @missing = @missing + N'mehsul.icsay; ';
    IF COL_LENGTH(N'dbo.mehsul', N'aktiv') IS NULL SET @missing = @missing + N'mehsul.aktiv; ';
    IF COL_LENGTH(N'dbo.mehsul', N'qeyd') IS NULL SET @missing = @missing + N'mehsul.qeyd; ';
    IF COL_LENGTH(N'dbo.mehsul', N'qeydtarix') IS NULL SET @missing = @missing + N'mehsul.qeydtarix; ';
END

IF @missing <> N''
    RAISERROR(N'MehsulAuditLog migration cannot continue. Missing schema: %s', 16, 1, @missing);
";

        /// <summary>
        /// Both indexes are created only if no index of that name exists, so a rerun does nothing.
        /// The first index serves the procedure's per-product filter together with its TarixSaat
        /// DESC, Id DESC ordering. The second serves date-range queries that give no product.
        /// </summary>
        private const string EnsureIndexesSql = @"
IF NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id = OBJECT_ID(N'dbo.MehsulAuditLog') AND name = N'IX_MehsulAuditLog_IdMehsul_TarixSaat')
    CREATE INDEX IX_MehsulAuditLog_IdMehsul_TarixSaat ON dbo.MehsulAuditLog (IdMehsul, TarixSaat DESC, Id DESC);

IF NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id = OBJECT_ID(N'dbo.MehsulAuditLog') AND name = N'IX_MehsulAuditLog_TarixSaat')
    CREATE INDEX IX_MehsulAuditLog_TarixSaat ON dbo.MehsulAuditLog (TarixSaat DESC, Id DESC);
";

        /// <summary>
        /// Collapses every INSERT row that is not already a __created row into one __created row
        /// per IdMehsul. Each new row takes the earliest TarixSaat and the largest non-empty value
        /// of each text column. For example, three INSERT rows for product 7 become one row stamped
        /// with the earliest of their three times. The temp table is dropped first so the script
        /// can run again in the same session. NOT EXISTS skips products that already have a
        /// __created row. After a run no such INSERT rows remain, so a second run changes nothing.
        /// </summary>
        private const string NormalizeExistingInsertRowsSql = @"
IF OBJECT_ID(N'dbo.MehsulAuditLog', N'U') IS NOT NULL
BEGIN
    IF OBJECT_ID(N'tempdb..#MehsulInsertAuditSummary') IS NOT NULL
        DROP TABLE #MehsulInsertAuditSummary;

    SELECT
        IdMehsul,
        MIN(TarixSaat) AS TarixSaat,
        MAX(NULLIF(MehsulAdi COLLATE DATABASE_DEFAULT, N'')) AS MehsulAdi,
        MAX(NULLIF(Barkod COLLATE DATABASE_DEFAULT, N'')) AS Barkod,
        MAX(NULLIF(DbIstifadeci COLLATE DATABASE_DEFAULT, N'')) AS DbIstifadeci,
        MAX(NULLIF(AppIstifadeci COLLATE DATABASE_DEFAULT, N'')) AS AppIstifadeci,
        MAX(NULLIF(HostAdi COLLATE DATABASE_DEFAULT, N'')) AS HostAdi,
        MAX(NULLIF(ProgramAdi COLLATE DATABASE_DEFAULT, N'')) AS ProgramAdi,
        MAX(SessionId) AS SessionId
    INTO #MehsulInsertAuditSummary
    FROM dbo.MehsulAuditLog
    WHERE Emeliyyat COLLATE DATABASE_DEFAULT = N'INSERT'
      AND Sahe COLLATE DATABASE_DEFAULT <> N'__created'
    GROUP BY IdMehsul;

    DELETE FROM dbo.MehsulAuditLog
    WHERE Emeliyyat COLLATE DATABASE_DEFAULT = N'INSERT'
      AND Sahe COLLATE DATABASE_DEFAULT <> N'__created';

    INSERT INTO dbo.MehsulAuditLog
    (
        IdMehsul,
        Emeliyyat,
        Sahe,
        SaheAdi,
        EvvelkiDeyer,
        YeniDeyer,
        MehsulAdi,
        Barkod,
        TarixSaat,
        DbIstifadeci,
        AppIstifadeci,
        HostAdi,
        ProgramAdi,
        SessionId
    )
    SELECT
        s.IdMehsul,
        N'INSERT',
        N'__created',
        N'Stok kartı',
        NULL,
        N'Ad: ' + ISNULL(s.MehsulAdi COLLATE DATABASE_DEFAULT, N'-') + N' | Barkod: ' + ISNULL(s.Barkod COLLATE DATABASE_DEFAULT, N'-'),
        s.MehsulAdi COLLATE DATABASE_DEFAULT,
        s.Barkod COLLATE DATABASE_DEFAULT,
        s.TarixSaat,
        s.DbIstifadeci COLLATE DATABASE_DEFAULT,
        s.AppIstifadeci COLLATE DATABASE_DEFAULT,
        s.HostAdi COLLATE DATABASE_DEFAULT,
        s.ProgramAdi COLLATE DATABASE_DEFAULT,
        s.SessionId
    FROM #MehsulInsertAuditSummary AS s
    WHERE NOT EXISTS
    (
        SELECT 1
        FROM dbo.MehsulAuditLog AS l
        WHERE l.IdMehsul = s.IdMehsul
          AND l.Emeliyyat COLLATE DATABASE_DEFAULT = N'INSERT'
          AND l.Sahe COLLATE DATABASE_DEFAULT = N'__created'
    );
END
";

        /// <summary>
        /// CREATE PROCEDURE must be the only statement in its batch, so the drop is queued as a
        /// separate script just before the create.
        /// </summary>
        private const string DropProcedureSql = @"
IF OBJECT_ID(N'dbo.p_MehsulAuditLog', N'P') IS NOT NULL
    DROP PROCEDURE dbo.p_MehsulAuditLog;
";

        private const string CreateProcedureSql = @"
CREATE PROCEDURE dbo.p_MehsulAuditLog
    @IdMehsul int = NULL,
    @BasTarix datetime = NULL,
    @SonTarix datetime = NULL
AS
BEGIN
    SET NOCOUNT ON;

    SELECT
        l.Id,
        l.IdMehsul,
        CASE l.Emeliyyat COLLATE DATABASE_DEFAULT
            WHEN N'INSERT' THEN N'Yeni stok yaradıldı'
            WHEN N'UPDATE' THEN N'Dəyişiklik edildi'
            WHEN N'DELETE' THEN N'Stok silindi'
            ELSE l.Emeliyyat COLLATE DATABASE_DEFAULT
        END AS Emeliyyat,
        l.Sahe COLLATE DATABASE_DEFAULT AS Sahe,
        CASE
            WHEN l.Sahe COLLATE DATABASE_DEFAULT = N'idtedaukcu' THEN N'Tədarükçü'
            ELSE l.SaheAdi COLLATE DATABASE_DEFAULT
        END AS SaheAdi,
        CASE
            WHEN l.Sahe COLLATE DATABASE_DEFAULT = N'idtedaukcu' THEN
                CASE
                    WHEN oldIds.CariId IS NULL OR oldIds.CariId IN (0, -1) THEN N'Seçilməyib'
                    ELSE COALESCE(NULLIF(oldCari.cariad COLLATE DATABASE_DEFAULT, N''), N'Cari #' + CONVERT(nvarchar(20), oldIds.CariId))
                END
            ELSE l.EvvelkiDeyer COLLATE DATABASE_DEFAULT
        END AS EvvelkiDeyer,
        CASE
            WHEN l.Sahe COLLATE DATABASE_DEFAULT = N'idtedaukcu' THEN
                CASE
                    WHEN newIds.CariId IS NULL OR newIds.CariId IN (0, -1) THEN N'Seçilməyib'
                    ELSE COALESCE(NULLIF(newCari.cariad COLLATE DATABASE_DEFAULT, N''), N'Cari #' + CONVERT(nvarchar(20), newIds.CariId))
                END
            ELSE l.YeniDeyer COLLATE DATABASE_DEFAULT
        END AS YeniDeyer,
        l.MehsulAdi COLLATE DATABASE_DEFAULT AS MehsulAdi,
        l.Barkod COLLATE DATABASE_DEFAULT AS Barkod,
        l.TarixSaat,
        COALESCE(NULLIF(l.AppIstifadeci COLLATE DATABASE_DEFAULT, N''), N'Qeyd olunmayıb') AS AppIstifadeci,
        COALESCE(NULLIF(l.HostAdi COLLATE DATABASE_DEFAULT, N''), N'Qeyd olunmayıb') AS HostAdi
    FROM dbo.MehsulAuditLog AS l
    OUTER APPLY
    (
        SELECT
            CASE
                WHEN NULLIF(l.EvvelkiDeyer COLLATE DATABASE_DEFAULT, N'') IS NULL THEN NULL
                WHEN l.EvvelkiDeyer COLLATE DATABASE_DEFAULT = N'-1' THEN -1
                WHEN l.EvvelkiDeyer COLLATE DATABASE_DEFAULT NOT LIKE N'%[^0-9]%'
                     AND
                     (
                         LEN(l.EvvelkiDeyer) < 10
                         OR (LEN(l.EvvelkiDeyer) = 10 AND l.EvvelkiDeyer COLLATE DATABASE_DEFAULT <= N'2147483647')
                     )
                THEN CONVERT(int, l.EvvelkiDeyer)
                ELSE NULL
            END AS CariId
    ) AS oldIds
    OUTER APPLY
    (
        SELECT
            CASE
                WHEN NULLIF(l.YeniDeyer COLLATE DATABASE_DEFAULT, N'') IS NULL THEN NULL
                WHEN l.YeniDeyer COLLATE DATABASE_DEFAULT = N'-1' THEN -1
                WHEN l.YeniDeyer COLLATE DATABASE_DEFAULT NOT LIKE N'%[^0-9]%'
                     AND
                     (
                         LEN(l.YeniDeyer) < 10
                         OR (LEN(l.YeniDeyer) = 10 AND l.YeniDeyer COLLATE DATABASE_DEFAULT <= N'2147483647')
                     )
                THEN CONVERT(int, l.YeniDeyer)
                ELSE NULL
            END AS CariId
    ) AS newIds
    LEFT JOIN dbo.cariler AS oldCari ON oldCari.id = oldIds.CariId
    LEFT JOIN dbo.cariler AS newCari ON newCari.id = newIds.CariId
    WHERE (@IdMehsul IS NULL OR l.IdMehsul = @IdMehsul)
      AND (@BasTarix IS NULL OR l.TarixSaat >= @BasTarix)
      AND (@SonTarix IS NULL OR l.TarixSaat < DATEADD(day, 1, DATEADD(day, DATEDIFF(day, 0, @SonTarix), 0)))
    ORDER BY l.TarixSaat DESC, l.Id DESC;
END
";

        /// <summary>
        /// Dropped and recreated on every run so the trigger body always matches CreateTriggerSql;
        /// CREATE TRIGGER also needs a batch of its own.
        /// </summary>
        private const string DropTriggerSql = @"
IF OBJECT_ID(N'dbo.trg_MehsulAuditLog', N'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_MehsulAuditLog;
";

        /// <summary>
        /// The trigger tells operations apart by joining inserted and deleted on id. A row only in
        /// inserted is logged as __created, a row only in deleted as __deleted, and a row in both
        /// gets one UPDATE row per changed column. It is set-based, so a statement touching many
        /// rows is handled in one pass. An update that changes id finds no match and is logged as a
        /// delete plus a create. AppIstifadeci converts CONTEXT_INFO to nvarchar(64), strips
        /// NCHAR(0) characters, and falls back to SUSER_SNAME() when nothing remains. The CROSS
        /// APPLY VALUES turns the 22 listed columns into rows. The WHERE keeps a column when it
        /// goes from NULL to a value, from a value to NULL, or from one value to another; NULL to
        /// NULL is skipped. qeydtarix uses style 121, so its text keeps milliseconds. Adding a
        /// column to dbo.mehsul logs nothing until a VALUES row is added for it.
        /// </summary>
        private const string CreateTriggerSql = @"
CREATE TRIGGER dbo.trg_MehsulAuditLog
ON dbo.mehsul
AFTER INSERT, UPDATE, DELETE
AS
BEGIN
    SET NOCOUNT ON;

    INSERT INTO dbo.MehsulAuditLog
    (
        IdMehsul,
        Emeliyyat,
        Sahe,
        SaheAdi,
        EvvelkiDeyer,
        YeniDeyer,
        MehsulAdi,
        Barkod,
        TarixSaat,
        DbIstifadeci,
        AppIstifadeci,
        HostAdi,
        ProgramAdi,
        SessionId
    )
    SELECT
        i.id,
        N'INSERT',
        N'__created',
        N'Stok kartı',
        NULL,
        N'Ad: ' + ISNULL(NULLIF(i.mehsul COLLATE DATABASE_DEFAULT, N''), N'-') + N' | Barkod: ' + ISNULL(NULLIF(i.barkod COLLATE DATABASE_DEFAULT, N''), N'-'),
        i.mehsul COLLATE DATABASE_DEFAULT,
        i.barkod COLLATE DATABASE_DEFAULT,
        GETDATE(),
        SUSER_SNAME(),
        COALESCE(NULLIF(REPLACE(CONVERT(nvarchar(64), CONTEXT_INFO()), NCHAR(0), N''), N''), SUSER_SNAME()),
        HOST_NAME(),
        APP_NAME(),
        @@SPID
    FROM inserted AS i
    LEFT JOIN deleted AS d ON d.id = i.id
    WHERE d.id IS NULL;

    INSERT INTO dbo.MehsulAuditLog
    (
        IdMehsul,
        Emeliyyat,
        Sahe,
        SaheAdi,
        EvvelkiDeyer,
        YeniDeyer,
        MehsulAdi,
        Barkod,
        TarixSaat,
        DbIstifadeci,
        AppIstifadeci,
        HostAdi,
        ProgramAdi,
        SessionId
    )
    SELECT
        d.id,
        N'DELETE',
        N'__deleted',
        N'Stok kartı',
        N'Ad: ' + ISNULL(NULLIF(d.mehsul COLLATE DATABASE_DEFAULT, N''), N'-') + N' | Barkod: ' + ISNULL(NULLIF(d.barkod COLLATE DATABASE_DEFAULT, N''), N'-'),
        NULL,
        d.mehsul COLLATE DATABASE_DEFAULT,
        d.barkod COLLATE DATABASE_DEFAULT,
        GETDATE(),
        SUSER_SNAME(),
        COALESCE(NULLIF(REPLACE(CONVERT(nvarchar(64), CONTEXT_INFO()), NCHAR(0), N''), N''), SUSER_SNAME()),
        HOST_NAME(),
        APP_NAME(),
        @@SPID
    FROM deleted AS d
    LEFT JOIN inserted AS i ON i.id = d.id
    WHERE i.id IS NULL;

    INSERT INTO dbo.MehsulAuditLog
    (
        IdMehsul,
        Emeliyyat,
        Sahe,
        SaheAdi,
        EvvelkiDeyer,
        YeniDeyer,
        MehsulAdi,
        Barkod,
        TarixSaat,
        DbIstifadeci,
        AppIstifadeci,
        HostAdi,
        ProgramAdi,
        SessionId
    )
    SELECT
        i.id AS IdMehsul,
        N'UPDATE',
        x.Sahe,
        x.SaheAdi,
        x.EvvelkiDeyer,
        x.YeniDeyer,
        i.mehsul COLLATE DATABASE_DEFAULT AS MehsulAdi,
        i.barkod COLLATE DATABASE_DEFAULT AS Barkod,
        GETDATE(),
        SUSER_SNAME(),
        COALESCE(NULLIF(REPLACE(CONVERT(nvarchar(64), CONTEXT_INFO()), NCHAR(0), N''), N''), SUSER_SNAME()),
        HOST_NAME(),
        APP_NAME(),
        @@SPID
    FROM inserted AS i
    INNER JOIN deleted AS d ON d.id = i.id
    CROSS APPLY
    (
        VALUES
            (N'mehsul', N'Məhsul adı', CONVERT(nvarchar(max), d.mehsul) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.mehsul) COLLATE DATABASE_DEFAULT),
            (N'kod', N'Kod', CONVERT(nvarchar(max), d.kod) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.kod) COLLATE DATABASE_DEFAULT),
            (N'barkod', N'Barkod', CONVERT(nvarchar(max), d.barkod) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.barkod) COLLATE DATABASE_DEFAULT),
            (N'ref', N'Ref', CONVERT(nvarchar(max), d.ref) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.ref) COLLATE DATABASE_DEFAULT),
            (N'aqiymet', N'Alış qiyməti', CONVERT(nvarchar(max), d.aqiymet) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.aqiymet) COLLATE DATABASE_DEFAULT),
            (N'sqiymet', N'Satış qiyməti', CONVERT(nvarchar(max), d.sqiymet) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.sqiymet) COLLATE DATABASE_DEFAULT),
            (N'sqiymet2', N'Satış qiyməti 2', CONVERT(nvarchar(max), d.sqiymet2) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.sqiymet2) COLLATE DATABASE_DEFAULT),
            (N'perakendeqiymet', N'Pərakəndə qiymət', CONVERT(nvarchar(max), d.perakendeqiymet) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.perakendeqiymet) COLLATE DATABASE_DEFAULT),
            (N'faiz', N'Faiz', CONVERT(nvarchar(max), d.faiz) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.faiz) COLLATE DATABASE_DEFAULT),
            (N'edv', N'ƏDV', CONVERT(nvarchar(max), d.edv) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.edv) COLLATE DATABASE_DEFAULT),
            (N'edvderece', N'ƏDV dərəcəsi', CONVERT(nvarchar(max), d.edvderece) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.edvderece) COLLATE DATABASE_DEFAULT),
            (N'idqrub', N'Qrup', CONVERT(nvarchar(max), d.idqrub) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idqrub) COLLATE DATABASE_DEFAULT),
            (N'idkateqoriya', N'Kateqoriya', CONVERT(nvarchar(max), d.idkateqoriya) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idkateqoriya) COLLATE DATABASE_DEFAULT),
            (N'idolcu', N'Ölçü', CONVERT(nvarchar(max), d.idolcu) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idolcu) COLLATE DATABASE_DEFAULT),
            (N'idtedaukcu', N'Tədarükçü', CONVERT(nvarchar(max), d.idtedaukcu) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idtedaukcu) COLLATE DATABASE_DEFAULT),
            (N'marka', N'Marka', CONVERT(nvarchar(max), d.marka) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.marka) COLLATE DATABASE_DEFAULT),
            (N'model', N'Model', CONVERT(nvarchar(max), d.model) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.model) COLLATE DATABASE_DEFAULT),
            (N'plu', N'PLU', CONVERT(nvarchar(max), d.plu) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.plu) COLLATE DATABASE_DEFAULT),
            (N'icsay', N'İç say', CONVERT(nvarchar(max), d.icsay) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.icsay) COLLATE DATABASE_DEFAULT),
            (N'aktiv', N'Aktiv', CONVERT(nvarchar(max), d.aktiv) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.aktiv) COLLATE DATABASE_DEFAULT),
            (N'qeyd', N'Qeyd', CONVERT(nvarchar(max), d.qeyd) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.qeyd) COLLATE DATABASE_DEFAULT),
            (N'qeydtarix', N'Qeyd tarixi', CONVERT(nvarchar(max), d.qeydtarix, 121) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.qeydtarix, 121) COLLATE DATABASE_DEFAULT)
    ) AS x(Sahe, SaheAdi, EvvelkiDeyer, YeniDeyer)
    WHERE (x.EvvelkiDeyer IS NULL AND x.YeniDeyer IS NOT NULL)
       OR (x.EvvelkiDeyer IS NOT NULL AND x.YeniDeyer IS NULL)
       OR ((x.EvvelkiDeyer + N'|') COLLATE Latin1_General_BIN2 <> (x.YeniDeyer + N'|') COLLATE Latin1_General_BIN2);
END
";

        /// <summary>
        /// The trigger goes first: with the table gone and the trigger still in place, every write
        /// to dbo.mehsul would fail. The table is dropped with all its rows, and the two older
        /// triggers are not recreated.
        /// </summary>
        private const string DropAllSql = @"
IF OBJECT_ID(N'dbo.trg_MehsulAuditLog', N'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_MehsulAuditLog;

IF OBJECT_ID(N'dbo.p_MehsulAuditLog', N'P') IS NOT NULL
    DROP PROCEDURE dbo.p_MehsulAuditLog;

IF OBJECT_ID(N'dbo.MehsulAuditLog', N'U') IS NOT NULL
    DROP TABLE dbo.MehsulAuditLog;
";

        /// <summary>
        /// installTriggers recreates trg_MehsulAuditLog. forceReapply recreates it over an earlier
        /// install as well and merges older INSERT log rows. Every other script runs each time and
        /// is written so that repeated runs leave the same schema.
        /// </summary>
        public static void Apply(Migration migration, bool installTriggers = false, bool forceReapply = false)
        {
            bool normalizeExistingInsertRows = forceReapply;
            // Called before any script is queued.
            SqlServerCompatibilityMigrationSql.EnsureAtLeastSqlServer2008(migration);
            // Removed first so the older triggers do not fire alongside trg_MehsulAuditLog once it
            // exists.
            migration.Execute.Sql(DropLegacyTriggersSql);
            migration.Execute.Sql(EnsureTableSql);
            // Must follow table creation and precede validation, so a table from an older layout
            // gains its nullable columns before it is checked.
            migration.Execute.Sql(RepairAuditLogColumnsSql);
            // Runs before any index, procedure or trigger is built, so a missing column stops the
            // step before objects that depend on it are created.
            migration.Execute.Sql(ValidatePrerequisitesSql);
            migration.Execute.Sql(EnsureIndexesSql);
            // Runs before the trigger is recreated. It touches only dbo.MehsulAuditLog, so it does
            // not fire the trigger on dbo.mehsul.
            if (normalizeExistingInsertRows)
                migration.Execute.Sql(NormalizeExistingInsertRowsSql);
            migration.Execute.Sql(DropProcedureSql);
            migration.Execute.Sql(CreateProcedureSql);
            if (!installTriggers && !forceReapply)
                return;
            migration.Execute.Sql(DropTriggerSql);
            // Created last, so logging starts only once the table, its indexes and the procedure
            // are in place.
            migration.Execute.Sql(CreateTriggerSql);
        }

        public static void DropAll(Migration migration)
        {
            // Runs the single combined drop script, whose guards let it pass even when some
            // objects are already gone.
            migration.Execute.Sql(DropAllSql);
        }
    }
}

/*
 * Replaces dbo.trg_MehsulAuditLog on dbo.mehsul with a version that writes to dbo.MehsulAuditLog
 * on UPDATE and DELETE only, after first checking the mehsulauditlogaktiv flag in dbo.Ayar. Up
 * drops any existing trigger and then creates the new one in two separate SQL executions. Each
 * deleted product gets one summary row, and each updated product gets one row per watched column
 * whose value actually changed, holding old and new values as text. Every log row also records the
 * time, login, application user, host, program name and session id.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Runs after 174 by version number. The trigger body reads dbo.Ayar.mehsulauditlogaktiv, which
    /// 174 creates, so creating the trigger depends on that column existing.
    /// </summary>
    [Migration(175, TransactionBehavior.Default)]
    public class Migration_175_MehsulAuditLog_Use_Ayar_Setting : Migration
    {
        /// <summary>
        /// Checks for the trigger first, so Up works both on a database that never had it and on
        /// one that did.
        /// </summary>
        private const string DropTriggerSql =
            """
            IF OBJECT_ID(N'dbo.trg_MehsulAuditLog', N'TR') IS NOT NULL
                DROP TRIGGER dbo.trg_MehsulAuditLog;
            """;

        /// <summary>
        /// The kill switch is evaluated once per statement: if any Ayar row holds 0, the whole
        /// statement goes unlogged, while NULL counts as on and an empty Ayar table leaves logging
        /// on. Deletions are deleted rows whose id has no partner in inserted. For updates, CROSS
        /// APPLY VALUES turns each id-paired row into 22 (column, label, old, new) rows, all cast
        /// to nvarchar(max) in the database collation, so one comparison covers every type. The
        /// WHERE keeps a row when exactly one side is NULL or the texts differ. Changing only
        /// sqiymet and qeyd on two products writes four rows.
        /// </summary>
        private const string CreateTriggerSql =
            """
            CREATE TRIGGER dbo.trg_MehsulAuditLog
            ON dbo.mehsul
            AFTER UPDATE, DELETE
            AS
            BEGIN
                SET NOCOUNT ON;

                IF EXISTS
                (
                    SELECT 1
                    FROM dbo.Ayar
                    WHERE ISNULL(mehsulauditlogaktiv, CONVERT(bit, 1)) = 0
                )
                    RETURN;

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
                    N'Stok karti',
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
                        (N'mehsul', N'Mehsul adi', CONVERT(nvarchar(max), d.mehsul) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.mehsul) COLLATE DATABASE_DEFAULT),
                        (N'kod', N'Kod', CONVERT(nvarchar(max), d.kod) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.kod) COLLATE DATABASE_DEFAULT),
                        (N'barkod', N'Barkod', CONVERT(nvarchar(max), d.barkod) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.barkod) COLLATE DATABASE_DEFAULT),
                        (N'ref', N'Ref', CONVERT(nvarchar(max), d.ref) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.ref) COLLATE DATABASE_DEFAULT),
                        (N'aqiymet', N'Alis qiymeti', CONVERT(nvarchar(max), d.aqiymet) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.aqiymet) COLLATE DATABASE_DEFAULT),
                        (N'sqiymet', N'Satis qiymeti', CONVERT(nvarchar(max), d.sqiymet) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.sqiymet) COLLATE DATABASE_DEFAULT),
                        (N'sqiymet2', N'Satis qiymeti 2', CONVERT(nvarchar(max), d.sqiymet2) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.sqiymet2) COLLATE DATABASE_DEFAULT),
                        (N'perakendeqiymet', N'Perakende qiymet', CONVERT(nvarchar(max), d.perakendeqiymet) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.perakendeqiymet) COLLATE DATABASE_DEFAULT),
                        (N'faiz', N'Faiz', CONVERT(nvarchar(max), d.faiz) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.faiz) COLLATE DATABASE_DEFAULT),
                        (N'edv', N'EDV', CONVERT(nvarchar(max), d.edv) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.edv) COLLATE DATABASE_DEFAULT),
                        (N'edvderece', N'EDV derecesi', CONVERT(nvarchar(max), d.edvderece) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.edvderece) COLLATE DATABASE_DEFAULT),
                        (N'idqrub', N'Qrup', CONVERT(nvarchar(max), d.idqrub) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idqrub) COLLATE DATABASE_DEFAULT),
                        (N'idkateqoriya', N'Kateqoriya', CONVERT(nvarchar(max), d.idkateqoriya) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idkateqoriya) COLLATE DATABASE_DEFAULT),
                        (N'idolcu', N'Olcu', CONVERT(nvarchar(max), d.idolcu) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idolcu) COLLATE DATABASE_DEFAULT),
                        (N'idtedaukcu', N'Tedarukcu', CONVERT(nvarchar(max), d.idtedaukcu) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.idtedaukcu) COLLATE DATABASE_DEFAULT),
                        (N'marka', N'Marka', CONVERT(nvarchar(max), d.marka) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.marka) COLLATE DATABASE_DEFAULT),
                        (N'model', N'Model', CONVERT(nvarchar(max), d.model) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.model) COLLATE DATABASE_DEFAULT),
                        (N'plu', N'PLU', CONVERT(nvarchar(max), d.plu) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.plu) COLLATE DATABASE_DEFAULT),
                        (N'icsay', N'Ic say', CONVERT(nvarchar(max), d.icsay) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.icsay) COLLATE DATABASE_DEFAULT),
                        (N'aktiv', N'Aktiv', CONVERT(nvarchar(max), d.aktiv) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.aktiv) COLLATE DATABASE_DEFAULT),
                        (N'qeyd', N'Qeyd', CONVERT(nvarchar(max), d.qeyd) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.qeyd) COLLATE DATABASE_DEFAULT),
                        (N'qeydtarix', N'Qeyd tarixi', CONVERT(nvarchar(max), d.qeydtarix, 121) COLLATE DATABASE_DEFAULT, CONVERT(nvarchar(max), i.qeydtarix, 121) COLLATE DATABASE_DEFAULT)
                ) AS x(Sahe, SaheAdi, EvvelkiDeyer, YeniDeyer)
                WHERE (x.EvvelkiDeyer IS NULL AND x.YeniDeyer IS NOT NULL)
                   OR (x.EvvelkiDeyer IS NOT NULL AND x.YeniDeyer IS NULL)
                   OR (DATALENGTH(x.EvvelkiDeyer) <> DATALENGTH(x.YeniDeyer))
                   OR (x.EvvelkiDeyer COLLATE Latin1_General_BIN2 <> x.YeniDeyer COLLATE Latin1_General_BIN2);
            END
            """;

        /// <summary>
        /// The drop must run before the create because CREATE TRIGGER fails if a trigger with the
        /// same name is still present.
        /// </summary>
        public override void Up()
        {
            // From the end of this call until the next one finishes, dbo.mehsul has no logging
            // trigger.
            Execute.Sql(DropTriggerSql);
            // Sent as its own SQL call because CREATE TRIGGER must open its batch. The trigger
            // fills AppIstifadeci from CONTEXT_INFO read as nvarchar(64) with its NCHAR(0) padding
            // removed, and falls back to the login name when the session set nothing.
            Execute.Sql(CreateTriggerSql);
        }

        /// <summary>
        /// Down is empty, so rolling back past 175 keeps this trigger on dbo.mehsul.
        /// </summary>
        public override void Down()
        {
        }
    }
}

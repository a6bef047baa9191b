/*
 * Recreates dbo.trg_MehsulAuditLog so that it fires on INSERT as well as UPDATE and DELETE, still
 * gated by the mehsulauditlogaktiv flag in dbo.Ayar. The trigger splits each statement's rows
 * three ways by id: ids only in inserted are logged as creations, ids only in deleted as
 * deletions, and ids in both as per-column updates. Creations and deletions each give one summary
 * row with the product name and barcode, while updates give one row per changed column. Up swaps
 * the trigger in two calls, and Down does nothing.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Numbered after 175, so on a database that runs both migrations, this trigger definition is
    /// the one that remains.
    /// </summary>
    [Migration(176, TransactionBehavior.Default)]
    public class Migration_176_MehsulAuditLog_Restore_Insert_With_Ayar_Setting : Migration
    {
        /// <summary>
        /// Guarded with OBJECT_ID, so the drop does nothing when the trigger is absent and does not
        /// fail on a database that never had it.
        /// </summary>
        private const string DropTriggerSql =
            """
            IF OBJECT_ID(N'dbo.trg_MehsulAuditLog', N'TR') IS NOT NULL
                DROP TRIGGER dbo.trg_MehsulAuditLog;
            """;

        /// <summary>
        /// The three INSERT statements are disjoint by id, so each row change lands in exactly one
        /// branch. In a plain INSERT the deleted table is empty, so every new row becomes a
        /// __created entry; in a plain DELETE every old row becomes __deleted. The summary text
        /// replaces an empty or NULL name or barcode with '-', so mehsul 'Cay' with barkod NULL
        /// gives 'Ad: Cay | Barkod: -'. That text goes into YeniDeyer for creations and
        /// EvvelkiDeyer for deletions, with the other side NULL. If any Ayar row holds 0, RETURN
        /// skips all three statements.
        /// </summary>
        private const string CreateTriggerSql =
            """
            CREATE TRIGGER dbo.trg_MehsulAuditLog
            ON dbo.mehsul
            AFTER INSERT, UPDATE, DELETE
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
                    i.id,
                    N'INSERT',
                    N'__created',
                    N'Stok karti',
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
                   OR (x.EvvelkiDeyer <> x.YeniDeyer);
            END
            """;

        /// <summary>
        /// The trigger fires once per statement and reads all affected rows together, so inserting
        /// three products in one statement writes three __created rows. An UPDATE that changes id
        /// itself finds no partner in deleted by id, so the old row is logged as __deleted and the
        /// new one as __created. The update branch compares the same 22 columns as 175, and it
        /// writes nothing when an UPDATE leaves every watched column unchanged. HostAdi and
        /// ProgramAdi come from HOST_NAME() and APP_NAME() of the changing session.
        /// </summary>
        public override void Up()
        {
            // Runs first, since creating a trigger whose name still exists raises an error.
            Execute.Sql(DropTriggerSql);
            // Sent as a separate call because CREATE TRIGGER has to be the first statement of a
            // batch. GETDATE() is evaluated once per query, so all rows written by one of the
            // trigger's INSERT statements share a timestamp. SessionId holds the @@SPID of the
            // connection that changed dbo.mehsul.
            Execute.Sql(CreateTriggerSql);
        }

        /// <summary>
        /// Empty, so rolling back to 175 keeps this migration's INSERT-logging trigger rather than
        /// the 175 version.
        /// </summary>
        public override void Down()
        {
        }
    }
}

/*
 * Installs dbo.trg_MehsulAuditLog on dbo.mehsul, firing after UPDATE and DELETE only, and writes
 * its rows to dbo.MehsulAuditLog. Up drops any trigger of that name and then creates it from
 * CreateTriggerSql, as two separate batches. For each statement, the trigger writes one summary
 * row per deleted product and one row per changed column per updated product. Each row is stamped
 * with time, login, host, program, session id and an application user name.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(173)]
    public class Migration_173_Recreate_MehsulAuditLog_Without_Insert : Migration
    {
        /// <summary>
        /// The OBJECT_ID check with type TR lets this run on a database where the trigger was never
        /// created.
        /// </summary>
        private const string DropTriggerSql = @"
IF OBJECT_ID(N'dbo.trg_MehsulAuditLog', N'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_MehsulAuditLog;
";

        /// <summary>
        /// Deletes are the deleted rows with no inserted row of the same id; each logs Ad and
        /// Barkod as one old value, with '-' for a null or empty one. Updates join inserted to
        /// deleted on id and unpivot 22 columns into name, label, old and new rows. A row is kept
        /// only when one side is null and the other not, or both differ, since &lt;&gt; alone
        /// yields unknown on null. Changing sqiymet and qeyd on two products writes four rows.
        /// qeydtarix uses style 121, so milliseconds count. AppIstifadeci reads CONTEXT_INFO as
        /// UTF-16 text with zero characters removed, falling back to the login when empty.
        /// </summary>
        private const string CreateTriggerSql = @"
CREATE TRIGGER dbo.trg_MehsulAuditLog
ON dbo.mehsul
AFTER UPDATE, DELETE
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
       OR ((x.EvvelkiDeyer + N'|') COLLATE Latin1_General_BIN2 <> (x.YeniDeyer + N'|') COLLATE Latin1_General_BIN2);
END
";

        /// <summary>
        /// Two Execute.Sql calls are needed because CREATE TRIGGER must be the first statement in
        /// its batch. Dropping first lets Up run on a database that already has the trigger, where
        /// a bare CREATE would fail.
        /// </summary>
        public override void Up()
        {
            Execute.Sql(DropTriggerSql);
            Execute.Sql(CreateTriggerSql);
        }

        public override void Down()
        {
        }
    }
}

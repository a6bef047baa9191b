/*
 * Moves mobile permissions from columns of dbo.selahiyetler into rows of a per-user table, where a
 * row (idistifadeci, icaze_kodu) means the user holds that code and a missing row means it is not
 * granted. Up runs three batches in order: create the table, copy every mobil-prefixed column
 * whose value is 1, then grant the new codes to user 1 and to the templates. Every insert skips
 * pairs that already exist, so Up can be rerun without hitting the unique key.
 */
using System.Linq;
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// mobil_istifadeci_icazeleri cedvelini yaradir, "selahiyetler" cedvelinin
    /// aktiv "mobil" prefiksli sutunlarini bu cedvele kocurur ve yeni icaze
    /// kodlarini Id 1 istifadeciye ve hazir_mudur, hazir_muhasibat ve butun
    /// icazeli sablonlara yukleyir; hazir_muhasibat satis/alis senedi silme
    /// icazelerini almir.
    /// </summary>
    [Migration(188)]
    public class Migration_188_Mobile_User_Permission_Assignments : Migration
    {
        /// <summary>
        /// These codes exist only as rows, never as columns of dbo.selahiyetler. They are pasted
        /// into SQL literals through string.Join, so entries must contain no apostrophes.
        /// </summary>
        private static readonly string[] NewPermissionCodes = new[]
        {
            "mobilmenfeetmebleggorme",

            "mobilemeliyyatmehsulsiyahisi",
            "mobilemeliyyatcarisiyahisi",
            "mobilemeliyyatsatissiyahisi",
            "mobilemeliyyatalissiyahisi",
            "mobilemeliyyatodenissiyahisi",
            "mobilemeliyyatcarideyis",
            "mobilemeliyyatsenetredakte",
            "mobilemeliyyatsatisendirim",
            "mobilemeliyyatsatisqiymetdeyis",
            "mobilemeliyyatcariyesatis",

            "mobilidareistifadeciler",
            "mobilidaresablonlar",
            "mobilidaresaticilar",
            "mobilidaresilinmesifreleri",

            "mobilsatissenedisil",
            "mobilalissenedisil",
            "mobilodenissil",
            "mobilkassaemeliyyatisil",
            "mobilcarisil",
            "mobilmehsulsil",
            "mobilstokqrupusil",
            "mobilsayimsil",
            "mobilsatiskampaniyasisil",
            "mobilsifarissablonusil"
        };

        /// <summary>
        /// The subset of NewPermissionCodes that is written as 0 for hazir_muhasibat. Every other
        /// template selected in Up receives 1 for all new codes.
        /// </summary>
        private static readonly string[] AccountantDeniedPermissionCodes = new[]
        {
            "mobilsatissenedisil",
            "mobilalissenedisil"
        };

        private const string ManagerTemplateCode = "hazir_mudur";
        private const string AccountantTemplateCode = "hazir_muhasibat";

        /// <summary>
        /// The second batch builds one SELECT per column whose name starts with mobil, which also
        /// matches the mobile... columns from migration 187, and joins them with UNION ALL through
        /// FOR XML PATH. STUFF with 1, 11 strips the leading ' UNION ALL ', which is exactly 11
        /// characters. For user 5 with mobilemeliyyatsatis = 1 and mobilhesabatgun = 0, the result
        /// is the single row (5, mobilemeliyyatsatis). The inner join drops rows whose ids are
        /// missing from dbo.istifadeciler, and when no column matches, the insert is skipped.
        /// </summary>
        public override void Up()
        {
            // Throws 50188 without dbo.istifadeciler because the new table's foreign key
            // references it. ON DELETE CASCADE removes a user's grants together with the user, and
            // the unique key allows one row per user and code.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.istifadeciler', N'U') IS NULL
    THROW 50188, 'dbo.istifadeciler table is required for migration 188.', 1;

IF OBJECT_ID(N'dbo.mobil_istifadeci_icazeleri', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.mobil_istifadeci_icazeleri
    (
        id bigint IDENTITY(1, 1) NOT NULL
            CONSTRAINT PK_mobil_istifadeci_icazeleri PRIMARY KEY,
        idistifadeci int NOT NULL,
        icaze_kodu nvarchar(128) NOT NULL,
        yaradildi datetime2(0) NOT NULL
            CONSTRAINT DF_mobil_istifadeci_icazeleri_yaradildi
            DEFAULT (SYSDATETIME()),
        yenilendi datetime2(0) NOT NULL
            CONSTRAINT DF_mobil_istifadeci_icazeleri_yenilendi
            DEFAULT (SYSDATETIME()),
        CONSTRAINT UQ_mobil_istifadeci_icazeleri_istifadeci_icaze
            UNIQUE (idistifadeci, icaze_kodu),
        CONSTRAINT FK_mobil_istifadeci_icazeleri_istifadeciler
            FOREIGN KEY (idistifadeci)
            REFERENCES dbo.istifadeciler(id)
            ON DELETE CASCADE
    );
END;
");

            // selahiyetler cedvelinde aktiv olan mobil* sutunlari
            // mobil_istifadeci_icazeleri cedveline kocurulur.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NOT NULL
BEGIN
    DECLARE @LegacySelect nvarchar(max);
    DECLARE @LegacyInsert nvarchar(max);

    SELECT @LegacySelect = STUFF
    (
        (
            SELECT
                N' UNION ALL SELECT s.idistifadeci AS idistifadeci, N''' +
                REPLACE(c.name, N'''', N'''''') +
                N''' AS icaze_kodu FROM dbo.selahiyetler s ' +
                N'WHERE ISNULL(s.' + QUOTENAME(c.name) + N', 0) = 1'
            FROM sys.columns c
            WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
              AND c.name LIKE N'mobil%'
              AND c.is_computed = 0
            ORDER BY c.column_id
            FOR XML PATH(N''), TYPE
        ).value(N'.', N'nvarchar(max)'),
        1,
        11,
        N''
    );

    IF NULLIF(@LegacySelect, N'') IS NOT NULL
    BEGIN
        SET @LegacyInsert = N'
            INSERT INTO dbo.mobil_istifadeci_icazeleri
                (idistifadeci, icaze_kodu)
            SELECT DISTINCT source.idistifadeci, source.icaze_kodu
            FROM (' + @LegacySelect + N') source
            INNER JOIN dbo.istifadeciler appUser
                ON appUser.id = source.idistifadeci
            WHERE NOT EXISTS
            (
                SELECT 1
                FROM dbo.mobil_istifadeci_icazeleri target
                WHERE target.idistifadeci = source.idistifadeci
                  AND target.icaze_kodu = source.icaze_kodu
            );';
        EXEC(@LegacyInsert);
    END;
END;
");

            // string.Join turns the array into a VALUES list: codes a and b become VALUES (N'a'),
            // (N'b'). User 1 gets every new code only if that id exists in dbo.istifadeciler. The
            // template merge covers hazir_mudur, hazir_muhasibat and any template whose
            // butun_icazeler is 1, and it overwrites existing rows with the computed value.
            Execute.Sql(@"
DECLARE @NewPermissions TABLE
(
    icaze_kodu nvarchar(128) NOT NULL PRIMARY KEY
);

INSERT INTO @NewPermissions (icaze_kodu)
VALUES (N'" + string.Join("'), (N'", NewPermissionCodes) + @"');

INSERT INTO dbo.mobil_istifadeci_icazeleri
    (idistifadeci, icaze_kodu)
SELECT appUser.id, permission.icaze_kodu
FROM dbo.istifadeciler appUser
CROSS JOIN @NewPermissions permission
WHERE appUser.id = 1
  AND NOT EXISTS
  (
      SELECT 1
      FROM dbo.mobil_istifadeci_icazeleri target
      WHERE target.idistifadeci = appUser.id
        AND target.icaze_kodu = permission.icaze_kodu
  );

IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
   AND OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    MERGE dbo.selahiyet_sablon_icazeleri AS target
    USING
    (
        SELECT
            template.id AS sablon_id,
            permission.icaze_kodu,
            CAST
            (
                CASE
                    WHEN template.sablon_kodu = N'hazir_muhasibat'
                         AND permission.icaze_kodu IN
                         (
                             N'" + string.Join("', N'", AccountantDeniedPermissionCodes) + @"'
                         )
                    THEN 0
                    ELSE 1
                END
                AS bit
            ) AS icazelidir
        FROM dbo.selahiyet_sablonlari template
        CROSS JOIN @NewPermissions permission
        WHERE template.sablon_kodu IN
        (
            N'hazir_mudur',
            N'hazir_muhasibat'
        )
        OR ISNULL(template.butun_icazeler, 0) = 1
    ) AS source
        ON target.sablon_id = source.sablon_id
       AND target.icaze_kodu = source.icaze_kodu
    WHEN MATCHED THEN
        UPDATE SET icazelidir = source.icazelidir
    WHEN NOT MATCHED THEN
        INSERT (sablon_id, icaze_kodu, icazelidir)
        VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);
END;
");
        }

        public override void Down()
        {
            // Removes template rows for the new codes only, then drops the whole table, which also
            // discards the rows copied from dbo.selahiyetler. Up only read the source columns
            // there, so they still hold their values.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.selahiyet_sablon_icazeleri
    WHERE icaze_kodu IN
    (
        N'" + string.Join("', N'", NewPermissionCodes) + @"'
    );
END;

IF OBJECT_ID(N'dbo.mobil_istifadeci_icazeleri', N'U') IS NOT NULL
    DROP TABLE dbo.mobil_istifadeci_icazeleri;
");
        }
    }
}

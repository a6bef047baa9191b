/*
 * Adds one bit column per mobile permission code to dbo.selahiyetler and mirrors each code into
 * the template tables. It then upserts two system templates and fills their rows for every
 * permission bit column. Up walks PermissionColumns, sending one batch per code that checks the
 * catalog before every change, so rerunning Up reaches the same state instead of failing.
 * Afterwards it runs a single template batch. Down works in the opposite order: the two templates
 * go first, then for each code its template rows, its default constraint and the column itself.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Mobil icazə sütunlarını dbo.selahiyetler cədvəlinə əlavə edir, onları
    /// yalnız Id 1 istifadəçi üçün aktivləşdirir, mövcud şablonlara yazır və
    /// hazır müdir/mühasibat şablonlarını yaradır.
    /// </summary>
    [Migration(187)]
    public class Migration_187_Add_Mobile_Resource_Permissions : Migration
    {
        /// <summary>
        /// Each entry is pasted verbatim as a column name, inside the constraint name
        /// DF_selahiyetler_&lt;code&gt;, and as the icaze_kodu value in
        /// dbo.selahiyet_sablon_icazeleri, so it must be a plain identifier with no quotes or
        /// brackets. Up and Down both iterate this list, which keeps additions and removals
        /// symmetric.
        /// </summary>
        private static readonly string[] PermissionColumns = new[]
        {
            // Əsas və köməkçi menyular
            "mobilesassehfeicmal",
            "mobilesassehfekomekci",
            "mobilesassehfekesfet",
            "mobilesassehfesuretlikecid",
            "mobilesassehfesonemeliyyat",
            "mobilbildirisgorme",

            // Əməliyyatlar
            "mobilemeliyyatglobalaxtaris",
            "mobilemeliyyatsifaris",
            "mobilemeliyyatmehsulyarat",
            "mobilemeliyyatstokgiris",
            "mobilemeliyyatstokcixis",
            "mobilemeliyyatsayim",
            "mobilemeliyyatstokqrupu",
            "mobilemeliyyatbarkodaxtaris",
            "mobilemeliyyatcariyarat",
            "mobilemeliyyatkassaodenis",
            "mobilemeliyyatcariyeodenis",
            "mobilemeliyyatcaridenodenis",
            "mobilemeliyyatsatis",
            "mobilemeliyyatalis",
            "mobilemeliyyatalisqaytarma",
            "mobilemeliyyatsatisqaytarma",
            "mobilemeliyyatidare",

            // Hesabatlar
            "mobilhesabatsistemyoxlama",
            "mobilhesabatolumehsullar",
            "mobilhesabatmuhasibat",
            "mobilhesabatmenfeet",
            "mobilhesabatsayim",
            "mobilhesabatanbar",
            "mobilhesabattedarukcuqaliq",
            "mobilhesabatqrupqaliq",
            "mobilhesabatqrupsatis",
            "mobilhesabatcarihesablar",
            "mobilhesabatcarimehsullar",
            "mobilhesabatalinanmehsullar",
            "mobilhesabatsaticilar",
            "mobilhesabattedarukcuodenis",
            "mobilhesabatcarihereketler",
            "mobilhesabatstokhereketler",
            "mobilhesabatgun",
            "mobilhesabatgunleresatis",
            "mobilhesabatayliq",
            "mobilhesabatdigerxercler",
            "mobilhesabatimtinasatis",
            "mobilhesabatsilinensenet",
            "mobilhesabattopsatis",
            "mobilhesabatqaytarilanmehsul"
        };

        private const string ManagerTemplateCode = "hazir_mudur";
        private const string AccountantTemplateCode = "hazir_muhasibat";

        /// <summary>
        /// After the per-code loop, the second batch throws 50188 unless both template tables
        /// exist. It upserts hazir_mudur (butun_icazeler 1, sira 15) and hazir_muhasibat
        /// (butun_icazeler 0, sira 25) with aktiv and sistem forced to 1. It then merges one row
        /// per template and per non-computed bit column of dbo.selahiyetler, not only the mobile
        /// ones. hazir_mudur gets 1 everywhere; hazir_muhasibat gets 1 except for deposatissilme
        /// and depoalissilme. With 60 bit columns, that merge touches 120 rows.
        /// </summary>
        public override void Up()
        {
            // Fails with error 50187 before any column is added, so a database without
            // dbo.selahiyetler stops here rather than partway through the loop.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL
    THROW 50187, 'dbo.selahiyetler table is required for migration 187.', 1;
");

            foreach (var permissionCode in PermissionColumns)
            {
                // For each code, a missing column is added as bit NOT NULL with default 0, and
                // WITH VALUES fills existing rows. A nullable column has its NULLs set to 0 and is
                // made NOT NULL, and a missing default is added. Statements that name the column
                // run through EXEC because SQL Server compiles the whole batch up front and would
                // reject a column this same batch has just added. Every row is then set to 1 for
                // idistifadeci 1 and 0 otherwise, which overwrites earlier values. If the template
                // tables exist, each template gets the code enabled when butun_icazeler is 1 or
                // its code is administrator.
                Execute.Sql($@"
IF COL_LENGTH(N'dbo.selahiyetler', N'{permissionCode}') IS NULL
BEGIN
    ALTER TABLE dbo.selahiyetler
    ADD [{permissionCode}] bit NOT NULL
        CONSTRAINT [DF_selahiyetler_{permissionCode}] DEFAULT (0) WITH VALUES;
END;

IF EXISTS
(
    SELECT 1
    FROM sys.columns
    WHERE object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND name = N'{permissionCode}'
      AND is_nullable = 1
)
BEGIN
    EXEC(N'
        UPDATE dbo.selahiyetler
        SET [{permissionCode}] = 0
        WHERE [{permissionCode}] IS NULL;

        ALTER TABLE dbo.selahiyetler
        ALTER COLUMN [{permissionCode}] bit NOT NULL;
    ');
END;

IF NOT EXISTS
(
    SELECT 1
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND c.name = N'{permissionCode}'
)
BEGIN
    EXEC(N'
        ALTER TABLE dbo.selahiyetler
        ADD CONSTRAINT [DF_selahiyetler_{permissionCode}]
            DEFAULT (0) FOR [{permissionCode}];
    ');
END;

EXEC(N'
    UPDATE dbo.selahiyetler
    SET [{permissionCode}] = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
    WHERE [{permissionCode}] <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END;
');

IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
   AND OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    MERGE dbo.selahiyet_sablon_icazeleri AS target
    USING
    (
        SELECT
            id AS sablon_id,
            N'{permissionCode}' AS icaze_kodu,
            CAST
            (
                CASE
                    WHEN butun_icazeler = 1 OR sablon_kodu = N'administrator'
                    THEN 1
                    ELSE 0
                END
                AS bit
            ) AS icazelidir
        FROM dbo.selahiyet_sablonlari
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

            // Manager (bütün icazələr aktiv) və Accountant (bütün icazələr
            // aktiv, silmə əməliyyatları deaktiv) üçün tam avtomatik şablonlar.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
   OR OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NULL
BEGIN
    THROW 50188, 'Permission template tables are required for migration 187.', 1;
END;

DECLARE @ReadyTemplates TABLE
(
    sablon_kodu nvarchar(50) NOT NULL,
    sablon_adi nvarchar(100) NOT NULL,
    qeyd nvarchar(300) NULL,
    butun_icazeler bit NOT NULL,
    sira int NOT NULL
);

INSERT INTO @ReadyTemplates
    (sablon_kodu, sablon_adi, qeyd, butun_icazeler, sira)
VALUES
    (
        N'hazir_mudur',
        N'Müdir (bütün icazələr)',
        N'Bütün mövcud və gələcək icazələri aktiv olan hazır müdir şablonu.',
        1,
        15
    ),
    (
        N'hazir_muhasibat',
        N'Mühasibat (silməsiz)',
        N'Bütün icazələr aktivdir; satış və alış qaiməsi silmə icazələri bağlıdır.',
        0,
        25
    );

MERGE dbo.selahiyet_sablonlari AS target
USING @ReadyTemplates AS source
    ON target.sablon_kodu = source.sablon_kodu
WHEN MATCHED THEN
    UPDATE SET
        sablon_adi = source.sablon_adi,
        qeyd = source.qeyd,
        aktiv = 1,
        sistem = 1,
        butun_icazeler = source.butun_icazeler,
        sira = source.sira,
        yenilendi = SYSDATETIME()
WHEN NOT MATCHED THEN
    INSERT
    (
        sablon_kodu,
        sablon_adi,
        qeyd,
        aktiv,
        sistem,
        butun_icazeler,
        sira
    )
    VALUES
    (
        source.sablon_kodu,
        source.sablon_adi,
        source.qeyd,
        1,
        1,
        source.butun_icazeler,
        source.sira
    );

MERGE dbo.selahiyet_sablon_icazeleri AS target
USING
(
    SELECT
        template.id AS sablon_id,
        permissionColumn.name AS icaze_kodu,
        CAST
        (
            CASE
                WHEN template.sablon_kodu = N'hazir_mudur' THEN 1
                WHEN template.sablon_kodu = N'hazir_muhasibat'
                     AND permissionColumn.name NOT IN
                     (
                         N'deposatissilme',
                         N'depoalissilme'
                     )
                THEN 1
                ELSE 0
            END
            AS bit
        ) AS icazelidir
    FROM dbo.selahiyet_sablonlari template
    CROSS JOIN
    (
        SELECT c.name
        FROM sys.columns c
        INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
        WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
          AND t.name = N'bit'
          AND c.is_computed = 0
    ) permissionColumn
    WHERE template.sablon_kodu IN
    (
        N'hazir_mudur',
        N'hazir_muhasibat'
    )
) AS source
    ON target.sablon_id = source.sablon_id
   AND target.icaze_kodu = source.icaze_kodu
WHEN MATCHED THEN
    UPDATE SET icazelidir = source.icazelidir
WHEN NOT MATCHED THEN
    INSERT (sablon_id, icaze_kodu, icazelidir)
    VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);
");
        }

        /// <summary>
        /// Removes the two ready templates by code before the loop drops any column. Every step is
        /// guarded by an existence check, so Down also runs against a partly migrated database.
        /// </summary>
        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.selahiyet_sablonlari
    WHERE sablon_kodu IN
    (
        N'hazir_mudur',
        N'hazir_muhasibat'
    );
END;
");

            foreach (var permissionCode in PermissionColumns)
            {
                // The default constraint is looked up by its parent column rather than by the
                // DF_selahiyetler_<code> name, because a column that existed before Up may carry a
                // differently named default. It is dropped through dynamic SQL with QUOTENAME
                // before DROP COLUMN, since SQL Server refuses to drop a column that a default
                // constraint depends on. Each iteration is a separate Execute.Sql statement, so
                // the DECLAREs do not collide.
                Execute.Sql($@"
IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.selahiyet_sablon_icazeleri
    WHERE icaze_kodu = N'{permissionCode}';
END;

IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NOT NULL
   AND COL_LENGTH(N'dbo.selahiyetler', N'{permissionCode}') IS NOT NULL
BEGIN
    DECLARE @DefaultConstraint sysname;

    SELECT @DefaultConstraint = dc.name
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND c.name = N'{permissionCode}';

    IF @DefaultConstraint IS NOT NULL
    BEGIN
        DECLARE @DropConstraintSql nvarchar(max) =
            N'ALTER TABLE dbo.selahiyetler DROP CONSTRAINT ' +
            QUOTENAME(@DefaultConstraint);
        EXEC(@DropConstraintSql);
    END;

    ALTER TABLE dbo.selahiyetler DROP COLUMN [{permissionCode}];
END;
");
            }
        }
    }
}

/*
 * Adds a mobilsayim bit permission to dbo.selahiyetler, grants it to user 1, and registers a
 * mobil_sayim permission template that allows only that permission. Up runs one T-SQL batch in
 * which every schema step checks the catalog first, so a rerun on a partly upgraded database
 * reaches the same end state. Down removes the template rows, then the column's default
 * constraint, then the column itself.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(180)]
    public class Migration_180_Add_Mobile_Count_Permission : Migration
    {
        private const string PermissionColumn = "mobilsayim";
        private const string TemplateCode = "mobil_sayim";

        /// <summary>
        /// The batch fails with error 50180 when dbo.selahiyetler is absent, but skips the template
        /// section without error when either template table is missing. The template MERGEs first
        /// upsert the template by sablon_kodu. They then write one permission row for each
        /// non-computed bit column of selahiyetler, with icazelidir 1 only for mobilsayim. A last
        /// MERGE sets mobilsayim on every template and overwrites earlier values: a template with
        /// butun_icazeler 1 or code anbardar gets 1, while one with butun_icazeler 0 and an
        /// unlisted code gets 0.
        /// </summary>
        public override void Up()
        {
            // Statements that name the mobilsayim column run through EXEC so they are compiled
            // only after the column exists; a direct reference in the same batch would fail to
            // compile where the column is still missing. The column is added WITH VALUES so
            // existing rows get 0, and an older nullable column is filled with 0 before it is made
            // NOT NULL. The insert for user 1 supplies only idistifadeci and mobilsayim, so the
            // other selahiyetler columns must be nullable or defaulted. The following UPDATE also
            // covers a user 1 row that already existed.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL
    THROW 50180, 'dbo.selahiyetler table is required for migration 180.', 1;

IF COL_LENGTH(N'dbo.selahiyetler', N'mobilsayim') IS NULL
BEGIN
    EXEC(N'
        ALTER TABLE dbo.selahiyetler
        ADD [mobilsayim] bit NOT NULL
            CONSTRAINT DF_selahiyetler_mobilsayim DEFAULT (0) WITH VALUES;
    ');
END;

IF EXISTS
(
    SELECT 1
    FROM sys.columns
    WHERE object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND name = N'mobilsayim'
      AND is_nullable = 1
)
BEGIN
    EXEC(N'
        UPDATE dbo.selahiyetler
        SET [mobilsayim] = 0
        WHERE [mobilsayim] IS NULL;

        ALTER TABLE dbo.selahiyetler
        ALTER COLUMN [mobilsayim] bit NOT NULL;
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
      AND c.name = N'mobilsayim'
)
BEGIN
    EXEC(N'
        ALTER TABLE dbo.selahiyetler
        ADD CONSTRAINT DF_selahiyetler_mobilsayim
            DEFAULT (0) FOR [mobilsayim];
    ');
END;

IF OBJECT_ID(N'dbo.istifadeciler', N'U') IS NOT NULL
   AND EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = 1)
   AND NOT EXISTS (SELECT 1 FROM dbo.selahiyetler WHERE idistifadeci = 1)
BEGIN
    EXEC(N'
        INSERT INTO dbo.selahiyetler (idistifadeci, [mobilsayim])
        VALUES (1, 1);
    ');
END;

EXEC(N'
    UPDATE dbo.selahiyetler
    SET [mobilsayim] = 1
    WHERE idistifadeci = 1
      AND [mobilsayim] <> 1;
');

IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
   AND OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    MERGE dbo.selahiyet_sablonlari AS target
    USING
    (
        SELECT
            N'mobil_sayim' AS sablon_kodu,
            N'Mobil sayım' AS sablon_adi,
            N'Yalnız mobil toplu sayım üçün icazə şablonu.' AS qeyd,
            CAST(1 AS bit) AS aktiv,
            CAST(1 AS bit) AS sistem,
            CAST(0 AS bit) AS butun_icazeler,
            65 AS sira
    ) AS source
        ON target.sablon_kodu = source.sablon_kodu
    WHEN MATCHED THEN
        UPDATE SET
            sablon_adi = source.sablon_adi,
            qeyd = source.qeyd,
            aktiv = source.aktiv,
            sistem = source.sistem,
            butun_icazeler = source.butun_icazeler,
            sira = source.sira,
            yenilendi = SYSDATETIME()
    WHEN NOT MATCHED THEN
        INSERT
        (
            sablon_kodu, sablon_adi, qeyd, aktiv,
            sistem, butun_icazeler, sira
        )
        VALUES
        (
            source.sablon_kodu, source.sablon_adi, source.qeyd,
            source.aktiv, source.sistem, source.butun_icazeler, source.sira
        );

    DECLARE @MobileCountTemplateId int;
    SELECT @MobileCountTemplateId = id
    FROM dbo.selahiyet_sablonlari
    WHERE sablon_kodu = N'mobil_sayim';

    MERGE dbo.selahiyet_sablon_icazeleri AS target
    USING
    (
        SELECT
            @MobileCountTemplateId AS sablon_id,
            c.name AS icaze_kodu,
            CAST(CASE WHEN c.name = N'mobilsayim' THEN 1 ELSE 0 END AS bit) AS icazelidir
        FROM sys.columns c
        INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
        WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
          AND t.name = N'bit'
          AND c.is_computed = 0
    ) AS source
        ON target.sablon_id = source.sablon_id
       AND target.icaze_kodu = source.icaze_kodu
    WHEN MATCHED THEN
        UPDATE SET icazelidir = source.icazelidir
    WHEN NOT MATCHED THEN
        INSERT (sablon_id, icaze_kodu, icazelidir)
        VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);

    MERGE dbo.selahiyet_sablon_icazeleri AS target
    USING
    (
        SELECT
            id AS sablon_id,
            N'mobilsayim' AS icaze_kodu,
            CAST
            (
                CASE
                    WHEN butun_icazeler = 1 THEN 1
                    WHEN sablon_kodu IN
                    (
                        N'administrator',
                        N'magaza_muduru',
                        N'anbardar',
                        N'mobil_tam',
                        N'mobil_sayim'
                    ) THEN 1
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

        public override void Down()
        {
            // Template cleanup runs before the column drop and removes the mobil_sayim template
            // and the mobilsayim permission row of every template. The default constraint is
            // looked up by column instead of by name, since it may exist under another name. It
            // must be dropped first because SQL Server refuses to drop a column that still has a
            // default bound to it.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
   AND OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.selahiyet_sablonlari
    WHERE sablon_kodu = N'mobil_sayim';

    DELETE FROM dbo.selahiyet_sablon_icazeleri
    WHERE icaze_kodu = N'mobilsayim';
END;

IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NOT NULL
   AND COL_LENGTH(N'dbo.selahiyetler', N'mobilsayim') IS NOT NULL
BEGIN
    DECLARE @DefaultConstraint sysname;

    SELECT @DefaultConstraint = dc.name
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND c.name = N'mobilsayim';

    IF @DefaultConstraint IS NOT NULL
    BEGIN
        DECLARE @dropSql nvarchar(400) = N'ALTER TABLE dbo.selahiyetler DROP CONSTRAINT ' + QUOTENAME(@DefaultConstraint);
        EXEC(@dropSql);
    END

    EXEC(N'ALTER TABLE dbo.selahiyetler DROP COLUMN [mobilsayim];');
END;
");
        }
    }
}

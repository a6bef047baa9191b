/*
 * Adds four mobile permission bit columns to dbo.selahiyetler, each NOT NULL with a default of 0.
 * It then grants all four to the row whose idistifadeci is 1 and clears them on every other row.
 * Down removes each column's default and then the column.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(166)]
public class Migration_166_Add_Mobile_Permissions : Migration
{
    private static readonly string[] PermissionColumns =
    {
        "mobilhesabatgorme",
        "mobilemeliyyatgorme",
        "mobilsatisetme",
        "mobilsuretlibarkodaxtarisi"
    };

    public override void Up()
    {
        foreach (var column in PermissionColumns)
        {
            // COL_LENGTH is checked first, so a rerun skips columns that already exist.
            Execute.Sql($@"
IF COL_LENGTH('dbo.selahiyetler', '{column}') IS NULL
BEGIN
    ALTER TABLE dbo.selahiyetler
    ADD {column} bit NOT NULL
        CONSTRAINT DF_selahiyetler_{column} DEFAULT (0);
END
");
        }

        // Runs after the loop so the new columns exist. The WHERE writes only rows whose flags
        // differ from the target. For example, a row with idistifadeci 2 and mobilsatisetme 1 is
        // reset to 0.
        Execute.Sql(@"
UPDATE dbo.selahiyetler
SET mobilhesabatgorme = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END,
    mobilemeliyyatgorme = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END,
    mobilsatisetme = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END,
    mobilsuretlibarkodaxtarisi = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
WHERE mobilhesabatgorme <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
   OR mobilemeliyyatgorme <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
   OR mobilsatisetme <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
   OR mobilsuretlibarkodaxtarisi <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END;
");
    }

    public override void Down()
    {
        foreach (var column in PermissionColumns)
        {
            // The default is looked up through the catalog, so its actual name is matched. It must
            // be dropped before the column can be.
            Execute.Sql($@"
IF COL_LENGTH('dbo.selahiyetler', '{column}') IS NOT NULL
BEGIN
    DECLARE @sql_{column} nvarchar(max) = N'';

    SELECT @sql_{column} = @sql_{column} + N'ALTER TABLE dbo.selahiyetler DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.selahiyetler')
      AND c.name = '{column}';

    IF @sql_{column} <> N''
        EXEC(@sql_{column});

    ALTER TABLE dbo.selahiyetler DROP COLUMN {column};
END
");
        }
    }
}

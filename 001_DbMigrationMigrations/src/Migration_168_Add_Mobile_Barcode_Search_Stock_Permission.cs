/*
 * Adds three mobile barcode and stock-movement permission bit columns to dbo.selahiyetler, each
 * NOT NULL with a default of 0. It enables them only where idistifadeci is 1 and clears them
 * elsewhere. Down removes each column's default before dropping the column.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(168)]
public class Migration_168_Add_Mobile_Barcode_Search_Stock_Permission : Migration
{
    private static readonly string[] PermissionColumns =
    {
        "mobilbarkodaxtarisdaqaliqgorme",
        "mobilqaliqdagiriscixisgorme",
        "mobilqaliqdagiriscixisetme"
    };

    public override void Up()
    {
        foreach (var column in PermissionColumns)
        {
            Execute.Sql($@"
IF COL_LENGTH('dbo.selahiyetler', '{column}') IS NULL
BEGIN
    ALTER TABLE dbo.selahiyetler
    ADD {column} bit NOT NULL
        CONSTRAINT DF_selahiyetler_{column} DEFAULT (0);
END
");
        }

        // The WHERE limits writes to rows not already at the target value, so a rerun updates
        // nothing.
        Execute.Sql(@"
UPDATE dbo.selahiyetler
SET mobilbarkodaxtarisdaqaliqgorme = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END,
    mobilqaliqdagiriscixisgorme = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END,
    mobilqaliqdagiriscixisetme = CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
WHERE mobilbarkodaxtarisdaqaliqgorme <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
   OR mobilqaliqdagiriscixisgorme <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END
   OR mobilqaliqdagiriscixisetme <> CASE WHEN idistifadeci = 1 THEN 1 ELSE 0 END;
");
    }

    public override void Down()
    {
        foreach (var column in PermissionColumns)
        {
            // The default is found through the catalog, so whatever name it carries is matched. It
            // has to go before the column can be dropped.
            Execute.Sql($@"
IF COL_LENGTH('dbo.selahiyetler', '{column}') IS NOT NULL
BEGIN
    DECLARE @sql nvarchar(max) = N'';

    SELECT @sql = @sql + N'ALTER TABLE dbo.selahiyetler DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.selahiyetler')
      AND c.name = '{column}';

    IF @sql <> N''
        EXEC(@sql);

    ALTER TABLE dbo.selahiyetler DROP COLUMN {column};
END
");
        }
    }
}

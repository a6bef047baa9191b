/*
 * Adds a required critical-stock quantity to the products in dbo.mehsul through separate steps
 * that must run in order: add the column as nullable, carry over values from an older kritik_stok
 * column, replace the remaining nulls with 0, attach a default, make it NOT NULL, then add a
 * covering index. Each step checks the catalog first, so a rerun skips finished work.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(165)]
public class Migration_165_CriticalStock_OrderPolicy : Migration
{
    public override void Up()
    {
        Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'kritikstok') IS NULL
BEGIN
    ALTER TABLE dbo.mehsul
    ADD kritikstok DECIMAL(18,3) NULL;
END
");

        // Copies kritik_stok only where kritikstok is null or 0. For example, null with
        // kritik_stok 5 becomes 5, and an existing 3 stays 3. EXEC defers compiling the reference
        // to kritik_stok, which may not exist.
        Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'kritik_stok') IS NOT NULL
BEGIN
    EXEC(N'
        UPDATE dbo.mehsul
        SET kritikstok = CASE
            WHEN ISNULL(kritikstok, 0) = 0 THEN ISNULL(kritik_stok, 0)
            ELSE kritikstok
        END
    ');
END
");

        // Every null must be gone before the NOT NULL change below, or that ALTER fails.
        Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'kritikstok') IS NOT NULL
BEGIN
    EXEC(N'
        UPDATE dbo.mehsul
        SET kritikstok = ISNULL(kritikstok, 0)
    ');
END
");

        Execute.Sql(@"
IF NOT EXISTS
(
    SELECT 1
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
      AND c.name = 'kritikstok'
)
BEGIN
    EXEC(N'ALTER TABLE dbo.mehsul ADD DEFAULT (0) FOR kritikstok;');
END
");

        Execute.Sql(@"
IF EXISTS
(
    SELECT 1
    FROM sys.columns
    WHERE object_id = OBJECT_ID('dbo.mehsul')
      AND name = 'kritikstok'
      AND is_nullable = 1
)
BEGIN
    EXEC(N'ALTER TABLE dbo.mehsul ALTER COLUMN kritikstok DECIMAL(18,3) NOT NULL;');
END
");

        // The index is built only when every key column and included column exists.
        Execute.Sql(@"
IF NOT EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE object_id = OBJECT_ID('dbo.mehsul')
      AND name = 'IX_mehsul_kritikstok_aktiv'
)
AND COL_LENGTH('dbo.mehsul', 'aktiv') IS NOT NULL
AND COL_LENGTH('dbo.mehsul', 'kritikstok') IS NOT NULL
AND COL_LENGTH('dbo.mehsul', 'mehsul') IS NOT NULL
AND COL_LENGTH('dbo.mehsul', 'barkod') IS NOT NULL
AND COL_LENGTH('dbo.mehsul', 'idqrub') IS NOT NULL
AND COL_LENGTH('dbo.mehsul', 'aqiymet') IS NOT NULL
AND COL_LENGTH('dbo.mehsul', 'sqiymet') IS NOT NULL
AND COL_LENGTH('dbo.mehsul', 'idtedaukcu') IS NOT NULL
BEGIN
    EXEC(N'
        CREATE INDEX IX_mehsul_kritikstok_aktiv
        ON dbo.mehsul(aktiv, kritikstok)
        INCLUDE(mehsul, barkod, idqrub, aqiymet, sqiymet, idtedaukcu)
    ');
END
");
    }

    public override void Down()
    {
        // The index and the system-named default both depend on the column, so they are dropped
        // first. The default is found through the catalog because its name is generated.
        Execute.Sql(@"
IF EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE object_id = OBJECT_ID('dbo.mehsul')
      AND name = 'IX_mehsul_kritikstok_aktiv'
)
BEGIN
    DROP INDEX IX_mehsul_kritikstok_aktiv ON dbo.mehsul;
END

DECLARE @sql NVARCHAR(MAX) = N'';

SELECT @sql = @sql + N'ALTER TABLE dbo.mehsul DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
FROM sys.default_constraints dc
INNER JOIN sys.columns c
    ON c.object_id = dc.parent_object_id
   AND c.column_id = dc.parent_column_id
WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
  AND c.name = 'kritikstok';

IF @sql <> N''
    EXEC(@sql);

IF COL_LENGTH('dbo.mehsul', 'kritikstok') IS NOT NULL
    ALTER TABLE dbo.mehsul DROP COLUMN kritikstok;
");
    }
}

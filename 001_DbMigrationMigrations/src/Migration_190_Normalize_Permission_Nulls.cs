/*
 * Makes every non-computed bit column of dbo.selahiyetler NOT NULL with a default, one column at a
 * time. The column list is snapshotted into a table variable with consecutive row_id values and
 * walked with a WHILE loop. Each statement is built as dynamic SQL using QUOTENAME. Two catalog
 * checks at the end throw 50196 or 50197 if any column is still nullable or still has no default.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Existing permission bit columns may contain NULL in production data.
    /// This migration preserves Id 1 administrator privileges, removes NULLs,
    /// and enforces the existing non-null/default schema contract.
    /// </summary>
    [Migration(190)]
    public class Migration_190_Normalize_Permission_Nulls : Migration
    {
        public override void Up()
        {
            // Each column without a default first gets one named DF_selahiyetler_M190_<column_id>,
            // so column_id 42 gives DF_selahiyetler_M190_42; the run throws 50195 if a dbo object
            // already has that name. Only then are NULLs filled: rows with idistifadeci 1 get 1,
            // and the remaining rows get DEFAULT, meaning the column's existing default or the new
            // 0. Without the earlier step, DEFAULT would leave NULL and ALTER COLUMN to NOT NULL
            // would fail. Updating user 1 first keeps the default from overwriting that user's
            // NULLs. Error 50198 stops the run when the table has no bit columns at all.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL
    THROW 50193, 'dbo.selahiyetler table is required for migration 190.', 1;

IF COL_LENGTH(N'dbo.selahiyetler', N'idistifadeci') IS NULL
    THROW 50194, 'dbo.selahiyetler.idistifadeci column is required for migration 190.', 1;

IF NOT EXISTS
(
    SELECT 1
    FROM sys.columns c
    INNER JOIN sys.types t
        ON t.user_type_id = c.user_type_id
    WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND t.name = N'bit'
      AND c.is_computed = 0
)
    THROW 50198, 'Migration 190 found no permission bit columns.', 1;

SET NOCOUNT ON;
SET XACT_ABORT ON;

DECLARE @PermissionColumns TABLE
(
    row_id int IDENTITY(1, 1) NOT NULL PRIMARY KEY,
    column_id int NOT NULL,
    column_name sysname NOT NULL,
    is_nullable bit NOT NULL,
    has_default bit NOT NULL
);

INSERT INTO @PermissionColumns
    (column_id, column_name, is_nullable, has_default)
SELECT
    c.column_id,
    c.name,
    c.is_nullable,
    CONVERT
    (
        bit,
        CASE WHEN dc.object_id IS NULL THEN 0 ELSE 1 END
    )
FROM sys.columns c
INNER JOIN sys.types t
    ON t.user_type_id = c.user_type_id
LEFT JOIN sys.default_constraints dc
    ON dc.parent_object_id = c.object_id
   AND dc.parent_column_id = c.column_id
WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
  AND t.name = N'bit'
  AND c.is_computed = 0;

DECLARE @CurrentRow int = 1;
DECLARE @LastRow int = ISNULL((SELECT MAX(row_id) FROM @PermissionColumns), 0);
DECLARE @ColumnId int;
DECLARE @ColumnName sysname;
DECLARE @IsNullable bit;
DECLARE @HasDefault bit;
DECLARE @DefaultConstraintName sysname;
DECLARE @Sql nvarchar(max);

WHILE @CurrentRow <= @LastRow
BEGIN
    SELECT
        @ColumnId = column_id,
        @ColumnName = column_name,
        @IsNullable = is_nullable,
        @HasDefault = has_default
    FROM @PermissionColumns
    WHERE row_id = @CurrentRow;

    IF @HasDefault = 0
    BEGIN
        SET @DefaultConstraintName =
            N'DF_selahiyetler_M190_' + CONVERT(nvarchar(10), @ColumnId);

        IF EXISTS
        (
            SELECT 1
            FROM sys.objects
            WHERE schema_id = SCHEMA_ID(N'dbo')
              AND name = @DefaultConstraintName
        )
            THROW 50195, 'Migration 190 could not create a unique default constraint name.', 1;

        SET @Sql =
            N'ALTER TABLE dbo.selahiyetler ADD CONSTRAINT ' +
            QUOTENAME(@DefaultConstraintName) +
            N' DEFAULT (0) FOR ' + QUOTENAME(@ColumnName) + N';';
        EXEC sys.sp_executesql @Sql;
    END;

    IF @IsNullable = 1
    BEGIN
        -- Id 1 protected Admin-dir. Bos icazesi hec vaxt bagli qalmasin.
        SET @Sql =
            N'UPDATE dbo.selahiyetler SET ' + QUOTENAME(@ColumnName) +
            N' = CONVERT(bit, 1) WHERE idistifadeci = 1 AND ' +
            QUOTENAME(@ColumnName) + N' IS NULL;';
        EXEC sys.sp_executesql @Sql;

        -- Diger istifadeciler ucun sutunun movcud default qaydasi qorunur.
        SET @Sql =
            N'UPDATE dbo.selahiyetler SET ' + QUOTENAME(@ColumnName) +
            N' = DEFAULT WHERE ' + QUOTENAME(@ColumnName) + N' IS NULL;';
        EXEC sys.sp_executesql @Sql;

        SET @Sql =
            N'ALTER TABLE dbo.selahiyetler ALTER COLUMN ' +
            QUOTENAME(@ColumnName) + N' bit NOT NULL;';
        EXEC sys.sp_executesql @Sql;
    END;

    SET @CurrentRow += 1;
END;

IF EXISTS
(
    SELECT 1
    FROM sys.columns c
    INNER JOIN sys.types t
        ON t.user_type_id = c.user_type_id
    WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND t.name = N'bit'
      AND c.is_computed = 0
      AND c.is_nullable = 1
)
    THROW 50196, 'Migration 190 could not make every permission bit column NOT NULL.', 1;

IF EXISTS
(
    SELECT 1
    FROM sys.columns c
    INNER JOIN sys.types t
        ON t.user_type_id = c.user_type_id
    LEFT JOIN sys.default_constraints dc
        ON dc.parent_object_id = c.object_id
       AND dc.parent_column_id = c.column_id
    WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND t.name = N'bit'
      AND c.is_computed = 0
      AND dc.object_id IS NULL
)
    THROW 50197, 'Migration 190 could not add defaults to every permission bit column.', 1;

");
        }

        // Idempotent data normalization; removing it cannot reconstruct NULLs.
        public override void Down()
        {
        }
    }
}

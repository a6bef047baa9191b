/*
 * Collapses dbo.selahiyetler to one row per idistifadeci and then enforces that rule with a unique
 * index. Each step is verified, and a numbered error is thrown if the data or the index does not
 * match. Down only drops the index; the deleted rows are not restored.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Her idistifadeci ucun yalniz en kicik id-li selahiyet setri saxlanilir,
    /// tekrar setirler silinir. Sonra idistifadeci uzre UNIQUE index tetbiq
    /// edilir ki, eyni istifadeci ucun yeni tekrar yaranmasin.
    /// </summary>
    [Migration(189)]
    public class Migration_189_Deduplicate_User_Permissions : Migration
    {
        public override void Up()
        {
            // ROW_NUMBER per idistifadeci, ordered by id, marks which rows to keep. Rows with ids
            // 3, 9 and 12 for one user get 1, 2 and 3, so 9 and 12 are deleted. UPDLOCK and
            // HOLDLOCK keep the range locked during the delete, and XACT_ABORT makes a runtime
            // error abort the batch. Rows with a NULL idistifadeci share one partition, so one of
            // them survives, matching the single NULL a unique index permits. The final check
            // throws if an index with this name is not unique, is disabled, or is keyed on
            // anything other than idistifadeci alone.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL
    THROW 50189, 'dbo.selahiyetler table is required for migration 189.', 1;

IF COL_LENGTH(N'dbo.selahiyetler', N'id') IS NULL
   OR COL_LENGTH(N'dbo.selahiyetler', N'idistifadeci') IS NULL
    THROW 50190, 'dbo.selahiyetler.id and idistifadeci columns are required for migration 189.', 1;

SET NOCOUNT ON;
SET XACT_ABORT ON;

;WITH RankedPermissions AS
(
    SELECT
        id,
        ROW_NUMBER() OVER
        (
            PARTITION BY idistifadeci
            ORDER BY id ASC
        ) AS duplicate_order
    FROM dbo.selahiyetler WITH (UPDLOCK, HOLDLOCK)
)
DELETE FROM RankedPermissions
WHERE duplicate_order > 1;

IF EXISTS
(
    SELECT 1
    FROM dbo.selahiyetler
    GROUP BY idistifadeci
    HAVING COUNT_BIG(*) > 1
)
    THROW 50191, 'Migration 189 could not remove all duplicate user permission rows.', 1;

IF NOT EXISTS
(
    SELECT 1
    FROM sys.indexes i
    WHERE i.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND i.name = N'UX_selahiyetler_idistifadeci'
)
BEGIN
    CREATE UNIQUE NONCLUSTERED INDEX UX_selahiyetler_idistifadeci
        ON dbo.selahiyetler (idistifadeci);
END;

IF NOT EXISTS
(
    SELECT 1
    FROM sys.indexes i
    INNER JOIN sys.index_columns ic
        ON ic.object_id = i.object_id
       AND ic.index_id = i.index_id
       AND ic.key_ordinal = 1
    INNER JOIN sys.columns c
        ON c.object_id = ic.object_id
       AND c.column_id = ic.column_id
    WHERE i.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND i.name = N'UX_selahiyetler_idistifadeci'
      AND i.is_unique = 1
      AND i.is_disabled = 0
      AND c.name = N'idistifadeci'
      AND
      (
          SELECT COUNT(*)
          FROM sys.index_columns keyColumn
          WHERE keyColumn.object_id = i.object_id
            AND keyColumn.index_id = i.index_id
            AND keyColumn.key_ordinal > 0
      ) = 1
)
    THROW 50192, 'Migration 189 could not enforce one permission row per user.', 1;
");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND name = N'UX_selahiyetler_idistifadeci'
)
    DROP INDEX UX_selahiyetler_idistifadeci ON dbo.selahiyetler;
");
        }
    }
}

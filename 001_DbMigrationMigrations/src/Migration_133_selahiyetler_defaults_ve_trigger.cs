/*
 * Resets the defaults of selahiyetler so every non-computed bit column defaults to 0. It then adds
 * a trigger that inserts one selahiyetler row per new istifadeciler row, filling only idistifadeci
 * so the other bit columns take those zero defaults. Down removes only the trigger, and the
 * defaults stay.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// 1) Köhnə DEFAULT-ları silir, bütün BIT sütunlara DEFAULT(0) yazır.
    /// 2) istifadeciler üçün AFTER INSERT trigger yaradır ki, istifadəçi gələndə selahiyetler avtomatik yaransın.
    /// </summary>
    [Migration(133)]
    public class Migration_133_selahiyetler_defaults_ve_trigger : Migration
    {
        public override void Up()
        {
            // Both steps build one script by concatenating a statement for each row of the catalog
            // query and run it only when it is non-empty. Dropping every default first lets the
            // fixed DF_selahiyetler_ names be added again on a rerun.
            Execute.Sql(@"
SET NOCOUNT ON;

-- Mövcud DEFAULT-ları sil
DECLARE @sql NVARCHAR(MAX) = N'';
SELECT @sql = @sql + 'ALTER TABLE [dbo].[selahiyetler] DROP CONSTRAINT ' + QUOTENAME(dc.name) + ';'
FROM sys.default_constraints dc
WHERE dc.parent_object_id = OBJECT_ID(N'dbo.selahiyetler');
IF LEN(@sql) > 0 EXEC sp_executesql @sql;

-- Bütün BIT sütunlara DEFAULT(0)
SET @sql = N'';
SELECT @sql = @sql + '
IF EXISTS (SELECT 1 FROM sys.default_constraints WHERE parent_object_id=OBJECT_ID(N''dbo.selahiyetler'') AND name = N''DF_selahiyetler_' + c.name + ''')
    ALTER TABLE [dbo].[selahiyetler] DROP CONSTRAINT [DF_selahiyetler_' + c.name + '];
ALTER TABLE [dbo].[selahiyetler] ADD CONSTRAINT [DF_selahiyetler_' + c.name + '] DEFAULT(0) FOR [' + c.name + '];'
FROM sys.columns c
JOIN sys.types t ON t.user_type_id = c.user_type_id
WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
  AND t.name = N'bit'
  AND c.is_computed = 0;

IF LEN(@sql) > 0 EXEC sp_executesql @sql;
");

            // Selecting from inserted handles multi-row inserts, giving each new user its own row.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.trg_after_insert_istifadeciler', N'TR') IS NOT NULL
    DROP TRIGGER [dbo].[trg_after_insert_istifadeciler];
GO
CREATE TRIGGER [dbo].[trg_after_insert_istifadeciler]
ON [dbo].[istifadeciler]
AFTER INSERT
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO [dbo].[selahiyetler] ([idistifadeci])
    SELECT i.[id] FROM inserted i;
END;
");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.trg_after_insert_istifadeciler', N'TR') IS NOT NULL
    DROP TRIGGER [dbo].[trg_after_insert_istifadeciler];
");
        }
    }
}

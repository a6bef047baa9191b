/*
 * Turns off the Qaimeler triggers qaimetoplamelave and qaimetoplamupdate, empties Qaimetoplamlar,
 * and adds an index on Qaimeler for lookups by date, type and user. Every step first checks that
 * its object exists, so Up and Down run on databases that lack any of them.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(154)]
public class Migration_154_Disable_Qaimetoplam_Triggers_Add_Qaimeler_Index : Migration
{
    public override void Up()
    {
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.qaimetoplamelave', N'TR') IS NOT NULL
BEGIN
    DISABLE TRIGGER [dbo].[qaimetoplamelave] ON [dbo].[Qaimeler];
END
");

        Execute.Sql(@"
IF OBJECT_ID(N'dbo.qaimetoplamupdate', N'TR') IS NOT NULL
BEGIN
    DISABLE TRIGGER [dbo].[qaimetoplamupdate] ON [dbo].[Qaimeler];
END
");

        Execute.Sql(@"
IF OBJECT_ID(N'dbo.Qaimetoplamlar', N'U') IS NOT NULL
BEGIN
    DELETE FROM [dbo].[Qaimetoplamlar];
END
");

        // The index is keyed on tarix1, idqaimetip and idistifadeci and includes the amount
        // columns, so queries filtering on those keys and reading those amounts can be answered
        // from the index alone.
        Execute.Sql(@"
IF NOT EXISTS (
    SELECT 1
    FROM sys.indexes
    WHERE name = N'IX_Qaimeler_Hesabat_Tarix_Tip_Istifadeci'
      AND object_id = OBJECT_ID(N'dbo.Qaimeler')
)
BEGIN
    CREATE INDEX [IX_Qaimeler_Hesabat_Tarix_Tip_Istifadeci]
    ON [dbo].[Qaimeler] ([tarix1], [idqaimetip], [idistifadeci])
    INCLUDE ([mebleg], [endirim], [edvtoplam], [yekunmebleg]);
END
");
    }

    /// <summary>
    /// Down drops the index and re-enables the triggers but leaves Qaimetoplamlar as Up left it.
    /// </summary>
    public override void Down()
    {
        Execute.Sql(@"
IF EXISTS (
    SELECT 1
    FROM sys.indexes
    WHERE name = N'IX_Qaimeler_Hesabat_Tarix_Tip_Istifadeci'
      AND object_id = OBJECT_ID(N'dbo.Qaimeler')
)
BEGIN
    DROP INDEX [IX_Qaimeler_Hesabat_Tarix_Tip_Istifadeci]
    ON [dbo].[Qaimeler];
END
");

        Execute.Sql(@"
IF OBJECT_ID(N'dbo.qaimetoplamelave', N'TR') IS NOT NULL
BEGIN
    ENABLE TRIGGER [dbo].[qaimetoplamelave] ON [dbo].[Qaimeler];
END
");

        Execute.Sql(@"
IF OBJECT_ID(N'dbo.qaimetoplamupdate', N'TR') IS NOT NULL
BEGIN
    ENABLE TRIGGER [dbo].[qaimetoplamupdate] ON [dbo].[Qaimeler];
END
");
    }
}

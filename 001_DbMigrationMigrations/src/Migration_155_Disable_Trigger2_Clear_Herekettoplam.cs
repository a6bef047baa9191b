/*
 * Disables trigger2 on hereketler and empties herekettoplam, each only if the object exists. Down
 * re-enables the trigger but does not refill the table.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(155)]
public class Migration_155_Disable_Trigger2_Clear_Herekettoplam : Migration
{
    public override void Up()
    {
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.trigger2', N'TR') IS NOT NULL
BEGIN
    DISABLE TRIGGER [dbo].[trigger2] ON [dbo].[hereketler];
END
");

        Execute.Sql(@"
IF OBJECT_ID(N'dbo.herekettoplam', N'U') IS NOT NULL
BEGIN
    DELETE FROM [dbo].[herekettoplam];
END
");
    }

    public override void Down()
    {
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.trigger2', N'TR') IS NOT NULL
BEGIN
    ENABLE TRIGGER [dbo].[trigger2] ON [dbo].[hereketler];
END
");
    }
}

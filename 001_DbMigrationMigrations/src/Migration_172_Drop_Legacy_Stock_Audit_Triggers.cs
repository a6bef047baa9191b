/*
 * Drops three triggers, each only when an object of that name and trigger type exists, so the step
 * succeeds whether or not any of them are present.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(172)]
    public class Migration_172_Drop_Legacy_Stock_Audit_Triggers : Migration
    {
        public override void Up()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.yenieklendiyinde', N'TR') IS NOT NULL
    DROP TRIGGER dbo.yenieklendiyinde;

IF OBJECT_ID(N'dbo.degistirildiyinde', N'TR') IS NOT NULL
    DROP TRIGGER dbo.degistirildiyinde;

IF OBJECT_ID(N'dbo.trg_StokAuditLog_Mehsul', N'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_StokAuditLog_Mehsul;
");
        }

        public override void Down()
        {
        }
    }
}

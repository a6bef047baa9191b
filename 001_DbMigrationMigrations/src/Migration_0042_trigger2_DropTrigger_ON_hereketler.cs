/*
 * Removes the trigger dbo.trigger2 when it exists, so a rerun does nothing. Down leaves it removed
 * and does not recreate it.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(42)]
    public class Migration_0042_trigger2_DropTrigger_ON_hereketler : Migration
    {
        public override void Up()
        {
            var sql = @"
IF OBJECT_ID ('[dbo].[trigger2]') IS NOT NULL  
BEGIN
	DROP TRIGGER [dbo].[trigger2]
END
GO
";
            Execute.Sql(sql);
        }

        public override void Down() { }
    }
}

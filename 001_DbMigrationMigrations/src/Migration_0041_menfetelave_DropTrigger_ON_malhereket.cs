/*
 * Drops the menfetelave trigger if present. FluentMigrator applies versions in ascending order, so
 * migration 44 creates it again afterwards.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(41, TransactionBehavior.Default)]
	public class Migration_0041_menfetelave_DropTrigger_ON_malhereket : Migration
    {
        public override void Up()
        {
			string sql = @"
IF OBJECT_ID ('[dbo].[menfetelave]') IS NOT NULL  
BEGIN
	DROP TRIGGER [dbo].[menfetelave]
END
GO
";
			Execute.Sql(sql);
		}

        public override void Down()
        {
        }
    }
}

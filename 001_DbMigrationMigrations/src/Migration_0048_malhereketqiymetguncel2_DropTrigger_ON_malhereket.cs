/*
 * Drops the malhereket_guncel__qiymet_guncelleme trigger when it exists and does nothing
 * otherwise, so repeated runs do not fail.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(48, TransactionBehavior.Default)]
	public class Migration_0048_malhereketqiymetguncel2_DropTrigger_ON_malhereket : Migration
    {
        public override void Up()
        {
			string sql = @"
IF OBJECT_ID ('[dbo].[malhereket_guncel__qiymet_guncelleme]') IS NOT NULL  
BEGIN
	DROP TRIGGER [dbo].[malhereket_guncel__qiymet_guncelleme]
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

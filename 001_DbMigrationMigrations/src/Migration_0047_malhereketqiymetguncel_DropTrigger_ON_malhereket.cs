/*
 * Removes the malhereket_elave_mehsul_qiymet_guncelleme trigger if present. The OBJECT_ID check
 * turns a missing trigger into a no-op.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(47, TransactionBehavior.Default)]
	public class Migration_0047_malhereketqiymetguncel_DropTrigger_ON_malhereket : Migration
    {
        public override void Up()
        {
			string sql = @"
IF OBJECT_ID ('[dbo].[malhereket_elave_mehsul_qiymet_guncelleme]') IS NOT NULL  
BEGIN
	DROP TRIGGER [dbo].[malhereket_elave_mehsul_qiymet_guncelleme]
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

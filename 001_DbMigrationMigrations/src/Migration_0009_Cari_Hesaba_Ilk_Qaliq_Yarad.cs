/*
 * Adds a decimal ilkqaliq column to cariler defaulting to zero, so existing customer rows start
 * with a zero balance.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(9)]
    public class Migration_0009_Cari_Hesaba_Ilk_Qaliq_Yarad: Migration
    {

        public override void Up()
        {

            Create.Column("ilkqaliq").OnTable("cariler").AsDecimal(18, 3).WithDefaultValue(0);
                
        }

        public override void Down()
        {
          

        }
    }

}

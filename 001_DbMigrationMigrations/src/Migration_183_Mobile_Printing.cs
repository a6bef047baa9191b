/*
 * Up runs the SqlServerCompatibilityMigrationSql version check before applying
 * Migration183MobilePrintingSql, passing this migration to each; Down calls only that helper's
 * Rollback.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(183)]
    public class Migration_183_Mobile_Printing : Migration
    {
        public override void Up()
        {
            SqlServerCompatibilityMigrationSql.EnsureAtLeastSqlServer2008(this);
            Migration183MobilePrintingSql.Apply(this);
        }

        public override void Down()
        {
            Migration183MobilePrintingSql.Rollback(this);
        }
    }
}

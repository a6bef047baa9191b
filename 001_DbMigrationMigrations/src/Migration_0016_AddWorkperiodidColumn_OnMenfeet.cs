/*
 * Adds a nullable Workperiodid column to Menfeet, so existing rows keep NULL until set; Down drops
 * the column and its values.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(16)]
    public class Migration_0016_AddWorkperiodidColumn_OnMenfeet : Migration
    {
        public override void Up()
        {
            Create.Column("Workperiodid")
                .OnTable("Menfeet")
                .AsInt32()
                .Nullable();
        }

        public override void Down()
        {
            Delete.Column("Workperiodid").FromTable("Menfeet");
        }
    }
}

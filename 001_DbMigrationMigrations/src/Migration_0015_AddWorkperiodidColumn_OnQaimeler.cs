/*
 * Adds a nullable Workperiodid column to Qaimeler, leaving existing rows NULL; Down drops the
 * column, discarding whatever period ids it held.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(15)]
    public class Migration_0015_AddWorkperiodidColumn_OnQaimeler : Migration
    {
        public override void Up()
        {
            Create.Column("Workperiodid")
                .OnTable("Qaimeler")
                .AsInt32()
                .Nullable();
        }

        public override void Down()
        {
            Delete.Column("Workperiodid").FromTable("Qaimeler");
        }
    }
}

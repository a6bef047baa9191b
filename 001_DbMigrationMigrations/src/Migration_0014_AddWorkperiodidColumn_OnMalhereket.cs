/*
 * Adds a nullable Workperiodid column to malhereket; the top-sellers procedure reads it, treating
 * NULL as 0 when filtering by work period.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(14)]
    public class Migration_0014_AddWorkperiodidColumn_OnMalhereket : Migration
    {
        public override void Up()
        {
            Create.Column("Workperiodid")
                .OnTable("malhereket")
                .AsInt32()
                .Nullable();
        }

        public override void Down()
        {
            Delete.Column("Workperiodid").FromTable("malhereket");
        }
    }
}

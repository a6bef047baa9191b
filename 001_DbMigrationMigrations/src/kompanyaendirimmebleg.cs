/*
 * Adds an endirimmebleg column to Kampanya as decimal(16,3), holding up to 13 digits before the
 * point and 3 after, with a default of 0.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(76)]
    public class kompanyaendirimmebleg  : Migration
    {
        public override void Up()
        {
            Create.Column("endirimmebleg").OnTable("Kampanya")
                .AsDecimal(16,3)
                .WithDefaultValue(0);
        }

        public override void Down()
        {
        }
    }
}

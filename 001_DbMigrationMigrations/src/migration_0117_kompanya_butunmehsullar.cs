/*
 * Adds a nullable boolean column butunmehsullar with default false to Kampanya, so new rows that
 * omit it get false. Down removes the column.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(117)]
    public class migration_0117_kompanya_butunmehsullar : Migration
    {
        public override void Up()
        {
            Create.Column("butunmehsullar")
              .OnTable("Kampanya")
              .AsBoolean()
              .WithDefaultValue(false)
              .Nullable();
        }

        public override void Down()
        {
            Delete.Column("butunmehsullar").FromTable("Kampanya");
        }
    }
}

/*
 * Lets Kampanya.endirimmebleg hold NULL while keeping DECIMAL(16,3). Down restores NOT NULL with
 * default 0, which succeeds only when no row holds NULL.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(118)]
    public class migration_0118_kampanya_endirimmebleg_nullable : Migration
    {
        public override void Up()
        {
            Alter.Column("endirimmebleg")
             .OnTable("Kampanya")
             .AsDecimal(16, 3)
             .Nullable();
        }

        public override void Down()
        {
            Alter.Column("endirimmebleg")
                 .OnTable("Kampanya")
                 .AsDecimal(16, 3)
                 .NotNullable()
                 .WithDefaultValue(0.000m); // Eski hali
        }
    }
}

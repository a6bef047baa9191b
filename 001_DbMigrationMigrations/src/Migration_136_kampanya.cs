/*
 * Adds sayi and butunmehsullar to Kampanya as nullable columns; Down drops both without checking
 * whether they exist.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(136)]
    public class Migration_136_kampanya : Migration
    {
        public override void Up()
        {
            // decimal(16,3) keeps three fractional digits and up to thirteen integer digits, for
            // example 1234.567.
            Create.Column("sayi").OnTable("Kampanya").AsDecimal(16, 3).Nullable();
            Create.Column("butunmehsullar").OnTable("Kampanya").AsBoolean().Nullable();

        }
        public override void Down()
        {
            Delete.Column("sayi").FromTable("Kampanya");

            Delete.Column("butunmehsullar").FromTable("Kampanya");
        }
    }
}

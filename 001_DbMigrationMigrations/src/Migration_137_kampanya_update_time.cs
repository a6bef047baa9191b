/*
 * Changes the Kampanya columns bassaat and sonsaat from datetime to time, so they hold only a time
 * of day; Down turns them back into datetime.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(137)]
    public class Migration_137_kampanya_update_time : Migration
    {
        public override void Up()
        {
            Alter.Column("bassaat").OnTable("Kampanya").AsTime().Nullable();
            Alter.Column("sonsaat").OnTable("Kampanya").AsTime().Nullable();

        }
        public override void Down()
        {
            // Converting back to datetime cannot restore the date part that Up discarded.
            Alter.Column("bassaat").OnTable("Kampanya").AsDateTime().Nullable();
            Alter.Column("sonsaat").OnTable("Kampanya").AsDateTime().Nullable();
        }
    }
}

/*
 * Adds the boolean pperakendeqaliq column to selahiyetler with a default of true, then turns it on
 * in every existing row; Down drops the column.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(131)]
    public class Migration_131_perakende_mehsul_qaliq : Migration
    {
        public override void Up()
        {
            Create.Column("pperakendeqaliq").OnTable("selahiyetler").AsBoolean()
                .WithDefaultValue(true);

            // The explicit update writes true into every row already in the table, so existing
            // rows carry the flag no matter how the default was applied to them.
            Update.Table("selahiyetler")
                .Set(new { pperakendeqaliq = true })
                .AllRows();
        }

        public override void Down()
        {
            Delete.Column("pperakendeqaliq")
                .FromTable("selahiyetler");
        }
    }
}

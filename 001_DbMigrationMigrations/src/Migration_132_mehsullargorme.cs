/*
 * Adds the boolean mehsulgorme column to selahiyetler, defaulting to true, and sets it true in
 * every existing row; Down drops it again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(132)]
    public class Migration_132_mehsullargorme : Migration
    {
        public override void Up()
        {
            Create.Column("mehsulgorme").OnTable("selahiyetler").AsBoolean()
                .WithDefaultValue(true);

            // Existing rows are set to true explicitly, so the flag is on for them as well as for
            // rows inserted later.
            Update.Table("selahiyetler")
                .Set(new { mehsulgorme = true })
                .AllRows();
        }

        public override void Down()
        {
            Delete.Column("mehsulgorme")
                .FromTable("selahiyetler");
        }
    }
}

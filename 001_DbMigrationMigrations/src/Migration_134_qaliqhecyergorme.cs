/*
 * Adds the boolean qaliqhecyergorme column to selahiyetler with a default of true, then sets it
 * true in all existing rows; Down removes the column.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(134)]
    public class Migration_134_qaliqhecyergorme : Migration
    {
        public override void Up()
        {
            Create.Column("qaliqhecyergorme").OnTable("selahiyetler").AsBoolean()
                .WithDefaultValue(true);

            // This update covers rows that existed before the column was added, so every current
            // row ends up with the flag on.
            Update.Table("selahiyetler")
                .Set(new { qaliqhecyergorme = true })
                .AllRows();
        }

        public override void Down()
        {
            Delete.Column("qaliqhecyergorme")
                .FromTable("selahiyetler");
        }
    }
}

/*
 * Adds the boolean permission column kohnetarixmiqdar to selahiyetler with a default of true, and
 * sets it to true on every existing row. Down drops the column again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(91)]
    public class igration_0091_kohnetarixmiqdar_colonyarad : Migration
    {
        /// <summary>
        /// The column is created before the update runs, so after Up every row, old or new, holds
        /// true.
        /// </summary>
        public override void Up()
        {
            // Add new column with NOT NULL constraint and default value
            Create.Column("kohnetarixmiqdar")
                  .OnTable("selahiyetler")
                  .AsBoolean()
                  .WithDefaultValue(true);

            // Update existing rows to set the default value
            Update.Table("selahiyetler")
                  .Set(new { kohnetarixmiqdar = true })
                  .AllRows();
        }

        public override void Down()
        {
            // Drop the column if the migration is rolled back
            Delete.Column("kohnetarixmiqdar")
                  .FromTable("selahiyetler");
        }
    }
}

/*
 * Adds a nullable integer satistipid column to qaimeler and sets it to 0 wherever it is NULL. It
 * then deletes invoice types 3, 4, 15 and 16, renames invoice types 5 and 6, and renames movement
 * type 2. The new name for movement type 2 is what api_tarixce shows in its type column.
 */
using FluentMigrator;
using System;

namespace DbMigration.Migrations
{
    [Migration(92)]
    public class AddSatistipidAndModifyQaimetipler : Migration
    {
        public override void Up()
        {
            // Step 1: Add the 'satistipid' column to the 'qaimeler' table
            Create.Column("satistipid")
                .OnTable("qaimeler")
                .AsInt32()
                .Nullable()
                .WithDefaultValue(0);

            // Step 2: Populate the 'satistipid' column with a default value of 0
            Execute.Sql("UPDATE qaimeler SET satistipid = 0 WHERE satistipid IS NULL");

            // Step 3: Remove records with id = 3, 4, 15, 16 from the Qaimetipler table
            Delete.FromTable("qaimetipler").Row(new { id = 3 });
            // Each delete removes the rows whose id matches and does nothing if none exist.
            Delete.FromTable("qaimetipler").Row(new { id = 4 });
            Delete.FromTable("qaimetipler").Row(new { id = 15 });
            Delete.FromTable("qaimetipler").Row(new { id = 16 });

            // Step 4: Update the qaimetipler table for id = 5 and id = 6
            Update.Table("qaimetipler")
                .Set(new { qaimetipi = "Satış" })
                .Where(new { id = 5 });

            Update.Table("qaimetipler")
                .Set(new { qaimetipi = "Satis Qaytarma" })
                .Where(new { id = 6 });
            // This renames a row in herekettipler, not qaimetipler, so movement type names change
            // along with invoice type names.
            Update.Table("herekettipler")
                .Set(new { herekettip = "Satış" })
                .Where(new { id = 2 });
        }

        public override void Down()
        {
        }
    }
}

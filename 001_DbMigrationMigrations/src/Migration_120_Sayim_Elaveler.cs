/*
 * Registers a new Sayim invoice type, adds a nullable decimal(16,3) column evvelkiqaliq to
 * malhereket, and inserts a cariler row with the fixed id 0. Down drops the column and deletes the
 * type row and the cariler row.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Sayim="Qaimetipler" tablosuna yeni bir növ əlavə edir.
    /// </summary>
    [Migration(120)]
    public class Migration_120_Sayim_Elaveler : Migration
    {
        public override void Up()
        {

            // Reseeding before the insert gives the Sayim row the identity value that follows 14,
            // rather than one after the current highest id.
            Execute.Sql("DBCC CHECKIDENT ('Qaimetipler', RESEED, 14)");
            Insert.IntoTable("Qaimetipler").Row(new
            {
                qaimetipi = "Sayim"
            });

            Create.Column("evvelkiqaliq")
                  .OnTable("malhereket")
                  .AsDecimal(16, 3)
                  .Nullable();

            Execute.Sql(@"
SET IDENTITY_INSERT cariler ON;
INSERT INTO cariler (id, cariad) VALUES (0, 'Ümumi');
SET IDENTITY_INSERT cariler OFF;
");
        }

        public override void Down()
        {
            Delete.Column("evvelkiqaliq").FromTable("malhereket");
            Delete.FromTable("Qaimetipler").Row(new { qaimetipi = "Sayim" });
            Delete.FromTable("cariler").Row(new { id = 0 });
        }
    }
}

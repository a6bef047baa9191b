/*
 * Adds ascending nonclustered indexes on the id columns of cariler and herekettipler and a
 * composite index on hereketler, and Down drops all three by the same names.
 */
using FluentMigrator;

namespace DbProcesses.Migrations
{
    [Migration(113)]
    public class Migration_113_add_indexes : Migration
    {
        /// <summary>
        /// The hereketler index leads with idcari, the column that migration 130's procedure joins
        /// hereketler on, then orders each account's rows by tarix1 and id.
        /// </summary>
        public override void Up()
        {
            // cariler pk indeksi
            Create.Index("idx_cariler_id")
                  .OnTable("cariler")
                  .OnColumn("id").Ascending()
                  .WithOptions().NonClustered();

            Create.Index("idx_herekettipler_id")
                  .OnTable("herekettipler")
                  .OnColumn("id").Ascending()
                  .WithOptions().NonClustered();

            // hereketler: idcari + tarix1 + id indeksi
            Create.Index("idx_hereketler_idcari_tarix1_id")
                  .OnTable("hereketler")
                  .OnColumn("idcari").Ascending()
                  .OnColumn("tarix1").Ascending()
                  .OnColumn("id").Ascending()
                  .WithOptions().NonClustered();
        }

        public override void Down()
        {
            Delete.Index("idx_cariler_id").OnTable("cariler");
            Delete.Index("idx_herekettipler_id").OnTable("herekettipler");
            Delete.Index("idx_hereketler_idcari_tarix1_id").OnTable("hereketler");
        }
    }
}

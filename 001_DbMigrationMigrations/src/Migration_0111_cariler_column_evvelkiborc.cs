/*
 * Adds a nullable DECIMAL(16,3) column evvelkiborc to cariler, which trg_UpdateEvvelkiBorc later
 * fills with a customer's earlier balance. Down drops the column again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(111)]
    public class migration_0111_cariler_column_evvelkiborc : Migration
    {
        public override void Up()
        {
            Create.Column("evvelkiborc")
              .OnTable("cariler")
              .AsCustom("DECIMAL(16,3)")
              .Nullable();
        }

        public override void Down()
        {
            Delete.Column("evvelkiborc").FromTable("cariler");
        }

    }
}

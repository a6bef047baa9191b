/*
 * Drops the ls table when it exists and adds an integer column vs with default 0 to sirket. Down
 * removes vs only and does not recreate ls.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(102)]
    public class Migration_102_AddColumn_VsToSirket_RemoveLsIfExists : Migration
    {
        public override void Up()
        {
            if (Schema.Table("ls").Exists())
            {
                Delete.Table("ls");
            }

            Alter.Table("sirket")
                 .AddColumn("vs")
                 .AsInt32()
                 .WithDefaultValue(0);
        }

        public override void Down()
        {
            Delete.Column("vs")
                  .FromTable("sirket");
        }

    }
}

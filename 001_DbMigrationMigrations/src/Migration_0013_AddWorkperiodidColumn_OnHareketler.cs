/*
 * Adds a nullable Workperiodid column to hereketler, so existing movement rows get NULL until one
 * is set; Down removes the column again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(13)]
    public class Migration_0013_AddWorkperiodidColumn_OnHareketler : Migration
    {
        public override void Up()
        {
            Create.Column("Workperiodid")
                .OnTable("hereketler")
                .AsInt32()
                .Nullable();
        }

        public override void Down()
        {
            Delete.Column("Workperiodid").FromTable("hereketler");
        }
    }
}

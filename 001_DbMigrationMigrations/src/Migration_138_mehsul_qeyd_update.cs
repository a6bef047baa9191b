/*
 * Widens the nullable mehsul.qeyd column to 2000 characters; Down narrows it back to 200.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(138)]
    public class Migration_138_mehsul_qeyd_update : Migration
    {
        public override void Up()
        {

            Alter.Column("qeyd").OnTable("mehsul").AsString(2000).Nullable();

        }
        public override void Down()
        {
            // SQL Server refuses this narrowing if any stored note is longer than 200 characters.
            Alter.Column("qeyd").OnTable("mehsul").AsString(200).Nullable();
        }
    }
}

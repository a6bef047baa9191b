/*
 * Adds a nullable adminemail column of up to 255 characters to istifadeciler, and Down removes it;
 * both check for the column first, so running either a second time does nothing.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(150)]
    public class Migration_150_Add_AdminEmail_To_Ayar : Migration
    {
        public override void Up()
        {
            if (!Schema.Table("istifadeciler").Column("adminemail").Exists())
            {
                Alter.Table("istifadeciler")
                    .AddColumn("adminemail").AsString(255).Nullable();
            }
        }

        public override void Down()
        {
            if (Schema.Table("istifadeciler").Column("adminemail").Exists())
            {
                Delete.Column("adminemail").FromTable("istifadeciler");
            }
        }
    }
}

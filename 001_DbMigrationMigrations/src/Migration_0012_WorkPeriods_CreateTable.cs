/*
 * Creates the WorkPeriods table with an identity key, a period number, start and end times, a user
 * id, start and end user names and descriptions and an active flag. Later migrations add nullable
 * Workperiodid columns to four transaction tables, and the sales report filters on that column.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(12)]
    public class Migration_0012_WorkPeriods_CreateTable : Migration
    {
        public override void Up()
        {
            // Skipping creation when the table exists keeps Up from failing on databases that
            // already have it.
            if (!base.Schema.Table("WorkPeriods").Exists())
            {
                base.Create.Table("WorkPeriods").WithColumn("id")
                    .AsInt32()
                    .PrimaryKey()
                    .Identity()
                    .WithColumn("Workperiodnumber")
                    .AsInt32()
                    .Nullable()
                    .WithColumn("Startdate")
                    .AsDateTime()
                    .Nullable()
                    .WithColumn("Enddate")
                    .AsDateTime()
                    .Nullable()
                    .WithColumn("Userid")
                    .AsInt32()
                    .Nullable()
                    .WithColumn("Startusername")
                    .AsAnsiString()
                    .Nullable()
                    .WithColumn("Endusername")
                    .AsAnsiString()
                    .Nullable()
                    .WithColumn("Startdescription")
                    .AsAnsiString()
                    .Nullable()
                    .WithColumn("Enddescription")
                    .AsAnsiString()
                    .Nullable()
                    .WithColumn("Active")
                    .AsBoolean()
                    .Nullable();
            }
        }
        
        public override void Down()
        {
            // Down drops the table unconditionally, together with any period rows it holds.
            base.Delete.Table("WorkPeriods");
        }
    }
}

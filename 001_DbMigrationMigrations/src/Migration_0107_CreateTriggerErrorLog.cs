/*
 * Creates the TriggerErrorLog table that the CATCH block of the qaimetoplamupdate trigger inserts
 * error details into.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(107)]
    public class Migration_0107_CreateTriggerErrorLog : Migration
    {
        public override void Up()
        {
            // ErrorProcedure is nullable because ERROR_PROCEDURE() returns NULL when the error was
            // not raised inside a procedure or trigger. ErrorTime falls back to the current time
            // when an insert leaves it out.
            Create.Table("TriggerErrorLog")
                .WithColumn("ErrorLogID").AsInt32().PrimaryKey().Identity()
                .WithColumn("ErrorNumber").AsInt32().NotNullable()
                .WithColumn("ErrorMessage").AsString(4000).NotNullable()
                .WithColumn("ErrorProcedure").AsString(200).Nullable()
                .WithColumn("ErrorLine").AsInt32().NotNullable()
                .WithColumn("ErrorTime").AsDateTime().WithDefault(SystemMethods.CurrentDateTime);
        }

        public override void Down()
        {
            // Dropping the table removes every logged error row along with it.
            Delete.Table("TriggerErrorLog");
        }
    }
}

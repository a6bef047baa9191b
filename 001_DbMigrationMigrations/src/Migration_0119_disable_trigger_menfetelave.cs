/*
 * Disables the menfetelave trigger on malhereket, so writes to malhereket no longer run it. Down
 * enables the trigger again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(119)]
    public class migration_0119_disable_trigger_menfetelave : Migration
    {
        public override void Up()
        {
            Execute.Sql("DISABLE TRIGGER [menfetelave] ON [malhereket]");
        }

        public override void Down()
        {
            Execute.Sql("ENABLE TRIGGER [menfetelave] ON [malhereket]");
        }
    }
}

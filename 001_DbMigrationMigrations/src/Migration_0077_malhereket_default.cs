/*
 * Gives the tarix1, tarix2 and saat columns of malhereket a GETDATE() default, so inserts that
 * omit them get the server's current date and time; existing rows keep their values.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(77)]
    public class Migration_0077_malhereket_default : Migration
    {
        public override void Up()
        {
            Execute.Sql("ALTER TABLE malhereket ADD CONSTRAINT DF_tarix1 DEFAULT GETDATE() FOR tarix1");
            Execute.Sql("ALTER TABLE malhereket ADD CONSTRAINT DF_tarix2 DEFAULT GETDATE() FOR tarix2");
            Execute.Sql("ALTER TABLE malhereket ADD CONSTRAINT DF_saat DEFAULT GETDATE() FOR saat");
        }

        public override void Down()
        {
        }
    }
}

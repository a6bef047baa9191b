/*
 * Runs TedarukcuAlimSatisOzetMigrationSql.Apply on upgrade and Drop on rollback, with no
 * transaction around either because TransactionBehavior.None is set.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(159, TransactionBehavior.None)]
public class Migration_159_Update_Tedarukcu_AlimSatisOzet_GirenQiymet : Migration
{
    public override void Up()
    {
        TedarukcuAlimSatisOzetMigrationSql.Apply(this);
    }

    public override void Down()
    {
        TedarukcuAlimSatisOzetMigrationSql.Drop(this);
    }
}

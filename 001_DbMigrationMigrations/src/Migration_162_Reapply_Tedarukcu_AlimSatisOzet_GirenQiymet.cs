/*
 * Migration 162 runs TedarukcuAlimSatisOzetMigrationSql.Apply again, outside any transaction, and
 * Down leaves everything unchanged.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(162, TransactionBehavior.None)]
public class Migration_162_Reapply_Tedarukcu_AlimSatisOzet_GirenQiymet : Migration
{
    public override void Up()
    {
        TedarukcuAlimSatisOzetMigrationSql.Apply(this);
    }

    public override void Down()
    {
    }
}

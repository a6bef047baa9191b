/*
 * Calls MehsulAuditLogMigrationSql.Apply with installTriggers set on upgrade and DropAll on
 * rollback, both outside a transaction.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(160, TransactionBehavior.None)]
public class Migration_160_MehsulAuditLog : Migration
{
    public override void Up()
    {
        MehsulAuditLogMigrationSql.Apply(this, installTriggers: true);
    }

    public override void Down()
    {
        MehsulAuditLogMigrationSql.DropAll(this);
    }
}

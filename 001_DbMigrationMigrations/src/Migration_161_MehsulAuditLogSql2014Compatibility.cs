/*
 * Migration 161 calls MehsulAuditLogMigrationSql.Apply with forceReapply set, outside any
 * transaction; Down is empty.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(161, TransactionBehavior.None)]
public class Migration_161_MehsulAuditLogSql2014Compatibility : Migration
{
    public override void Up()
    {
        MehsulAuditLogMigrationSql.Apply(this, forceReapply: true);
    }

    public override void Down()
    {
    }
}

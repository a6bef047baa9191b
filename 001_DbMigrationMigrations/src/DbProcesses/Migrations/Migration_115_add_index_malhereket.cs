/*
 * Adds an ascending nonclustered index on malhereket.idmal, the column that migration 130's
 * procedure joins to mehsul.id, and Down drops it by name.
 */
namespace DbProcesses.Migrations
{
    [FluentMigrator.Migration(115)]
    public class Migration_115_add_index_malhereket : FluentMigrator.Migration
    {
        public override void Up()
        {
            Create.Index("IX_malhereket_idmal").OnTable("malhereket").OnColumn("idmal").Ascending().WithOptions()
                .NonClustered();
        }

        public override void Down()
        {
            Delete.Index("IX_malhereket_idmal")
                .OnTable("malhereket");
        }
    }
}

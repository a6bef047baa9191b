/*
 * Runs the per-product limit change as a series of embedded SQL scripts, each fetched by name
 * through Migration185SqlResource.ReadBody and queued with Execute.Sql. Up issues the SQL Server
 * 2014 compatibility check, then the six forward scripts. Down runs the rollback script and then
 * re-executes four script bodies from migration 185.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Applies the per-product limit scripts to the unified sales campaigns.
    /// </summary>
    [Migration(186)]
    public class Migration_186_Sales_Campaign_Per_Product_Limit : Migration
    {
        /// <summary>
        /// The names carry numeric prefixes 00 to 05, and Up executes them in exactly this array
        /// order. Preflight therefore runs before any schema change, and the current view is built
        /// last.
        /// </summary>
        private static readonly string[] UpScripts = new[]
        {
            "Migration_186_Sales_Campaign_Per_Product_Limit_00_Preflight.sql",
            "Migration_186_Sales_Campaign_Per_Product_Limit_01_Schema.sql",
            "Migration_186_Sales_Campaign_Per_Product_Limit_02_Calculate.sql",
            "Migration_186_Sales_Campaign_Per_Product_Limit_03_SaveApplication.sql",
            "Migration_186_Sales_Campaign_Per_Product_Limit_04_Publish.sql",
            "Migration_186_Sales_Campaign_Per_Product_Limit_05_CurrentView.sql"
        };
        public override void Up()
        {
            SqlServerCompatibilityMigrationSql.EnsureAtLeastSqlServer2014(this);

            foreach (var script in UpScripts)
            {
                Execute.Sql(Migration185SqlResource.ReadBody(script));
            }
        }

        public override void Down()
        {
            // The rollback script runs first. The four 185 bodies are queued after it, in the
            // order 02, 03, 05, 06.
            Execute.Sql(Migration185SqlResource.ReadBody(
                "Migration_186_Sales_Campaign_Per_Product_Limit_Rollback.sql"));

            // Put the previous (185) function/procedure bodies back.
            Execute.Sql(Migration185SqlResource.ReadBody(
                "Migration_185_Unified_Sales_Campaigns_02_Calculate.sql"));
            Execute.Sql(Migration185SqlResource.ReadBody(
                "Migration_185_Unified_Sales_Campaigns_03_Publish.sql"));
            Execute.Sql(Migration185SqlResource.ReadBody(
                "Migration_185_Unified_Sales_Campaigns_05_SaveApplication.sql"));
            Execute.Sql(Migration185SqlResource.ReadBody(
                "Migration_185_Unified_Sales_Campaigns_06_CurrentView.sql"));
        }
    }
}

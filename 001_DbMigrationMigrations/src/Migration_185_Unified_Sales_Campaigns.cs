/*
 * Runs eight embedded SQL scripts in the listed order after a minimum version check, and one
 * embedded rollback script on Down. Each script is found among the assembly's manifest resources
 * by its name suffix, and only the text between its body markers is executed.
 */
using System;
using System.Reflection;
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(185, TransactionBehavior.Default)]
    public class Migration_185_Unified_Sales_Campaigns : Migration
    {
        /// <summary>
        /// Each entry is a suffix matched by ReadBody, and the scripts are queued in this order.
        /// </summary>
        private static readonly string[] UpScripts =
        {
            "Migration_185_Unified_Sales_Campaigns_00_Preflight.sql",
            "Migration_185_Unified_Sales_Campaigns_01_Schema.sql",
            "Migration_185_Unified_Sales_Campaigns_02_Calculate.sql",
            "Migration_185_Unified_Sales_Campaigns_03_Publish.sql",
            "Migration_185_Unified_Sales_Campaigns_04_Stop.sql",
            "Migration_185_Unified_Sales_Campaigns_05_SaveApplication.sql",
            "Migration_185_Unified_Sales_Campaigns_06_CurrentView.sql",
            "Migration_185_Unified_Sales_Campaigns_07_ApplicationReportView.sql"
        };

        private const string DownScript = "Migration_185_Unified_Sales_Campaigns_Rollback.sql";

        public override void Up()
        {
            SqlServerCompatibilityMigrationSql.EnsureAtLeastSqlServer2014(this);

            foreach (string resource in UpScripts)
            {
                Execute.Sql(Migration185SqlResource.ReadBody(resource));
            }
        }

        public override void Down()
        {
            Execute.Sql(Migration185SqlResource.ReadBody(DownScript));
        }
    }

    internal static class Migration185SqlResource
    {
        private const string BodyStart = "-- <MIGRATION_BODY>";
        private const string BodyEnd = "-- </MIGRATION_BODY>";

        /// <summary>
        /// The suffix match is case-insensitive. SingleOrDefault throws InvalidOperationException
        /// when two resources share the suffix, and null means none matched.
        /// </summary>
        internal static string ReadBody(string resourceSuffix)
        {
            Assembly assembly = Assembly.GetExecutingAssembly();
            string name = System.Linq.Enumerable.SingleOrDefault(assembly.GetManifestResourceNames(), delegate(string item)
            {
                return item.EndsWith(resourceSuffix, StringComparison.OrdinalIgnoreCase);
            });
            if (name == null) throw new InvalidOperationException("Embedded migration SQL resource was not found: " + resourceSuffix);

            string content;
            using (System.IO.Stream stream = assembly.GetManifestResourceStream(name))
            {
                if (stream == null) throw new InvalidOperationException("Embedded migration SQL resource could not be opened: " + name);
                // StreamReader defaults to UTF-8 and honours a byte order mark.
                using (System.IO.StreamReader reader = new System.IO.StreamReader(stream)) { content = reader.ReadToEnd(); }
            }

            // Only the first occurrence of each marker counts. Example: "x -- <MIGRATION_BODY>
            // SELECT 1; -- </MIGRATION_BODY>" returns "SELECT 1;" after Trim, while an end marker
            // placed before the start marker throws.
            int start = content.IndexOf(BodyStart, StringComparison.Ordinal);
            int end = content.IndexOf(BodyEnd, StringComparison.Ordinal);
            if (start < 0 || end <= start) throw new InvalidOperationException("Migration SQL body markers are missing: " + resourceSuffix);
            start += BodyStart.Length;
            return content.Substring(start, end - start).Trim();
        }
    }
}

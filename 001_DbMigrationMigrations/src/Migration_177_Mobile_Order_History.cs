/*
 * Migration 177 runs SQL stored as embedded resources. Up and Down each fetch a resource by
 * file-name suffix and execute only the text between the body markers. Migration177SqlResource
 * does the lookup, the reading and the trimming.
 */
using System;
using System.IO;
using System.Linq;
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(177, TransactionBehavior.Default)]
    public class Migration_177_Mobile_Order_History : Migration
    {
        private const string UpResourceSuffix = "Migration_177_Mobile_Order_History_Up.sql";
        private const string DownResourceSuffix = "Migration_177_Mobile_Order_History_Rollback.sql";

        public override void Up()
        {
            Execute.Sql(Migration177SqlResource.ReadBody(UpResourceSuffix));
        }

        public override void Down()
        {
            Execute.Sql(Migration177SqlResource.ReadBody(DownResourceSuffix));
        }
    }
}

namespace DbMigration.Migrations
{
    internal static class Migration177SqlResource
    {
        private const string BodyStart = "-- <MIGRATION_BODY>";
        private const string BodyEnd = "-- </MIGRATION_BODY>";

        internal static string ReadBody(string resourceSuffix)
        {
            var asm = System.Reflection.Assembly.GetExecutingAssembly();
            // Matches case-insensitively on the end of the full manifest name, so any folder or
            // namespace prefix is ignored. SingleOrDefault throws if two resources share the
            // suffix.
            var resourceName = asm.GetManifestResourceNames()
                .SingleOrDefault(name => name.EndsWith(resourceSuffix, StringComparison.OrdinalIgnoreCase));

            if (resourceName == null)
                throw new InvalidOperationException("Embedded migration SQL resource was not found: " + resourceSuffix);

            string content;
            using (var stream = asm.GetManifestResourceStream(resourceName))
            {
                if (stream == null)
                    throw new InvalidOperationException("Embedded migration SQL resource could not be opened: " + resourceName);

                using (var reader = new StreamReader(stream))
                {
                    content = reader.ReadToEnd();
                }
            }

            // Both markers are found by their first occurrence, and the end must follow the start.
            // Otherwise the resource is rejected rather than having the whole file run.
            var start = content.IndexOf(BodyStart, StringComparison.Ordinal);
            var end = content.IndexOf(BodyEnd, StringComparison.Ordinal);
            if (start < 0 || end <= start)
                throw new InvalidOperationException("Migration SQL body markers are missing: " + resourceSuffix);

            // Skips past the start marker and trims, so 'x -- <MIGRATION_BODY>\nSELECT 1;\n--
            // </MIGRATION_BODY>' returns 'SELECT 1;'.
            start += BodyStart.Length;
            return content.Substring(start, end - start).Trim();
        }
    }
}

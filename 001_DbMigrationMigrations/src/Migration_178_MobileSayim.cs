/*
 * Migration 178 executes embedded SQL resources for both directions. Migration178SqlResource picks
 * the resource whose name ends with the given file name and cuts out the marked body. Nothing
 * outside the markers is executed.
 */
using System;
using System.IO;
using System.Linq;
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(178, TransactionBehavior.Default)]
    public class Migration_178_MobileSayim : Migration
    {
        private const string UpResourceSuffix = "Migration_178_MobileSayim_Up.sql";
        private const string DownResourceSuffix = "Migration_178_MobileSayim_Rollback.sql";

        public override void Up()
        {
            Execute.Sql(Migration178SqlResource.ReadBody(UpResourceSuffix));
        }

        public override void Down()
        {
            Execute.Sql(Migration178SqlResource.ReadBody(DownResourceSuffix));
        }
    }
}

namespace DbMigration.Migrations
{
    internal static class Migration178SqlResource
    {
        private const string BodyStart = "-- <MIGRATION_BODY>";
        private const string BodyEnd = "-- </MIGRATION_BODY>";

        internal static string ReadBody(string resourceSuffix)
        {
            var asm = System.Reflection.Assembly.GetExecutingAssembly();
            // Uses an ordinal, ignore-case suffix match. No match gives null and the error below,
            // while several matches make SingleOrDefault throw.
            var resourceName = asm.GetManifestResourceNames()
                .SingleOrDefault(name => name.EndsWith(resourceSuffix, StringComparison.OrdinalIgnoreCase));

            if (resourceName == null)
                throw new InvalidOperationException("Embedded migration SQL resource was not found: " + resourceSuffix);

            string content;
            // The stream is disposed once read. StreamReader here detects a byte order mark and
            // otherwise reads the text as UTF-8.
            using (var stream = asm.GetManifestResourceStream(resourceName))
            {
                if (stream == null)
                    throw new InvalidOperationException("Embedded migration SQL resource could not be opened: " + resourceName);

                using (var reader = new StreamReader(stream))
                {
                    content = reader.ReadToEnd();
                }
            }

            // Uses the first start marker and the first end marker. An end before the start, or
            // either marker missing, stops the migration with an exception.
            var start = content.IndexOf(BodyStart, StringComparison.Ordinal);
            var end = content.IndexOf(BodyEnd, StringComparison.Ordinal);
            if (start < 0 || end <= start)
                throw new InvalidOperationException("Migration SQL body markers are missing: " + resourceSuffix);

            start += BodyStart.Length;
            // Trim drops the newlines left beside the markers.
            return content.Substring(start, end - start).Trim();
        }
    }
}

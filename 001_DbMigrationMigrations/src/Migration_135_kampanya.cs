/*
 * Reshapes the Kampanya table by dropping sayi and butunmehsullar if present, then adding five
 * nullable columns for name, group id, start, end and note. Down removes those five columns,
 * checking that each one exists before dropping it.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(135)]
    public class Migration_135_kampanya : Migration
    {
        public override void Up()
        {
            // The existence checks let Up run on databases where these columns were never created
            // without failing on a missing column.
            if(Schema.Table("Kampanya").Column("sayi").Exists())
                Delete.Column("sayi").FromTable("Kampanya");
            if (Schema.Table("Kampanya").Column("butunmehsullar").Exists())
                Delete.Column("butunmehsullar").FromTable("Kampanya");

            // All five new columns are nullable with no default, so rows already in Kampanya get
            // NULL in each of them.
            Create.Column("kampname").OnTable("Kampanya").AsString(250).Nullable();
            Create.Column("idqrub").OnTable("Kampanya").AsInt32().Nullable();
            Create.Column("bassaat").OnTable("Kampanya").AsDateTime().Nullable();
            Create.Column("sonsaat").OnTable("Kampanya").AsDateTime().Nullable();
            Create.Column("qeyd").OnTable("Kampanya").AsString(250).Nullable();
        }
        /// <summary>
        /// Every drop is guarded, so Down still completes when only some of the columns exist.
        /// </summary>
        public override void Down()
        {
            if (Schema.Table("Kampanya").Column("kampname").Exists())
                Delete.Column("kampname").FromTable("Kampanya");

            if (Schema.Table("Kampanya").Column("idqrub").Exists())
                Delete.Column("idqrub").FromTable("Kampanya");

            if (Schema.Table("Kampanya").Column("bassaat").Exists())
                Delete.Column("bassaat").FromTable("Kampanya");

            if (Schema.Table("Kampanya").Column("sonsaat").Exists())
                Delete.Column("sonsaat").FromTable("Kampanya");

            if (Schema.Table("Kampanya").Column("qeyd").Exists())
                Delete.Column("qeyd").FromTable("Kampanya");
        }
    }
}

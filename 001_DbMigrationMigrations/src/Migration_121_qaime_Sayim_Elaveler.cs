/*
 * Adds two nullable decimal(16,3) columns, alisartiqtoplam and aliseksiktolam, to qaimeler. Both
 * default to 0, so inserts that omit them store 0 rather than null. Down drops both columns.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// qaimeler tablosuna alisartiqtoplam və aliseksiktolam sütunlarını əlavə edir.
    /// Bu sütunlar, Sayim növündən gələn artıq və əksik məlumatlarını saxlamaq üçündür.
    /// </summary>
    [Migration(121)]
    public class Migration_121_qaime_Sayim_Elaveler : Migration
    {
        public override void Up()
        {
            // Precision 16 with scale 3 allows 13 integer digits and 3 decimals, for example
            // 1234567890123.456.
            Create.Column("alisartiqtoplam")
                  .OnTable("qaimeler")
                  .AsDecimal(16, 3)
                  .Nullable()
                  .WithDefaultValue(0);

            Create.Column("aliseksiktolam")
                  .OnTable("qaimeler")
                  .AsDecimal(16, 3)
                  .Nullable()
                  .WithDefaultValue(0);
        }

        public override void Down()
        {
            Delete.Column("alisartiqtoplam").FromTable("qaimeler");
            Delete.Column("aliseksiktolam").FromTable("qaimeler");
        }
    }
}

/*
 * Renames the fixed cariler row with id 0 to 'Sayım'. Down restores the name 'Ümumi' that
 * migration 120 gave it.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// cariler tablosunda id = 0 olan kayıt için cariad alanını 'Sayım' olarak günceller.
    /// </summary>
    [Migration(122)]
    public class Migration_122_UpdateCarilerCariad : Migration
    {
        public override void Up()
        {
            // Only the row with id 0 is affected; if that row is absent, no row changes.
            Execute.Sql("UPDATE cariler SET cariad = 'Sayım' WHERE id = 0");
        }

        public override void Down()
        {
            Execute.Sql("UPDATE cariler SET cariad = 'Ümumi' WHERE id = 0");
        }
    }
}

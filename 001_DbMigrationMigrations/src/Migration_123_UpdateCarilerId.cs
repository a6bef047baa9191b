/*
 * Swaps the fixed cariler row with id 0 for one with id -1 and an empty name. Down reverses the
 * swap and recreates id 0 as 'Ümumi'.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// cariler tablosunda id = 0 olan mövcud kaydı silir və 
    /// id = -1 və cariad = '' olan kaydı əlavə edir.
    /// </summary>
    [Migration(123)]
    public class Migration_123_UpdateCarilerId : Migration
    {
        public override void Up()
        {    
            // IDENTITY_INSERT must be on to write the explicit id -1. It is switched off
            // afterwards because a session can have it on for only one table at a time.
            Execute.Sql("SET IDENTITY_INSERT cariler ON;");            
            Execute.Sql("DELETE FROM cariler WHERE id = 0;");            
            Execute.Sql("INSERT INTO cariler (id, cariad) VALUES (-1, '');");            
            Execute.Sql("SET IDENTITY_INSERT cariler OFF;");
        }

        public override void Down()
        {
            Execute.Sql("SET IDENTITY_INSERT cariler ON;");
            Execute.Sql("DELETE FROM cariler WHERE id = -1;");
            Execute.Sql("INSERT INTO cariler (id, cariad) VALUES (0, 'Ümumi');");
            Execute.Sql("SET IDENTITY_INSERT cariler OFF;");
        }
    }
}

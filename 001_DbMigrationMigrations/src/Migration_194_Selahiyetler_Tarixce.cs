/*
 * Adds the POS history permission column tarixce to selahiyetler, which the back office's main form
 * and the POS sale screen read with the other permissions. As migration 190 treats permission
 * columns, it is off by default and on for the administrator (idistifadeci 1). A database that
 * already has the column is left as it is. Down drops the column and its default again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(194)]
    public class Migration_194_Selahiyetler_Tarixce : Migration
    {
        public override void Up()
        {
            Execute.Sql(@"
IF COL_LENGTH(N'dbo.selahiyetler', N'tarixce') IS NULL
BEGIN
    ALTER TABLE dbo.selahiyetler ADD tarixce bit NOT NULL CONSTRAINT DF_selahiyetler_tarixce DEFAULT ((0));
    EXEC(N'UPDATE dbo.selahiyetler SET tarixce = 1 WHERE idistifadeci = 1;');
END");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.DF_selahiyetler_tarixce', N'D') IS NOT NULL
    ALTER TABLE dbo.selahiyetler DROP CONSTRAINT DF_selahiyetler_tarixce;
IF COL_LENGTH(N'dbo.selahiyetler', N'tarixce') IS NOT NULL
    ALTER TABLE dbo.selahiyetler DROP COLUMN tarixce;");
        }
    }
}

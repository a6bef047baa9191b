/*
 * Adds button and font colour columns to dbo.Ayar after migration 191 and normalises their stored
 * values to upper-case #RRGGBB or an empty string.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(192)]
    public class Migration_192_QuickMenuColors : Migration
    {
        public override void Up()
        {
            // Stops with an error if migration 191's celdmenumovzu column is missing. The new
            // columns default to an empty string, which is also the value the UPDATE below writes
            // for anything invalid.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.Ayar', N'U') IS NULL
    THROW 50211, 'dbo.Ayar table is required for quick menu colors.', 1;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenumovzu') IS NULL
    THROW 50212, 'Quick menu migration 191 must run before migration 192.', 1;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenubuttonreng') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenubuttonreng nvarchar(7) NOT NULL
        CONSTRAINT DF_Ayar_celdmenubuttonreng DEFAULT (N'') WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenufontreng') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenufontreng nvarchar(7) NOT NULL
        CONSTRAINT DF_Ayar_celdmenufontreng DEFAULT (N'') WITH VALUES;
");
            // A value survives only as '#' plus six hex digits, and it is upper-cased, so
            // '#1a2b3c' becomes '#1A2B3C' while 'red' or '#12345' becomes empty. The binary
            // collation makes the character class match exact code points rather than
            // collation-dependent ranges.
            Execute.Sql(@"
UPDATE dbo.Ayar
SET celdmenubuttonreng = CASE
        WHEN LEN(celdmenubuttonreng) = 7
         AND LEFT(celdmenubuttonreng, 1) = N'#'
         AND SUBSTRING(celdmenubuttonreng, 2, 6) COLLATE Latin1_General_100_BIN2 NOT LIKE '%[^0-9A-Fa-f]%'
            THEN UPPER(celdmenubuttonreng)
        ELSE N''
    END,
    celdmenufontreng = CASE
        WHEN LEN(celdmenufontreng) = 7
         AND LEFT(celdmenufontreng, 1) = N'#'
         AND SUBSTRING(celdmenufontreng, 2, 6) COLLATE Latin1_General_100_BIN2 NOT LIKE '%[^0-9A-Fa-f]%'
            THEN UPPER(celdmenufontreng)
        ELSE N''
    END;
");
        }

        public override void Down()
        {
        }
    }
}

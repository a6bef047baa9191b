/*
 * Adds quick menu layout columns to dbo.Ayar and brings every stored value into a fixed range. The
 * work runs as two SQL batches in order. The first checks that dbo.Ayar, dbo.celdmenu and
 * dbo.Mehsul have the expected columns, then adds any missing setting column with its default. The
 * second clamps existing values and rechecks them. Each column is added only when it is absent, so
 * a rerun against a partly upgraded database adds nothing twice.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Version 191 orders this step before migration 192, which refuses to run unless the
    /// celdmenumovzu column added here exists.
    /// </summary>
    [Migration(191)]
    public class Migration_191_QuickMenuLayoutSettings : Migration
    {
        public override void Up()
        {
            // Any failed prerequisite check raises a custom error with THROW, which ends the batch
            // before any ALTER TABLE runs, so a database with the wrong shape is left unchanged.
            // NOT NULL columns added with a default fill every existing row with that default.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.Ayar', N'U') IS NULL
    THROW 50201, 'dbo.Ayar table is required for quick menu settings.', 1;

IF OBJECT_ID(N'dbo.celdmenu', N'U') IS NULL
    THROW 50202, 'dbo.celdmenu table is required for quick menu items.', 1;

IF COL_LENGTH(N'dbo.Ayar', N'id') IS NULL OR NOT EXISTS (SELECT 1 FROM dbo.Ayar)
    THROW 50205, 'dbo.Ayar must contain its primary settings row.', 1;

IF COL_LENGTH(N'dbo.celdmenu', N'id') IS NULL
   OR COL_LENGTH(N'dbo.celdmenu', N'idmehsul') IS NULL
   OR COL_LENGTH(N'dbo.celdmenu', N'mehsul') IS NULL
   OR COL_LENGTH(N'dbo.celdmenu', N'barkod') IS NULL
   OR COL_LENGTH(N'dbo.celdmenu', N'qiymet') IS NULL
    THROW 50206, 'dbo.celdmenu has an incompatible schema.', 1;

IF COLUMNPROPERTY(OBJECT_ID(N'dbo.celdmenu'), N'id', 'IsIdentity') <> 1
    THROW 50207, 'dbo.celdmenu.id must be an identity column.', 1;

IF OBJECT_ID(N'dbo.Mehsul', N'U') IS NULL
   OR COL_LENGTH(N'dbo.Mehsul', N'id') IS NULL
   OR COL_LENGTH(N'dbo.Mehsul', N'mehsul') IS NULL
   OR COL_LENGTH(N'dbo.Mehsul', N'barkod') IS NULL
   OR COL_LENGTH(N'dbo.Mehsul', N'sqiymet') IS NULL
    THROW 50208, 'dbo.Mehsul has an incompatible schema.', 1;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenupanelaktiv') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenupanelaktiv bit NOT NULL
        CONSTRAINT DF_Ayar_celdmenupanelaktiv DEFAULT (0) WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenumovqe') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenumovqe nvarchar(10) NOT NULL
        CONSTRAINT DF_Ayar_celdmenumovqe DEFAULT (N'Sag') WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenuqiymetgoster') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenuqiymetgoster bit NOT NULL
        CONSTRAINT DF_Ayar_celdmenuqiymetgoster DEFAULT (1) WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenusetir') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenusetir int NOT NULL
        CONSTRAINT DF_Ayar_celdmenusetir DEFAULT (6) WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenusutun') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenusutun int NOT NULL
        CONSTRAINT DF_Ayar_celdmenusutun DEFAULT (4) WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenubuttonhundurluk') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenubuttonhundurluk int NOT NULL
        CONSTRAINT DF_Ayar_celdmenubuttonhundurluk DEFAULT (72) WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenupanelen') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenupanelen int NOT NULL
        CONSTRAINT DF_Ayar_celdmenupanelen DEFAULT (360) WITH VALUES;

IF COL_LENGTH(N'dbo.Ayar', N'celdmenumovzu') IS NULL
    ALTER TABLE dbo.Ayar ADD celdmenumovzu nvarchar(20) NOT NULL
        CONSTRAINT DF_Ayar_celdmenumovzu DEFAULT (N'Mavi') WITH VALUES;
");
            // This runs as its own batch because SQL Server compiles a whole batch before running
            // it, and an UPDATE that names columns added in the same batch would fail to compile.
            // Out-of-range values fall back to the defaults: celdmenusetir 12 becomes 6, while
            // celdmenusutun 3 stays 3. The closing check covers only the four integer ranges, so
            // after the UPDATE above it fails only if the CASE bounds and the checked ranges drift
            // apart.
            Execute.Sql(@"
UPDATE dbo.Ayar
SET
    celdmenupanelaktiv = ISNULL(celdmenupanelaktiv, 0),
    celdmenumovqe = CASE WHEN celdmenumovqe IN (N'Sol', N'Sag') THEN celdmenumovqe ELSE N'Sag' END,
    celdmenuqiymetgoster = ISNULL(celdmenuqiymetgoster, 1),
    celdmenusetir = CASE WHEN celdmenusetir BETWEEN 2 AND 10 THEN celdmenusetir ELSE 6 END,
    celdmenusutun = CASE WHEN celdmenusutun BETWEEN 2 AND 8 THEN celdmenusutun ELSE 4 END,
    celdmenubuttonhundurluk = CASE WHEN celdmenubuttonhundurluk BETWEEN 48 AND 120 THEN celdmenubuttonhundurluk ELSE 72 END,
    celdmenupanelen = CASE WHEN celdmenupanelen BETWEEN 240 AND 640 THEN celdmenupanelen ELSE 360 END,
    celdmenumovzu = CASE
        WHEN celdmenumovzu IN (N'Mavi', N'Yasil', N'Tund', N'Narıncı', N'Bənövşəyi') THEN celdmenumovzu
        ELSE N'Mavi'
    END;

IF EXISTS
(
    SELECT 1
    FROM dbo.Ayar
    WHERE celdmenusetir NOT BETWEEN 2 AND 10
       OR celdmenusutun NOT BETWEEN 2 AND 8
       OR celdmenubuttonhundurluk NOT BETWEEN 48 AND 120
       OR celdmenupanelen NOT BETWEEN 240 AND 640
)
    THROW 50204, 'Quick menu settings validation failed.', 1;
");
        }

        public override void Down()
        {
        }
    }
}

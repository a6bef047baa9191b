/*
 * Creates the dbo.SqlTapsiriqlari table of named, ordered SQL texts, or verifies its columns if it
 * already exists, and then inserts a set of standard entries. Up runs the compatibility check
 * first, then the create-or-verify batch, then one insert batch per Seed call. Each insert is
 * skipped when its Kod is already present, so reruns add only missing entries. The seeded texts
 * are stored as data and are not executed by this migration.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(193)]
    public class Migration_193_Sql_Tapsiriqlari : Migration
    {
        /// <summary>
        /// Only Seed uses this constant. The create batch spells the table name out, so a rename
        /// means changing both.
        /// </summary>
        private const string TableName = "SqlTapsiriqlari";

        public override void Up()
        {
            // Called before anything else, so whatever it executes runs before the table is
            // created or filled.
            SqlServerCompatibilityMigrationSql.EnsureAtLeastSqlServer2008(this);

            // An existing table is never altered. If any of the twelve expected columns is
            // missing, RAISERROR with severity 16 reports an error that fails the migration;
            // otherwise the seeds below go into the existing table. A new table gets a unique Kod
            // and Ad, and CHECK constraints that reject a blank or whitespace-only Ad or SqlMetni.
            // It also gets a rowversion Versiya that changes on every row update, and an index for
            // lists filtered by Aktiv and ordered by Sira then Id.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.SqlTapsiriqlari', N'U') IS NOT NULL
BEGIN
    IF COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Id') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Kod') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Ad') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'SqlMetni') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Standart') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Aktiv') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Sira') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Yaradan') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Deyisdiren') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Yaradildi') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Yenilendi') IS NULL
       OR COL_LENGTH(N'dbo.SqlTapsiriqlari', N'Versiya') IS NULL
        RAISERROR(N'dbo.SqlTapsiriqlari exists with an incompatible schema. Migration 193 did not modify it.', 16, 1);
END
ELSE
BEGIN
CREATE TABLE dbo.SqlTapsiriqlari
(
    Id                  int IDENTITY(1,1) NOT NULL,
    Kod                 nvarchar(100) NOT NULL,
    Ad                  nvarchar(250) NOT NULL,
    SqlMetni            nvarchar(max) NOT NULL,
    Standart            bit NOT NULL CONSTRAINT DF_SqlTapsiriqlari_Standart DEFAULT (0),
    Aktiv               bit NOT NULL CONSTRAINT DF_SqlTapsiriqlari_Aktiv DEFAULT (1),
    Sira                int NOT NULL CONSTRAINT DF_SqlTapsiriqlari_Sira DEFAULT (1000),
    Yaradan             nvarchar(100) NULL,
    Deyisdiren          nvarchar(100) NULL,
    Yaradildi           datetime NOT NULL CONSTRAINT DF_SqlTapsiriqlari_Yaradildi DEFAULT (GETDATE()),
    Yenilendi           datetime NOT NULL CONSTRAINT DF_SqlTapsiriqlari_Yenilendi DEFAULT (GETDATE()),
    Versiya             rowversion NOT NULL,

    CONSTRAINT PK_SqlTapsiriqlari PRIMARY KEY CLUSTERED (Id),
    CONSTRAINT UQ_SqlTapsiriqlari_Kod UNIQUE (Kod),
    CONSTRAINT UQ_SqlTapsiriqlari_Ad UNIQUE (Ad),
    CONSTRAINT CK_SqlTapsiriqlari_Ad CHECK (LEN(LTRIM(RTRIM(Ad))) > 0),
    CONSTRAINT CK_SqlTapsiriqlari_SqlMetni CHECK (LEN(LTRIM(RTRIM(SqlMetni))) > 0)
);

CREATE INDEX IX_SqlTapsiriqlari_Aktiv_Sira
ON dbo.SqlTapsiriqlari (Aktiv, Sira, Id)
INCLUDE (Ad, Standart, Yenilendi);
END;
");

            // Sira values step by 10 from 10 to 100, which sorts these entries ahead of rows that
            // take the default 1000 and leaves room to insert between them. The existence check
            // looks at Kod only, so an existing row with a different Kod but the same Ad makes the
            // insert violate UQ_SqlTapsiriqlari_Ad.
            Seed("standard-vat-zero", "Bütün Məhsullara  Ədv  0", "UPDATE mehsul SET mehsul.edv = 0", 10);
            Seed("standard-vat-rate-zero-to-eighteen", "Bütün Məhsullara  Ədv  Dərəcə 0 = 18%", "UPDATE mehsul \nSET mehsul.edvderece = 0,\n    mehsul.edv = 18", 20);
            Seed("standard-vat-rate-one-to-eighteen", "Bütün Məhsullara  Ədv  Dərəcə 1 = 18%", "UPDATE mehsul \nSET mehsul.edvderece = 1,\n    mehsul.edv = 18", 30);
            Seed("standard-vat-eighteen", "Bütün Məhsullara  Ədv 18", "UPDATE mehsul SET mehsul.edv = 18", 40);
            // The stored text holds a SELECT followed by an UPDATE with the same filter, so
            // running it returns the affected rows before changing them.
            Seed("standard-fix-zero-outgoing-quantity", "Çıxan Məhsulda 0 xətalarını Düzəlt", "SELECT *\nFROM malhereket\nWHERE idqaimetipi = 5 AND cixan = 0;\n\n-- İkinci sorgu: Seçilen kayıtları güncelleme\nUPDATE malhereket\nSET cixan = miqdar\nWHERE idqaimetipi = 5 AND cixan = 0;", 50);
            Seed("standard-delete-products-without-movement", "Hərəkəti Omuyan Məhsulların Silinməsi", "DELETE FROM mehsul\nWHERE id NOT IN (SELECT ISNULL(idmal, '') FROM malhereket)", 60);
            // These texts separate statements with GO, which is a client-side batch separator
            // rather than T-SQL, so whatever runs them must split on it.
            Seed("standard-delete-all-business-data", "Məhsullar Və Cari Hesablar Daxil Bütün Məlumatların Silinməsi", "DELETE FROM menfeet\nGO\nDELETE FROM Qaimetoplamlar\nGO\nDELETE FROM Qaimeler\nGO\nDELETE FROM herekettoplam\nGO\nDELETE FROM hereketler\nGO\nDELETE FROM malhereket\nGO\nDELETE FROM Katbonushereket\nGO\nDELETE FROM Perakendegozleyenmallar\nGO\nDELETE FROM Pegozlemebasliq\nGO\nDELETE FROM mehsul\nGO\nDELETE FROM silinenhereketler\nGO\nDELETE FROM silinensatislar\nGO\nDELETE FROM cariler WHERE id > 1 OR id < -1\nGO\nDBCC CHECKIDENT (mehsul, RESEED, 0)\nGO\nDBCC CHECKIDENT (cariler, RESEED, 1)\nGO\nDBCC CHECKIDENT (menfeet, RESEED, 0)\nGO\nDBCC CHECKIDENT (Qaimetoplamlar, RESEED, 0)\nGO\nDBCC CHECKIDENT (Qaimeler, RESEED, 0)\nGO\nDBCC CHECKIDENT (herekettoplam, RESEED, 0)\nGO\nDBCC CHECKIDENT (hereketler, RESEED, 0)\nGO\nDBCC CHECKIDENT (Katbonushereket, RESEED, 0)\nGO\nDBCC CHECKIDENT (Perakendegozleyenmallar, RESEED, 0)\nGO\nDBCC CHECKIDENT (Pegozlemebasliq, RESEED, 0)", 70);
            Seed("standard-delete-movements-keep-products-accounts", "Məhsullar Və Cari Hesablar Qalmaq Şərti İlə Bütün Hərəkətləri Silin", "DELETE FROM menfeet\nGO\nDELETE FROM Qaimetoplamlar\nGO\nDELETE FROM Qaimeler\nGO\nDELETE FROM herekettoplam\nGO\nDELETE FROM hereketler\nGO\nDELETE FROM malhereket\nGO\nDELETE FROM Katbonushereket\nGO\nDELETE FROM Perakendegozleyenmallar\nGO\nDELETE FROM Pegozlemebasliq\nGO\nDELETE FROM silinenhereketler\nGO\nDELETE FROM silinensatislar\nGO\nDBCC CHECKIDENT (menfeet, RESEED, 0)\nGO\nDBCC CHECKIDENT (Qaimetoplamlar, RESEED, 0)\nGO\nDBCC CHECKIDENT (Qaimeler, RESEED, 0)\nGO\nDBCC CHECKIDENT (herekettoplam, RESEED, 0)\nGO\nDBCC CHECKIDENT (hereketler, RESEED, 0)\nGO\nDBCC CHECKIDENT (Katbonushereket, RESEED, 0)\nGO\nDBCC CHECKIDENT (Perakendegozleyenmallar, RESEED, 0)\nGO\nDBCC CHECKIDENT (Pegozlemebasliq, RESEED, 0)", 80);
            Seed("standard-delete-weight-barcodes", "sonyenilenmetable yarat", "DELETE FROM mehsul\nWHERE barkod LIKE '27%';", 90);
            Seed("standard-update-last-refresh-time", "update-sonyenilenme", "UPDATE sonyenileme SET sonyenileme.tarixsaat = GETDATE()", 100);
        }

        public override void Down()
        {
        }

        /// <summary>
        /// Builds one INSERT batch by string interpolation. Text values pass through
        /// EscapeSqlLiteral into N'' literals, and order is an int, so it is written as a bare
        /// number. Standart and Aktiv are set to 1, and Yaradildi and Yenilendi take their GETDATE
        /// defaults.
        /// </summary>
        private void Seed(string code, string name, string sqlText, int order)
        {
            Execute.Sql($@"
IF NOT EXISTS (SELECT 1 FROM dbo.{TableName} WHERE Kod = N'{EscapeSqlLiteral(code)}')
BEGIN
    INSERT INTO dbo.{TableName}
        (Kod, Ad, SqlMetni, Standart, Aktiv, Sira, Yaradan, Deyisdiren)
    VALUES
        (N'{EscapeSqlLiteral(code)}', N'{EscapeSqlLiteral(name)}', N'{EscapeSqlLiteral(sqlText)}', 1, 1, {order}, N'Migration 193', N'Migration 193');
END;");
        }

        /// <summary>
        /// Doubles each single quote so the value stays inside one literal, so Ad'x becomes Ad''x.
        /// Null is treated as empty text.
        /// </summary>
        private static string EscapeSqlLiteral(string value)
        {
            return (value ?? string.Empty).Replace("'", "''");
        }
    }
}

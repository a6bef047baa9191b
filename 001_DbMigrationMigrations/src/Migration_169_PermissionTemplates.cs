/*
 * Seeds role-based permission templates. Up creates dbo.selahiyet_sablonlari, or adds any of its
 * missing columns, and creates the child table dbo.selahiyet_sablon_icazeleri. It then upserts
 * seven system templates keyed by sablon_kodu. Next it writes one row per template for every bit
 * column currently on dbo.selahiyetler, recording whether that permission is granted. Permission
 * codes are therefore column names of dbo.selahiyetler, so the seed covers whatever bit columns
 * exist when it runs, including the mobile flags added earlier. Down drops both tables.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

/// <summary>
/// Template ids come from an identity column, so permission rows are linked by joining the seed
/// back to dbo.selahiyet_sablonlari on sablon_kodu after the template MERGE has run. Reversing
/// those steps would leave new templates with no permission rows, because that join is an inner
/// join. The final MERGE again joins sys.columns and sys.types, so only codes that are bit columns
/// of dbo.selahiyetler are written.
/// </summary>
[Migration(169)]
public class Migration_169_PermissionTemplates : Migration
{
    /// <summary>
    /// Up can be rerun. Tables and columns are created only when missing, and columns added to an
    /// existing table are filled with their defaults. Both MERGE statements update matching rows
    /// rather than inserting duplicates that the UNIQUE constraints on sablon_kodu and on
    /// (sablon_id, icaze_kodu) would reject. A rerun resets the seven templates to active system
    /// rows with their listed sira (10 to 70), stamps yenilendi, and overwrites their flags with
    /// the seeded values. Templates with other codes are left alone.
    /// </summary>
    public override void Up()
    {
        // One batch keeps the table variables in scope from declaration to the final MERGE.
        // @PermissionSeed crosses every template with every non-computed bit column, with each
        // flag starting at butun_icazeler: 1 for administrator, 0 otherwise. @TruePermissions
        // lists grants per role, and the UPDATE sets those pairs to 1. For example, kassir gets
        // psatis 1 but mobilsatisetme 0. Of the listed roles only mobil_tam gets
        // mobilqaliqdagiriscixisetme, though administrator has it through butun_icazeler. A listed
        // code that is not a bit column never enters @PermissionSeed, so it is ignored.
        Execute.Sql(@"
SET NOCOUNT ON;

IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.selahiyet_sablonlari
    (
        id int IDENTITY(1,1) NOT NULL CONSTRAINT PK_selahiyet_sablonlari PRIMARY KEY,
        sablon_kodu nvarchar(50) NOT NULL,
        sablon_adi nvarchar(100) NOT NULL,
        qeyd nvarchar(300) NULL,
        aktiv bit NOT NULL CONSTRAINT DF_selahiyet_sablonlari_aktiv DEFAULT (1),
        sistem bit NOT NULL CONSTRAINT DF_selahiyet_sablonlari_sistem DEFAULT (0),
        butun_icazeler bit NOT NULL CONSTRAINT DF_selahiyet_sablonlari_butun_icazeler DEFAULT (0),
        sira int NOT NULL CONSTRAINT DF_selahiyet_sablonlari_sira DEFAULT (0),
        yaradildi datetime2(0) NOT NULL CONSTRAINT DF_selahiyet_sablonlari_yaradildi DEFAULT (SYSDATETIME()),
        yenilendi datetime2(0) NULL,
        CONSTRAINT UQ_selahiyet_sablonlari_sablon_kodu UNIQUE (sablon_kodu)
    );
END
ELSE
BEGIN
    IF COL_LENGTH('dbo.selahiyet_sablonlari', 'qeyd') IS NULL
        ALTER TABLE dbo.selahiyet_sablonlari ADD qeyd nvarchar(300) NULL;

    IF COL_LENGTH('dbo.selahiyet_sablonlari', 'aktiv') IS NULL
        ALTER TABLE dbo.selahiyet_sablonlari ADD aktiv bit NOT NULL CONSTRAINT DF_selahiyet_sablonlari_aktiv DEFAULT (1);

    IF COL_LENGTH('dbo.selahiyet_sablonlari', 'sistem') IS NULL
        ALTER TABLE dbo.selahiyet_sablonlari ADD sistem bit NOT NULL CONSTRAINT DF_selahiyet_sablonlari_sistem DEFAULT (0);

    IF COL_LENGTH('dbo.selahiyet_sablonlari', 'butun_icazeler') IS NULL
        ALTER TABLE dbo.selahiyet_sablonlari ADD butun_icazeler bit NOT NULL CONSTRAINT DF_selahiyet_sablonlari_butun_icazeler DEFAULT (0);

    IF COL_LENGTH('dbo.selahiyet_sablonlari', 'sira') IS NULL
        ALTER TABLE dbo.selahiyet_sablonlari ADD sira int NOT NULL CONSTRAINT DF_selahiyet_sablonlari_sira DEFAULT (0);

    IF COL_LENGTH('dbo.selahiyet_sablonlari', 'yaradildi') IS NULL
        ALTER TABLE dbo.selahiyet_sablonlari ADD yaradildi datetime2(0) NOT NULL CONSTRAINT DF_selahiyet_sablonlari_yaradildi DEFAULT (SYSDATETIME());

    IF COL_LENGTH('dbo.selahiyet_sablonlari', 'yenilendi') IS NULL
        ALTER TABLE dbo.selahiyet_sablonlari ADD yenilendi datetime2(0) NULL;
END;

IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.selahiyet_sablon_icazeleri
    (
        id int IDENTITY(1,1) NOT NULL CONSTRAINT PK_selahiyet_sablon_icazeleri PRIMARY KEY,
        sablon_id int NOT NULL,
        icaze_kodu nvarchar(128) NOT NULL,
        icazelidir bit NOT NULL CONSTRAINT DF_selahiyet_sablon_icazeleri_icazelidir DEFAULT (0),
        CONSTRAINT FK_selahiyet_sablon_icazeleri_sablon
            FOREIGN KEY (sablon_id) REFERENCES dbo.selahiyet_sablonlari(id) ON DELETE CASCADE,
        CONSTRAINT UQ_selahiyet_sablon_icazeleri UNIQUE (sablon_id, icaze_kodu)
    );
END;
");

        Execute.Sql(@"
SET NOCOUNT ON;

DECLARE @Templates TABLE
(
    sablon_kodu nvarchar(50) NOT NULL,
    sablon_adi nvarchar(100) NOT NULL,
    qeyd nvarchar(300) NULL,
    butun_icazeler bit NOT NULL,
    sira int NOT NULL
);

INSERT INTO @Templates (sablon_kodu, sablon_adi, qeyd, butun_icazeler, sira)
VALUES
    (N'administrator', N'Administrator', N'Butun movcud ve gelecek icazeler.', 1, 10),
    (N'magaza_muduru', N'Magaza muduru', N'Magaza mudurunun umumi idareetme sablonu.', 0, 20),
    (N'muhasibat', N'Muhasibat', N'Hesabat, kassa, alis-satis ve cari baxisi.', 0, 30),
    (N'anbardar', N'Anbardar', N'Mehsul, qaliq, alis ve ambar emeliyyatlari.', 0, 40),
    (N'kassir', N'Kassir', N'Perakende satis ve kassa ucun standart icazeler.', 0, 50),
    (N'mobil_barkod_baxis', N'Mobil barkod baxisi', N'Mobilde barkod oxudub mehsula ve qaliqa baxmaq ucun.', 0, 60),
    (N'mobil_tam', N'Mobil tam istifadeci', N'Mobil hesabat, satis ve emeliyyatlara genis icaze.', 0, 70);

MERGE dbo.selahiyet_sablonlari AS target
USING @Templates AS source
    ON target.sablon_kodu = source.sablon_kodu
WHEN MATCHED THEN
    UPDATE SET
        sablon_adi = source.sablon_adi,
        qeyd = source.qeyd,
        aktiv = 1,
        sistem = 1,
        butun_icazeler = source.butun_icazeler,
        sira = source.sira,
        yenilendi = SYSDATETIME()
WHEN NOT MATCHED THEN
    INSERT (sablon_kodu, sablon_adi, qeyd, aktiv, sistem, butun_icazeler, sira)
    VALUES (source.sablon_kodu, source.sablon_adi, source.qeyd, 1, 1, source.butun_icazeler, source.sira);

DECLARE @PermissionSeed TABLE
(
    sablon_kodu nvarchar(50) NOT NULL,
    icaze_kodu nvarchar(128) NOT NULL,
    icazelidir bit NOT NULL,
    PRIMARY KEY (sablon_kodu, icaze_kodu)
);

;WITH BitColumns AS
(
    SELECT c.name
    FROM sys.columns c
    INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
    WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND t.name = N'bit'
      AND c.is_computed = 0
)
INSERT INTO @PermissionSeed (sablon_kodu, icaze_kodu, icazelidir)
SELECT tpl.sablon_kodu, cols.name, CASE WHEN tpl.butun_icazeler = 1 THEN 1 ELSE 0 END
FROM @Templates tpl
CROSS JOIN BitColumns cols;

DECLARE @TruePermissions TABLE
(
    sablon_kodu nvarchar(50) NOT NULL,
    icaze_kodu nvarchar(128) NOT NULL,
    PRIMARY KEY (sablon_kodu, icaze_kodu)
);

INSERT INTO @TruePermissions (sablon_kodu, icaze_kodu)
VALUES
    (N'magaza_muduru', N'carilerekran'),
    (N'magaza_muduru', N'mehsulekran'),
    (N'magaza_muduru', N'kassaekran'),
    (N'magaza_muduru', N'psatis'),
    (N'magaza_muduru', N'psimtina'),
    (N'magaza_muduru', N'pendirim'),
    (N'magaza_muduru', N'puserler'),
    (N'magaza_muduru', N'piade'),
    (N'magaza_muduru', N'pmiqdardeyis'),
    (N'magaza_muduru', N'pqiymetdeyis'),
    (N'magaza_muduru', N'pazaltma'),
    (N'magaza_muduru', N'pcariyesatis'),
    (N'magaza_muduru', N'pkassarapor'),
    (N'magaza_muduru', N'pbonusodeme'),
    (N'magaza_muduru', N'nbxreport'),
    (N'magaza_muduru', N'psparametre'),
    (N'magaza_muduru', N'pqiymetgor'),
    (N'magaza_muduru', N'pqiymetgorqaliq'),
    (N'magaza_muduru', N'deporaporgorme'),
    (N'magaza_muduru', N'deposatissilme'),
    (N'magaza_muduru', N'depoalissilme'),
    (N'magaza_muduru', N'depoistifadecigorme'),
    (N'magaza_muduru', N'depomiqdarduzelis'),
    (N'magaza_muduru', N'palisqiymet'),
    (N'magaza_muduru', N'deposatislargorme'),
    (N'magaza_muduru', N'depokassagorme'),
    (N'magaza_muduru', N'esassehfe'),
    (N'magaza_muduru', N'alislar'),
    (N'magaza_muduru', N'cariler'),
    (N'magaza_muduru', N'tarixce'),
    (N'magaza_muduru', N'kohnetarixmiqdar'),
    (N'magaza_muduru', N'pperakendeqaliq'),
    (N'magaza_muduru', N'mehsulgorme'),
    (N'magaza_muduru', N'qaliqhecyergorme'),
    (N'magaza_muduru', N'mobilhesabatgorme'),
    (N'magaza_muduru', N'mobilemeliyyatgorme'),
    (N'magaza_muduru', N'mobilsatisetme'),
    (N'magaza_muduru', N'mobilsuretlibarkodaxtarisi'),
    (N'magaza_muduru', N'mobilbarkodaxtarisdaqaliqgorme'),
    (N'magaza_muduru', N'mobilqaliqdagiriscixisgorme'),

    (N'muhasibat', N'esassehfe'),
    (N'muhasibat', N'deporaporgorme'),
    (N'muhasibat', N'deposatislargorme'),
    (N'muhasibat', N'depokassagorme'),
    (N'muhasibat', N'alislar'),
    (N'muhasibat', N'cariler'),
    (N'muhasibat', N'mehsulgorme'),
    (N'muhasibat', N'qaliqhecyergorme'),
    (N'muhasibat', N'nbxreport'),
    (N'muhasibat', N'pkassarapor'),
    (N'muhasibat', N'tarixce'),
    (N'muhasibat', N'pqiymetgor'),
    (N'muhasibat', N'pqiymetgorqaliq'),
    (N'muhasibat', N'pperakendeqaliq'),
    (N'muhasibat', N'mobilhesabatgorme'),
    (N'muhasibat', N'mobilemeliyyatgorme'),

    (N'anbardar', N'esassehfe'),
    (N'anbardar', N'mehsulgorme'),
    (N'anbardar', N'qaliqhecyergorme'),
    (N'anbardar', N'depomiqdarduzelis'),
    (N'anbardar', N'alislar'),
    (N'anbardar', N'deporaporgorme'),
    (N'anbardar', N'kohnetarixmiqdar'),
    (N'anbardar', N'pqiymetgor'),
    (N'anbardar', N'pqiymetgorqaliq'),
    (N'anbardar', N'mobilsuretlibarkodaxtarisi'),
    (N'anbardar', N'mobilbarkodaxtarisdaqaliqgorme'),
    (N'anbardar', N'mobilqaliqdagiriscixisgorme'),

    (N'kassir', N'esassehfe'),
    (N'kassir', N'kassaekran'),
    (N'kassir', N'psatis'),
    (N'kassir', N'psimtina'),
    (N'kassir', N'pendirim'),
    (N'kassir', N'piade'),
    (N'kassir', N'pmiqdardeyis'),
    (N'kassir', N'pazaltma'),
    (N'kassir', N'pcariyesatis'),
    (N'kassir', N'pkassarapor'),
    (N'kassir', N'pbonusodeme'),
    (N'kassir', N'nbxreport'),
    (N'kassir', N'pqiymetgor'),
    (N'kassir', N'pperakendeqaliq'),
    (N'kassir', N'deposatislargorme'),
    (N'kassir', N'depokassagorme'),
    (N'kassir', N'tarixce'),

    (N'mobil_barkod_baxis', N'mobilsuretlibarkodaxtarisi'),
    (N'mobil_barkod_baxis', N'mobilbarkodaxtarisdaqaliqgorme'),

    (N'mobil_tam', N'mobilhesabatgorme'),
    (N'mobil_tam', N'mobilemeliyyatgorme'),
    (N'mobil_tam', N'mobilsatisetme'),
    (N'mobil_tam', N'mobilsuretlibarkodaxtarisi'),
    (N'mobil_tam', N'mobilbarkodaxtarisdaqaliqgorme'),
    (N'mobil_tam', N'mobilqaliqdagiriscixisgorme'),
    (N'mobil_tam', N'mobilqaliqdagiriscixisetme');

UPDATE seed
SET icazelidir = 1
FROM @PermissionSeed seed
INNER JOIN @TruePermissions tp
    ON tp.sablon_kodu = seed.sablon_kodu
   AND tp.icaze_kodu = seed.icaze_kodu;

MERGE dbo.selahiyet_sablon_icazeleri AS target
USING
(
    SELECT tpl.id AS sablon_id, seed.icaze_kodu, seed.icazelidir
    FROM @PermissionSeed seed
    INNER JOIN dbo.selahiyet_sablonlari tpl
        ON tpl.sablon_kodu = seed.sablon_kodu
    INNER JOIN sys.columns c
        ON c.object_id = OBJECT_ID(N'dbo.selahiyetler')
       AND c.name = seed.icaze_kodu
    INNER JOIN sys.types t
        ON t.user_type_id = c.user_type_id
       AND t.name = N'bit'
) AS source
    ON target.sablon_id = source.sablon_id
   AND target.icaze_kodu = source.icaze_kodu
WHEN MATCHED THEN
    UPDATE SET icazelidir = source.icazelidir
WHEN NOT MATCHED THEN
    INSERT (sablon_id, icaze_kodu, icazelidir)
    VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);
");
    }

    public override void Down()
    {
        // Drops dbo.selahiyet_sablon_icazeleri first, because its foreign key references
        // dbo.selahiyet_sablonlari, which cannot be dropped while referenced. All rows go with the
        // tables, including templates added after seeding, and each drop is skipped when its table
        // is already absent.
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
    DROP TABLE dbo.selahiyet_sablon_icazeleri;

IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
    DROP TABLE dbo.selahiyet_sablonlari;
");
    }
}

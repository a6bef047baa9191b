/*
 * Builds and queues the SQL that creates the mobile printing tables, seeds the single store
 * profile row, and inserts or refreshes a fixed set of system receipt and barcode label templates.
 * Apply queues the batches in a set order: the schema, then the profile, then clearing old
 * defaults, then one upsert per seed, then one default-selection batch per seed flagged as
 * default. Every batch checks the current state before it changes anything, so running it on a
 * database that already holds some of these objects keeps user edits. Rollback removes only the
 * seeded system templates, and it drops each table only when nothing else is left in it.
 */
using System;
using FluentMigrator;

namespace DbMigration.Migrations
{
    internal static class Migration183MobilePrintingSql
    {
        /// <summary>
        /// Every receipt field switch is on. The text is spliced unchanged into each receipt
        /// configuration as its fields object, so it must stay a valid JSON object.
        /// </summary>
        private const string ReceiptFields =
            @"{""title"":true,""storeName"":true,""phone"":true,""address"":true,""taxId"":true," +
            @"""documentNo"":true,""dateTime"":true,""cashier"":true,""customer"":true,""productName"":true," +
            @"""barcode"":true,""quantity"":true,""unitPrice"":true,""discountPercent"":true,""discountAmount"":true," +
            @"""lineTotal"":true,""subtotal"":true,""totalDiscount"":true,""grandTotal"":true," +
            @"""paymentBreakdown"":true,""tenderedAmount"":true,""changeAmount"":true,""debt"":true," +
            @"""note"":true,""footer"":true}";

        /// <summary>
        /// Each object is created only when it is missing, so reruns pass. COL_LENGTH counts bytes,
        /// and nvarchar(200) is 400, so a narrower PrinterAdi is widened. Rows routed as A4Document
        /// are deleted before the CapNovu check is dropped and re-added WITH CHECK, because an
        /// existing row outside Receipt and BarcodeLabel would make the ADD fail. AgentId and
        /// PrinterId must be 32 hex digits. Because char(32) pads and LEN ignores trailing spaces,
        /// a 30-character id measures 30 and is rejected. The filtered unique index allows one
        /// active default per SablonTipi.
        /// </summary>
        private const string CreateSchemaSql = @"
IF OBJECT_ID(N'dbo.MobilCapMagazaProfili', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilCapMagazaProfili
    (
        Id tinyint NOT NULL CONSTRAINT PK_MobilCapMagazaProfili PRIMARY KEY,
        MagazaAdi nvarchar(160) NOT NULL,
        Unvan nvarchar(300) NULL,
        Telefon1 nvarchar(50) NULL,
        Telefon2 nvarchar(50) NULL,
        Voen nvarchar(50) NULL,
        AltYazi nvarchar(300) NOT NULL
            CONSTRAINT DF_MobilCapMagazaProfili_AltYazi
            DEFAULT (N'Alış-verişiniz üçün təşəkkür edirik!'),
        Versiya int NOT NULL CONSTRAINT DF_MobilCapMagazaProfili_Versiya DEFAULT (1),
        YenileyenIstifadeciId int NULL,
        Yaradildi datetime2(0) NOT NULL
            CONSTRAINT DF_MobilCapMagazaProfili_Yaradildi DEFAULT (SYSUTCDATETIME()),
        Yenilendi datetime2(0) NOT NULL
            CONSTRAINT DF_MobilCapMagazaProfili_Yenilendi DEFAULT (SYSUTCDATETIME()),
        CONSTRAINT CK_MobilCapMagazaProfili_TekSetir CHECK (Id = 1),
        CONSTRAINT CK_MobilCapMagazaProfili_Versiya CHECK (Versiya > 0)
    );
END;

IF OBJECT_ID(N'dbo.MobilCapSablonlari', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilCapSablonlari
    (
        SablonId uniqueidentifier NOT NULL CONSTRAINT PK_MobilCapSablonlari PRIMARY KEY,
        SablonTipi varchar(24) NOT NULL,
        Ad nvarchar(100) NOT NULL,
        KonfiqurasiyaJson nvarchar(max) NOT NULL,
        Esas bit NOT NULL CONSTRAINT DF_MobilCapSablonlari_Esas DEFAULT (0),
        SistemSablonu bit NOT NULL CONSTRAINT DF_MobilCapSablonlari_SistemSablonu DEFAULT (0),
        Aktiv bit NOT NULL CONSTRAINT DF_MobilCapSablonlari_Aktiv DEFAULT (1),
        Sira int NOT NULL CONSTRAINT DF_MobilCapSablonlari_Sira DEFAULT (0),
        Versiya int NOT NULL CONSTRAINT DF_MobilCapSablonlari_Versiya DEFAULT (1),
        YenileyenIstifadeciId int NULL,
        Yaradildi datetime2(0) NOT NULL
            CONSTRAINT DF_MobilCapSablonlari_Yaradildi DEFAULT (SYSUTCDATETIME()),
        Yenilendi datetime2(0) NOT NULL
            CONSTRAINT DF_MobilCapSablonlari_Yenilendi DEFAULT (SYSUTCDATETIME()),
        CONSTRAINT CK_MobilCapSablonlari_Tip CHECK (SablonTipi IN ('Receipt', 'BarcodeLabel')),
        CONSTRAINT CK_MobilCapSablonlari_Ad CHECK (LEN(LTRIM(RTRIM(Ad))) BETWEEN 1 AND 100),
        CONSTRAINT CK_MobilCapSablonlari_Versiya CHECK (Versiya > 0)
    );
END;

IF OBJECT_ID(N'dbo.MobilCapPrinterMarsrutlari', N'U') IS NULL
BEGIN
    CREATE TABLE dbo.MobilCapPrinterMarsrutlari
    (
        CapNovu varchar(24) NOT NULL CONSTRAINT PK_MobilCapPrinterMarsrutlari PRIMARY KEY,
        AgentId char(32) NOT NULL,
        AgentAdi nvarchar(100) NOT NULL,
        PrinterId char(32) NOT NULL,
        PrinterAdi nvarchar(200) NOT NULL,
        Versiya int NOT NULL CONSTRAINT DF_MobilCapPrinterMarsrutlari_Versiya DEFAULT (1),
        YenileyenIstifadeciId int NULL,
        Yaradildi datetime2(0) NOT NULL
            CONSTRAINT DF_MobilCapPrinterMarsrutlari_Yaradildi DEFAULT (SYSUTCDATETIME()),
        Yenilendi datetime2(0) NOT NULL
            CONSTRAINT DF_MobilCapPrinterMarsrutlari_Yenilendi DEFAULT (SYSUTCDATETIME()),
        CONSTRAINT CK_MobilCapPrinterMarsrutlari_Nov
            CHECK (CapNovu IN ('Receipt', 'BarcodeLabel')),
        CONSTRAINT CK_MobilCapPrinterMarsrutlari_AgentId
            CHECK (LEN(AgentId) = 32 AND AgentId NOT LIKE '%[^0-9A-Fa-f]%'),
        CONSTRAINT CK_MobilCapPrinterMarsrutlari_PrinterId
            CHECK (LEN(PrinterId) = 32 AND PrinterId NOT LIKE '%[^0-9A-Fa-f]%'),
        CONSTRAINT CK_MobilCapPrinterMarsrutlari_Versiya CHECK (Versiya > 0)
    );
END;

IF COL_LENGTH(N'dbo.MobilCapPrinterMarsrutlari', N'PrinterAdi') < 400
BEGIN
    ALTER TABLE dbo.MobilCapPrinterMarsrutlari
        ALTER COLUMN PrinterAdi nvarchar(200) NOT NULL;
END;

DELETE FROM dbo.MobilCapPrinterMarsrutlari
WHERE CapNovu = 'A4Document';

IF EXISTS
(
    SELECT 1
    FROM sys.check_constraints
    WHERE parent_object_id = OBJECT_ID(N'dbo.MobilCapPrinterMarsrutlari')
      AND name = N'CK_MobilCapPrinterMarsrutlari_Nov'
)
BEGIN
    ALTER TABLE dbo.MobilCapPrinterMarsrutlari
        DROP CONSTRAINT CK_MobilCapPrinterMarsrutlari_Nov;
END;

ALTER TABLE dbo.MobilCapPrinterMarsrutlari WITH CHECK
    ADD CONSTRAINT CK_MobilCapPrinterMarsrutlari_Nov
    CHECK (CapNovu IN ('Receipt', 'BarcodeLabel'));

ALTER TABLE dbo.MobilCapPrinterMarsrutlari
    CHECK CONSTRAINT CK_MobilCapPrinterMarsrutlari_Nov;

IF COL_LENGTH(N'dbo.MobilCapMagazaProfili', N'MagazaAdi') IS NULL
   OR COL_LENGTH(N'dbo.MobilCapSablonlari', N'KonfiqurasiyaJson') IS NULL
   OR COL_LENGTH(N'dbo.MobilCapPrinterMarsrutlari', N'PrinterId') IS NULL
BEGIN
    RAISERROR('Migration 183 found an incompatible existing mobile printing table.', 16, 1);
END;

IF NOT EXISTS
(
    SELECT 1 FROM sys.indexes
    WHERE object_id = OBJECT_ID(N'dbo.MobilCapSablonlari')
      AND name = N'UX_MobilCapSablonlari_Esas'
)
BEGIN
    CREATE UNIQUE INDEX UX_MobilCapSablonlari_Esas
        ON dbo.MobilCapSablonlari (SablonTipi)
        WHERE Esas = 1 AND Aktiv = 1;
END;

IF NOT EXISTS
(
    SELECT 1 FROM sys.indexes
    WHERE object_id = OBJECT_ID(N'dbo.MobilCapSablonlari')
      AND name = N'IX_MobilCapSablonlari_Siyahi'
)
BEGIN
    CREATE INDEX IX_MobilCapSablonlari_Siyahi
        ON dbo.MobilCapSablonlari (SablonTipi, Aktiv, Sira, Ad);
END;";

        /// <summary>
        /// Seeds profile row 1 with the default store name when it is missing. It then fills Unvan,
        /// Telefon1, Telefon2 and Voen from a single dbo.sirket row (TOP (1)), but only the fields
        /// that are NULL or blank, so entered values are kept. The copy runs through EXEC, so it is
        /// compiled only after the sirket column checks pass, and its quotes are doubled because it
        /// is itself a literal. The last UPDATE renames a row nobody has edited (no
        /// YenileyenIstifadeciId, Versiya still 1) and raises Versiya to 2, the ceiling
        /// RollbackSchemaSql relies on.
        /// </summary>
        private const string CreateProfileSql = @"
IF NOT EXISTS (SELECT 1 FROM dbo.MobilCapMagazaProfili WHERE Id = 1)
BEGIN
    INSERT INTO dbo.MobilCapMagazaProfili (Id, MagazaAdi)
    VALUES (1, N'SelviRo Mağaza');
END;

IF OBJECT_ID(N'dbo.sirket', N'U') IS NOT NULL
   AND COL_LENGTH(N'dbo.sirket', N'unvan') IS NOT NULL
   AND COL_LENGTH(N'dbo.sirket', N'tel1') IS NOT NULL
   AND COL_LENGTH(N'dbo.sirket', N'tel2') IS NOT NULL
   AND COL_LENGTH(N'dbo.sirket', N'voen') IS NOT NULL
BEGIN
    EXEC(N'
        UPDATE profile
        SET Unvan = COALESCE(NULLIF(LTRIM(RTRIM(profile.Unvan)), N''''), company.Unvan),
            Telefon1 = COALESCE(NULLIF(LTRIM(RTRIM(profile.Telefon1)), N''''), company.Telefon1),
            Telefon2 = COALESCE(NULLIF(LTRIM(RTRIM(profile.Telefon2)), N''''), company.Telefon2),
            Voen = COALESCE(NULLIF(LTRIM(RTRIM(profile.Voen)), N''''), company.Voen)
        FROM dbo.MobilCapMagazaProfili profile
        CROSS JOIN
        (
            SELECT TOP (1)
                NULLIF(LTRIM(RTRIM(CONVERT(nvarchar(300), unvan))), N'''') AS Unvan,
                NULLIF(LTRIM(RTRIM(CONVERT(nvarchar(50), tel1))), N'''') AS Telefon1,
                NULLIF(LTRIM(RTRIM(CONVERT(nvarchar(50), tel2))), N'''') AS Telefon2,
                NULLIF(LTRIM(RTRIM(CONVERT(nvarchar(50), voen))), N'''') AS Voen
            FROM dbo.sirket
        ) company
        WHERE profile.Id = 1;
    ');
END;

UPDATE dbo.MobilCapMagazaProfili
SET MagazaAdi = N'SelviRo Mağaza',
    Versiya = Versiya + 1,
    Yenilendi = SYSUTCDATETIME()
WHERE Id = 1
  AND YenileyenIstifadeciId IS NULL
  AND Versiya = 1
  AND MagazaAdi <> N'SelviRo Mağaza';";

        /// <summary>
        /// Runs before the upserts. If any system template of either type still has a configuration
        /// without "schemaVersion":2, the default flag is cleared on every Receipt and BarcodeLabel
        /// template, user templates included. That lets the default batches queued later in Apply
        /// choose the new seeded defaults. When all system templates are already version 2, nothing
        /// changes and the current defaults stay.
        /// </summary>
        private const string PrepareLegacyTemplatesSql = @"
IF EXISTS
(
    SELECT 1
    FROM dbo.MobilCapSablonlari
    WHERE SistemSablonu = 1
      AND SablonTipi IN ('Receipt', 'BarcodeLabel')
      AND KonfiqurasiyaJson NOT LIKE N'%""schemaVersion"":2%'
)
BEGIN
    UPDATE dbo.MobilCapSablonlari
    SET Esas = 0,
        Yenilendi = SYSUTCDATETIME()
    WHERE SablonTipi IN ('Receipt', 'BarcodeLabel')
      AND Esas = 1;
END;";

        /// <summary>
        /// Drops the routing and template tables only when they are empty, so rows a user added
        /// keep their table. The profile row is removed only while it still looks seeded: no
        /// YenileyenIstifadeciId, Versiya at most 2 (1 when inserted, 2 after the rename in
        /// CreateProfileSql), and the default store name. The profile table is dropped afterwards
        /// only if it is empty.
        /// </summary>
        private const string RollbackSchemaSql = @"
IF OBJECT_ID(N'dbo.MobilCapPrinterMarsrutlari', N'U') IS NOT NULL
   AND NOT EXISTS (SELECT 1 FROM dbo.MobilCapPrinterMarsrutlari)
    DROP TABLE dbo.MobilCapPrinterMarsrutlari;

IF OBJECT_ID(N'dbo.MobilCapSablonlari', N'U') IS NOT NULL
   AND NOT EXISTS (SELECT 1 FROM dbo.MobilCapSablonlari)
    DROP TABLE dbo.MobilCapSablonlari;

IF OBJECT_ID(N'dbo.MobilCapMagazaProfili', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.MobilCapMagazaProfili
    WHERE Id = 1
      AND YenileyenIstifadeciId IS NULL
      AND Versiya <= 2
      AND MagazaAdi = N'SelviRo Mağaza';

    IF NOT EXISTS (SELECT 1 FROM dbo.MobilCapMagazaProfili)
        DROP TABLE dbo.MobilCapMagazaProfili;
END;";

        /// <summary>
        /// Fixed seed ids keep reruns and Rollback pointed at the same rows. Exactly one seed of
        /// each type has IsDefault set: the first receipt and the 40 × 30 mm label. SortOrder steps
        /// by 10, and the shelf labels continue from 110 so they list after the barcode sizes under
        /// the same BarcodeLabel type.
        /// </summary>
        private static readonly TemplateSeed[] Templates = new[]
        {
            Receipt("10000000-0000-0000-0000-000000000001", "POS 80 mm — Standart satış çeki", "SATIŞ ÇEKİ", "roll", 80, 0, "1.0", true, 10, true),
            Receipt("10000000-0000-0000-0000-000000000002", "POS 80 mm — Kompakt satış çeki", "SATIŞ ÇEKİ", "roll", 80, 0, "0.85", false, 20, false),
            Receipt("10000000-0000-0000-0000-000000000003", "POS 80 mm — Ətraflı satış çeki", "ƏTRAFLI SATIŞ ÇEKİ", "roll", 80, 0, "1.0", true, 30, false),
            Receipt("10000000-0000-0000-0000-000000000004", "POS 80 mm — Müştəri nüsxəsi", "MÜŞTƏRİ NÜSXƏSİ", "roll", 80, 0, "0.95", true, 40, false),
            Receipt("10000000-0000-0000-0000-000000000005", "POS 80 mm — Endirimli satış", "ENDİRİMLİ SATIŞ ÇEKİ", "roll", 80, 0, "1.0", true, 50, false),
            Receipt("10000000-0000-0000-0000-000000000006", "A4 qaimə — Standart", "SATIŞ QAİMƏSİ", "sheet", 210, 297, "1.0", true, 60, false),
            Receipt("10000000-0000-0000-0000-000000000007", "A4 qaimə — Ətraflı", "ƏTRAFLI SATIŞ QAİMƏSİ", "sheet", 210, 297, "0.95", true, 70, false),
            Receipt("10000000-0000-0000-0000-000000000008", "A4 qaimə — Müştəri nüsxəsi", "MÜŞTƏRİ NÜSXƏSİ", "sheet", 210, 297, "1.0", true, 80, false),
            Receipt("10000000-0000-0000-0000-000000000009", "A4 qaimə — Endirimli satış", "ENDİRİMLİ SATIŞ QAİMƏSİ", "sheet", 210, 297, "1.0", true, 90, false),
            Receipt("10000000-0000-0000-0000-000000000010", "A4 qaimə — Nisyə satış", "NİSYƏ SATIŞ QAİMƏSİ", "sheet", 210, 297, "1.0", true, 100, false),

            Barcode("20000000-0000-0000-0000-000000000001", "Barkod 25 × 15 mm", 25, 15, false, false, false, true, 10, false),
            Barcode("20000000-0000-0000-0000-000000000002", "Barkod 30 × 20 mm", 30, 20, false, true, false, true, 20, false),
            Barcode("20000000-0000-0000-0000-000000000003", "Barkod 35 × 25 mm", 35, 25, false, true, false, true, 30, false),
            Barcode("20000000-0000-0000-0000-000000000004", "Barkod 40 × 20 mm", 40, 20, false, true, false, true, 40, false),
            Barcode("20000000-0000-0000-0000-000000000005", "Barkod 40 × 25 mm", 40, 25, false, true, true, true, 50, false),
            Barcode("20000000-0000-0000-0000-000000000006", "Barkod 40 × 30 mm", 40, 30, true, true, false, true, 60, true),
            Barcode("20000000-0000-0000-0000-000000000007", "Barkod 50 × 25 mm", 50, 25, false, true, true, true, 70, false),
            Barcode("20000000-0000-0000-0000-000000000008", "Barkod 50 × 30 mm", 50, 30, true, true, false, true, 80, false),
            Barcode("20000000-0000-0000-0000-000000000009", "Barkod 50 × 40 mm", 50, 40, true, true, true, true, 90, false),
            Barcode("20000000-0000-0000-0000-000000000010", "Barkod 60 × 40 mm", 60, 40, true, true, true, true, 100, false),

            Barcode("30000000-0000-0000-0000-000000000001", "Rəf etiketi 70 × 40 mm — eninə", 70, 40, true, true, true, true, 110, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000002", "Rəf etiketi 80 × 40 mm — eninə", 80, 40, true, true, true, true, 120, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000003", "Rəf etiketi 90 × 40 mm — eninə", 90, 40, true, true, true, true, 130, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000004", "Rəf etiketi 100 × 40 mm — eninə", 100, 40, true, true, true, true, 140, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000005", "Rəf etiketi 120 × 40 mm — eninə", 120, 40, true, true, true, true, 150, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000006", "Rəf etiketi 70 × 50 mm — eninə", 70, 50, true, true, true, true, 160, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000007", "Rəf etiketi 80 × 50 mm — eninə", 80, 50, true, true, true, true, 170, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000008", "Rəf etiketi 90 × 50 mm — eninə", 90, 50, true, true, true, true, 180, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000009", "Rəf etiketi 100 × 50 mm — eninə", 100, 50, true, true, true, true, 190, false, "landscape"),
            Barcode("30000000-0000-0000-0000-000000000010", "Rəf etiketi 100 × 60 mm — eninə", 100, 60, true, true, true, true, 200, false, "landscape")
        };

        /// <summary>
        /// Each later batch assumes the tables from CreateSchemaSql exist. The upserts insert every
        /// seed with Esas = 0, so the unique default index is never hit while seeding, and defaults
        /// are chosen only afterwards.
        /// </summary>
        internal static void Apply(FluentMigrator.Migration migration)
        {
            migration.Execute.Sql(CreateSchemaSql);
            migration.Execute.Sql(CreateProfileSql);
            migration.Execute.Sql(PrepareLegacyTemplatesSql);

            foreach (TemplateSeed template in Templates)
            {
                migration.Execute.Sql(BuildTemplateUpsertSql(template));
            }

            // This second pass is separate from the upserts so that every seed row exists before a
            // default is picked.
            foreach (TemplateSeed template in Templates)
            {
                if (!template.IsDefault)
                {
                    continue;
                }

                // A default is set only when its type has no active default. This keeps the
                // filtered unique index intact and leaves in place any default that
                // PrepareLegacyTemplatesSql did not clear.
                migration.Execute.Sql(BuildDefaultTemplateSql(template));
            }
        }

        /// <summary>
        /// Seeded rows are deleted by id before RollbackSchemaSql runs, so the templates table is
        /// empty, and dropped, unless users created templates of their own.
        /// </summary>
        internal static void Rollback(FluentMigrator.Migration migration)
        {
            foreach (TemplateSeed template in Templates)
            {
                migration.Execute.Sql(BuildTemplateDeleteSql(template));
            }

            migration.Execute.Sql(RollbackSchemaSql);
        }

        /// <summary>
        /// The configuration is assembled by plain concatenation without JSON escaping. For that
        /// reason documentTitle must not contain quotes or backslashes, and fontScale must already
        /// be a JSON number literal. Orientation is always portrait.
        /// </summary>
        private static TemplateSeed Receipt(
            string id,
            string name,
            string documentTitle,
            string media,
            int width,
            int height,
            string fontScale,
            bool showSeparators,
            int sortOrder,
            bool isDefault)
        {
            // Example: media "roll", width 80, height 0, fontScale "1.0", showSeparators true
            // gives
            // {"schemaVersion":2,"documentTitle":...,"media":"roll","paperWidthMm":80,"paperHeightMm":0,"orientation":"portrait","fontScale":1.0,"showSeparators":true,"fields":{...}}.
            string config = "{\"schemaVersion\":2,\"documentTitle\":\"" + documentTitle +
                "\",\"media\":\"" + media + "\"," +
                "\"paperWidthMm\":" + width.ToString() + "," +
                "\"paperHeightMm\":" + height.ToString() + "," +
                "\"orientation\":\"portrait\"," +
                "\"fontScale\":" + fontScale + "," +
                "\"showSeparators\":" + BooleanJson(showSeparators) + "," +
                "\"fields\":" + ReceiptFields + "}";
            return new TemplateSeed(id, "Receipt", name, config, sortOrder, isDefault);
        }

        /// <summary>
        /// The four bool arguments switch the storeName, productName, productCode and price fields.
        /// barcode and barcodeText are always on, symbology is always auto, and defaultCopies is
        /// always 1. orientation is inserted unescaped and defaults to landscape, which every seed
        /// ends up using.
        /// </summary>
        private static TemplateSeed Barcode(
            string id,
            string name,
            int width,
            int height,
            bool storeName,
            bool productName,
            bool productCode,
            bool price,
            int sortOrder,
            bool isDefault,
            string orientation = "landscape")
        {
            // Example: 40, 30, storeName true, productName true, productCode false, price true
            // gives
            // {"schemaVersion":2,"labelWidthMm":40,"labelHeightMm":30,"orientation":"landscape",...,"fields":{"storeName":true,"productName":true,"productCode":false,"price":true,"barcode":true,"barcodeText":true}}.
            string config = "{\"schemaVersion\":2,\"labelWidthMm\":" + width.ToString() + "," +
                "\"labelHeightMm\":" + height.ToString() + "," +
                "\"orientation\":\"" + orientation + "\",\"symbology\":\"auto\",\"defaultCopies\":1," +
                "\"fields\":{" +
                "\"storeName\":" + BooleanJson(storeName) + "," +
                "\"productName\":" + BooleanJson(productName) + "," +
                "\"productCode\":" + BooleanJson(productCode) + "," +
                "\"price\":" + BooleanJson(price) + "," +
                "\"barcode\":true,\"barcodeText\":true}}";
            return new TemplateSeed(id, "BarcodeLabel", name, config, sortOrder, isDefault);
        }

        /// <summary>
        /// Inserts a missing seed as an active, non-default system template. For an existing row it
        /// only restores SistemSablonu, Aktiv and Sira, keeping a user's name and configuration.
        /// Those are overwritten, with Versiya raised, only when the stored configuration lacks
        /// "schemaVersion":2. Esas is never touched here. SortOrder is an int, so it is embedded
        /// unquoted, while the strings go through UnicodeSql.
        /// </summary>
        private static string BuildTemplateUpsertSql(TemplateSeed template)
        {
            return @"
IF NOT EXISTS
(
    SELECT 1
    FROM dbo.MobilCapSablonlari
    WHERE SablonId = " + UnicodeSql(template.Id) + @"
)
BEGIN
    INSERT INTO dbo.MobilCapSablonlari
        (SablonId, SablonTipi, Ad, KonfiqurasiyaJson, Esas, SistemSablonu, Aktiv, Sira)
    VALUES
        (" + UnicodeSql(template.Id) + ", " + UnicodeSql(template.Type) + ", " + UnicodeSql(template.Name) +
        ", " + UnicodeSql(template.Configuration) + ", 0, 1, 1, " + template.SortOrder.ToString() + @");
END
ELSE
BEGIN
    UPDATE dbo.MobilCapSablonlari
    SET SistemSablonu = 1,
        Aktiv = 1,
        Sira = " + template.SortOrder.ToString() + @"
    WHERE SablonId = " + UnicodeSql(template.Id) + @";

    IF EXISTS
    (
        SELECT 1
        FROM dbo.MobilCapSablonlari
        WHERE SablonId = " + UnicodeSql(template.Id) + @"
          AND KonfiqurasiyaJson NOT LIKE N'%""schemaVersion"":2%'
    )
    BEGIN
        UPDATE dbo.MobilCapSablonlari
        SET SablonTipi = " + UnicodeSql(template.Type) + @",
            Ad = " + UnicodeSql(template.Name) + @",
            KonfiqurasiyaJson = " + UnicodeSql(template.Configuration) + @",
            Versiya = Versiya + 1,
            Yenilendi = SYSUTCDATETIME()
        WHERE SablonId = " + UnicodeSql(template.Id) + @";
    END;
END;";
        }

        /// <summary>
        /// Marks the seed as default and raises its Versiya only when no active row of the same
        /// type is already default and the seed itself is active. Otherwise the batch changes
        /// nothing.
        /// </summary>
        private static string BuildDefaultTemplateSql(TemplateSeed template)
        {
            return @"
IF NOT EXISTS
(
    SELECT 1
    FROM dbo.MobilCapSablonlari
    WHERE SablonTipi = " + UnicodeSql(template.Type) + @"
      AND Esas = 1
      AND Aktiv = 1
)
BEGIN
    UPDATE dbo.MobilCapSablonlari
    SET Esas = 1,
        Versiya = Versiya + 1,
        Yenilendi = SYSUTCDATETIME()
    WHERE SablonId = " + UnicodeSql(template.Id) + @"
      AND Aktiv = 1;
END;";
        }

        /// <summary>
        /// Deletes the seed only while it is still flagged as a system template, and does nothing
        /// when the table is already gone, so Rollback can run after a partial Apply.
        /// </summary>
        private static string BuildTemplateDeleteSql(TemplateSeed template)
        {
            return @"
IF OBJECT_ID(N'dbo.MobilCapSablonlari', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.MobilCapSablonlari
    WHERE SablonId = " + UnicodeSql(template.Id) + @"
      AND SistemSablonu = 1;
END;";
        }

        /// <summary>
        /// Gives lowercase true and false as JSON needs; bool.ToString() would give True and False.
        /// </summary>
        private static string BooleanJson(bool value)
        {
            return value ? "true" : "false";
        }

        /// <summary>
        /// Makes an nvarchar literal by doubling single quotes: a'b becomes N'a''b'. The N prefix
        /// keeps the non-ASCII characters in names and titles intact. A null value throws
        /// NullReferenceException.
        /// </summary>
        private static string UnicodeSql(string value)
        {
            return "N'" + value.Replace("'", "''") + "'";
        }

        /// <summary>
        /// Setters are private and only the constructor assigns them, so the shared Templates array
        /// cannot be changed after it is built.
        /// </summary>
        private sealed class TemplateSeed
        {
            internal TemplateSeed(
                string id,
                string type,
                string name,
                string configuration,
                int sortOrder,
                bool isDefault)
            {
                Id = id;
                Type = type;
                Name = name;
                Configuration = configuration;
                SortOrder = sortOrder;
                IsDefault = isDefault;
            }

            internal string Id { get; private set; }
            internal string Type { get; private set; }
            internal string Name { get; private set; }
            internal string Configuration { get; private set; }
            internal int SortOrder { get; private set; }
            internal bool IsDefault { get; private set; }
        }
    }
}

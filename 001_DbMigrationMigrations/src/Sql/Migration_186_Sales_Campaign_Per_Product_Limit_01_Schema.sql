/*
 * Migration 186, script 01: SatisKampaniyasi.MehsulUzreMiqdarLimiti, how many units of each product
 * a campaign sells at its price before it stops for that product (NULL: no limit), and an index to
 * add up the units already applied per campaign and product.
 */
-- <MIGRATION_BODY>
IF COL_LENGTH(N'dbo.SatisKampaniyasi', N'MehsulUzreMiqdarLimiti') IS NULL
    ALTER TABLE dbo.SatisKampaniyasi ADD MehsulUzreMiqdarLimiti decimal(18,3) NULL;

IF NOT EXISTS (SELECT 1 FROM sys.indexes
               WHERE object_id = OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi') AND name = N'IX_SatisKampaniyaTetbiqi_Kampaniya_Mehsul')
    CREATE INDEX IX_SatisKampaniyaTetbiqi_Kampaniya_Mehsul
        ON dbo.SatisKampaniyaTetbiqi (KampaniyaId, MehsulId) INCLUDE (EmeliyyatNovu, Miqdar);
-- </MIGRATION_BODY>

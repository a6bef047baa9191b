/*
 * Rollback of migration 186: drops the current-state view (it lists the limit column), the index
 * and the limit column. Migration 186's Down then runs 185's calculation, publish, save and view
 * scripts again, which put back their functions without a limit and the view.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.v_SatisKampaniyaCariVeziyyet', N'V') IS NOT NULL
    DROP VIEW dbo.v_SatisKampaniyaCariVeziyyet;

IF EXISTS (SELECT 1 FROM sys.indexes
           WHERE object_id = OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi') AND name = N'IX_SatisKampaniyaTetbiqi_Kampaniya_Mehsul')
    DROP INDEX IX_SatisKampaniyaTetbiqi_Kampaniya_Mehsul ON dbo.SatisKampaniyaTetbiqi;

IF COL_LENGTH(N'dbo.SatisKampaniyasi', N'MehsulUzreMiqdarLimiti') IS NOT NULL
    ALTER TABLE dbo.SatisKampaniyasi DROP COLUMN MehsulUzreMiqdarLimiti;
-- </MIGRATION_BODY>

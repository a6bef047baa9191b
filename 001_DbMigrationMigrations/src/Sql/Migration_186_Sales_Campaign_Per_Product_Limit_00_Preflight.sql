/*
 * Migration 186, script 00: the per-product limit is added to the campaigns of migration 185; stops
 * with error 50186 before any change when they are missing.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.SatisKampaniyasi', N'U') IS NULL
   OR OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi', N'U') IS NULL
   OR OBJECT_ID(N'dbo.p_SatisKampaniya_SebetiHesabla', N'P') IS NULL
   OR OBJECT_ID(N'dbo.p_SatisKampaniya_TetbiqiYaddaSaxla', N'P') IS NULL
   OR OBJECT_ID(N'dbo.v_SatisKampaniyaCariVeziyyet', N'V') IS NULL
    THROW 50186, 'Migration 185 is required before migration 186.', 1;
-- </MIGRATION_BODY>

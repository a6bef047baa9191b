/*
 * Rollback of migration 185: drops the views, procedures and functions, then the campaign tables
 * (applications first, the campaigns last) and the table types. Saved campaigns and the record
 * of what sales applied are lost.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.v_SatisKampaniyaTetbiqHesabati', N'V') IS NOT NULL DROP VIEW dbo.v_SatisKampaniyaTetbiqHesabati;
IF OBJECT_ID(N'dbo.v_SatisKampaniyaCariVeziyyet', N'V') IS NOT NULL DROP VIEW dbo.v_SatisKampaniyaCariVeziyyet;
IF OBJECT_ID(N'dbo.p_SatisKampaniya_TetbiqiYaddaSaxla', N'P') IS NOT NULL DROP PROCEDURE dbo.p_SatisKampaniya_TetbiqiYaddaSaxla;
IF OBJECT_ID(N'dbo.p_SatisKampaniya_Dayandir', N'P') IS NOT NULL DROP PROCEDURE dbo.p_SatisKampaniya_Dayandir;
IF OBJECT_ID(N'dbo.p_SatisKampaniya_Yayinla', N'P') IS NOT NULL DROP PROCEDURE dbo.p_SatisKampaniya_Yayinla;
IF OBJECT_ID(N'dbo.p_SatisKampaniya_SebetiHesabla', N'P') IS NOT NULL DROP PROCEDURE dbo.p_SatisKampaniya_SebetiHesabla;
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_LimitAsilir') IS NOT NULL DROP FUNCTION dbo.fn_SatisKampaniya_LimitAsilir;
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_LimitXetasi') IS NOT NULL DROP FUNCTION dbo.fn_SatisKampaniya_LimitXetasi;
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_VahidQiymet') IS NOT NULL DROP FUNCTION dbo.fn_SatisKampaniya_VahidQiymet;
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_IstifadeEdilmisMiqdar') IS NOT NULL DROP FUNCTION dbo.fn_SatisKampaniya_IstifadeEdilmisMiqdar;
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_MehsulLimiti') IS NOT NULL DROP FUNCTION dbo.fn_SatisKampaniya_MehsulLimiti;
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_HedefSayi') IS NOT NULL DROP FUNCTION dbo.fn_SatisKampaniya_HedefSayi;

IF OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyaTetbiqi;
IF OBJECT_ID(N'dbo.SatisKampaniyaMarka', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyaMarka;
IF OBJECT_ID(N'dbo.SatisKampaniyaTedarukcuQrupu', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyaTedarukcuQrupu;
IF OBJECT_ID(N'dbo.SatisKampaniyaTedarukcu', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyaTedarukcu;
IF OBJECT_ID(N'dbo.SatisKampaniyaKateqoriya', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyaKateqoriya;
IF OBJECT_ID(N'dbo.SatisKampaniyaMehsulQrupu', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyaMehsulQrupu;
IF OBJECT_ID(N'dbo.SatisKampaniyaMehsul', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyaMehsul;
IF OBJECT_ID(N'dbo.SatisKampaniyasi', N'U') IS NOT NULL DROP TABLE dbo.SatisKampaniyasi;

IF TYPE_ID(N'dbo.SatisKampaniyaTetbiqSetriType') IS NOT NULL DROP TYPE dbo.SatisKampaniyaTetbiqSetriType;
IF TYPE_ID(N'dbo.SatisKampaniyaSebetSetriType') IS NOT NULL DROP TYPE dbo.SatisKampaniyaSebetSetriType;
-- </MIGRATION_BODY>

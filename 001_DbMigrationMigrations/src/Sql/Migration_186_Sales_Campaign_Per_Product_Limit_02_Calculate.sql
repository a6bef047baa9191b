/*
 * Migration 186, script 02: the basket calculation reads each campaign's per-product limit, so
 * p_SatisKampaniya_SebetiHesabla prices a product's lines only up to what the limit leaves.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_MehsulLimiti') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_MehsulLimiti;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_MehsulLimiti (@KampaniyaId int)
RETURNS decimal(18,3)
AS
BEGIN
    RETURN (SELECT MehsulUzreMiqdarLimiti FROM dbo.SatisKampaniyasi WHERE Id = @KampaniyaId);
END;
-- </MIGRATION_BODY>

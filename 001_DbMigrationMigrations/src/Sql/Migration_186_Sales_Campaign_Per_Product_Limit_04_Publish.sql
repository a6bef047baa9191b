/*
 * Migration 186, script 04: a campaign is published only with a per-product limit above zero, or
 * none.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_LimitXetasi') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_LimitXetasi;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_LimitXetasi (@KampaniyaId int)
RETURNS nvarchar(400)
AS
BEGIN
    RETURN
    (
        SELECT CASE WHEN MehsulUzreMiqdarLimiti <= 0
                    THEN N'Mehsul uzre kampaniya miqdar limiti 0-dan boyuk olmalidir.' END
        FROM dbo.SatisKampaniyasi
        WHERE Id = @KampaniyaId
    );
END;
-- </MIGRATION_BODY>

/*
 * Migration 186, script 03: saving a sale checks the per-product limit. Selling @Miqdar more units
 * of a product goes past it when the units already applied (net of returns) and @Miqdar add up to
 * more than the limit; p_SatisKampaniya_TetbiqiYaddaSaxla then fails with 51859.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_LimitAsilir') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_LimitAsilir;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_LimitAsilir (@KampaniyaId int, @MehsulId int, @Miqdar decimal(18,3))
RETURNS int
AS
BEGIN
    RETURN
    (
        CASE
            WHEN dbo.fn_SatisKampaniya_MehsulLimiti(@KampaniyaId) IS NULL THEN 0
            WHEN dbo.fn_SatisKampaniya_IstifadeEdilmisMiqdar(@KampaniyaId, @MehsulId) + @Miqdar
                 > dbo.fn_SatisKampaniya_MehsulLimiti(@KampaniyaId) THEN 1
            ELSE 0
        END
    );
END;
-- </MIGRATION_BODY>

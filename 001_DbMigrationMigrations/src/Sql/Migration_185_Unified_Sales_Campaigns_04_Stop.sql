/*
 * Migration 185, script 04: p_SatisKampaniya_Dayandir stops a published campaign (Veziyyet 2), so
 * the cash registers no longer apply it; it can be edited and published again. Row version as in
 * p_SatisKampaniya_Yayinla.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.p_SatisKampaniya_Dayandir', N'P') IS NOT NULL
    DROP PROCEDURE dbo.p_SatisKampaniya_Dayandir;
GO

CREATE PROCEDURE dbo.p_SatisKampaniya_Dayandir
    @KampaniyaId int,
    @IstifadeciId int = NULL,
    @GozlenilenSetirVersiyasi varbinary(8) = NULL,
    @SetirVersiyasi varbinary(8) = NULL
AS
BEGIN
    SET NOCOUNT ON;

    -- One statement, so a publish or edit in between cannot slip past the state and version check.
    UPDATE dbo.SatisKampaniyasi
    SET Veziyyet = 2,
        DeyisdirenIstifadeciId = COALESCE(@IstifadeciId, DeyisdirenIstifadeciId),
        Yenilendi = SYSDATETIME()
    WHERE Id = @KampaniyaId
      AND Veziyyet = 1
      AND SetirVersiyasi = COALESCE(@GozlenilenSetirVersiyasi, @SetirVersiyasi, SetirVersiyasi);

    IF @@ROWCOUNT = 0
    BEGIN
        IF NOT EXISTS (SELECT 1 FROM dbo.SatisKampaniyasi WHERE Id = @KampaniyaId)
            THROW 51851, 'Kampaniya tapilmadi.', 1;
        IF EXISTS (SELECT 1 FROM dbo.SatisKampaniyasi
                   WHERE Id = @KampaniyaId AND SetirVersiyasi <> COALESCE(@GozlenilenSetirVersiyasi, @SetirVersiyasi, SetirVersiyasi))
            THROW 51852, 'Kampaniya basqa istifadeci terefinden deyisdirilib. Siyahini yenileyib tekrar yoxlayin.', 1;
        THROW 51857, 'Yalniz yayimlanmis kampaniya dayandirila biler.', 1;
    END;
END;
-- </MIGRATION_BODY>

/*
 * Migration 185, script 03: publishing (also run again by migration 186's Down).
 * - fn_SatisKampaniya_LimitXetasi: why a campaign's per-product limit stops it being published, or
 *   NULL. Campaigns of 185 have no such limit; migration 186 fills this in.
 * - p_SatisKampaniya_Yayinla: makes a draft or stopped campaign published (Veziyyet 1). The row
 *   version read by the caller must still be current (the desktop sends it as
 *   @GozlenilenSetirVersiyasi, the mobile API as @SetirVersiyasi; none skips the check). Refuses a
 *   missing, already published or ended campaign and one whose target type has no keys. The
 *   callers check overlaps with other campaigns under their publish lock before calling it.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_LimitXetasi') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_LimitXetasi;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_LimitXetasi (@KampaniyaId int)
RETURNS nvarchar(400)
AS
BEGIN
    RETURN CAST(NULL AS nvarchar(400));
END;
GO

IF OBJECT_ID(N'dbo.p_SatisKampaniya_Yayinla', N'P') IS NOT NULL
    DROP PROCEDURE dbo.p_SatisKampaniya_Yayinla;
GO

CREATE PROCEDURE dbo.p_SatisKampaniya_Yayinla
    @KampaniyaId int,
    @IstifadeciId int = NULL,
    @GozlenilenSetirVersiyasi varbinary(8) = NULL,
    @SetirVersiyasi varbinary(8) = NULL
AS
BEGIN
    SET NOCOUNT ON;

    DECLARE @Versiya varbinary(8) = COALESCE(@GozlenilenSetirVersiyasi, @SetirVersiyasi);
    DECLARE @Veziyyet tinyint;
    DECLARE @HedefNovu tinyint;
    DECLARE @BitmeVaxti datetime2(0);
    DECLARE @CariVersiya varbinary(8);
    DECLARE @LimitXetasi nvarchar(400);

    SELECT @Veziyyet = Veziyyet, @HedefNovu = HedefNovu, @BitmeVaxti = BitmeVaxti,
           @CariVersiya = CAST(SetirVersiyasi AS varbinary(8))
    FROM dbo.SatisKampaniyasi WITH (UPDLOCK, HOLDLOCK)
    WHERE Id = @KampaniyaId;

    IF @Veziyyet IS NULL
        THROW 51851, 'Kampaniya tapilmadi.', 1;
    IF @Versiya IS NOT NULL AND @Versiya <> @CariVersiya
        THROW 51852, 'Kampaniya basqa istifadeci terefinden deyisdirilib. Siyahini yenileyib tekrar yoxlayin.', 1;
    IF @Veziyyet = 1
        THROW 51853, 'Kampaniya artiq yayimlanib.', 1;
    IF @BitmeVaxti <= SYSDATETIME()
        THROW 51854, 'Kampaniyanin muddeti bitib, yayimlana bilmez.', 1;
    IF @HedefNovu <> 1 AND dbo.fn_SatisKampaniya_HedefSayi(@KampaniyaId, @HedefNovu) = 0
        THROW 51855, 'Kampaniyada mehsul secimi yoxdur.', 1;

    SET @LimitXetasi = dbo.fn_SatisKampaniya_LimitXetasi(@KampaniyaId);
    IF @LimitXetasi IS NOT NULL
        THROW 51856, @LimitXetasi, 1;

    UPDATE dbo.SatisKampaniyasi
    SET Veziyyet = 1,
        DeyisdirenIstifadeciId = COALESCE(@IstifadeciId, DeyisdirenIstifadeciId),
        Yenilendi = SYSDATETIME()
    WHERE Id = @KampaniyaId;
END;
-- </MIGRATION_BODY>

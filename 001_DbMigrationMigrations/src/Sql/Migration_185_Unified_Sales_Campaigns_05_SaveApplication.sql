/*
 * Migration 185, script 05: saving what a sale applied (also run again by migration 186's Down).
 * - fn_SatisKampaniya_LimitAsilir: 1 when selling @Miqdar more campaign units of a product would go
 *   past the campaign's per-product limit. Campaigns of 185 have none; migration 186 fills it in.
 * - p_SatisKampaniya_TetbiqiYaddaSaxla: writes one SatisKampaniyaTetbiqi row per line, inside the
 *   caller's sale transaction, with the campaign's name of the moment. A request already saved
 *   (same idempotency key, invoice and operation) is not written again. A sale locks its campaigns'
 *   rows until the caller commits, so two registers cannot both use the last units of a limit; when
 *   the limit no longer covers the lines it fails with 51859, whose text the cash register looks
 *   for. A return or cancellation may not give back more than its original sale row applied.
 *   Returns the rows of the request.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_LimitAsilir') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_LimitAsilir;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_LimitAsilir (@KampaniyaId int, @MehsulId int, @Miqdar decimal(18,3))
RETURNS int
AS
BEGIN
    RETURN 0;
END;
GO

IF OBJECT_ID(N'dbo.p_SatisKampaniya_TetbiqiYaddaSaxla', N'P') IS NOT NULL
    DROP PROCEDURE dbo.p_SatisKampaniya_TetbiqiYaddaSaxla;
GO

CREATE PROCEDURE dbo.p_SatisKampaniya_TetbiqiYaddaSaxla
    @IdempotencyKey uniqueidentifier,
    @QaimeId int,
    @Kanal tinyint,
    @EmeliyyatNovu tinyint,
    @IstifadeciId int = NULL,
    @Setirler dbo.SatisKampaniyaTetbiqSetriType READONLY
AS
BEGIN
    SET NOCOUNT ON;

    IF @IdempotencyKey IS NULL OR ISNULL(@QaimeId, 0) <= 0 OR ISNULL(@EmeliyyatNovu, 0) NOT IN (1, 2, 3)
        THROW 51858, 'Kampaniya tetbiqi ucun qaime ve ya emeliyyat novu duzgun deyil.', 1;

    IF NOT EXISTS (SELECT 1 FROM dbo.SatisKampaniyaTetbiqi
                   WHERE IdempotencyKey = @IdempotencyKey AND QaimeId = @QaimeId AND EmeliyyatNovu = @EmeliyyatNovu)
    BEGIN
        DECLARE @Kampaniyalar int =
        (
            SELECT COUNT(1)
            FROM dbo.SatisKampaniyasi WITH (UPDLOCK, HOLDLOCK)
            WHERE Id IN (SELECT KampaniyaId FROM @Setirler)
        );

        IF @EmeliyyatNovu = 1 AND EXISTS
        (
            SELECT 1
            FROM (SELECT KampaniyaId, MehsulId, SUM(Miqdar) AS Miqdar FROM @Setirler GROUP BY KampaniyaId, MehsulId) y
            WHERE dbo.fn_SatisKampaniya_LimitAsilir(y.KampaniyaId, y.MehsulId, y.Miqdar) = 1
        )
            THROW 51859, 'Mehsul uzre kampaniya miqdar limiti deyisib. Kampaniya yeniden hesablanmalidir.', 1;

        IF @EmeliyyatNovu IN (2, 3) AND EXISTS
        (
            SELECT 1
            FROM (SELECT OriginalTetbiqId, SUM(Miqdar) AS Miqdar FROM @Setirler
                  WHERE OriginalTetbiqId IS NOT NULL GROUP BY OriginalTetbiqId) y
            LEFT JOIN dbo.SatisKampaniyaTetbiqi o ON o.Id = y.OriginalTetbiqId AND o.EmeliyyatNovu = 1
            WHERE o.Id IS NULL
               OR y.Miqdar + ISNULL((SELECT SUM(r.Miqdar) FROM dbo.SatisKampaniyaTetbiqi r
                                     WHERE r.OriginalTetbiqId = o.Id AND r.EmeliyyatNovu IN (2, 3)), 0) > o.Miqdar
        )
            THROW 51860, 'Qaytarilan kampaniya miqdari satisda tetbiq olunandan coxdur.', 1;

        INSERT INTO dbo.SatisKampaniyaTetbiqi
        (
            IdempotencyKey, QaimeId, Kanal, EmeliyyatNovu, IstifadeciId, SetirNo, MalHereketId,
            KampaniyaId, KampaniyaAdi, MehsulId, MehsulAdi, Barkod, Miqdar,
            EsasVahidQiymet, KampaniyaliVahidQiymet, EndirimMeblegi, OriginalTetbiqId, Yaradildi
        )
        SELECT
            @IdempotencyKey, @QaimeId, ISNULL(@Kanal, 1), @EmeliyyatNovu, @IstifadeciId, s.SetirNo, s.MalHereketId,
            s.KampaniyaId, k.Ad, s.MehsulId, s.MehsulAdi, s.Barkod, s.Miqdar,
            s.EsasVahidQiymet, s.KampaniyaliVahidQiymet, s.EndirimMeblegi, s.OriginalTetbiqId, SYSDATETIME()
        FROM @Setirler s
        INNER JOIN dbo.SatisKampaniyasi k ON k.Id = s.KampaniyaId
        WHERE s.Miqdar > 0;
    END;

    SELECT Id, SetirNo, KampaniyaId, MehsulId, Miqdar, EndirimMeblegi
    FROM dbo.SatisKampaniyaTetbiqi
    WHERE IdempotencyKey = @IdempotencyKey AND QaimeId = @QaimeId AND EmeliyyatNovu = @EmeliyyatNovu
    ORDER BY SetirNo;
END;
-- </MIGRATION_BODY>

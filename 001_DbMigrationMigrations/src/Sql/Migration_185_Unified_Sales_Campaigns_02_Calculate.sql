/*
 * Migration 185, script 02: the basket calculation (also run again by migration 186's Down).
 * - fn_SatisKampaniya_MehsulLimiti: a campaign's per-product quantity limit. Campaigns of 185 have
 *   none, so it gives NULL (no limit); migration 186 makes it read SatisKampaniyasi.
 * - fn_SatisKampaniya_IstifadeEdilmisMiqdar: campaign units of a product already sold under a
 *   campaign, net of returns and cancellations.
 * - fn_SatisKampaniya_VahidQiymet: the campaign unit price of a regular unit price.
 * - p_SatisKampaniya_SebetiHesabla: for each basket line the published campaign running at
 *   @HesablamaVaxti (now when NULL) that targets the product and whose minimum quantity (of that
 *   product in the basket) and minimum basket amount are met; the highest Prioritet wins, then the
 *   lowest campaign price. A line gets its campaign price on at most the quantity its campaign's
 *   per-product limit still leaves, shared by the product's lines in SetirNo order. Returns the
 *   lines (column order read by the cash register), the totals per campaign and the basket totals.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.fn_SatisKampaniya_MehsulLimiti') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_MehsulLimiti;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_MehsulLimiti (@KampaniyaId int)
RETURNS decimal(18,3)
AS
BEGIN
    RETURN CAST(NULL AS decimal(18,3));
END;
GO

IF OBJECT_ID(N'dbo.fn_SatisKampaniya_IstifadeEdilmisMiqdar') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_IstifadeEdilmisMiqdar;
GO

CREATE FUNCTION dbo.fn_SatisKampaniya_IstifadeEdilmisMiqdar (@KampaniyaId int, @MehsulId int)
RETURNS decimal(18,3)
AS
BEGIN
    RETURN
    (
        SELECT CAST(ISNULL(SUM(CASE WHEN EmeliyyatNovu = 1 THEN Miqdar ELSE -Miqdar END), 0) AS decimal(18,3))
        FROM dbo.SatisKampaniyaTetbiqi
        WHERE KampaniyaId = @KampaniyaId
          AND MehsulId = @MehsulId
    );
END;
GO

IF OBJECT_ID(N'dbo.fn_SatisKampaniya_VahidQiymet') IS NOT NULL
    DROP FUNCTION dbo.fn_SatisKampaniya_VahidQiymet;
GO

-- Percent: 100 at 10 % gives 90; fixed amount: 100 less 2 gives 98 (never below 0); campaign
-- price: the value itself.
CREATE FUNCTION dbo.fn_SatisKampaniya_VahidQiymet (@EndirimNovu int, @EndirimDeyeri decimal(18,4), @VahidQiymet decimal(18,4))
RETURNS decimal(18,4)
AS
BEGIN
    RETURN
        CAST(CASE @EndirimNovu
                 WHEN 1 THEN ROUND(@VahidQiymet * (100 - @EndirimDeyeri) / 100, 4)
                 WHEN 2 THEN CASE WHEN @VahidQiymet > @EndirimDeyeri THEN @VahidQiymet - @EndirimDeyeri ELSE 0 END
                 ELSE @EndirimDeyeri
             END AS decimal(18,4));
END;
GO

IF OBJECT_ID(N'dbo.p_SatisKampaniya_SebetiHesabla', N'P') IS NOT NULL
    DROP PROCEDURE dbo.p_SatisKampaniya_SebetiHesabla;
GO

CREATE PROCEDURE dbo.p_SatisKampaniya_SebetiHesabla
    @Setirler dbo.SatisKampaniyaSebetSetriType READONLY,
    @HesablamaVaxti datetime2(0) = NULL
AS
BEGIN
    SET NOCOUNT ON;

    DECLARE @Vaxt datetime2(0) = ISNULL(@HesablamaVaxti, SYSDATETIME());
    DECLARE @Saat time(0) = CAST(@Vaxt AS time(0));
    -- Day 0 (1900-01-01) was a Monday, so this is 0 on Mondays whatever DATEFIRST says.
    DECLARE @GunNomresi int = DATEDIFF(day, 0, @Vaxt) % 7;
    DECLARE @BuGun int = CASE @GunNomresi WHEN 0 THEN 1 WHEN 1 THEN 2 WHEN 2 THEN 4 WHEN 3 THEN 8 WHEN 4 THEN 16 WHEN 5 THEN 32 ELSE 64 END;
    -- An overnight window that is still open after midnight belongs to the day before.
    DECLARE @DunenkiGun int = CASE WHEN @BuGun = 1 THEN 64 ELSE @BuGun / 2 END;
    DECLARE @SebetMeblegi decimal(18,4) = (SELECT ISNULL(SUM(Miqdar * VahidQiymet), 0) FROM @Setirler);

    DECLARE @Netice TABLE
    (
        SetirNo int NOT NULL PRIMARY KEY,
        MehsulId int NOT NULL,
        Miqdar decimal(18,3) NOT NULL,
        VahidQiymet decimal(18,4) NOT NULL,
        KampaniyaId int NULL,
        KampaniyaliVahidQiymet decimal(18,4) NULL,
        Limit decimal(18,3) NULL,
        Istifade decimal(18,3) NULL,
        EvvelkiSetirler decimal(18,3) NULL,
        KampaniyaliMiqdar decimal(18,3) NOT NULL DEFAULT (0)
    );

    -- Every campaign a line could take, best first: highest Prioritet, then lowest price.
    DECLARE @Namizedler TABLE (SetirNo int NOT NULL, KampaniyaId int NOT NULL, Sira bigint NOT NULL);

    INSERT INTO @Namizedler (SetirNo, KampaniyaId, Sira)
    SELECT
        s.SetirNo,
        k.Id,
        ROW_NUMBER() OVER (PARTITION BY s.SetirNo
                           ORDER BY k.Prioritet DESC, dbo.fn_SatisKampaniya_VahidQiymet(k.EndirimNovu, k.EndirimDeyeri, s.VahidQiymet), k.Id)
    FROM @Setirler s
    INNER JOIN dbo.mehsul m ON m.id = s.MehsulId
    INNER JOIN dbo.SatisKampaniyasi k ON k.Veziyyet = 1 AND k.BaslamaVaxti <= @Vaxt AND k.BitmeVaxti > @Vaxt
    WHERE (
            (k.GunBaslamaSaati IS NULL AND k.GunBitmeSaati IS NULL AND (k.HefteninGunleri & @BuGun) <> 0)
            OR (k.GunBaslamaSaati < k.GunBitmeSaati AND @Saat >= k.GunBaslamaSaati AND @Saat < k.GunBitmeSaati
                AND (k.HefteninGunleri & @BuGun) <> 0)
            OR (k.GunBaslamaSaati > k.GunBitmeSaati AND @Saat >= k.GunBaslamaSaati AND (k.HefteninGunleri & @BuGun) <> 0)
            OR (k.GunBaslamaSaati > k.GunBitmeSaati AND @Saat < k.GunBitmeSaati AND (k.HefteninGunleri & @DunenkiGun) <> 0)
          )
      AND (k.MinimumSebetMeblegi IS NULL OR @SebetMeblegi >= k.MinimumSebetMeblegi)
      AND (k.MinimumMiqdar IS NULL
           OR (SELECT SUM(b.Miqdar) FROM @Setirler b WHERE b.MehsulId = s.MehsulId) >= k.MinimumMiqdar)
      AND dbo.fn_SatisKampaniya_VahidQiymet(k.EndirimNovu, k.EndirimDeyeri, s.VahidQiymet) < s.VahidQiymet
      AND (
            k.HedefNovu = 1
            OR (k.HedefNovu = 2 AND EXISTS (SELECT 1 FROM dbo.SatisKampaniyaMehsul h WHERE h.KampaniyaId = k.Id AND h.MehsulId = m.id))
            OR (k.HedefNovu = 3 AND EXISTS (SELECT 1 FROM dbo.SatisKampaniyaMehsulQrupu h WHERE h.KampaniyaId = k.Id AND h.MehsulQrupuId = m.idqrub))
            OR (k.HedefNovu = 4 AND EXISTS (SELECT 1 FROM dbo.SatisKampaniyaKateqoriya h WHERE h.KampaniyaId = k.Id AND h.KateqoriyaId = m.idkateqoriya))
            OR (k.HedefNovu = 5 AND EXISTS (SELECT 1 FROM dbo.SatisKampaniyaTedarukcu h WHERE h.KampaniyaId = k.Id AND h.TedarukcuId = m.idtedaukcu))
            OR (k.HedefNovu = 6 AND EXISTS (SELECT 1 FROM dbo.SatisKampaniyaTedarukcuQrupu h
                                            INNER JOIN dbo.cariler cr ON cr.idqrub = h.TedarukcuQrupuId
                                            WHERE h.KampaniyaId = k.Id AND cr.id = m.idtedaukcu))
            OR (k.HedefNovu = 7 AND EXISTS (SELECT 1 FROM dbo.SatisKampaniyaMarka h WHERE h.KampaniyaId = k.Id AND h.Marka = m.marka))
          );

    INSERT INTO @Netice (SetirNo, MehsulId, Miqdar, VahidQiymet, KampaniyaId)
    SELECT s.SetirNo, s.MehsulId, s.Miqdar, s.VahidQiymet, c.KampaniyaId
    FROM @Setirler s
    LEFT JOIN @Namizedler c ON c.SetirNo = s.SetirNo AND c.Sira = 1;

    UPDATE n
    SET KampaniyaliVahidQiymet = dbo.fn_SatisKampaniya_VahidQiymet(k.EndirimNovu, k.EndirimDeyeri, n.VahidQiymet),
        Limit = dbo.fn_SatisKampaniya_MehsulLimiti(k.Id)
    FROM @Netice n
    INNER JOIN dbo.SatisKampaniyasi k ON k.Id = n.KampaniyaId;

    UPDATE n
    SET Istifade = CASE WHEN n.Limit IS NULL THEN NULL ELSE dbo.fn_SatisKampaniya_IstifadeEdilmisMiqdar(n.KampaniyaId, n.MehsulId) END,
        EvvelkiSetirler = (SELECT ISNULL(SUM(p.Miqdar), 0) FROM @Netice p
                           WHERE p.KampaniyaId = n.KampaniyaId AND p.MehsulId = n.MehsulId AND p.SetirNo < n.SetirNo)
    FROM @Netice n
    WHERE n.KampaniyaId IS NOT NULL;

    -- Without a limit the whole line is at the campaign price; with one, what the limit leaves
    -- after earlier sales and earlier lines of the product of this basket, between 0 and the line.
    UPDATE @Netice
    SET KampaniyaliMiqdar =
        CASE
            WHEN Limit IS NULL THEN Miqdar
            WHEN Limit - Istifade - EvvelkiSetirler <= 0 THEN 0
            WHEN Limit - Istifade - EvvelkiSetirler < Miqdar THEN Limit - Istifade - EvvelkiSetirler
            ELSE Miqdar
        END
    WHERE KampaniyaId IS NOT NULL;

    SELECT
        n.SetirNo,
        n.MehsulId,
        n.Miqdar,
        n.KampaniyaliMiqdar,
        CAST(n.Miqdar - n.KampaniyaliMiqdar AS decimal(18,3)) AS AdiQiymetleMiqdar,
        n.VahidQiymet AS EsasVahidQiymet,
        n.KampaniyaId,
        k.Ad AS KampaniyaAdi,
        k.EndirimNovu,
        k.EndirimDeyeri,
        n.Limit AS MehsulUzreMiqdarLimiti,
        n.Istifade AS EvvelIstifadeEdilmisMiqdar,
        CAST(CASE WHEN n.Limit IS NULL THEN NULL
                  WHEN n.Limit - n.Istifade - n.EvvelkiSetirler - n.KampaniyaliMiqdar < 0 THEN 0
                  ELSE n.Limit - n.Istifade - n.EvvelkiSetirler - n.KampaniyaliMiqdar END AS decimal(18,3)) AS KampaniyadanSonraQalanMiqdar,
        ISNULL(n.KampaniyaliVahidQiymet, n.VahidQiymet) AS KampaniyaliVahidQiymet,
        CAST(ROUND((n.VahidQiymet - ISNULL(n.KampaniyaliVahidQiymet, n.VahidQiymet)) * n.KampaniyaliMiqdar, 4) AS decimal(18,4)) AS EndirimMeblegi
    FROM @Netice n
    LEFT JOIN dbo.SatisKampaniyasi k ON k.Id = n.KampaniyaId
    ORDER BY n.SetirNo;

    SELECT
        n.KampaniyaId,
        MAX(k.Ad) AS KampaniyaAdi,
        COUNT(1) AS SetirSayi,
        CAST(SUM(n.KampaniyaliMiqdar) AS decimal(18,3)) AS KampaniyaliMiqdar,
        CAST(SUM(ROUND((n.VahidQiymet - n.KampaniyaliVahidQiymet) * n.KampaniyaliMiqdar, 4)) AS decimal(18,4)) AS EndirimMeblegi
    FROM @Netice n
    INNER JOIN dbo.SatisKampaniyasi k ON k.Id = n.KampaniyaId
    WHERE n.KampaniyaliMiqdar > 0
    GROUP BY n.KampaniyaId
    ORDER BY n.KampaniyaId;

    SELECT
        CAST(@SebetMeblegi AS decimal(18,4)) AS SebetMeblegi,
        CAST(ISNULL(SUM(ROUND((n.VahidQiymet - ISNULL(n.KampaniyaliVahidQiymet, n.VahidQiymet)) * n.KampaniyaliMiqdar, 4)), 0) AS decimal(18,4)) AS KampaniyaEndirimi,
        COUNT(DISTINCT CASE WHEN n.KampaniyaliMiqdar > 0 THEN n.KampaniyaId END) AS KampaniyaSayi
    FROM @Netice n;
END;
-- </MIGRATION_BODY>

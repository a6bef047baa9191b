/*
 * Migration 185, script 07: v_SatisKampaniyaTetbiqHesabati, the saved campaign applications for
 * reports, with the invoice date, the names of the channel and operation, and signed amounts
 * (a sale counts plus, a return or cancellation minus) that add up to the net result.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.v_SatisKampaniyaTetbiqHesabati', N'V') IS NOT NULL
    DROP VIEW dbo.v_SatisKampaniyaTetbiqHesabati;
GO

CREATE VIEW dbo.v_SatisKampaniyaTetbiqHesabati
AS
SELECT
    t.Id,
    t.Yaradildi,
    q.tarix1 AS QaimeTarixi,
    t.QaimeId,
    t.Kanal,
    CAST(CASE t.Kanal WHEN 1 THEN N'Kassa' WHEN 2 THEN N'Mobil' ELSE N'Digər' END AS nvarchar(20)) AS KanalAdi,
    t.EmeliyyatNovu,
    CAST(CASE t.EmeliyyatNovu WHEN 1 THEN N'Satış' WHEN 2 THEN N'Qaytarma' ELSE N'Ləğv' END AS nvarchar(20)) AS EmeliyyatNovuAdi,
    t.IstifadeciId,
    t.KampaniyaId,
    t.KampaniyaAdi,
    t.MehsulId,
    t.MehsulAdi,
    t.Barkod,
    t.MalHereketId,
    t.OriginalTetbiqId,
    t.Miqdar,
    t.EsasVahidQiymet,
    t.KampaniyaliVahidQiymet,
    t.EndirimMeblegi,
    CAST(CASE WHEN t.EmeliyyatNovu = 1 THEN t.Miqdar ELSE -t.Miqdar END AS decimal(18,3)) AS NetMiqdar,
    CAST(CASE WHEN t.EmeliyyatNovu = 1 THEN 1 ELSE -1 END * t.EsasVahidQiymet * t.Miqdar AS decimal(18,4)) AS NetEsasMebleg,
    CAST(CASE WHEN t.EmeliyyatNovu = 1 THEN 1 ELSE -1 END * t.KampaniyaliVahidQiymet * t.Miqdar AS decimal(18,4)) AS NetKampaniyaliMebleg,
    CAST(CASE WHEN t.EmeliyyatNovu = 1 THEN t.EndirimMeblegi ELSE -t.EndirimMeblegi END AS decimal(18,4)) AS NetEndirimMeblegi
FROM dbo.SatisKampaniyaTetbiqi t
LEFT JOIN dbo.Qaimeler q ON q.id = t.QaimeId;
-- </MIGRATION_BODY>

/*
 * Migration 185, script 06: v_SatisKampaniyaCariVeziyyet, every campaign with its state of the
 * moment (CariVeziyyet: Bitib once its end has passed, else Qaralama, Dayandirilib, Planlasdirilib
 * before its start, Aktiv), the names of its target and discount types and its target key count.
 * It lists the table's columns with k.*, so a column added later (186) shows after sp_refreshview.
 * Also run again by migration 186's Down.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.v_SatisKampaniyaCariVeziyyet', N'V') IS NOT NULL
    DROP VIEW dbo.v_SatisKampaniyaCariVeziyyet;
GO

CREATE VIEW dbo.v_SatisKampaniyaCariVeziyyet
AS
SELECT
    k.*,
    CAST(CASE
             WHEN k.BitmeVaxti <= SYSDATETIME() THEN N'Bitib'
             WHEN k.Veziyyet = 0 THEN N'Qaralama'
             WHEN k.Veziyyet = 2 THEN N'Dayandirilib'
             WHEN k.BaslamaVaxti > SYSDATETIME() THEN N'Planlasdirilib'
             ELSE N'Aktiv'
         END AS nvarchar(30)) AS CariVeziyyet,
    CAST(CASE k.HedefNovu
             WHEN 1 THEN N'Bütün məhsullar'
             WHEN 2 THEN N'Seçilmiş məhsullar'
             WHEN 3 THEN N'Məhsul qrupları'
             WHEN 4 THEN N'Kateqoriyalar'
             WHEN 5 THEN N'Təchizatçılar'
             WHEN 6 THEN N'Təchizatçı qrupları'
             WHEN 7 THEN N'Markalar'
             ELSE N'Seçilməyib'
         END AS nvarchar(50)) AS HedefNovuAdi,
    dbo.fn_SatisKampaniya_HedefSayi(k.Id, k.HedefNovu) AS HedefSayi,
    CAST(CASE k.EndirimNovu
             WHEN 1 THEN N'Faiz endirimi'
             WHEN 2 THEN N'Hər vahidə sabit məbləğ'
             WHEN 3 THEN N'Kampaniya satış qiyməti'
             ELSE N'Seçilməyib'
         END AS nvarchar(50)) AS EndirimNovuAdi
FROM dbo.SatisKampaniyasi k;
-- </MIGRATION_BODY>

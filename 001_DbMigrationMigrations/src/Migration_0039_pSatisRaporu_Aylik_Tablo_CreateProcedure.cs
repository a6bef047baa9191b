/*
 * Creates dbo.pSatisRaporu_Aylik_Tablo, which takes no parameters. It returns one row for every
 * Months_Aze month of every year that has type 5 or 6 movements, with that month's sales, profit
 * and summed profit ratio.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(39)]
    public class Migration_0039_pSatisRaporu_Aylik_Tablo_CreateProcedure : Migration
    {
        public override void Up()
        {
            // The join sty.yil=sty.yil is true for every year, so each year pairs with each month.
            // The LEFT JOIN to std matches on year and maz.code, so code must hold month numbers 1
            // to 12, and months without sales show 0. Kar Zarar Yuzde adds the per-row ratios:
            // rows at 0.25 and 0.5 give 0.75.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRaporu_Aylik_Tablo]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRaporu_Aylik_Tablo]
END
GO

CREATE PROCEDURE [dbo].[pSatisRaporu_Aylik_Tablo]
AS
BEGIN
	SELECT sty.yil , maz.name ,
	ISNULL(std.[Satış Tutarı],0) AS [Satış Tutarı],
	ISNULL(std.[Kar-Zarar],0) AS [Kar-Zarar],
	ISNULL(std.[Kar Zarar Yuzde],0) AS [Kar Zarar Yuzde]
	FROM Months_Aze maz
	INNER JOIN (SELECT DISTINCT YEAR(tarix1) AS yil FROM  malhereket WHERE idqaimetipi in (5,6)) sty ON sty.yil=sty.yil
	LEFT JOIN (SELECT  YEAR(mh.tarix1) AS YIL,MONTH(mh.tarix1) AS AY,
		SUM(ISNULL((CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  mh.miqdar*((mh.qiymet- mh.endirimmebleg)) ELSE 0 END),0)) AS [Satış Tutarı],
		SUM(ISNULL((CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet) ELSE 0 END),0)) AS [Kar-Zarar],
		SUM(ISNULL((CASE WHEN mh.idqaimetipi IN (5,6) THEN (CASE WHEN mh.menfetqiymet=0 then 0 ELSE (CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)
				*(((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)/mh.menfetqiymet) end) ELSE 0 end),0))	[Kar Zarar Yuzde]
	FROM  malhereket mh
	INNER JOIN  mehsul me ON me.id=mh.idmal
	WHERE mh.idqaimetipi in (5,6) 
	GROUP BY YEAR(mh.tarix1),MONTH(mh.tarix1)) std ON std.YIL=sty.yil AND std.AY=maz.code
	ORDER BY sty.yil, maz.code
END
GO
";

            Execute.Sql(sql);
        }

        public override void Down() { }
    }
}

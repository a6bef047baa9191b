/*
 * Creates dbo.pSatisRaporu_Gunluk_Tablo, which returns one row for each calendar day in a date
 * range that has type 5 or 6 movements. Each row holds that day's sales, profit and summed profit
 * ratio.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(40)]
    public class Migration_0040_pSatisRaporu_Gunluk_Tablo_CreateProcedure : Migration
    {
        public override void Up()
        {
            // CONVERT style 104 prints the day as dd.mm.yyyy text, while GROUP BY and ORDER BY use
            // the DATE value, so rows stay in calendar order. Days without movements produce no
            // row. Type 6 rows are subtracted and type 5 rows added.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRaporu_Gunluk_Tablo]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRaporu_Gunluk_Tablo]
END
GO

CREATE PROCEDURE [dbo].[pSatisRaporu_Gunluk_Tablo](@ilktarix DATE, @sontarix DATE)
AS
BEGIN
   SELECT CONVERT(VARCHAR(10),CAST(mh.tarix1 AS DATE),104)  AS [Tarih],
		SUM(ISNULL((CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  mh.miqdar*((mh.qiymet- mh.endirimmebleg)) ELSE 0 END),0)) AS [Satış Tutarı],
		SUM(ISNULL((CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet) ELSE 0 END),0)) AS [Kar-Zarar],
		SUM(ISNULL((CASE WHEN mh.idqaimetipi IN (5,6) THEN (CASE WHEN mh.menfetqiymet=0 then 0 ELSE (CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)
				*(((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)/mh.menfetqiymet) end) ELSE 0 end),0))	[Kar Zarar Yuzde]
	FROM  malhereket mh
	INNER JOIN  mehsul me ON me.id=mh.idmal
	WHERE mh.idqaimetipi in (5,6) 
		AND CAST(mh.tarix1 AS DATE)>=CAST(@ilktarix AS DATE)
		AND CAST(mh.tarix1 AS DATE)<=CAST(@sontarix AS DATE)
	GROUP BY CAST(mh.tarix1 AS DATE)
	ORDER BY CAST(mh.tarix1 AS DATE)
END
GO
";

            Execute.Sql(sql);
        }

        public override void Down() { }
    }
}

/*
 * Creates dbo.pSatisRaporu, which totals type 5 and 6 movements per product and unit cost over a
 * date range, across all shifts.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(38)]
    public class Migration_0038_pSatisRaporu_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Type 6 rows enter every sum with -1 and type 5 rows with +1, and a product sold at
            // costs 8 and 9 gives two rows. Sıra ranks the groups by Toplam Kar Zarar, with 1 the
            // highest. The query has no ORDER BY, so rows may come back in any order.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRaporu]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRaporu]
END
GO

CREATE PROCEDURE [dbo].[pSatisRaporu](@ilktarix DATE, @sontarix DATE)
AS
BEGIN
	SELECT  ROW_NUMBER() OVER (ORDER BY SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)) DESC) AS  [Sıra],
		mh.idmal, 	me.mehsul, 	me.barkod, 
		SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar) AS miqdar,
		SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar*(mh.qiymet- mh.endirimmebleg)) AS [Toplam Net Satış Tutarı],
		mh.menfetqiymet [Stok Hareket Birim Maliyet],
		SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar* mh.menfetqiymet) AS [Toplam Maliyet],
		SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)- mh.menfetqiymet)) AS [Toplam Kar Zarar]
	FROM  malhereket mh
	INNER JOIN  mehsul me ON me.id=mh.idmal
	WHERE mh.idqaimetipi IN (5,6) AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix 
	GROUP BY mh.idmal,  mh.menfetqiymet, me.mehsul,me.barkod
END
GO
";

            Execute.Sql(sql);
        }

        public override void Down() { }
    }
}

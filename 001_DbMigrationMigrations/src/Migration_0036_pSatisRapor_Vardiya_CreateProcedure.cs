/*
 * Creates dbo.pSatisRapor_Vardiya, which totals type 5 and 6 movements per shift, product and unit
 * cost over a date range and ranks the groups by profit.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(36)]
    public class Migration_0036_pSatisRapor_Vardiya_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Each sum signs type 6 rows -1 and type 5 rows +1: sales of 3 and 1 plus a type 6 row
            // of 1 at the same cost give a miqdar of 3. Grouping on menfetqiymet gives a product
            // sold at two different costs in one shift two rows. Sıra is 1 for the highest Toplam
            // Kar Zarar across the whole result, not within each shift. @workperiodid 0 means all
            // shifts.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRapor_Vardiya]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRapor_Vardiya]
END
GO

CREATE PROCEDURE [dbo].[pSatisRapor_Vardiya](@ilktarix DATE, @sontarix DATE, @workperiodid INT)
AS
BEGIN
	select ISNULL(mh.Workperiodid,0) as Workperiodid, 
		ROW_NUMBER() OVER (ORDER BY sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)) DESC) AS  [Sıra],
		mh.idmal, me.mehsul, me.barkod,
		sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar) as miqdar,
		sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*(mh.qiymet- mh.endirimmebleg)) AS [Toplam Net Satış Tutarı],
		mh.menfetqiymet  AS  [Stok Hareket Birim Maliyet],
		sum( (case when mh.idqaimetipi=6 then -1 else 1 end)*mh.miqdar*mh.menfetqiymet) AS [Toplam Maliyet],
		sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)) AS [Toplam Kar Zarar]
	FROM  malhereket mh
	inner join  mehsul me ON me.id=mh.idmal
	WHERE mh.idqaimetipi IN (5,6) 
	AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
	AND ISNULL(mh.Workperiodid,0) = (CASE WHEN @workperiodid =0 THEN ISNULL(mh.Workperiodid,0) ELSE @workperiodid END)
	GROUP BY mh.Workperiodid,mh.idmal, mh.menfetqiymet, me.mehsul,me.barkod
	order by sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)) desc
END
GO
";

            Execute.Sql(sql);
        }

        public override void Down() { }
    }
}

/*
 * Creates dbo.pSatisRapor_Vardiya_YeniTip, a per-shift, per-product, per-cost profit ranking. It
 * adds each shift's start and end time and users from WorkPeriods.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(37)]
    public class Migration_0037_pSatisRapor_Vardiya_YeniTip_CreateProcedure : Migration
    {
        public override void Up()
        {
            // The date range is tested against WorkPeriods.Startdate, not the movement date, so a
            // sale falls in the range when its shift started inside it. Rows whose Workperiodid
            // matches no WorkPeriods row get a NULL Startdate from the LEFT JOIN, fail both
            // comparisons and drop out. Missing user names are grouped and shown as empty strings.
            // @workperiodid 0 means every shift, and Sıra ranks by total profit descending, with 1
            // the highest.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRapor_Vardiya_YeniTip]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRapor_Vardiya_YeniTip]
END
GO

CREATE PROCEDURE [dbo].[pSatisRapor_Vardiya_YeniTip](@ilktarix DATE, @sontarix DATE, @workperiodid INT)
AS
BEGIN
	SELECT ISNULL(mh.Workperiodid,0) as Workperiodid, 
		wp.Startdate AS [Vardiya Start], wp.Enddate AS [Vardiya End],
		ISNULL(wp.Startusername,'') AS [Vardiya Start User],
		ISNULL(wp.Endusername,'') AS [Vardiya End User],
		ROW_NUMBER() OVER (ORDER BY sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)) DESC) AS  [Sıra],
		mh.idmal, me.mehsul, me.barkod,
		sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar) as miqdar,
		sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*(mh.qiymet- mh.endirimmebleg)) AS [Toplam Net Satış Tutarı],
		mh.menfetqiymet  AS  [Stok Hareket Birim Maliyet],
		sum( (case when mh.idqaimetipi=6 then -1 else 1 end)*mh.miqdar*mh.menfetqiymet) AS [Toplam Maliyet],
		sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)) AS [Toplam Kar Zarar]
	FROM  malhereket mh
	INNER JOIN mehsul me ON me.id=mh.idmal
	LEFT JOIN WorkPeriods wp ON wp.id=mh.Workperiodid
	WHERE mh.idqaimetipi IN (5,6) 
		AND CAST(wp.Startdate AS DATE)>=CAST(@ilktarix AS DATE)
		AND CAST(wp.Startdate AS DATE)<=CAST(@sontarix AS DATE)
	AND ISNULL(mh.Workperiodid,0) = (CASE WHEN @workperiodid =0 THEN ISNULL(mh.Workperiodid,0) ELSE @workperiodid END)
	GROUP BY mh.Workperiodid,wp.Startdate, wp.Enddate,ISNULL(wp.Startusername,''), ISNULL(wp.Endusername,''),mh.idmal, mh.menfetqiymet, me.mehsul,me.barkod
	ORDER BY sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)) DESC
END
GO
";

            Execute.Sql(sql);
        }

        public override void Down() { }
    }
}

/*
 * Installs pOdeme_Istifadecili_Vardiya_YeniTip, which sums hereketler payments of idherekettip 3
 * and 4 per work period, user and payment type. It filters by the start date of the work period
 * and can be narrowed to a single work period.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(21, TransactionBehavior.Default)]
	public class Migration_0021_pOdeme_Istifadecili_Vardiya_YeniTip_CreateProcedure : Migration
	{
		public override void Up()
		{
			// A row whose Workperiodid has no WorkPeriods match gets a NULL Startdate, which fails
			// the date test and drops the row. An @workperiodid of 0 keeps every period, and a
			// NULL Workperiodid counts as 0. A user that cannot be found shows istifadeci as NULL.
			// Example: odenen 200 and iade 20 give net_odenen 180.
			var sql = @"
IF OBJECT_ID(N'[dbo].[pOdeme_Istifadecili_Vardiya_YeniTip]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pOdeme_Istifadecili_Vardiya_YeniTip]
END
GO

CREATE PROCEDURE [dbo].[pOdeme_Istifadecili_Vardiya_YeniTip](@ilktarix DATE, @sontarix DATE, @workperiodid INT)
AS
BEGIN
	SELECT ISNULL(hk.Workperiodid,0) AS Workperiodid,
		wp.Startdate AS [Vardiya Start], wp.Enddate AS [Vardiya End],
		ISNULL(wp.Startusername,'') AS [Vardiya Start User],
		ISNULL(wp.Endusername,'') AS [Vardiya End User],
		hk.idistifadeci,
		pr.istifadeci, ot.odemetip, SUM(hk.medaxil) AS odenen, SUM(hk.mexaric) AS iade,
		SUM(hk.medaxil) -SUM(hk.mexaric) AS net_odenen
	FROM hereketler hk 
	LEFT JOIN WorkPeriods wp ON wp.id=hk.Workperiodid
	INNER JOIN odemetipler ot ON ot.id=hk.idodeme
	LEFT JOIN istifadeciler pr ON pr.id=hk.idistifadeci
	WHERE hk.idherekettip IN (3,4)
		AND CAST(wp.Startdate AS DATE)>=CAST(@ilktarix AS DATE)
		AND CAST(wp.Startdate AS DATE)<=CAST(@sontarix AS DATE)
		AND ISNULL(hk.Workperiodid,0) = (CASE WHEN @workperiodid =0 THEN ISNULL(hk.Workperiodid,0) ELSE @workperiodid END)
	GROUP BY ISNULL(hk.Workperiodid,0),wp.Startdate, wp.Enddate,ISNULL(wp.Startusername,''), ISNULL(wp.Endusername,''),hk.idistifadeci,pr.istifadeci, ot.odemetip
	ORDER BY ISNULL(hk.Workperiodid,0),hk.idistifadeci, pr.istifadeci,ot.odemetip
END
GO
";
			Execute.Sql(sql);
		}

		public override void Down()
		{
		}
	}
}

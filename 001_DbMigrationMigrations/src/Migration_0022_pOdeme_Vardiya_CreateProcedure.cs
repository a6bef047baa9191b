/*
 * Installs pOdeme_Vardiya, which sums hereketler payments of idherekettip 3 and 4 per work period
 * and payment type between two dates.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(22, TransactionBehavior.Default)]
	public class Migration_0022_pOdeme_Vardiya_CreateProcedure : Migration
	{
		public override void Up()
		{
			// Filtering uses the movement's own tarix1 cast to DATE, with both ends inclusive. An
			// @workperiodid of 0 selects all periods, and a NULL Workperiodid is grouped as 0.
			var sql = @"
IF OBJECT_ID(N'[dbo].[pOdeme_Vardiya]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pOdeme_Vardiya]
END
GO

CREATE PROCEDURE [dbo].[pOdeme_Vardiya](@ilktarix DATE, @sontarix DATE, @workperiodid INT)
AS
BEGIN
	SELECT ISNULL(hk.Workperiodid,0) as Workperiodid, ot.odemetip,
		SUM(hk.medaxil) AS odenen, SUM(hk.mexaric) AS iade,
		SUM(hk.medaxil) -SUM(hk.mexaric) AS net_odenen
	FROM hereketler hk 
	INNER JOIN odemetipler ot ON ot.id=hk.idodeme
	WHERE hk.idherekettip IN (3,4) 
		AND CAST(hk.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
		AND ISNULL(hk.Workperiodid,0) = (CASE WHEN @workperiodid =0 THEN ISNULL(hk.Workperiodid,0) ELSE @workperiodid END)
	GROUP BY ISNULL(hk.Workperiodid,0), ot.odemetip
	ORDER BY ISNULL(hk.Workperiodid,0), ot.odemetip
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

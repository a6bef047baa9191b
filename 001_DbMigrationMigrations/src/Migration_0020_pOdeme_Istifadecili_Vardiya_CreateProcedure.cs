/*
 * Creates pOdeme_Istifadecili_Vardiya, which totals hereketler payment rows with idherekettip 3 or
 * 4 by work period, user and payment type over an inclusive date range.
 */
using FluentMigrator;


namespace DbMigration.Migrations
{
    [Migration(20)]
    public class Migration_0020_pOdeme_Istifadecili_Vardiya_CreateProcedure : Migration
    {
        public override void Up()
        {
            // When @workperiodid is 0, the CASE compares each row with itself, so every period
            // matches. Any other value keeps only that period, and a null period is counted as 0.
            // tarix1 is cast to DATE, so rows from any time on the end day stay in range.
            // net_odenen is medaxil minus mexaric: for example, 100 received and 20 returned gives
            // 80.
            var queryCreateProcedure = @"
IF OBJECT_ID(N'[dbo].[pOdeme_Istifadecili_Vardiya]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pOdeme_Istifadecili_Vardiya]
END
GO

CREATE PROCEDURE [dbo].[pOdeme_Istifadecili_Vardiya](@ilktarix DATE, @sontarix DATE, @workperiodid INT)
AS
BEGIN
	SELECT ISNULL(hk.Workperiodid,0) AS Workperiodid,hk.idistifadeci,
		pr.istifadeci, ot.odemetip, SUM(hk.medaxil) AS odenen, SUM(hk.mexaric) AS iade,
		SUM(hk.medaxil) -SUM(hk.mexaric) AS net_odenen
	FROM hereketler hk 
	INNER JOIN odemetipler ot ON ot.id=hk.idodeme
	LEFT JOIN istifadeciler pr ON pr.id=hk.idistifadeci
	WHERE hk.idherekettip IN (3,4)
			AND CAST(hk.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
			AND ISNULL(hk.Workperiodid,0) = (CASE WHEN @workperiodid =0 THEN ISNULL(hk.Workperiodid,0) ELSE @workperiodid END)
	GROUP BY ISNULL(hk.Workperiodid,0),hk.idistifadeci,pr.istifadeci, ot.odemetip
	ORDER BY ISNULL(hk.Workperiodid,0),hk.idistifadeci, pr.istifadeci,ot.odemetip
END
GO
";

            Execute.Sql(queryCreateProcedure);
        }

        public override void Down()
        {

        }
    }
}

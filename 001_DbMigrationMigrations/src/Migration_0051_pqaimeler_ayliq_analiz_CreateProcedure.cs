/*
 * Installs pSatisRaporu_ayliq_qaimeler, a monthly report that lists every Months_Aze month for
 * every year that has type 5 or 6 invoices in Qaimeler. It fills in sales, returns and their net
 * per month, and shows months without invoices as zero.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(51, TransactionBehavior.Default)]
	public class Migration_0051_pqaimeler_ayliq_analiz_CreateProcedure : Migration
	{
		public override void Up()
		{
			// ON sty.yil = sty.yil matches every year to every month, which works as a cross join.
			// A NULL year fails that test and is dropped. The left join meets MONTH(tarix1)
			// against maz.code, and ISNULL turns unmatched months into 0. Example: in a year with
			// only a March sale of 500 and a return of 50, March shows 500, 50 and 450, and every
			// other month shows zeros.
			var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRaporu_ayliq_qaimeler]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRaporu_ayliq_qaimeler]
END
GO

create PROCEDURE [dbo].[pSatisRaporu_ayliq_qaimeler]
AS
BEGIN
	SELECT        TOP (100) PERCENT sty.yil, maz.name, ISNULL(std.[Satış], 0) AS [Satış], ISNULL(std.[qaytarma], 0) AS [qaytarma],ISNULL(std.[yekun-qaliq], 0) AS [yekun-qaliq]
FROM            dbo.Months_Aze AS maz INNER JOIN
         (SELECT DISTINCT YEAR(tarix1) AS yil
                               FROM            dbo.Qaimeler
                               WHERE        (idqaimetip IN (5, 6))) AS sty ON sty.yil = sty.yil LEFT OUTER JOIN
                             (SELECT        YEAR(tarix1) AS YIL, MONTH(tarix1) AS AY, SUM(CASE mh.idqaimetip WHEN 5 THEN mh.yekunmebleg ELSE 0 END) AS [Satış], 
                                                         SUM(CASE mh.idqaimetip WHEN 6 THEN mh.yekunmebleg ELSE 0 END) AS [qaytarma],
														 SUM(CASE mh.idqaimetip WHEN 5 THEN mh.yekunmebleg  WHEN 6 THEN -mh.yekunmebleg ELSE 0 END) AS [yekun-qaliq]
                               FROM            dbo.Qaimeler AS mh
                               WHERE        (idqaimetip IN (5, 6))
                               GROUP BY YEAR(tarix1), MONTH(tarix1)) AS std ON std.YIL = sty.yil AND std.AY = maz.code

ORDER BY sty.yil, maz.code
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

/*
 * Installs pQaime_Satici_Toplam, a procedure that totals malhereket rows for idqaimetipi 5 and 6
 * per seller name within a date range and nets type 6 against type 5.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(54, TransactionBehavior.Default)]
	public class Migration_0054_pQaime_gun_toplam_CreateProcedure : Migration
	{
		public override void Up()
		{
			// Each amount is qiymet*miqdar, so a type 5 row of 10×2 and a type 6 row of 4×1 give
			// 20, 4 and net 16. Rows whose idsatici has no Saticilar match are dropped by the
			// inner join. BETWEEN keeps both endpoints.
			var sql = @"
IF OBJECT_ID(N'[dbo].[pQaime_Satici_Toplam]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pQaime_Satici_Toplam]
END
GO

CREATE PROCEDURE [dbo].[pQaime_Satici_Toplam](@ilktarix DATETIME, @sontarix DATETIME)
AS
BEGIN
	SELECT st.saticiadsoyad,
		SUM(CASE mh.idqaimetipi WHEN 5 THEN mh.qiymet*mh.miqdar ELSE 0 END) AS [Toplam Qiymet],
		SUM(CASE mh.idqaimetipi WHEN 6 THEN mh.qiymet*mh.miqdar ELSE 0 END) AS [Toplam Iade Qiymet],
		SUM(CASE mh.idqaimetipi WHEN 5 THEN mh.qiymet*mh.miqdar  WHEN 6 THEN -mh.qiymet*mh.miqdar ELSE 0 END) AS [Toplam Net Qiymet]
	FROM malhereket mh
	INNER JOIN Saticilar st ON st.id=mh.idsatici
	WHERE mh.idqaimetipi IN (5,6)
	   AND CAST(mh.tarix1 AS DATETIME) BETWEEN CAST(@ilktarix AS DATETIME) and CAST(@sontarix AS DATETIME)
	GROUP BY st.saticiadsoyad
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

/*
 * Creates dbo.pSatisRapor_lifo, which lists each type 5 and type 6 row of malhereket in a date
 * range, optionally for one shift. Each row carries product name, barcode and its own sales, cost
 * and profit figures, newest id first.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(34)]
    public class Migration_0034_pSatisRapor_lifo_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Type 6 rows fill the Giren columns and get a -1 sign in cost and profit, while type
            // 5 rows fill Cixan with +1. Example: a type 5 row with qiymet 12, endirimmebleg 2,
            // menfetqiymet 8 and miqdar 3 gives Net Qiymet 10, Kar-Zarar 6 and Kar Zarar Yuzde
            // 0.25, a ratio rather than a percentage. As type 6 the same row gives -6 and -0.25. A
            // @workperiodid of 0 matches all rows, since NULL shifts are read as 0.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRapor_lifo]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRapor_lifo]
END
GO

CREATE PROCEDURE [dbo].[pSatisRapor_lifo](@ilktarix DATE, @sontarix DATE,  @workperiodid INT)
AS
BEGIN
	SELECT  mh.tarix1 ,mh.idmal,  mh.idqaimetipi, (mh.qiymet- mh.endirimmebleg) AS [Net Qiymet],
		(CASE mh.idqaimetipi WHEN 6 THEN mh.miqdar ELSE 0 END) AS [Giren],
		(CASE mh.idqaimetipi WHEN 5 THEN mh.miqdar ELSE 0 END) AS [Cixan],
		(CASE mh.idqaimetipi WHEN 6 THEN mh.miqdar WHEN 5 THEN -mh.miqdar ELSE 0 END) AS [Giren-Cixan],
		(CASE mh.idqaimetipi WHEN 6 THEN  (mh.qiymet- mh.endirimmebleg) ELSE 0 END) AS [Giren Qiymet],
		(CASE mh.idqaimetipi WHEN 5 THEN  (mh.qiymet- mh.endirimmebleg) ELSE 0 END) AS [Cixan Qiymet],
		(CASE mh.idqaimetipi WHEN 6 THEN  mh.miqdar*(mh.qiymet- mh.endirimmebleg) ELSE 0 END) AS [Giren Tutar],
		(CASE mh.idqaimetipi WHEN 5 THEN  mh.miqdar*(mh.qiymet- mh.endirimmebleg) ELSE 0 END) AS [Cixan Tutar],
		(CASE WHEN  mh.idqaimetipi IN (5,6) THEN  mh.menfetqiymet ELSE 0 end) AS [Satis Oncesi Alis Qiymet],
		(CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)*mh.miqdar*(CASE WHEN  mh.idqaimetipi IN (5,6) THEN  mh.menfetqiymet ELSE 0 end) AS [Satis Oncesi Alis Tutar],
		(CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  ((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet) ELSE 0 END) AS [Birim Kar-Zarar],
		(CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  mh.miqdar*((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet) ELSE 0 END) AS [Kar-Zarar],
		(CASE WHEN mh.idqaimetipi IN (5,6) THEN (CASE WHEN mh.menfetqiymet=0 then 0 ELSE (CASE WHEN mh.idqaimetipi=6 then -1 ELSE 1 end)
			*(((mh.qiymet- mh.endirimmebleg)-mh.menfetqiymet)/mh.menfetqiymet) end) ELSE 0 end)	[Kar Zarar Yuzde],
		ISNULL(mh.Workperiodid,0) AS Vardiya, me.mehsul, me.barkod
	FROM  malhereket mh
	INNER JOIN  mehsul me ON me.id=mh.idmal
	WHERE mh.idqaimetipi in (5,6) AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix 
		AND ISNULL(mh.Workperiodid,0) = (CASE WHEN @workperiodid=0 THEN ISNULL(mh.Workperiodid,0) ELSE  @workperiodid END) 
	ORDER BY mh.id desc
END
GO
";

            // GO splits the script into batches, so the DROP runs first and CREATE PROCEDURE
            // begins its own batch, as SQL Server requires.
            Execute.Sql(sql);
        }

        /// <summary>
        /// Empty, so rolling back this migration leaves the procedure in the database.
        /// </summary>
        public override void Down() { }
    }
}

/*
 * Creates dbo.pmenfeet_lifo, which lists each type 5 and 6 malhereket row in a date range, newest
 * id first, with no shift filter. Each row carries product name, barcode, quantities, amounts,
 * cost and profit, and the Vardiya column shows its shift, or 0 when NULL.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(46)]
    public class Migration_0046_pmenfeet_lifo_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Type 6 fills Giren and signs cost and profit -1, while type 5 fills Cixan with +1.
            // Example: a type 6 row with net price 10, menfetqiymet 8 and miqdar 2 gives Giren
            // Tutar 20, Satis Oncesi Alis Tutar -16, Kar-Zarar -4 and Kar Zarar Yuzde -0.25. A
            // zero menfetqiymet gives a ratio of 0 instead of a divide error. Casting tarix1 to
            // DATE keeps all of @sontarix in range.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pmenfeet_lifo]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pmenfeet_lifo]
END
GO

create PROCEDURE [dbo].[pmenfeet_lifo](@ilktarix DATE, @sontarix DATE)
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
		
	ORDER BY mh.id desc
END
GO
";

            Execute.Sql(sql);
        }

        public override void Down() { }
    }
}

/*
 * Creates pmenfeet_lifo, which lists each goods movement of types 5 and 6 between two dates,
 * newest first. Each row carries quantities, net prices and profit figures, joined to the product
 * name and barcode.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(69)]
    public class Migration_0069_pmenfeet_lifo_yeni_CreateProcedure : Migration
    {
        public override void Up()
        {
			// Net price is qiymet minus endirimmebleg, and unit profit is net price minus
			// menfetqiymet; type 6 rows flip the sign. For example, a type 5 row with miqdar 2,
			// qiymet 12, endirimmebleg 2 and menfetqiymet 8 gives Net Qiymet 10, Birim Kar-Zarar
			// 2, Kar-Zarar 4 and Kar Zarar Yuzde 0.25. As type 6, the profit figures become -2, -4
			// and -0.25. The percentage is set to 0 when menfetqiymet is 0, which avoids dividing
			// by zero. Dates are cast to DATE, so both end days count in full.
			string query = @"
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
		(CASE mh.idqaimetipi WHEN 6 THEN -mh.miqdar WHEN 5 THEN mh.miqdar ELSE 0 END) AS [Giren-Cixan],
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
			Execute.Sql(query);
        }
		public override void Down()
        {
         
        }
    }
}

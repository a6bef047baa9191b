/*
 * Replaces the pmenfeet_lifo procedure with one that lists every sale (type 5) and return (type 6)
 * movement in a date range, each joined to its product. Each row carries quantity, net price and
 * profit columns. Profit compares the net price, qiymet minus endirimmebleg, with menfetqiymet,
 * and the sign turns negative for type 6 rows. Summing Kar-Zarar over a period therefore nets
 * returns against sales.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(82)]
    public class Migration_0082_pmenfeet_lifo_yeni_CreateProcedure : Migration
    {
        public override void Up()
        {
            // For a type 5 row with miqdar 2, qiymet 10, endirimmebleg 1 and menfetqiymet 6, Net
            // Qiymet is 9 and Kar-Zarar is 2 × (9 − 6) = 6. The same row as type 6 gives −6. A
            // zero menfetqiymet gives a percentage of 0 instead of dividing by zero. CAST to DATE
            // makes the end date include its whole day.
            string storedProcedureSql = @"
IF OBJECT_ID(N'[dbo].[pmenfeet_lifo]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pmenfeet_lifo]
END
GO

create PROCEDURE [dbo].[pmenfeet_lifo](@ilktarix DATE, @sontarix DATE)
AS
BEGIN
	SELECT  mh.tarix1,
        mh.idmal,
        mh.idqaimetipi,
        (mh.qiymet - mh.endirimmebleg) AS [Net Qiymet],
        (CASE mh.idqaimetipi WHEN 6 THEN mh.miqdar ELSE 0 END) AS [Giren],
        (CASE mh.idqaimetipi WHEN 5 THEN mh.miqdar ELSE 0 END) AS [Cixan],
        (CASE mh.idqaimetipi WHEN 6 THEN -mh.miqdar WHEN 5 THEN mh.miqdar ELSE 0 END) AS [Giren-Cixan],
        (CASE mh.idqaimetipi WHEN 6 THEN  (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Giren Qiymet],
        (CASE mh.idqaimetipi WHEN 5 THEN  (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Cixan Qiymet],
        (CASE mh.idqaimetipi WHEN 6 THEN  mh.miqdar * (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Giren Tutar],
        (CASE mh.idqaimetipi WHEN 5 THEN  mh.miqdar * (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Cixan Tutar],
        (CASE WHEN mh.idqaimetipi IN (5,6) THEN  mh.menfetqiymet ELSE 0 END) AS [Satis Oncesi Alis Qiymet],
        (CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END) * mh.miqdar * (CASE WHEN  mh.idqaimetipi IN (5,6) THEN  mh.menfetqiymet ELSE 0 END) AS [Satis Oncesi Alis Tutar],
        (CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END) * (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) ELSE 0 END) AS [Birim Kar-Zarar],
        (CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END) * (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) ELSE 0 END) AS [Kar-Zarar],
        (CASE WHEN mh.idqaimetipi IN (5,6) THEN (CASE WHEN mh.menfetqiymet=0 THEN 0 ELSE (CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END) * (((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) / mh.menfetqiymet) END) ELSE 0 END) AS [Kar Zarar Yuzde],
        ISNULL(mh.Workperiodid,0) AS Vardiya,
        me.mehsul,
        me.barkod,
       
        (CASE mh.idqaimetipi WHEN 6 THEN -mh.miqdar WHEN 5 THEN mh.miqdar ELSE 0 END) * (mh.qiymet - mh.endirimmebleg) AS [Satış Toplam]
FROM  malhereket mh
INNER JOIN  mehsul me ON me.id = mh.idmal
WHERE mh.idqaimetipi IN (5,6) AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix 
ORDER BY mh.id DESC
END
GO
";

            // CREATE PROCEDURE must start its own batch, which is why GO separates it from the
            // DROP in the script.
            Execute.Sql(storedProcedureSql);
        }

        public override void Down()
        {
        }
    }
}

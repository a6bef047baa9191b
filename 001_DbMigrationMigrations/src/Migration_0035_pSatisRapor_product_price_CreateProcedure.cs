/*
 * Creates dbo.pSatisRapor_product_price, which lists type 5 and 6 movement rows like
 * pSatisRapor_lifo. It measures profit against the product card purchase price mehsul.aqiymet
 * instead of each row's menfetqiymet, and it can filter to one product and one shift.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(35)]
    public class Migration_0035_pSatisRapor_product_price_CreateProcedure : Migration
    {
        public override void Up()
        {
            // aqiymet is read by a correlated subquery at each use and becomes 0 when missing. A
            // product without a price then shows a profit equal to its full net amount and a Kar
            // Zarar Yuzde of 0, not a division error. Example: a type 5 row with net price 10,
            // aqiymet 8 and miqdar 3 gives Birim Kar-Zarar 2, Kar-Zarar 6 and Yuzde 0.25. @idmal 0
            // and @workperiodid 0 each mean no filter. tarix1 is cast to DATE, so all of @sontarix
            // is included.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRapor_product_price]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRapor_product_price]
END
GO

CREATE PROCEDURE [dbo].[pSatisRapor_product_price](@ilktarix DATE, @sontarix DATE, @idmal INT, @workperiodid INT)
AS
BEGIN
select mh.tarix1 ,mh.idmal,  mh.idqaimetipi,
(mh.qiymet- mh.endirimmebleg) AS [Net Qiymet],
(CASE mh.idqaimetipi WHEN 6 THEN mh.miqdar else 0 END) AS [Giren],
(CASE mh.idqaimetipi WHEN 5 THEN mh.miqdar else 0 END) AS [Cixan],
(CASE mh.idqaimetipi WHEN 6 THEN mh.miqdar WHEN 5 THEN -mh.miqdar else 0 END) AS [Giren-Cixan],
(CASE mh.idqaimetipi WHEN 6 THEN  (mh.qiymet- mh.endirimmebleg) else 0 END) AS [Giren Qiymet],
(CASE mh.idqaimetipi WHEN 5 THEN  (mh.qiymet- mh.endirimmebleg) else 0 END) AS [Cixan Qiymet],
(CASE mh.idqaimetipi WHEN 6 THEN  mh.miqdar*(mh.qiymet- mh.endirimmebleg) else 0 END) AS [Giren Tutar],
(CASE mh.idqaimetipi WHEN 5 THEN  mh.miqdar*(mh.qiymet- mh.endirimmebleg) else 0 END) AS [Cixan Tutar],
isnull((select s.aqiymet from mehsul s WHERE s.id=mh.idmal),0) AS [Stok Kart Alis Qiymet],
(case when mh.idqaimetipi=6 then -1 else 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  ((mh.qiymet- mh.endirimmebleg)-
isnull((select s.aqiymet from mehsul s WHERE s.id=mh.idmal),0))
else 0 END) AS [Birim Kar-Zarar],
(case when mh.idqaimetipi=6 then -1 else 1 end)* (CASE  WHEN  mh.idqaimetipi IN (5,6)  THEN  mh.miqdar*((mh.qiymet- mh.endirimmebleg)-
isnull((select s.aqiymet from mehsul s WHERE s.id=mh.idmal),0))
else 0 END) AS [Kar-Zarar],
(CASE when mh.idqaimetipi IN (5,6) THEN
(CASE when isnull((select s.aqiymet from mehsul s WHERE s.id=mh.idmal),0)=0 then 0 else
(case when mh.idqaimetipi=6 then -1 else 1 end)*
(
((mh.qiymet- mh.endirimmebleg)-isnull((select s.aqiymet from mehsul s WHERE s.id=mh.idmal),0))
/ isnull((select s.aqiymet from mehsul s WHERE s.id=mh.idmal),0)) end)
else 0 end)
[Kar Zarar Yuzde],
ISNULL(mh.Workperiodid,0) AS Vardiya,
me.mehsul, me.barkod
from  [dbo].[malhereket] mh
inner join  mehsul me ON me.id=mh.idmal
where mh.idqaimetipi in (5,6)
AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix 
AND mh.idmal = (CASE when @idmal=0 then mh.idmal else @idmal END)
AND ISNULL(mh.Workperiodid,0) = (CASE WHEN @workperiodid=0 THEN ISNULL(mh.Workperiodid,0) ELSE  @workperiodid END) 
order by mh.id desc
END
GO
";

            // Runs both GO-separated batches: the conditional drop, then the CREATE.
            Execute.Sql(sql);
        }

        /// <summary>
        /// No rollback step, so the procedure stays after Down.
        /// </summary>
        public override void Down() { }
    }
}

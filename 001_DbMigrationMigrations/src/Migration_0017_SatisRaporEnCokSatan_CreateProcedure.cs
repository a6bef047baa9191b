/*
 * Creates pSatisRapor_en_cok_satan, which returns the ten products with the highest net profit
 * over a date range from malhereket rows of types 5 and 6, optionally limited to one work period.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(17)]
    public class Migration_0017_SatisRaporEnCokSatan_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Type 6 rows count negatively: a type-5 row of 2 units at price 10, discount 1 and
            // cost 6 adds 2*(9-6)=6, while a type-6 row of 1 unit subtracts 3. A @workperiodid of
            // 0 compares each row with itself, so every row matches, including NULL periods.
            string sql = @"
IF OBJECT_ID(N'[dbo].[pSatisRapor_en_cok_satan]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRapor_en_cok_satan]
END
GO

CREATE PROCEDURE [dbo].[pSatisRapor_en_cok_satan](@ilktarix DATE, @sontarix DATE, @workperiodid INT)
AS
BEGIN
select top 10
ROW_NUMBER() OVER (ORDER BY sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-me.aqiymet)) DESC) AS  [Sıra],
mh.idmal,
me.mehsul,
me.barkod,
sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar) as miqdar,
sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*(mh.qiymet- mh.endirimmebleg)) AS [Toplam Net Satış Tutarı],
me.aqiymet  [Stok Kartı Birim Maliyet],
sum( (case when mh.idqaimetipi=6 then -1 else 1 end)*mh.miqdar*me.aqiymet) AS [Toplam Maliyet],
sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-me.aqiymet)) AS [Toplam Kar Zarar]

FROM  malhereket mh
inner join  mehsul me ON me.id=mh.idmal
WHERE mh.idqaimetipi IN (5,6)
AND mh.tarix1 BETWEEN @ilktarix AND CAST(@sontarix AS DATE)
AND ISNULL(mh.Workperiodid,0) = (CASE WHEN @workperiodid =0 THEN ISNULL(mh.Workperiodid,0) ELSE @workperiodid END)
GROUP BY mh.idmal, me.aqiymet, me.mehsul,me.barkod
order by sum((case when mh.idqaimetipi=6 then -1 else 1 end)* mh.miqdar*((mh.qiymet- mh.endirimmebleg)-me.aqiymet)) desc

end
GO
";
            Execute.Sql(sql);
        }

        public override void Down()
        {
        }
    }
}

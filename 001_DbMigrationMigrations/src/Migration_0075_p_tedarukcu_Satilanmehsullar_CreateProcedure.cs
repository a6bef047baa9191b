/*
 * Replaces p_tedarukcu_Satilanmehsullar, which totals sales minus returns per product in a date
 * range. It ranks products by net sales value and adds each product's supplier name and current
 * stock. Passing 0 as @idtedaukcu includes every supplier; any other value keeps only that
 * supplier's products.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(75)]
    public class Migration_0075_p_tedarukcu_Satilanmehsullar_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Three units sold at net 5 and one returned give miqdar 2 and a net total of 10.
            // Güncel Kalan sums giren minus cixan over all of the product's movements, ignoring
            // the range. Sıra 1 marks the largest net total.
            string storedProcedureSql = @"
IF OBJECT_ID(N'[dbo].[p_tedarukcu_Satilanmehsullar]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[p_tedarukcu_Satilanmehsullar]
END
GO

create PROCEDURE [dbo].[p_tedarukcu_Satilanmehsullar](@ilktarix DATE, @sontarix DATE, @idtedaukcu INT)
AS
BEGIN
	SELECT ROW_NUMBER() OVER (ORDER BY SUM((CASE mh.idqaimetipi WHEN 6 THEN -1 WHEN 5 THEN 1 ELSE 0 END)* mh.miqdar*((mh.qiymet- mh.endirimmebleg))) DESC) AS  [Sıra],
		mh.idmal, me.mehsul, me.barkod,
		SUM((CASE mh.idqaimetipi WHEN 6 THEN -1 WHEN 5 THEN 1 ELSE 0 END)* mh.miqdar) as miqdar,
		SUM((CASE mh.idqaimetipi WHEN 6THEN -1 WHEN 5 THEN 1 ELSE 0 END)* mh.miqdar*(mh.qiymet- mh.endirimmebleg)) AS [Toplam Net Satış Tutarı],
		ISNULL((SELECT SUM(ISNULL(mson.giren,0)-ISNULL(mson.cixan,0)) FROM malhereket mson WHERE mson.idmal=mh.idmal),0) AS [Güncel Kalan],
		ISNULL(cr.cariad,'') AS [Tedaukcu]			
	FROM  malhereket mh
	INNER JOIN mehsul me ON me.id=mh.idmal
	LEFT JOIN cariler cr On cr.id=me.idtedaukcu
	WHERE CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
	AND (@idtedaukcu=0 OR (@idtedaukcu<>0 AND @idtedaukcu=me.idtedaukcu))
	GROUP BY mh.idmal, me.idtedaukcu, cr.cariad, me.mehsul,me.barkod
END
GO
";

            Execute.Sql(storedProcedureSql);
        }

        public override void Down()
        {
        }
    }
}

/*
 * Creates pSatisRapor_en_cok_satan, which ranks products by net sales amount over a time range and
 * returns the first ten.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(67)]
    public class Migration_0067_en_coxsatilan_on_mehsul_analiz_duzelen_CreateProcedure : Migration
    {
        public override void Up()
        {
			// Type 6 rows count negatively, so a product sold for 100 and returned for 30 scores
			// 70. Rows are grouped per product, so one product moved at two cost prices
			// yields a single ranked row.
			string query = @"
IF OBJECT_ID(N'[dbo].[pSatisRapor_en_cok_satan]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRapor_en_cok_satan]
END
GO

CREATE PROCEDURE [dbo].[pSatisRapor_en_cok_satan](@ilktarix DATETIME, @sontarix DATETIME)
AS
BEGIN
	SELECT TOP 10 
		ROW_NUMBER() OVER (ORDER BY SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar*((mh.qiymet- mh.endirimmebleg))) DESC) AS  [Sıra],
		mh.idmal, me.mehsul, me.barkod,
		SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar) as miqdar,
		SUM((CASE WHEN mh.idqaimetipi=6 THEN -1 ELSE 1 END)* mh.miqdar*(mh.qiymet- mh.endirimmebleg)) AS [Toplam Net Satış Tutarı]
				
	FROM  malhereket mh
	INNER JOIN mehsul me ON me.id=mh.idmal
	WHERE mh.idqaimetipi IN (5,6)
		AND mh.saat BETWEEN @ilktarix AND CAST(@sontarix AS DATETIME)
		GROUP BY mh.idmal, me.mehsul,me.barkod
		ORDER BY [Sıra]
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

/*
 * Creates satis_qaytarilan_mehsullar_Raporu, which sums the quantities of type 6 goods movements
 * per product for rows whose saat lies in the range. The total is returned as Expr1.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(68)]
    public class Migration_0068_psatis_qaytarilan_mehsullar_Raporu_duzelen_CreateProcedure : Migration
    {
        public override void Up()
        {
			// Grouping is by name and barcode rather than idmal, so products that share both are
			// summed into one row.
			string query = @"
IF OBJECT_ID(N'[dbo].[satis_qaytarilan_mehsullar_Raporu]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[satis_qaytarilan_mehsullar_Raporu]
END
GO

create  PROCEDURE [dbo].[satis_qaytarilan_mehsullar_Raporu] (@ilktarix DATETIME, @sontarix DATETIME)
AS
BEGIN
	SELECT        dbo.mehsul.mehsul, dbo.mehsul.barkod, SUM(mh.miqdar) AS Expr1
FROM            dbo.malhereket AS mh INNER JOIN
                         dbo.mehsul ON mh.idmal = dbo.mehsul.id
						 						 
	  WHERE mh.idqaimetipi IN (6) AND mh.saat BETWEEN @ilktarix AND CAST(@sontarix AS DATETIME)

	  GROUP BY dbo.mehsul.mehsul, dbo.mehsul.barkod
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

/*
 * Drops and recreates pmehsulqaliq with a narrower result than migration 80: product id, name,
 * purchase and sale price, supplier name, remaining balance, the two balance values and barcode.
 * Unit, category, group, supplier id, the separate in and out sums and the other product fields
 * are no longer returned. Callers that read those columns from this procedure will not find them.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(87)]
    public class Migration_0087_pmehsul_qaliq_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Products whose summed giren minus cixan is zero or negative get 0 for both values.
            // Supplier id stays in the GROUP BY even though it is not selected.
            string query = @"
IF OBJECT_ID(N'[dbo].[pmehsulqaliq]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pmehsulqaliq]
END
GO

create PROCEDURE [dbo].[pmehsulqaliq]
AS
BEGIN
	SELECT        
        me.id AS [Malın ID], 
        me.mehsul AS [Məhsul Adı], 
               me.aqiymet AS [Məhsulun Alış Qiyməti], 
        me.sqiymet AS [Məhsulun Satış Qiyməti], 
        ISNULL(cr.cariad, '') AS [Tədarükçünün Adı], 
       
        SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) AS [Qalan Miqdar], 
        CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.aqiymet) ELSE 0 END) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği], 
        CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.sqiymet) ELSE 0 END) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti], 
        me.barkod 
                      
    FROM            
        mehsul AS me 
       
    LEFT OUTER JOIN
        cariler AS cr ON cr.id = me.idtedaukcu 
    LEFT OUTER JOIN
        malhereket AS mh ON mh.idmal = me.id 
    GROUP BY 
        me.id, 
        me.mehsul, 
                me.aqiymet, 
        me.sqiymet, 
        ISNULL(cr.id, 0), 
        ISNULL(cr.cariad, ''), 
        me.barkod 
       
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

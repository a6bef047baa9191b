/*
 * Installs the pmehsulqaliq stored procedure, which returns one row per product with stock in,
 * stock out and remaining balance summed from its malhereket movement rows. Each row also carries
 * the balance valued at purchase and sale price, plus fields from category, group, unit and
 * supplier. Migration 87 later drops and recreates the same procedure with fewer columns.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(80)]
    public class Migration_0080_pmehsul_qaliq_CreateProcedure : Migration
    {
        public override void Up()
        {
            // CREATE PROCEDURE must open its own batch, so the drop comes first and a GO separates
            // them. The left joins keep products that have no movements, and ISNULL turns their
            // sums into 0. Values are NUMERIC(18,2) and are only computed when the product's
            // balance is above zero. For example, giren 10, cixan 4 and aqiymet 2.50 give a
            // balance of 6 and a purchase value of 15.00, while a balance of -3 gives 0. Expr1
            // counts the joined movement rows, or 1 for a product without any.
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
        ISNULL(mo.olcu, '') AS [Ölçü Vahidi], 
        me.aqiymet AS [Məhsulun Alış Qiyməti], 
        me.sqiymet AS [Məhsulun Satış Qiyməti], 
        ISNULL(cr.id, 0) AS [Tədarükçünün IDsi], 
        ISNULL(cr.cariad, '') AS [Tədarükçünün Adı], 
        SUM(ISNULL(mh.giren, 0)) AS [Girən Miqdar], 
        SUM(ISNULL(mh.cixan, 0)) AS [Çıxan Miqdar], 
        SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) AS [Qalan Miqdar], 
        CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.aqiymet) ELSE 0 END) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği], 
        CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.sqiymet) ELSE 0 END) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti], 
        me.barkod, 
        mehsulkateqroiya.kateqoriyad, 
        COUNT(*) AS [Expr1], 
        mehsulqrub.qrubad, 
        me.edv, 
        me.kod, 
        me.marka, 
        me.model, 
        me.icsay
    FROM            
        mehsul AS me 
    LEFT OUTER JOIN
        mehsulkateqroiya ON me.idkateqoriya = mehsulkateqroiya.id 
    LEFT OUTER JOIN
        mehsulqrub ON me.idqrub = mehsulqrub.id 
    LEFT OUTER JOIN
        mehsulolcu AS mo ON mo.id = me.idolcu 
    LEFT OUTER JOIN
        cariler AS cr ON cr.id = me.idtedaukcu 
    LEFT OUTER JOIN
        malhereket AS mh ON mh.idmal = me.id 
    GROUP BY 
        me.id, 
        me.mehsul, 
        ISNULL(mo.olcu, ''), 
        me.aqiymet, 
        me.sqiymet, 
        ISNULL(cr.id, 0), 
        ISNULL(cr.cariad, ''), 
        me.barkod, 
        mehsulkateqroiya.kateqoriyad, 
        mehsulqrub.qrubad, 
        me.edv, 
        me.kod, 
        me.marka, 
        me.model, 
        me.icsay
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

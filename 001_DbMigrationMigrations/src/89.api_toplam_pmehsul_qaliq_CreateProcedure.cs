/*
 * Installs api_Toplammehsulqaliq, which returns one row with the whole stock valued at purchase
 * and sale price and a count of products. It joins every product to all its movement rows without
 * grouping.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(89)]
    public class Migration_0089_api_toplam_pmehsul_qaliq_CreateProcedure : Migration
    {
        public override void Up()
        {
            // The positive-balance check applies to the grand total, not to each product. The
            // count includes a product when its movement rows' giren, summed, is above their cixan.
            string query = @"
IF OBJECT_ID(N'[dbo].[api_Toplammehsulqaliq]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[api_Toplammehsulqaliq]
END
GO

create PROCEDURE [dbo].[api_Toplammehsulqaliq]
AS
BEGIN
    SET NOCOUNT ON;

    SELECT  
        CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 
            THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.aqiymet) 
            ELSE 0 
        END) AS NUMERIC(18, 2)) AS [alistoplam],
        CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 
            THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.sqiymet) 
            ELSE 0 
        END) AS NUMERIC(18, 2)) AS [satistoplam],
        (SELECT COUNT(*) FROM (SELECT q.idmal FROM malhereket AS q INNER JOIN mehsul AS qm ON qm.id = q.idmal GROUP BY q.idmal
            HAVING SUM(ISNULL(q.giren, 0) - ISNULL(q.cixan, 0)) > 0) AS qaliqli) AS [Cesid say]
    FROM    
        mehsul AS me
    LEFT OUTER JOIN 
        malhereket AS mh ON mh.idmal = me.id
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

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
            // count includes a product when any single movement row has giren above cixan.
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
        COUNT(DISTINCT CASE WHEN ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0) > 0 THEN me.id END) AS [Cesid say]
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

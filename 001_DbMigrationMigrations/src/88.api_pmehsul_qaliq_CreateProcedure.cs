/*
 * Installs Api_pmehsulqaliq, a paged form of the stock balance query. The CTE builds the same
 * per-product rows as pmehsulqaliq and numbers them by product id, and the outer select keeps only
 * the requested page.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(88)]
    public class Migration_0088_api_pmehsul_qaliq_CreateProcedure : Migration
    {
        public override void Up()
        {
            // ROW_NUMBER is applied after GROUP BY, so each product gets one number. Page 3 with
            // size 20 gives an offset of 40 and returns rows 41 to 60. Page 0 or lower, or NULL
            // arguments, return no rows. The semicolon after SET is required because a WITH clause
            // must follow a terminated statement.
            string query = @"
IF OBJECT_ID(N'[dbo].[Api_pmehsulqaliq]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[Api_pmehsulqaliq]
END
GO

create PROCEDURE [dbo].[Api_pmehsulqaliq]
    @PageNumber INT,
    @PageSize INT
AS
BEGIN
    DECLARE @Offset INT;
    SET @Offset = (@PageNumber - 1) * @PageSize;

    WITH CTE AS (
        SELECT        
            me.id AS [Malın ID], 
            me.mehsul AS [Məhsul Adı], 
            me.aqiymet AS [Məhsulun Alış Qiyməti], 
            me.sqiymet AS [Məhsulun Satış Qiyməti], 
            ISNULL(cr.cariad, '') AS [Tədarükçünün Adı], 
            SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) AS [Qalan Miqdar], 
            CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.aqiymet) ELSE 0 END) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Alış Məbləği], 
            CAST((CASE WHEN SUM(ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) > 0 THEN SUM((ISNULL(mh.giren, 0) - ISNULL(mh.cixan, 0)) * me.sqiymet) ELSE 0 END) AS NUMERIC(18, 2)) AS [Qalan Miqdarın Etiket Qiyməti], 
            me.barkod,
            ROW_NUMBER() OVER (ORDER BY me.id) AS RowNum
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
    )
    SELECT * 
    FROM CTE
    WHERE RowNum > @Offset AND RowNum <= (@Offset + @PageSize)
    ORDER BY [Malın ID];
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

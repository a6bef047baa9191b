/*
 * Installs a procedure that counts products whose summed movement quantity (in minus out) is below
 * zero; migration 152 later replaces it with a version that reads the stored qalan column.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(151)]
    public class Migration_151_Add_Procedure_MenfiStokSay : Migration
    {
        public override void Up()
        {
            // The LEFT JOIN keeps products without movements, but their balance is 0 - 0 = 0, so
            // they are never counted.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.sp_MenfiStokSay', N'P') IS NOT NULL
    DROP PROCEDURE dbo.sp_MenfiStokSay;
GO
CREATE PROCEDURE dbo.sp_MenfiStokSay
AS
BEGIN
    SET NOCOUNT ON;

    SELECT COUNT(*) AS MenfiSay
    FROM (
        SELECT m.id
        FROM mehsul AS m
        LEFT JOIN malhereket AS mh ON m.id = mh.idmal
        GROUP BY m.id
        HAVING COALESCE(SUM(mh.giren), 0) - COALESCE(SUM(mh.cixan), 0) < 0
    ) AS x;
END
GO
");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.sp_MenfiStokSay', N'P') IS NOT NULL
    DROP PROCEDURE dbo.sp_MenfiStokSay;
");
        }
    }
}

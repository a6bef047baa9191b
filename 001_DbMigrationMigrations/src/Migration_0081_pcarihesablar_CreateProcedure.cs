/*
 * Replaces pcarihesablar with a procedure that lists each account with id above 1, its group name
 * and a balance of total mexaric minus total medaxil. For example, 500 out and 200 in gives 300.
 * The LEFT JOINs with COALESCE keep accounts that have no group or no movements, and such accounts
 * show a balance of 0.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(81)]
    public class Migration_0081_pcarihesablar_CreateProcedure : Migration
    {
        public override void Up()
        {
            string storedProcedureSql = @"
IF OBJECT_ID(N'[dbo].[pcarihesablar]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pcarihesablar]
END
GO

create PROCEDURE [dbo].[pcarihesablar]
AS
BEGIN
	SELECT c.id AS 'Id', c.cariad AS 'Cari Hesab', c.adsoyad AS 'Ad Soyad', c.tel1 AS 'Tel Nö', cq.qrubad AS 'Qrubu',
           COALESCE(SUM(h.mexaric), 0) - COALESCE(SUM(h.medaxil), 0) AS 'Qalıq Hesab'
    FROM dbo.cariler c
    LEFT JOIN dbo.cariqrublar cq ON c.idqrub = cq.id
    LEFT JOIN dbo.hereketler h ON c.id = h.idcari
    WHERE c.id > 1
    GROUP BY c.id, c.cariad, c.adsoyad, c.tel1, cq.qrubad;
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

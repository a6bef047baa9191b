/*
 * Installs api_tarixce, which lists hereketler rows of the listed movement types for a date range,
 * with their type name, shown amount, invoice id and time.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(90)]
    public class Migration_0090_api_tarixce_CreateProcedure : Migration
    {
        public override void Up()
        {
            // The DATE parameters compare as midnight, so the range runs up to midnight after
            // the end date, keeping movements at any time of day on the end date.
            string query = @"
IF OBJECT_ID(N'[dbo].[api_tarixce]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[api_tarixce]
END
GO

create PROCEDURE [dbo].[api_tarixce](@StartDate DATE, @EndDate DATE)
AS
BEGIN
    SELECT 
        dbo.herekettipler.herekettip AS 'Hereket Tipi',
        dbo.hereketler.gorunenmebleg AS 'Api_Mebleg',
        dbo.hereketler.idqaime AS 'İd Qaime',
        dbo.hereketler.idherekettip AS 'İd Hereket Tipi',
        dbo.hereketler.id AS 'İd',
        dbo.hereketler.saat AS 'Tarix və Saat'
    FROM 
        dbo.hereketler
    INNER JOIN 
        dbo.herekettipler ON dbo.hereketler.idherekettip = dbo.herekettipler.id
    WHERE 
        dbo.hereketler.idherekettip IN (1, 2, 1009, 1010, 1012, 1015, 1016)
        AND dbo.hereketler.saat >= @StartDate AND dbo.hereketler.saat < DATEADD(day, 1, @EndDate)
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

/*
 * Installs Tbkassa, which returns one row per cash desk with a net total for payment type 1 and
 * one for payment type 2. Each is the sum of medaxil minus the sum of mexaric over movements whose
 * tarix1 falls inside the inclusive date range.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(83)]
    public class Migration_0083_Tbkassa_CreateProcedure : Migration
    {
        public override void Up()
        {
            // The inner joins leave out movements that lack a matching payment type or cash desk.
            string query = @"
IF OBJECT_ID(N'[dbo].[Tbkassa]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[Tbkassa]
END
GO

CREATE PROCEDURE Tbkassa
    @StartDate datetime,
    @EndDate datetime
AS
BEGIN
    SELECT
        SUM(CASE WHEN h.idodeme = 1 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 1 THEN h.mexaric ELSE 0 END) AS kassa_nagd,
        SUM(CASE WHEN h.idodeme = 2 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 2 THEN h.mexaric ELSE 0 END) AS kassa_kart,
        k.kassaad
    FROM
        dbo.hereketler AS h
    INNER JOIN
        dbo.odemetipler AS o ON h.idodeme = o.id
    INNER JOIN
        dbo.kassalar AS k ON h.idkassa = k.id
    WHERE
        h.tarix1 >= @StartDate AND h.tarix1 <= @EndDate
    GROUP BY
        k.kassaad;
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

/*
 * Installs a procedure that compares the purchase-price value of positive stock now with its value
 * at the end of yesterday. Balances are summed per product from movement rows, using tarix1
 * against two cut-offs, and priced at aqiymet; the procedure returns both totals plus the
 * percentage change.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(149)]
    public class Migration_149_sp_StokDeyerVsDunen : Migration
    {
        public override void Up()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[sp_StokDeyerVsDunen]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[sp_StokDeyerVsDunen];
");

            // @yesterdayEnd is today's midnight, used as an exclusive bound, so a run at 14:30 counts
            // the whole of the previous day. Rows dated after @now, at or after @yesterdayEnd, or with
            // a null tarix1, are left out of that figure. Negative balances add nothing to either total. The percentage is
            // NULL when yesterday's value is 0, which avoids dividing by zero; a value of 1200
            // today against 1000 yesterday gives 20.00.
            Execute.Sql(@"
CREATE PROCEDURE dbo.sp_StokDeyerVsDunen
AS
BEGIN
    SET NOCOUNT ON;

    DECLARE @now datetime = GETDATE();
    DECLARE @today0 date = CAST(@now AS date);
    DECLARE @yesterdayEnd datetime = CAST(@today0 AS datetime);

    ;WITH Q AS
    (
        SELECT
            mh.idmal,
            GirenNow  = SUM(CASE WHEN mh.tarix1 <= @now THEN ISNULL(mh.giren,0) ELSE 0 END),
            CixanNow  = SUM(CASE WHEN mh.tarix1 <= @now THEN ISNULL(mh.cixan,0) ELSE 0 END),
            GirenY    = SUM(CASE WHEN mh.tarix1 < @yesterdayEnd THEN ISNULL(mh.giren,0) ELSE 0 END),
            CixanY    = SUM(CASE WHEN mh.tarix1 < @yesterdayEnd THEN ISNULL(mh.cixan,0) ELSE 0 END)
        FROM dbo.malhereket mh
        GROUP BY mh.idmal
    ),
    P AS
    (
        SELECT
            m.id,
            aqiymet = CAST(ISNULL(m.aqiymet,0) AS decimal(18,4)),
            QaliqNow = CAST(ISNULL(q.GirenNow,0) - ISNULL(q.CixanNow,0) AS decimal(18,4)),
            QaliqY   = CAST(ISNULL(q.GirenY,0) - ISNULL(q.CixanY,0) AS decimal(18,4))
        FROM dbo.mehsul m
        LEFT JOIN Q q ON q.idmal = m.id
    ),
    S AS
    (
        SELECT
            BugunStokDeyer = CAST(ISNULL(SUM(CASE WHEN QaliqNow > 0 THEN QaliqNow * aqiymet ELSE 0 END),0) AS decimal(18,2)),
            DunenStokDeyer = CAST(ISNULL(SUM(CASE WHEN QaliqY > 0 THEN QaliqY * aqiymet ELSE 0 END),0) AS decimal(18,2))
        FROM P
    )
    SELECT
        BugunStokDeyer,
        DunenStokDeyer,
        DunenQarsilastirmaPct =
            CASE
                WHEN DunenStokDeyer = 0 THEN NULL
                ELSE CAST(((BugunStokDeyer - DunenStokDeyer) / DunenStokDeyer) * 100.0 AS decimal(18,2))
            END
    FROM S;
END
");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[sp_StokDeyerVsDunen]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[sp_StokDeyerVsDunen];
");
        }
    }
}

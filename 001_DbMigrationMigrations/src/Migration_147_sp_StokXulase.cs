/*
 * Installs a stored procedure that values the stock still on hand. For each product it nets all
 * movement rows (in minus out), keeps only products whose balance is above zero, and returns one
 * row: that balance priced at aqiymet, the same balance priced at sqiymet, and the count of such
 * products.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(147)]
    public class Migration_147_sp_StokXulase : Migration
    {
        public override void Up()
        {
            // Dropping first lets Up run again, since CREATE PROCEDURE fails when the name exists.
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[sp_StokXulase]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[sp_StokXulase];
");

            // Example: giren 10, cixan 4 and aqiymet 2.5 give qaliq 6, which adds 15.00; with no
            // positive balances the sums come back 0 and the count 0.
            Execute.Sql(@"
CREATE PROCEDURE [dbo].[sp_StokXulase]
AS
BEGIN
    SET NOCOUNT ON;

    ;WITH Qaliq AS
    (
        SELECT
            mh.idmal,
            SUM(ISNULL(mh.giren, 0)) AS Giren,
            SUM(ISNULL(mh.cixan, 0)) AS Cixan
        FROM dbo.malhereket mh
        GROUP BY mh.idmal
    ),
    Stok AS
    (
        SELECT
            m.id,
            (ISNULL(q.Giren, 0) - ISNULL(q.Cixan, 0)) AS qaliq,
            ISNULL(m.aqiymet, 0) AS aqiymet,
            ISNULL(m.sqiymet, 0) AS sqiymet
        FROM dbo.mehsul m
        LEFT JOIN Qaliq q ON q.idmal = m.id
        WHERE (ISNULL(q.Giren, 0) - ISNULL(q.Cixan, 0)) > 0
    )
    SELECT
        CAST(ISNULL(SUM(s.qaliq * s.aqiymet), 0) AS decimal(18,2)) AS qalan_alis_toplami,
        CAST(ISNULL(SUM(s.qaliq * s.sqiymet), 0) AS decimal(18,2)) AS qalan_satis_toplami,
        ISNULL(COUNT(*), 0) AS cesid_sayi
    FROM Stok s;
END
");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[sp_StokXulase]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[sp_StokXulase];
");
        }
    }
}

/*
 * Installs a procedure that returns one count: products with inbound quantity from idqaimetipi 1
 * or 13 and no outbound quantity at all.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(148)]
    public class Migration_148_sp_OluStokSayisi : Migration
    {
        public override void Up()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[sp_OluStokSayisi]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[sp_OluStokSayisi];
");

            // Inbound rows of other idqaimetipi values are ignored, so a product received only
            // through them is not counted; products with no movement rows never reach the CTE.
            Execute.Sql(@"
CREATE PROCEDURE [dbo].[sp_OluStokSayisi]
AS
BEGIN
    SET NOCOUNT ON;

    ;WITH x AS
    (
        SELECT
            mh.idmal,
            GirisToplam = SUM(CASE WHEN mh.idqaimetipi IN (1,13) THEN ISNULL(mh.giren,0) ELSE 0 END),
            CixisToplam = SUM(ISNULL(mh.cixan,0))
        FROM dbo.malhereket mh
        GROUP BY mh.idmal
    )
    SELECT
        OluStokSayisi = COUNT(1)
    FROM x
    WHERE x.GirisToplam > 0
      AND x.CixisToplam = 0;
END
");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[sp_OluStokSayisi]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[sp_OluStokSayisi];
");
        }
    }
}

/*
 * Creates the stored procedure usp_MehsulQaliq_Listele, which returns one row per product with its
 * stock balance, movement quantities by type, and cost and profit figures built from malhereket.
 * Parameters filter by date range, category, group and supplier. Up drops any existing copy and
 * creates the procedure through EXEC, so CREATE starts its own batch. Down drops the procedure.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(140)]
    public class Migration_140_usp_MehsulQaliqListele_CreateProcedure : Migration
    {
        /// <summary>
        /// The Agg CTE groups per product and joins lookups with LEFT JOIN, so products without a
        /// unit, category, group, supplier or movements are still listed. A NULL filter parameter
        /// disables that filter. Movements are date-limited inside the JOIN, so products with no
        /// movements in the range get zero sums. If either date is NULL, the date limit is skipped
        /// entirely.
        /// </summary>
        public override void Up()
        {
            // Average purchase cost is AlisNetTutar divided by AlisNetQty. NULLIF and ISNULL make
            // it 0 when the net purchase quantity is zero, so no division-by-zero error occurs.
            // Example: buy 10 at 5 (type 1), return 2 at 5 (type 2) gives 40 over 8, an average of
            // 5. Sell 6 at a discounted price of 8 (type 5) gives SatisTutar 48 and SatisNetQty 6,
            // so BrutMenfeet is 48 − 5×6 = 18. giris is 10 and cixis is 8, so qaliq is 2 and
            // QalanAlisMaliyeti is 5×2 = 10.
            string sql = @"
IF OBJECT_ID(N'[dbo].[usp_MehsulQaliq_Listele]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[usp_MehsulQaliq_Listele];

EXEC('
CREATE PROCEDURE dbo.usp_MehsulQaliq_Listele
    @BasTarix     DATE = NULL,
    @SonTarix     DATE = NULL,
    @IdKateqoriya INT  = NULL,
    @IdQrup       INT  = NULL,
    @IdTedaukcu   INT  = NULL
AS
BEGIN
    SET NOCOUNT ON;

    ;WITH Agg AS (
        SELECT
            m.id, m.mehsul, m.kod, m.barkod, m.aqiymet, m.sqiymet, m.edv, m.marka, m.model,
            mo.olcu, k.kateqoriyad, q.qrubad, c.cariad, m.aktiv, m.icsay, m.sqiymet2,

            COALESCE(SUM(h.giren),0) AS giris,
            COALESCE(SUM(h.cixan),0) AS cixis,
            SUM(CASE WHEN h.idqaimetipi=1  THEN COALESCE(h.giren,0) ELSE 0 END) AS [Alis olunub],
            SUM(CASE WHEN h.idqaimetipi=2  THEN COALESCE(h.cixan,0) ELSE 0 END) AS [Alinan qaytarilib],
            SUM(CASE WHEN h.idqaimetipi=5  THEN COALESCE(h.cixan,0) ELSE 0 END) AS [Satis olunub],
            SUM(CASE WHEN h.idqaimetipi=6  THEN COALESCE(h.giren,0) ELSE 0 END) AS [Satis qaytarilib],
            SUM(CASE WHEN h.idqaimetipi=13 THEN COALESCE(h.giren,0) ELSE 0 END) AS [Qaimesiz giris],
            SUM(CASE WHEN h.idqaimetipi=14 THEN COALESCE(h.cixan,0) ELSE 0 END) AS [Qaimesiz cixis],

            SUM(CASE WHEN h.idqaimetipi=1 THEN COALESCE(h.giren,0)*COALESCE(h.girenqiymet,0)
                     WHEN h.idqaimetipi=2 THEN -COALESCE(h.cixan,0)*COALESCE(h.girenqiymet,0)
                     ELSE 0 END) AS AlisNetTutar,
            SUM(CASE WHEN h.idqaimetipi=5 THEN COALESCE(h.cixan,0)*COALESCE(h.endrimsonracixanqiymet,0)
                     WHEN h.idqaimetipi=6 THEN -COALESCE(h.giren,0)*COALESCE(h.endrimsonracixanqiymet,0)
                     ELSE 0 END) AS SatisTutar,

            SUM(CASE WHEN h.idqaimetipi=1 THEN COALESCE(h.giren,0)
                     WHEN h.idqaimetipi=2 THEN -COALESCE(h.cixan,0)
                     ELSE 0 END) AS AlisNetQty,
            SUM(CASE WHEN h.idqaimetipi=5 THEN COALESCE(h.cixan,0)
                     WHEN h.idqaimetipi=6 THEN -COALESCE(h.giren,0)
                     ELSE 0 END) AS SatisNetQty,

            (SELECT TOP 1 h2.girenqiymet FROM malhereket h2
              WHERE h2.idmal = m.id AND h2.idqaimetipi=1 AND h2.girenqiymet IS NOT NULL
                AND ( (@BasTarix IS NULL OR @SonTarix IS NULL)
                      OR (h2.tarix1 >= @BasTarix AND h2.tarix1 < DATEADD(DAY,1,@SonTarix)) )
              ORDER BY h2.tarix1 DESC, h2.id DESC) AS SonAlisQiymeti,
            (SELECT TOP 1 h3.endrimsonracixanqiymet FROM malhereket h3
              WHERE h3.idmal = m.id AND h3.idqaimetipi=5 AND h3.endrimsonracixanqiymet IS NOT NULL
                AND ( (@BasTarix IS NULL OR @SonTarix IS NULL)
                      OR (h3.tarix1 >= @BasTarix AND h3.tarix1 < DATEADD(DAY,1,@SonTarix)) )
              ORDER BY h3.tarix1 DESC, h3.id DESC) AS SonSatisQiymeti
        FROM mehsul m
        LEFT JOIN cariler          c  ON m.idtedaukcu   = c.id
        LEFT JOIN mehsulolcu       mo ON m.idolcu       = mo.id
        LEFT JOIN mehsulqrub       q  ON m.idqrub       = q.id
        LEFT JOIN mehsulkateqroiya k  ON m.idkateqoriya = k.id
        LEFT JOIN malhereket       h  ON m.id = h.idmal
             AND ( (@BasTarix IS NULL OR @SonTarix IS NULL)
                   OR (h.tarix1 >= @BasTarix AND h.tarix1 < DATEADD(DAY,1,@SonTarix)) )
        WHERE
            (@IdKateqoriya IS NULL OR m.idkateqoriya = @IdKateqoriya)
            AND (@IdQrup     IS NULL OR m.idqrub      = @IdQrup)
            AND (@IdTedaukcu IS NULL OR m.idtedaukcu  = @IdTedaukcu)
        GROUP BY
            m.id, m.mehsul, m.kod, m.barkod, m.aqiymet, m.sqiymet, m.edv, m.marka, m.model,
            mo.olcu, k.kateqoriyad, q.qrubad, c.cariad, m.aktiv, m.icsay, m.sqiymet2
    )
    SELECT
        id, mehsul,
        (giris - cixis) AS qaliq,
        kod, barkod, aqiymet, sqiymet, edv, marka, model,
        olcu, kateqoriyad, qrubad, cariad, aktiv,
        giris, cixis,
        [Alis olunub], [Alinan qaytarilib], [Satis olunub], [Satis qaytarilib], [Qaimesiz giris], [Qaimesiz cixis],
        AlisNetTutar AS AlisMaliyeti,
        SatisTutar   AS SatisGeliri,

        SonAlisQiymeti,
        SonSatisQiymeti,

        (SatisTutar - (ISNULL(AlisNetTutar / NULLIF(AlisNetQty,0), 0) * SatisNetQty)) AS BrutMenfeet,

        (ISNULL(AlisNetTutar / NULLIF(AlisNetQty,0), 0) * (giris - cixis)) AS QalanAlisMaliyeti,

        icsay, sqiymet2
    FROM Agg;
END
');
";
            // The drop and the EXEC-wrapped create are sent together in one Execute.Sql call.
            Execute.Sql(sql);
        }

        /// <summary>
        /// Rolling back removes the procedure entirely; no previous definition is recreated.
        /// </summary>
        public override void Down()
        {
            Execute.Sql(
                @"
IF OBJECT_ID(N'[dbo].[usp_MehsulQaliq_Listele]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[usp_MehsulQaliq_Listele];
"
            );
        }
    }
}

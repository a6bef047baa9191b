/*
 * Creates the stored procedure cari_umumi_hesabat_pprocedur, which lists every customer in cariler
 * with its group name and totals from hereketler, optionally limited to a date range. Up drops any
 * existing copy first, so it can run again safely. The CREATE is wrapped in EXEC because CREATE
 * PROCEDURE must be the first statement in its batch. Down drops the procedure.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(139)]
    public class Migration_139_cari_umumi_hesabat_CreateProcedure : Migration
    {
        public override void Up()
        {
            // The date filter sits in the JOIN condition rather than in WHERE, so customers with
            // no movements in the range still appear, with zero totals. If either date is NULL,
            // all movements are counted. The end date is inclusive through the whole day because
            // of the less-than test against SonTarix plus one day. qaliq is the sum of mexaric
            // minus the sum of medaxil, so 500 and 200 give 300. HAVING removes ids 0 and 1. Any
            // single quote added to the body must be doubled, because the body is inside EXEC.
            string sql = @"
IF OBJECT_ID(N'[dbo].[cari_umumi_hesabat_pprocedur]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[cari_umumi_hesabat_pprocedur];

EXEC('
CREATE PROCEDURE dbo.cari_umumi_hesabat_pprocedur
    @BasTarix DATETIME = NULL,
    @SonTarix DATETIME = NULL
AS
BEGIN
    SET NOCOUNT ON;

    SELECT
        c.id,
        c.idqrub,
        c.kodu,
        c.cariad,
        c.adsoyad,
        c.firma,
        c.tel1,
        c.tel2,
        c.email1,
        c.email2,
        c.unvan,
        c.qeydler,
        COALESCE(SUM(h.mexaric), 0) - COALESCE(SUM(h.medaxil), 0) AS qaliq,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1 THEN h.medaxil ELSE 0 END), 0) AS alis_olunub,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1015 THEN h.mexaric ELSE 0 END), 0) AS Alinan_qaytarilib,
        COALESCE(SUM(CASE WHEN h.idherekettip = 2 THEN h.mexaric ELSE 0 END), 0) AS satis_olunub,
        COALESCE(SUM(CASE WHEN h.idherekettip IN (3,1009) THEN h.medaxil ELSE 0 END), 0) AS Odenis_alinib,
        COALESCE(SUM(CASE WHEN h.idherekettip IN (4,1010) THEN h.mexaric ELSE 0 END), 0) AS Odenis_olunub,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1013 THEN h.mexaric ELSE 0 END), 0) AS Evvelden_Borcludur,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1014 THEN h.medaxil ELSE 0 END), 0) AS Evvelden_Alacagi_Var,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1016 THEN h.medaxil ELSE 0 END), 0) AS Satilan_Qaytarilib,
        q.qrubad
    FROM dbo.cariler AS c
    LEFT JOIN dbo.cariqrublar AS q
        ON c.idqrub = q.id
    LEFT JOIN dbo.hereketler AS h
        ON c.id = h.idcari
       AND (
            (@BasTarix IS NULL OR @SonTarix IS NULL)
            OR (h.tarix1 >= @BasTarix AND h.tarix1 < DATEADD(DAY, 1, @SonTarix))
       )
    GROUP BY
        c.id, c.idqrub, c.kodu, c.cariad, c.adsoyad, c.firma, c.tel1, c.tel2,
        c.email1, c.email2, c.unvan, c.qeydler, q.qrubad
    HAVING c.id > 1;
END
');
";
            // The drop and the EXEC-wrapped create run together as a single batch.
            Execute.Sql(sql);
        }

        /// <summary>
        /// Down only drops the procedure and does not restore any earlier definition.
        /// </summary>
        public override void Down()
        {
            Execute.Sql(
                @"
IF OBJECT_ID(N'[dbo].[cari_umumi_hesabat_pprocedur]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[cari_umumi_hesabat_pprocedur];
"
            );
        }
    }
}

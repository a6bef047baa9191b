/*
 * Replaces the cari_umumi_hesabat_pprocedur stored procedure with one that lists every customer
 * whose id is above 1. Each row carries the customer's group name, a balance and sums of its
 * movements by type, and an optional date range can limit the movements. Up drops any existing
 * procedure and recreates it, and Down only drops it.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(163)]
public class Migration_163_cari_umumi_hesabat_balance_logic : Migration
{
    public override void Up()
    {
        // CREATE PROCEDURE must start its own batch, so it runs through EXEC after the conditional
        // DROP, and every quote inside that string is doubled, as in N''Umumi''.
        const string procSql = """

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
        COALESCE(SUM(CASE WHEN h.id IS NULL THEN 0 ELSE h.mexaric - h.medaxil END), 0) AS qaliq,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1 THEN h.medaxil ELSE 0 END), 0) AS alis_olunub,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1015 THEN h.mexaric ELSE 0 END), 0) AS Alinan_qaytarilib,
        COALESCE(SUM(CASE WHEN h.idherekettip = 2 THEN h.mexaric ELSE 0 END), 0) AS satis_olunub,
        COALESCE(SUM(CASE WHEN h.idherekettip IN (3, 1009) THEN h.medaxil ELSE 0 END), 0) AS Odenis_alinib,
        COALESCE(SUM(CASE WHEN h.idherekettip IN (4, 1010) THEN h.mexaric ELSE 0 END), 0) AS Odenis_olunub,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1013 THEN h.mexaric ELSE 0 END), 0) AS Evvelden_Borcludur,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1014 THEN h.medaxil ELSE 0 END), 0) AS Evvelden_Alacagi_Var,
        COALESCE(SUM(CASE WHEN h.idherekettip = 1016 THEN h.medaxil ELSE 0 END), 0) AS Satilan_Qaytarilib,
        COALESCE(q.qrubad, N''Umumi'') AS qrubad
    FROM dbo.cariler AS c
    LEFT JOIN dbo.cariqrublar AS q
        ON q.id = c.idqrub
    LEFT JOIN dbo.hereketler AS h
        ON h.idcari = c.id
       AND (@BasTarix IS NULL OR h.tarix1 >= @BasTarix)
       AND (@SonTarix IS NULL OR h.tarix1 < DATEADD(DAY, 1, CONVERT(date, @SonTarix)))
    WHERE c.id > 1
    GROUP BY
        c.id, c.idqrub, c.kodu, c.cariad, c.adsoyad, c.firma, c.tel1, c.tel2,
        c.email1, c.email2, c.unvan, c.qeydler, q.qrubad
    ORDER BY COALESCE(c.cariad, c.firma, c.adsoyad, c.kodu);
END
');

""";

        Execute.Sql(procSql);
    }

    public override void Down()
    {
        // The existence check lets Down run without error even when the procedure is already gone.
        const string dropSql = """

IF OBJECT_ID(N'[dbo].[cari_umumi_hesabat_pprocedur]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[cari_umumi_hesabat_pprocedur];

""";

        Execute.Sql(dropSql);
    }
}

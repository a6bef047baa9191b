/*
 * Recreates pSatisRaporu_Aylikq_hesabat so that it returns one row per month for every year with
 * any sale or return. Each row holds net sales, profit, sales total and returns total for that
 * month. Months come from Months_Aze and are paired with every distinct year, because the year
 * join compares the year with itself and always holds. Months without movements still appear, with
 * zeros from ISNULL. Rows run newest year first.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(79)]
    public class Migration_0079_pqaimeler_ayliq_hesabat_yeni_CreateProcedure : Migration
    {
        public override void Up()
        {
            // A month with a sale of 2 × (10 − 1) = 18 and a return of 1 × 9 gives satis_toplam
            // 18, qaytarma_toplam 9 and Yekun_Satis 9. Totals land on the month whose maz.code
            // equals MONTH(tarix1).
            string storedProcedureSql = @"
IF OBJECT_ID(N'[dbo].[pSatisRaporu_Aylikq_hesabat]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pSatisRaporu_Aylikq_hesabat]
END
GO

create PROCEDURE [dbo].[pSatisRaporu_Aylikq_hesabat]
AS
BEGIN
	SELECT 
        sty.yil,
        maz.name,
        ISNULL(std.[Yekun_Satis], 0) AS Yekun_Satis,
        ISNULL(std.[Menfeet], 0) AS Menfeet,
        ISNULL(std_satis_toplam, 0) AS satis_toplam,
        ISNULL(std_qaytarma_toplam, 0) AS qaytarma_toplam
    FROM 
        Months_Aze maz
    INNER JOIN (
        SELECT 
            DISTINCT YEAR(tarix1) AS yil 
        FROM  
            malhereket 
        WHERE 
            idqaimetipi IN (5, 6)
    ) sty ON sty.yil = sty.yil
    LEFT JOIN (
        SELECT  
            YEAR(mh.tarix1) AS YIL,
            MONTH(mh.tarix1) AS AY,
            SUM(ISNULL((CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (CASE WHEN mh.idqaimetipi IN (5, 6) THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg)) ELSE 0 END), 0)) AS Yekun_Satis,
            SUM(ISNULL((CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (CASE WHEN mh.idqaimetipi IN (5, 6) THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) ELSE 0 END), 0)) AS Menfeet,
            SUM(CASE WHEN mh.idqaimetipi = 5 THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg)) ELSE 0 END) AS std_satis_toplam,
            SUM(CASE WHEN mh.idqaimetipi = 6 THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg)) ELSE 0 END) AS std_qaytarma_toplam
        FROM  
            malhereket mh
        INNER JOIN  
            mehsul me ON me.id = mh.idmal
        WHERE 
            mh.idqaimetipi IN (5, 6) 
        GROUP BY 
            YEAR(mh.tarix1),
            MONTH(mh.tarix1)
    ) std ON std.YIL = sty.yil AND std.AY = maz.code
    ORDER BY 
        sty.yil DESC, maz.code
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

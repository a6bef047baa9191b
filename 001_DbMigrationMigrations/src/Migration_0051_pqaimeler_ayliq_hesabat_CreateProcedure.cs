/*
 * Creates pSatisRaporu_Aylikq_hesabat with the same monthly sales, profit and returns report as
 * the version-79 migration, except that it lists years in ascending order.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// FluentMigrator orders by this number, not by file or class name. On a normal upgrade this
    /// runs just before version 79, whose script drops and recreates the same procedure and so
    /// replaces it.
    /// </summary>
    [Migration(78)]
    public class Migration_0051_pqaimeler_ayliq_hesabat_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Each year from sty meets every Months_Aze row because its join always holds. The
            // LEFT JOIN then fills in matching totals, and ISNULL turns missing ones into 0, so
            // every month of each year is listed.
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
    sty.yil, maz.code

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

/*
 * Creates the stored procedure pmenfeet_cari_lifo, which takes one cariler id and groups its
 * malhereket rows by year and month. For each month it returns net sales, cost, profit and profit
 * percentage, with the month name taken from Months_Aze by matching MONTH(tarix1). Type 5 rows
 * count positively, type 6 rows count negatively, and all other types contribute zero. Up drops
 * any existing copy before creating the procedure, and Down drops it.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Yeni pmenfeet_cari_lifo SP əlavə edilir.
    /// </summary>
    [Migration(124)]
    public class Migration_124_UpdateCariler_menfeetlifo : Migration
    {
        public override void Up()
        {
            // Net unit price is qiymet minus endirimmebleg, cost is menfetqiymet, and profit is
            // their difference times miqdar. Example: a type 5 row with miqdar 2, qiymet 10,
            // endirimmebleg 1 and menfetqiymet 6 gives Satis 18, Maya 12 and Kar 6. KarFaizi is
            // then 6 / 12 * 100 = 50.00. KarFaizi is set to 0 whenever the month's cost sum is 0,
            // which avoids a division by zero.
            string sql = @"
IF OBJECT_ID('[dbo].[pmenfeet_cari_lifo]', 'P') IS NOT NULL
    DROP PROCEDURE [dbo].[pmenfeet_cari_lifo];
GO

CREATE PROCEDURE [dbo].[pmenfeet_cari_lifo]
(
    @idcari INT
)
AS
BEGIN
   SELECT
        c.id AS [idcari],
        c.cariad AS [AdSoyad],
        c.tel1 AS [Tel],
        YEAR(mh.tarix1) AS [Il],
        ma.[name] AS [Ay],
        SUM(
          CASE 
            WHEN mh.idqaimetipi = 5 THEN mh.miqdar * (mh.qiymet - mh.endirimmebleg)
            WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * (mh.qiymet - mh.endirimmebleg)
            ELSE 0
          END
        ) AS [Satis],
        SUM(
          CASE 
            WHEN mh.idqaimetipi = 5 THEN mh.miqdar * mh.menfetqiymet
            WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * mh.menfetqiymet
            ELSE 0
          END
        ) AS [Maya],
        SUM(
          CASE 
            WHEN mh.idqaimetipi = 5 THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet)
            WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet)
            ELSE 0
          END
        ) AS [Kar],
        CASE 
            WHEN SUM(
                CASE 
                    WHEN mh.idqaimetipi = 5 THEN mh.miqdar * mh.menfetqiymet
                    WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * mh.menfetqiymet
                    ELSE 0
                END
            ) = 0 THEN 0
            ELSE ROUND(
                SUM(
                  CASE 
                    WHEN mh.idqaimetipi = 5 THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet)
                    WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet)
                    ELSE 0
                  END
                ) 
                /
                SUM(
                  CASE 
                    WHEN mh.idqaimetipi = 5 THEN mh.miqdar * mh.menfetqiymet
                    WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * mh.menfetqiymet
                    ELSE 0
                  END
                ) * 100, 2
            )
        END AS [KarFaizi]
    FROM malhereket mh
    INNER JOIN Months_Aze ma ON ma.code = MONTH(mh.tarix1)
    INNER JOIN cariler c ON c.id = mh.idcari
    WHERE mh.idcari = @idcari
    GROUP BY
        c.id,
        c.cariad,
        c.tel1,
        YEAR(mh.tarix1),
        MONTH(mh.tarix1),
        ma.[name]
    ORDER BY 
        YEAR(mh.tarix1),
        MONTH(mh.tarix1);
END;
GO
";
            // Months without matching malhereket rows are absent from the result, because the
            // inner joins and the grouping emit only year-month groups that actually exist.
            Execute.Sql(sql);
        }

        public override void Down()
        {
            string sql = @"
IF OBJECT_ID('[dbo].[pmenfeet_cari_lifo]', 'P') IS NOT NULL
    DROP PROCEDURE [dbo].[pmenfeet_cari_lifo];
GO
";
            Execute.Sql(sql);
        }
    }
}

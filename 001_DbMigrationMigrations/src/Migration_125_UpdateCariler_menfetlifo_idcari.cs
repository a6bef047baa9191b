/*
 * Creates the stored procedure pmenfeet_lifo_idcari, which lists every type 5 or type 6 malhereket
 * row for one cariler id within a date range, newest id first. Each row is joined to its product
 * and customer names. It carries incoming and outgoing quantities, prices and amounts split by
 * type, plus cost, unit profit, total profit and a profit ratio. Down drops the procedure.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Yeni pmenfeet_lifo_idcari SP əlavə edilir.
    /// </summary>
    [Migration(125)]
    public class Migration_125_UpdateCariler_menfetlifo_idcari : Migration
    {
        public override void Up()
        {
            // Type 6 rows fill the Giren columns and type 5 rows fill the Cixan columns; the cost
            // and profit columns are multiplied by -1 for type 6. Example: a type 5 row with
            // miqdar 3, net price 8 and menfetqiymet 5 gives Cixan Tutar 24, Satis Oncesi Alis
            // Tutar 15 and Kar-Zarar 9. Kar Zarar Yuzde is 0.6, a fraction rather than a
            // percentage, and a zero menfetqiymet gives 0. Casting tarix1 to DATE makes the range
            // inclusive of the whole @sontarix day.
            string sql = @"
IF OBJECT_ID('[dbo].[pmenfeet_lifo_idcari]', 'P') IS NOT NULL
    DROP PROCEDURE [dbo].[pmenfeet_lifo_idcari];

Go

CREATE PROCEDURE [dbo].[pmenfeet_lifo_idcari]
    @ilktarix DATE,
    @sontarix DATE,
    @idcari INT
AS
BEGIN
	SELECT  mh.tarix1,
        mh.idmal,
        mh.idqaimetipi,
        (mh.qiymet - mh.endirimmebleg) AS [Net Qiymet],
        (CASE mh.idqaimetipi WHEN 6 THEN mh.miqdar ELSE 0 END) AS [Giren],
        (CASE mh.idqaimetipi WHEN 5 THEN mh.miqdar ELSE 0 END) AS [Cixan],
        (CASE mh.idqaimetipi WHEN 6 THEN -mh.miqdar WHEN 5 THEN mh.miqdar ELSE 0 END) AS [Giren-Cixan],
        (CASE mh.idqaimetipi WHEN 6 THEN (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Giren Qiymet],
        (CASE mh.idqaimetipi WHEN 5 THEN (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Cixan Qiymet],
        (CASE mh.idqaimetipi WHEN 6 THEN mh.miqdar * (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Giren Tutar],
        (CASE mh.idqaimetipi WHEN 5 THEN mh.miqdar * (mh.qiymet - mh.endirimmebleg) ELSE 0 END) AS [Cixan Tutar],
        (CASE WHEN mh.idqaimetipi IN (5,6) THEN mh.menfetqiymet ELSE 0 END) AS [Satis Oncesi Alis Qiymet],
        (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * mh.miqdar * (CASE WHEN mh.idqaimetipi IN (5,6) THEN mh.menfetqiymet ELSE 0 END) AS [Satis Oncesi Alis Tutar],
        (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (CASE WHEN mh.idqaimetipi IN (5,6) THEN ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) ELSE 0 END) AS [Birim Kar-Zarar],
        (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (CASE WHEN mh.idqaimetipi IN (5,6) THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) ELSE 0 END) AS [Kar-Zarar],
        (CASE WHEN mh.idqaimetipi IN (5,6) THEN (CASE WHEN mh.menfetqiymet = 0 THEN 0 ELSE (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) / mh.menfetqiymet) END) ELSE 0 END) AS [Kar Zarar Yuzde],
        ISNULL(mh.Workperiodid, 0) AS Vardiya,
        me.mehsul,
        me.barkod,
        car.cariad,
        (CASE mh.idqaimetipi WHEN 6 THEN -mh.miqdar WHEN 5 THEN mh.miqdar ELSE 0 END) * (mh.qiymet - mh.endirimmebleg) AS [Satış Toplam]
FROM malhereket mh
INNER JOIN mehsul me ON me.id = mh.idmal
INNER JOIN cariler car ON car.id = mh.idcari
WHERE mh.idqaimetipi IN (5,6)
  AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
  AND mh.idcari = @idcari
ORDER BY mh.id DESC
END;
";
            Execute.Sql(sql);
        }

        public override void Down()
        {
            string sql = @"
IF OBJECT_ID('[dbo].[pmenfeet_lifo_idcari]', 'P') IS NOT NULL
    DROP PROCEDURE [dbo].[pmenfeet_lifo_idcari];
";
            Execute.Sql(sql);
        }
    }
}

/*
 * Installs P_Apialislar, which lists single malhereket movement rows of invoice types 1 and 2
 * between two dates. Each row has product name, barcode and code, supplier, invoice type name and
 * a line total of miqdar times endrimsonracixanqiymet.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(86)]
    public class Migration_0086_api_alis_hesabat_CreateProcedure : Migration
    {
        public override void Up()
        {
            // Because mh.id is in the GROUP BY, every movement stays its own group and nothing is
            // merged. The inner join drops movements that have no product row, while a missing
            // supplier or type only leaves those columns NULL. A quantity of 3 at 4.50 totals
            // 13.50.
            string query = @"
IF OBJECT_ID(N'[dbo].[P_Apialislar]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[P_Apialislar]
END
GO

CREATE PROCEDURE P_Apialislar
    @startDate DATE,
    @endDate DATE
AS
BEGIN
    SELECT
        m.mehsul AS ""Api Mehsul"",
        mh.tarix1 AS ""Api Tarix"",
        mh.miqdar AS ""Api Miqdar"",
        mh.idqaimetipi AS ""Api İdqaimetipi"",
        m.barkod AS ""Api Barkod"",
        mh.endrimsonracixanqiymet AS ""Api Qiymət"",
        c.cariad AS ""Api Tədarükcü"",
        ISNULL(mh.id, '') AS ""Id"",
        qt.qaimetipi AS ""Api Qaimə Tipi"",
        ISNULL(m.kod, '') AS ""Api Kod"",
        mh.miqdar * mh.endrimsonracixanqiymet AS ""Api Toplam Məbləğ""
    FROM
        dbo.malhereket mh
    INNER JOIN dbo.mehsul m ON mh.idmal = m.id
    LEFT OUTER JOIN dbo.cariler c ON mh.idcari = c.id
    LEFT OUTER JOIN dbo.Qaimetipler qt ON mh.idqaimetipi = qt.id
    WHERE
        mh.idqaimetipi IN (1, 2)
        AND CAST(mh.tarix1 AS DATE) BETWEEN @startDate AND @endDate
    GROUP BY
        m.mehsul,
        mh.tarix1,
        mh.miqdar,
        mh.idqaimetipi,
        m.barkod,
        mh.endrimsonracixanqiymet,
        c.cariad,
        mh.id,
        qt.qaimetipi,
        ISNULL(m.kod, ''),
        mh.miqdar * mh.endrimsonracixanqiymet;
END
GO
";
            Execute.Sql(query);
        }

        public override void Down()
        {
        }
    }
}

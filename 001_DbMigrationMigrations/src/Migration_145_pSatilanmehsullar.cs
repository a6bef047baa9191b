/*
 * Creates the stored procedure pSatilanmehsullar, which ranks products by net sales between two
 * datetimes using movement types 5 and 6 from malhereket. Type 6 lines count negatively. Down
 * drops the procedure.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(145)]
    public class Migration_145_pSatilanmehsullar : Migration
    {
        public override void Up()
        {
            // Each line's net value is miqdar × (qiymet − endirimmebleg), with the sign flipped
            // for type 6. Example: 3 sold at 10 with a discount of 1 gives 27, and 1 returned
            // gives −9, so the total is 18 and Miqdar is 2. BETWEEN includes both bounds of saat.
            // ROW_NUMBER gives distinct ranks even for equal totals. SatilanFiyat is a plain
            // average over the lines, including returns.
            var sql = @"
IF OBJECT_ID(N'[dbo].[pSatilanmehsullar]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[pSatilanmehsullar]
GO

CREATE PROCEDURE [dbo].[pSatilanmehsullar]
(
    @ilktarix DATETIME, 
    @sontarix DATETIME
)
AS
BEGIN
    SELECT 
        ROW_NUMBER() OVER (
            ORDER BY 
                SUM(
                    (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) *
                    mh.miqdar *
                    (mh.qiymet - mh.endirimmebleg)
                ) DESC
        ) AS [Sıra],

        mh.idmal,
        me.mehsul,
        me.barkod,

        -- ★ Satılan Fiyat (Ortalama Net qiymət)
        AVG(mh.qiymet - mh.endirimmebleg) AS SatilanFiyat,

        -- ★ Toplam miqdar (qaytarılan çıxılır)
        SUM(
            (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) *
            mh.miqdar
        ) AS Miqdar,

        -- ★ Toplam Net Satış
        SUM(
            (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) *
            mh.miqdar *
            (mh.qiymet - mh.endirimmebleg)
        ) AS [Toplam Net Satış Tutarı]

    FROM malhereket mh
    INNER JOIN mehsul me ON me.id = mh.idmal

    WHERE 
        mh.idqaimetipi IN (5, 6)
        AND mh.saat BETWEEN @ilktarix AND @sontarix

    GROUP BY 
        mh.idmal,
        me.mehsul,
        me.barkod;
END
GO
";
            Execute.Sql(sql);
        }

        public override void Down()
        {
            // The drop is guarded, so Down succeeds even when the procedure is absent.
            Execute.Sql("IF OBJECT_ID(N'[dbo].[pSatilanmehsullar]', N'P') IS NOT NULL DROP PROCEDURE [dbo].[pSatilanmehsullar]");
        }
    }
}

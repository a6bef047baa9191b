/*
 * Replaces pSatilanmehsullar with a version that leaves out products whose net quantity in the
 * range is zero. The drop and the create are issued as separate Execute.Sql calls, so CREATE
 * PROCEDURE begins its own batch. Down drops this version and recreates the earlier definition,
 * which has no HAVING filter.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(146)]
    public class Migration_146_pSatilanmehsullar : Migration
    {
        public override void Up()
        {
            // Dropping first keeps the following CREATE from failing when the procedure already
            // exists.
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[pSatilanmehsullar]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[pSatilanmehsullar];
");

// HAVING keeps only groups whose signed quantity is nonzero. Selling 2 at 10 and returning 2 at 9
// gives Miqdar 0, so that product is dropped even though its net total is 2. ROW_NUMBER is
// evaluated after HAVING, so the ranks stay contiguous across the rows that remain.
Execute.Sql(@"
CREATE PROCEDURE [dbo].[pSatilanmehsullar]
(
    @ilktarix DATETIME,
    @sontarix DATETIME
)
AS
BEGIN
    SET NOCOUNT ON;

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

        -- Satılan Fiyat (Ortalama Net qiymət)
        AVG(mh.qiymet - mh.endirimmebleg) AS SatilanFiyat,

        -- Toplam miqdar (qaytarılan çıxılır)
        SUM(
            (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) *
            mh.miqdar
        ) AS Miqdar,

        -- Toplam Net Satış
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
        me.barkod
    HAVING
        SUM(
            (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) *
            mh.miqdar
        ) <> 0;
END
");
        }

        /// <summary>
        /// Down must drop the current procedure before recreating the older one; otherwise the
        /// CREATE would fail because the name is already taken.
        /// </summary>
        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[pSatilanmehsullar]', N'P') IS NOT NULL
    DROP PROCEDURE [dbo].[pSatilanmehsullar];
");

// This body matches the one created by migration 145 plus SET NOCOUNT ON, so rolling back restores
// ranking over every sold product, including those with zero net quantity.
Execute.Sql(@"
CREATE PROCEDURE [dbo].[pSatilanmehsullar]
(
    @ilktarix DATETIME,
    @sontarix DATETIME
)
AS
BEGIN
    SET NOCOUNT ON;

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

        AVG(mh.qiymet - mh.endirimmebleg) AS SatilanFiyat,

        SUM(
            (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) *
            mh.miqdar
        ) AS Miqdar,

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
");
        }
    }
}

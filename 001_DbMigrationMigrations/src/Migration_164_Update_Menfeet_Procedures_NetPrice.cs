/*
 * Replaces three SQL Server stored procedures that report margins on malhereket rows of types 5
 * and 6. Each procedure is dropped and then recreated from raw T-SQL through FluentMigrator. Up
 * installs bodies that choose one net unit price per row, from the stored line totals with
 * fallbacks, and reuse it in every price, amount and profit column. Down recreates the earlier
 * bodies, which use qiymet minus endirimmebleg everywhere. Both directions call the private
 * DropProcedure helper before each CREATE. The procedures share no state, and each drop-and-create
 * pair touches only one name.
 */
using FluentMigrator;
using DbMigration.Migrations;

namespace DbMigration.Migrations
{
    /// <summary>
    /// The runner applies Up when version 164 is absent from its version table and records it
    /// afterwards. It runs Down when rolling back past this version. The number must stay unique
    /// among migrations, because the runner orders and tracks them by it.
    /// </summary>
    [Migration(164)]
    public class Migration_164_Update_Menfeet_Procedures_NetPrice : Migration
    {
        /// <summary>
        /// Recreates the three procedures one after another, each as a drop followed by a create.
        /// The drop has to come first because CREATE PROCEDURE fails when the name already exists.
        /// The three pairs do not depend on each other, so their order only decides which
        /// procedures are already replaced if a later statement fails.
        /// </summary>
        public override void Up()
        {
            // Removes any existing pmenfeet_lifo so the CREATE below does not hit an existing
            // name. Unlike ALTER, dropping also discards any permissions granted on the procedure.
            DropProcedure("pmenfeet_lifo");
            // The net price is chosen in a first CROSS APPLY so the second one can refer to it by
            // name, since a SELECT list cannot reuse an alias defined in that same list. The order
            // of choice is: a type 5 row with nonzero miqdar and nonzero setirtoplam takes
            // setirtoplam / miqdar, so 90 over 3 gives 30. A type 6 row does the same with
            // iadesetirtoplam. Otherwise a nonzero endrimsonracixanqiymet is used as is. Otherwise
            // the price is qiymet minus endirimmebleg, with NULLs read as zero. NULLIF in the
            // divisor keeps a zero miqdar from raising a division error.
            Execute.Sql(@"
CREATE PROCEDURE [dbo].[pmenfeet_lifo]
(
    @ilktarix DATE,
    @sontarix DATE
)
AS
BEGIN
    SET NOCOUNT ON;

    SELECT
        mh.tarix1,
        mh.idmal,
        mh.idqaimetipi,
        X.NetQiymet AS [Net Qiymet],
        X.Giren AS [Giren],
        X.Cixan AS [Cixan],
        X.GirenCixan AS [Giren-Cixan],
        X.GirenQiymet AS [Giren Qiymet],
        X.CixanQiymet AS [Cixan Qiymet],
        X.GirenTutar AS [Giren Tutar],
        X.CixanTutar AS [Cixan Tutar],
        X.SatisOncesiAlisQiymet AS [Satis Oncesi Alis Qiymet],
        X.SatisOncesiAlisTutar AS [Satis Oncesi Alis Tutar],
        X.BirimKarZarar AS [Birim Kar-Zarar],
        X.KarZarar AS [Kar-Zarar],
        X.KarZararYuzde AS [Kar Zarar Yuzde],
        ISNULL(mh.Workperiodid, 0) AS Vardiya,
        me.mehsul,
        me.barkod,
        X.GirenCixan * X.NetQiymet AS [Satış Toplam]
    FROM dbo.malhereket mh
    INNER JOIN dbo.mehsul me
        ON me.id = mh.idmal
    CROSS APPLY
    (
        SELECT
            CASE
                WHEN mh.idqaimetipi = 5 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL AND ISNULL(mh.setirtoplam, 0) <> 0
                    THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
                WHEN mh.idqaimetipi = 6 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                    THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
                WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                    THEN ISNULL(mh.endrimsonracixanqiymet, 0)
                ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
            END AS NetQiymet
    ) AS Net
    CROSS APPLY
    (
        SELECT
            Net.NetQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Giren,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Cixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0)
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS GirenCixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN Net.NetQiymet
                ELSE 0
            END AS GirenQiymet,

            CASE
                WHEN mh.idqaimetipi = 5 THEN Net.NetQiymet
                ELSE 0
            END AS CixanQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0) * Net.NetQiymet
                ELSE 0
            END AS GirenTutar,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * Net.NetQiymet
                ELSE 0
            END AS CixanTutar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
            END AS SatisOncesiAlisQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * ISNULL(mh.miqdar, 0)
            * CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS SatisOncesiAlisTutar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN Net.NetQiymet - ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS BirimKarZarar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN ISNULL(mh.miqdar, 0) * (Net.NetQiymet - ISNULL(mh.menfetqiymet, 0))
                ELSE 0
              END AS KarZarar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN
                    CASE
                        WHEN ISNULL(mh.menfetqiymet, 0) = 0 THEN 0
                        ELSE
                            CASE
                                WHEN mh.idqaimetipi = 6 THEN -1
                                ELSE 1
                            END
                            * ((Net.NetQiymet - ISNULL(mh.menfetqiymet, 0)) / ISNULL(mh.menfetqiymet, 0))
                    END
                ELSE 0
            END AS KarZararYuzde
    ) X
    WHERE mh.idqaimetipi IN (5, 6)
      AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
    ORDER BY mh.id DESC;
END
");

            // Same drop-then-create pattern for the per-customer detail procedure. The drop stays
            // in its own Execute.Sql because CREATE PROCEDURE has to open its batch.
            DropProcedure("pmenfeet_lifo_idcari");
            // Returns the same columns as pmenfeet_lifo plus cariad, limited to one idcari. The
            // INNER JOIN to cariler drops movements whose idcari has no match. In both detail
            // procedures, type 6 rows get a factor of -1 on amounts and profit. With miqdar 2, a
            // net price of 30 and menfetqiymet 20, KarZarar is 20 for type 5 and -20 for type 6.
            // KarZararYuzde is (30 - 20) / 20 = 0.5 for decimal columns, a ratio that is not
            // multiplied by 100. It is 0 when menfetqiymet is zero or NULL. Casting tarix1 to DATE
            // makes both end days count in full.
            Execute.Sql(@"
CREATE PROCEDURE [dbo].[pmenfeet_lifo_idcari]
    @ilktarix DATE,
    @sontarix DATE,
    @idcari INT
AS
BEGIN
    SET NOCOUNT ON;

    SELECT
        mh.tarix1,
        mh.idmal,
        mh.idqaimetipi,
        X.NetQiymet AS [Net Qiymet],
        X.Giren AS [Giren],
        X.Cixan AS [Cixan],
        X.GirenCixan AS [Giren-Cixan],
        X.GirenQiymet AS [Giren Qiymet],
        X.CixanQiymet AS [Cixan Qiymet],
        X.GirenTutar AS [Giren Tutar],
        X.CixanTutar AS [Cixan Tutar],
        X.SatisOncesiAlisQiymet AS [Satis Oncesi Alis Qiymet],
        X.SatisOncesiAlisTutar AS [Satis Oncesi Alis Tutar],
        X.BirimKarZarar AS [Birim Kar-Zarar],
        X.KarZarar AS [Kar-Zarar],
        X.KarZararYuzde AS [Kar Zarar Yuzde],
        ISNULL(mh.Workperiodid, 0) AS Vardiya,
        me.mehsul,
        me.barkod,
        car.cariad,
        X.GirenCixan * X.NetQiymet AS [Satış Toplam]
    FROM dbo.malhereket AS mh
    INNER JOIN dbo.mehsul AS me
        ON me.id = mh.idmal
    INNER JOIN dbo.cariler AS car
        ON car.id = mh.idcari
    CROSS APPLY
    (
        SELECT
            CASE
                WHEN mh.idqaimetipi = 5 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL AND ISNULL(mh.setirtoplam, 0) <> 0
                    THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
                WHEN mh.idqaimetipi = 6 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                    THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
                WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                    THEN ISNULL(mh.endrimsonracixanqiymet, 0)
                ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
            END AS NetQiymet
    ) AS Net
    CROSS APPLY
    (
        SELECT
            Net.NetQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Giren,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Cixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0)
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS GirenCixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN Net.NetQiymet
                ELSE 0
            END AS GirenQiymet,

            CASE
                WHEN mh.idqaimetipi = 5 THEN Net.NetQiymet
                ELSE 0
            END AS CixanQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0) * Net.NetQiymet
                ELSE 0
            END AS GirenTutar,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * Net.NetQiymet
                ELSE 0
            END AS CixanTutar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
            END AS SatisOncesiAlisQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * ISNULL(mh.miqdar, 0)
            * CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS SatisOncesiAlisTutar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN Net.NetQiymet - ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS BirimKarZarar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN ISNULL(mh.miqdar, 0) * (Net.NetQiymet - ISNULL(mh.menfetqiymet, 0))
                ELSE 0
              END AS KarZarar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN
                    CASE
                        WHEN ISNULL(mh.menfetqiymet, 0) = 0 THEN 0
                        ELSE
                            CASE
                                WHEN mh.idqaimetipi = 6 THEN -1
                                ELSE 1
                            END
                            * ((Net.NetQiymet - ISNULL(mh.menfetqiymet, 0)) / ISNULL(mh.menfetqiymet, 0))
                    END
                ELSE 0
            END AS KarZararYuzde
    ) AS X
    WHERE mh.idqaimetipi IN (5, 6)
      AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
      AND mh.idcari = @idcari
    ORDER BY mh.id DESC;
END
");

            // Drops the monthly per-customer summary procedure so it can be recreated with the net
            // price.
            DropProcedure("pmenfeet_cari_lifo");
            // Summarises one idcari by calendar month over all dates; no date range applies.
            // Signed per-row amounts are built in the second CROSS APPLY and summed per year and
            // month. Kar equals Satis minus Maya, because each row's KarTutar is its SatisTutar
            // minus its MayaTutar. KarFaizi is Kar over Maya times 100, rounded to two places, and
            // 0 when Maya sums to zero. For example, a month with Satis 600 and Maya 500 gives Kar
            // 100 and KarFaizi 20.00. Months that have no code in Months_Aze drop out through the
            // INNER JOIN.
            Execute.Sql(@"
CREATE PROCEDURE [dbo].[pmenfeet_cari_lifo]
(
    @idcari INT
)
AS
BEGIN
    SET NOCOUNT ON;

    SELECT
        c.id AS [idcari],
        c.cariad AS [AdSoyad],
        c.tel1 AS [Tel],
        YEAR(mh.tarix1) AS [Il],
        ma.[name] AS [Ay],
        SUM(X.SatisTutar) AS [Satis],
        SUM(X.MayaTutar) AS [Maya],
        SUM(X.KarTutar) AS [Kar],
        CASE
            WHEN SUM(X.MayaTutar) = 0 THEN 0
            ELSE ROUND(SUM(X.KarTutar) / SUM(X.MayaTutar) * 100, 2)
        END AS [KarFaizi]
    FROM dbo.malhereket mh
    INNER JOIN dbo.Months_Aze ma ON ma.code = MONTH(mh.tarix1)
    INNER JOIN dbo.cariler c ON c.id = mh.idcari
    CROSS APPLY
    (
        SELECT
            CASE
                WHEN mh.idqaimetipi = 5 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL AND ISNULL(mh.setirtoplam, 0) <> 0
                    THEN ISNULL(mh.setirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
                WHEN mh.idqaimetipi = 6 AND NULLIF(ISNULL(mh.miqdar, 0), 0) IS NOT NULL AND ISNULL(mh.iadesetirtoplam, 0) <> 0
                    THEN ISNULL(mh.iadesetirtoplam, 0) / NULLIF(ISNULL(mh.miqdar, 0), 0)
                WHEN ISNULL(mh.endrimsonracixanqiymet, 0) <> 0
                    THEN ISNULL(mh.endrimsonracixanqiymet, 0)
                ELSE ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
            END AS NetQiymet
    ) AS Net
    CROSS APPLY
    (
        SELECT
            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * Net.NetQiymet
                WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0) * Net.NetQiymet
                ELSE 0
            END AS SatisTutar,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * ISNULL(mh.menfetqiymet, 0)
                WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0) * ISNULL(mh.menfetqiymet, 0)
                ELSE 0
            END AS MayaTutar,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * (Net.NetQiymet - ISNULL(mh.menfetqiymet, 0))
                WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0) * (Net.NetQiymet - ISNULL(mh.menfetqiymet, 0))
                ELSE 0
            END AS KarTutar
    ) AS X
    WHERE mh.idcari = @idcari
      AND mh.idqaimetipi IN (5, 6)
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
END
");
        }

        /// <summary>
        /// Restores the earlier bodies in the same order as Up, again dropping each one first.
        /// Those bodies compute the net price inline as qiymet minus endirimmebleg and never read
        /// setirtoplam, iadesetirtoplam or endrimsonracixanqiymet. After a rollback, figures
        /// therefore change for rows where those columns give a different price. Parameter lists
        /// and output column names are unchanged in both directions.
        /// </summary>
        public override void Down()
        {
            // Removes the net-price version so the earlier pmenfeet_lifo can be created under the
            // same name.
            DropProcedure("pmenfeet_lifo");
            // In this earlier detail body, a single CROSS APPLY repeats the qiymet minus
            // endirimmebleg expression in each column instead of reading one shared net price. Any
            // change to the price has to be made in every copy. Signs and zero guards match the Up
            // version: type 6 rows are negated, and KarZararYuzde is 0 when menfetqiymet is zero
            // or NULL. For example, a type 5 row with qiymet 35, endirimmebleg 5, menfetqiymet 20
            // and miqdar 2 gives NetQiymet 30, CixanTutar 60 and KarZarar 20.
            Execute.Sql(@"
CREATE PROCEDURE [dbo].[pmenfeet_lifo]
(
    @ilktarix DATE,
    @sontarix DATE
)
AS
BEGIN
    SET NOCOUNT ON;

    SELECT
        mh.tarix1,
        mh.idmal,
        mh.idqaimetipi,
        X.NetQiymet AS [Net Qiymet],
        X.Giren AS [Giren],
        X.Cixan AS [Cixan],
        X.GirenCixan AS [Giren-Cixan],
        X.GirenQiymet AS [Giren Qiymet],
        X.CixanQiymet AS [Cixan Qiymet],
        X.GirenTutar AS [Giren Tutar],
        X.CixanTutar AS [Cixan Tutar],
        X.SatisOncesiAlisQiymet AS [Satis Oncesi Alis Qiymet],
        X.SatisOncesiAlisTutar AS [Satis Oncesi Alis Tutar],
        X.BirimKarZarar AS [Birim Kar-Zarar],
        X.KarZarar AS [Kar-Zarar],
        X.KarZararYuzde AS [Kar Zarar Yuzde],
        ISNULL(mh.Workperiodid, 0) AS Vardiya,
        me.mehsul,
        me.barkod,
        X.GirenCixan * X.NetQiymet AS [Satış Toplam]
    FROM dbo.malhereket mh
    INNER JOIN dbo.mehsul me
        ON me.id = mh.idmal
    CROSS APPLY
    (
        SELECT
            (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) AS NetQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Giren,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Cixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0)
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS GirenCixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
                ELSE 0
            END AS GirenQiymet,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
                ELSE 0
            END AS CixanQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0) * (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0))
                ELSE 0
            END AS GirenTutar,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0))
                ELSE 0
            END AS CixanTutar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
            END AS SatisOncesiAlisQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * ISNULL(mh.miqdar, 0)
            * CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS SatisOncesiAlisTutar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) - ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS BirimKarZarar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN ISNULL(mh.miqdar, 0) * ((ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) - ISNULL(mh.menfetqiymet, 0))
                ELSE 0
              END AS KarZarar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN
                    CASE
                        WHEN ISNULL(mh.menfetqiymet, 0) = 0 THEN 0
                        ELSE
                            CASE
                                WHEN mh.idqaimetipi = 6 THEN -1
                                ELSE 1
                            END
                            * (((ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) - ISNULL(mh.menfetqiymet, 0)) / ISNULL(mh.menfetqiymet, 0))
                    END
                ELSE 0
            END AS KarZararYuzde
    ) X
    WHERE mh.idqaimetipi IN (5, 6)
      AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
    ORDER BY mh.id DESC;
END
");

            // Same drop step for the earlier per-customer detail procedure.
            DropProcedure("pmenfeet_lifo_idcari");
            // Earlier per-customer detail body. It matches the restored pmenfeet_lifo except for
            // the idcari filter and the cariler join, which adds cariad and also removes rows
            // without a matching customer. Callers see the same parameters and result columns as
            // with the Up version.
            Execute.Sql(@"
CREATE PROCEDURE [dbo].[pmenfeet_lifo_idcari]
    @ilktarix DATE,
    @sontarix DATE,
    @idcari INT
AS
BEGIN
    SET NOCOUNT ON;

    SELECT
        mh.tarix1,
        mh.idmal,
        mh.idqaimetipi,
        X.NetQiymet AS [Net Qiymet],
        X.Giren AS [Giren],
        X.Cixan AS [Cixan],
        X.GirenCixan AS [Giren-Cixan],
        X.GirenQiymet AS [Giren Qiymet],
        X.CixanQiymet AS [Cixan Qiymet],
        X.GirenTutar AS [Giren Tutar],
        X.CixanTutar AS [Cixan Tutar],
        X.SatisOncesiAlisQiymet AS [Satis Oncesi Alis Qiymet],
        X.SatisOncesiAlisTutar AS [Satis Oncesi Alis Tutar],
        X.BirimKarZarar AS [Birim Kar-Zarar],
        X.KarZarar AS [Kar-Zarar],
        X.KarZararYuzde AS [Kar Zarar Yuzde],
        ISNULL(mh.Workperiodid, 0) AS Vardiya,
        me.mehsul,
        me.barkod,
        car.cariad,
        X.GirenCixan * X.NetQiymet AS [Satış Toplam]
    FROM dbo.malhereket AS mh
    INNER JOIN dbo.mehsul AS me
        ON me.id = mh.idmal
    INNER JOIN dbo.cariler AS car
        ON car.id = mh.idcari
    CROSS APPLY
    (
        SELECT
            (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) AS NetQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Giren,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS Cixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -ISNULL(mh.miqdar, 0)
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0)
                ELSE 0
            END AS GirenCixan,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
                ELSE 0
            END AS GirenQiymet,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)
                ELSE 0
            END AS CixanQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN ISNULL(mh.miqdar, 0) * (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0))
                ELSE 0
            END AS GirenTutar,

            CASE
                WHEN mh.idqaimetipi = 5 THEN ISNULL(mh.miqdar, 0) * (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0))
                ELSE 0
            END AS CixanTutar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
            END AS SatisOncesiAlisQiymet,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * ISNULL(mh.miqdar, 0)
            * CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS SatisOncesiAlisTutar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) - ISNULL(mh.menfetqiymet, 0)
                ELSE 0
              END AS BirimKarZarar,

            CASE
                WHEN mh.idqaimetipi = 6 THEN -1
                ELSE 1
            END
            * CASE
                WHEN mh.idqaimetipi IN (5, 6)
                THEN ISNULL(mh.miqdar, 0) * ((ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) - ISNULL(mh.menfetqiymet, 0))
                ELSE 0
              END AS KarZarar,

            CASE
                WHEN mh.idqaimetipi IN (5, 6) THEN
                    CASE
                        WHEN ISNULL(mh.menfetqiymet, 0) = 0 THEN 0
                        ELSE
                            CASE
                                WHEN mh.idqaimetipi = 6 THEN -1
                                ELSE 1
                            END
                            * (((ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0)) - ISNULL(mh.menfetqiymet, 0)) / ISNULL(mh.menfetqiymet, 0))
                    END
                ELSE 0
            END AS KarZararYuzde
    ) AS X
    WHERE mh.idqaimetipi IN (5, 6)
      AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
      AND mh.idcari = @idcari
    ORDER BY mh.id DESC;
END
");

            // Drops the net-price summary so the earlier monthly version can be recreated.
            DropProcedure("pmenfeet_cari_lifo");
            // This earlier monthly summary has no SET NOCOUNT ON and no ISNULL. A row with NULL
            // miqdar, qiymet, endirimmebleg or menfetqiymet therefore yields NULL in its CASE, and
            // SUM skips it. There is no idqaimetipi filter, so rows of other types fall to ELSE 0
            // and add nothing. Such rows can still produce a month group whose totals are all
            // zero. KarFaizi repeats the full Kar and Maya sums because the aliases from the
            // SELECT list cannot be referenced inside it.
            Execute.Sql(@"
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
    FROM dbo.malhereket mh
    INNER JOIN dbo.Months_Aze ma ON ma.code = MONTH(mh.tarix1)
    INNER JOIN dbo.cariler c ON c.id = mh.idcari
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
END
");
        }

        /// <summary>
        /// Drops a dbo procedure only when OBJECT_ID finds an object of type 'P' with that name, so
        /// both a first deployment and a rerun pass. The name is inserted as text into both the
        /// check and the DROP with dbo. prepended. It must therefore be a bare identifier without
        /// schema or brackets; every caller here passes a fixed literal.
        /// </summary>
        private void DropProcedure(string procedureName)
        {
            // Runs as a separate command from the CREATE PROCEDURE that follows it. SQL Server
            // requires CREATE PROCEDURE to be the first statement of its batch, so putting both in
            // one Execute.Sql would fail.
            Execute.Sql($@"
IF OBJECT_ID(N'dbo.{procedureName}', N'P') IS NOT NULL
    DROP PROCEDURE dbo.{procedureName};
");
        }
    }
}

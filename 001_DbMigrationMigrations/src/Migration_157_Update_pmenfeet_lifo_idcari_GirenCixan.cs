/*
 * Replaces pmenfeet_lifo_idcari, which returns the same per-row figures as pmenfeet_lifo for types
 * 5 and 6 in a date range, limited to one @idcari and with the cariler name added. Up drops and
 * recreates the procedure with the figures computed once per row in a CROSS APPLY over NULL-safe
 * values. Down drops and recreates it with the figures written inline on the raw columns.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

/// <summary>
/// This procedure and pmenfeet_lifo from migration 153 use the same column formulas, so they return
/// matching figures for a row only while both are kept in step.
/// </summary>
[Migration(157)]
public class Migration_157_Update_pmenfeet_lifo_idcari_GirenCixan : Migration
{
    public override void Up()
    {
        // Dropping first lets CREATE PROCEDURE run as its own batch whether or not the procedure
        // already exists.
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.pmenfeet_lifo_idcari', N'P') IS NOT NULL
    DROP PROCEDURE dbo.pmenfeet_lifo_idcari;
");

        // The INNER JOIN to cariler drops any row whose idcari has no matching cariler row, and a
        // NULL @idcari matches nothing because equality with NULL is never true. For example, a
        // type 6 row with miqdar 3, qiymet 20, endirimmebleg 0 and menfetqiymet 15 gives NetQiymet
        // 20, Giren 3, GirenCixan -3, GirenTutar 60, SatisOncesiAlisTutar -45, BirimKarZarar -5,
        // KarZarar -15, Satış Toplam -60 and KarZararYuzde -(5/15). If endirimmebleg is NULL, the
        // CROSS APPLY treats it as 0, so NetQiymet stays 20.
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
    }

    /// <summary>
    /// Down's body has the same joins, filter and ordering but no SET NOCOUNT ON and no ISNULL
    /// guards. A NULL qiymet, endirimmebleg, miqdar or menfetqiymet turns the dependent columns
    /// NULL. With menfetqiymet NULL the zero test is not true, so the division runs and returns
    /// NULL.
    /// </summary>
    public override void Down()
    {
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.pmenfeet_lifo_idcari', N'P') IS NOT NULL
    DROP PROCEDURE dbo.pmenfeet_lifo_idcari;
");

        Execute.Sql(@"
CREATE PROCEDURE [dbo].[pmenfeet_lifo_idcari]
    @ilktarix DATE,
    @sontarix DATE,
    @idcari INT
AS
BEGIN
    SELECT
        mh.tarix1,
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
        (CASE WHEN mh.idqaimetipi IN (5, 6) THEN mh.menfetqiymet ELSE 0 END) AS [Satis Oncesi Alis Qiymet],
        (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * mh.miqdar * (CASE WHEN mh.idqaimetipi IN (5, 6) THEN mh.menfetqiymet ELSE 0 END) AS [Satis Oncesi Alis Tutar],
        (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (CASE WHEN mh.idqaimetipi IN (5, 6) THEN ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) ELSE 0 END) AS [Birim Kar-Zarar],
        (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (CASE WHEN mh.idqaimetipi IN (5, 6) THEN mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) ELSE 0 END) AS [Kar-Zarar],
        (CASE WHEN mh.idqaimetipi IN (5, 6) THEN (CASE WHEN mh.menfetqiymet = 0 THEN 0 ELSE (CASE WHEN mh.idqaimetipi = 6 THEN -1 ELSE 1 END) * (((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet) / mh.menfetqiymet) END) ELSE 0 END) AS [Kar Zarar Yuzde],
        ISNULL(mh.Workperiodid, 0) AS Vardiya,
        me.mehsul,
        me.barkod,
        car.cariad,
        (CASE mh.idqaimetipi WHEN 6 THEN -mh.miqdar WHEN 5 THEN mh.miqdar ELSE 0 END) * (mh.qiymet - mh.endirimmebleg) AS [Satış Toplam]
    FROM dbo.malhereket AS mh
    INNER JOIN dbo.mehsul AS me
        ON me.id = mh.idmal
    INNER JOIN dbo.cariler AS car
        ON car.id = mh.idcari
    WHERE mh.idqaimetipi IN (5, 6)
      AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
      AND mh.idcari = @idcari
    ORDER BY mh.id DESC;
END
");
    }
}

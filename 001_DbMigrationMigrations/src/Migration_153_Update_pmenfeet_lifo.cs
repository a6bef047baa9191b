/*
 * Replaces the SQL Server procedure pmenfeet_lifo, which lists malhereket rows of types 5 and 6
 * within a date range, joined to mehsul for name and barcode, with quantities, prices, totals and
 * profit figures per row. Up and Down each drop the procedure if present and then create it, so
 * either direction runs whether or not it exists. The Up body computes every figure once per row
 * in a CROSS APPLY, with NULL quantities, prices and discounts treated as zero. The Down body
 * computes the same columns inline on the raw values.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

/// <summary>
/// FluentMigrator runs migrations in ascending version order and records 153 once it is applied, so
/// the number must stay unique among the migrations.
/// </summary>
[Migration(153)]
public class Migration_153_Update_pmenfeet_lifo : Migration
{
    /// <summary>
    /// The drop and the create are separate Execute.Sql calls because CREATE PROCEDURE must be the
    /// first statement in its batch and fails when a procedure of that name already exists.
    /// </summary>
    public override void Up()
    {
        // OBJECT_ID with type P only finds a stored procedure, so the drop is skipped on a
        // database where the procedure is absent.
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.pmenfeet_lifo', N'P') IS NOT NULL
    DROP PROCEDURE dbo.pmenfeet_lifo;
");

        // Type 6 rows fill the Giren columns and type 5 rows fill the Cixan columns, and type 6
        // flips the sign of GirenCixan and of the alis and profit figures. For example, a type 5
        // row with miqdar 2, qiymet 10, endirimmebleg 1 and menfetqiymet 6 gives NetQiymet 9,
        // Cixan 2, CixanTutar 18, SatisOncesiAlisTutar 12, BirimKarZarar 3, KarZarar 6, Satış
        // Toplam 18 and KarZararYuzde (9-6)/6. The same row as type 6 gives Giren 2, GirenTutar
        // 18, GirenCixan -2, KarZarar -6 and Satış Toplam -18. A zero or NULL menfetqiymet yields
        // KarZararYuzde 0 instead of a division by zero.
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
    }

    /// <summary>
    /// Down rebuilds the procedure with the same columns, filter and ordering but without ISNULL. A
    /// NULL qiymet, endirimmebleg, miqdar or menfetqiymet therefore makes the dependent columns
    /// NULL. A NULL menfetqiymet fails the zero test and reaches the division, which returns NULL
    /// rather than raising an error.
    /// </summary>
    public override void Down()
    {
        Execute.Sql(@"
IF OBJECT_ID(N'dbo.pmenfeet_lifo', N'P') IS NOT NULL
    DROP PROCEDURE dbo.pmenfeet_lifo;
");

        // Both bodies cast tarix1 to DATE, so BETWEEN treats @ilktarix and @sontarix as whole
        // days, both inclusive, and both bodies list rows by descending id.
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
        (CASE mh.idqaimetipi WHEN 6 THEN -mh.miqdar WHEN 5 THEN mh.miqdar ELSE 0 END) * (mh.qiymet - mh.endirimmebleg) AS [Satış Toplam]
    FROM dbo.malhereket mh
    INNER JOIN dbo.mehsul me
        ON me.id = mh.idmal
    WHERE mh.idqaimetipi IN (5, 6)
      AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
    ORDER BY mh.id DESC;
END
");
    }
}

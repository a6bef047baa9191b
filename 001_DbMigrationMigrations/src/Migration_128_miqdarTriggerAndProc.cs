/*
 * Installs a bulk procedure, a trigger and a report procedure around malhereket, after dropping
 * any existing copies of all three. The first two keep miqdar equal to giren on type 13 rows and
 * to cixan on type 14 rows. The report, stokanalizproceduru, returns each invoice type's total
 * quantity, weighted average price and row count for one product. Its rows are ordered by types 1,
 * 5, 2, 6, 13 and 14, then the rest by name.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    ///  - stokanalizproceduru SP yenilənir
    ///  - malhereket.idqaimetipi 13|14 üçün miqdar/giren/cixan sinxron edilir
    /// </summary>
    [Migration(128)]
    public class Migration_128_miqdarTriggerAndProc : Migration
    {
        /// <summary>
        /// Order matters: the helper procedure runs once to align the rows already stored, and only
        /// then is the trigger created to cover later inserts and updates, joining to inserted on
        /// id. The trigger's nesting check stops its own update from re-firing it. In
        /// stokanalizproceduru the left join from Qaimetipler returns every type even when it has
        /// no movements. Example: two type 1 rows, miqdar 2 at 5 and miqdar 3 at 10, give
        /// toplam_miqdar 5 and ortalama_fiyat 40 / 5 = 8. Types other than 1, 2, 5 and 6 report a
        /// price of 0.
        /// </summary>
        public override void Up()
        {
            /* Köhnə obyektləri sil */
            Execute.Sql(@"
IF OBJECT_ID('dbo.trg_malhereket_UpdateMiqdar', 'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_malhereket_UpdateMiqdar;
IF OBJECT_ID('dbo.p_UpdateMiqdarFromQaimetipi', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_UpdateMiqdarFromQaimetipi;
IF OBJECT_ID('dbo.stokanalizproceduru', 'P') IS NOT NULL
    DROP PROCEDURE dbo.stokanalizproceduru;
");

            /* 1) Toplu düzəliş üçün helper-SP */
            Execute.Sql(@"
CREATE PROCEDURE dbo.p_UpdateMiqdarFromQaimetipi
AS
BEGIN
    SET NOCOUNT ON;

    /* idqaimetipi 13 → giren | 14 → cixan */
    UPDATE dbo.malhereket
    SET miqdar = CASE idqaimetipi
                     WHEN 13 THEN giren
                     WHEN 14 THEN cixan
                 END
    WHERE idqaimetipi IN (13, 14);
END
");

            /* 2) İlk tam sinxronizasiya */
            Execute.Sql("EXEC dbo.p_UpdateMiqdarFromQaimetipi;");

            /* 3) Hər INSERT / UPDATE-də eyni sinkronizasiya */
            Execute.Sql(@"
CREATE TRIGGER dbo.trg_malhereket_UpdateMiqdar
ON dbo.malhereket
AFTER INSERT, UPDATE
AS
BEGIN
    SET NOCOUNT ON;

    /* İç içe çağrı varsa çık */
    IF TRIGGER_NESTLEVEL() > 1
        RETURN;

    /* Sadece değişmesi gereken satırlar */
    UPDATE mh
       SET mh.miqdar = CASE
                           WHEN i.idqaimetipi = 13 THEN i.giren
                           WHEN i.idqaimetipi = 14 THEN i.cixan
                       END
    FROM dbo.malhereket AS mh
    JOIN inserted       AS i ON i.id = mh.id
    WHERE i.idqaimetipi IN (13, 14)
      AND ((i.idqaimetipi = 13 AND mh.miqdar <> i.giren) OR
           (i.idqaimetipi = 14 AND mh.miqdar <> i.cixan));
END
");

            /* 4) Analitik SP */
            Execute.Sql(@"
CREATE PROCEDURE dbo.stokanalizproceduru
    @IdMal INT          -- ürün/stock id’si
AS
BEGIN
    SET NOCOUNT ON;

    /*
       Dönen alanlar:
         idqaimetipi | tip_adi | toplam_miqdar | ortalama_fiyat | islem_sayisi
     */

    SELECT
        qt.id AS idqaimetipi,
        qt.qaimetipi AS tip_adi,

        /* Toplam miktar – NULL varsa 0 */
        COALESCE(SUM(mh.miqdar), 0) AS toplam_miqdar,

        /* Ağırlıklı ortalama fiyat kuralı */
        COALESCE(
            CASE 
                WHEN qt.id IN (1, 6) THEN
                    SUM(mh.girenqiymet * mh.miqdar) * 1.0
                    / NULLIF(SUM(mh.miqdar), 0)
                WHEN qt.id IN (2, 5) THEN
                    SUM(mh.endrimsonracixanqiymet * mh.miqdar) * 1.0
                    / NULLIF(SUM(mh.miqdar), 0)
                ELSE 0
            END
        , 0) AS ortalama_fiyat,

        /* İşlem adedi – yoksa 0 */
        COALESCE(COUNT(mh.id), 0) AS islem_sayisi
    FROM dbo.Qaimetipler AS qt
    LEFT JOIN dbo.malhereket AS mh
           ON mh.idqaimetipi = qt.id
          AND mh.idmal       = @IdMal
    GROUP BY qt.id, qt.qaimetipi
    ORDER BY
        CASE qt.id
            WHEN 1  THEN 0
            WHEN 5  THEN 1
            WHEN 2  THEN 2
            WHEN 6  THEN 3
            WHEN 13 THEN 4
            WHEN 14 THEN 5
            ELSE 6
        END,
        qt.qaimetipi;
END
");
        }

        public override void Down()
        {
            // Each drop is guarded by OBJECT_ID, so Down succeeds even when some of the objects
            // are already gone.
            Execute.Sql(@"
IF OBJECT_ID('dbo.trg_malhereket_UpdateMiqdar', 'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_malhereket_UpdateMiqdar;
IF OBJECT_ID('dbo.p_UpdateMiqdarFromQaimetipi', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_UpdateMiqdarFromQaimetipi;
IF OBJECT_ID('dbo.stokanalizproceduru', 'P') IS NOT NULL
    DROP PROCEDURE dbo.stokanalizproceduru;
");
        }
    }
}

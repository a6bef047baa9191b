/*
 * Installs a stored procedure that returns one row per supplier, joining net purchase and sale
 * figures from goods movements with entry, exit and balance totals from that supplier's account
 * movements. Types 1 and 5 add, their returns 2 and 6 subtract, and any other type adds zero. Rows
 * are numbered by net sales amount, highest first.
 */
using FluentMigrator;

namespace DbProcesses.Migrations
{
    [Migration(130)]
    public class Migration_130_AddTedarukcuAlimSatisOzet_All_yeni : Migration
    {
        /// <summary>
        /// The drop runs in its own Execute.Sql because CREATE PROCEDURE must begin its batch and
        /// fails if the name already exists. In the procedure, buying 10 units at 2 and returning 3
        /// gives NetAlimMiqdar 7 and NetAlimTutar 20 - 6 = 14, and sales use menfetqiymet the same
        /// way. Qaliq is total mexaric minus total medaxil, so 100 out and 40 in gives 60.
        /// Suppliers with no account movements show 0 through the LEFT JOINs and ISNULL.
        /// </summary>
        public override void Up()
        {
            // Əvvəlki prosedur (varsa) silinir
            Execute.Sql(@"
IF OBJECT_ID('dbo.p_Tedarukcu_AlimSatisOzet_All', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All;
");

            // Əsas proses
            Execute.Sql(@"
CREATE PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All
AS
BEGIN
    SET NOCOUNT ON;

    /*  idqaimetipi:
            1 = Alış
            2 = Tedarükçü iadesi (–)
            5 = Satış
            6 = Müştəri iadesi (–)  */

    /* ------------ 1) TƏDARÜKÇÜ ALIŞ-SATIŞ XÜLASƏSİ ------------- */
    ;WITH TedarukcuOzet AS
    (
        SELECT
            me.idtedaukcu,
            ISNULL(cr.cariad,N'(Ted. adı yox)') AS Tedaukcu,

            /* NET ALIŞ */
            SUM(CASE WHEN mh.idqaimetipi = 1 THEN  mh.miqdar
                     WHEN mh.idqaimetipi = 2 THEN -mh.miqdar
                     ELSE 0 END) AS NetAlimMiqdar,

            SUM(CASE WHEN mh.idqaimetipi = 1 THEN  mh.miqdar * mh.girenqiymet
                     WHEN mh.idqaimetipi = 2 THEN -mh.miqdar * mh.girenqiymet
                     ELSE 0 END) AS NetAlimTutar,

            /* NET SATIŞ */
            SUM(CASE WHEN mh.idqaimetipi = 5 THEN  mh.miqdar
                     WHEN mh.idqaimetipi = 6 THEN -mh.miqdar
                     ELSE 0 END) AS NetSatisMiqdar,

            SUM(CASE WHEN mh.idqaimetipi = 5 THEN  mh.miqdar * mh.menfetqiymet
                     WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * mh.menfetqiymet
                     ELSE 0 END) AS NetSatisTutar
        FROM dbo.malhereket AS mh
        INNER JOIN dbo.mehsul  AS me ON me.id = mh.idmal
        LEFT  JOIN dbo.cariler AS cr ON cr.id = me.idtedaukcu
        GROUP BY me.idtedaukcu, cr.cariad
    ),

    /* ------------ 2) GİRƏN-ÇIXAN XÜLASƏSİ (hereketler) ---------- */
    CariHesab AS
    (
        SELECT
            c.id AS idtedaukcu,
            COALESCE(SUM(h.medaxil ),0) AS ToplamGiren,
            COALESCE(SUM(h.mexaric),0) AS ToplamCixan,
            COALESCE(SUM(h.mexaric),0) -
            COALESCE(SUM(h.medaxil ),0) AS Qaliq
        FROM dbo.cariler AS c
        LEFT JOIN dbo.hereketler AS h
               ON h.idcari = c.id       -- əməliyyat olmasa da LEFT JOIN 0 qaytarır
        /* Əgər c.id > 1 filtri lazımdırsa, bu sətri aç:
           -- WHERE c.id > 1 */
        GROUP BY c.id
    )

    /* -------------------- 3) NƏTİCƏ CƏDVƏLİ -------------------- */
    SELECT
        ROW_NUMBER() OVER (ORDER BY t.NetSatisTutar DESC) AS Sira,
        t.idtedaukcu,
        t.Tedaukcu,
        t.NetAlimMiqdar,
        t.NetAlimTutar,
        t.NetSatisMiqdar,
        t.NetSatisTutar,
        ISNULL(ch.ToplamGiren ,0) AS ToplamGiren,
        ISNULL(ch.ToplamCixan ,0) AS ToplamCixan,
        ISNULL(ch.Qaliq       ,0) AS Qaliq
    FROM    TedarukcuOzet AS t
    LEFT    JOIN CariHesab  AS ch
            ON ch.idtedaukcu = t.idtedaukcu;
END
");
        }

        /// <summary>
        /// The OBJECT_ID check lets rollback succeed even when the procedure is already absent.
        /// </summary>
        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID('dbo.p_Tedarukcu_AlimSatisOzet_All', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All;
");
        }
    }
}

/*
 * Creates p_Tedarukcu_AlimSatisOzet, which totals malhereket movements per supplier, taking the
 * supplier from mehsul.idtedaukcu. It returns net purchase quantity and amount and net sales
 * quantity and amount, numbered by net sales amount. The drop and the create run as separate
 * Execute.Sql calls because CREATE PROCEDURE must be the first statement in its batch.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Yeni p_Tedarukcu_AlimSatisOzet SP‑sini əlavə edir.
    /// </summary>
    [Migration(126)]
    public class Migration_126_AddTedarukcuAlimSatisOzet : Migration
    {
        public override void Up()
        {
            Execute.Sql(@"
IF OBJECT_ID('dbo.p_Tedarukcu_AlimSatisOzet', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet;
");

            // A parameter of 0, the default, keeps every supplier; any other value restricts the
            // result to that supplier. Purchase amounts use girenqiymet and sales amounts use
            // menfetqiymet, with types 2 and 6 subtracted. Example: a type 1 row with miqdar 10 at
            // 4 and a type 2 row with miqdar 2 at 4 give NetAlimMiqdar 8 and NetAlimTutar 32. The
            // left join keeps suppliers that have no cariler row, naming them '(Ted. adı yok)'.
            // Sira is 1 for the highest NetSatisTutar, and ties receive distinct numbers.
            Execute.Sql(@"
CREATE PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet
    @idtedaukcu INT = 0      -- 0 = tüm tedarükçüler, >0 = tek tedarükçü
AS
BEGIN
    SET NOCOUNT ON;

    /*  idqaimetipi:
            1 = Alış
            2 = Tedarükçü iadesi (–)
            5 = Satış
            6 = Müşteri iadesi (–)                                   */

    ;WITH TedarukcuOzet AS
    (
        SELECT
            me.idtedaukcu,
            ISNULL(cr.cariad,N'(Ted. adı yok)')              AS Tedaukcu,

            /* ---- NET ALIŞ ----------------------------------------- */
            SUM(CASE WHEN mh.idqaimetipi = 1 THEN  mh.miqdar
                     WHEN mh.idqaimetipi = 2 THEN -mh.miqdar
                     ELSE 0 END)                             AS NetAlimMiqdar,

            SUM(CASE WHEN mh.idqaimetipi = 1 THEN  mh.miqdar * mh.girenqiymet
                     WHEN mh.idqaimetipi = 2 THEN -mh.miqdar * mh.girenqiymet
                     ELSE 0 END)                             AS NetAlimTutar,

            /* ---- NET SATIŞ ---------------------------------------- */
            SUM(CASE WHEN mh.idqaimetipi = 5 THEN  mh.miqdar
                     WHEN mh.idqaimetipi = 6 THEN -mh.miqdar
                     ELSE 0 END)                             AS NetSatisMiqdar,

            SUM(CASE WHEN mh.idqaimetipi = 5 THEN  mh.miqdar * mh.menfetqiymet
                     WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * mh.menfetqiymet
                     ELSE 0 END)                             AS NetSatisTutar
        FROM dbo.malhereket  AS mh
        INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal
        LEFT  JOIN dbo.cariler AS cr ON cr.id = me.idtedaukcu
        WHERE (@idtedaukcu = 0 OR me.idtedaukcu = @idtedaukcu)
        GROUP BY me.idtedaukcu, cr.cariad
    )
    SELECT  ROW_NUMBER() OVER (ORDER BY NetSatisTutar DESC)  AS Sira,
            idtedaukcu,
            Tedaukcu,
            NetAlimMiqdar,
            NetAlimTutar,
            NetSatisMiqdar,
            NetSatisTutar
    FROM    TedarukcuOzet;
END
");
        }

        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID('dbo.p_Tedarukcu_AlimSatisOzet', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet;
");
        }
    }
}

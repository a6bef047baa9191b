/*
 * Creates p_Tedarukcu_AlimSatisOzet_All, the parameterless form of the supplier summary. It groups
 * every malhereket row by its product's supplier and returns net purchase and net sales quantities
 * and amounts, numbered by net sales amount in descending order. The drop and the create are
 * separate Execute.Sql calls because CREATE PROCEDURE must start its batch.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Yalnız tedarükçü-səviyyəli Alış/Satış özetini qaytaran
    /// p_Tedarukcu_AlimSatisOzet_All SP‑sini əlavə edir.
    /// </summary>
    [Migration(127)]
    public class Migration_127_AddTedarukcuAlimSatisOzet_All : Migration
    {
        public override void Up()
        {
            Execute.Sql(@"
IF OBJECT_ID('dbo.p_Tedarukcu_AlimSatisOzet_All', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All;
");

            // Types 1 and 5 add and types 2 and 6 subtract. Rows of other types add nothing but
            // still form groups, so a supplier that has only such rows appears with zero totals.
            // Example: a type 5 row with miqdar 3 at menfetqiymet 7 and a type 6 row with miqdar 1
            // at 7 give NetSatisMiqdar 2 and NetSatisTutar 14. Products with a null idtedaukcu are
            // collected into a single null group.
            Execute.Sql(@"
CREATE PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All
AS
BEGIN
    SET NOCOUNT ON;

    /*  idqaimetipi
            1 = Alış
            2 = Tedarükçü iadesi(–)
            5 = Satış
            6 = Müşteri iadesi(–)                                     */

    ;WITH TedarukcuOzet AS
    (
        SELECT
            me.idtedaukcu,
            ISNULL(cr.cariad,N'(Ted. adı yok)')            AS Tedaukcu,

            /* -------- NET ALIŞ -------- */
            SUM(CASE WHEN mh.idqaimetipi = 1 THEN  mh.miqdar
                     WHEN mh.idqaimetipi = 2 THEN -mh.miqdar
                     ELSE 0 END)                         AS NetAlimMiqdar,

            SUM(CASE WHEN mh.idqaimetipi = 1 THEN  mh.miqdar * mh.girenqiymet
                     WHEN mh.idqaimetipi = 2 THEN -mh.miqdar * mh.girenqiymet
                     ELSE 0 END)                         AS NetAlimTutar,

            /* -------- NET SATIŞ -------- */
            SUM(CASE WHEN mh.idqaimetipi = 5 THEN  mh.miqdar
                     WHEN mh.idqaimetipi = 6 THEN -mh.miqdar
                     ELSE 0 END)                         AS NetSatisMiqdar,

            SUM(CASE WHEN mh.idqaimetipi = 5 THEN  mh.miqdar * mh.menfetqiymet
                     WHEN mh.idqaimetipi = 6 THEN -mh.miqdar * mh.menfetqiymet
                     ELSE 0 END)                         AS NetSatisTutar
        FROM dbo.malhereket  AS mh
        INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal
        LEFT  JOIN dbo.cariler AS cr ON cr.id = me.idtedaukcu
        GROUP BY me.idtedaukcu, cr.cariad
    )
    SELECT  ROW_NUMBER() OVER (ORDER BY NetSatisTutar DESC)      AS Sira,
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
IF OBJECT_ID('dbo.p_Tedarukcu_AlimSatisOzet_All', 'P') IS NOT NULL
    DROP PROCEDURE dbo.p_Tedarukcu_AlimSatisOzet_All;
");
        }
    }
}

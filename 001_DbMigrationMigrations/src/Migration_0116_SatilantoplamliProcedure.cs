/*
 * Creates the stored procedure satilantoplamliprocedur. For each product name and barcode, it
 * returns the quantity and value from malhereket rows of type 5 minus those of type 6. Only rows
 * whose tarix1 lies between the two dates, both ends included, are counted.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(116)]
    public class Migration_0116_SatilantoplamliProcedure : Migration
    {
        public override void Up()
        {
            // Each row's value is cixan times endrimsonracixanqiymet. Example: 10 units of type 5
            // and 3 of type 6, both at 2.5, give NetMiqdar 7 and NetTutar 17.5. The inner joins
            // drop rows that lack a matching product, movement type, invoice or cash desk.
            // Products with only other types still appear, with zeros.
            var sqlcommand = @"
IF OBJECT_ID(N'[dbo].[satilantoplamliprocedur]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[satilantoplamliprocedur]
END
GO

CREATE PROCEDURE [dbo].[satilantoplamliprocedur]
    @baslangicTarix DATE,
    @bitisTarix DATE
AS
BEGIN
    SELECT 
        mehsul.mehsul AS MehsulAdi,
        mehsul.barkod AS Barkod,
        (SUM(CASE WHEN malhereket.idqaimetipi = 5 THEN malhereket.cixan ELSE 0 END) -
         SUM(CASE WHEN malhereket.idqaimetipi = 6 THEN malhereket.cixan ELSE 0 END)) AS NetMiqdar,
        (SUM(CASE WHEN malhereket.idqaimetipi = 5 THEN malhereket.cixan * malhereket.endrimsonracixanqiymet ELSE 0 END) -
         SUM(CASE WHEN malhereket.idqaimetipi = 6 THEN malhereket.cixan * malhereket.endrimsonracixanqiymet ELSE 0 END)) AS NetTutar
    FROM 
        malhereket
    INNER JOIN 
        mehsul ON malhereket.idmal = mehsul.id
    INNER JOIN 
        malherekettip ON malhereket.idqaimetipi = malherekettip.id
    INNER JOIN 
        Qaimeler ON malhereket.idqaime = Qaimeler.id
    INNER JOIN 
        kassalar ON Qaimeler.idkassa = kassalar.id
    WHERE 
        CAST(malhereket.tarix1 AS DATE) BETWEEN @baslangicTarix AND @bitisTarix
    GROUP BY 
        mehsul.mehsul, 
        mehsul.barkod;
END
GO
";
            Execute.Sql(sqlcommand);
        }

        public override void Down()
        {
            Execute.Sql("IF OBJECT_ID(N'[dbo].[satilantoplamliprocedur]') IS NOT NULL DROP PROCEDURE [dbo].[satilantoplamliprocedur]");
        }
    }
}

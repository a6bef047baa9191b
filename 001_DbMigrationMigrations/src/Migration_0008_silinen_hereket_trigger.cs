/*
 * Installs an AFTER DELETE trigger on hereketler that copies each deleted row into
 * silinenhereketler, storing the old id in idhereket and the deletion time in silinmesaat.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(8)]
    public class Migration_0008_silinen_hereket_trigger : Migration
    {
        public override void Up()
        {

            // GO separates batches because CREATE TRIGGER must begin one; dropping first lets the
            // script replace an existing trigger.
            string query = @"
IF OBJECT_ID ('[dbo].[hereket_silinende]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereket_silinende
END
GO
		CREATE TRIGGER [dbo].[hereket_silinende] ON [dbo].[hereketler]
	AFTER DELETE
AS 
		INSERT INTO silinenhereketler(idhereket,
		idqaime, idherekettip, idkart,
		idteyinat, medaxil,
		mexaric, gorunenmebleg, idkassa,idcari,idodeme, tarix1, tarix2, saat, qaimeno, qeydler, idistifadeci, silinmesaat)
		SELECT id,idqaime, idherekettip, idkart, idteyinat, medaxil, mexaric, gorunenmebleg, idkassa, idcari, idodeme, tarix1, tarix2, saat, qaimeno, qeydler, idistifadeci, CURRENT_TIMESTAMP  FROM deleted
		GO




";

            Execute.Sql(query);
        }

        public override void Down()
        {

        }
    }

}

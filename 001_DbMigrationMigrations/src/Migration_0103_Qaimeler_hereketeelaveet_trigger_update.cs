/*
 * Recreates the AFTER INSERT trigger hereketeelaveet on Qaimeler, which turns every new invoice
 * into hereketler rows that carry the invoice id in idqaime. Types 1 and 2 produce a single
 * medaxil or mexaric row that includes idambar. Types 5 and 6 produce a main row plus one row per
 * positive payment component, and these carry Workperiodid instead of idambar. These are the rows
 * that hereketupdate rewrites when an invoice is edited. When nested triggers are enabled, they
 * also fire trg_UpdateEvvelkiBorc on hereketler.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(103)]
    public class Migration_0103_Qaimeler_hereketeelaveet_trigger_update : Migration
    {
        public override void Up()
        {
            // Each INSERT…SELECT filters inserted by idqaimetip and stamps a fixed idherekettip: 1
            // and 1015 for the single-row types, 2 and 1016 for the main rows of types 5 and 6,
            // and 3 and 4 for their payment rows. For type 5 the main row is mexaric and the
            // payment rows are medaxil, tagged with idodeme 1, 2, 5 and 3 for nagdodeme,
            // kreditodeme, kredit and bonusodeme. Type 6 reverses the sides and has no kredit row.
            // A payment field that is zero, negative or NULL fails the > 0 test and adds no row.
            // Example: a type 5 invoice with yekunmebleg 100, nagdodeme 60 and kredit 40 yields
            // mexaric 100, medaxil 60 (idodeme 1) and medaxil 40 (idodeme 5), which net to 0.
            var sqlcommand = @"
IF OBJECT_ID ('[dbo].[hereketeelaveet]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketeelaveet
END
GO
	create TRIGGER [dbo].[hereketeelaveet]
ON [dbo].[Qaimeler]
AFTER INSERT
AS
BEGIN
    SET NOCOUNT ON;

    -- idqaimetip = 1 için
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, idambar
    )
    SELECT
        i.id, i.tarix1, i.tarix2, i.saat, i.yekunmebleg, i.yekunmebleg,
        i.idistifadeci, 1, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.idambar
    FROM inserted i
    WHERE i.idqaimetip = 1;

    -- idqaimetip = 2 için
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, idambar
    )
    SELECT
        i.id, i.tarix1, i.tarix2, i.saat, i.yekunmebleg, i.yekunmebleg,
        i.idistifadeci, 1015, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.idambar
    FROM inserted i
    WHERE i.idqaimetip = 2;

    -- idqaimetip = 5 için ana kayıt
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, i.tarix1, i.tarix2, i.saat, i.yekunmebleg, i.yekunmebleg,
        i.idistifadeci, 2, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 5;

    -- idqaimetip = 5 ve nagdodeme > 0 için
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 1, i.tarix1, i.tarix2, i.saat, i.nagdodeme, i.nagdodeme,
        i.idistifadeci, 3, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.nagdodeme > 0;

    -- idqaimetip = 5 ve kreditodeme > 0 için
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 2, i.tarix1, i.tarix2, i.saat, i.kreditodeme, i.kreditodeme,
        i.idistifadeci, 3, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.kreditodeme > 0;

    -- idqaimetip = 5 ve kredit > 0 için
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 5, i.tarix1, i.tarix2, i.saat, i.kredit, i.kredit,
        i.idistifadeci, 3, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.kredit > 0;

    -- idqaimetip = 5 ve bonusodeme > 0 için
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 3, i.tarix1, i.tarix2, i.saat, i.bonusodeme, i.bonusodeme,
        i.idistifadeci, 3, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 5 AND i.bonusodeme > 0;

    -- idqaimetip = 6 için ana kayıt
    INSERT INTO hereketler (
        idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, i.tarix1, i.tarix2, i.saat, i.yekunmebleg, i.yekunmebleg,
        i.idistifadeci, 1016, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 6;

    -- idqaimetip = 6 ve nagdodeme > 0 için
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 1, i.tarix1, i.tarix2, i.saat, i.nagdodeme, i.nagdodeme,
        i.idistifadeci, 4, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 6 AND i.nagdodeme > 0;

    -- idqaimetip = 6 ve kreditodeme > 0 için
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 2, i.tarix1, i.tarix2, i.saat, i.kreditodeme, i.kreditodeme,
        i.idistifadeci, 4, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 6 AND i.kreditodeme > 0;

    -- idqaimetip = 6 ve bonusodeme > 0 için
    INSERT INTO hereketler (
        idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg,
        idistifadeci, idherekettip, idcari, nomre, idmenecer,
        idkassa, idkart, Workperiodid
    )
    SELECT
        i.id, 3, i.tarix1, i.tarix2, i.saat, i.bonusodeme, i.bonusodeme,
        i.idistifadeci, 4, i.idcari, i.nomre, i.idemekdas,
        i.idkassa, i.idkart, i.Workperiodid
    FROM inserted i
    WHERE i.idqaimetip = 6 AND i.bonusodeme > 0;

END

			

GO
";
            // GO separates the drop from the create because CREATE TRIGGER must open its own
            // batch. Unlike the other Qaimeler triggers this one has no TRY/CATCH, so any failure
            // surfaces directly on the invoice insert.
            Execute.Sql(sqlcommand);

        }

        public override void Down()
        {
        }
    }
}

/*
 * Replaces the AFTER UPDATE trigger hereketupdate on Qaimeler so that editing an invoice rewrites
 * the hereketler rows linked to it through idqaime. Invoice types 1, 2, 5 and 6 each have their
 * own UPDATE. Each one copies the dates, time, customer, number, manager, cash desk and card. It
 * puts yekunmebleg into gorunenmebleg and also into medaxil (types 1 and 6) or mexaric (types 2
 * and 5). Only types 1 and 2 also copy idambar, matching the rows that hereketeelaveet creates
 * with idambar. Errors are logged to TriggerErrorLog and raised again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(104)]
    public class Migration_0104_Qaimeler_hereketeelaveet_trigger_update : Migration
    {
        public override void Up()
        {
            // The branch is chosen by the invoice's new idqaimetip, because inserted holds the
            // values after the update. Invoices of any other type leave hereketler untouched.
            // Example: a type 2 invoice whose yekunmebleg changes from 50 to 80 gets mexaric and
            // gorunenmebleg of 80 on its linked rows, with medaxil left as it was.
            var sqlcommand = @"
IF OBJECT_ID ('[dbo].[hereketupdate]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketupdate
END
GO
create TRIGGER [dbo].[hereketupdate]
ON [dbo].[Qaimeler]
AFTER UPDATE
AS
BEGIN
    SET NOCOUNT ON;

    BEGIN TRY
        -- idqaimetip = 1 için güncelleme
        UPDATE h
        SET
            h.idqaime = i.id,
            h.tarix1 = i.tarix1,
            h.tarix2 = i.tarix2,
            h.saat = i.saat,
            h.medaxil = i.yekunmebleg,
            h.gorunenmebleg = i.yekunmebleg,
            h.idistifadeci = i.idistifadeci,
            h.idcari = i.idcari,
            h.nomre = i.nomre,
            h.idmenecer = i.idemekdas,
            h.idkassa = i.idkassa,
            h.idkart = i.idkart,
            h.idambar = i.idambar
        FROM hereketler h
        INNER JOIN inserted i ON h.idqaime = i.id
        WHERE i.idqaimetip = 1;

        -- idqaimetip = 2 için güncelleme
        UPDATE h
        SET
            h.idqaime = i.id,
            h.tarix1 = i.tarix1,
            h.tarix2 = i.tarix2,
            h.saat = i.saat,
            h.mexaric = i.yekunmebleg,
            h.gorunenmebleg = i.yekunmebleg,
            h.idistifadeci = i.idistifadeci,
            h.idcari = i.idcari,
            h.nomre = i.nomre,
            h.idmenecer = i.idemekdas,
            h.idkassa = i.idkassa,
            h.idkart = i.idkart,
            h.idambar = i.idambar
        FROM hereketler h
        INNER JOIN inserted i ON h.idqaime = i.id
        WHERE i.idqaimetip = 2;

        -- idqaimetip = 5 için güncelleme
        UPDATE h
        SET
            h.idqaime = i.id,
            h.tarix1 = i.tarix1,
            h.tarix2 = i.tarix2,
            h.saat = i.saat,
            h.mexaric = i.yekunmebleg,
            h.gorunenmebleg = i.yekunmebleg,
            h.idistifadeci = i.idistifadeci,
            h.idcari = i.idcari,
            h.nomre = i.nomre,
            h.idmenecer = i.idemekdas,
            h.idkassa = i.idkassa,
            h.idkart = i.idkart
        FROM hereketler h
        INNER JOIN inserted i ON h.idqaime = i.id
        WHERE i.idqaimetip = 5;

        -- idqaimetip = 6 için güncelleme
        UPDATE h
        SET
            h.idqaime = i.id,
            h.tarix1 = i.tarix1,
            h.tarix2 = i.tarix2,
            h.saat = i.saat,
            h.medaxil = i.yekunmebleg,
            h.gorunenmebleg = i.yekunmebleg,
            h.idistifadeci = i.idistifadeci,
            h.idcari = i.idcari,
            h.nomre = i.nomre,
            h.idmenecer = i.idemekdas,
            h.idkassa = i.idkassa,
            h.idkart = i.idkart
        FROM hereketler h
        INNER JOIN inserted i ON h.idqaime = i.id
        WHERE i.idqaimetip = 6;

    END TRY
    BEGIN CATCH
        DECLARE @ErrorNumber INT = ERROR_NUMBER();
        DECLARE @ErrorMessage NVARCHAR(4000) = ERROR_MESSAGE();
        DECLARE @ErrorProcedure NVARCHAR(128) = ERROR_PROCEDURE();
        DECLARE @ErrorLine INT = ERROR_LINE();

        IF XACT_STATE() <> 0
            ROLLBACK TRANSACTION;

        -- Hata loglama
        INSERT INTO TriggerErrorLog (
            ErrorNumber, 
            ErrorMessage, 
            ErrorProcedure, 
            ErrorLine, 
            ErrorTime
        )
        VALUES (
            @ErrorNumber,
            @ErrorMessage,
            @ErrorProcedure,
            @ErrorLine,
            GETDATE()
        );

        -- Hatanın yayılmasını sağlamak için hata fırlatma
        RAISERROR ('%s', 16, 1, @ErrorMessage);
    END CATCH
END

			

GO
";
            // The drop and the create run as separate GO batches, because CREATE TRIGGER must be
            // the first statement of its batch.
            Execute.Sql(sqlcommand);
        }

        public override void Down()
        {
        }
    }
}

/*
 * Installs an AFTER INSERT trigger on Qaimeler that copies each new invoice of type 5 or 6 into
 * one Qaimetoplamlar row. Type 5 amounts go to the columns starting with s (smebleg, senmebleg,
 * syekunmebleg, sedvmebleg) and type 6 amounts go to those starting with i. Invoices of any other
 * type add nothing. Up drops any existing trigger of that name first, so the script can be run
 * again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(105)]
    public class Migration_0105_Qaimeler_qaimetoplam_trigger : Migration
    {
        public override void Up()
        {
            // Both INSERT…SELECT statements read the whole inserted set, so a multi-row insert
            // yields one totals row per matching invoice. On failure the CATCH block writes the
            // error details to TriggerErrorLog and raises a severity-16 error, so the insert that
            // fired the trigger reports a failure. GO separates the drop from the create because
            // CREATE TRIGGER must begin its own batch.
            var sqlcommand = @"
IF OBJECT_ID ('[dbo].[qaimetoplamelave]') IS NOT NULL  
BEGIN
	DROP TRIGGER qaimetoplamelave
END
GO
create TRIGGER [dbo].[qaimetoplamelave]
ON [dbo].[Qaimeler]
AFTER INSERT 
AS
BEGIN
    SET NOCOUNT ON;

    BEGIN TRY
        -- idqaimetip = 5 için
        INSERT INTO Qaimetoplamlar (
            idqaime, 
            tarix, 
            smebleg, 
            idistifadeci, 
            idqaimetip, 
            idkassa, 
            senmebleg, 
            syekunmebleg, 
            sedvmebleg
        )
        SELECT
            i.id, 
            i.tarix1, 
            i.mebleg, 
            i.idistifadeci, 
            i.idqaimetip, 
            i.idkassa, 
            i.endirim, 
            i.yekunmebleg, 
            i.edvtoplam
        FROM inserted i
        WHERE i.idqaimetip = 5;

        -- idqaimetip = 6 için
        INSERT INTO Qaimetoplamlar (
            idqaime, 
            tarix, 
            ismebleg, 
            idistifadeci, 
            idqaimetip, 
            idkassa, 
            ienmebleg, 
            iyekunmebleg, 
            iedvmebleg
        )
        SELECT
            i.id, 
            i.tarix1, 
            i.mebleg, 
            i.idistifadeci, 
            i.idqaimetip, 
            i.idkassa, 
            i.endirim, 
            i.yekunmebleg, 
            i.edvtoplam
        FROM inserted i
        WHERE i.idqaimetip = 6;

    END TRY
    BEGIN CATCH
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
            ERROR_NUMBER(),
            ERROR_MESSAGE(),
            ERROR_PROCEDURE(),
            ERROR_LINE(),
            GETDATE()
        );

        -- Hatanın yayılmasını sağlamak için hata fırlatma
        RAISERROR ('Tetikleyici sırasında bir hata oluştu.', 16, 1);
    END CATCH
END
			

GO
";
            Execute.Sql(sqlcommand);
        }

        public override void Down()
        {
        }
    }
}

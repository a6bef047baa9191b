/*
 * Re-creates an AFTER UPDATE trigger on Qaimeler that copies an edited invoice's date, amounts,
 * discount, tax, user and register into its existing Qaimetoplamlar row. Type 5 invoices fill the
 * s-prefixed amount columns and type 6 the i-prefixed ones; other types leave Qaimetoplamlar
 * untouched. Any error inside the TRY block is written to TriggerErrorLog and then raised again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// This runs before migration 107 creates TriggerErrorLog. SQL Server's deferred name
    /// resolution still lets the trigger be created while that table does not yet exist.
    /// </summary>
    [Migration(106)]
    public class Migration_0106_Qaimeler_qaimetoplamupdtae_trigger : Migration
    {
        public override void Up()
        {
            // The join on qt.idqaime means only totals rows that already exist are updated; an
            // invoice with no matching Qaimetoplamlar row changes nothing there. The RAISERROR at
            // severity 16 makes the UPDATE that fired the trigger report a failure instead of
            // ending silently.
            var sql = @"
IF OBJECT_ID ('[dbo].[qaimetoplamupdate]') IS NOT NULL  
BEGIN
	DROP TRIGGER qaimetoplamupdate
END
GO
create TRIGGER [dbo].[qaimetoplamupdate]
ON [dbo].[Qaimeler]
AFTER UPDATE
AS
BEGIN
    SET NOCOUNT ON;

    BEGIN TRY
        -- idqaimetip = 5 için güncelleme
        UPDATE qt
        SET
            qt.tarix = i.tarix1,
            qt.smebleg = i.mebleg,
            qt.idistifadeci = i.idistifadeci,
            qt.idqaimetip = i.idqaimetip,
            qt.idkassa = i.idkassa,
            qt.senmebleg = i.endirim,
            qt.syekunmebleg = i.yekunmebleg,
            qt.sedvmebleg = i.edvtoplam
        FROM Qaimetoplamlar qt
        INNER JOIN inserted i ON qt.idqaime = i.id
        WHERE i.idqaimetip = 5;

        -- idqaimetip = 6 için güncelleme
        UPDATE qt
        SET
            qt.tarix = i.tarix1,
            qt.ismebleg = i.mebleg,
            qt.idistifadeci = i.idistifadeci,
            qt.idqaimetip = i.idqaimetip,
            qt.idkassa = i.idkassa,
            qt.ienmebleg = i.endirim,
            qt.iyekunmebleg = i.yekunmebleg,
            qt.iedvmebleg = i.edvtoplam
        FROM Qaimetoplamlar qt
        INNER JOIN inserted i ON qt.idqaime = i.id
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
            // The script is split at GO so that the drop and the CREATE TRIGGER run as separate
            // batches.
            Execute.Sql(sql);
        }
        /// <summary>
        /// Down makes no schema change, so the trigger stays after a rollback below 106.
        /// </summary>
        public override void Down()
        {
        }
    }
}

/*
 * Recreates the AFTER UPDATE trigger on Qaimeler. It carries an edited invoice's values onto the
 * hereketler rows whose idqaime equals the invoice id. It reads each updated row from inserted. For
 * idqaimetip 1 and 16 it rewrites medaxil, and for 2 and 15 it rewrites mexaric, along with the
 * dates, user, account, number, manager, cash desk, card and warehouse.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(6)]
    public class Migration_0006_Qaimeler_hereketupdate_trigger_update : Migration
    {
        public override void Up()
        {

            // Every ledger row with that idqaime gets the same values; for types 1, 2, 15 and 16
            // the insert trigger writes just one such row. herekettip is never changed here. Types
            // 5 and 6 have no branch, so editing those invoices leaves their total and payment
            // rows as they were. Example: type-1 invoice 7 edited from a total of 100 to 120 sets
            // medaxil and gorunenmebleg to 120 on the row with idqaime 7.
            string PQ = @"
IF OBJECT_ID ('[dbo].[hereketupdate]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketupdate
END
GO
			CREATE TRIGGER[dbo].[hereketupdate]
					on[dbo].[Qaimeler]
					after update
			as
			declare @id int
			declare @idqaimetip int
			declare @nagdodeme numeric(16,3)
			declare @kreditodeme numeric(16,3)
			declare @bonusodeme numeric(16,3)
			declare @endiimmebleg numeric(16,3)
			declare @idcari int
			declare @idistifadeci int=0
			declare @idemekdas int
			declare @idherekettip int
			declare @gorunenmebleg int
			declare @idkart int=0
			declare @idambar int=0
			declare @idodenistip int=0
			declare @idkassa int=0
			declare @tarix1  date
			declare @tarix2 date
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,3)
			select @id = min(id) from inserted
			while @id is not null
			begin
			select @idcari = idcari from inserted where id = @id
			select @idistifadeci = idistifadeci from inserted where id = @id
			select @idkart = idkart from inserted where id = @id
			select @tarix1 = tarix1 from inserted where id = @id
			select @tarix2 = tarix2 from inserted where id = @id
			select @saat = saat from inserted where id = @id
			select @nomre = nomre from inserted where id = @id
			select @idambar = idambar from inserted where id = @id
			select @yekunmebleg = yekunmebleg from inserted where id = @id
			select @endiimmebleg = endirim from inserted where id = @id
			select @nagdodeme = nagdodeme from inserted where id = @id
			select @bonusodeme = bonusodeme from inserted where id = @id
			select @kreditodeme = kreditodeme from inserted where id = @id
			select @idemekdas = idemekdas from inserted where id = @id
			select @idkassa = idkassa from inserted where id = @id
			select @idqaimetip = idqaimetip from inserted where id = @id
			select @idodenistip = idodenistip from inserted where id = @id

			--SELECT @kompad =@@SERVERNAME from inserted




			if @idqaimetip=1
			begin
			update hereketler
			set


										idqaime=@id, tarix1=@tarix1,tarix2=@tarix2,saat=@saat,medaxil=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end
			if @idqaimetip=2
			begin
			update hereketler
			set


									   idqaime=@id,  tarix1=@tarix1,tarix2=@tarix2,saat=@saat,mexaric=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end

			if @idqaimetip=15
			begin
			update hereketler
			set


									   idqaime=@id,  tarix1=@tarix1,tarix2=@tarix2,saat=@saat,mexaric=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end


			if @idqaimetip=16
			begin
			update hereketler
			set


										 tarix1=@tarix1,tarix2=@tarix2,saat=@saat,medaxil=@yekunmebleg,gorunenmebleg=@yekunmebleg,idistifadeci=@idistifadeci,idcari=@idcari,nomre=@nomre,idmenecer=@idemekdas,idkassa=@idkassa,idkart=@idkart,idambar=@idambar


			WHERE(idqaime = @id)

			end
			select @id = min(id) from inserted where id > @id
			end
			GO
";

            // Both GO-separated batches run in order: the conditional drop, then the CREATE
            // TRIGGER, which must be first in its own batch.
            Execute.Sql(PQ);
        }

        public override void Down()
        {

        }
    }


}

/*
 * Installs an after-update trigger on Qaimeler that rewrites the hereketler rows of an edited
 * invoice, so they match the values hereketeelaveet first posted. Only idqaimetip 1 and 2 are
 * handled. Type 1 refreshes medaxil and type 2 refreshes mexaric with the new yekunmebleg,
 * together with the dates, user, cari, number, manager, kassa, card and ambar. Rows are matched by
 * idqaime equal to the invoice id, so every ledger row of that invoice receives the same values.
 */
using FluentMigrator;
namespace DbMigration.Migrations
{
    /// <summary>
    /// Version 19 runs after 18, which inserts the rows that this trigger updates.
    /// </summary>
    [Migration(19)]
    public class Migration_0019_qaimelere_herekete_update_Trigger : Migration
    {
        public override void Up()
        {
            // Example: raising a type 1 invoice's total from 100 to 120 sets medaxil and
            // gorunenmebleg to 120 on its rows. idherekettip is not in the SET list, so each row
            // keeps its type. An invoice of another type, such as 5 or 6, leaves hereketler
            // unchanged, and if no row has that idqaime the UPDATE affects nothing.
            var queryCrate1Trigger = @"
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
			declare @tarix1  datetime
			declare @tarix2 datetime
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,3)
			select @id = id from inserted
			select @idcari = idcari from inserted
			select @idistifadeci = idistifadeci from inserted
			select @idkart = idkart from inserted
			select @tarix1 = tarix1 from inserted
			select @tarix2 = tarix2 from inserted
			select @saat = saat from inserted
			select @nomre = nomre from inserted
			select @idambar = idambar from inserted
			select @yekunmebleg = yekunmebleg from inserted
			select @endiimmebleg = endirim from inserted
			select @nagdodeme = nagdodeme from inserted
			select @bonusodeme = bonusodeme from inserted
			select @kreditodeme = kreditodeme from inserted
			select @idemekdas = idemekdas from inserted
			select @idkassa = idkassa from inserted
			select @idqaimetip = idqaimetip from inserted
			select @idodenistip = idodenistip from inserted



			if exists (select 1 from inserted where idqaimetip=1)
			begin
			update hereketler
			set


									idqaime=i.id, tarix1=i.tarix1,tarix2=i.tarix2,saat=i.saat,medaxil=i.yekunmebleg,gorunenmebleg=i.yekunmebleg,idistifadeci=i.idistifadeci,idcari=i.idcari,nomre=i.nomre,idmenecer=i.idemekdas,idkassa=i.idkassa,idkart=i.idkart,idambar=i.idambar

			from hereketler inner join inserted i on (hereketler.idqaime = i.id)
			WHERE(i.idqaimetip = 1)

			end
			if exists (select 1 from inserted where idqaimetip=2)
			begin
			update hereketler
			set


								   idqaime=i.id,  tarix1=i.tarix1,tarix2=i.tarix2,saat=i.saat,mexaric=i.yekunmebleg,gorunenmebleg=i.yekunmebleg,idistifadeci=i.idistifadeci,idcari=i.idcari,nomre=i.nomre,idmenecer=i.idemekdas,idkassa=i.idkassa,idkart=i.idkart,idambar=i.idambar

			from hereketler inner join inserted i on (hereketler.idqaime = i.id)
			WHERE(i.idqaimetip = 2)

			end


GO
";

            Execute.Sql(queryCrate1Trigger);
        }

        public override void Down()
        {

        }
    }
}

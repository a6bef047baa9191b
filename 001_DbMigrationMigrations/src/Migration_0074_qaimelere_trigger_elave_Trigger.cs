/*
 * Installs an after-insert trigger on Qaimeler that copies each new invoice into hereketler as one
 * or more movement rows, chosen by idqaimetip. Types 1 and 2 book a single row for yekunmebleg, on
 * the medaxil side and the mexaric side respectively, and carry idambar. Types 5 and 6 book a
 * total row plus one row for each payment part above zero, carry Workperiodid instead of idambar,
 * and use idodeme values that match the ids seeded into odemetipler by migration 73. Invoice types
 * other than 1, 2, 5 and 6 produce no movement rows.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Version 74 runs after 73, so the payment kinds that the idodeme values refer to are seeded
    /// before this trigger starts writing them.
    /// </summary>
    [Migration(74)]
    public class Migration_0074_qaimelere_trigger_elave_Trigger : Migration
    {
        public override void Up()
        {
			// Dropping the trigger first lets the script run again without failing. The GO lines
			// mark batch boundaries, which CREATE TRIGGER needs because it must open its own
			// batch. Every value is read from the inserted pseudo-table. The "--begin" markers are
			// commented out, so each IF guards only the INSERT right after it. A NULL or zero
			// payment fails the "> 0" test and books no row. For example, a type 5 invoice with
			// yekunmebleg 100, nagdodeme 60 and kreditodeme 40 books a mexaric row of 100 with
			// herekettip 2. It then books medaxil rows of 60 with idodeme 1 and 40 with idodeme 2,
			// both with herekettip 3. Type 6 mirrors this: it books the total as medaxil with
			// herekettip 1016, and the payments, kredit among them, as mexaric with herekettip 4.
			string query = @"
IF OBJECT_ID ('[dbo].[hereketeelaveet]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketeelaveet
END
GO
	create TRIGGER[dbo].[hereketeelaveet]
					on[dbo].[Qaimeler]
					after insert
			as
			declare @id int
			declare @idqaimetip int
			declare @nagdodeme numeric(16,3)
			declare @kreditodeme numeric(16,3)
			declare @bonusodeme numeric(16,3)
			declare @kredit decimal(16,3)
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
			declare @Workperiodid int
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
			select @kredit = kredit from inserted where id = @id
			select @idemekdas = idemekdas from inserted where id = @id
			select @idkassa = idkassa from inserted where id = @id
			select @idqaimetip = idqaimetip from inserted where id = @id
			select @idodenistip = idodenistip from inserted where id = @id
			select @Workperiodid = Workperiodid from inserted where id = @id

		if @idqaimetip=1
			begin
			INSERT INTO hereketler
										 (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end
			if @idqaimetip=2
			begin
			INSERT INTO hereketler
										 (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1015, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end

		  if @idqaimetip=5
			begin
			INSERT INTO hereketler
										 (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,2, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)

				   

			if @nagdodeme>0
			--begin
			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)



			if @kreditodeme>0

			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)


			
			if @kredit>0

			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,5, @tarix1, @tarix2, @saat, @kredit, @kredit, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)


			if @bonusodeme>0

			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)


			end

			if @idqaimetip=6
			begin
			INSERT INTO hereketler
										 (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1016, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)

					   
			if @nagdodeme>0
			--begin
			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)


			if @kreditodeme>0
			--begin
			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)

			if @kredit>0
			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,5, @tarix1, @tarix2, @saat, @kredit, @kredit, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)

			if @bonusodeme>0
			--begin
			INSERT INTO hereketler
										 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart,Workperiodid)
			VALUES(@id,3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart,@Workperiodid)

			end

			select @id = min(id) from inserted where id > @id
			end

GO
";
			// Up only queues the script; the runner sends it to the database when migration 74 is
			// applied.
			Execute.Sql(query);
        }
        public override void Down()
        {
         
        }
    }
}

/*
 * Installs an after-insert trigger on Qaimeler that posts each new invoice to hereketler, the
 * table that pOdeme_Istifadecili_Vardiya totals. The invoice's columns are copied from inserted
 * into variables, and idqaimetip decides which rows are written. Types 1 and 2 each write one row
 * with yekunmebleg, in medaxil with idherekettip 1 or in mexaric with 1015, and carry idambar.
 * Types 5 and 6 write a total row with idherekettip 2 or 1016, then one row for each positive
 * payment amount, and carry Workperiodid. Any other type writes nothing.
 */
using FluentMigrator;
namespace DbMigration.Migrations
{
    /// <summary>
    /// Version 18 runs before 19, whose update trigger rewrites the type 1 and 2 rows that this
    /// trigger inserts.
    /// </summary>
    [Migration(18)]
    public class Migration_0018_qaimelere_herekete_elave_Trigger: Migration
    {
        public override void Up()
        {
            // For type 5 the payments are medaxil rows with idherekettip 3, and for type 6 they
            // are mexaric rows with idherekettip 4. idodeme is 1 for nagdodeme, 2 for kreditodeme
            // and 3 for bonusodeme, and the procedure joins these values to odemetipler. Example:
            // a type 5 invoice of 50, paid 30 in cash and 20 on credit, gives a total row of 50
            // plus payment rows of 30 and 20. An amount of zero or null fails its > 0 test and
            // adds no row. Because begin is commented out, each if guards only the single INSERT
            // that follows it.
            var queryCrate18Trigger = @"
IF OBJECT_ID ('[dbo].[hereketeelaveet]') IS NOT NULL  
BEGIN
	DROP TRIGGER hereketeelaveet
END
GO
CREATE TRIGGER[dbo].[hereketeelaveet]
					on[dbo].[Qaimeler]
					after insert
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

            // The drop-then-create script is sent in GO-separated batches, so the CREATE TRIGGER
            // statement begins a batch of its own.
            Execute.Sql(queryCrate18Trigger);
        }

        public override void Down()
        {

        }
    }
}

/*
 * Recreates the AFTER INSERT trigger on Qaimeler that writes each new invoice into the hereketler
 * ledger. The trigger copies the inserted invoice's columns into variables and branches on
 * idqaimetip. Types 1, 2, 15 and 16 get one ledger row for the invoice total. Types 5 and 6 get a
 * total row plus one row for each positive payment, with idodeme 1, 2 and 3 for the cash, credit
 * and bonus amounts. Migration 6 recreates the matching update trigger, which edits these rows by
 * idqaime.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// FluentMigrator applies versions in ascending order and records each one, so this script runs
    /// once per database, after the deleted-rows log of version 4.
    /// </summary>
    [Migration(5)]
    public class Migration_0005_Qaimeler_hereketeelaveet_trigger_update : Migration
    {
        /// <summary>
        /// The conditional drop and the CREATE TRIGGER sit in separate GO batches, because CREATE
        /// TRIGGER must open its own batch.
        /// </summary>
        public override void Up()
        {

            // Types 1 and 16 put yekunmebleg in medaxil with herekettip 1; type 2 puts it in
            // mexaric with 1015 and type 15 in mexaric with 2; these four also store idambar. Type
            // 5 books the total as mexaric (2) and its payments as medaxil (3); type 6 does the
            // reverse: total medaxil (1016), payments mexaric (4). The payment IFs sit inside that
            // type's BEGIN...END, and each governs only the INSERT after it. A zero or NULL
            // payment adds no row. Example: type 5 with total 100, cash 60, credit 40 and bonus 0
            // gives mexaric 100, then medaxil 60 with idodeme 1 and medaxil 40 with idodeme 2.
            string PQ = @"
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
			declare @tarix1  date
			declare @tarix2 date
			declare @saat datetime
			declare @nomre nvarchar(50)
			declare @yekunmebleg numeric(16,3)
			declare qaimecur cursor local fast_forward for
			select id, idcari, idistifadeci, idkart, tarix1, tarix2, saat, nomre, idambar, yekunmebleg, endirim, nagdodeme, bonusodeme, kreditodeme, idemekdas, idkassa, idqaimetip, idodenistip from inserted
			open qaimecur
			fetch next from qaimecur into @id, @idcari, @idistifadeci, @idkart, @tarix1, @tarix2, @saat, @nomre, @idambar, @yekunmebleg, @endiimmebleg, @nagdodeme, @bonusodeme, @kreditodeme, @idemekdas, @idkassa, @idqaimetip, @idodenistip
			while @@FETCH_STATUS = 0
			begin

			--SELECT @kompad =@@SERVERNAME from inserted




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

			if @idqaimetip=15
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,2, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end


			if @idqaimetip=16
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart, idambar)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1, @idcari, @nomre, @idemekdas, @idkassa, @idkart, @idambar)

			end

			if @idqaimetip=5
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,2, @idcari, @nomre, @idemekdas, @idkassa, @idkart)




			if @nagdodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart)



			if @kreditodeme>0

			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart)



			if @bonusodeme>0

			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci,3, @idcari, @nomre, @idemekdas, @idkassa, @idkart)


			end

			if @idqaimetip=6
			begin
			INSERT INTO hereketler
									 (idqaime, tarix1, tarix2, saat, medaxil, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id, @tarix1, @tarix2, @saat, @yekunmebleg, @yekunmebleg, @idistifadeci,1016, @idcari, @nomre, @idemekdas, @idkassa, @idkart)




			if @nagdodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,1, @tarix1, @tarix2, @saat, @nagdodeme, @nagdodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart)


			if @kreditodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,2, @tarix1, @tarix2, @saat, @kreditodeme, @kreditodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart)

			if @bonusodeme>0
			--begin
			INSERT INTO hereketler
									 (idqaime, idodeme, tarix1, tarix2, saat, mexaric, gorunenmebleg, idistifadeci, idherekettip, idcari, nomre, idmenecer, idkassa, idkart)
			VALUES(@id,3, @tarix1, @tarix2, @saat, @bonusodeme, @bonusodeme, @idistifadeci,4, @idcari, @nomre, @idemekdas, @idkassa, @idkart)

			end
			fetch next from qaimecur into @id, @idcari, @idistifadeci, @idkart, @tarix1, @tarix2, @saat, @nomre, @idambar, @yekunmebleg, @endiimmebleg, @nagdodeme, @bonusodeme, @kreditodeme, @idemekdas, @idkassa, @idqaimetip, @idodenistip
			end
			close qaimecur
			deallocate qaimecur
			GO
";

            // Existing hereketler rows are not rewritten; only invoices inserted after this runs
            // pass through the new trigger.
            Execute.Sql(PQ);
        }

        public override void Down()
        {
          
        }
    }


}

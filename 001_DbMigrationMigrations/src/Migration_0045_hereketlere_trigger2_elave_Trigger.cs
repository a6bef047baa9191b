/*
 * Recreates trigger2 on hereketler so that every insert adds a matching herekettoplam row. The
 * trigger reads the columns of inserted into scalar variables. It then uses idherekettip to choose
 * between medaxil and mexaric, and idodeme to choose the cash, card or bonus column. Combinations
 * outside those codes only print a blank and insert nothing.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(45, TransactionBehavior.Default)]
	public class Migration_0045_hereketlere_trigger2_elave_Trigger : Migration
    {
        public override void Up()
        {
			// idherekettip 3 writes medaxil into a …medaxil column and 4 writes mexaric into a
			// …mexaric column. idodeme 1, 2 and 3 select nagd, kart and bonus. Example: a row with
			// idherekettip 3, idodeme 2 and medaxil 50 yields a herekettoplam row with kartmedaxil
			// 50 plus the same id, user, date, time and kassa. The other amount columns are not
			// given values.
			string sql = @"
IF OBJECT_ID ('[dbo].[trigger2]') IS NOT NULL  
BEGIN
	DROP TRIGGER trigger2
END
GO
	create trigger [dbo].[trigger2]
			on [dbo].[hereketler]
			after insert
			as
			begin
			Declare @IDHEREKETTIP int
			Declare @ID int
			Declare @IDODEME int
			Declare @idkassa int
			Declare @IDISTIFADECI int
			Declare @TARIX1 datetime
			Declare @saat datetime
			Declare @MEDAXIL numeric(16, 3)
			Declare @MEXARIC numeric(16, 3)
			Declare hereket_cursor cursor local fast_forward for
				Select idherekettip, id, idodeme, idkassa, idistifadeci, tarix1, medaxil, mexaric, saat from inserted
			open hereket_cursor
			fetch next from hereket_cursor into @IDHEREKETTIP, @ID, @IDODEME, @idkassa, @IDISTIFADECI, @TARIX1, @MEDAXIL, @MEXARIC, @saat
			while @@FETCH_STATUS = 0
			begin

			if (@IDHEREKETTIP=3)
				if (@IDODEME=1)
					insert into herekettoplam(idhereket, iduser, tarix,saat,nagdmedaxil,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEDAXIL,@idkassa)
				else if (@IDODEME=2)
					insert into herekettoplam(idhereket, iduser, tarix,saat, kartmedaxil,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEDAXIL,@idkassa)
				else if (@IDODEME=3)
					insert into herekettoplam(idhereket, iduser, tarix,saat, bonusmedaxil,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEDAXIL,@idkassa)
				else print(' ')
			else if (@IDHEREKETTIP=4)
				if (@IDODEME=1)
					insert into herekettoplam(idhereket, iduser, tarix,saat, nagdmexaric,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEXARIC,@idkassa)
				else if (@IDODEME=2)
					insert into herekettoplam(idhereket, iduser, tarix,saat, kartmexaric,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEXARIC,@idkassa)
				else if (@IDODEME=3)
					insert into herekettoplam(idhereket, iduser, tarix,saat, bonusmexaric,idkassa) values (@ID, @IDISTIFADECI, @TARIX1,@saat, @MEXARIC,@idkassa)
				else print(' ')
			else print(' ')
			fetch next from hereket_cursor into @IDHEREKETTIP, @ID, @IDODEME, @idkassa, @IDISTIFADECI, @TARIX1, @MEDAXIL, @MEXARIC, @saat
			end
			close hereket_cursor
			deallocate hereket_cursor
			end


			

GO
";
			Execute.Sql(sql);
		}

        public override void Down()
        {
        }
    }
}

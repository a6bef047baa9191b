/*
 * Recreates the menfetelave trigger on malhereket, which logs profit data into Menfeet after an
 * insert. The trigger checks idqaimetipi of each inserted row.
 * Types 5 and 15 record the cixan quantity, while types 6 and 16 record the giren quantity. Any
 * other type writes nothing.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(44, TransactionBehavior.Default)]
	public class Migration_0044_menfeetelave_Trigger : Migration
	{
		public override void Up()
		{
			// The trigger body has no BEGIN…END and runs up to GO. For all four types, the
			// idqaimetipi value is copied into idmenfettipi and endrimsonracixanqiymet is stored
			// as satilanqiymet. Example: an inserted type 6 row with giren 2 and id 40 gives a
			// Menfeet row with idmalhereket 40, cixanmiqdar 2 and idmenfettipi 6.
			var sql = @"
IF OBJECT_ID ('[dbo].[menfetelave]') IS NOT NULL  
BEGIN
	DROP TRIGGER menfetelave
END
GO
	create trigger [dbo].[menfetelave]
			on [dbo].[malhereket]
			after insert 
			as

			declare @id int
			declare @idqaimetipi int
			declare @idmal int
			declare @menfetqiymet numeric(16,3)
			declare @giren numeric(16,3)
			declare @cixan numeric(16,3)
			declare @endrimsonracixanqiymet numeric(16,3)
			declare @tarix1  date
			declare @saat datetime
			select @id=id from inserted
			select @idmal=idmal from inserted
			select @idqaimetipi=idqaimetipi from inserted
			select @menfetqiymet=menfetqiymet from inserted
			select @giren=giren from inserted
			select @cixan=cixan from inserted
			select @endrimsonracixanqiymet=endrimsonracixanqiymet from inserted
			select @tarix1=tarix1 from inserted
			select @saat=saat from inserted



			--SELECT @kompad=@@SERVERNAME from inserted
			if exists(select 1 from inserted where idqaimetipi=5)
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			SELECT id,cast(tarix1 as date),saat,menfetqiymet,endrimsonracixanqiymet,cixan,idmal,5 from inserted where idqaimetipi=5
			end

			if exists(select 1 from inserted where idqaimetipi=15)
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			SELECT id,cast(tarix1 as date),saat,menfetqiymet,endrimsonracixanqiymet,cixan,idmal,15 from inserted where idqaimetipi=15
			end

			if exists(select 1 from inserted where idqaimetipi=6)
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			SELECT id,cast(tarix1 as date),saat,menfetqiymet,endrimsonracixanqiymet,giren,idmal,6 from inserted where idqaimetipi=6
			end

			if exists(select 1 from inserted where idqaimetipi=16)
			begin

			INSERT INTO Menfeet
									 (idmalhereket,tarix,saat,menfetqiymet,satilanqiymet,cixanmiqdar,idmehsul,idmenfettipi)
			SELECT id,cast(tarix1 as date),saat,menfetqiymet,endrimsonracixanqiymet,giren,idmal,16 from inserted where idqaimetipi=16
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

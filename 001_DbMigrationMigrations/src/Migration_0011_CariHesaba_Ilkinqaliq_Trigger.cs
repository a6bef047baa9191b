/*
 * Installs an after-insert trigger on cariler that records a new customer's opening balance,
 * ilkqaliq, as a hereketler row. A positive balance goes to mexaric with idherekettip 1013. A
 * negative one is negated into medaxil with idherekettip 1014, so -200 gives medaxil 200 and
 * gorunenmebleg 200. A balance of zero or null adds no row.
 */
using FluentMigrator;
namespace DbMigration.Migrations
{
    [Migration(11)]
    public class Migration_0011_CariHesaba_Ilkinqaliq_Trigger: Migration
    {
        public override void Up()
        {
            // The row's idcari is the id of the new cariler row, and tarix1, tarix2 and saat all
            // come from GETDATE() when the insert happens. The qeydler text differs between the
            // two cases, and gorunenmebleg always holds the positive amount.
            var queryCrate11Trigger = @"
IF OBJECT_ID ('[dbo].[carhesabiilkqaliq]') IS NOT NULL  
BEGIN
	DROP TRIGGER carhesabiilkqaliq
END
GO
CREATE TRIGGER[dbo].[carhesabiilkqaliq]
				on[dbo].[cariler]
				after insert
as
declare @id int
declare @idherekettip int
declare @medaxil numeric(16,3)
declare @mexaric numeric(16,3)
declare @gorunenmebleg numeric (16,3)
declare @idcari int
declare @tarix1 datetime
declare @tarix2 datetime
declare @saat datetime
declare @idistifadeci int
declare @qeydler nvarchar(200)
declare @ilkqaliq numeric (18,3)
select @id=id from inserted
select @tarix1=GETDATE() from inserted
select @tarix2=GETDATE() from inserted
select @saat=GETDATE() from inserted
select @idcari=id from inserted
select @idistifadeci=1 from inserted
select @ilkqaliq=ilkqaliq from inserted


if exists(select 1 from inserted where ilkqaliq>0)
begin
INSERT INTO hereketler
                         (idherekettip,medaxil,mexaric,gorunenmebleg,idcari,tarix1,tarix2,saat,qeydler)
SELECT        1013,0,ilkqaliq,ilkqaliq,id,@tarix1,@tarix2,@saat,'Evvelden Borclu' from inserted where ilkqaliq>0


end

if exists(select 1 from inserted where ilkqaliq<0)
begin
INSERT INTO hereketler
                          (idherekettip,medaxil,mexaric,gorunenmebleg,idcari,tarix1,tarix2,saat,qeydler)
SELECT         1014,ilkqaliq*-1,0,ilkqaliq*-1,id,@tarix1,@tarix2,@saat,'Evvelden Alacaqli' from inserted where ilkqaliq<0


end


GO
";

            Execute.Sql(queryCrate11Trigger);
        }

        public override void Down()
        {

        }
    }
}

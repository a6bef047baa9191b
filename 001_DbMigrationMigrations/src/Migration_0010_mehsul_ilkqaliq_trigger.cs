/*
 * Installs an after-insert trigger on mehsul that turns a new product's ilkqaliq into a malhereket
 * stock movement, one for each product the insert adds, with its id, name, barcode and quantity.
 * A positive quantity is written to giren with idqaimetipi 13. A
 * negative one is negated into cixan with idqaimetipi 14, so -5 gives cixan 5. A quantity of zero
 * or null adds no row.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Version 10 fixes this step's place in the run order, and the runner records it so it is
    /// applied once.
    /// </summary>
    [Migration(10)]
    public class Migration_0010_mehsul_ilkqaliq_trigger : Migration
    {
        public override void Up()
        {
            // The script drops any existing trigger before creating it, so a rerun replaces the
            // trigger and does not fail on a duplicate name. GO splits the script into batches,
            // because CREATE TRIGGER must start its own batch. The dates and time come from
            // GETDATE() when the insert happens, and idistifadeci is written as 1.
            var queryMehsulUpdateTrigger= @"
IF OBJECT_ID ('[dbo].[mehsulilkqaliq]') IS NOT NULL  
BEGIN
	DROP TRIGGER mehsulilkqaliq
END
GO
			CREATE TRIGGER[dbo].[mehsulilkqaliq]
					on[dbo].[mehsul]
					after insert
			as
			declare @id int
declare @idqaimetip int
declare @ilkqaliq numeric(18,3)
declare @idcari int
declare @idistifadeci int=0
declare @idemekdas int
declare @idherekettip int
declare @gorunenmebleg int
declare @mehsul nvarchar(200)
declare @barkod nvarchar(100)
declare @idkart int=0
declare @qeydler nvarchar(200)
declare @idodenistip int=0
declare @idkassa int=0
declare @tarix1  date
declare @tarix2 date
declare @saat datetime
declare @nomre nvarchar(50)
declare @yekunmebleg numeric(16,2)
select @id=id from inserted
select @tarix1=GETDATE() from inserted
select @tarix2=GETDATE() from inserted
select @saat=GETDATE() from inserted
select @idcari=0 from inserted
select @idistifadeci=1 from inserted
select @idkart=0 from inserted
select @ilkqaliq=ilkqaliq from inserted
select @mehsul=mehsul from inserted
select @barkod=barkod from inserted



--SELECT @kompad=@@SERVERNAME from inserted

if exists (select 1 from inserted where ilkqaliq>0)
begin
INSERT INTO malhereket
                         (idmal,giren,cixan,tarix1,tarix2,saat,idistifadeci,idqaimetipi,mehsulad,barkod,qeydler)
SELECT        id,ilkqaliq,0,@tarix1,@tarix2,@saat,1,13,mehsul,barkod,'İlk sayim' FROM inserted WHERE ilkqaliq>0


end

if exists (select 1 from inserted where ilkqaliq<0)
begin
INSERT INTO malhereket
                         (idmal,cixan,giren,tarix1,tarix2,saat,idistifadeci,idqaimetipi,mehsulad,barkod,qeydler)
SELECT        id,ilkqaliq * -1,0,@tarix1,@tarix2,@saat,1,14,mehsul,barkod,'Ilk sayim' FROM inserted WHERE ilkqaliq<0


end

			GO
";

            Execute.Sql(queryMehsulUpdateTrigger);
        }

        public override void Down()
        {

        }
    }
}

/*
 * Replaces the trMalhereket trigger on malhereket. After each insert or update, it copies the
 * price, supplier and sale price from the latest idqaimetipi 1 movement of each affected product
 * into mehsul.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(49, TransactionBehavior.Default)]
	public class Migration_0049_malhereket_yenir_Trigger : Migration
	{
		public override void Up()
		{
			// The cursor visits every idqaimetipi 1 row in inserted, so a product that appears
			// twice is updated twice with the same result. All three subqueries sort by tarix1 and
			// then id, both descending, so they read the same row. If two rows share a tarix1, the
			// one with id 12 wins over the one with id 10.
			var sql = @"
IF OBJECT_ID ('[dbo].[trMalhereket]') IS NOT NULL  
BEGIN
	DROP TRIGGER trMalhereket
END
GO
	
create TRIGGER [dbo].[trMalhereket] ON [dbo].[malhereket]
AFTER INSERT,UPDATE  NOT FOR REPLICATION 
AS 
BEGIN

    DECLARE @idmal INT
 
   	DECLARE trMalhereket_Cursor CURSOR FOR 
	SELECT idmal FROM inserted WHERE idqaimetipi=1

	OPEN trMalhereket_Cursor
	FETCH NEXT FROM trMalhereket_Cursor INTO @idmal
	WHILE @@FETCH_STATUS <> -1
	BEGIN   
	   UPDATE mehsul
	   SET aqiymet=(SELECT TOP 1  qiymet FROM malhereket where idmal=@idmal AND idqaimetipi=1 ORDER BY tarix1 DESC, id DESC),
	   idtedaukcu=(SELECT TOP 1  idcari FROM malhereket where idmal=@idmal AND idqaimetipi=1 ORDER BY tarix1 DESC, id DESC),
	   sqiymet=(SELECT TOP 1  satisqiymeti FROM malhereket where idmal=@idmal AND idqaimetipi=1 ORDER BY tarix1 DESC, id DESC)
	   WHERE id=@idmal
	   FETCH NEXT FROM trMalhereket_Cursor INTO  @idmal
    END
    CLOSE trMalhereket_Cursor
    DEALLOCATE trMalhereket_Cursor
END
GO
";
			Execute.Sql(sql);
		}

		public override void Down()
		{
		}
	}
}

/*
 * Adds the silinensatislar table and an AFTER DELETE trigger on malhereket. Each stock-movement
 * row deleted from malhereket is copied into that table with its invoice, account, warehouse,
 * item, quantity and price values. Up creates the table before the trigger that writes to it, and
 * Down drops the trigger before the table.
 */
using FluentMigrator;
using System;

namespace DbMigration.Migrations
{
    [Migration(4)]
    public class Migration_0004_malhereket_silinensatislar : Migration
    {
        public override void Up()
        {

            // Creation is skipped when the table already exists, so rows already logged there are
            // kept; the trigger below is still recreated either way.
            if (!Schema.Table("silinensatislar").Exists())
            {
                Create.Table("silinensatislar")
                   .WithColumn("id").AsInt32().PrimaryKey().Identity()
                   .WithColumn("idqaime").AsInt32().Nullable()
                   .WithColumn("idqaimetipi").AsInt32().Nullable()
                   .WithColumn("idcari").AsInt32().Nullable()
                   .WithColumn("idambar").AsInt32().Nullable()
                   .WithColumn("idmal").AsInt32().Nullable()
                   .WithColumn("tarix1").AsDateTime().Nullable()
                   .WithColumn("tarix2").AsDateTime().Nullable()
                   .WithColumn("saat").AsDateTime().Nullable()
                   .WithColumn("giren").AsDecimal(16, 3).Nullable()
                   .WithColumn("cixan").AsDecimal(16, 3).Nullable()
                   .WithColumn("girenqiymet").AsDecimal(16, 3).Nullable()
                   .WithColumn("cixanqiymet").AsDecimal(16, 3).Nullable()
                   .WithColumn("idistifadeci").AsInt32().Nullable()
                   .WithColumn("miqdar").AsDecimal(16, 3).Nullable()
                   .WithColumn("qiymet").AsDecimal(16, 3).Nullable()
                   .WithColumn("satici").AsFixedLengthAnsiString(50).Nullable()                   
                   .WithColumn("silinmesaati").AsDateTime().Nullable();
            }

            // Dropping the trigger first lets Up run whether or not it already exists. GO splits
            // the script into batches because CREATE TRIGGER must be the first statement of its
            // batch. INSERT...SELECT from deleted logs one row per removed movement, even when one
            // statement deletes many. Only the eleven listed columns are filled; the date, user,
            // seller and deletion-time columns get no value from this trigger.
            string PQ = @"
IF OBJECT_ID ('[dbo].[silindiginde]') IS NOT NULL  
BEGIN
	DROP TRIGGER silindiginde
END
GO
CREATE TRIGGER [dbo].[silindiginde] ON [dbo].[malhereket]
	AFTER DELETE
AS 
	INSERT INTO silinensatislar(
		idqaime, idqaimetipi, idcari,
		idambar, idmal,
		giren,cixan, girenqiymet, cixanqiymet, miqdar, qiymet)
		SELECT idqaime, idqaimetipi, idcari, idambar, idmal, giren, cixan, girenqiymet, cixanqiymet, miqdar, qiymet  FROM deleted

GO
";


            Execute.Sql(PQ);
        }

        public override void Down()
        {

            string PQ = @"
IF OBJECT_ID ('[dbo].[silindiginde]') IS NOT NULL  
BEGIN
	DROP TRIGGER silindiginde
END
GO
";

            Execute.Sql(PQ);

            // The trigger goes first: if the table were dropped while the trigger remained, any
            // later delete on malhereket would fail inside the trigger's insert and be rolled
            // back.
            Delete.Table("silinensatislar");
        }
    }


}

/*
 * Creates an archive table whose columns mirror the movement rows of hereketler plus a deletion
 * time, so the trigger added by version 8 has somewhere to copy deleted rows; Down drops it again.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(7)]
    public class Migration_0007_silinen_hereketler : Migration
    {
        public override void Up()
        {

            // The existence check lets Up run against a database that already has the table
            // without failing.
            if (!Schema.Table("silinenhereketler").Exists())
            {
                // Every column except id is nullable so any row copied from deleted fits;
                // idhereket keeps the original row id while id is a new identity.
                Create.Table("silinenhereketler")
               .WithColumn("id").AsInt32().PrimaryKey().Identity()
               .WithColumn("idhereket").AsInt32().Nullable()
               .WithColumn("idqaime").AsInt32().Nullable()
               .WithColumn("idherekettip").AsInt32().Nullable()
               .WithColumn("idkart").AsInt32().Nullable()
               .WithColumn("idteyinat").AsInt32().Nullable()
               .WithColumn("medaxil").AsDecimal(16, 3).Nullable()
               .WithColumn("mexaric").AsDecimal(16, 3).Nullable()
               .WithColumn("gorunenmebleg").AsDecimal(16, 3).Nullable()
               .WithColumn("idkassa").AsInt32().Nullable()
               .WithColumn("idcari").AsInt32().Nullable()
               .WithColumn("idodeme").AsInt32().Nullable()
               .WithColumn("tarix1").AsDateTime().Nullable()
               .WithColumn("tarix2").AsDateTime().Nullable()
               .WithColumn("saat").AsDateTime().Nullable()
               .WithColumn("qaimeno").AsFixedLengthAnsiString(150).Nullable()
               .WithColumn("qeydler").AsFixedLengthAnsiString(50).Nullable()
               .WithColumn("idistifadeci").AsInt32().Nullable()
               .WithColumn("silinmesaat").AsDateTime().Nullable();
            }
        }

        public override void Down()
        {
            Delete.Table("silinenhereketler");

        }
    }

}

/*
 * Creates the Terminals table, with an identity id and a nullable nvarchar(150) name, when it does
 * not exist, and seeds a single row named Server.
 */
using FluentMigrator;
using FluentMigrator.Builders;
using FluentMigrator.Expressions;
using System;

namespace DbMigration.Migrations
{
	[Migration(43, TransactionBehavior.Default)]
    public class Migration_0043_Terminals_CreateTable : Migration
    {
		public override void Up()
        {
			if (!Schema.Table("Terminals").Exists())
            {
				Create.Table("Terminals").
					WithColumn("id").AsInt32().PrimaryKey().Identity().
					WithColumn("Terminalname").AsCustom("nvarchar(150)").Nullable();

                // The seed row is inserted only together with a new table, so an existing
                // Terminals table never receives a duplicate Server row.
                Insert.IntoTable("Terminals").
					Row(new { Terminalname = "Server"});
            }
		}

        public override void Down()
        {
			// Down drops the table without any existence check.
			Delete.Table("Terminals");
		}
    }
}

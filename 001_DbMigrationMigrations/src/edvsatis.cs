/*
 * Adds a boolean edvsatis column to the ayar table, defaulting to false.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(50, TransactionBehavior.Default)]
	public class edvsatis : Migration
	{
		public override void Up()
		{
			Create.Column("edvsatis").OnTable("ayar").AsBoolean().WithDefaultValue(0);
		}

		public override void Down()
		{
		}
	}
}

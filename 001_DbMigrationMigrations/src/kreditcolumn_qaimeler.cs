/*
 * Adds a decimal(16,3) kredit column to qaimeler, with a default of 0; the trigger and the sales
 * reports read it.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(70)]
    public class kreditcolumn_qaimeler : Migration
    {
        public override void Up()
        {
			Create.Column("kredit").OnTable("qaimeler").AsDecimal(16,3).WithDefaultValue(0);
        }
		public override void Down()
        {
         
        }
    }
}

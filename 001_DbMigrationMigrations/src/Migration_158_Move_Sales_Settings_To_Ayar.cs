/*
 * Adds two nullable bit columns, bitenmehsul and miqdarqaliq, to Ayar, each only when COL_LENGTH
 * reports it missing, so Up can run again without failing.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(158)]
public class Migration_158_Move_Sales_Settings_To_Ayar : Migration
{
    public override void Up()
    {
        Execute.Sql(@"
IF COL_LENGTH('dbo.Ayar', 'bitenmehsul') IS NULL
BEGIN
    ALTER TABLE dbo.Ayar ADD bitenmehsul bit NULL;
END
");

        Execute.Sql(@"
IF COL_LENGTH('dbo.Ayar', 'miqdarqaliq') IS NULL
BEGIN
    ALTER TABLE dbo.Ayar ADD miqdarqaliq bit NULL;
END
");
    }

    public override void Down()
    {
        DropColumnIfExists("bitenmehsul");
        DropColumnIfExists("miqdarqaliq");
    }

    /// <summary>
    /// SQL Server will not drop a column while a default constraint is bound to it, so this method
    /// looks up that constraint by column and drops it through dynamic SQL first. columnName is
    /// pasted into the SQL text unquoted, so it must be a plain column name.
    /// </summary>
    private void DropColumnIfExists(string columnName)
    {
        Execute.Sql(@"
IF COL_LENGTH('dbo.Ayar', '" + columnName + @"') IS NOT NULL
BEGIN
    DECLARE @constraintName nvarchar(128);

    SELECT @constraintName = dc.name
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.Ayar')
      AND c.name = '" + columnName + @"';

    IF @constraintName IS NOT NULL
    BEGIN
        DECLARE @dropSql nvarchar(400) = N'ALTER TABLE dbo.Ayar DROP CONSTRAINT ' + QUOTENAME(@constraintName);
        EXEC(@dropSql);
    END

    ALTER TABLE dbo.Ayar DROP COLUMN " + columnName + @";
END
");
    }
}

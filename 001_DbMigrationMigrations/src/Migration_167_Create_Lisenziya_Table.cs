/*
 * Creates dbo.lisenziya, with an identity key, a title and a sontarix text column, only when the
 * table is absent. Down drops it only if it exists.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(167)]
public class Migration_167_Create_Lisenziya_Table : Migration
{
    public override void Up()
    {
        Execute.Sql(@"
IF OBJECT_ID('dbo.lisenziya', 'U') IS NULL
BEGIN
    CREATE TABLE dbo.lisenziya
    (
        id int IDENTITY(1,1) NOT NULL
            CONSTRAINT PK_lisenziya PRIMARY KEY,
        title nvarchar(255) NOT NULL,
        sontarix nvarchar(512) NOT NULL
    );
END
");
    }

    public override void Down()
    {
        Execute.Sql(@"
IF OBJECT_ID('dbo.lisenziya', 'U') IS NOT NULL
BEGIN
    DROP TABLE dbo.lisenziya;
END
");
    }
}

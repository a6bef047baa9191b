/*
 * Adds one bit permission column to dbo.selahiyetler and removes it on rollback. Up checks the
 * server version and that the table exists, then adds the column with a default of 1, so existing
 * permission rows start with the permission granted.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Separate permission catalog column: satisalisqiymetgorme.
    /// </summary>
    [Migration(184, TransactionBehavior.Default)]
    public class Migration_184_Add_Sales_Purchase_Price_Permission : Migration
    {
        private const string SalesPurchasePricePermissionColumn = "satisalisqiymetgorme";
        /// <summary>
        /// RETURN ends only this batch. The severity 16 error is raised to the client as an
        /// exception.
        /// </summary>
        private const string RequirePermissionTableSql = @"
IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL
BEGIN
    RAISERROR(N'dbo.selahiyetler table is required for migration 184.', 16, 1);
    RETURN;
END;
";

        public override void Up()
        {
            SqlServerCompatibilityMigrationSql.EnsureAtLeastSqlServer2008(this);
            Execute.Sql(RequirePermissionTableSql);
            Execute.Sql(BuildAddPermissionColumnSql(SalesPurchasePricePermissionColumn));
        }

        public override void Down()
        {
            Execute.Sql(BuildDropPermissionColumnSql(SalesPurchasePricePermissionColumn));
        }

        /// <summary>
        /// Raises an error instead of altering a column that already exists, so an existing column
        /// keeps its type and values.
        /// </summary>
        private static string BuildAddPermissionColumnSql(string columnName)
        {
            return @"
IF COL_LENGTH(N'dbo.selahiyetler', N'" + columnName + @"') IS NOT NULL
BEGIN
    RAISERROR(
        N'dbo.selahiyetler." + columnName + @" already exists. Migration 184 did not modify it.',
        16,
        1
    );
    RETURN;
END;

EXEC(N'
    ALTER TABLE dbo.selahiyetler
    ADD [" + columnName + @"] bit NOT NULL
        CONSTRAINT DF_selahiyetler_" + columnName + @" DEFAULT (1) WITH VALUES;
');
";
        }

        /// <summary>
        /// A column with a bound default cannot be dropped, so the default is looked up in the
        /// catalog by column, whatever its name, and dropped first through QUOTENAME. The batch is
        /// skipped when the table or the column is gone.
        /// </summary>
        private static string BuildDropPermissionColumnSql(string columnName)
        {
            return @"
IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NOT NULL
   AND COL_LENGTH(N'dbo.selahiyetler', N'" + columnName + @"') IS NOT NULL
BEGIN
    DECLARE @DefaultConstraint sysname;

    SELECT @DefaultConstraint = dc.name
    FROM sys.default_constraints AS dc
    INNER JOIN sys.columns AS c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND c.name = N'" + columnName + @"';

    IF @DefaultConstraint IS NOT NULL
    BEGIN
        DECLARE @DropDefaultSql nvarchar(max);
        SET @DropDefaultSql =
            N'ALTER TABLE dbo.selahiyetler DROP CONSTRAINT '
            + QUOTENAME(@DefaultConstraint);
        EXEC sys.sp_executesql @DropDefaultSql;
    END;

    EXEC(N'ALTER TABLE dbo.selahiyetler DROP COLUMN [" + columnName + @"];');
END;
";
        }
    }
}

/*
 * Adds the bit column mehsulauditlogaktiv to dbo.Ayar as a NOT NULL flag defaulting to 1. When the
 * column already exists, Up brings it to that same shape by filling NULLs, tightening nullability
 * and adding any missing default. Down removes the column together with whatever default
 * constraint it carries. Both directions do nothing when dbo.Ayar is absent.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(174, TransactionBehavior.Default)]
    public class Migration_174_Add_MehsulAuditLog_Setting_To_Ayar : Migration
    {
        public override void Up()
        {
            // Every step is guarded, so a rerun or a half-built column ends in the same state.
            // Statements that touch an existing column go through EXEC, so they are compiled only
            // when reached and not when the batch is parsed. WITH VALUES makes existing rows start
            // at 1 on a freshly added column.
            Execute.Sql(
                """
                IF OBJECT_ID(N'dbo.Ayar', N'U') IS NOT NULL
                BEGIN
                    IF COL_LENGTH(N'dbo.Ayar', N'mehsulauditlogaktiv') IS NULL
                    BEGIN
                        ALTER TABLE dbo.Ayar
                        ADD mehsulauditlogaktiv bit NOT NULL
                            CONSTRAINT DF_Ayar_mehsulauditlogaktiv DEFAULT (1) WITH VALUES;
                    END
                    ELSE
                    BEGIN
                        EXEC(N'UPDATE dbo.Ayar SET mehsulauditlogaktiv = 1 WHERE mehsulauditlogaktiv IS NULL;');

                        IF EXISTS
                        (
                            SELECT 1
                            FROM sys.columns
                            WHERE object_id = OBJECT_ID(N'dbo.Ayar')
                              AND name = N'mehsulauditlogaktiv'
                              AND is_nullable = 1
                        )
                        BEGIN
                            EXEC(N'ALTER TABLE dbo.Ayar ALTER COLUMN mehsulauditlogaktiv bit NOT NULL;');
                        END

                        IF NOT EXISTS
                        (
                            SELECT 1
                            FROM sys.default_constraints dc
                            INNER JOIN sys.columns c
                                ON c.object_id = dc.parent_object_id
                               AND c.column_id = dc.parent_column_id
                            WHERE dc.parent_object_id = OBJECT_ID(N'dbo.Ayar')
                              AND c.name = N'mehsulauditlogaktiv'
                        )
                        BEGIN
                            EXEC(N'ALTER TABLE dbo.Ayar ADD CONSTRAINT DF_Ayar_mehsulauditlogaktiv DEFAULT (1) FOR mehsulauditlogaktiv;');
                        END
                    END
                END
                """);
        }

        public override void Down()
        {
            // The default's name is read from the catalog rather than assumed, because a column
            // that had a default before Up ran may carry another name. That constraint is dropped
            // first because SQL Server refuses to drop a column that is still bound to a default.
            Execute.Sql(
                """
                IF OBJECT_ID(N'dbo.Ayar', N'U') IS NOT NULL
                   AND COL_LENGTH(N'dbo.Ayar', N'mehsulauditlogaktiv') IS NOT NULL
                BEGIN
                    DECLARE @constraintName nvarchar(128);

                    SELECT @constraintName = dc.name
                    FROM sys.default_constraints dc
                    INNER JOIN sys.columns c
                        ON c.object_id = dc.parent_object_id
                       AND c.column_id = dc.parent_column_id
                    WHERE dc.parent_object_id = OBJECT_ID(N'dbo.Ayar')
                      AND c.name = N'mehsulauditlogaktiv';

                    IF @constraintName IS NOT NULL
                    BEGIN
                        DECLARE @dropSql nvarchar(400) = N'ALTER TABLE dbo.Ayar DROP CONSTRAINT ' + QUOTENAME(@constraintName);
                        EXEC(@dropSql);
                    END

                    ALTER TABLE dbo.Ayar DROP COLUMN mehsulauditlogaktiv;
                END
                """);
        }
    }
}

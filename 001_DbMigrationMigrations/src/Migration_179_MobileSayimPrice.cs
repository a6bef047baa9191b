/*
 * Adds a Qiymet decimal(18,4) column to dbo.MobilSayimSetir and fills it for existing lines. It
 * then makes the column NOT NULL with a default of 0 and a non-negative check. Each step is
 * guarded by a catalog check, so Up finishes whatever part is missing. Down removes the check, the
 * default and the column, in that order.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    /// <summary>
    /// Runs after 178 by version number; 178 creates dbo.MobilSayimSetir.
    /// </summary>
    [Migration(179, TransactionBehavior.Default)]
    public class Migration_179_MobileSayimPrice : Migration
    {
        public override void Up()
        {
            // THROW 50179 aborts the migration when the table from 178 is missing. Every statement
            // touching Qiymet runs through EXEC, so the batch compiles before the column exists.
            // The backfill copies mehsul.aqiymet through IdMal, cast to decimal(18,4), so 12.34567
            // becomes 12.3457. Lines with no matching product or a NULL price get 0. Existing
            // prices must be non-negative and within 14 integer digits; otherwise the cast fails,
            // or the WITH CHECK constraint, which validates current rows, fails.
            Execute.Sql(
                """
                IF OBJECT_ID(N'dbo.MobilSayimSetir', N'U') IS NULL
                    THROW 50179, 'Migration 178 is required before migration 179.', 1;

                IF COL_LENGTH(N'dbo.MobilSayimSetir', N'Qiymet') IS NULL
                BEGIN
                    EXEC(N'
                        ALTER TABLE dbo.MobilSayimSetir
                        ADD Qiymet decimal(18,4) NULL;
                    ');
                END;

                EXEC(N'
                    UPDATE ss
                    SET ss.Qiymet = CAST(ISNULL(m.aqiymet, 0) AS decimal(18,4))
                    FROM dbo.MobilSayimSetir ss
                    INNER JOIN dbo.mehsul m ON m.id = ss.IdMal
                    WHERE ss.Qiymet IS NULL;

                    UPDATE dbo.MobilSayimSetir
                    SET Qiymet = 0
                    WHERE Qiymet IS NULL;
                ');

                IF EXISTS
                (
                    SELECT 1
                    FROM sys.columns
                    WHERE object_id = OBJECT_ID(N'dbo.MobilSayimSetir')
                      AND name = N'Qiymet'
                      AND is_nullable = 1
                )
                BEGIN
                    EXEC(N'
                        ALTER TABLE dbo.MobilSayimSetir
                        ALTER COLUMN Qiymet decimal(18,4) NOT NULL;
                    ');
                END;

                IF NOT EXISTS
                (
                    SELECT 1
                    FROM sys.default_constraints dc
                    INNER JOIN sys.columns c
                        ON c.object_id = dc.parent_object_id
                       AND c.column_id = dc.parent_column_id
                    WHERE dc.parent_object_id = OBJECT_ID(N'dbo.MobilSayimSetir')
                      AND c.name = N'Qiymet'
                )
                BEGIN
                    EXEC(N'
                        ALTER TABLE dbo.MobilSayimSetir
                        ADD CONSTRAINT DF_MobilSayimSetir_Qiymet DEFAULT (0) FOR Qiymet;
                    ');
                END;

                IF NOT EXISTS
                (
                    SELECT 1
                    FROM sys.check_constraints
                    WHERE parent_object_id = OBJECT_ID(N'dbo.MobilSayimSetir')
                      AND name = N'CK_MobilSayimSetir_Qiymet'
                )
                BEGIN
                    EXEC(N'
                        ALTER TABLE dbo.MobilSayimSetir WITH CHECK
                        ADD CONSTRAINT CK_MobilSayimSetir_Qiymet CHECK (Qiymet >= 0);
                    ');
                END;
                """);
        }

        public override void Down()
        {
            // The check constraint is dropped by its fixed name and the default by the name found
            // in the catalog. Only then is the column dropped, since SQL Server refuses to drop a
            // column still bound to a constraint. The block does nothing when the table or the
            // column is absent.
            Execute.Sql(
                """
                IF OBJECT_ID(N'dbo.MobilSayimSetir', N'U') IS NOT NULL
                   AND COL_LENGTH(N'dbo.MobilSayimSetir', N'Qiymet') IS NOT NULL
                BEGIN
                    IF EXISTS
                    (
                        SELECT 1
                        FROM sys.check_constraints
                        WHERE parent_object_id = OBJECT_ID(N'dbo.MobilSayimSetir')
                          AND name = N'CK_MobilSayimSetir_Qiymet'
                    )
                    BEGIN
                        EXEC(N'
                            ALTER TABLE dbo.MobilSayimSetir
                            DROP CONSTRAINT CK_MobilSayimSetir_Qiymet;
                        ');
                    END;

                    DECLARE @constraintName nvarchar(128);

                    SELECT @constraintName = dc.name
                    FROM sys.default_constraints dc
                    INNER JOIN sys.columns c
                        ON c.object_id = dc.parent_object_id
                       AND c.column_id = dc.parent_column_id
                    WHERE dc.parent_object_id = OBJECT_ID(N'dbo.MobilSayimSetir')
                      AND c.name = N'Qiymet';

                    IF @constraintName IS NOT NULL
                    BEGIN
                        DECLARE @dropSql nvarchar(400) = N'ALTER TABLE dbo.MobilSayimSetir DROP CONSTRAINT ' + QUOTENAME(@constraintName);
                        EXEC(@dropSql);
                    END

                    EXEC(N'ALTER TABLE dbo.MobilSayimSetir DROP COLUMN Qiymet;');
                END;
                """);
        }
    }
}

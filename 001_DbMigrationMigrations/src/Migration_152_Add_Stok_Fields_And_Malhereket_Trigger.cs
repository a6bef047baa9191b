/*
 * Moves product stock totals from on-the-fly sums into stored columns on mehsul: giren, cixan and
 * a persisted computed qalan. A trigger on malhereket adds each movement's net change to these
 * columns. Up drops the old trigger and qalan before touching giren and cixan, rebuilds qalan and
 * the index, creates the trigger, and then refills every product's totals from existing movements.
 * Down reverses these steps.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(152)]
    public class Migration_152_Add_Stok_Fields_And_Malhereket_Trigger : Migration
    {
        public override void Up()
        {
            // CREATE TRIGGER later fails if the trigger already exists, so it is removed here.
            Execute.Sql(@"
IF OBJECT_ID('dbo.trg_malhereket_stok_update', 'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_malhereket_stok_update;
");

            // qalan must go before giren and cixan are altered, because SQL Server refuses to
            // alter a column that a computed column refers to. Its default constraints are dropped
            // first, since a column with a bound default cannot be dropped; the SELECT appends one
            // DROP CONSTRAINT per default found.
            Execute.Sql(@"
IF EXISTS
(
    SELECT 1
    FROM sys.columns
    WHERE object_id = OBJECT_ID('dbo.mehsul')
      AND name = 'qalan'
)
BEGIN
    DECLARE @sql NVARCHAR(MAX);
    SET @sql = N'';

    SELECT @sql = @sql + N'ALTER TABLE dbo.mehsul DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
      AND c.name = 'qalan';

    IF @sql <> N''
        EXEC(@sql);

    ALTER TABLE dbo.mehsul DROP COLUMN qalan;
END
");

            // A new column is created NOT NULL with default 0, so existing products start at 0.
            Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'giren') IS NULL
BEGIN
    ALTER TABLE dbo.mehsul
    ADD giren DECIMAL(18,3) NOT NULL
        CONSTRAINT DF_mehsul_giren DEFAULT (0);
END
");

            // Normalises a giren column that existed before this migration. Nulls become 0 before
            // the column is made NOT NULL, because the alter would fail otherwise. A default is
            // added only if none is bound. EXEC compiles each statement only when it is reached.
            Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'giren') IS NOT NULL
BEGIN
    EXEC(N'UPDATE dbo.mehsul SET giren = 0 WHERE giren IS NULL;');

    IF EXISTS
    (
        SELECT 1
        FROM sys.columns
        WHERE object_id = OBJECT_ID('dbo.mehsul')
          AND name = 'giren'
          AND is_nullable = 1
    )
    BEGIN
        EXEC(N'ALTER TABLE dbo.mehsul ALTER COLUMN giren DECIMAL(18,3) NOT NULL;');
    END

    IF NOT EXISTS
    (
        SELECT 1
        FROM sys.default_constraints dc
        INNER JOIN sys.columns c
            ON c.object_id = dc.parent_object_id
           AND c.column_id = dc.parent_column_id
        WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
          AND c.name = 'giren'
    )
    BEGIN
        EXEC(N'ALTER TABLE dbo.mehsul ADD CONSTRAINT DF_mehsul_giren DEFAULT (0) FOR giren;');
    END
END
");

            // Same steps as for giren, applied to cixan.
            Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'cixan') IS NULL
BEGIN
    ALTER TABLE dbo.mehsul
    ADD cixan DECIMAL(18,3) NOT NULL
        CONSTRAINT DF_mehsul_cixan DEFAULT (0);
END
");

            Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'cixan') IS NOT NULL
BEGIN
    EXEC(N'UPDATE dbo.mehsul SET cixan = 0 WHERE cixan IS NULL;');

    IF EXISTS
    (
        SELECT 1
        FROM sys.columns
        WHERE object_id = OBJECT_ID('dbo.mehsul')
          AND name = 'cixan'
          AND is_nullable = 1
    )
    BEGIN
        EXEC(N'ALTER TABLE dbo.mehsul ALTER COLUMN cixan DECIMAL(18,3) NOT NULL;');
    END

    IF NOT EXISTS
    (
        SELECT 1
        FROM sys.default_constraints dc
        INNER JOIN sys.columns c
            ON c.object_id = dc.parent_object_id
           AND c.column_id = dc.parent_column_id
        WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
          AND c.name = 'cixan'
    )
    BEGIN
        EXEC(N'ALTER TABLE dbo.mehsul ADD CONSTRAINT DF_mehsul_cixan DEFAULT (0) FOR cixan;');
    END
END
");

            // Added without a check because the earlier step always removed qalan. PERSISTED
            // stores the value and refreshes it when giren or cixan change; for example, giren
            // 12.5 and cixan 3 give 9.500.
            Execute.Sql(@"
ALTER TABLE dbo.mehsul
ADD qalan AS
(
    CONVERT
    (
        DECIMAL(18,3),
        ISNULL(giren, 0) - ISNULL(cixan, 0)
    )
) PERSISTED;
");

            // Recreated on each run so the INCLUDE list is always present, letting per-product
            // sums of giren, cixan and silinme be read from the index alone.
            Execute.Sql(@"
IF EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE name = 'IX_malhereket_idmal'
      AND object_id = OBJECT_ID('dbo.malhereket')
)
BEGIN
    DROP INDEX IX_malhereket_idmal ON dbo.malhereket;
END

CREATE INDEX IX_malhereket_idmal
ON dbo.malhereket(idmal)
INCLUDE(giren, cixan, silinme);
");

            // Reduces each statement to one net change per product: inserted rows add and deleted
            // rows subtract. A row counts as 0 when its silinme is non-zero, and rows whose idmal
            // is null or not positive are skipped. An UPDATE raising giren from 10 to 15 gives +5;
            // setting silinme on a row with giren 10 gives -10; moving a row from idmal 7 to 8
            // subtracts from 7 and adds to 8. Products with zero net change are dropped, and ids
            // missing from mehsul change nothing.
            Execute.Sql(@"
CREATE TRIGGER dbo.trg_malhereket_stok_update
ON dbo.malhereket
AFTER INSERT, UPDATE, DELETE
AS
BEGIN
    SET NOCOUNT ON;

    DECLARE @X TABLE
    (
        idmal INT NOT NULL PRIMARY KEY,
        dgiren DECIMAL(18,3) NOT NULL,
        dcixan DECIMAL(18,3) NOT NULL
    );

    INSERT INTO @X (idmal, dgiren, dcixan)
    SELECT
        D.idmal,
        CONVERT(DECIMAL(18,3), SUM(D.dgiren)) AS dgiren,
        CONVERT(DECIMAL(18,3), SUM(D.dcixan)) AS dcixan
    FROM
    (
        SELECT
            i.idmal,
            CONVERT
            (
                DECIMAL(18,3),
                CASE
                    WHEN ISNULL(i.silinme, 0) = 0
                    THEN ISNULL(i.giren, 0)
                    ELSE 0
                END
            ) AS dgiren,
            CONVERT
            (
                DECIMAL(18,3),
                CASE
                    WHEN ISNULL(i.silinme, 0) = 0
                    THEN ISNULL(i.cixan, 0)
                    ELSE 0
                END
            ) AS dcixan
        FROM inserted i
        WHERE ISNULL(i.idmal, 0) > 0

        UNION ALL

        SELECT
            d.idmal,
            -CONVERT
            (
                DECIMAL(18,3),
                CASE
                    WHEN ISNULL(d.silinme, 0) = 0
                    THEN ISNULL(d.giren, 0)
                    ELSE 0
                END
            ) AS dgiren,
            -CONVERT
            (
                DECIMAL(18,3),
                CASE
                    WHEN ISNULL(d.silinme, 0) = 0
                    THEN ISNULL(d.cixan, 0)
                    ELSE 0
                END
            ) AS dcixan
        FROM deleted d
        WHERE ISNULL(d.idmal, 0) > 0
    ) D
    GROUP BY D.idmal
    HAVING SUM(D.dgiren) <> 0
        OR SUM(D.dcixan) <> 0;

    IF NOT EXISTS (SELECT 1 FROM @X)
        RETURN;

    UPDATE m WITH (UPDLOCK, ROWLOCK)
    SET
        m.giren = ISNULL(m.giren, 0) + x.dgiren,
        m.cixan = ISNULL(m.cixan, 0) + x.dcixan
    FROM dbo.mehsul m
    INNER JOIN @X x ON x.idmal = m.id;
END
");

            // Recomputes every product's totals from non-deleted movements, and sets 0 for
            // products that have none. The exclusive lock on malhereket blocks new movements while
            // the sums are taken; later movements then reach the trigger, which already exists.
            // Updating mehsul does not fire that trigger.
            Execute.Sql(@"
;WITH S AS
(
    SELECT
        mh.idmal,
        CONVERT(DECIMAL(18,3), SUM(ISNULL(mh.giren, 0))) AS giren,
        CONVERT(DECIMAL(18,3), SUM(ISNULL(mh.cixan, 0))) AS cixan
    FROM dbo.malhereket mh WITH (TABLOCKX, HOLDLOCK)
    WHERE ISNULL(mh.idmal, 0) > 0
      AND ISNULL(mh.silinme, 0) = 0
    GROUP BY mh.idmal
)
UPDATE m WITH (UPDLOCK, HOLDLOCK)
SET
    m.giren = ISNULL(S.giren, 0),
    m.cixan = ISNULL(S.cixan, 0)
FROM dbo.mehsul m
LEFT JOIN S ON S.idmal = m.id;
");

            Execute.Sql(@"
IF OBJECT_ID(N'dbo.sp_MenfiStokSay', N'P') IS NOT NULL
    DROP PROCEDURE dbo.sp_MenfiStokSay;
");

            // Now reads the stored qalan, so unlike the version from migration 151 it leaves out
            // movement rows with a non-zero silinme, matching the trigger and the refill.
            Execute.Sql(@"
CREATE PROCEDURE dbo.sp_MenfiStokSay
AS
BEGIN
    SET NOCOUNT ON;

    SELECT COUNT(*) AS MenfiSay
    FROM dbo.mehsul
    WHERE ISNULL(qalan, 0) < 0;
END
");
        }

        /// <summary>
        /// Drops the trigger and procedure first, then the index and qalan, and only then cixan and
        /// giren, because qalan depends on both.
        /// </summary>
        public override void Down()
        {
            Execute.Sql(@"
IF OBJECT_ID('dbo.trg_malhereket_stok_update', 'TR') IS NOT NULL
    DROP TRIGGER dbo.trg_malhereket_stok_update;
");

            Execute.Sql(@"
IF OBJECT_ID(N'dbo.sp_MenfiStokSay', N'P') IS NOT NULL
    DROP PROCEDURE dbo.sp_MenfiStokSay;
");

            Execute.Sql(@"
IF EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE name = 'IX_malhereket_idmal'
      AND object_id = OBJECT_ID('dbo.malhereket')
)
BEGIN
    DROP INDEX IX_malhereket_idmal ON dbo.malhereket;
END
");

            Execute.Sql(@"
IF EXISTS
(
    SELECT 1
    FROM sys.columns
    WHERE object_id = OBJECT_ID('dbo.mehsul')
      AND name = 'qalan'
)
BEGIN
    DECLARE @sql NVARCHAR(MAX);
    SET @sql = N'';

    SELECT @sql = @sql + N'ALTER TABLE dbo.mehsul DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
      AND c.name = 'qalan';

    IF @sql <> N''
        EXEC(@sql);

    ALTER TABLE dbo.mehsul DROP COLUMN qalan;
END
");

            Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'cixan') IS NOT NULL
BEGIN
    DECLARE @sql NVARCHAR(MAX);
    SET @sql = N'';

    SELECT @sql = @sql + N'ALTER TABLE dbo.mehsul DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
      AND c.name = 'cixan';

    IF @sql <> N''
        EXEC(@sql);

    ALTER TABLE dbo.mehsul DROP COLUMN cixan;
END
");

            Execute.Sql(@"
IF COL_LENGTH('dbo.mehsul', 'giren') IS NOT NULL
BEGIN
    DECLARE @sql NVARCHAR(MAX);
    SET @sql = N'';

    SELECT @sql = @sql + N'ALTER TABLE dbo.mehsul DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.mehsul')
      AND c.name = 'giren';

    IF @sql <> N''
        EXEC(@sql);

    ALTER TABLE dbo.mehsul DROP COLUMN giren;
END
");

            // Restores a plain index on idmal, without included columns, if none exists.
            Execute.Sql(@"
IF NOT EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE name = 'IX_malhereket_idmal'
      AND object_id = OBJECT_ID('dbo.malhereket')
)
BEGIN
    CREATE INDEX IX_malhereket_idmal
    ON dbo.malhereket(idmal);
END
");

            // Recreates the procedure in its migration 151 form, which sums all movement rows per
            // product.
            Execute.Sql(@"
CREATE PROCEDURE dbo.sp_MenfiStokSay
AS
BEGIN
    SET NOCOUNT ON;

    SELECT COUNT(*) AS MenfiSay
    FROM
    (
        SELECT m.id
        FROM mehsul AS m
        LEFT JOIN malhereket AS mh ON m.id = mh.idmal
        GROUP BY m.id
        HAVING COALESCE(SUM(mh.giren), 0) - COALESCE(SUM(mh.cixan), 0) < 0
    ) AS x;
END
");
        }
    }
}

/*
 * Creates usp_MehsulPivotFull, which builds and runs a dynamic PIVOT. It returns one row per
 * product, with a column of summed miqdar for every Qaimetipler name ordered by id, plus a
 * remaining quantity equal to total giren minus total cixan. Down drops the procedure.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(129)]
    public class Migration_0129_MehsulPivotFull_Update : Migration
    {
        public override void Up()
        {
            // Column names are wrapped with QUOTENAME so type names containing spaces or brackets
            // remain valid identifiers. STUFF strips the leading comma only from the pivot list,
            // because the select list is appended after barkod and needs its leading comma.
            // Example: types A and B give the pivot list [A],[B]. ISNULL turns product and type
            // combinations with no rows into 0. Products without any movement do not appear, since
            // src comes from inner joins, while a type with no movements still gets a column.
            string sql = @"
IF OBJECT_ID(N'dbo.usp_MehsulPivotFull', 'P') IS NOT NULL
    DROP PROCEDURE dbo.usp_MehsulPivotFull;
GO

CREATE PROCEDURE dbo.usp_MehsulPivotFull
AS
BEGIN
    SET NOCOUNT ON;

    -- Dizayn zamanı sxem məlumatını qaytaran saxta SELECT
    IF 1 = 0
    BEGIN
        SELECT
            CAST('' AS NVARCHAR(200))    AS [Mehsul Ad],
            CAST('' AS NVARCHAR(50))     AS [Barkod],
            CAST(0 AS DECIMAL(18,3))     AS [Alış],
            CAST(0 AS DECIMAL(18,3))     AS [Alış  Qaytama],
            CAST(0 AS DECIMAL(18,3))     AS [Satış],
            CAST(0 AS DECIMAL(18,3))     AS [Satis Qaytarma],
            CAST(0 AS DECIMAL(18,3))     AS [Qaiməsiz Giriş],
            CAST(0 AS DECIMAL(18,3))     AS [Qaiməsiz Çıxış],
            CAST(0 AS DECIMAL(18,3))     AS [Sayim],
            CAST(0 AS DECIMAL(18,3))     AS [Qalan Miqdar];
    END

    DECLARE 
        @colsPivot  NVARCHAR(MAX) = N'',
        @colsSelect NVARCHAR(MAX) = N'',
        @sql        NVARCHAR(MAX);

    /* Qaimetipi sütunlarını id sırası ilə yığ */
    SELECT
        @colsPivot  += ',' + QUOTENAME(q.qaimetipi),
        @colsSelect += ', ISNULL(p.' + QUOTENAME(q.qaimetipi) + ', 0) AS ' + QUOTENAME(q.qaimetipi)
    FROM dbo.Qaimetipler q
    ORDER BY q.id;

    SET @colsPivot = STUFF(@colsPivot, 1, 1, '');

    /* Dinamik PIVOT sorğusu */
    SET @sql = N'
    SELECT
        p.mehsul  AS [Mehsul Ad],
        p.barkod  AS [Barkod]' + @colsSelect + ',
        (
            SELECT SUM(ISNULL(mh.giren,0)) - SUM(ISNULL(mh.cixan,0))
            FROM   dbo.malhereket mh
            WHERE  mh.idmal = p.id
        ) AS [Qalan Miqdar]
    FROM (
        SELECT m.id, m.barkod, m.mehsul, qt.qaimetipi, mh.miqdar
        FROM dbo.malhereket mh
        JOIN dbo.Qaimetipler qt ON mh.idqaimetipi = qt.id
        JOIN dbo.mehsul      m  ON mh.idmal       = m.id
    ) AS src
    PIVOT (
        SUM(miqdar) FOR qaimetipi IN (' + @colsPivot + ')
    ) AS p
    ORDER BY [Mehsul Ad];';

    EXEC sp_executesql @sql;
END;
GO
";
            Execute.Sql(sql);
        }

        public override void Down()
        {
            string sql = @"
IF OBJECT_ID(N'dbo.usp_MehsulPivotFull', 'P') IS NOT NULL
    DROP PROCEDURE dbo.usp_MehsulPivotFull;
GO
";
            Execute.Sql(sql);
        }
    }
}

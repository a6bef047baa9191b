/*
 * Makes user names and PIN codes on dbo.istifadeciler unique when they are compared trimmed and
 * lowercased, with blanks treated as NULL. Up turns blank PINs into NULL, creates filtered unique
 * indexes only where current data has no such duplicates, and always installs an AFTER INSERT,
 * UPDATE trigger that rejects blank user names. Down drops the trigger and both indexes.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(182)]
    public class Migration_182_Unique_User_Identity : Migration
    {
        /// <summary>
        /// The trigger flags a name or PIN as changed when the row is new or its normalized value
        /// differs, including NULL to a value and back. Renaming 'Ali ' to 'ali' normalizes both to
        /// 'ali', so no duplicate check runs for that row. The blank-name check ignores the flags,
        /// so updating only the PIN of a row whose name is blank also fails with 51181. Duplicate
        /// checks compare against all other rows after the change, so two rows inserted with one
        /// name in a single statement fail with 51182; a shared PIN fails with 51183.
        /// </summary>
        public override void Up()
        {
            // SET ANSI_NULLS and QUOTED_IDENTIFIER ON are required when creating filtered indexes.
            // The indexes compare raw stored values under the column collation, while the
            // pre-check and the trigger compare trimmed lowercase text. The trigger is therefore
            // what rejects values that differ only in leading spaces or, under a case-sensitive
            // collation, in case. Inside the trigger text quotes are doubled, so N'''' becomes an
            // empty string.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.istifadeciler', N'U') IS NULL
    THROW 51180, 'dbo.istifadeciler table was not found.', 1;

-- An optional PIN has one canonical empty representation: NULL.
UPDATE dbo.istifadeciler
SET pinkod = NULL
WHERE pinkod IS NOT NULL
  AND LTRIM(RTRIM(pinkod)) COLLATE DATABASE_DEFAULT = N'';

SET ANSI_NULLS ON;
SET QUOTED_IDENTIFIER ON;

-- Clean databases also receive unique indexes. If historical duplicates exist,
-- the migration keeps those records intact and the trigger below prevents every
-- new duplicate until the historical data is cleaned deliberately.
IF NOT EXISTS
(
    SELECT 1
    FROM dbo.istifadeciler
    WHERE NULLIF(LOWER(LTRIM(RTRIM(istifadeci))) COLLATE DATABASE_DEFAULT, N'') IS NOT NULL
    GROUP BY NULLIF(LOWER(LTRIM(RTRIM(istifadeci))) COLLATE DATABASE_DEFAULT, N'')
    HAVING COUNT_BIG(*) > 1
)
AND NOT EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE object_id = OBJECT_ID(N'dbo.istifadeciler')
      AND name = N'UX_istifadeciler_istifadeci_notblank'
)
BEGIN
    CREATE UNIQUE NONCLUSTERED INDEX UX_istifadeciler_istifadeci_notblank
        ON dbo.istifadeciler(istifadeci)
        WHERE istifadeci IS NOT NULL AND istifadeci <> N'';
END;

IF NOT EXISTS
(
    SELECT 1
    FROM dbo.istifadeciler
    WHERE NULLIF(LOWER(LTRIM(RTRIM(pinkod))) COLLATE DATABASE_DEFAULT, N'') IS NOT NULL
    GROUP BY NULLIF(LOWER(LTRIM(RTRIM(pinkod))) COLLATE DATABASE_DEFAULT, N'')
    HAVING COUNT_BIG(*) > 1
)
AND NOT EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE object_id = OBJECT_ID(N'dbo.istifadeciler')
      AND name = N'UX_istifadeciler_pinkod_notblank'
)
BEGIN
    CREATE UNIQUE NONCLUSTERED INDEX UX_istifadeciler_pinkod_notblank
        ON dbo.istifadeciler(pinkod)
        WHERE pinkod IS NOT NULL AND pinkod <> N'';
END;

IF OBJECT_ID(N'dbo.TR_istifadeciler_UniqueIdentity', N'TR') IS NOT NULL
    DROP TRIGGER dbo.TR_istifadeciler_UniqueIdentity;

EXEC(N'
CREATE TRIGGER dbo.TR_istifadeciler_UniqueIdentity
ON dbo.istifadeciler
AFTER INSERT, UPDATE
AS
BEGIN
    SET NOCOUNT ON;

    DECLARE @Changed TABLE
    (
        Id int NOT NULL PRIMARY KEY,
        UserName nvarchar(100) NULL,
        PinCode nvarchar(10) NULL,
        UserNameChanged bit NOT NULL,
        PinCodeChanged bit NOT NULL
    );

    INSERT INTO @Changed (Id, UserName, PinCode, UserNameChanged, PinCodeChanged)
    SELECT
        i.id,
        currentValue.UserName,
        currentValue.PinCode,
        CONVERT(bit, CASE
            WHEN d.id IS NULL
              OR currentValue.UserName <> oldValue.UserName
              OR (currentValue.UserName IS NULL AND oldValue.UserName IS NOT NULL)
              OR (currentValue.UserName IS NOT NULL AND oldValue.UserName IS NULL)
            THEN 1 ELSE 0 END),
        CONVERT(bit, CASE
            WHEN d.id IS NULL
              OR currentValue.PinCode <> oldValue.PinCode
              OR (currentValue.PinCode IS NULL AND oldValue.PinCode IS NOT NULL)
              OR (currentValue.PinCode IS NOT NULL AND oldValue.PinCode IS NULL)
            THEN 1 ELSE 0 END)
    FROM inserted AS i
    LEFT JOIN deleted AS d ON d.id = i.id
    CROSS APPLY
    (
        VALUES
        (
            NULLIF(LOWER(LTRIM(RTRIM(CONVERT(nvarchar(100), i.istifadeci)))) COLLATE DATABASE_DEFAULT, N''''),
            NULLIF(LOWER(LTRIM(RTRIM(CONVERT(nvarchar(10), i.pinkod)))) COLLATE DATABASE_DEFAULT, N'''')
        )
    ) AS currentValue(UserName, PinCode)
    CROSS APPLY
    (
        VALUES
        (
            NULLIF(LOWER(LTRIM(RTRIM(CONVERT(nvarchar(100), d.istifadeci)))) COLLATE DATABASE_DEFAULT, N''''),
            NULLIF(LOWER(LTRIM(RTRIM(CONVERT(nvarchar(10), d.pinkod)))) COLLATE DATABASE_DEFAULT, N'''')
        )
    ) AS oldValue(UserName, PinCode);

    IF EXISTS (SELECT 1 FROM @Changed WHERE UserName IS NULL)
        THROW 51181, ''USER_NAME_REQUIRED'', 1;

    IF EXISTS
    (
        SELECT 1
        FROM @Changed AS changed
        INNER JOIN dbo.istifadeciler AS existing WITH (UPDLOCK, HOLDLOCK)
            ON existing.id <> changed.Id
           AND NULLIF(LOWER(LTRIM(RTRIM(existing.istifadeci))) COLLATE DATABASE_DEFAULT, N'''') = changed.UserName
        WHERE changed.UserNameChanged = 1
    )
        THROW 51182, ''DUPLICATE_USER_NAME'', 1;

    IF EXISTS
    (
        SELECT 1
        FROM @Changed AS changed
        INNER JOIN dbo.istifadeciler AS existing WITH (UPDLOCK, HOLDLOCK)
            ON existing.id <> changed.Id
           AND NULLIF(LOWER(LTRIM(RTRIM(existing.pinkod))) COLLATE DATABASE_DEFAULT, N'''') = changed.PinCode
        WHERE changed.PinCodeChanged = 1
          AND changed.PinCode IS NOT NULL
    )
        THROW 51183, ''DUPLICATE_PIN_CODE'', 1;
END;
');
");
        }

        public override void Down()
        {
            // Drops the trigger before the indexes; PINs that Up changed from blank to NULL stay
            // NULL.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.TR_istifadeciler_UniqueIdentity', N'TR') IS NOT NULL
    DROP TRIGGER dbo.TR_istifadeciler_UniqueIdentity;

IF EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE object_id = OBJECT_ID(N'dbo.istifadeciler')
      AND name = N'UX_istifadeciler_pinkod_notblank'
)
    DROP INDEX UX_istifadeciler_pinkod_notblank ON dbo.istifadeciler;

IF EXISTS
(
    SELECT 1
    FROM sys.indexes
    WHERE object_id = OBJECT_ID(N'dbo.istifadeciler')
      AND name = N'UX_istifadeciler_istifadeci_notblank'
)
    DROP INDEX UX_istifadeciler_istifadeci_notblank ON dbo.istifadeciler;
");
        }
    }
}

/*
 * Installs dbo.pMobilSayimTamamla, which completes one mobile stock count inside a transaction. It
 * locks the count, compares each counted quantity with the product's current stock, posts the
 * differences as malhereket movements, marks the lines and header completed, and returns one
 * summary row. Up fails with error 50181 unless the count tables and MobilSayimSetir.Qiymet exist,
 * then replaces any existing procedure; Down drops it.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(181)]
    public class Migration_181_Unified_Mobile_Count_Completion : Migration
    {
        /// <summary>
        /// A transaction-owned app lock, waited on for up to 10 seconds, serializes completion per
        /// database and count id. A second caller gets error 50182 instead of posting twice; a
        /// later call sees Status 1 and only receives the summary with AlreadyCompleted 1. Posted
        /// differences use the product's current qalan, not EvvelkiMiqdar: counted 12 against qalan
        /// 10 gives Ferq 2, movement type 13 and giren 2, while counted 7 gives Ferq -3, type 14
        /// and cixan 3. Lines with Ferq 0 post nothing.
        /// </summary>
        public override void Up()
        {
            // Quotes inside the procedure body are doubled because the whole CREATE runs as one
            // N'...' literal through EXEC, which also keeps CREATE PROCEDURE alone in its batch.
            // Lines whose product is missing from mehsul drop out of the inner join, and a count
            // with no lines left fails with 50184. The summary is computed from EvvelkiMiqdar
            // instead: counted 12 against EvvelkiMiqdar 10 at Qiymet 1.5 reports ExtraAmount 3.00,
            // even if stock moved in the meantime.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.MobilSayim', N'U') IS NULL
   OR OBJECT_ID(N'dbo.MobilSayimSetir', N'U') IS NULL
   OR COL_LENGTH(N'dbo.MobilSayimSetir', N'Qiymet') IS NULL
    THROW 50181, 'Migrations 178 and 179 are required before migration 181.', 1;

IF OBJECT_ID(N'dbo.pMobilSayimTamamla', N'P') IS NOT NULL
    DROP PROCEDURE dbo.pMobilSayimTamamla;

EXEC(N'
CREATE PROCEDURE dbo.pMobilSayimTamamla
    @SayimId bigint,
    @IdIstifadeci int = NULL
AS
BEGIN
    SET NOCOUNT ON;
    SET XACT_ABORT ON;

    DECLARE @Now datetime2(0) = SYSDATETIME();
    DECLARE @Status tinyint;
    DECLARE @IdAmbar int;
    DECLARE @HeaderUserId int;
    DECLARE @LockResult int;
    DECLARE @LockResource nvarchar(255) = CONCAT(N''mobile-count:'', DB_NAME(), N'':'', @SayimId);

    DECLARE @Lines TABLE
    (
        SetirId bigint NOT NULL PRIMARY KEY,
        IdMal int NOT NULL,
        EvvelkiMiqdar decimal(18,3) NOT NULL,
        SayilanMiqdar decimal(18,3) NOT NULL,
        CariMiqdar decimal(18,3) NOT NULL,
        Ferq decimal(18,3) NOT NULL,
        Qiymet decimal(18,4) NOT NULL
    );

    BEGIN TRY
        BEGIN TRANSACTION;

        EXEC @LockResult = sys.sp_getapplock
            @Resource = @LockResource,
            @LockMode = N''Exclusive'',
            @LockOwner = N''Transaction'',
            @LockTimeout = 10000;

        IF @LockResult < 0
            THROW 50182, ''Sayim hazirda basqa cihazda tamamlanir.'', 1;

        SELECT
            @Status = Status,
            @IdAmbar = IdAmbar,
            @HeaderUserId = IdIstifadeci
        FROM dbo.MobilSayim WITH (UPDLOCK, HOLDLOCK)
        WHERE Id = @SayimId;

        IF @Status IS NULL
            THROW 50183, ''Sayim tapilmadi.'', 1;

        INSERT INTO @Lines
        (
            SetirId, IdMal, EvvelkiMiqdar, SayilanMiqdar,
            CariMiqdar, Ferq, Qiymet
        )
        SELECT
            ss.Id,
            ss.IdMal,
            ss.EvvelkiMiqdar,
            ss.SayilanMiqdar,
            CAST(ISNULL(m.qalan, 0) AS decimal(18,3)),
            CAST(ss.SayilanMiqdar - ISNULL(m.qalan, 0) AS decimal(18,3)),
            CAST(ISNULL(ss.Qiymet, 0) AS decimal(18,4))
        FROM dbo.MobilSayimSetir ss
        INNER JOIN dbo.mehsul m WITH (UPDLOCK, HOLDLOCK) ON m.id = ss.IdMal
        WHERE ss.SayimId = @SayimId;

        IF NOT EXISTS (SELECT 1 FROM @Lines)
            THROW 50184, ''Sayimda mehsul yoxdur.'', 1;

        IF @Status = 0
        BEGIN
            INSERT INTO dbo.malhereket
            (
                idqaimetipi, idambar, idmal, tarix1, tarix2, saat,
                giren, cixan, idistifadeci, sayimqaliq, qeydler,
                girenqiymet, cixanqiymet
            )
            SELECT
                CASE WHEN Ferq > 0 THEN 13 ELSE 14 END,
                @IdAmbar,
                IdMal,
                CAST(@Now AS date),
                CAST(@Now AS date),
                @Now,
                CASE WHEN Ferq > 0 THEN Ferq ELSE 0 END,
                CASE WHEN Ferq < 0 THEN ABS(Ferq) ELSE 0 END,
                COALESCE(@IdIstifadeci, @HeaderUserId, 0),
                CariMiqdar,
                CONCAT(N''Mobil toplu sayim #'', @SayimId),
                Qiymet,
                Qiymet
            FROM @Lines
            WHERE Ferq <> 0;

            UPDATE ss
            SET ss.TetbiqFerqi = l.Ferq,
                ss.UpdatedAt = @Now
            FROM dbo.MobilSayimSetir ss
            INNER JOIN @Lines l ON l.SetirId = ss.Id;

            UPDATE dbo.MobilSayim
            SET Status = 1,
                CompletedAt = @Now,
                UpdatedAt = @Now,
                IdIstifadeci = COALESCE(@IdIstifadeci, IdIstifadeci)
            WHERE Id = @SayimId;
        END;

        COMMIT TRANSACTION;

        SELECT
            CAST(CASE WHEN @Status = 1 THEN 1 ELSE 0 END AS bit) AS AlreadyCompleted,
            @SayimId AS Id,
            COUNT(1) AS ProductCount,
            SUM(CASE WHEN SayilanMiqdar > EvvelkiMiqdar THEN 1 ELSE 0 END) AS ExtraCount,
            SUM(CASE WHEN SayilanMiqdar < EvvelkiMiqdar THEN 1 ELSE 0 END) AS ShortCount,
            CAST(SUM(CASE WHEN SayilanMiqdar > EvvelkiMiqdar
                          THEN (SayilanMiqdar - EvvelkiMiqdar) * Qiymet ELSE 0 END) AS decimal(18,2)) AS ExtraAmount,
            CAST(SUM(CASE WHEN SayilanMiqdar < EvvelkiMiqdar
                          THEN (EvvelkiMiqdar - SayilanMiqdar) * Qiymet ELSE 0 END) AS decimal(18,2)) AS ShortAmount
        FROM @Lines;
    END TRY
    BEGIN CATCH
        IF @@TRANCOUNT > 0 ROLLBACK TRANSACTION;
        THROW;
    END CATCH;
END;
');
");
        }

        public override void Down()
        {
            // Drops only the procedure; movements already posted to malhereket and counts already
            // completed stay as they are.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.pMobilSayimTamamla', N'P') IS NOT NULL
    DROP PROCEDURE dbo.pMobilSayimTamamla;
");
        }
    }
}

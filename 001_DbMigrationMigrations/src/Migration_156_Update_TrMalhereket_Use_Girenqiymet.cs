/*
 * Rebuilds the trMalhereket trigger on malhereket. After inserts or updates, each affected product
 * in mehsul gets aqiymet, idtedaukcu and sqiymet from its latest type 1 row. Up does this with one
 * set-based UPDATE. Down recreates the trigger as a cursor loop over inserted that takes aqiymet
 * from qiymet and runs three subqueries per product.
 */
using FluentMigrator;

namespace DbMigration.Migrations;

[Migration(156)]
public class Migration_156_Update_TrMalhereket_Use_Girenqiymet : Migration
{
    public override void Up()
    {
        Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[trMalhereket]', N'TR') IS NOT NULL
BEGIN
    DROP TRIGGER [dbo].[trMalhereket];
END
");

        // Products are taken from both inserted and deleted, so an update that moves a row to
        // another product or off type 1 still refreshes the product it left, and UNION removes
        // duplicates. ROW_NUMBER ranks each product's type 1 rows by tarix1 and then id, newest
        // first. aqiymet takes girenqiymet, else endrimsonracixanqiymet, else qiymet, skipping
        // zero or NULL values: girenqiymet 0, endrimsonracixanqiymet 8.5 and qiymet 10 give 8.5. A
        // product with no type 1 rows left is not updated.
        Execute.Sql(@"
CREATE TRIGGER [dbo].[trMalhereket] ON [dbo].[malhereket]
AFTER INSERT, UPDATE NOT FOR REPLICATION
AS
BEGIN
    SET NOCOUNT ON;

    ;WITH AffectedProducts AS
    (
        SELECT idmal
        FROM inserted
        WHERE idqaimetipi = 1
          AND idmal IS NOT NULL

        UNION

        SELECT idmal
        FROM deleted
        WHERE idqaimetipi = 1
          AND idmal IS NOT NULL
    ),
    LatestPurchase AS
    (
        SELECT
            mh.idmal,
            mh.idcari,
            mh.satisqiymeti,
            COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.endrimsonracixanqiymet, 0), mh.qiymet) AS aqiymet,
            ROW_NUMBER() OVER (PARTITION BY mh.idmal ORDER BY mh.tarix1 DESC, mh.id DESC) AS rn
        FROM dbo.malhereket AS mh
        INNER JOIN AffectedProducts AS ap ON ap.idmal = mh.idmal
        WHERE mh.idqaimetipi = 1
    )
    UPDATE m
    SET
        m.aqiymet = lp.aqiymet,
        m.idtedaukcu = lp.idcari,
        m.sqiymet = lp.satisqiymeti
    FROM dbo.mehsul AS m
    INNER JOIN LatestPurchase AS lp ON lp.idmal = m.id
    WHERE lp.rn = 1;
END
");
    }

    public override void Down()
    {
        Execute.Sql(@"
IF OBJECT_ID(N'[dbo].[trMalhereket]', N'TR') IS NOT NULL
BEGIN
    DROP TRIGGER [dbo].[trMalhereket];
END
");

        Execute.Sql(@"
CREATE TRIGGER [dbo].[trMalhereket] ON [dbo].[malhereket]
AFTER INSERT, UPDATE NOT FOR REPLICATION
AS
BEGIN
    DECLARE @idmal INT;

    DECLARE trMalhereket_Cursor CURSOR FOR
    SELECT idmal FROM inserted WHERE idqaimetipi = 1;

    OPEN trMalhereket_Cursor;
    FETCH NEXT FROM trMalhereket_Cursor INTO @idmal;

    WHILE @@FETCH_STATUS <> -1
    BEGIN
        UPDATE mehsul
        SET
            aqiymet = (SELECT TOP 1 qiymet FROM malhereket WHERE idmal = @idmal AND idqaimetipi = 1 ORDER BY tarix1 DESC, id DESC),
            idtedaukcu = (SELECT TOP 1 idcari FROM malhereket WHERE idmal = @idmal AND idqaimetipi = 1 ORDER BY tarix1 DESC, id DESC),
            sqiymet = (SELECT TOP 1 satisqiymeti FROM malhereket WHERE idmal = @idmal AND idqaimetipi = 1 ORDER BY tarix1 DESC, id DESC)
        WHERE id = @idmal;

        FETCH NEXT FROM trMalhereket_Cursor INTO @idmal;
    END

    CLOSE trMalhereket_Cursor;
    DEALLOCATE trMalhereket_Cursor;
END
");
    }
}

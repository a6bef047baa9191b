/*
 * Adds the mobilmehsuldeyis bit column to dbo.selahiyetler, turns it on for user 1 and writes it
 * into the permission templates; Down removes the template rows and the column. Each Up step
 * checks for what it would create, so a rerun only reasserts the values.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(171)]
    public class Migration_171_Add_Mobile_Product_Edit_Permission : Migration
    {
        private const string PermissionColumn = "mobilmehsuldeyis";

        public override void Up()
        {
            // NOT NULL with a default of 0 lets the column be added to a filled table, with every
            // existing user starting without the permission.
            Execute.Sql(@"
IF COL_LENGTH('dbo.selahiyetler', 'mobilmehsuldeyis') IS NULL
BEGIN
    ALTER TABLE dbo.selahiyetler
    ADD mobilmehsuldeyis bit NOT NULL
        CONSTRAINT DF_selahiyetler_mobilmehsuldeyis DEFAULT (0);
END;
");

            // User 1 gets a permissions row if it has none, and the flag is set to 1 otherwise.
            // Both statements run in EXEC, so the new column name is resolved only when they run.
            Execute.Sql(@"
IF EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = 1)
   AND NOT EXISTS (SELECT 1 FROM dbo.selahiyetler WHERE idistifadeci = 1)
BEGIN
    EXEC(N'INSERT INTO dbo.selahiyetler (idistifadeci, [mobilmehsuldeyis]) VALUES (1, 1);');
END;

EXEC(N'UPDATE dbo.selahiyetler SET [mobilmehsuldeyis] = 1 WHERE idistifadeci = 1 AND [mobilmehsuldeyis] <> 1;');
");

            // Only system or all-permission templates are touched. All-permission templates and
            // the three listed codes get 1, the rest 0, and a rerun updates the existing row
            // rather than adding one.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NOT NULL
   AND OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    MERGE dbo.selahiyet_sablon_icazeleri AS target
    USING
    (
        SELECT
            id AS sablon_id,
            N'mobilmehsuldeyis' AS icaze_kodu,
            CAST(
                CASE
                    WHEN butun_icazeler = 1 THEN 1
                    WHEN sablon_kodu IN (N'magaza_muduru', N'anbardar', N'mobil_tam') THEN 1
                    ELSE 0
                END AS bit
            ) AS icazelidir
        FROM dbo.selahiyet_sablonlari
        WHERE sistem = 1 OR butun_icazeler = 1
    ) AS source
        ON target.sablon_id = source.sablon_id
       AND target.icaze_kodu = source.icaze_kodu
    WHEN MATCHED THEN
        UPDATE SET icazelidir = source.icazelidir
    WHEN NOT MATCHED THEN
        INSERT (sablon_id, icaze_kodu, icazelidir)
        VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);
END;
");
        }

        public override void Down()
        {
            // SQL Server refuses to drop a column still bound to a default constraint, so every
            // such constraint is gathered into one string and dropped before the column.
            Execute.Sql(@"
IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.selahiyet_sablon_icazeleri
    WHERE icaze_kodu = N'mobilmehsuldeyis';
END;

IF COL_LENGTH('dbo.selahiyetler', 'mobilmehsuldeyis') IS NOT NULL
BEGIN
    DECLARE @sql nvarchar(max) = N'';

    SELECT @sql = @sql + N'ALTER TABLE dbo.selahiyetler DROP CONSTRAINT ' + QUOTENAME(dc.name) + N';'
    FROM sys.default_constraints dc
    INNER JOIN sys.columns c
        ON c.object_id = dc.parent_object_id
       AND c.column_id = dc.parent_column_id
    WHERE dc.parent_object_id = OBJECT_ID('dbo.selahiyetler')
      AND c.name = 'mobilmehsuldeyis';

    IF @sql <> N''
        EXEC(@sql);

    EXEC(N'ALTER TABLE dbo.selahiyetler DROP COLUMN [mobilmehsuldeyis];');
END;
");
        }
    }
}

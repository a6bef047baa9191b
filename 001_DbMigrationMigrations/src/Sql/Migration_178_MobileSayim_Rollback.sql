/*
 * Rollback of migration 178: drops the count lines, then the counts. Movements already posted to
 * malhereket by completed counts stay.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.MobilSayimSetir', N'U') IS NOT NULL
    DROP TABLE dbo.MobilSayimSetir;

IF OBJECT_ID(N'dbo.MobilSayim', N'U') IS NOT NULL
    DROP TABLE dbo.MobilSayim;
-- </MIGRATION_BODY>

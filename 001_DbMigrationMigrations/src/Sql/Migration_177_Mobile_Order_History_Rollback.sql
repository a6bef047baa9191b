/*
 * Rollback of migration 177: drops the order history tables, lines first. Saved orders and
 * templates are lost.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.MobilSifarisSetir', N'U') IS NOT NULL
    DROP TABLE dbo.MobilSifarisSetir;

IF OBJECT_ID(N'dbo.MobilSifaris', N'U') IS NOT NULL
    DROP TABLE dbo.MobilSifaris;

IF OBJECT_ID(N'dbo.MobilSifarisHazirlama', N'U') IS NOT NULL
    DROP TABLE dbo.MobilSifarisHazirlama;
-- </MIGRATION_BODY>

/*
 * Migration 185, script 00: the campaign tables target products through mehsul's group, category,
 * supplier and brand columns, suppliers through cariler.idqrub, and record applications against
 * Qaimeler. Stops with error 50185 before any change when one of them is missing.
 */
-- <MIGRATION_BODY>
IF OBJECT_ID(N'dbo.mehsul', N'U') IS NULL
   OR OBJECT_ID(N'dbo.cariler', N'U') IS NULL
   OR OBJECT_ID(N'dbo.Qaimeler', N'U') IS NULL
   OR COL_LENGTH(N'dbo.mehsul', N'idqrub') IS NULL
   OR COL_LENGTH(N'dbo.mehsul', N'idkateqoriya') IS NULL
   OR COL_LENGTH(N'dbo.mehsul', N'idtedaukcu') IS NULL
   OR COL_LENGTH(N'dbo.mehsul', N'marka') IS NULL
   OR COL_LENGTH(N'dbo.cariler', N'idqrub') IS NULL
    THROW 50185, 'Satis kampaniyalari ucun mehsul, cariler ve Qaimeler cedvelleri lazimdir.', 1;
-- </MIGRATION_BODY>

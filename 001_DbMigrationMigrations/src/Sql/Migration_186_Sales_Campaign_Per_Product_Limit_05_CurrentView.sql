/*
 * Migration 186, script 05: v_SatisKampaniyaCariVeziyyet lists the campaign table's columns with
 * k.*, so refreshing it brings in MehsulUzreMiqdarLimiti.
 */
-- <MIGRATION_BODY>
EXEC sys.sp_refreshview N'dbo.v_SatisKampaniyaCariVeziyyet';
-- </MIGRATION_BODY>

/*
 * Creates pQaime_gun_toplam, which sums Qaimeler invoices of idqaimetip 5 and 6 over the whole
 * table, with no parameters, and returns one row per distinct tarix1. Columns hold type 5 totals,
 * type 6 totals under Iade, and net values that subtract type 6 from type 5. Any existing
 * procedure of that name is dropped first.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(52, TransactionBehavior.Default)]
	public class Migration_0052_pQaime_gun_toplam_CreateProcedure : Migration
	{
		public override void Up()
		{
			// Grouping uses the raw tarix1, so different tarix1 values never merge. Payment
			// methods are reported only as nets. For example, kreditodeme 80 on a type 5 row and
			// 20 on a type 6 row with the same tarix1 give Net Kart Toplam 60. SUM skips NULL
			// amounts.
			var sql = @"
IF OBJECT_ID(N'[dbo].[pQaime_gun_toplam]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pQaime_gun_toplam]
END
GO

create PROCEDURE [dbo].[pQaime_gun_toplam]
AS
BEGIN
	SELECT qm.tarix1,
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.mebleg ELSE 0 END)) AS [Mebleg Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.endirim ELSE 0 END)) AS [Endirim Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.edvtoplam ELSE 0 END)) AS [EDV Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.yekunmebleg ELSE 0 END)) AS [YekunMeblag Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.mebleg ELSE 0 END)) AS [Iade Mebleg Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.endirim ELSE 0 END)) AS [Iade Endirim Toplam], 
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.edvtoplam ELSE 0 END)) AS [Iade EDV Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.yekunmebleg ELSE 0 END)) AS [Iade YekunMeblag Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.mebleg WHEN 6 THEN -qm.mebleg ELSE 0 END)) AS [Net Mebleg Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.kreditodeme WHEN 6 THEN -qm.kreditodeme ELSE 0 END)) AS [Net Kart Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.nagdodeme WHEN 6 THEN -qm.nagdodeme ELSE 0 END)) AS [Net Nagd Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.bonusodeme WHEN 6 THEN -qm.bonusodeme ELSE 0 END)) AS [Net Bonus Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.endirim WHEN 6 THEN -qm.endirim ELSE 0 END)) AS [Net Endirim Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.edvtoplam WHEN 6 THEN -qm.edvtoplam ELSE 0 END)) AS [Net EDV Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.yekunmebleg WHEN 6 THEN -qm.yekunmebleg ELSE 0 END)) AS [Net YekunMebleg Toplam]
	FROM Qaimeler qm
	
	WHERE qm.idqaimetip IN (5,6)
	
	GROUP BY qm.tarix1
END
GO
";
			Execute.Sql(sql);
		}

		public override void Down()
		{
		}
	}
}

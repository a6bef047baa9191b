/*
 * Installs pQaime_gun_toplam, a parameterless procedure that reads every Qaimeler row with
 * idqaimetip 5 or 6 and returns one totals row per distinct tarix1 value. Type 5 amounts fill the
 * plain columns and type 6 amounts fill the Iade columns. The Net columns add type 5 and subtract
 * type 6. The drop-if-exists guard lets this script run over an existing procedure.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
	[Migration(53, TransactionBehavior.Default)]
	public class Migration_0053_pQaime_gun_toplam_CreateProcedure : Migration
	{
		public override void Up()
		{
			// Rows share a totals row only when their tarix1 values are exactly equal. Card, cash
			// and bonus payments appear only as net columns. Example: a type 5 invoice with mebleg
			// 100 and a type 6 invoice with mebleg 30 on the same tarix1 give 100, 30 and a net of
			// 70.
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

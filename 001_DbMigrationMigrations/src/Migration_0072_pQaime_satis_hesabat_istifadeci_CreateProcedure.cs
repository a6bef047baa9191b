/*
 * Creates pQaime_satis_hesabat_istifadeci, which totals invoices of types 5 and 6 per user over a
 * time range. It returns the same columns as pQaime_satis_hesabat from migration 71, with the user
 * name added first and one row per name.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(72)]
    public class Migration_0072_pQaime_satis_hesabat_istifadeci_CreateProcedure : Migration
    {
        public override void Up()
        {
			// Each SUM wraps a CASE, so one pass fills every column. Plain columns add only type 5
			// rows, Iade columns add only type 6 rows, and Net columns add type 5 and subtract
			// type 6. For example, a user with a type 5 invoice of yekunmebleg 100 and a type 6
			// invoice of 30 gets YekunMeblag 100, Iade 30 and Net 70. The kreditodeme column feeds
			// Net Kart Toplam. The inner join drops invoices whose idistifadeci has no user row.
			// Grouping is by name, so users that share a name are summed together. Both BETWEEN
			// bounds are inclusive.
			string query = @"
IF OBJECT_ID(N'[dbo].[pQaime_satis_hesabat_istifadeci]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pQaime_satis_hesabat_istifadeci]
END
GO

CREATE PROCEDURE [dbo].[pQaime_satis_hesabat_istifadeci](@ilktarix DATETIME, @sontarix DATETIME)
AS
BEGIN
	select
	it.istifadeci,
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
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.kredit WHEN 6 THEN -qm.kredit ELSE 0 END)) AS [Net kredit Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.nagdodeme WHEN 6 THEN -qm.nagdodeme ELSE 0 END)) AS [Net Nagd Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.bonusodeme WHEN 6 THEN -qm.bonusodeme ELSE 0 END)) AS [Net Bonus Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.endirim WHEN 6 THEN -qm.endirim ELSE 0 END)) AS [Net Endirim Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.edvtoplam WHEN 6 THEN -qm.edvtoplam ELSE 0 END)) AS [Net EDV Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.yekunmebleg WHEN 6 THEN -qm.yekunmebleg ELSE 0 END)) AS [Net YekunMebleg Toplam]
	FROM Qaimeler qm
	INNER JOIN istifadeciler it ON it.id=qm.idistifadeci
	
	WHERE qm.idqaimetip IN (5,6)
	 AND CAST(qm.saat AS DATETIME) BETWEEN CAST(@ilktarix AS DATETIME) and CAST(@sontarix AS datetime)
	GROUP BY it.istifadeci
	
END
GO
";
			Execute.Sql(query);
        }
		public override void Down()
        {
         
        }
    }
}

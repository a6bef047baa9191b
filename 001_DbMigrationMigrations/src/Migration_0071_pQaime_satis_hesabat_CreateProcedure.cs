/*
 * Creates pQaime_satis_hesabat, which returns one row of sale, return and net totals for invoices
 * of types 5 and 6 whose saat falls within the given range.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(71)]
    public class Migration_0071_pQaime_satis_hesabat_CreateProcedure : Migration
    {
        public override void Up()
        {
			// With no GROUP BY, the SELECT is a single aggregate over all matching invoices. It
			// always returns exactly one row, with NULL in every column when nothing matches. Net
			// columns subtract type 6 from type 5: for example, nagdodeme 50 on a sale and 20 on a
			// return gives Net Nagd Toplam 30. Both bounds are inclusive and are compared as full
			// datetimes, so a @sontarix at midnight leaves out the rest of that day.
			string query = @"
IF OBJECT_ID(N'[dbo].[pQaime_satis_hesabat]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[pQaime_satis_hesabat]
END
GO

CREATE PROCEDURE [dbo].[pQaime_satis_hesabat](@ilktarix DATETIME, @sontarix DATETIME)
AS
BEGIN
	SELECT 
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
	
	WHERE qm.idqaimetip IN (5,6)
	 AND CAST(qm.saat AS DATETIME) BETWEEN CAST(@ilktarix AS DATETIME) and CAST(@sontarix AS DATETIME)
	
	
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

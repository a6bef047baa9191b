/*
 * Installs Api_satis_hesabat, which gives the same sale and return totals as
 * p_Api_satis_hesabat_istifadeci but for all users together. Type 5 and type 6 invoices are
 * filtered by the saat range and summed with no join or grouping.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(85)]
    public class Migration_0085_api_satis_hesabat_hamisi_CreateProcedure : Migration
    {
        public override void Up()
        {
            // With no GROUP BY the procedure always returns exactly one row, and when no invoice
            // matches every SUM is NULL rather than 0. Net columns subtract type 6 from type 5, so
            // sales mebleg of 200 and returns of 50 give a Net Mebleg Toplam of 150. The range end
            // is inclusive, and a midnight end time drops the rest of that day.
            string query = @"
IF OBJECT_ID(N'[dbo].[Api_satis_hesabat]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[Api_satis_hesabat]
END
GO

create PROCEDURE [dbo].[Api_satis_hesabat](@ilktarix DATETIME, @sontarix DATETIME)
AS
BEGIN
	SELECT 
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.mebleg ELSE 0 END)) AS [Mebleg Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.endirim ELSE 0 END)) AS [Endirim Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.edvtoplam ELSE 0 END)) AS [EDV Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.yekunmebleg ELSE 0 END)) AS [Api Toplam Satis],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.mebleg ELSE 0 END)) AS [Iade Mebleg Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.endirim ELSE 0 END)) AS [Iade Endirim Toplam], 
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.edvtoplam ELSE 0 END)) AS [Iade EDV Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.yekunmebleg ELSE 0 END)) AS [Api Toplam İade],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.mebleg WHEN 6 THEN -qm.mebleg ELSE 0 END)) AS [Net Mebleg Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.kreditodeme WHEN 6 THEN -qm.kreditodeme ELSE 0 END)) AS [Net Kart Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.kredit WHEN 6 THEN -qm.kredit ELSE 0 END)) AS [Net kredit Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.nagdodeme WHEN 6 THEN -qm.nagdodeme ELSE 0 END)) AS [Net Nagd Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.bonusodeme WHEN 6 THEN -qm.bonusodeme ELSE 0 END)) AS [Net Bonus Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.endirim WHEN 6 THEN -qm.endirim ELSE 0 END)) AS [Net Endirim Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.edvtoplam WHEN 6 THEN -qm.edvtoplam ELSE 0 END)) AS [Net EDV Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.yekunmebleg WHEN 6 THEN -qm.yekunmebleg ELSE 0 END)) AS [Api YekunMebleg]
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

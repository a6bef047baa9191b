/*
 * Installs p_Api_satis_hesabat_istifadeci, which totals invoices of type 5 and type 6 per user
 * over a date-time range; migration 92 renames these types to sale and sale return. The first
 * eight columns sum each type on its own. The net columns add type 5 amounts and subtract type 6
 * amounts.
 */
using FluentMigrator;

namespace DbMigration.Migrations
{
    [Migration(84)]
    public class Migration_0084_api_satis_hesabat_CreateProcedure : Migration
    {
        public override void Up()
        {
            // A user with type 5 yekunmebleg of 100 and type 6 of 30 gets an Api Net YekunMebleg
            // Toplam of 70. BETWEEN includes both ends, so an end value at midnight leaves out
            // later times on that day. Users with no type 5 or 6 invoice in the range, or whose id
            // has no istifadeciler row, get no row at all.
            string query = @"
IF OBJECT_ID(N'[dbo].[p_Api_satis_hesabat_istifadeci]') IS NOT NULL
BEGIN
      DROP PROCEDURE [dbo].[p_Api_satis_hesabat_istifadeci]
END
GO

create PROCEDURE [dbo].[p_Api_satis_hesabat_istifadeci](@ilktarix DATETIME, @sontarix DATETIME)
AS
BEGIN
	select
	it.istifadeci,
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.mebleg ELSE 0 END)) AS [Mebleg Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.endirim ELSE 0 END)) AS [Endirim Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.edvtoplam ELSE 0 END)) AS [EDV Toplam],
		SUM((CASE WHEN qm.idqaimetip=5 THEN qm.yekunmebleg ELSE 0 END)) AS [Api Satis Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.mebleg ELSE 0 END)) AS [Iade Mebleg Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.endirim ELSE 0 END)) AS [Iade Endirim Toplam], 
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.edvtoplam ELSE 0 END)) AS [Iade EDV Toplam],
		SUM((CASE WHEN qm.idqaimetip=6 THEN qm.yekunmebleg ELSE 0 END)) AS [Api Iade Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.mebleg WHEN 6 THEN -qm.mebleg ELSE 0 END)) AS [Net Mebleg Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.kreditodeme WHEN 6 THEN -qm.kreditodeme ELSE 0 END)) AS [Api Kart Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.kredit WHEN 6 THEN -qm.kredit ELSE 0 END)) AS [Net kredit Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.nagdodeme WHEN 6 THEN -qm.nagdodeme ELSE 0 END)) AS [Api Nagd Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.bonusodeme WHEN 6 THEN -qm.bonusodeme ELSE 0 END)) AS [Api Bonus Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.endirim WHEN 6 THEN -qm.endirim ELSE 0 END)) AS [Net Endirim Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.edvtoplam WHEN 6 THEN -qm.edvtoplam ELSE 0 END)) AS [Net EDV Toplam],
		SUM((CASE qm.idqaimetip WHEN 5 THEN qm.yekunmebleg WHEN 6 THEN -qm.yekunmebleg ELSE 0 END)) AS [Api Net YekunMebleg Toplam]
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

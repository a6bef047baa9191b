' Builds the HTML fragments for a set of business reports: profit, sales, stock, expenses, partner
' payments, product lists, seller totals, license details, a combined daily accounting report and
' a month-to-date account report. Each public method runs its own SQL text or stored procedure
' through the shared DbReader. It then reads the resulting DataTable, treating NULLs as zero or
' blank, and returns one HTML string. The daily accounting report and the account report go
' further: they collect several tables, reduce them into a private summary object, attach status
' sentences chosen by fixed thresholds, and wrap the result in a common header shell. Most methods
' take their date window from the local clock at call time.
Imports System.Data.SqlClient
Imports System.Linq
Imports System.Text
Imports System.Net

''' <summary>
''' Report builder whose methods can be called in any order. Apart from the shared reader, no state
''' is kept between calls, so every public method re-queries the database on each call.
''' </summary>
Public Class ReportQueries
    ''' <summary>
    ''' Working record for the daily accounting report. BuildExecutiveSummary fills it in a fixed
    ''' order, and the rendering code in GetGunHesabatiHtml then reads it. Amounts are raw currency
    ''' decimals that are formatted only at render time.
    ''' </summary>
    Private Class ExecutiveSummary
        ''' <summary>
        ''' Inclusive number of calendar days in the report window. A window that starts and ends on
        ''' the same day gives 1, and this count also sets the length of the comparison window.
        ''' </summary>
        Public Property PeriodDays As Integer
        Public Property ReportRange As String = String.Empty

        Public Property SalesTotal As Decimal
        ''' <summary>
        ''' Net sales for a window of the same length that ends one second before the current window
        ''' starts. It is used only to build the sales trend sentence.
        ''' </summary>
        Public Property PreviousSalesTotal As Decimal
        ''' <summary>
        ''' Purchases minus purchase returns for the window. It decides between status messages when
        ''' there are no sales.
        ''' </summary>
        Public Property PurchaseNet As Decimal

        ''' <summary>
        ''' Sum of the procedure's pre-sale purchase amount over all rows. It is the cost side of
        ''' what was sold.
        ''' </summary>
        Public Property SoldCostTotal As Decimal
        Public Property GrossProfitTotal As Decimal
        Public Property ExpenseTotal As Decimal
        ''' <summary>
        ''' Gross profit minus other expenses. It is derived after LoadProfitSummary has run, never
        ''' read from the database.
        ''' </summary>
        Public Property ProfitTotal As Decimal
        ''' <summary>
        ''' ProfitTotal as a percentage of SalesTotal, rounded to 2 places. It stays 0 when sales
        ''' are zero.
        ''' </summary>
        Public Property ProfitMargin As Decimal

        ''' <summary>
        ''' Receivable and payable totals are the magnitudes of positive and negative account
        ''' balances respectively, so both are zero or positive.
        ''' </summary>
        Public Property ReceivableTotal As Decimal
        Public Property PayableTotal As Decimal
        Public Property NetCariBalance As Decimal
        ''' <summary>
        ''' Value of the stock on hand at purchase price, taken from the stock query's ToplamAlis
        ''' column.
        ''' </summary>
        Public Property StockPurchaseTotal As Decimal

        ''' <summary>
        ''' Title and sentence text are both written by ApplyExecutiveEvaluation, and they stay
        ''' empty until that method runs.
        ''' </summary>
        Public Property StatusTitle As String = String.Empty
        Public Property StatusText As String = String.Empty
    End Class

    ''' <summary>
    ''' Totals for the month-to-date account report, built by BuildCariSummary in a single pass over
    ''' the procedure rows.
    ''' </summary>
    Private Class CariHesabatSummary
        ''' <summary>
        ''' Counts every procedure row, including rows whose balance is zero. A count of zero is
        ''' what selects the "no movement" status text.
        ''' </summary>
        Public Property CariCount As Integer
        Public Property AlisTotal As Decimal
        Public Property AlisQaytarmaTotal As Decimal
        Public Property SatisTotal As Decimal
        Public Property SatisQaytarmaTotal As Decimal
        Public Property OdenisAlinibTotal As Decimal
        Public Property OdenisOlunubTotal As Decimal
        ''' <summary>
        ''' AlacaqTotal adds positive qaliq values and BorcTotal adds the absolute value of negative
        ''' ones. For example, balances of 200 and -50 give 200 and 50 respectively.
        ''' </summary>
        Public Property AlacaqTotal As Decimal
        Public Property BorcTotal As Decimal
        Public Property NetBalance As Decimal
        Public Property StatusText As String = String.Empty
    End Class

    ''' <summary>
    ''' Single reader instance used by every query in this class. GetTable runs SQL text and
    ''' GetTableSP runs a stored procedure by name.
    ''' </summary>
    Private ReadOnly db As New DbReader()
    ''' <summary>
    ''' Margin thresholds in percent, compared against ProfitMargin: below 5 counts as weak, from 5
    ''' up to but not including 15 as normal, and 15 or more as healthy.
    ''' </summary>
    Private Const MinimumAcceptableMargin As Decimal = 5D
    Private Const MinimumGoodMargin As Decimal = 15D
    ''' <summary>
    ''' Percentage change in sales, in either direction, at which the trend sentence stops saying
    ''' sales are stable.
    ''' </summary>
    Private Const SalesTrendThreshold As Decimal = 10D

    ''' <summary>
    ''' Start of the given day at 00:00:00. Paired with Son, it bounds a whole-day window for the
    ''' inclusive date comparisons in the queries.
    ''' </summary>
    Private Shared Function Bas(d As DateTime) As DateTime
        Return New DateTime(d.Year, d.Month, d.Day, 0, 0, 0)
    End Function

    ''' <summary>
    ''' Same calendar day at 23:59:59, used as the inclusive upper bound of a day.
    ''' </summary>
    Private Shared Function Son(d As DateTime) As DateTime
        Return New DateTime(d.Year, d.Month, d.Day, 23, 59, 59)
    End Function

    '==============================
    '   REPORT QUERIES
    '==============================

    ' 1. Mənfəət Analizi (günlük)
    Public Function GetMenfeetTodayHtml() As String
        ' Profit for today comes entirely from the pmenfeet_lifo procedure. This method only sums
        ' its rows and derives the percentage.
        Dim bugun = DateTime.Today
        Dim ilktarix = New SqlParameter("@ilktarix", SqlDbType.Date) With {.Value = New DateTime(bugun.Year, bugun.Month, bugun.Day, 0, 0, 0)}
        Dim sontarix = New SqlParameter("@sontarix", SqlDbType.Date) With {.Value = New DateTime(bugun.Year, bugun.Month, bugun.Day, 23, 59, 59)}
        Dim prms() As SqlParameter = {ilktarix, sontarix}

        ' GetTableSP runs the named procedure, so the parameter names must match the procedure's
        ' own parameter names.
        Dim dt As DataTable = db.GetTableSP("pmenfeet_lifo", prms)

        ' An empty or missing result gives a short section with a message instead of a table of
        ' zeros.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Return "<div class='section'><h2>Mənfəət Analizi</h2><p>Mənfəət məlumatı yoxdur.</p></div>"
        End If

        Dim toplamSatisOncesiAlis As Decimal = 0
        Dim toplamSatış As Decimal = 0
        Dim toplamKazanc As Decimal = 0

        For Each row As DataRow In dt.Rows
            ' Each column is summed over all rows, and a NULL cell counts as 0. The column names,
            ' including the spaces and the hyphen, must match the procedure's output exactly.
            toplamSatisOncesiAlis += If(IsDBNull(row("Satis Oncesi Alis Tutar")), 0, Convert.ToDecimal(row("Satis Oncesi Alis Tutar")))
            toplamSatış += If(IsDBNull(row("Satış Toplam")), 0, Convert.ToDecimal(row("Satış Toplam")))
            toplamKazanc += If(IsDBNull(row("Kar-Zarar")), 0, Convert.ToDecimal(row("Kar-Zarar")))
        Next

        ' The percentage is profit over pre-sale purchase cost, not over sales. For example, a
        ' cost of 200 with a profit of 50 gives 25.00%. A cost of zero or less gives 0 and avoids
        ' division by zero.
        Dim faiz As Decimal = If(toplamSatisOncesiAlis > 0, toplamKazanc * 100 / toplamSatisOncesiAlis, 0)

        ' Placeholders 0 to 3 map to cost, sales, profit and percentage in that order. N2 formats
        ' with the current culture's separators.
        Return String.Format("<div class='section'>
  <h2>Mənfəət Analizi</h2>
  <div style='overflow-x:auto;'>
    <table class='data-table'>
      <tr><th>Məlumat</th><th>Məbləğ (₼)</th></tr>
      <tr><td>Satış öncəsi alış toplamı</td><td>{0:N2}</td></tr>
      <tr><td>Satış toplamı</td><td>{1:N2}</td></tr>
      <tr><td>Mənfəət</td><td>{2:N2}</td></tr>
      <tr class='total'><td><b>Mənfəət Faizi</b></td><td><b>{3:N2}%</b></td></tr>
    </table>
  </div>
</div>", toplamSatisOncesiAlis, toplamSatış, toplamKazanc, faiz)
    End Function

    ' 2. Lisenziya Məlumatı
    Public Function GetLisenziyaHtml() As String
        Try
            ' The license snapshot is loaded on every call. A Nothing result gives a fixed notice
            ' card rather than the details table.
            Dim data = Foundation.Runtime.NodeVault.LoadSnapshot()

            If data Is Nothing Then
                Return "<div style='max-width:500px;margin:auto;padding:20px;background:#fff3f3;border:1px solid #f5c2c2;border-radius:12px;text-align:center;'>
                    <h2 style='color:#c0392b;'>⚠️ Lisenziya Məlumatları Tapılmadı</h2>
                    <p style='color:#555;'>Zəhmət olmasa sistem administratoru ilə əlaqə saxlayın.</p>
                    <div style='margin-top:15px;'>
                        <a href='https://selviro.com' target='_blank' style='color:#2980b9;font-weight:bold;text-decoration:none;'>🌐 selviro.com</a>
                    </div>
                </div>"
            End If

            ' The null-conditional access combined with If gives a dash whenever Account or its
            ' value is missing, so the table never shows an empty cell for these fields.
            Dim firmaQisa As String = If(data.Account?.Title, "—")
            Dim sahibi As String = If(data.Account?.CustromerName, "—")
            ' An expiry date equal to its default value, Nothing, is shown as a dash. Any other
            ' value is formatted as day.month.year.
            Dim bitirmeTarix As String = If(data.ValidUntil = Nothing, "—", data.ValidUntil.ToString("dd.MM.yyyy"))
            Dim licenziyaTip As String = ""
            ' Only mode ids 2 and 3 get specific labels. Every other id, including a missing
            ' Policy, falls into the generic label.
            Select Case data.Policy?.ModeId
                Case 2
                    licenziyaTip = "Daimi Lisenziya"
                Case 3
                    licenziyaTip = "Aylıq Lisenziya"
                Case Else
                    licenziyaTip = "Digər Tip"
            End Select

            ' Servis nömrəsi təyini
            Dim servisNomre As String = ""
            ' Chooses the service phone number from the account's CreateUserId. Ids 1 and 8 give
            ' the same number. Any id not listed, or a missing account, leaves the string empty,
            ' and that selects the placeholder block below.
            Select Case data.Account?.CreateUserId
                Case 1
                    servisNomre = "+994000000001"
                Case 2
                    servisNomre = "+994000000002"
                Case 3
                    servisNomre = "+994000000003"
                Case 9
                    servisNomre = "+994000000004"
                Case 5
                    servisNomre = "+994000000005"
                Case 8
                    servisNomre = "+994000000001"
                Case Else
                    servisNomre = ""
            End Select

            ' Servis nömrəsi üçün default text
            Dim servisBlok As String = ""
            ' A non-empty number produces both a text link and a call button built from the same
            ' number. Otherwise a grey "not available" line is shown.
            If servisNomre <> "" Then
                servisBlok = $"<div style='text-align:center;margin-top:15px;'>
                <div style='font-size:15px;color:#2c3e50;font-weight:600;'>📞 Servis Xidməti: <a href='tel:{servisNomre}' style='color:#27ae60;text-decoration:none;'>{servisNomre}</a></div>
                <a href='tel:{servisNomre}' style='display:inline-block;margin-top:8px;background:#27ae60;color:#fff;padding:10px 18px;border-radius:8px;text-decoration:none;font-weight:bold;'>Zəng Et</a>
            </div>"
            Else
                servisBlok = "<div style='text-align:center;color:#aaa;margin-top:15px;'>Servis nömrəsi mövcud deyil</div>"
            End If

            ' Stays empty unless the account qualifies, so the interpolation in the main template
            ' adds nothing for other accounts.
            Dim odenisBlok As String = ""

            ' The payment row appears only for CreateUserId 1 or 8, and only when Note2 is
            ' non-empty. When Account is missing, the nullable comparison is not True, so the row
            ' is skipped.
            If data.Account?.CreateUserId = 1 OrElse data.Account?.CreateUserId = 8 Then
                Dim odenisLink As String = If(data.Policy?.Note2, "")
                If Not String.IsNullOrEmpty(odenisLink) Then
                    odenisBlok = $"<tr><td style='padding:10px;'><b>Ödəniş Linki</b></td><td style='padding:10px;'><a href='{odenisLink}' target='_blank' style='color:#2980b9;font-weight:bold;text-decoration:none;'>💳 Ödəniş Et</a></td></tr>"
                End If
            End If

            ' All values are inserted into the template as they stand. The payment row and the
            ' service block are optional fragments placed at fixed positions in the card.
            Dim html As String = $"
    <div style='max-width:500px;margin:auto;background:#ffffff;border-radius:14px;box-shadow:0 3px 8px rgba(0,0,0,0.12);overflow:hidden;font-family:Segoe UI,Roboto,sans-serif;'>
      <div style='background:linear-gradient(90deg,#00b09b,#96c93d);padding:12px;text-align:center;color:#fff;font-weight:bold;font-size:18px;'>📄 Lisenziya Məlumatları</div>
      <div style='padding:15px;'>
        <table style='width:100%;border-collapse:collapse;font-size:14px;'>
          <tr><td style='padding:10px;border-bottom:1px solid #f0f0f0;width:45%;font-weight:600;'>Müəssisə Adı</td><td style='padding:10px;border-bottom:1px solid #f0f0f0;'>{firmaQisa}</td></tr>
          <tr><td style='padding:10px;border-bottom:1px solid #f0f0f0;font-weight:600;'>Lisenziya Sahibi</td><td style='padding:10px;border-bottom:1px solid #f0f0f0;'>{sahibi}</td></tr>
          <tr><td style='padding:10px;border-bottom:1px solid #f0f0f0;font-weight:600;'>Lisenziya Tipi</td><td style='padding:10px;border-bottom:1px solid #f0f0f0;'>{licenziyaTip}</td></tr>
          <tr><td style='padding:10px;border-bottom:1px solid #f0f0f0;font-weight:600;'>Bitmə Tarixi</td><td style='padding:10px;border-bottom:1px solid #f0f0f0;'>{bitirmeTarix}</td></tr>
          {odenisBlok}
          <tr><td colspan='2' style='padding-top:10px;text-align:center;'>
              <a href='https://selviro.com' target='_blank' style='color:#2980b9;font-weight:bold;text-decoration:none;'>🌐 selviro.com</a>
          </td></tr>
        </table>
        {servisBlok}
        <div style='margin-top:18px;text-align:center;font-size:13px;color:#555;line-height:1.5;'>
          Hörmətli istifadəçi,<br>
          Hər hansı bir sualınız yaranarsa, zəhmət olmasa texniki <b>dəstək xidməti</b> ilə əlaqə saxlamaqdan çəkinməyin.<br>
          <span style='color:#27ae60;font-weight:600;'>SelviRo Komandası</span>
        </div>
      </div>
    </div>"
            Return html
        Catch
            Return "<div style='color:red;text-align:center;'>Lisenziya məlumatlarını oxumaq mümkün olmadı.</div>"
        End Try
    End Function

    ' 3. Yekun Mühasibat Hesabatı (Günlük)
    Public Function GetGunHesabatiHtml() As String
        Try
            ' The window is today from 00:00:00 to 23:59:59. The range text shows the same date
            ' twice.
            Dim startDate = Bas(Date.Today)
            Dim endDate = Son(Date.Today)
            Dim reportRange As String = startDate.ToString("dd.MM.yyyy") & " - " & endDate.ToString("dd.MM.yyyy")

            ' The parameter names differ per query. The sales SQL expects @Param2 and @Param3, the
            ' others @Param1 and @Param2, so each DateParams call must match the text returned by
            ' its Get...Sql function.
            Dim salesTable As DataTable = db.GetTable(GetGunSatisSql(), DateParams("@Param2", startDate, "@Param3", endDate))
            Dim purchaseTable As DataTable = db.GetTable(GetGunAlisSql(), DateParams("@Param1", startDate, "@Param2", endDate))
            ' The stock query gets only the end date, and its filter does not depend on that date.
            ' The stock value therefore reflects current quantities.
            Dim stockTable As DataTable = db.GetTable(GetGunStockSql(), DateParams("@Param2", endDate))
            Dim kassaTable As DataTable = db.GetTable(GetGunKassaSql(), DateParams("@Param1", startDate, "@Param2", endDate))
            Dim partnerTable As DataTable = db.GetTable(GetGunPartnyorSql(), DateParams("@Param1", startDate, "@Param2", endDate))
            Dim expenseTable As DataTable = db.GetTable(GetGunXercSql(), DateParams("@Param1", startDate, "@Param2", endDate))
            ' The summary performs further queries of its own: profit, the previous-period sales
            ' and account balances. The tables loaded above are read only for their first rows.
            Dim summary As ExecutiveSummary = BuildExecutiveSummary(startDate, endDate, salesTable, purchaseTable, stockTable)

            Dim sb As New StringBuilder()
            sb.Append("<div class='report-section-title'>1. Mühasibat xülasəsi</div>")
            sb.Append("<div class='report-card-grid'>")
            sb.Append(ReportCard("Satış dövriyyəsi", summary.SalesTotal, "blue"))
            sb.Append(ReportCard("Satılan malın mayası", summary.SoldCostTotal, "gold"))
            sb.Append(ReportCard("Satış mənfəəti", summary.GrossProfitTotal, "green", "Satış - maya"))
            sb.Append(ReportDualCard("Alacaq / Borc", "Alacaq", summary.ReceivableTotal, "Borc", summary.PayableTotal, "red"))
            sb.Append("</div>")
            ' Status texts are HTML-encoded before insertion because they can contain amounts
            ' formatted by the current culture.
            sb.Append("<div class='report-status'><b>").Append(Html(summary.StatusTitle)).Append("</b><span>")
            sb.Append(Html(summary.StatusText)).Append("</span><small>İzah: satış dövriyyəsi satış qiyməti ilədir; depo qalığı və satılan malın mayası alış/maya dəyəri ilədir.</small></div>")

            sb.Append("<div class='report-section-title'>2. Anbarın maya dəyəri</div>")
            sb.Append("<div class='report-card-grid two'>")
            sb.Append(ReportCard("Depoda qalan malın maya/alış dəyəri", summary.StockPurchaseTotal, "green"))
            sb.Append("<div class='report-note-card'><b>Mühasibat qeydi</b><br/>Depo qalığı satışdan çıxılan pul deyil. Qalan mallar alış/maya dəyəri ilə göstərilir.</div>")
            sb.Append("</div>")

            sb.Append("<div class='report-section-title'>3. Dövrün alışları (maya dəyəri ilə)</div>")
            sb.Append("<div class='report-card-grid two'>")
            ' These cards show gross purchases and returns separately, read straight from the
            ' first row of the purchase query. PurchaseNet in the summary is their difference.
            sb.Append(ReportCard("Bu dövrdə alınan mal", FirstDecimal(purchaseTable, "toplam_alis"), "plain"))
            sb.Append(ReportCard("Alış qaytarma", FirstDecimal(purchaseTable, "alis_qaytarma"), "plain"))
            sb.Append("</div>")

            ' The section numbers 4 to 6 are hard-coded in each builder's title. Reordering these
            ' calls means editing those titles as well.
            sb.Append(BuildKassaTable(kassaTable))
            sb.Append(BuildPartnerTable(partnerTable))
            sb.Append(BuildExpenseTable(expenseTable))

            Return ReportShell("YEKUN MÜHASİBAT HESABATI", "Satış dövriyyəsi, satılan malın mayası, alacaq-borc və anbar qalıq dəyəri", reportRange, sb.ToString())
        Catch ex As Exception
            Return ReportError("Yekun Mühasibat Hesabatı", ex)
        End Try
    End Function

    Public Function GetCariHesabatHtml() As String
        Try
            Dim today = Date.Today
            ' The window runs from the first day of the current month at 00:00:00 to today at
            ' 23:59:59. On the 17th, for example, it covers 17 days.
            Dim startDate = New DateTime(today.Year, today.Month, 1)
            Dim endDate = Son(today)
            Dim reportRange As String = startDate.ToString("dd.MM.yyyy") & " - " & endDate.ToString("dd.MM.yyyy")
            ' This is the same procedure that LoadCariSummary calls, but here it gets the
            ' month-to-date dates instead of NULLs.
            Dim dt As DataTable = db.GetTableSP("cari_umumi_hesabat_pprocedur", DateParams("@BasTarix", startDate, "@SonTarix", endDate))
            ' The summary pass and the row loop below both iterate the same table.
            ' BuildCariSummary copes with a Nothing table, which gives a count of zero.
            Dim summary As CariHesabatSummary = BuildCariSummary(dt)
            Dim sb As New StringBuilder()

            sb.Append("<div class='report-section-title'>1. Yekun xülasə</div>")
            sb.Append("<div class='report-card-grid'>")
            sb.Append(ReportCard("Alınan mal", summary.AlisTotal, "gold"))
            sb.Append(ReportCard("Alış qaytarma", summary.AlisQaytarmaTotal, "gold"))
            sb.Append(ReportCard("Ödəniş olunub", summary.OdenisOlunubTotal, "blue"))
            sb.Append(ReportCard("Borcların cəmi", summary.BorcTotal, "red"))
            sb.Append(ReportCard("Satış", summary.SatisTotal, "green"))
            sb.Append(ReportCard("Satış qaytarma", summary.SatisQaytarmaTotal, "green"))
            sb.Append(ReportCard("Ödəniş alınıb", summary.OdenisAlinibTotal, "blue"))
            sb.Append(ReportCard("Alacaqların cəmi", summary.AlacaqTotal, "blue"))
            sb.Append("</div>")
            sb.Append("<div class='report-status compact'>").Append(Html(summary.StatusText)).Append("</div>")

            sb.Append("<div class='report-section-title'>2. Carilər üzrə dövriyyə və balans</div>")
            sb.Append("<div style='overflow-x:auto;'>")
            sb.Append("<table class='report-table compact-table'><tr><th>Cari hesab</th><th>Alış</th><th>Alış qay.</th><th>Satış</th><th>Satış qay.</th><th>Öd. alınıb</th><th>Öd. olunub</th><th>Qalıq</th><th>Status</th></tr>")

            ' The header row is always written, so an empty result still renders a table, with one
            ' full-width message row spanning all 9 columns.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                sb.Append("<tr><td colspan='9'>Bu dövr üçün cari hərəkət tapılmadı.</td></tr>")
            Else
                For Each row As DataRow In dt.Rows
                    ' The sign of qaliq carries the direction: positive means the account owes us,
                    ' negative means we owe it. The amount column shows the absolute value, and
                    ' BuildCariStatus turns the sign into text.
                    Dim qaliq As Decimal = ReadDecimal(row, "qaliq")
                    sb.Append("<tr>")
                    ' The name falls back through four columns in order and uses the first
                    ' non-blank one. If all four are blank, a fixed placeholder is shown.
                    sb.Append("<td>").Append(Html(FirstText(row, "cariad", "firma", "adsoyad", "kodu"))).Append("</td>")
                    sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "alis_olunub"))).Append("</td>")
                    sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "Alinan_qaytarilib"))).Append("</td>")
                    sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "satis_olunub"))).Append("</td>")
                    sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "Satilan_Qaytarilib"))).Append("</td>")
                    sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "Odenis_alinib"))).Append("</td>")
                    sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "Odenis_olunub"))).Append("</td>")
                    sb.Append("<td class='num strong'>").Append(Money(Math.Abs(qaliq))).Append("</td>")
                    sb.Append("<td>").Append(Html(BuildCariStatus(qaliq))).Append("</td>")
                    sb.Append("</tr>")
                Next
            End If

            sb.Append("</table></div>")
            Return ReportShell("CARİ HESABAT", "Alış, satış, qaytarma, ödəniş və cari balans xülasəsi", reportRange, sb.ToString())
        Catch ex As Exception
            Return ReportError("Cari Hesabat", ex)
        End Try
    End Function


    ' 4. Anbar Hesabatı
    Public Function GetAnbarHesabatHtml() As String
        ' The stock report counts only products whose incoming minus outgoing quantity, up to the
        ' end of today, is positive. It totals their quantities and their values at the purchase
        ' price and at both sale prices.
        Dim bugun = DateTime.Today

        ' Miqdarı > 0 olan məhsulların qiymətləri üçün sorğu
        Dim sql As String = "
WITH Qaliq AS (
    SELECT 
        mehsul.id,
        (COALESCE(SUM(malhereket.giren), 0) - COALESCE(SUM(malhereket.cixan), 0)) AS qaliq,
        mehsul.aqiymet,
        mehsul.sqiymet,
        mehsul.sqiymet2
    FROM mehsul
    LEFT JOIN malhereket ON mehsul.id = malhereket.idmal
    WHERE malhereket.tarix1 <= @Param1
    GROUP BY mehsul.id, mehsul.aqiymet, mehsul.sqiymet, mehsul.sqiymet2
    HAVING (COALESCE(SUM(malhereket.giren), 0) - COALESCE(SUM(malhereket.cixan), 0)) > 0
)
SELECT 
    COUNT(id) AS CesidSayi,
    SUM(qaliq) AS MehsulSayi,
    SUM(qaliq * aqiymet) AS ToplamAlis,
    SUM(qaliq * sqiymet) AS ToplamSatis,
    SUM(qaliq * sqiymet2) AS ToplamSatis2
FROM Qaliq
"

        ' Parametrləri təyin edirik
        Dim dt As DataTable = db.GetTable(sql, DateParams("@Param1", Son(bugun)))
        ' An aggregate without GROUP BY returns one row even when no product qualifies, with a
        ' COUNT of 0 and NULL sums. Those NULLs are turned into 0 below.
        If dt.Rows.Count = 0 Then
            Return "<p>Anbar hesabatı üçün məlumat yoxdur.</p>"
        End If

        Dim row As DataRow = dt.Rows(0)
        Dim cesidSayi As Integer = If(IsDBNull(row("CesidSayi")), 0, Convert.ToInt32(row("CesidSayi")))
        ' The quantity is a decimal and is printed with default formatting, unlike the amounts,
        ' which use N2.
        Dim mehsulSayi As Decimal = If(IsDBNull(row("MehsulSayi")), 0, Convert.ToDecimal(row("MehsulSayi")))
        Dim toplamAlis As Decimal = If(IsDBNull(row("ToplamAlis")), 0, Convert.ToDecimal(row("ToplamAlis")))
        Dim toplamSatis As Decimal = If(IsDBNull(row("ToplamSatis")), 0, Convert.ToDecimal(row("ToplamSatis")))
        Dim toplamSatis2 As Decimal = If(IsDBNull(row("ToplamSatis2")), 0, Convert.ToDecimal(row("ToplamSatis2")))

        Return $"
<div class='section'>
  <h2>Anbar Hesabatı</h2>
  <div style='overflow-x:auto;'>
    <table class='data-table'>
      <tr><th>Məlumat</th><th>Dəyər</th></tr>
      <tr><td>Çeşid Sayı</td><td>{cesidSayi}</td></tr>
      <tr><td>Məhsul Sayı</td><td>{mehsulSayi}</td></tr>
      <tr><td>Qalan Alış Toplamı</td><td>{toplamAlis:N2} ₼</td></tr>
      <tr><td>Qalan Satış Toplamı</td><td>{toplamSatis:N2} ₼</td></tr>
      <tr class='total'><td><b>Qalan Satış Toplamı 2</b></td><td><b>{toplamSatis2:N2} ₼</b></td></tr>
    </table>
    <p style='font-size:13px;color:#d00000;font-weight:bold;margin-top:8px;'>
      ⚠️ Bu hesabat Anbar Hesabatıdır və yalnız müsbət məhsullar üçün nəzərdə tutulub.
    </p>
  </div>
</div>"
    End Function

    ' 5. Satış Hesabatı (Bu gün)
    Public Function GetSatisTodayHtml() As String
        ' Today's sales breakdown. The bounds are built the same way as Bas and Son.
        Dim bugun = DateTime.Today
        Dim ilkGun = New DateTime(bugun.Year, bugun.Month, bugun.Day, 0, 0, 0)
        Dim sonGun = New DateTime(bugun.Year, bugun.Month, bugun.Day, 23, 59, 59)

        ' 1. Məlumatları toplamaq üçün əsas SQL sorğusu
        Dim sql As String = "
SELECT
    SUM(CASE WHEN idherekettip = 2 THEN mexaric ELSE 0 END) AS Toplam_Satis,
    SUM(CASE WHEN idherekettip = 1016 THEN medaxil ELSE 0 END) AS Toplam_Satis_Qaytarma,
    SUM(CASE WHEN idherekettip = 2 THEN mexaric ELSE 0 END) - SUM(CASE WHEN idherekettip = 1016 THEN medaxil ELSE 0 END) AS Yekun_Satis,
    SUM(CASE WHEN idherekettip = 3 AND idodeme = 1 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 1 THEN mexaric ELSE 0 END) AS Toplam_Nag_Satis,
    SUM(CASE WHEN idherekettip = 3 AND idodeme = 2 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 2 THEN mexaric ELSE 0 END) AS Toplam_Kart_Satis,
    SUM(CASE WHEN idherekettip = 3 AND idodeme = 3 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 3 THEN mexaric ELSE 0 END) AS Toplam_Bonus_Satis,
    SUM(CASE WHEN idherekettip = 1012 THEN mexaric ELSE 0 END) AS Toplam_Sair_Xercler,
    SUM(CASE WHEN idherekettip = 1 THEN medaxil ELSE 0 END) AS Toplam_Alis,
    SUM(CASE WHEN idherekettip = 1015 THEN mexaric ELSE 0 END) AS Toplam_Alis_Qaytarma,
    (SUM(CASE WHEN idherekettip = 2 THEN mexaric ELSE 0 END) - SUM(CASE WHEN idherekettip = 1016 THEN medaxil ELSE 0 END))
      - (SUM(CASE WHEN idherekettip = 3 AND idodeme = 1 THEN medaxil ELSE 0 END)
      - SUM(CASE WHEN idherekettip = 4 AND idodeme = 1 THEN mexaric ELSE 0 END)
      + SUM(CASE WHEN idherekettip = 3 AND idodeme = 2 THEN medaxil ELSE 0 END)
      - SUM(CASE WHEN idherekettip = 4 AND idodeme = 2 THEN mexaric ELSE 0 END)
      + SUM(CASE WHEN idherekettip = 3 AND idodeme = 3 THEN medaxil ELSE 0 END)
      - SUM(CASE WHEN idherekettip = 4 AND idodeme = 3 THEN mexaric ELSE 0 END)) AS Odenilmeyen_Mebleg,
    SUM(CASE WHEN idherekettip = 1009 AND idcari > 1 THEN medaxil ELSE 0 END) AS Partnyorlardan_Medaxil,
    SUM(CASE WHEN idherekettip = 1010 AND idcari > 1 THEN mexaric ELSE 0 END) AS Partnyorlara_Odenis,
    SUM(CASE WHEN idodeme = 1 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idodeme = 1 THEN mexaric ELSE 0 END) AS Kassa_Toplam_Nagd,
    SUM(CASE WHEN idodeme = 2 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idodeme = 2 THEN mexaric ELSE 0 END) AS Kassa_Toplam_Kart
FROM hereketler
WHERE (idherekettip IN (1, 2, 1016, 3, 4, 1012, 1015, 1010) AND tarix1 BETWEEN @Param2 AND @Param3)
   OR (idherekettip = 1009 AND idcari > 1 AND tarix1 BETWEEN @Param2 AND @Param3)
"

        ' Yekun_Satis is Toplam_Satis minus Toplam_Satis_Qaytarma. Odenilmeyen_Mebleg is that net
        ' figure minus the three net payment sums. For example, sales of 1000 with returns of 100
        ' give 900, and cash 500, card 300 and bonus 0 then leave 100 unpaid. The rows of type
        ' 1009 are admitted only through the second OR branch.
        Dim dt As DataTable = db.GetTable(sql, DateParams("@Param2", ilkGun, "@Param3", sonGun))
        ' The aggregate always yields a row, so this branch mainly covers a Nothing result from
        ' the reader.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Return "<div class='section'><h2>Satış Hesabatı</h2><p>Məlumat yoxdur.</p></div>"
        End If

        ' 2. Müştəri sayı üçün ayrıca sorğu
        Dim sqlMüştəri As String = "
        SELECT COUNT(DISTINCT id) AS MusteriSayi
        FROM qaimeler
        WHERE idqaimetip IN (5,6)
          AND CAST(tarix1 AS date) = CAST(GETDATE() AS date)"

        ' The customer count uses the server's GETDATE rather than the parameters above. It counts
        ' distinct qaimeler ids of types 5 and 6 dated on the server's current day.
        Dim dtMusteri As DataTable = db.GetTable(sqlMüştəri)
        Dim musteriSayi As Integer = If(dtMusteri.Rows.Count > 0 AndAlso Not IsDBNull(dtMusteri.Rows(0)("MusteriSayi")), Convert.ToInt32(dtMusteri.Rows(0)("MusteriSayi")), 0)


        ' 3. Məlumatları dəyişənlərə yükləmək
        Dim row As DataRow = dt.Rows(0)
        ' CDec is applied after the DBNull check, so a NULL sum, which happens when no rows match,
        ' becomes 0.
        Dim toplamSatış As Decimal = CDec(If(IsDBNull(row("Toplam_Satis")), 0, row("Toplam_Satis")))
        Dim toplamSatisQaytarma As Decimal = CDec(If(IsDBNull(row("Toplam_Satis_Qaytarma")), 0, row("Toplam_Satis_Qaytarma")))
        Dim yekunSatış As Decimal = CDec(If(IsDBNull(row("Yekun_Satis")), 0, row("Yekun_Satis")))
        Dim toplamNagSatış As Decimal = CDec(If(IsDBNull(row("Toplam_Nag_Satis")), 0, row("Toplam_Nag_Satis")))
        Dim toplamKartSatış As Decimal = CDec(If(IsDBNull(row("Toplam_Kart_Satis")), 0, row("Toplam_Kart_Satis")))
        Dim toplamBonusSatış As Decimal = CDec(If(IsDBNull(row("Toplam_Bonus_Satis")), 0, row("Toplam_Bonus_Satis")))
        Dim odenilmeyenMebleg As Decimal = CDec(If(IsDBNull(row("Odenilmeyen_Mebleg")), 0, row("Odenilmeyen_Mebleg")))
        Dim kassaToplamNagd As Decimal = CDec(If(IsDBNull(row("Kassa_Toplam_Nagd")), 0, row("Kassa_Toplam_Nagd")))
        Dim kassaToplamKart As Decimal = CDec(If(IsDBNull(row("Kassa_Toplam_Kart")), 0, row("Kassa_Toplam_Kart")))

        ' HTML çıxış hissəsi
        Return String.Format("
<div class='section'>
  <h2>Satış Hesabatı</h2>
  <div style='overflow-x:auto;'>
  <table class='data-table'>
    <tr><th>Məlumat</th><th>Məbləğ (₼)</th></tr>
    <tr><td><b>Müştəri Sayı</b></td><td><b>{0}</b></td></tr>
    <tr><td>Ümumi Satış</td><td>{1:N2}</td></tr>
    <tr><td>Satış Qaytarma</td><td>{2:N2}</td></tr>
    <tr><td><b>Yekun Satış</b></td><td><b>{3:N2}</b></td></tr>
    <tr><td>Nağd Satış</td><td>{4:N2}</td></tr>
    <tr><td>Kart Satış</td><td>{5:N2}</td></tr>
    <tr><td>Bonus Satış</td><td>{6:N2}</td></tr>
    <tr><td>Ödənilməyən Məbləğ</td><td>{7:N2}</td></tr>
    <tr class='total'><td><b>Kassa Nağd</b></td><td><b>{8:N2}</b></td></tr>
    <tr class='total'><td><b>Kassa Kart</b></td><td><b>{9:N2}</b></td></tr>
  </table>
  </div>
</div>",
        musteriSayi,
        toplamSatış, toplamSatisQaytarma, yekunSatış,
        toplamNagSatış, toplamKartSatış, toplamBonusSatış,
        odenilmeyenMebleg, kassaToplamNagd, kassaToplamKart)
    End Function


    ' 6. Sair Xərclər (Bu gün)
    Public Function GetSairXerclerHtml() As String
        ' Lists today's other-expense movements of type 1012. The window runs from midnight to one
        ' second before the next midnight.
        Dim today As DateTime = DateTime.Today

        ' Sorğu
        Dim sql As String = "
        SELECT hereketler.tarix1, hereketler.mexaric, hereketler.qeydler, teyyinatlar.teyinatad
        FROM hereketler 
        INNER JOIN teyyinatlar ON hereketler.idteyinat = teyyinatlar.id
        WHERE hereketler.idherekettip = 1012 
          AND hereketler.tarix1 >= @Param1 
          AND hereketler.tarix1 <= @Param2"

        ' Parametrləri təyin edirik
        Dim prms() As SqlParameter = DateParams("@Param1", today, "@Param2", today.AddDays(1).AddSeconds(-1))

        ' Datanı oxuyuruq
        Dim dt As DataTable = db.GetTable(sql, prms)

        ' With no rows, a bare paragraph is returned instead of a section.
        If dt.Rows.Count = 0 Then
            Return "<p>Bu gün xərc yoxdur.</p>"
        End If

        ' HTML yaradılır
        Dim html As String = "<div class='section'><h2>Sair Xərclər</h2><div style='overflow-x:auto;'><table class='data-table'><tr><th>Tarix</th><th>Təyinat</th><th>Qeyd</th><th>Məxaric (₼)</th></tr>"

        ' The inner join keeps only movements whose idteyinat matches a teyyinatlar row. Each row
        ' shows the time to the minute, unlike the accounting report, which shows the date only.
        For Each row As DataRow In dt.Rows
            html += $"<tr><td>{CDate(row("tarix1")).ToString("dd.MM.yyyy HH:mm")}</td>" &
                    $"<td>{row("teyinatad")}</td><td>{row("qeydler")}</td>" &
                    $"<td>{Convert.ToDecimal(row("mexaric")):N2}</td></tr>"
        Next

        html += "</table></div></div>"

        Return html
    End Function


    ' 7. Partnyor Ödənişləri (Gündəlik)
    Public Function GetPartnyorOdenisHtml() As String
        ' Partner payment movements of types 1009 and 1010 for today, excluding account ids 1 and
        ' below. Rows are ordered by account id, so entries for the same partner appear together.
        Dim today As DateTime = DateTime.Today

        ' Sorğu
        Dim sql As String = "
    SELECT c.cariad, h.medaxil, h.mexaric, o.odemetip, h.tarix1
    FROM cariler AS c
    INNER JOIN hereketler AS h ON c.id = h.idcari
    INNER JOIN odemetipler AS o ON h.idodeme = o.id
    WHERE h.idherekettip IN (1009, 1010)
      AND h.idcari > 1
      AND h.tarix1 >= @Param1
      AND h.tarix1 <= @Param2
    ORDER BY h.idcari"

        ' Parametrləri təyin edirik
        Dim prms() As SqlParameter = DateParams("@Param1", today, "@Param2", today.AddDays(1).AddSeconds(-1))

        ' Datanı oxuyuruq
        Dim dt As DataTable = db.GetTable(sql, prms)

        If dt.Rows.Count = 0 Then
            Return "<p>Bu gün partnyor ödənişi yoxdur.</p>"
        End If

        ' Toplam dəyişənlərini təyin edirik
        Dim toplamMedaxil As Decimal = 0
        ' Running totals filled inside the loop and written into the final row.
        Dim toplamMexaric As Decimal = 0

        ' HTML yaradılır
        Dim html As String = "
<div class='section'>
  <h2>Partnyor Ödənişləri</h2>
  <table class='data-table' style='width:100%;border-collapse:collapse;'>
    <tr>
      <th>Partnyor</th>
      <th>Ödəniş Tipi</th>
      <th>Medaxil (₼)</th>
      <th>Məxaric (₼)</th>
      <th>Tarix</th>
    </tr>"

        For Each row As DataRow In dt.Rows
            ' NULL amounts count as 0 in both the cell and the total.
            Dim medaxil As Decimal = If(IsDBNull(row("medaxil")), 0, Convert.ToDecimal(row("medaxil")))
            Dim mexaric As Decimal = If(IsDBNull(row("mexaric")), 0, Convert.ToDecimal(row("mexaric")))

            toplamMedaxil += medaxil
            toplamMexaric += mexaric

            html += $"<tr>
                    <td style='word-wrap:break-word;white-space:normal;'>{row("cariad")}</td>
                    <td>{row("odemetip")}</td>
                    <td style='text-align:right;'>{medaxil:N2}</td>
                    <td style='text-align:right;'>{mexaric:N2}</td>
                    <td>{CDate(row("tarix1")).ToString("dd.MM.yyyy HH:mm")}</td>
                  </tr>"
        Next

        ' Cəm sətri
        html &= $"<tr class='total'>
                <td colspan='2'><b>Cəmi</b></td>
                <td style='text-align:right;'><b>{toplamMedaxil:N2}</b></td>
                <td style='text-align:right;'><b>{toplamMexaric:N2}</b></td>
                <td></td>
              </tr></table></div>"

        ' The table has no closing section div of its own, and the markup ends with the total
        ' row's closing tags.
        Return html
    End Function


    ' 8. Ən Çox Satılan Məhsullar (Bu gün)
    Public Function GetEnCokSatilanHtml() As String
        ' Top-selling products for today come from a stored procedure. It is called through EXEC
        ' in SQL text, so GetTable binds @Param1 and @Param2 and the procedure receives them as
        ' its own named arguments.
        Dim today As DateTime = DateTime.Today

        ' Sorğu
        Dim sql As String = "
    EXEC pSatisRapor_en_cok_satan @ilktarix = @Param1, @sontarix = @Param2"

        ' Parametrlər təyin edilir
        Dim prms() As SqlParameter = DateParams("@Param1", today, "@Param2", today.AddDays(1).AddSeconds(-1))

        ' Datanı oxuyuruq
        Dim dt As DataTable = db.GetTable(sql, prms)

        If dt.Rows.Count = 0 Then
            Return "<p>Bu gün üçün satış məlumatı yoxdur.</p>"
        End If

        ' HTML yaradılır
        Dim html As String = "
<div class='section'>
  <h2>Ən Çox Satılan Məhsullar</h2>
  <table class='data-table' style='width:100%;border-collapse:collapse;'>
    <tr>
      <th>Məhsul</th>
      <th>Miqdar</th>
      <th>Satış (₼)</th>
    </tr>"

        For Each row As DataRow In dt.Rows
            ' The column names miqdar, mehsul and "Toplam Net Satış Tutarı" are defined by the
            ' procedure's output. The row order is also the procedure's.
            Dim miqdar As Decimal = Convert.ToDecimal(row("miqdar"))
            Dim satışTutar As Decimal = Convert.ToDecimal(row("Toplam Net Satış Tutarı"))

            html &= $"<tr>
                    <td style='word-wrap:break-word;white-space:normal;'>{row("mehsul")}</td>
                    <td style='text-align:right;'>{miqdar:N0}</td>
                    <td style='text-align:right;font-weight:bold;'>{satışTutar:N2}</td>
                  </tr>"
        Next

        html &= "
  </table>
</div>"

        Return html
    End Function


    ' 9. Heç Satılmayan Məhsullar (Ümumi)
    Public Function GetSatilmayanMehsullarHtml() As String
        ' SQL sorğusunu tətbiq et və məlumatı oxu
        Dim sql As String = "
SELECT TOP 20
	me.id,
	me.mehsul,
	me.barkod,
	CAST(DATEDIFF(DAY, MIN(CASE WHEN mh.giren > 0 THEN mh.saat END), GETDATE()) AS NVARCHAR(10))
		+ ' gündür anbardadır' AS GunSayisiText
FROM mehsul me
INNER JOIN malhereket mh ON mh.idmal = me.id
GROUP BY me.id, me.mehsul, me.barkod
HAVING 
	MAX(CASE WHEN mh.giren > 0 THEN 1 ELSE 0 END) = 1
	AND MAX(CASE WHEN mh.idqaimetipi = 5 AND mh.cixan > 0 THEN 1 ELSE 0 END) = 0
ORDER BY 
	MIN(CASE WHEN mh.giren > 0 THEN mh.saat END) ASC
"


        ' Not bound to a date. The query returns up to 20 products that have at least one incoming
        ' movement and no outgoing movement with idqaimetipi 5. The oldest first-arrival comes
        ' first, and the day count runs from the earliest incoming saat to the server's current
        ' time, returned as ready-made text.
        Dim dt As DataTable = db.GetTable(sql)

        ' No qualifying product gives a short paragraph.
        If dt.Rows.Count = 0 Then
            Return "<p>Satılmayan məhsul yoxdur.</p>"
        End If

        ' HTML yaradılır
        Dim html As String = "<div class='section'>
  <h2>Heç Satılmayan Məhsullar</h2>
  <div style='overflow-x:auto;'>
    <table class='data-table' style='width:100%;border-collapse:collapse;'>
      <tr>
        <th>Məhsul</th>
        <th>Barkod</th>
        <th>Gün Sayı</th>
      </tr>"

        ' The day-count text is inserted exactly as SQL built it.
        For Each row As DataRow In dt.Rows
            html &= $"<tr>
                    <td style='word-wrap:break-word;white-space:normal;'>{row("mehsul")}</td>
                    <td>{row("barkod")}</td>
                    <td style='color:#c00;font-weight:bold;text-align:center;'>{row("GunSayisiText")}</td>
                  </tr>"
        Next

        html &= "
    </table>
  </div>
</div>"

        Return html
    End Function


    ' 10. İmtina Olunan Məhsullar (Bu gün)
    Public Function GetImtinaOlunanlarHtml() As String
        ' Cancelled items are malhereket rows with silinme above 0. They are filtered by tarix2
        ' rather than tarix1, and GROUP BY over every selected column merges rows that are
        ' identical in product, price, quantity, time and user.
        Dim today As DateTime = DateTime.Today

        ' Sorğu
        Dim sql As String = "
    SELECT mehsul.mehsul, mehsul.barkod, malhereket.qiymet, malhereket.silinme, malhereket.tarix2, istifadeciler.istifadeci
    FROM malhereket
    INNER JOIN mehsul ON malhereket.idmal = mehsul.id
    INNER JOIN istifadeciler ON malhereket.idistifadeci = istifadeciler.id
    WHERE malhereket.silinme > 0
      AND malhereket.tarix2 >= @Param1
      AND malhereket.tarix2 <= @Param2
    GROUP BY mehsul.mehsul, mehsul.barkod, malhereket.qiymet, malhereket.silinme, malhereket.tarix2, istifadeciler.istifadeci"

        ' Parametrləri təyin edirik
        Dim prms() As SqlParameter = DateParams("@Param1", today, "@Param2", today.AddDays(1).AddSeconds(-1))

        ' Datanı oxuyuruq
        Dim dt As DataTable = db.GetTable(sql, prms)

        ' An empty result gives a plain paragraph.
        If dt.Rows.Count = 0 Then
            Return "<p>Bu gün üçün imtina olunan məhsul yoxdur.</p>"
        End If

        ' HTML yaradılır
        Dim html As String = "
<div class='section'>
  <h2>İmtina Olunan Məhsullar</h2>
  <table class='data-table' style='width:100%;border-collapse:collapse;'>
    <tr>
      <th>Məhsul</th>
      <th>Barkod</th>
      <th>Qiymət (₼)</th>
      <th>Silinmə Miqdarı</th>
      <th>Tarix</th>
      <th>İstifadəçi</th>
    </tr>"

        ' Price is shown with two decimals and the cancelled quantity as a whole number. The
        ' timestamp comes from tarix2 to match the filter.
        For Each row As DataRow In dt.Rows
            html &= $"<tr>
                    <td style='word-wrap:break-word;white-space:normal;'>{row("mehsul")}</td>
                    <td>{row("barkod")}</td>
                    <td style='text-align:right;'>{Convert.ToDecimal(row("qiymet")):N2}</td>
                    <td style='text-align:right;'>{Convert.ToDecimal(row("silinme")):N0}</td>
                    <td>{CDate(row("tarix2")).ToString("dd.MM.yyyy HH:mm")}</td>
                    <td>{row("istifadeci")}</td>
                  </tr>"
        Next

        html &= "</table></div>"

        Return html
    End Function


    ' 11. Satış Qaytarılmaları (Bu gün)
    Public Function GetQaytarilanMehsullarHtml() As String
        ' Returned products for today come from a procedure whose quantity column is named Expr1.
        Dim today As DateTime = DateTime.Today

        ' Sorğu
        Dim sql As String = "
    EXEC satis_qaytarilan_mehsullar_Raporu @ilktarix = @Param1, @sontarix = @Param2"

        ' Parametrləri təyin edirik
        Dim prms() As SqlParameter = DateParams("@Param1", today, "@Param2", today.AddDays(1).AddSeconds(-1))

        ' Datanı oxuyuruq
        Dim dt As DataTable = db.GetTable(sql, prms)

        If dt.Rows.Count = 0 Then
            Return "<p>Bu gün üçün qaytarılan məhsul yoxdur.</p>"
        End If

        ' Toplam miqdarı üçün dəyişən
        Dim toplamMiqdar As Decimal = 0

        ' HTML yaradılır
        Dim html As String = "
<div class='section'>
  <h2>Satışdan Qaytarılan Məhsullar</h2>
  <table class='data-table' style='width:100%;border-collapse:collapse;'>
    <tr>
      <th>Məhsul</th>
      <th>Barkod</th>
      <th>Miqdar</th>
    </tr>"

        For Each row As DataRow In dt.Rows
            ' Expr1 is both displayed and added to the returned-quantity total shown in the final
            ' row.
            Dim miqdar As Decimal = Convert.ToDecimal(row("Expr1"))
            toplamMiqdar += miqdar

            html &= $"<tr>
                    <td style='word-wrap:break-word;white-space:normal;'>{row("mehsul")}</td>
                    <td>{row("barkod")}</td>
                    <td style='text-align:right;'>{miqdar:N0}</td>
                  </tr>"
        Next

        ' Cəm sətri əlavə et
        html &= $"<tr class='total'>
                <td colspan='2'><b>Cəmi Qaytarılan Məhsul</b></td>
                <td style='text-align:right;'><b>{toplamMiqdar:N0}</b></td>
              </tr></table></div>"

        Return html
    End Function


    ' 12. Satıcılar üzrə Hesabat (Bu gün)
    Public Function GetSaticilarHesabatiHtml() As String
        ' Per-seller totals for today come from the pQaime_Satici_Toplam procedure.
        Dim today As DateTime = DateTime.Today

        ' Sorğu
        Dim sql As String = "
    EXEC pQaime_Satici_Toplam @ilktarix = @Param1, @sontarix = @Param2"

        ' Parametrləri təyin edirik
        Dim prms() As SqlParameter = DateParams("@Param1", today, "@Param2", today.AddDays(1).AddSeconds(-1))

        ' Datanı oxuyuruq
        Dim dt As DataTable = db.GetTable(sql, prms)

        If dt.Rows.Count = 0 Then
            Return "<p>Bu gün üçün satıcı məlumatı yoxdur.</p>"
        End If

        ' Toplam dəyişənləri
        Dim toplamSatis As Decimal = 0
        Dim toplamIade As Decimal = 0
        Dim toplamNet As Decimal = 0

        ' HTML yaradılır
        Dim html As String = "<div class='section'><h2>Satıcılar üzrə Hesabat</h2><div style='overflow-x:auto;'><table class='data-table'><tr><th>#</th><th>Satıcı</th><th>Toplam Satış (₼)</th><th>Qaytarma (₼)</th><th>Net Satış (₼)</th></tr>"

        ' One-based row number in the procedure's row order.
        Dim sıra As Integer = 1

        For Each row As DataRow In dt.Rows
            ' All three amounts are taken as returned by the procedure, and net is not recomputed
            ' here. Each total row sums its own column independently.
            Dim satis As Decimal = Convert.ToDecimal(row("Toplam Qiymet"))
            Dim iade As Decimal = Convert.ToDecimal(row("Toplam Iade Qiymet"))
            Dim net As Decimal = Convert.ToDecimal(row("Toplam Net Qiymet"))

            toplamSatis += satis
            toplamIade += iade
            toplamNet += net

            html &= $"<tr><td>{sıra}</td><td>{row("saticiadsoyad")}</td>" &
                    $"<td>{satis:N2}</td><td>{iade:N2}</td><td>{net:N2}</td></tr>"

            sıra += 1
        Next

        ' Cəm sətri əlavə et
        html &= "<tr class='total'><td colspan='2'><b>Cəmi</b></td>" &
                $"<td><b>{toplamSatis:N2}</b></td><td><b>{toplamIade:N2}</b></td><td><b>{toplamNet:N2}</b></td></tr></table></div></div>"

        Return html
    End Function

    ''' <summary>
    ''' The steps must stay in this order. ProfitTotal needs GrossProfitTotal from
    ''' LoadProfitSummary, ProfitMargin needs ProfitTotal, NetCariBalance needs LoadCariSummary, and
    ''' ApplyExecutiveEvaluation needs all of them. PeriodDays counts days inclusively, so a single
    ''' day gives 1.
    ''' </summary>
    Private Function BuildExecutiveSummary(startDate As DateTime, endDate As DateTime, sales As DataTable, purchases As DataTable, stock As DataTable) As ExecutiveSummary
        Dim summary As New ExecutiveSummary With {
            .PeriodDays = CInt(DateDiff(DateInterval.Day, startDate.Date, endDate.Date) + 1),
            .ReportRange = startDate.ToString("dd.MM.yyyy") & " - " & endDate.ToString("dd.MM.yyyy"),
            .SalesTotal = FirstDecimal(sales, "Yekun_Satis"),
            .ExpenseTotal = FirstDecimal(sales, "Toplam_Sair_Xercler"),
            .StockPurchaseTotal = FirstDecimal(stock, "ToplamAlis")
        }

        ' For example, purchases of 800 and purchase returns of 50 give a PurchaseNet of 750.
        summary.PurchaseNet = FirstDecimal(purchases, "toplam_alis") - FirstDecimal(purchases, "alis_qaytarma")
        LoadProfitSummary(summary, startDate, endDate)
        ' The comparison window has the same length and ends one second before startDate. For a
        ' one-day report starting at day D 00:00:00, it covers day D-1 from 00:00:00 to 23:59:59.
        summary.PreviousSalesTotal = LoadSalesTotal(startDate.AddDays(-summary.PeriodDays), startDate.AddSeconds(-1))
        summary.ProfitTotal = summary.GrossProfitTotal - summary.ExpenseTotal
        ' The guard avoids division by zero, leaving the margin at 0. For example, a gross profit
        ' of 300, expenses of 100 and sales of 2000 give a profit of 200 and a margin of 10.00.
        If summary.SalesTotal <> 0D Then
            summary.ProfitMargin = Math.Round(summary.ProfitTotal / summary.SalesTotal * 100D, 2)
        End If
        LoadCariSummary(summary)
        summary.NetCariBalance = summary.ReceivableTotal - summary.PayableTotal
        ApplyExecutiveEvaluation(summary)

        Return summary
    End Function

    ''' <summary>
    ''' Adds onto the summary's existing values rather than assigning them, so it must run exactly
    ''' once per summary. It uses the same procedure as the daily profit report but with DateTime
    ''' parameters.
    ''' </summary>
    Private Sub LoadProfitSummary(summary As ExecutiveSummary, startDate As DateTime, endDate As DateTime)
        Dim dt As DataTable = db.GetTableSP("pmenfeet_lifo", DateParams("@ilktarix", startDate, "@sontarix", endDate))
        For Each row As DataRow In dt.Rows
            summary.SoldCostTotal += ReadDecimal(row, "Satis Oncesi Alis Tutar")
            summary.GrossProfitTotal += ReadDecimal(row, "Kar-Zarar")
        Next
    End Sub

    ''' <summary>
    ''' Any failure returns 0. The trend text then treats the previous period as having no sales.
    ''' </summary>
    Private Function LoadSalesTotal(startDate As DateTime, endDate As DateTime) As Decimal
        Try
            Dim dt As DataTable = db.GetTable(GetGunSatisSql(), DateParams("@Param2", startDate, "@Param3", endDate))
            Return FirstDecimal(dt, "Yekun_Satis")
        Catch ex As Exception
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Passes NULL for both procedure dates instead of the report window. A positive qaliq adds to
    ''' receivables and a negative one adds its magnitude to payables. Errors are rethrown to the
    ''' caller.
    ''' </summary>
    Private Sub LoadCariSummary(summary As ExecutiveSummary)
        Try
            Dim dt As DataTable = db.GetTableSP("cari_umumi_hesabat_pprocedur", NullDateParams("@BasTarix", "@SonTarix"))
            For Each row As DataRow In dt.Rows
                Dim qaliq As Decimal = ReadDecimal(row, "qaliq")
                If qaliq > 0D Then
                    summary.ReceivableTotal += qaliq
                ElseIf qaliq < 0D Then
                    summary.PayableTotal += Math.Abs(qaliq)
                End If
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' All three helper sentences are built first. The branch below picks the title, the lead
    ''' sentence and which helper sentences to join. The no-sales case returns early, so the margin
    ''' checks only run when SalesTotal is positive.
    ''' </summary>
    Private Sub ApplyExecutiveEvaluation(summary As ExecutiveSummary)
        Dim salesTrendText As String = BuildSalesTrendText(summary)
        Dim cariBalanceText As String = BuildCariBalanceText(summary)
        Dim expensePressureText As String = BuildExpensePressureText(summary)

        ' With no sales, the message depends on purchases first, then on expenses, and otherwise
        ' reports no movement for PeriodDays days.
        If summary.SalesTotal <= 0D Then
            If summary.PurchaseNet > 0D Then
                summary.StatusTitle = "Satış gözlənilir"
                summary.StatusText = JoinStatusParts(
                    $"Bu dövrdə {summary.PurchaseNet:N2} məbləğində alış var, amma satış dövriyyəsi görünmür.",
                    salesTrendText,
                    "Stokun satışa çıxmasını və qiymətləri yoxlayın.",
                    cariBalanceText
                )
            ElseIf summary.ExpenseTotal > 0D Then
                summary.StatusTitle = "Satış yoxdur"
                summary.StatusText = JoinStatusParts(
                    $"Satış görünmür, amma {summary.ExpenseTotal:N2} xərc yazılıb.",
                    salesTrendText,
                    "Xərcin səbəbini ayrıca yoxlamaq lazımdır.",
                    cariBalanceText
                )
            Else
                summary.StatusTitle = "Hərəkət zəifdir"
                summary.StatusText = JoinStatusParts(
                    $"{summary.PeriodDays} gün üzrə satış və alış hərəkəti görünmür.",
                    cariBalanceText
                )
            End If

            Return
        End If

        ' The checks run in order: a negative profit, then a margin below 5, then below 15, and
        ' otherwise healthy. For example, a profit of 0 gives a margin of 0.00 and falls into the
        ' weak-margin branch.
        If summary.ProfitTotal < 0D Then
            summary.StatusTitle = "Zərər var"
            summary.StatusText = JoinStatusParts(
                $"Zərəriniz var: xərclərdən sonra nəticə mənfidir ({summary.ProfitMargin:N2}%).",
                salesTrendText,
                expensePressureText,
                cariBalanceText
            )
        ElseIf summary.ProfitMargin < MinimumAcceptableMargin Then
            summary.StatusTitle = "Mənfəət zəifdir"
            summary.StatusText = JoinStatusParts(
                $"Nəticə müsbətdir, amma marja zəifdir ({summary.ProfitMargin:N2}%).",
                salesTrendText,
                "Satış qiyməti, endirim və xərc nəzarəti yoxlanmalıdır.",
                expensePressureText,
                cariBalanceText
            )
        ElseIf summary.ProfitMargin < MinimumGoodMargin Then
            summary.StatusTitle = "Yaxşı gedirsiniz"
            summary.StatusText = JoinStatusParts(
                $"Nəticə normaldır, satış mənfəəti müsbətdir ({summary.ProfitMargin:N2}%).",
                salesTrendText,
                expensePressureText,
                cariBalanceText
            )
        Else
            summary.StatusTitle = "Çox yaxşı vəziyyət"
            summary.StatusText = JoinStatusParts(
                $"Mənfəət sağlam görünür ({summary.ProfitMargin:N2}%).",
                salesTrendText,
                expensePressureText,
                cariBalanceText
            )
        End If
    End Sub

    ''' <summary>
    ''' The change is a percentage of the previous total, rounded to 2 places. For example, 1000 to
    ''' 1150 gives 15.00, which counts as higher, and 1000 to 950 gives -5.00, which counts as
    ''' stable. With no previous sales, a note is given only when current sales exist.
    ''' </summary>
    Private Function BuildSalesTrendText(summary As ExecutiveSummary) As String
        If summary.PreviousSalesTotal <= 0D Then
            If summary.SalesTotal > 0D Then
                Return "Əvvəlki eyni dövrdə satış olmadığı üçün artım faizi hesablanmadı."
            End If
            Return String.Empty
        End If

        ' Division is safe here because PreviousSalesTotal is positive past the early return.
        Dim change As Decimal = Math.Round((summary.SalesTotal - summary.PreviousSalesTotal) / summary.PreviousSalesTotal * 100D, 2)
        If change >= SalesTrendThreshold Then
            Return $"Satış əvvəlki eyni dövrdən {change:N2}% yüksəkdir."
        ElseIf change <= -SalesTrendThreshold Then
            Return $"Satış əvvəlki eyni dövrdən {Math.Abs(change):N2}% zəifdir."
        End If

        Return $"Satış əvvəlki eyni dövrlə sabitdir ({change:N2}%)."
    End Function

    ''' <summary>
    ''' Returns text only when expenses exist. For example, a gross profit of 400 and expenses of
    ''' 250 give 62.5, which Math.Round's default to-even rounding makes 62, so the sentence is
    ''' returned. Expenses of 150 give 37.5, rounded to 38, which is below 50, so the text is empty.
    ''' </summary>
    Private Function BuildExpensePressureText(summary As ExecutiveSummary) As String
        If summary.ExpenseTotal <= 0D Then
            Return String.Empty
        End If

        If summary.GrossProfitTotal <= 0D Then
            Return "Satış mənfəəti formalaşmadan xərc yazılıb."
        End If

        If summary.ExpenseTotal >= summary.GrossProfitTotal Then
            Return "Xərclər satış mənfəətini tam yeyir."
        End If

        ' Division is safe because GrossProfitTotal is positive and larger than ExpenseTotal at
        ' this point.
        Dim expenseShare As Decimal = Math.Round(summary.ExpenseTotal / summary.GrossProfitTotal * 100D, 0)
        If expenseShare >= 50D Then
            Return $"Xərclər satış mənfəətinin {expenseShare:N0}%-ni götürür."
        End If

        Return String.Empty
    End Function
    ''' <summary>
    ''' The two sides are compared relative to the larger one, with a floor of 1. For example, a
    ''' payable of 1000 and a receivable of 970 differ by 3%, which counts as close. With a payable
    ''' of 0.5 and no receivable, the baseline is 1 and the ratio is 50%.
    ''' </summary>
    Private Function BuildCariBalanceText(summary As ExecutiveSummary) As String
        If summary.PayableTotal <= 0D AndAlso summary.ReceivableTotal <= 0D Then
            Return "Alacaq-borc qalığı görünmür."
        End If

        Dim baseline As Decimal = Math.Max(Math.Max(summary.PayableTotal, summary.ReceivableTotal), 1D)
        Dim difference As Decimal = Math.Abs(summary.PayableTotal - summary.ReceivableTotal)
        Dim differenceRatio As Decimal = difference / baseline * 100D

        If differenceRatio < 5D Then
            Return "Alacaq-borc balansı bir-birinə yaxındır."
        End If

        If summary.PayableTotal > summary.ReceivableTotal Then
            Return "Borc alacaqdan yüksəkdir; ödəniş planını izləyin."
        End If

        Return "Alacaq borcdan yüksəkdir; yığım tempini izləyin."
    End Function

    ''' <summary>
    ''' One row per cash desk comes from the grouped kassa query. The net cash and card amounts
    ''' include every movement type in the window, and inner joins drop movements without a matching
    ''' payment type or desk.
    ''' </summary>
    Private Function BuildKassaTable(rows As DataTable) As String
        Dim sb As New StringBuilder()
        sb.Append("<div class='report-section-title'>4. Kassalar üzrə vəziyyət</div>")
        sb.Append("<div style='overflow-x:auto;'><table class='report-table'><tr><th>Kassa</th><th>Nağd net</th><th>Kart net</th></tr>")
        If rows Is Nothing OrElse rows.Rows.Count = 0 Then
            sb.Append("<tr><td colspan='3'>Kassa hərəkəti yoxdur.</td></tr>")
        Else
            For Each row As DataRow In rows.Rows
                sb.Append("<tr><td>").Append(Html(ReadText(row, "kassaad"))).Append("</td>")
                sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "kassa_nagd"))).Append("</td>")
                sb.Append("<td class='num'>").Append(Money(ReadDecimal(row, "kassa_kart"))).Append("</td></tr>")
            Next
        End If
        sb.Append("</table></div>")
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' The total row is written only when rows exist. Dates are shown without time, unlike the
    ''' standalone partner payment report.
    ''' </summary>
    Private Function BuildPartnerTable(rows As DataTable) As String
        Dim totalIn As Decimal = 0D
        Dim totalOut As Decimal = 0D
        Dim sb As New StringBuilder()
        sb.Append("<div class='report-section-title'>5. Cari ödəniş hərəkətləri</div>")
        sb.Append("<div style='overflow-x:auto;'><table class='report-table'><tr><th>Cari hesab</th><th>Tarix</th><th>Ödəniş tipi</th><th>Mədaxil</th><th>Məxaric</th></tr>")
        If rows Is Nothing OrElse rows.Rows.Count = 0 Then
            sb.Append("<tr><td colspan='5'>Cari ödəniş hərəkəti yoxdur.</td></tr>")
        Else
            For Each row As DataRow In rows.Rows
                Dim medaxil As Decimal = ReadDecimal(row, "medaxil")
                Dim mexaric As Decimal = ReadDecimal(row, "mexaric")
                totalIn += medaxil
                totalOut += mexaric
                sb.Append("<tr><td>").Append(Html(ReadText(row, "cariad"))).Append("</td>")
                sb.Append("<td>").Append(Html(DateCell(row, "tarix1"))).Append("</td>")
                sb.Append("<td>").Append(Html(ReadText(row, "odemetip"))).Append("</td>")
                sb.Append("<td class='num'>").Append(Money(medaxil)).Append("</td>")
                sb.Append("<td class='num'>").Append(Money(mexaric)).Append("</td></tr>")
            Next
            sb.Append("<tr class='total'><td colspan='3'>Toplam</td><td class='num'>").Append(Money(totalIn)).Append("</td><td class='num'>").Append(Money(totalOut)).Append("</td></tr>")
        End If
        sb.Append("</table></div>")
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Same layout rules as the partner table. Amounts with NULL count as 0 in both the cell and
    ''' the total.
    ''' </summary>
    Private Function BuildExpenseTable(rows As DataTable) As String
        Dim total As Decimal = 0D
        Dim sb As New StringBuilder()
        sb.Append("<div class='report-section-title'>6. Sair xərclər</div>")
        sb.Append("<div style='overflow-x:auto;'><table class='report-table'><tr><th>Təyinat</th><th>Tarix</th><th>Qeyd</th><th>Məbləğ</th></tr>")
        If rows Is Nothing OrElse rows.Rows.Count = 0 Then
            sb.Append("<tr><td colspan='4'>Sair xərc yoxdur.</td></tr>")
        Else
            For Each row As DataRow In rows.Rows
                Dim mexaric As Decimal = ReadDecimal(row, "mexaric")
                total += mexaric
                sb.Append("<tr><td>").Append(Html(ReadText(row, "teyinatad"))).Append("</td>")
                sb.Append("<td>").Append(Html(DateCell(row, "tarix1"))).Append("</td>")
                sb.Append("<td>").Append(Html(ReadText(row, "qeydler"))).Append("</td>")
                sb.Append("<td class='num'>").Append(Money(mexaric)).Append("</td></tr>")
            Next
            sb.Append("<tr class='total'><td colspan='3'>Toplam xərc</td><td class='num'>").Append(Money(total)).Append("</td></tr>")
        End If
        sb.Append("</table></div>")
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Title, subtitle and range are encoded, but body is inserted as given. Callers must pass
    ''' markup whose data values they have already encoded.
    ''' </summary>
    Private Shared Function ReportShell(title As String, subtitle As String, rangeText As String, body As String) As String
        Return "<div class='report-block'>" &
               "<div class='report-header'><div><h2>" & Html(title) & "</h2><p>" & Html(subtitle) & "</p></div>" &
               "<div class='report-range'><span>Hesabat dövrü</span><b>" & Html(rangeText) & "</b></div></div>" &
               "<div class='report-body'>" & body & "</div></div>"
    End Function

    ''' <summary>
    ''' Tone becomes an extra CSS class on the card. The note line is rendered only when the note is
    ''' non-blank.
    ''' </summary>
    Private Shared Function ReportCard(title As String, value As Decimal, tone As String, Optional note As String = "") As String
        Dim noteHtml As String = If(String.IsNullOrWhiteSpace(note), "", "<small>" & Html(note) & "</small>")
        Return "<div class='report-card " & Html(tone) & "'><span>" & Html(title) & "</span><b>" & Money(value) & "</b>" & noteHtml & "</div>"
    End Function

    ''' <summary>
    ''' Card with two labelled amounts under one title, tagged with the extra dual class.
    ''' </summary>
    Private Shared Function ReportDualCard(title As String, label1 As String, value1 As Decimal, label2 As String, value2 As Decimal, tone As String) As String
        Return "<div class='report-card " & Html(tone) & " dual'><span>" & Html(title) & "</span>" &
               "<div><em>" & Html(label1) & ":</em><b>" & Money(value1) & "</b></div>" &
               "<div><em>" & Html(label2) & ":</em><b>" & Money(value2) & "</b></div></div>"
    End Function

    ''' <summary>
    ''' The exception message is encoded and shown to the reader of the report in place of the
    ''' report body.
    ''' </summary>
    Private Shared Function ReportError(title As String, ex As Exception) As String
        Return "<div class='section'><h2>" & Html(title) & "</h2><p style='color:#c0392b;'>Hesabat oxunmadı: " & Html(ex.Message) & "</p></div>"
    End Function

    ''' <summary>
    ''' Uses SqlDbType.DateTime, which keeps the time of day, so the 23:59:59 upper bounds reach the
    ''' database intact.
    ''' </summary>
    Private Shared Function DateParams(name1 As String, value1 As DateTime) As SqlParameter()
        Return {New SqlParameter(name1, SqlDbType.DateTime) With {.Value = value1}}
    End Function

    Private Shared Function DateParams(name1 As String, value1 As DateTime, name2 As String, value2 As DateTime) As SqlParameter()
        Return {
            New SqlParameter(name1, SqlDbType.DateTime) With {.Value = value1},
            New SqlParameter(name2, SqlDbType.DateTime) With {.Value = value2}
        }
    End Function

    ''' <summary>
    ''' Sends both parameters as SQL NULL.
    ''' </summary>
    Private Shared Function NullDateParams(name1 As String, name2 As String) As SqlParameter()
        Return {
            New SqlParameter(name1, SqlDbType.DateTime) With {.Value = DBNull.Value},
            New SqlParameter(name2, SqlDbType.DateTime) With {.Value = DBNull.Value}
        }
    End Function

    ''' <summary>
    ''' Reads only the first row. A missing table, zero rows, a missing column or NULL all give 0.
    ''' </summary>
    Private Shared Function FirstDecimal(table As DataTable, columnName As String) As Decimal
        If table Is Nothing OrElse table.Rows.Count = 0 Then Return 0D
        Return ReadDecimal(table.Rows(0), columnName)
    End Function

    ''' <summary>
    ''' A column name absent from the table gives 0 rather than an error, so a renamed procedure
    ''' column shows up as zeros. A non-numeric value still makes Convert.ToDecimal throw.
    ''' </summary>
    Private Shared Function ReadDecimal(row As DataRow, columnName As String) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return 0D
        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' Same guard as ReadDecimal, returning an empty string for a missing column or NULL.
    ''' </summary>
    Private Shared Function ReadText(row As DataRow, columnName As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return ""
        Return Convert.ToString(row(columnName))
    End Function

    ''' <summary>
    ''' Returns the first trimmed, non-empty value in argument order. For example, a blank cariad
    ''' and a firma of "X" give "X". If every column is blank or missing, the fixed placeholder is
    ''' returned.
    ''' </summary>
    Private Shared Function FirstText(row As DataRow, ParamArray columnNames As String()) As String
        For Each columnName In columnNames
            Dim value As String = ReadText(row, columnName).Trim()
            If value.Length > 0 Then Return value
        Next
        Return "(Adsız cari)"
    End Function

    ''' <summary>
    ''' Date only, with the time dropped, as day.month.year.
    ''' </summary>
    Private Shared Function DateCell(row As DataRow, columnName As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return ""
        Return Convert.ToDateTime(row(columnName)).ToString("dd.MM.yyyy")
    End Function

    ''' <summary>
    ''' Two decimals with the current culture's group and decimal separators.
    ''' </summary>
    Private Shared Function Money(value As Decimal) As String
        Return value.ToString("N2")
    End Function

    ''' <summary>
    ''' Accepts any object. Convert.ToString turns Nothing into an empty string before encoding.
    ''' </summary>
    Private Shared Function Html(value As Object) As String
        Return WebUtility.HtmlEncode(Convert.ToString(value))
    End Function

    ''' <summary>
    ''' Blank parts are skipped and the rest are trimmed and joined with single spaces, so optional
    ''' helper sentences that return String.Empty leave no double spaces.
    ''' </summary>
    Private Shared Function JoinStatusParts(ParamArray parts As String()) As String
        Dim result As New List(Of String)()
        For Each part In parts
            If Not String.IsNullOrWhiteSpace(part) Then
                result.Add(part.Trim())
            End If
        Next
        Return String.Join(" ", result)
    End Function

    Private Shared Function GetGunSatisSql() As String
        Return "
SELECT SUM(CASE WHEN idherekettip = 2 THEN mexaric ELSE 0 END) AS Toplam_Satis,
       SUM(CASE WHEN idherekettip = 1016 THEN medaxil ELSE 0 END) AS Toplam_Satis_Qaytarma,
       SUM(CASE WHEN idherekettip = 2 THEN mexaric ELSE 0 END) - SUM(CASE WHEN idherekettip = 1016 THEN medaxil ELSE 0 END) AS Yekun_Satis,
       SUM(CASE WHEN idherekettip = 3 AND idodeme = 1 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 1 THEN mexaric ELSE 0 END) AS Toplam_Nag_Satis,
       SUM(CASE WHEN idherekettip = 3 AND idodeme = 2 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 2 THEN mexaric ELSE 0 END) AS Toplam_Kart_Satis,
       SUM(CASE WHEN idherekettip = 3 AND idodeme = 3 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 3 THEN mexaric ELSE 0 END) AS Toplam_Bonus_Satis,
       SUM(CASE WHEN idherekettip = 1012 THEN mexaric ELSE 0 END) AS Toplam_Sair_Xercler,
       SUM(CASE WHEN idherekettip = 1 THEN medaxil ELSE 0 END) AS Toplam_Alis,
       SUM(CASE WHEN idherekettip = 1015 THEN mexaric ELSE 0 END) AS Toplam_Alis_Qaytarma,
       (SUM(CASE WHEN idherekettip = 2 THEN mexaric ELSE 0 END) - SUM(CASE WHEN idherekettip = 1016 THEN medaxil ELSE 0 END)) -
       (SUM(CASE WHEN idherekettip = 3 AND idodeme = 1 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 1 THEN mexaric ELSE 0 END) +
        SUM(CASE WHEN idherekettip = 3 AND idodeme = 2 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 2 THEN mexaric ELSE 0 END) +
        SUM(CASE WHEN idherekettip = 3 AND idodeme = 3 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idherekettip = 4 AND idodeme = 3 THEN mexaric ELSE 0 END)) AS Odenilmeyen_Mebleg,
       SUM(CASE WHEN idherekettip = 1009 AND idcari > 1 THEN medaxil ELSE 0 END) AS Partnyorlardan_Medaxil,
       SUM(CASE WHEN idherekettip = 1010 AND idcari > 1 THEN mexaric ELSE 0 END) AS Partnyorlara_Odenis,
       SUM(CASE WHEN idodeme = 1 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idodeme = 1 THEN mexaric ELSE 0 END) AS Kassa_Toplam_Nagd,
       SUM(CASE WHEN idodeme = 2 THEN medaxil ELSE 0 END) - SUM(CASE WHEN idodeme = 2 THEN mexaric ELSE 0 END) AS Kassa_Toplam_Kart
FROM hereketler
WHERE (idherekettip IN (1, 2, 1016, 3, 4, 1012, 1015, 1010) AND tarix1 >= @Param2 AND tarix1 <= @Param3)
   OR (idherekettip = 1009 AND idcari > 1 AND tarix1 >= @Param2 AND tarix1 <= @Param3)"
    End Function

    ''' <summary>
    ''' Sums gross purchases and purchase returns for the window. With no matching rows, both sums
    ''' are NULL and FirstDecimal reads them as 0.
    ''' </summary>
    Private Shared Function GetGunAlisSql() As String
        Return "
SELECT SUM(CASE WHEN h.idherekettip = 1 THEN h.medaxil ELSE 0 END) AS toplam_alis,
       SUM(CASE WHEN h.idherekettip = 1015 THEN h.mexaric ELSE 0 END) AS alis_qaytarma
FROM hereketler AS h
WHERE tarix1 >= @Param1 AND idherekettip IN (1, 1015) AND tarix1 <= @Param2"
    End Function

    Private Shared Function GetGunStockSql() As String
        Return "
SELECT SUM(CASE WHEN COALESCE(mehsul.qalan, 0) > 0 THEN COALESCE(mehsul.qalan, 0) * COALESCE(mehsul.aqiymet, 0) ELSE 0 END) AS ToplamAlis,
       SUM(CASE WHEN COALESCE(mehsul.qalan, 0) > 0 THEN COALESCE(mehsul.qalan, 0) * COALESCE(mehsul.sqiymet, 0) ELSE 0 END) AS ToplamSatis,
       SUM(CASE WHEN COALESCE(mehsul.qalan, 0) > 0 THEN COALESCE(mehsul.qalan, 0) * COALESCE(mehsul.sqiymet2, 0) ELSE 0 END) AS ToplamToplan
FROM mehsul
WHERE COALESCE(mehsul.qalan, 0) > 0 AND (@Param2 IS NULL OR @Param2 IS NOT NULL)"
    End Function

    ''' <summary>
    ''' Groups by cash desk and gives net cash and net card movement per desk. No movement type
    ''' filter is applied, unlike the sales query.
    ''' </summary>
    Private Shared Function GetGunKassaSql() As String
        Return "
SELECT SUM(CASE WHEN h.idodeme = 1 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 1 THEN h.mexaric ELSE 0 END) AS kassa_nagd,
       SUM(CASE WHEN h.idodeme = 2 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 2 THEN h.mexaric ELSE 0 END) AS kassa_kart,
       kassalar.kassaad,
       h.idkassa
FROM hereketler AS h
INNER JOIN odemetipler AS o ON h.idodeme = o.id
INNER JOIN kassalar ON h.idkassa = kassalar.id
WHERE h.tarix1 >= @Param1 AND h.tarix1 <= @Param2
GROUP BY kassalar.kassaad, h.idkassa"
    End Function

    ''' <summary>
    ''' Same selection as the standalone partner payment report, returned as rows for
    ''' BuildPartnerTable.
    ''' </summary>
    Private Shared Function GetGunPartnyorSql() As String
        Return "
SELECT c.cariad, h.medaxil, h.mexaric, o.odemetip, h.tarix1
FROM cariler AS c
INNER JOIN hereketler AS h ON c.id = h.idcari
INNER JOIN odemetipler AS o ON h.idodeme = o.id
WHERE h.idherekettip IN (1009, 1010) AND h.idcari > 1 AND h.tarix1 >= @Param1 AND h.tarix1 <= @Param2
ORDER BY h.idcari"
    End Function

    ''' <summary>
    ''' Same expense selection as the standalone expense report, with the type column included as
    ''' well.
    ''' </summary>
    Private Shared Function GetGunXercSql() As String
        Return "
SELECT hereketler.tarix1, hereketler.mexaric, hereketler.qeydler, hereketler.idherekettip, teyyinatlar.teyinatad
FROM hereketler
INNER JOIN teyyinatlar ON hereketler.idteyinat = teyyinatlar.id
WHERE hereketler.idherekettip = 1012 AND hereketler.tarix1 >= @Param1 AND hereketler.tarix1 <= @Param2"
    End Function

    ''' <summary>
    ''' Sums every turnover column over all rows and splits each qaliq by sign into receivables or
    ''' payables. A Nothing table leaves all totals at 0 and the count at 0.
    ''' </summary>
    Private Function BuildCariSummary(rows As DataTable) As CariHesabatSummary
        Dim summary As New CariHesabatSummary()
        If rows IsNot Nothing Then
            For Each row As DataRow In rows.Rows
                Dim qaliq As Decimal
                summary.CariCount += 1
                summary.AlisTotal += ReadDecimal(row, "alis_olunub")
                summary.AlisQaytarmaTotal += ReadDecimal(row, "Alinan_qaytarilib")
                summary.SatisTotal += ReadDecimal(row, "satis_olunub")
                summary.SatisQaytarmaTotal += ReadDecimal(row, "Satilan_Qaytarilib")
                summary.OdenisAlinibTotal += ReadDecimal(row, "Odenis_alinib")
                summary.OdenisOlunubTotal += ReadDecimal(row, "Odenis_olunub")

                qaliq = ReadDecimal(row, "qaliq")
                If qaliq > 0D Then
                    summary.AlacaqTotal += qaliq
                ElseIf qaliq < 0D Then
                    summary.BorcTotal += Math.Abs(qaliq)
                End If
            Next
        End If

        ' For example, receivables of 200 and payables of 50 give a net balance of 150.
        summary.NetBalance = summary.AlacaqTotal - summary.BorcTotal
        summary.StatusText = BuildSummaryStatus(summary)
        Return summary
    End Function

    ''' <summary>
    ''' The checks run in order: no rows, both sides open, payables only, receivables only, and
    ''' otherwise a closed balance.
    ''' </summary>
    Private Shared Function BuildSummaryStatus(summary As CariHesabatSummary) As String
        If summary.CariCount = 0 Then
            Return "Bu dövr üçün cari hərəkət tapılmadı."
        End If

        If summary.BorcTotal > 0D AndAlso summary.AlacaqTotal > 0D Then
            Return "Borc və alacaq ayrı-ayrı izlənilir. Ödəniş planını yoxlayın."
        End If

        If summary.BorcTotal > 0D Then
            Return "Borc var. Təchizatçı ödəniş planını yoxlayın."
        End If

        If summary.AlacaqTotal > 0D Then
            Return "Alacaq var. Ödəniş yığımını izləyin."
        End If

        Return "Açıq cari balans yoxdur."
    End Function

    ''' <summary>
    ''' Turns a single account's balance sign into its status cell text, and a zero balance counts
    ''' as closed.
    ''' </summary>
    Private Shared Function BuildCariStatus(qaliq As Decimal) As String
        If qaliq > 0D Then
            Return "Alacağımız var"
        ElseIf qaliq < 0D Then
            Return "Biz borcluyuq"
        Else
            Return "Bağlı"
        End If
    End Function

End Class

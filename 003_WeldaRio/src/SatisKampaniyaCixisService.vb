Imports System.Globalization
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Linq
Imports System.Text
Imports System.Windows.Forms
Imports FastReport
Imports FastReport.Utils

''' <summary>
''' Kampaniya məlumatlarını mövcud fiziki qəbz/gün hesabatı ekranlarına yumşaq bağlayır.
''' Heç bir nəticə yazmır, yalnız artıq yazılmış kampaniya qatını oxuyur.
''' </summary>
Public NotInheritable Class SatisKampaniyaCixisService
    ''' <summary>
    ''' Reads campaign results that are already stored in the database and turns them into plain
    ''' text for the daily report and for customer receipts, then can place that text into a
    ''' FastReport template. The day report runs one batch that returns a totals row and then
    ''' per-campaign rows. Both receipt paths, from the database by invoice id or from rows already
    ''' computed in the UI, build the shared QebzKampaniyaSetri rows and hand them to
    ''' FormatReceiptDetails, so both print the same layout. Every public method returns an empty
    ''' string or does nothing when the input is missing or a call fails, and passes any exception
    ''' to PerakendeSatisLogger.Write.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Gün hesabatında satış qaytarmalar çıxılmış kampaniya netcəlindən danışır.
    ''' </summary>
    ''' <param name="connectionString">Əsas POS verilənlər bazası bağlantısı.</param>
    ''' <param name="baslamaVaxti">Seçilmiş gün intervalının başlanğıcı.</param>
    ''' <param name="bitmeVaxti">Seçilmiş gün intervalının son günü; daxil edilir.</param>
    ''' <returns>Kampaniya qatı yoxdursa və ya endirim yoxdursa boş sətir.</returns>
    Public Shared Function GunHesabatiMetni(connectionString As String, baslamaVaxti As Date, bitmeVaxti As Date) As String
        ' A blank connection string or a start later than the end yields no summary, and the
        ' database is never opened.
        If String.IsNullOrWhiteSpace(connectionString) OrElse baslamaVaxti > bitmeVaxti Then
            Return String.Empty
        End If
        ' Time-of-day is dropped from both ends, so a start at 14:30 on day D and an end on day D
        ' give the half-open range D 00:00 up to D+1 00:00, which keeps the whole last day.
        Dim baslama = baslamaVaxti.Date
        Dim bitmeEkskluziv = bitmeVaxti.Date.AddDays(1)
        Try
            Using connection As New SqlConnection(connectionString)
                Using command As New SqlCommand("IF OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi', N'U') IS NULL BEGIN " &
                                                "SELECT CAST(0 AS int) AS SatisCeki, CAST(0 AS int) AS QaytarmaCeki, CAST(0 AS decimal(18,4)) AS NetEndirim; " &
                                                "SELECT CAST(NULL AS int) AS KampaniyaId, CAST(NULL AS nvarchar(150)) AS KampaniyaAdi, CAST(0 AS decimal(18,3)) AS NetMiqdar, CAST(0 AS decimal(18,4)) AS NetEndirim WHERE 1=0; " &
                                                "RETURN; END; " &
                                                "SELECT COUNT(DISTINCT CASE WHEN EmeliyyatNovu = 1 THEN QaimeId END) AS SatisCeki, COUNT(DISTINCT CASE WHEN EmeliyyatNovu = 2 THEN QaimeId END) AS QaytarmaCeki, CONVERT(decimal(18,4), ISNULL(SUM(CASE WHEN EmeliyyatNovu = 1 THEN EndirimMeblegi ELSE -EndirimMeblegi END), 0)) AS NetEndirim " &
                                                "FROM dbo.SatisKampaniyaTetbiqi AS t INNER JOIN dbo.Qaimeler AS q ON q.id = t.QaimeId " &
                                                "WHERE q.tarix1 >= @Baslama AND q.tarix1 < @BitmeEkskluziv AND t.Yaradildi >= @Baslama AND t.Yaradildi < @BitmeEkskluziv; " &
                                                "SELECT t.KampaniyaId, MAX(t.KampaniyaAdi) AS KampaniyaAdi, CONVERT(decimal(18,3), SUM(CASE WHEN EmeliyyatNovu = 1 THEN Miqdar ELSE -Miqdar END)) AS NetMiqdar, CONVERT(decimal(18,4), SUM(CASE WHEN EmeliyyatNovu = 1 THEN EndirimMeblegi ELSE -EndirimMeblegi END)) AS NetEndirim " &
                                                "FROM dbo.SatisKampaniyaTetbiqi AS t INNER JOIN dbo.Qaimeler AS q ON q.id = t.QaimeId " &
                                                "WHERE q.tarix1 >= @Baslama AND q.tarix1 < @BitmeEkskluziv AND t.Yaradildi >= @Baslama AND t.Yaradildi < @BitmeEkskluziv " &
                                                "GROUP BY t.KampaniyaId " &
                                                "HAVING ABS(SUM(CASE WHEN EmeliyyatNovu = 1 THEN Miqdar ELSE -Miqdar END)) > 0.0004 OR ABS(SUM(CASE WHEN EmeliyyatNovu = 1 THEN EndirimMeblegi ELSE -EndirimMeblegi END)) > 0.00004 " &
                                                "ORDER BY NetEndirim DESC, KampaniyaId;", connection)
                    command.CommandTimeout = 15
                    ' DateTime2 parameters carry the midnight boundaries exactly, and the SQL
                    ' compares them with >= and <.
                    command.Parameters.Add("@Baslama", SqlDbType.DateTime2).Value = baslama
                    command.Parameters.Add("@BitmeEkskluziv", SqlDbType.DateTime2).Value = bitmeEkskluziv
                    connection.Open()
                    Using reader = command.ExecuteReader()
                        ' The totals query aggregates without GROUP BY, so it yields one row even
                        ' when nothing matches. This guard only covers a reader that returns no
                        ' row at all.
                        If Not reader.Read() Then Return String.Empty
                        ' COUNT DISTINCT counts invoices, not campaign lines, so an invoice with
                        ' three campaign lines of the same type counts once.
                        Dim satisCeki = Convert.ToInt32(reader("SatisCeki"), CultureInfo.InvariantCulture)
                        Dim qaytarmaCeki = Convert.ToInt32(reader("QaytarmaCeki"), CultureInfo.InvariantCulture)
                        Dim netEndirim = Convert.ToDecimal(reader("NetEndirim"), CultureInfo.InvariantCulture)
                        ' An all-zero totals row means nothing happened in the range. Returning
                        ' empty here lets the report skip the section completely.
                        If satisCeki = 0 AndAlso qaytarmaCeki = 0 AndAlso netEndirim = 0D Then Return String.Empty
                        Dim builder As New StringBuilder()
                        builder.AppendLine("KAMPANİYA NƏTİCƏLƏRİ")
                        ' The totals are formatted with the current culture, while database values
                        ' are converted with the invariant culture.
                        builder.AppendLine(String.Format(CultureInfo.CurrentCulture, "Kampaniyalı satış çekləri: {0}  •  qaytarma çekləri: {1}", satisCeki, qaytarmaCeki))
                        builder.AppendLine(String.Format(CultureInfo.CurrentCulture, "Satışlardan qaytarmalar çıxıldıqdan sonra kampaniya endirimi: {0:0.00} ₼", netEndirim))
                        ' The second result set lists one line per campaign, largest net discount
                        ' first and then by campaign id. If it is missing, only the header and the
                        ' totals are printed.
                        If reader.NextResult() Then
                            While reader.Read()
                                builder.AppendLine(String.Format(CultureInfo.CurrentCulture,
                                                                 "• {0}: {1:0.###} ədəd, {2:0.00} ₼ xalis endirim",
                                                                 Convert.ToString(reader("KampaniyaAdi")).Trim(),
                                                                 Convert.ToDecimal(reader("NetMiqdar"), CultureInfo.InvariantCulture),
                                                                 Convert.ToDecimal(reader("NetEndirim"), CultureInfo.InvariantCulture)))
                            End While
                        End If
                        ' TrimEnd removes the final line break that AppendLine adds, so callers
                        ' can join this text without a trailing blank line.
                        Return builder.ToString().TrimEnd()
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Any SQL or conversion failure is logged and turned into an empty summary, so the day
            ' report still prints without the campaign part.
            PerakendeSatisLogger.Write(ex, "Gün hesabatının kampaniya xülasəsi hazırlanmadı.")
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Qəbz kəsildikdən sonra həmin qaimə üçün yazılmış kampaniya setirlərini fiziki qəbz notasına çevirir.
    ''' </summary>
    ''' <param name="connectionString">Əsas POS verilənlər bazası bağlantısı.</param>
    ''' <param name="qaimeId">Qəbzi yaradan qaimənin identifikatoru.</param>
    ''' <returns>Kampaniya yoxdursa və ya xəta baş verərsə boş sətir.</returns>
    Public Shared Function QebzMetni(connectionString As String, qaimeId As Integer) As String
        ' Ids of zero or below are never looked up.
        If String.IsNullOrWhiteSpace(connectionString) OrElse qaimeId <= 0 Then Return String.Empty
        Try
            ' Rows are collected before formatting so the connection is closed before
            ' FormatReceiptDetails runs.
            Dim details As New List(Of QebzKampaniyaSetri)()
            Using connection As New SqlConnection(connectionString)
                Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.SatisKampaniyaTetbiqi', N'U') IS NULL
    RETURN;

SELECT
    KampaniyaId,
    MAX(KampaniyaAdi) AS KampaniyaAdi,
    MehsulId,
    MAX(MehsulAdi) AS MehsulAdi,
    EsasVahidQiymet,
    KampaniyaliVahidQiymet,
    CONVERT(decimal(18,3), SUM(CASE WHEN EmeliyyatNovu = 1 THEN Miqdar ELSE -Miqdar END)) AS NetMiqdar,
    CONVERT(decimal(18,4), SUM(CASE WHEN EmeliyyatNovu = 1 THEN EndirimMeblegi ELSE -EndirimMeblegi END)) AS NetEndirim
FROM dbo.SatisKampaniyaTetbiqi
WHERE QaimeId = @QaimeId
GROUP BY
    KampaniyaId,
    MehsulId,
    EsasVahidQiymet,
    KampaniyaliVahidQiymet
HAVING ABS(SUM(CASE WHEN EmeliyyatNovu = 1 THEN Miqdar ELSE -Miqdar END)) > 0.0004
    OR ABS(SUM(CASE WHEN EmeliyyatNovu = 1 THEN EndirimMeblegi ELSE -EndirimMeblegi END)) > 0.00004
ORDER BY KampaniyaId, MehsulAdi, MehsulId;", connection)
                    command.CommandTimeout = 15
                    command.Parameters.Add("@QaimeId", SqlDbType.Int).Value = qaimeId
                    connection.Open()
                    Using reader = command.ExecuteReader()
                        ' KampaniyaId is converted without a DBNull check, so a NULL id throws and
                        ' lands in the Catch below.
                        While reader.Read()
                            details.Add(New QebzKampaniyaSetri With {
                                .KampaniyaId = Convert.ToInt32(reader("KampaniyaId"), CultureInfo.InvariantCulture),
                                .KampaniyaAdi = Convert.ToString(reader("KampaniyaAdi")).Trim(),
                                .MehsulAdi = Convert.ToString(reader("MehsulAdi")).Trim(),
                                .EsasVahidQiymet = Convert.ToDecimal(reader("EsasVahidQiymet"), CultureInfo.InvariantCulture),
                                .KampaniyaliVahidQiymet = Convert.ToDecimal(reader("KampaniyaliVahidQiymet"), CultureInfo.InvariantCulture),
                                .Miqdar = Convert.ToDecimal(reader("NetMiqdar"), CultureInfo.InvariantCulture),
                                .EndirimMeblegi = Convert.ToDecimal(reader("NetEndirim"), CultureInfo.InvariantCulture)
                                })
                        End While
                    End Using
                End Using
            End Using
            ' An invoice with no campaign lines, or one whose lines all net to zero, prints no
            ' campaign block.
            If details.Count = 0 Then Return String.Empty
            Return FormatReceiptDetails(details)
        Catch ex As Exception
            ' Failures are logged and the receipt prints without the campaign note.
            PerakendeSatisLogger.Write(ex, "Qəbzin kampaniya məlumatı hazırlanmadı.")
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Qəbz pəncərəsində artıq hesablanmış kampaniya sətirlərini eyni fiziki mətn formatına çevirir.
    ''' </summary>
    Public Shared Function QebzMetni(setirler As IEnumerable(Of SatisKampaniyaHesabSetri)) As String
        ' Unlike the database overload, this path needs no connection and shows lines before
        ' anything is saved.
        If setirler Is Nothing Then Return String.Empty

        ' Only rows marked TetbiqOlunur that carry a campaign id are kept. They are grouped on the
        ' same keys as the SQL, using trimmed names with Nothing treated as empty. Quantity comes
        ' from KampaniyaliMiqdar, not a total quantity. There is no near-zero filter here, so a
        ' group that sums to zero still prints. Ordering matches the SQL by campaign id and
        ' product name.
        Dim details = setirler _
            .Where(Function(item) item IsNot Nothing AndAlso item.TetbiqOlunur AndAlso item.KampaniyaId.HasValue) _
            .GroupBy(Function(item) New With {
                         Key .KampaniyaId = item.KampaniyaId.Value,
                         Key .KampaniyaAdi = If(item.KampaniyaAdi, String.Empty).Trim(),
                         Key .MehsulId = item.MehsulId,
                         Key .MehsulAdi = If(item.MehsulAdi, String.Empty).Trim(),
                         Key .EsasVahidQiymet = item.EsasVahidQiymet,
                         Key .KampaniyaliVahidQiymet = item.KampaniyaliVahidQiymet
                     }) _
            .Select(Function(group) New QebzKampaniyaSetri With {
                        .KampaniyaId = group.Key.KampaniyaId,
                        .KampaniyaAdi = group.Key.KampaniyaAdi,
                        .MehsulAdi = group.Key.MehsulAdi,
                        .EsasVahidQiymet = group.Key.EsasVahidQiymet,
                        .KampaniyaliVahidQiymet = group.Key.KampaniyaliVahidQiymet,
                        .Miqdar = group.Sum(Function(item) item.KampaniyaliMiqdar),
                        .EndirimMeblegi = group.Sum(Function(item) item.EndirimMeblegi)
                    }) _
            .OrderBy(Function(item) item.KampaniyaId) _
            .ThenBy(Function(item) item.MehsulAdi) _
            .ToList()

        ' Empty input yields an empty list, which FormatReceiptDetails turns into an empty string.
        Return FormatReceiptDetails(details)
    End Function

    ''' <summary>
    ''' Eyni qəbz kampaniya sətirlərini həm satış, həm də qaytarma halları üçün müştəri mənzərəli fiziki sətirlərə çevirir.
    ''' </summary>
    Private Shared Function FormatReceiptDetails(details As IReadOnlyCollection(Of QebzKampaniyaSetri)) As String
        ' Receives lines already netted. A positive value means a sale and a negative one means a
        ' return.
        If details Is Nothing OrElse details.Count = 0 Then Return String.Empty

        ' A receipt counts as a return only if no line has a positive quantity or discount and at
        ' least one is negative. For example, lines of -2 units and -0.50 give a return. Lines of
        ' +1 and -1 give a sale, and all-zero lines also give a sale.
        Dim isReturnReceipt = details.All(Function(item) item.Miqdar <= 0D AndAlso item.EndirimMeblegi <= 0D) _
            AndAlso details.Any(Function(item) item.Miqdar < 0D OrElse item.EndirimMeblegi < 0D)
        Dim builder As New StringBuilder()
        builder.AppendLine(If(isReturnReceipt, "KAMPANİYA QAYTARMASI", "KAMPANİYA ENDİRİMİ"))

        ' Campaign totals use every line, including those hidden by the detail limit below.
        For Each group In details.GroupBy(Function(item) item.KampaniyaId)
            ' The name is taken from the first line of each campaign group.
            Dim campaignName = group.Select(Function(item) item.KampaniyaAdi).FirstOrDefault()
            ' In return mode the group sum is made positive, so lines of -2 and -1.5 print as 3.5
            ' units returned. In sale mode the signed sum is printed as it is.
            Dim quantity As Decimal = if(not isReturnReceipt, group.Sum(Function(item) item.Miqdar), Math.Abs(group.Sum(Function(item) item.Miqdar)))
            Dim discount As Decimal = if(not isReturnReceipt, group.Sum(Function(item) item.EndirimMeblegi), Math.Abs(group.Sum(Function(item) item.EndirimMeblegi)))
            builder.AppendLine(String.Format(CultureInfo.CurrentCulture,
                                             If(isReturnReceipt,
                                                "{0}: {1:0.###} ədəd • {2:0.00} ₼ geri qaytarıldı",
                                                "{0}: {1:0.###} ədəd • {2:0.00} ₼ endirim"),
                                             campaignName,
                                             quantity,
                                             discount))
        Next

        Dim visibleDetails = details.Take(MaxReceiptDetailLines).ToList()
        For Each item In visibleDetails
            ' A blank product name falls back to a generic label, so the line never starts with an
            ' empty name.
            Dim productName = If(String.IsNullOrWhiteSpace(item.MehsulAdi), "Məhsul", item.MehsulAdi)

            ' Each line shows the quantity and the change from the base unit price to the campaign
            ' unit price. Prices are never sign-flipped; only the quantity is.
            builder.AppendLine(String.Format(CultureInfo.CurrentCulture,
                                             "• {0}: {1:0.###} ədəd, {2:0.00}→{3:0.00} ₼",
                                             productName,
                                             (If(isReturnReceipt, Math.Abs(item.Miqdar), item.Miqdar)),
                                             item.EsasVahidQiymet,
                                             item.KampaniyaliVahidQiymet))
        Next
        If details.Count > visibleDetails.Count Then
            builder.AppendLine(String.Format(CultureInfo.CurrentCulture,
                                             "• və daha {0} kampaniyalı məhsul sətri",
                                             details.Count - visibleDetails.Count))
        End If
        ' The grand total sums the discount over all lines and applies the same sign rule as the
        ' campaign lines.
        builder.AppendLine(String.Format(CultureInfo.CurrentCulture,
                                         If(isReturnReceipt, "Qaytarılan kampaniya endirimi: {0:0.00} ₼", "Cəmi kampaniya endirimi: {0:0.00} ₼"),
                                         (If(not isReturnReceipt, details.Sum(Function(item) item.EndirimMeblegi), Math.Abs(details.Sum(Function(item) item.EndirimMeblegi))))))
        Return builder.ToString().TrimEnd()
    End Function

    ''' <summary>
    ''' Limits product lines on a receipt so the campaign note stays short on narrow paper.
    ''' </summary>
    Private Const MaxReceiptDetailLines As Integer = 12

    ''' <summary>
    ''' Qəbz kampaniya sətirini həm mövcud SQL agregatlığı, həm də artıq hesablanmış UI sətirləri üçün ortaq verirsəni göstərir.
    ''' </summary>
    Private NotInheritable Class QebzKampaniyaSetri
        ''' <summary>
        ''' Holds one netted line per campaign, product and price pair, whichever overload built it.
        ''' </summary>
        Public Property KampaniyaId As Integer
        Public Property KampaniyaAdi As String
        Public Property MehsulAdi As String
        Public Property EsasVahidQiymet As Decimal
        Public Property KampaniyaliVahidQiymet As Decimal
        ''' <summary>
        ''' Signed, so a negative value comes from returns outweighing sales.
        ''' </summary>
        Public Property Miqdar As Decimal
        Public Property EndirimMeblegi As Decimal
    End Class

    ''' <summary>
    ''' Artıq qurulmuş FastReport fayllarına kampaniya bölməsi əlavə edir; dizaynı yoxdursa sakitcə atlayır.
    ''' </summary>
    ''' <param name="report">Çapdan əvvəl yaradılmış FastReport obyekti.</param>
    ''' <param name="sectionName">Yaradılacaq mətn obyektinin adı.</param>
    ''' <param name="text">Fiziki çap sənədində göstəriləcək kampaniya xülasəsi.</param>
    ''' <param name="compact">Qəbz kimi dar çapa üyrəşildikdə kiçik font istifadə edir.</param>
    Public Shared Sub HesabataBolmeElaveEt(report As Report, sectionName As String, text As String, compact As Boolean)
        ' Blank text adds nothing, so callers can pass the result of the text builders directly.
        If report Is Nothing OrElse String.IsNullOrWhiteSpace(text) Then Return
        Try
            ' An object that already has this name stops the method, so calling it again for the
            ' same report does not add a second section. A report with no pages is left as it is.
            If report.FindObject(sectionName) IsNot Nothing OrElse report.Pages.Count = 0 Then Return
            Dim page = TryCast(report.Pages(0), ReportPage)
            If page Is Nothing Then Return

            ' The text spans the widest existing band. With no bands the maximum is 0, which
            ' triggers the fallback below.
            Dim usableWidth = page.Bands.OfType(Of BandBase)().Select(Function(band) band.Width).DefaultIfEmpty(0F).Max()
            ' PaperWidth and the margins are in millimetres, and Units.Millimeters converts them
            ' to report units, with at least 100 used.
            If usableWidth < 100F Then usableWidth = Math.Max(100F, (page.PaperWidth - page.LeftMargin - page.RightMargin) * Units.Millimeters)
            ' An existing summary band is reused, so the campaign text appears after the
            ' template's own summary content.
            Dim summaryBand = page.Bands.OfType(Of ReportSummaryBand)().FirstOrDefault()
            If summaryBand Is Nothing Then
                summaryBand = New ReportSummaryBand() With {
                    .Name = sectionName & "Band",
                    .CanGrow = True
                }
                ' A new band is named from sectionName and can grow, so long campaign text is not
                ' cut off.
                page.Bands.Add(summaryBand)
            End If

            ' Splitting on both CR and LF and removing empty parts counts each CRLF line once.
            ' Blank lines are not counted.
            Dim lineCount = text.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
            Dim fontSize = If(compact, 8.0F, 9.5F)
            Dim lineHeight = If(compact, 15.0F, 18.0F)
            ' Reading the band height before it grows puts the text below any objects already in
            ' the band.
            Dim top = summaryBand.Height
            ' The height estimate is lines times the line height plus 10, with a minimum of 34. In
            ' compact mode 5 lines give 85, and 1 line gives 25, which is raised to 34.
            Dim height = Math.Max(34.0F, lineCount * lineHeight + 10.0F)
            Dim textObject = New TextObject() With {
                .Name = sectionName,
                .Left = 0,
                .Top = top,
                .Width = usableWidth,
                .Height = height,
                .Text = text,
                .CanGrow = True,
                .WordWrap = True,
                .Font = New Drawing.Font("Segoe UI", fontSize, FontStyle.Regular),
                .TextColor = Drawing.Color.Black,
                .Padding = New Padding(3, 3, 3, 3)
            }
            ' The top border only separates the campaign block from the content above it.
            textObject.Border.Lines = BorderLines.Top
            summaryBand.Objects.Add(textObject)
            ' The band grows by exactly the text height, so another section added later starts
            ' below this one.
            summaryBand.Height = top + height
        Catch ex As Exception
            ' A failure is logged and the report prints without the campaign section.
            PerakendeSatisLogger.Write(ex, "Kampaniya məlumatı çap şablonuna əlavə olunmadı.")
        End Try
    End Sub
End Class

Imports FastReport

''' <summary>
''' Gün hesabatındakı kartları formatı pozulmayan A4 hesabata (önizləmə, PDF və ya Excel) çevirir.
''' </summary>
Friend NotInheritable Class GunHesabatCardReportService
    ''' <summary>
    ''' A full page's title band is 62 + 6 × 101 = 668 high. Each 101 row holds a 22 section
    ''' heading, a 2 gap, a 70 card and a 7 spacing before the next row.
    ''' </summary>
    Private Const ContentWidth As Single = 1062.0F
    Private Const ContentHeight As Single = 733.0F
    Private Const HeaderHeight As Single = 62.0F
    Private Const SectionRowHeight As Single = 101.0F
    Private Const CardHeight As Single = 70.0F
    ''' <summary>
    ''' AddSectionRow hard-codes four columns with three gaps. Changing this constant alone
    ''' would misplace cards.
    ''' </summary>
    Private Const CardsPerRow As Integer = 4
    Private Const RowsPerPage As Integer = 6

    ''' <summary>
    ''' The constructor is private, so the class is only used through its shared members.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Validates the input, builds and prepares the report, then sends it to one output.
    ''' filePath is used only for PDF and Excel, and owner only for preview. An unsupported kind
    ''' is rejected only after the report has been prepared. The Using block disposes the report
    ''' on every path, including exceptions.
    ''' </summary>
    Public Shared Sub CreateOutput(kind As ModernReportOutputKind, presentation As GunHesabatDashboardPresentation, filePath As String, owner As Form)
        If presentation Is Nothing OrElse Not presentation.HasCards Then
            Throw New InvalidOperationException("Çıxarış üçün kart məlumatı yoxdur.")
        End If

        Using report = BuildReport(presentation)
            If Not report.Prepare() Then
                Throw New InvalidOperationException("A4 kart hesabatı hazırlana bilmədi.")
            End If

            Select Case kind
                Case ModernReportOutputKind.PrintPreview
                    report.ShowPrepared(True, owner)

                Case ModernReportOutputKind.Pdf
                    Using export As New FastReport.Export.Pdf.PDFExport()
                        export.PrintOptimized = True
                        report.Export(export, filePath)
                    End Using

                Case ModernReportOutputKind.Excel
                    Using export As New FastReport.Export.OoXML.Excel2007Export()
                        ' Exports the laid-out page rather than raw data. With SplitPages off,
                        ' all pages go onto one sheet, and PageBreaks marks where each report
                        ' page ends.
                        export.DataOnly = False
                        export.Wysiwyg = True
                        export.PageBreaks = True
                        export.SplitPages = False
                        report.Export(export, filePath)
                    End Using

                Case Else
                    Throw New NotSupportedException("Seçilən çıxış formatı dəstəklənmir.")
            End Select
        End Using
    End Sub

    ''' <summary>
    ''' Cuts the row list into pages of RowsPerPage. Each page gets a single title band sized to
    ''' its own row count, and every heading and card is placed inside that band. For example,
    ''' 15 rows give pages of 6, 6 and 3 rows, and the last band is 62 + 3 × 101 = 365 high.
    ''' </summary>
    Private Shared Function BuildReport(presentation As GunHesabatDashboardPresentation) As Report
        Dim report As New Report()
        report.PrintSettings.ShowDialog = False
        Dim rows = BuildRows(presentation)
        Dim pageNumber As Integer = 0

        For startIndex As Integer = 0 To rows.Count - 1 Step RowsPerPage
            pageNumber += 1
            Dim page = CreatePage(pageNumber)
            report.Pages.Add(page)

            ' Every page holds its own title band. Its name carries the page number because
            ' object names must be unique across the whole report.
            Dim title As New ReportTitleBand() With {
                .Name = "ReportTitle" & pageNumber,
                .Width = ContentWidth,
                .Height = HeaderHeight + Math.Min(RowsPerPage, rows.Count - startIndex) * SectionRowHeight
            }
            page.Bands.Add(title)
            AddPageHeader(title, presentation)

            Dim rowCountOnPage = Math.Min(RowsPerPage, rows.Count - startIndex)
            For rowOffset As Integer = 0 To rowCountOnPage - 1
                ' The row top is measured from the band's top. For example, rowOffset 2 sits
                ' at 62 + 2 × 101 = 264.
                AddSectionRow(title, rows(startIndex + rowOffset), HeaderHeight + rowOffset * SectionRowHeight, pageNumber, rowOffset)
            Next

            AddPageFooter(page, pageNumber)
        Next

        ' The report assembled in code is not returned itself. A reloaded copy is returned
        ' instead, and that copy is what gets prepared.
        Return CompileForRuntime(report)
    End Function

    ''' <summary>
    ''' Serializes the code-built report to memory and loads it into a new Report. The design
    ''' report is always disposed in Finally. On failure, the half-loaded copy is disposed
    ''' before rethrowing, so the caller owns only a successfully returned report.
    ''' </summary>
    Private Shared Function CompileForRuntime(designReport As Report) As Report
        Dim runtimeReport As New Report()
        Try
            Using stream As New IO.MemoryStream()
                designReport.Save(stream)
                stream.Position = 0
                runtimeReport.Load(stream)
            End Using
            Return runtimeReport
        Catch
            runtimeReport.Dispose()
            Throw
        Finally
            designReport.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Each page is named by its number so the names stay unique. Its size uses the same width
    ''' constant as the bands and cards.
    ''' </summary>
    Private Shared Function CreatePage(pageNumber As Integer) As ReportPage
        Return New ReportPage() With {
            .Name = "Page" & pageNumber,
            .Landscape = True,
            .LeftMargin = 8.0F,
            .RightMargin = 8.0F,
            .TopMargin = 8.0F,
            .BottomMargin = 8.0F,
            .Width = ContentWidth,
            .Height = ContentHeight
        }
    End Function

    ''' <summary>
    ''' Left column: the title from 0 to 31 and the period from 31 to 52. Right column: from 610
    ''' with width 452, ending exactly at ContentWidth. The notice box always shows its fill and
    ''' border, even when MobileNotice is empty.
    ''' </summary>
    Private Shared Sub AddPageHeader(band As ReportTitleBand, presentation As GunHesabatDashboardPresentation)
        AddText(band, "HeaderTitle", 0.0F, 0.0F, 560.0F, 31.0F, presentation.Title, 18.0F, FontStyle.Bold, Color.FromArgb(15, 23, 42), Color.Transparent, HorzAlign.Left, VertAlign.Center)
        AddText(band, "HeaderPeriod", 0.0F, 31.0F, 560.0F, 21.0F, presentation.PeriodText, 9.0F, FontStyle.Bold, Color.FromArgb(71, 85, 105), Color.Transparent, HorzAlign.Left, VertAlign.Center)
        AddText(band, "MobileNotice", 610.0F, 5.0F, 452.0F, 26.0F, presentation.MobileNotice, 9.0F, FontStyle.Bold, Color.FromArgb(30, 64, 175), Color.FromArgb(219, 234, 254), HorzAlign.Center, VertAlign.Center, True, Color.FromArgb(147, 197, 253))
        AddText(band, "HeaderSubtitle", 610.0F, 33.0F, 452.0F, 19.0F, presentation.Subtitle, 8.0F, FontStyle.Regular, Color.FromArgb(71, 85, 105), Color.Transparent, HorzAlign.Right, VertAlign.Center)
        ' The separator line is an empty text object with a fill, 3 high at 57, just inside
        ' the 62 header.
        AddText(band, "HeaderLine", 0.0F, 57.0F, ContentWidth, 3.0F, String.Empty, 1.0F, FontStyle.Regular, Color.Transparent, Color.FromArgb(13, 99, 200), HorzAlign.Left, VertAlign.Center)
    End Sub

    ''' <summary>
    ''' The prefix "P{page}R{row}" makes every object name on the row unique in the report.
    ''' Continuation rows repeat the section title with " - davam" and leave the subtitle blank.
    ''' </summary>
    Private Shared Sub AddSectionRow(band As ReportTitleBand, row As CardReportRow, top As Single, pageNumber As Integer, rowNumber As Integer)
        Dim prefix = "P" & pageNumber & "R" & rowNumber
        Dim sectionTitle = row.SectionTitle
        If row.IsContinuation Then sectionTitle &= " - davam"

        AddText(band, prefix & "SectionTitle", 0.0F, top, 330.0F, 22.0F, sectionTitle, 10.5F, FontStyle.Bold, row.SectionAccent, Color.Transparent, HorzAlign.Left, VertAlign.Center)
        ' Starts at 330, where the title ends, and has width 732, so together they span the
        ' full 1062.
        AddText(band, prefix & "SectionSubtitle", 330.0F, top, 732.0F, 22.0F, If(row.IsContinuation, String.Empty, row.SectionSubtitle), 7.6F, FontStyle.Regular, Color.FromArgb(100, 116, 139), Color.Transparent, HorzAlign.Right, VertAlign.Center)

        Dim gap As Single = 8.0F
        ' (1062 − 3 × 8) / 4 = 259.5. Lefts are 0, 267.5, 535 and 802.5, so the fourth card
        ' ends at 1062. A short row leaves its right-hand slots empty.
        Dim cardWidth As Single = (ContentWidth - gap * 3.0F) / 4.0F
        Dim cardTop As Single = top + 24.0F
        For cardIndex As Integer = 0 To row.Cards.Count - 1
            Dim card = row.Cards(cardIndex)
            Dim left = cardIndex * (cardWidth + gap)
            AddCard(band, prefix & "Card" & cardIndex, card, left, cardTop, cardWidth)
        Next
    End Sub

    ''' <summary>
    ''' The bordered background is added before the accent and text objects that overlap it.
    ''' Text is inset 13 from the left and 8 from the right, which is width − 21. Vertically the
    ''' card stacks title 5–22, value 22–49 and note 49–65 inside the 70 height.
    ''' </summary>
    Private Shared Sub AddCard(band As ReportTitleBand, namePrefix As String, card As GunHesabatCardData, left As Single, top As Single, width As Single)
        AddText(band, namePrefix & "Background", left, top, width, CardHeight, String.Empty, 1.0F, FontStyle.Regular, Color.Transparent, Color.FromArgb(248, 250, 252), HorzAlign.Left, VertAlign.Top, True, Color.FromArgb(203, 213, 225))
        AddText(band, namePrefix & "Accent", left, top, 5.0F, CardHeight, String.Empty, 1.0F, FontStyle.Regular, Color.Transparent, card.Accent, HorzAlign.Left, VertAlign.Top)
        AddText(band, namePrefix & "Title", left + 13.0F, top + 5.0F, width - 21.0F, 17.0F, card.Title, 8.0F, FontStyle.Bold, Color.FromArgb(71, 85, 105), Color.Transparent, HorzAlign.Left, VertAlign.Center)
        AddText(band, namePrefix & "Value", left + 13.0F, top + 22.0F, width - 21.0F, 27.0F, card.Value, 13.0F, FontStyle.Bold, card.Accent, Color.Transparent, HorzAlign.Left, VertAlign.Center)
        AddText(band, namePrefix & "Note", left + 13.0F, top + 49.0F, width - 21.0F, 16.0F, card.Note, 7.2F, FontStyle.Regular, Color.FromArgb(100, 116, 139), Color.Transparent, HorzAlign.Left, VertAlign.Center)
    End Sub

    ''' <summary>
    ''' Each page gets its own footer. [Page#] and [TotalPages#] are FastReport system variables
    ''' that are filled in when the report is prepared.
    ''' </summary>
    Private Shared Sub AddPageFooter(page As ReportPage, pageNumber As Integer)
        Dim footer As New PageFooterBand() With {
            .Name = "PageFooter" & pageNumber,
            .Width = ContentWidth,
            .Height = 18.0F
        }
        page.Bands.Add(footer)
        AddText(footer, "FooterBrand" & pageNumber, 0.0F, 0.0F, 500.0F, 18.0F, "SelviRo • Gün hesabatı", 7.5F, FontStyle.Regular, Color.FromArgb(100, 116, 139), Color.Transparent, HorzAlign.Left, VertAlign.Center)
        AddText(parent:=footer, name:="FooterPage" & pageNumber, left:=762.0F, top:=0.0F, width:=300.0F, height:=18.0F, text:="Səhifə [Page#] / [TotalPages#]", fontSize:=7.5F, fontStyle:=FontStyle.Regular, textColor:=Color.FromArgb(100, 116, 139), fillColor:=Color.Transparent, horizontalAlignment:=HorzAlign.Right, verticalAlignment:=VertAlign.Center)
    End Sub

    ''' <summary>
    ''' Every visual element, including fills and lines, is a TextObject. A Nothing text becomes
    ''' empty. CanGrow and CanShrink are off, so the fixed geometry holds and long text does not
    ''' push the layout. borderColor is used only when showBorder is True.
    ''' </summary>
    Private Shared Sub AddText(parent As BandBase, name As String, left As Single, top As Single, width As Single, height As Single, text As String, fontSize As Single, fontStyle As FontStyle, textColor As Color, fillColor As Color, horizontalAlignment As HorzAlign, verticalAlignment As VertAlign, Optional showBorder As Boolean = False, Optional borderColor As Color = Nothing)
        Dim textObject As New TextObject() With {
            .Name = name,
            .Left = left,
            .Top = top,
            .Width = width,
            .Height = height,
            .Text = If(text, String.Empty),
            .Font = New Font("Segoe UI", fontSize, fontStyle),
            .TextColor = textColor,
            .FillColor = fillColor,
            .HorzAlign = horizontalAlignment,
            .VertAlign = verticalAlignment,
            .CanGrow = False,
            .CanShrink = False
        }

        If showBorder Then
            textObject.Border.Lines = BorderLines.All
            textObject.Border.Color = borderColor
            textObject.Border.Width = 0.6F
        End If

        parent.Objects.Add(textObject)
    End Sub

    ''' <summary>
    ''' Splits each section's cards into rows of at most CardsPerRow and skips null or cardless
    ''' sections. Chunks after the first are flagged as continuations. For example, 10 cards
    ''' give rows of 4, 4 and 2, and the last two are flagged. Pages are cut by row count alone,
    ''' so one section's rows can span two pages.
    ''' </summary>
    Private Shared Function BuildRows(presentation As GunHesabatDashboardPresentation) As List(Of CardReportRow)
        Dim rows As New List(Of CardReportRow)()

        For Each section In presentation.Sections
            If section Is Nothing OrElse section.Cards Is Nothing OrElse section.Cards.Count = 0 Then Continue For

            For startIndex As Integer = 0 To section.Cards.Count - 1 Step CardsPerRow
                Dim sectionCards As New List(Of GunHesabatCardData)()
                Dim endExclusive = Math.Min(startIndex + CardsPerRow, section.Cards.Count)
                For cardIndex As Integer = startIndex To endExclusive - 1
                    sectionCards.Add(section.Cards(cardIndex))
                Next

                rows.Add(New CardReportRow() With {
                    .SectionTitle = section.Title,
                    .SectionSubtitle = section.Subtitle,
                    .SectionAccent = section.Accent,
                    .IsContinuation = startIndex > 0,
                    .Cards = sectionCards
                })
            Next
        Next

        Return rows
    End Function

    ''' <summary>
    ''' One printed row of up to four cards, carrying a copy of its section's heading data. The
    ''' Cards list is new for each row, but it holds the same card objects as the section.
    ''' </summary>
    Private Class CardReportRow
        Public Property SectionTitle As String = String.Empty
        Public Property SectionSubtitle As String = String.Empty
        Public Property SectionAccent As Color = Color.FromArgb(13, 99, 200)
        Public Property IsContinuation As Boolean
        Public Property Cards As List(Of GunHesabatCardData) = New List(Of GunHesabatCardData)()
    End Class
End Class

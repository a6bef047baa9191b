Option Strict Off
Option Explicit On

''' <summary>
''' Holds the report screen: Bind rebuilds every child control from one report object, and Reflow
''' resizes the status card and each section whenever the scrolling content panel changes size.
''' Sections are kept in responsiveSections so Reflow can reach them without searching the panel's
''' children.
''' </summary>
Public Class GunHesabatDashboard
    Inherits UserControl

    ''' <summary>
    ''' Shared height for the status card and every value card; it is passed into each section,
    ''' which also uses it to work out its own height.
    ''' </summary>
    Private Const CardHeight As Integer = 112
    ''' <summary>
    ''' Top-down, non-wrapping, auto-scrolling panel, so the status card and sections stack
    ''' vertically and the whole report scrolls. A FlowLayoutPanel does not stretch its children, so
    ''' Reflow sets their widths.
    ''' </summary>
    Private ReadOnly content As New FlowLayoutPanel()
    ''' <summary>
    ''' Filled by AddSection and emptied at the start of Bind; Reflow walks this list to resize each
    ''' section.
    ''' </summary>
    Private ReadOnly responsiveSections As New List(Of GunHesabatDashboardSection)
    Private statusCard As Control
    Private currentPresentation As GunHesabatDashboardPresentation

    ''' <summary>
    ''' Read-only view of the data behind the current screen: the status texts plus one entry per
    ''' section that actually got cards. It is Nothing when Bind received no usable data.
    ''' </summary>
    Friend ReadOnly Property Presentation As GunHesabatDashboardPresentation
        Get
            Return currentPresentation
        End Get
    End Property

    Public Sub New()
        Dock = DockStyle.Fill
        BackColor = Color.FromArgb(244, 247, 251)
        Font = New Font("Segoe UI", 10.0!, FontStyle.Regular)

        content.Dock = DockStyle.Fill
        content.AutoScroll = True
        content.WrapContents = False
        content.FlowDirection = FlowDirection.TopDown
        content.Padding = New Padding(4, 4, 4, 18)
        content.BackColor = BackColor
        Controls.Add(content)
        ' Any resize of the content panel, including the first layout, recomputes the card
        ' columns.
        AddHandler content.Resize, AddressOf Reflow
    End Sub

    Public Sub Bind(reportData As GunHesabatReportData)
        ' Layout is suspended while dozens of controls are removed and added; the Finally block
        ' resumes it and reflows, even after the early Return for missing data.
        content.SuspendLayout()
        Try
            ' Children are removed from the end backwards so indexes stay valid, and each one is
            ' disposed because removing a control does not free it.
            For index = content.Controls.Count - 1 To 0 Step -1
                Dim child = content.Controls(index)
                content.Controls.RemoveAt(index)
                child.Dispose()
            Next
            ' State from the previous bind is cleared before the data is checked, so an empty bind
            ' leaves no stale sections or status card for Reflow to resize.
            responsiveSections.Clear()
            statusCard = Nothing
            currentPresentation = Nothing

            ' Without a report or its summary, only the empty-state label is shown; Presentation
            ' stays Nothing and no sections are built.
            If reportData Is Nothing OrElse reportData.Summary Is Nothing Then
                content.Controls.Add(CreateEmptyState())
                Return
            End If

            Dim summary As GunHesabatSummary = reportData.Summary
            currentPresentation = New GunHesabatDashboardPresentation() With {
                .Title = "Gün hesabatı",
                .PeriodText = ReportPeriodHelper.BuildReportRangeText(reportData.Range),
                .Subtitle = "Satış, kampaniya, ödəniş, mənfəət, alış, kassa və cari nəticələr",
                .MobileNotice = "Bütün hesabatlar mobil tətbiqdə də mövcuddur"
            }

            ' The status card is kept in a field so Reflow can stretch it to the same width as the
            ' sections.
            statusCard = CreateStatusCard(currentPresentation)
            content.Controls.Add(statusCard)

            AddSection(
                "Bu dövrün yekunu",
                "Əsas nəticələr — uzun cədvəli oxumadan vəziyyəti görün.",
                Color.FromArgb(13, 99, 200),
                New List(Of GunHesabatCardData) From {
                    Card("Net satış", summary.NetSales, "Qaytarmadan sonra qalan satış", Color.FromArgb(0, 137, 123)),
                    Card(ResultTitle(summary.ProfitAfterExpense), summary.ProfitAfterExpense, "Maya və sair xərclər çıxıldıqdan sonra", ResultColor(summary.ProfitAfterExpense)),
                    TextCard("Mənfəət faizi", summary.ProfitMargin.ToString("n2") & " %", "Net satışa görə hesablanır", Color.FromArgb(124, 58, 237)),
                    Card("Ümumi endirim", summary.DiscountTotal, "Satışlara tətbiq olunan net endirim", Color.FromArgb(234, 88, 12))
                })

            Dim salePaymentCards As New List(Of GunHesabatCardData) From {
                Card("Ümumi satış", summary.SalesTotal, "Qaytarma çıxılmadan", Color.FromArgb(2, 132, 199)),
                Card("Satış qaytarması", summary.SalesReturnTotal, "Müştərinin qaytardığı mallar", Color.FromArgb(220, 38, 38)),
                Card("Nağd ödəniş", summary.CashSales, "Satışdan nağd daxil olan", Color.FromArgb(5, 150, 105)),
                Card("Bank / kart", summary.CardSales, "Kartla daxil olan", Color.FromArgb(37, 99, 235))
            }
            ' Bonus and unpaid-sales cards are built in any case but only appended when their
            ' amount is non-zero, so a day without them shows just the four fixed cards.
            AddIfNonZero(salePaymentCards, Card("Bonus", summary.BonusSales, "Bonusla bağlanan satış", Color.FromArgb(217, 119, 6)), summary.BonusSales)
            AddIfNonZero(salePaymentCards, Card("Açıq qalan satış", summary.UnpaidSales, "Ödənişi tam bağlanmayan satış", Color.FromArgb(220, 38, 38)), summary.UnpaidSales)
            AddSection("Satış və ödənişlər", "Satışın necə ödənildiyi və qaytarmalar.", Color.FromArgb(2, 132, 199), salePaymentCards)

            Dim campaign = reportData.Campaign
            ' The campaign section appears only when campaign data is available. Its subtitle
            ' shows counts when there was activity, and a fixed message otherwise.
            If campaign IsNot Nothing AndAlso campaign.IsAvailable Then
                Dim campaignStatus As String
                If campaign.HasActivity Then
                    campaignStatus = campaign.AppliedCampaignCount.ToString("n0") & " kampaniya • " &
                                     campaign.SaleReceiptCount.ToString("n0") & " satış qəbzi • " &
                                     Quantity(campaign.NetQuantity) & " məhsul/vahid"
                Else
                    campaignStatus = "Seçilən dövrdə kampaniya tətbiq edilməyib."
                End If
                Dim discountNote = "Qaytarma və ləğv çıxıldıqdan sonra"
                ' The reversed-discount part is appended only for a positive amount, and the
                ' return/cancel count below only for a positive count.
                If campaign.ReversedDiscountAmount > 0 Then
                    discountNote &= " • geri alınan endirim " & Money(campaign.ReversedDiscountAmount)
                End If
                Dim usageNote = campaign.AppliedCampaignCount.ToString("n0") & " kampaniya istifadə olunub"
                If campaign.ReturnOrCancellationCount > 0 Then
                    usageNote &= " • " & campaign.ReturnOrCancellationCount.ToString("n0") & " qaytarma/ləğv"
                End If
                AddSection(
                    "Kampaniyaların nəticəsi",
                    campaignStatus,
                    Color.FromArgb(124, 58, 237),
                    New List(Of GunHesabatCardData) From {
                        Card("Kampaniyalı satış", campaign.NetSalesAmount, "Kampaniya tətbiq olunan məhsulların net satışı", Color.FromArgb(109, 40, 217)),
                        Card("Kampaniya endirimi", campaign.NetDiscountAmount, discountNote, Color.FromArgb(234, 88, 12)),
                        TextCard("Orta endirim faizi", campaign.AverageDiscountPercent.ToString("n2") & " %", "Endirimdən əvvəl " & Money(campaign.GrossAmount), Color.FromArgb(37, 99, 235)),
                        TextCard("Kampaniyalı satış sayı", campaign.SaleReceiptCount.ToString("n0") & " qəbz", usageNote, Color.FromArgb(5, 150, 105))
                    })
            End If

            ' The cashier section is skipped for a null or empty list. Cashiers are ordered by net
            ' total, highest first, and the return amount is added to the note only when it is
            ' non-zero.
            If reportData.Cashiers IsNot Nothing AndAlso reportData.Cashiers.Count > 0 Then
                Dim cashierCards As New List(Of GunHesabatCardData)()
                For Each cashier In reportData.Cashiers.OrderByDescending(Function(item) item.NetTotal)
                    Dim cashierNote = $"Nağd {Money(cashier.CashTotal)}  •  Bank {Money(cashier.CardTotal)}"
                    If cashier.ReturnTotal <> 0D Then
                        cashierNote &= $"  •  Qaytarma {Money(cashier.ReturnTotal)}"
                    End If
                    cashierCards.Add(TextCard(cashier.Name, Money(cashier.NetTotal), cashierNote, Color.FromArgb(15, 118, 110)))
                Next
                AddSection("Kassirlər üzrə satış", "Hər kassirin qaytarmadan sonrakı satış yekunu.", Color.FromArgb(15, 118, 110), cashierCards)
            End If

            Dim profitCards As New List(Of GunHesabatCardData) From {
                Card("Satılan malın maya dəyəri", summary.SoldCostTotal, "Satılan malların alış/maya dəyəri", Color.FromArgb(71, 85, 105)),
                Card("Satışdan qalan mənfəət", summary.GrossProfit, "Net satışdan maya çıxıldıqdan sonra", ResultColor(summary.GrossProfit)),
                Card("Sair xərclər", summary.ExpenseTotal, "Satış və alışdan başqa xərclər", Color.FromArgb(234, 88, 12)),
                Card(ResultTitle(summary.ProfitAfterExpense), summary.ProfitAfterExpense, "Mənfəətdən sair xərclər çıxıldıqdan sonra", ResultColor(summary.ProfitAfterExpense))
            }
            AddSection("Mənfəət", "Satışdan biznesə nə qaldığını addım-addım göstərir.", Color.FromArgb(22, 163, 74), profitCards)

            Dim purchaseExpenseCards As New List(Of GunHesabatCardData) From {
                Card("Net alış", summary.PurchaseNet, "Alışdan firmaya qaytarma çıxılıb", Color.FromArgb(124, 58, 237)),
                Card("Firmadan alış", summary.PurchaseTotal, "Tədarükçülərdən alınan mallar", Color.FromArgb(37, 99, 235))
            }
            AddIfNonZero(purchaseExpenseCards, Card("Firmaya qaytarma", summary.PurchaseReturnTotal, "Tədarükçüyə qaytarılan mallar", Color.FromArgb(220, 38, 38)), summary.PurchaseReturnTotal)

            ' Expense rows are sorted by signed amount, largest first, and cut to 8 before zero
            ' rows are skipped, so fewer than 8 expense cards can appear.
            For Each row In Rows(reportData, "Xərc detal").OrderByDescending(Function(item) Amount(item)).Take(8)
                If Amount(row) = 0D Then Continue For
                purchaseExpenseCards.Add(Card(CellText(row, "Gosterici", "Digər xərc"), Amount(row), CellText(row, "Elave", "Digər xərc"), Color.FromArgb(234, 88, 12)))
            Next
            AddSection("Alış və digər xərclər", "Mobil hesabatdakı alış və xərc məlumatları bir yerdə.", Color.FromArgb(124, 58, 237), purchaseExpenseCards)

            Dim cashCards As New List(Of GunHesabatCardData) From {
                Card("Nağd kassa fərqi", summary.CashBalance, "Seçilən dövrün giriş-çıxış fərqi", Color.FromArgb(5, 150, 105)),
                Card("Kart kassa fərqi", summary.CardBalance, "Seçilən dövrün kart giriş-çıxış fərqi", Color.FromArgb(37, 99, 235))
            }
            ' Only cash rows whose label contains " - " are used. They are ranked by absolute
            ' amount so large negative differences are not pushed out by the limit of 8.
            For Each row In Rows(reportData, "Kassa").Where(Function(item) CellText(item, "Gosterici", "").Contains(" - ")).OrderByDescending(Function(item) Math.Abs(Amount(item))).Take(8)
                If Amount(row) = 0D Then Continue For
                cashCards.Add(Card(CellText(row, "Gosterici", "Kassa"), Amount(row), "Kassa üzrə dövr fərqi", Color.FromArgb(8, 145, 178)))
            Next
            AddSection("Kassa", "Nağd və kart üzrə seçilən dövrün fərqi.", Color.FromArgb(8, 145, 178), cashCards)

            Dim cariCards As New List(Of GunHesabatCardData) From {
                Card("Bizə borcludurlar", summary.ReceivableTotal, "Son tarixə açıq alacaq", Color.FromArgb(22, 163, 74)),
                Card("Biz borcluyuq", summary.PayableTotal, "Son tarixə açıq borc", Color.FromArgb(220, 38, 38)),
                Card(CariNetTitle(summary.NetCariBalance), summary.NetCariBalance, "Alacaqdan borc çıxıldıqdan sonra", ResultColor(summary.NetCariBalance))
            }
            AddIfNonZero(cariCards, Card("Carilərdən daxil olan", summary.PartnerIncome, "Seçilən dövrdə alınan ödəniş", Color.FromArgb(5, 150, 105)), summary.PartnerIncome)
            AddIfNonZero(cariCards, Card("Carilərə ödənən", summary.PartnerPayment, "Seçilən dövrdə edilən ödəniş", Color.FromArgb(234, 88, 12)), summary.PartnerPayment)
            ' Up to 6 partner rows, ranked by absolute amount. Each card is coloured by the sign
            ' of its own amount, through ResultColor.
            For Each row In Rows(reportData, "Partnyor detal").OrderByDescending(Function(item) Math.Abs(Amount(item))).Take(6)
                If Amount(row) = 0D Then Continue For
                cariCards.Add(Card(CellText(row, "Gosterici", "Cari hesab"), Amount(row), "Daxil olanla ödənənin fərqi", ResultColor(Amount(row))))
            Next
            AddSection("Cari vəziyyət", "Kim bizə borcludur, biz kimə borcluyuq və ödəniş fərqi.", Color.FromArgb(109, 40, 217), cariCards)
        Finally
            ' ResumeLayout(True) forces a layout pass. Reflow is then called directly, so card
            ' widths are applied even when the panel's size did not change and no Resize event
            ' fires.
            content.ResumeLayout(True)
            Reflow()
        End Try
    End Sub

    Private Sub AddSection(
        title As String,
        subtitle As String,
        accent As Color,
        cards As IList(Of GunHesabatCardData))

        ' A section with no cards is neither recorded nor shown, so optional sections disappear
        ' rather than render as empty boxes.
        If cards Is Nothing OrElse cards.Count = 0 Then Return
        ' The cards are copied into a new list, so later changes to the caller's list do not alter
        ' the recorded section.
        Dim section As New GunHesabatSectionData With {
            .Title = title,
            .Subtitle = subtitle,
            .Accent = accent,
            .Cards = New List(Of GunHesabatCardData)(cards)
        }
        ' Recording is guarded because Presentation is Nothing outside a successful bind.
        If currentPresentation IsNot Nothing Then
            currentPresentation.Sections.Add(section)
        End If
        Dim sectionControl As New GunHesabatDashboardSection(
            section.Title,
            section.Subtitle,
            section.Accent,
            section.Cards,
            CardHeight)
        ' The section is registered for reflow and added to the panel in the same order the report
        ' lists it, which is the order it appears on screen.
        responsiveSections.Add(sectionControl)
        content.Controls.Add(sectionControl)
    End Sub

    Private Sub Reflow()
        If content Is Nothing Then Return
        ' The width is floored at 700 so narrow windows scroll horizontally instead of squeezing
        ' cards. The 30 pixels leave room for the vertical scrollbar and padding. For example, a
        ' client width of 1300 gives 1270.
        Dim availableWidth As Integer = Math.Max(700, content.ClientSize.Width - 30)
        If statusCard IsNot Nothing Then
            statusCard.Width = availableWidth
        End If
        For Each section In responsiveSections
            section.ApplyAvailableWidth(availableWidth)
        Next
    End Sub

    ''' <summary>
    ''' Builds the header card as three columns: a 6-pixel accent strip, the text block at 68% of
    ''' the rest, and the notice at 32%. Its width is set later by Reflow.
    ''' </summary>
    Private Shared Function CreateStatusCard(model As GunHesabatDashboardPresentation) As Control
        Dim accent = Color.FromArgb(13, 99, 200)
        Dim cardPanel As New Panel With {
            .Height = CardHeight,
            .BackColor = Color.FromArgb(239, 246, 255),
            .Margin = New Padding(0, 0, 0, 12),
            .Padding = New Padding(0)
        }

        Dim cardLayout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 3,
            .RowCount = 1,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0),
            .Padding = New Padding(0)
        }
        cardLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 6))
        cardLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 68.0!))
        cardLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 32.0!))
        cardLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))

        Dim notice As New Label With {
            .Dock = DockStyle.Fill,
            .Text = model.MobileNotice,
            .ForeColor = Color.FromArgb(30, 64, 175),
            .BackColor = Color.FromArgb(219, 234, 254),
            .Font = New Font("Segoe UI", 10.0!, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleCenter,
            .Padding = New Padding(14, 4, 14, 4),
            .Margin = New Padding(12, 18, 18, 18)
        }

        Dim textPanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent,
            .Padding = New Padding(18, 12, 16, 10),
            .Margin = New Padding(0)
        }
        Dim periodLabel As New Label With {
            .Dock = DockStyle.Top,
            .Height = 22,
            .Text = model.PeriodText,
            .ForeColor = Color.FromArgb(71, 85, 105),
            .Font = New Font("Segoe UI", 9.5!, FontStyle.Bold)
        }
        Dim titleLabel As New Label With {
            .Dock = DockStyle.Top,
            .Height = 32,
            .Text = model.Title,
            .ForeColor = accent,
            .Font = New Font("Segoe UI", 16.0!, FontStyle.Bold)
        }
        Dim subtitleLabel As New Label With {
            .Dock = DockStyle.Fill,
            .Text = model.Subtitle,
            .ForeColor = Color.FromArgb(51, 65, 85),
            .Font = New Font("Segoe UI", 9.5!, FontStyle.Regular),
            .Padding = New Padding(0, 2, 0, 0),
            .AutoEllipsis = True
        }
        ' Docked children are laid out from the last one added, so the period label ends up at the
        ' top, the title under it, and the subtitle fills whatever height remains.
        textPanel.Controls.Add(subtitleLabel)
        textPanel.Controls.Add(titleLabel)
        textPanel.Controls.Add(periodLabel)

        cardLayout.Controls.Add(New Panel With {.Dock = DockStyle.Fill, .BackColor = accent, .Margin = New Padding(0)}, 0, 0)
        cardLayout.Controls.Add(textPanel, 1, 0)
        cardLayout.Controls.Add(notice, 2, 0)
        cardPanel.Controls.Add(cardLayout)
        Return cardPanel
    End Function

    ''' <summary>
    ''' The fixed 900-pixel width is never changed by Reflow, because an empty bind leaves no status
    ''' card and no sections to resize.
    ''' </summary>
    Private Shared Function CreateEmptyState() As Control
        Return New Label With {
            .Width = 900,
            .Height = 120,
            .Text = "Göstəriləcək gün hesabatı məlumatı tapılmadı.",
            .TextAlign = ContentAlignment.MiddleCenter,
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Font = New Font("Segoe UI", 13.0!, FontStyle.Bold)
        }
    End Function

    ''' <summary>
    ''' Selects the rows of the flat report table whose "Bolme" value matches the section name,
    ''' ignoring case. Missing data yields an empty sequence, so the loops in Bind simply add
    ''' nothing.
    ''' </summary>
    Private Shared Function Rows(reportData As GunHesabatReportData, sectionName As String) As IEnumerable(Of DataRow)
        If reportData Is Nothing OrElse reportData.Rows Is Nothing Then Return Enumerable.Empty(Of DataRow)()
        Return reportData.Rows.AsEnumerable().Where(Function(row) String.Equals(CellText(row, "Bolme", ""), sectionName, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' A missing "Mebleg" column or a DBNull cell counts as 0. Any other value goes through
    ''' Convert.ToDecimal, which throws if the value cannot be converted.
    ''' </summary>
    Private Shared Function Amount(row As DataRow) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains("Mebleg") OrElse row.IsNull("Mebleg") Then Return 0D
        Return Convert.ToDecimal(row("Mebleg"))
    End Function

    ''' <summary>
    ''' Text is trimmed, and a missing column, DBNull, or a blank value returns the fallback, so
    ''' cards never get an empty title.
    ''' </summary>
    Private Shared Function CellText(row As DataRow, columnName As String, fallback As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return fallback
        Dim value = Convert.ToString(row(columnName)).Trim()
        Return If(String.IsNullOrWhiteSpace(value), fallback, value)
    End Function

    Private Shared Sub AddIfNonZero(items As IList(Of GunHesabatCardData), item As GunHesabatCardData, value As Decimal)
        If value <> 0D Then items.Add(item)
    End Sub

    Private Shared Function Card(title As String, value As Decimal, note As String, accent As Color) As GunHesabatCardData
        Return TextCard(title, Money(value), note, accent)
    End Function

    Private Shared Function TextCard(title As String, value As String, note As String, accent As Color) As GunHesabatCardData
        Return New GunHesabatCardData() With {
            .Title = title,
            .Value = value,
            .Note = note,
            .Accent = accent
        }
    End Function

    ''' <summary>
    ''' Two decimals with the current culture's grouping, followed by the currency symbol; for
    ''' example, 1234.5 gives "1,234.50 ₼" in an English culture.
    ''' </summary>
    Private Shared Function Money(value As Decimal) As String
        Return value.ToString("n2") & " ₼"
    End Function

    ''' <summary>
    ''' Formats to three decimals, then strips trailing zeros and a dangling separator. For example,
    ''' 2.5 becomes "2.500", then "2.5", and 10 becomes "10.000", then "10." and finally "10".
    ''' </summary>
    Private Shared Function Quantity(value As Decimal) As String
        Return value.ToString("n3").TrimEnd("0"c).TrimEnd(","c, "."c)
    End Function

    ''' <summary>
    ''' Zero counts as a profit title; only a negative value switches to the loss wording.
    ''' </summary>
    Private Shared Function ResultTitle(value As Decimal) As String
        Return If(value < 0D, "Xərcdən sonra zərər", "Xərcdən sonra mənfəət")
    End Function

    Private Shared Function CariNetTitle(value As Decimal) As String
        If value > 0D Then Return "Bizim xeyrimizə fərq"
        If value < 0D Then Return "Bizim borc fərqimiz"
        Return "Net borc-alacaq"
    End Function

    ''' <summary>
    ''' Negative values are red, positive values green, and exactly zero is neutral grey.
    ''' </summary>
    Private Shared Function ResultColor(value As Decimal) As Color
        If value < 0D Then Return Color.FromArgb(220, 38, 38)
        If value > 0D Then Return Color.FromArgb(22, 163, 74)
        Return Color.FromArgb(100, 116, 139)
    End Function
End Class

Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Public Class StockMovementDetailPanel

    ''' <summary>
    ''' Raised when the close button is clicked; the panel does not hide itself, so the host must
    ''' act on it.
    ''' </summary>
    Public Event CloseRequested As EventHandler
    ''' <summary>
    ''' Raised from the link only while a product id is set.
    ''' </summary>
    Public Event OpenFullRequested As EventHandler

    ''' <summary>
    ''' One DataSet and one adapter are reused for every product; the movement table is cleared
    ''' before each load and on ClearProduct.
    ''' </summary>
    Private ReadOnly movementData As New Setmalrapor()
    Private ReadOnly movementAdapter As New SetmalraporTableAdapters.MalhereketliqaliqTableAdapter()
    ''' <summary>
    ''' Maps each card key to its value label. AddSummaryCard fills it and SetSummary reads it, so
    ''' the keys in ConfigureLayout and ApplySummary must match.
    ''' </summary>
    Private ReadOnly summaryLabels As New Dictionary(Of String, Label)
    Private currentProductId As String = String.Empty
    Private currentProductName As String = String.Empty
    Private currentBarcode As String = String.Empty
    Private currentSupplier As String = String.Empty
    ''' <summary>
    ''' Balance passed in by the caller. It is shown in the metadata line and used as FinalBalance
    ''' when the movement rows give none or loading fails.
    ''' </summary>
    Private currentBalance As Decimal

    ''' <summary>
    ''' All controls are built once here; later calls only change their text and values.
    ''' </summary>
    Public Sub New()
        DoubleBuffered = True
        BackColor = Color.FromArgb(247, 249, 252)
        ConfigureLayout()
    End Sub

    Public ReadOnly Property ProductId As String
        Get
            Return currentProductId
        End Get
    End Property

    Public ReadOnly Property SelectedProductName As String
        Get
            Return currentProductName
        End Get
    End Property

    Public ReadOnly Property ProductBalance As Decimal
        Get
            Return currentBalance
        End Get
    End Property

    ''' <summary>
    ''' Stores trimmed values, updates the header, then loads movements. A blank or whitespace id
    ''' instead resets everything through ClearProduct, which also replaces the title and metadata
    ''' just set. A non-numeric balance is stored as 0.
    ''' </summary>
    Public Sub ShowProduct(productId As Object, productName As Object, barcode As Object, balance As Object, supplier As Object)
        currentProductId = SafeText(productId)
        currentProductName = SafeText(productName)
        currentBarcode = SafeText(barcode)
        currentSupplier = SafeText(supplier)
        currentBalance = StockMovementSummaryCalculator.ReadDecimal(balance)

        titleLabel.Text = If(String.IsNullOrWhiteSpace(currentProductName), "Məhsul seçilməyib", currentProductName)
        metadataLabel.Text = BuildMetadata()

        If String.IsNullOrWhiteSpace(currentProductId) Then
            ClearProduct()
            Exit Sub
        End If

        LoadMovements()
    End Sub

    ''' <summary>
    ''' Returns the panel to its empty state, with every card, FinalBalance included, showing 0.
    ''' </summary>
    Public Sub ClearProduct()
        currentProductId = String.Empty
        currentProductName = String.Empty
        currentBarcode = String.Empty
        currentSupplier = String.Empty
        currentBalance = 0D
        titleLabel.Text = "Məhsul seçin"
        metadataLabel.Text = "Siyahıdan məhsula klikləyin"
        statusLabel.Text = String.Empty
        statusLabel.ToolTip = String.Empty
        movementData.Malhereketliqaliq.Clear()
        ApplySummary(New StockMovementSummary())
    End Sub

    ''' <summary>
    ''' Windows Forms lays out docked controls starting from the one added last, so each container
    ''' adds its Fill child first. The header is added after summaryHost so it claims the top strip,
    ''' and the link is added after the table so it claims the bottom.
    ''' </summary>
    Private Sub ConfigureLayout()
        Dim header As New PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 92,
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        header.Appearance.BackColor = Color.White
        header.Appearance.Options.UseBackColor = True

        titleLabel.Location = New Point(14, 10)
        titleLabel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        titleLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        titleLabel.Size = New Size(280, 28)
        titleLabel.Appearance.Font = New Font("Segoe UI", 13, FontStyle.Bold)
        titleLabel.Appearance.ForeColor = Color.FromArgb(24, 43, 77)
        titleLabel.Appearance.Options.UseFont = True
        titleLabel.Appearance.Options.UseForeColor = True
        titleLabel.Text = "Məhsul seçin"

        metadataLabel.Location = New Point(14, 40)
        metadataLabel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        metadataLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        metadataLabel.Size = New Size(390, 42)
        metadataLabel.Appearance.Font = New Font("Segoe UI", 9, FontStyle.Regular)
        metadataLabel.Appearance.ForeColor = Color.FromArgb(91, 107, 132)
        metadataLabel.Appearance.Options.UseFont = True
        metadataLabel.Appearance.Options.UseForeColor = True
        metadataLabel.Text = "Siyahıdan məhsula klikləyin"

        closeButton.Text = "×"
        closeButton.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        closeButton.Location = New Point(397, 10)
        closeButton.Size = New Size(30, 30)
        closeButton.Appearance.Font = New Font("Segoe UI", 14, FontStyle.Regular)
        closeButton.Appearance.ForeColor = Color.FromArgb(91, 107, 132)
        closeButton.Appearance.Options.UseFont = True
        closeButton.Appearance.Options.UseForeColor = True
        closeButton.ToolTip = "Paneli bağla"
        AddHandler closeButton.Click, AddressOf CloseButton_Click

        fullMovementLink.Text = "Bütün hərəkətlərə bax  →"
        fullMovementLink.Dock = DockStyle.Bottom
        fullMovementLink.Height = 28
        fullMovementLink.TextAlign = ContentAlignment.MiddleCenter
        fullMovementLink.Font = New Font("Segoe UI", 8.75F, FontStyle.Bold)
        fullMovementLink.LinkColor = Color.FromArgb(42, 104, 229)
        fullMovementLink.ActiveLinkColor = Color.FromArgb(29, 78, 216)
        fullMovementLink.VisitedLinkColor = Color.FromArgb(42, 104, 229)
        fullMovementLink.LinkBehavior = LinkBehavior.HoverUnderline
        fullMovementLink.BackColor = Color.Transparent
        fullMovementLink.TabStop = False
        AddHandler fullMovementLink.LinkClicked, AddressOf FullMovementLink_LinkClicked

        header.Controls.Add(titleLabel)
        header.Controls.Add(metadataLabel)
        header.Controls.Add(closeButton)
        AddHandler header.Resize, AddressOf Header_Resize
        ' Resize fires only on later size changes, so the header is laid out once by hand here.
        LayoutHeader(header)

        Dim summaryHost As New PanelControl With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(10, 0, 10, 4),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        }
        summaryHost.Appearance.BackColor = Color.FromArgb(247, 249, 252)
        summaryHost.Appearance.Options.UseBackColor = True

        Dim summaryTable As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 8,
            .BackColor = Color.Transparent,
            .Padding = New Padding(0)
        }
        summaryTable.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        ' Eight rows at 12.5 percent fill the full height, one row per summary card.
        For i As Integer = 1 To 8
            summaryTable.RowStyles.Add(New RowStyle(SizeType.Percent, 12.5F))
        Next

        ' Cards go in column 0 at rows 0 to 7, and each key here must be one that ApplySummary
        ' sets.
        AddSummaryCard(summaryTable, 0, 0, "purchased", "Alınıb", Color.FromArgb(245, 171, 53))
        AddSummaryCard(summaryTable, 0, 1, "purchaseReturned", "Alınan firmaya qaytarılıb", Color.FromArgb(218, 83, 44))
        AddSummaryCard(summaryTable, 0, 2, "sold", "Satılıb", Color.FromArgb(44, 185, 99))
        AddSummaryCard(summaryTable, 0, 3, "salesReturned", "Satışdan qaytarılıb", Color.FromArgb(42, 133, 214))
        AddSummaryCard(summaryTable, 0, 4, "adjustmentIn", "Qaiməsiz giriş", Color.FromArgb(0, 158, 111))
        AddSummaryCard(summaryTable, 0, 5, "adjustmentOut", "Qaiməsiz çıxış", Color.FromArgb(205, 72, 88))
        AddSummaryCard(summaryTable, 0, 6, "countAdjustment", "Sayım düzəlişi fərqi", Color.FromArgb(112, 124, 143))
        AddSummaryCard(summaryTable, 0, 7, "finalBalance", "Yekun qalıq", Color.FromArgb(47, 85, 83))

        summaryHost.Controls.Add(summaryTable)
        summaryHost.Controls.Add(fullMovementLink)

        Controls.Add(summaryHost)
        Controls.Add(header)
    End Sub

    Private Sub Header_Resize(sender As Object, e As EventArgs)
        LayoutHeader(DirectCast(sender, Control))
    End Sub

    Private Sub LayoutHeader(header As Control)
        ' For a header 440 pixels wide, the metadata width is 404, the close button left is 440 -
        ' 30 - 12 = 398 and the title width is 398 - 14 - 8 = 376. The Math.Max floors keep narrow
        ' panels from getting tiny or negative sizes.
        Dim availableWidth As Integer = Math.Max(120, header.ClientSize.Width - 36)
        closeButton.Left = Math.Max(18, header.ClientSize.Width - closeButton.Width - 12)
        titleLabel.Width = Math.Max(120, closeButton.Left - titleLabel.Left - 8)
        metadataLabel.Width = availableWidth
        statusLabel.Width = availableWidth
    End Sub

    ''' <summary>
    ''' Builds one card: a left accent strip, a right-docked value label of fixed width 64, and a
    ''' caption that fills the rest and ends in an ellipsis when too long.
    ''' </summary>
    Private Sub AddSummaryCard(table As TableLayoutPanel, column As Integer, row As Integer, key As String, caption As String, accentColor As Color)
        Dim card As New Panel With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 2, 0, 2),
            .BackColor = Color.White,
            .Padding = New Padding(10, 3, 10, 3)
        }

        Dim accent As New Panel With {
            .Dock = DockStyle.Left,
            .Width = 4,
            .BackColor = accentColor
        }

        Dim valueLabel As New Label With {
            .Dock = DockStyle.Right,
            .Width = 64,
            .Text = "0",
            .TextAlign = ContentAlignment.MiddleRight,
            .Font = New Font("Segoe UI", 11, FontStyle.Bold),
            .ForeColor = Color.FromArgb(24, 43, 77)
        }

        Dim captionLabel As New Label With {
            .Dock = DockStyle.Fill,
            .Text = caption,
            .AutoEllipsis = True,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 8.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(71, 85, 105)
        }

        card.Controls.Add(captionLabel)
        card.Controls.Add(valueLabel)
        ' The accent is added last so it docks first at the far left, then the value label docks
        ' at the right, leaving the middle to the caption.
        card.Controls.Add(accent)
        table.Controls.Add(card, column, row)
        ' This is an indexer assignment, so a repeated key replaces the earlier label and only the
        ' newest card would be updated.
        summaryLabels(key) = valueLabel
    End Sub

    ''' <summary>
    ''' Fetches the product's rows and turns them into card values. On any failure the cards show
    ''' zero totals with the caller's balance as FinalBalance, and the exception message goes to the
    ''' status tooltip.
    ''' </summary>
    Private Sub LoadMovements()
        statusLabel.Text = "Məlumatlar yüklənir..."
        statusLabel.ToolTip = String.Empty
        statusLabel.Appearance.ForeColor = Color.FromArgb(91, 107, 132)

        Try
            ' Cleared first so rows of the previously shown product never enter this summary.
            movementData.Malhereketliqaliq.Clear()
            movementAdapter.SetCommandTimeout(60)
            ' CInt throws on an id that is not numeric, which lands in the Catch branch.
            movementAdapter.Fill(movementData.Malhereketliqaliq, CInt(currentProductId))
            ' currentBalance is the fallback, so with no rows FinalBalance shows the caller's
            ' balance.
            ApplySummary(StockMovementSummaryCalculator.Calculate(movementData.Malhereketliqaliq.Rows, currentBalance))
            statusLabel.Text = "Xülasə yeniləndi"
            statusLabel.Appearance.ForeColor = Color.FromArgb(32, 143, 100)
        Catch ex As Exception
            movementData.Malhereketliqaliq.Clear()
            ApplySummary(New StockMovementSummary With {.FinalBalance = currentBalance})
            statusLabel.Text = "Hərəkətlər yüklənmədi"
            statusLabel.ToolTip = ex.Message
            statusLabel.Appearance.ForeColor = Color.FromArgb(210, 55, 65)
        End Try
    End Sub

    ''' <summary>
    ''' Pushes all eight totals to their cards through the shared keys.
    ''' </summary>
    Private Sub ApplySummary(summary As StockMovementSummary)
        SetSummary("purchased", summary.Purchased)
        SetSummary("purchaseReturned", summary.PurchaseReturned)
        SetSummary("sold", summary.Sold)
        SetSummary("salesReturned", summary.SalesReturned)
        SetSummary("adjustmentIn", summary.AdjustmentIn)
        SetSummary("adjustmentOut", summary.AdjustmentOut)
        SetSummary("countAdjustment", summary.CountAdjustment)
        SetSummary("finalBalance", summary.FinalBalance)
    End Sub

    Private Sub SetSummary(key As String, value As Decimal)
        Dim label As Label = Nothing
        ' An unknown key is ignored, so a card missing from the dictionary raises no error.
        If summaryLabels.TryGetValue(key, label) Then
            label.Text = StockMovementSummaryCalculator.FormatQuantity(value)
        End If
    End Sub

    ''' <summary>
    ''' Builds two lines, using "—" for a blank barcode or supplier. For example, a blank barcode,
    ''' balance 12.5 and supplier "A" give "Barkod: —   •   Cari qalıq: 12.5" and then "Son
    ''' tədarükçü: A".
    ''' </summary>
    Private Function BuildMetadata() As String
        Dim barcode As String = If(String.IsNullOrWhiteSpace(currentBarcode), "—", currentBarcode)
        Dim supplier As String = If(String.IsNullOrWhiteSpace(currentSupplier), "—", currentSupplier)
        Return "Barkod: " & barcode & "   •   Cari qalıq: " & StockMovementSummaryCalculator.FormatQuantity(currentBalance) &
               Environment.NewLine & "Son tədarükçü: " & supplier
    End Function

    ''' <summary>
    ''' Null and DBNull become an empty string; anything else is converted and trimmed, so
    ''' whitespace-only input ends up empty.
    ''' </summary>
    Private Function SafeText(value As Object) As String
        If value Is Nothing OrElse Convert.IsDBNull(value) Then Return String.Empty
        Return Convert.ToString(value).Trim()
    End Function

    Private Sub CloseButton_Click(sender As Object, e As EventArgs)
        RaiseEvent CloseRequested(Me, EventArgs.Empty)
    End Sub

    Private Sub FullMovementLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' No event is raised without a product, so handlers can rely on ProductId being non-blank.
        If String.IsNullOrWhiteSpace(currentProductId) Then Exit Sub
        RaiseEvent OpenFullRequested(Me, EventArgs.Empty)
    End Sub

End Class

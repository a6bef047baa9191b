Imports System.Globalization

''' <summary>
''' Data for one warning row. The caller fills the prices and labels, and the dialog only displays
''' them without checking that the sale price is actually lower.
''' </summary>
Public Class PriceBelowPurchaseWarningItem
    Public Property RowNumber As Integer
    Public Property ProductName As String
    Public Property Barcode As String
    Public Property PurchasePrice As Decimal
    Public Property SalePrice As Decimal
    ''' <summary>
    ''' Caption for this price in single-product mode only; blank falls back to a default label, and
    ''' the grid does not show it.
    ''' </summary>
    Public Property SaleLabel As String
    ''' <summary>
    ''' Purchase minus sale, positive when selling at a loss: purchase 12.50 and sale 10.00 give
    ''' 2.50, shown as 2.5000. A sale at or above purchase gives zero or a negative value.
    ''' </summary>
    Public ReadOnly Property Difference As Decimal
        Get
            Return PurchasePrice - SalePrice
        End Get
    End Property
End Class

''' <summary>
''' Modal confirmation form created only through Confirm or ConfirmSingleProduct. The constructor
''' builds the whole layout up front, either a grid view or a single-product card view, and the
''' caller gets True only when the continue button or Enter closes it.
''' </summary>
Public NotInheritable Class PriceBelowPurchaseWarningDialog
    Inherits Form

    ''' <summary>
    ''' Items are shown in caller order; single-product mode also takes the name and barcode from
    ''' the first entry.
    ''' </summary>
    Private ReadOnly _items As IReadOnlyList(Of PriceBelowPurchaseWarningItem)
    Private ReadOnly _contextName As String
    Private ReadOnly _continueText As String
    ''' <summary>
    ''' Chosen by the factory method and read once by BuildUi to pick the layout.
    ''' </summary>
    Private ReadOnly _singleProductMode As Boolean

    ''' <summary>
    ''' Blank context or button text is replaced by fixed defaults, so callers passing an empty
    ''' string still get captions. BuildUi runs last because it reads these fields.
    ''' </summary>
    Private Sub New(items As IReadOnlyList(Of PriceBelowPurchaseWarningItem), contextName As String, continueText As String, singleProductMode As Boolean)
        _items = items
        _contextName = If(String.IsNullOrWhiteSpace(contextName), "Əməliyyat", contextName)
        _continueText = If(String.IsNullOrWhiteSpace(continueText), "Davam et", continueText)
        _singleProductMode = singleProductMode
        BuildUi()
    End Sub

    Public Shared Function Confirm(owner As IWin32Window,
                                   items As IReadOnlyList(Of PriceBelowPurchaseWarningItem),
                                   Optional contextName As String = "Əməliyyat",
                                   Optional continueText As String = "Davam et və saxla") As Boolean
        ' A missing or empty list needs no confirmation and returns True, so callers can call this
        ' unconditionally before saving.
        If items Is Nothing OrElse items.Count = 0 Then Return True
        ' Using disposes the form after ShowDialog returns and its result has been read. Esc, the
        ' cancel button or the window's close box give a result other than OK, hence False.
        Using dlg As New PriceBelowPurchaseWarningDialog(items, contextName, continueText, singleProductMode:=False)
            Return dlg.ShowDialog(owner) = DialogResult.OK
        End Using
    End Function

    Public Shared Function ConfirmSingleProduct(owner As IWin32Window,
                                                items As IReadOnlyList(Of PriceBelowPurchaseWarningItem),
                                                Optional contextName As String = "Stok kartı",
                                                Optional continueText As String = "Davam et və saxla") As Boolean
        ' Same contract as Confirm but with the card layout. With several items, the card shows
        ' the first item's name and barcode, and every item adds its own price row.
        If items Is Nothing OrElse items.Count = 0 Then Return True
        Using dlg As New PriceBelowPurchaseWarningDialog(items, contextName, continueText, singleProductMode:=True)
            Return dlg.ShowDialog(owner) = DialogResult.OK
        End Using
    End Function

    ''' <summary>
    ''' Converts loosely typed values such as cell or database values. Nothing, DBNull, blank text
    ''' and unparseable text all become 0, so a real zero cannot be told apart from bad input.
    ''' </summary>
    Public Shared Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D

        Dim raw As String = Convert.ToString(value).Trim()
        If String.IsNullOrWhiteSpace(raw) Then Return 0D

        Dim parsed As Decimal
        ' Current culture is tried first without group separators, then invariant culture, then
        ' current culture with group separators, so a period is not taken as grouping before it
        ' can be read as a decimal point. For example, under a culture that rejects
        ' "12.5", the second attempt returns 12.5. NumberStyles.Any also accepts currency symbols,
        ' signs, parentheses and exponents.
        If Decimal.TryParse(raw, NumberStyles.Any And Not NumberStyles.AllowThousands, CultureInfo.CurrentCulture, parsed) Then
            Return parsed
        End If

        If Decimal.TryParse(raw, NumberStyles.Any, CultureInfo.InvariantCulture, parsed) Then
            Return parsed
        End If

        If Decimal.TryParse(raw, NumberStyles.Any, CultureInfo.CurrentCulture, parsed) Then
            Return parsed
        End If

        Return 0D
    End Function

    Private Sub BuildUi()
        ' Runs first because both layouts depend on its font, colors and disabled auto-scaling.
        ConfigureBaseForm()

        If _singleProductMode Then
            BuildSingleProductUi()
        Else
            BuildMultiProductUi()
        End If
    End Sub

    Private Sub ConfigureBaseForm()
        Me.Text = ""
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        ' With auto-scaling off, every pixel location and size in the layouts is used exactly as
        ' written.
        Me.AutoScaleMode = AutoScaleMode.None
        Me.BackColor = Color.FromArgb(248, 250, 252)
        Me.Font = New Font("Segoe UI", 9.0F, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Builds a top-docked band whose labels are inset by width - 56 and width - 60. For the
    ''' 780-wide form the title is 724 pixels wide, and for height 112 the subtitle is 112 - 66 = 46
    ''' pixels tall.
    ''' </summary>
    Private Function CreateHeader(titleText As String, subtitleText As String, width As Integer, height As Integer) As Panel
        Dim header As New Panel() With {
            .BackColor = Color.FromArgb(15, 23, 42),
            .Dock = DockStyle.Top,
            .Height = height
        }

        Dim title As New Label() With {
            .AutoSize = False,
            .BackColor = header.BackColor,
            .Font = New Font("Segoe UI", 16.5F, FontStyle.Bold),
            .ForeColor = Color.White,
            .Location = New Point(28, 22),
            .Size = New Size(width - 56, 36),
            .Text = titleText,
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim subtitle As New Label() With {
            .AutoSize = False,
            .BackColor = header.BackColor,
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(203, 213, 225),
            .Location = New Point(30, 62),
            .Size = New Size(width - 60, height - 66),
            .Text = subtitleText,
            .TextAlign = ContentAlignment.MiddleLeft
        }

        header.Controls.Add(title)
        header.Controls.Add(subtitle)
        Return header
    End Function

    ''' <summary>
    ''' A new strip on each call, docked to the top next to the header. The two together take 117
    ''' pixels (112 + 5), so the absolutely placed panels start below them at y 130 or 132.
    ''' </summary>
    Private Function CreateAccent() As Panel
        Return New Panel() With {
            .BackColor = Color.FromArgb(239, 68, 68),
            .Dock = DockStyle.Top,
            .Height = 5
        }
    End Function

    ''' <summary>
    ''' Layout for many items: a count summary, a read-only grid with one row per item, and the two
    ''' buttons at the bottom right.
    ''' </summary>
    Private Sub BuildMultiProductUi()
        Me.ClientSize = New Size(780, 500)

        Dim header As Panel = CreateHeader(
            "Satış qiyməti alışdan aşağıdır",
            _contextName & " içində bəzi məhsullar zərərlə satıla bilər. Davam etsəniz əməliyyat bu qiymətlərlə saxlanacaq.",
            Me.ClientSize.Width,
            112)

        Dim summaryPanel As New Panel() With {
            .BackColor = Color.White,
            .BorderStyle = BorderStyle.FixedSingle,
            .Location = New Point(24, 130),
            .Size = New Size(732, 58)
        }

        ' The count comes from the full item list, so it matches the number of grid rows.
        Dim summaryTitle As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(153, 27, 27),
            .Location = New Point(18, 10),
            .Size = New Size(690, 22),
            .Text = _items.Count.ToString() & " məhsulda satış qiyməti alış qiymətindən aşağıdır"
        }

        Dim summaryText As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(75, 85, 99),
            .Location = New Point(18, 31),
            .Size = New Size(690, 20),
            .Text = "Siyahını yoxlayın. Qiymətlər doğrudursa davam edə bilərsiniz."
        }

        summaryPanel.Controls.Add(summaryTitle)
        summaryPanel.Controls.Add(summaryText)

        ' Read-only, editable only by code and without added or deleted rows, so the grid only
        ' displays. Fill mode splits the width by FillWeight: the weights total 543, so the
        ' product column gets 190/543, about 35 percent.
        Dim grid As New DataGridView() With {
            .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False,
            .AllowUserToResizeRows = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill,
            .BackgroundColor = Color.White,
            .BorderStyle = BorderStyle.None,
            .ColumnHeadersHeight = 38,
            .EditMode = DataGridViewEditMode.EditProgrammatically,
            .EnableHeadersVisualStyles = False,
            .GridColor = Color.FromArgb(226, 232, 240),
            .Location = New Point(24, 204),
            .MultiSelect = False,
            .ReadOnly = True,
            .RowHeadersVisible = False,
            .RowTemplate = New DataGridViewRow() With {.Height = 32},
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .Size = New Size(732, 202)
        }

        grid.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(241, 245, 249)
        grid.ColumnHeadersDefaultCellStyle.ForeColor = Color.FromArgb(15, 23, 42)
        grid.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        grid.DefaultCellStyle.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        grid.DefaultCellStyle.ForeColor = Color.FromArgb(31, 41, 55)
        grid.DefaultCellStyle.SelectionBackColor = Color.FromArgb(219, 234, 254)
        grid.DefaultCellStyle.SelectionForeColor = Color.FromArgb(17, 24, 39)
        grid.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(248, 250, 252)

        grid.Columns.Add(New DataGridViewTextBoxColumn() With {.HeaderText = "Sətir", .FillWeight = 42.0F})
        grid.Columns.Add(New DataGridViewTextBoxColumn() With {.HeaderText = "Məhsul", .FillWeight = 190.0F})
        grid.Columns.Add(New DataGridViewTextBoxColumn() With {.HeaderText = "Barkod", .FillWeight = 95.0F})
        grid.Columns.Add(New DataGridViewTextBoxColumn() With {.HeaderText = "Alış", .FillWeight = 72.0F})
        grid.Columns.Add(New DataGridViewTextBoxColumn() With {.HeaderText = "Satış", .FillWeight = 72.0F})
        grid.Columns.Add(New DataGridViewTextBoxColumn() With {.HeaderText = "Zərər", .FillWeight = 72.0F})

        ' Amounts go in as preformatted text, so cells show four decimals with the current
        ' culture's separators.
        For Each item As PriceBelowPurchaseWarningItem In _items
            grid.Rows.Add(
                item.RowNumber.ToString(),
                item.ProductName,
                item.Barcode,
                FormatAmount(item.PurchasePrice),
                FormatAmount(item.SalePrice),
                FormatAmount(item.Difference))
        Next

        ' Buttons align with the grid's right edge: continue spans 578 to 756, which equals 24 +
        ' 732.
        Dim btnCancel As Button = CreateSecondaryButton("İmtina", New Point(438, 438), New Size(128, 38))
        Dim btnContinue As Button = CreatePrimaryButton(_continueText, New Point(578, 438), New Size(178, 38))
        WireDialogButtons(btnContinue, btnCancel)

        Me.Controls.Add(header)
        Me.Controls.Add(CreateAccent())
        Me.Controls.Add(summaryPanel)
        Me.Controls.Add(grid)
        Me.Controls.Add(btnCancel)
        Me.Controls.Add(btnContinue)
    End Sub

    ''' <summary>
    ''' Layout for one product: a card with the first item's name and barcode, then one price row
    ''' per item, then the buttons.
    ''' </summary>
    Private Sub BuildSingleProductUi()
        Me.ClientSize = New Size(620, 420)

        ' Index 0 relies on the factory methods having already returned for an empty list.
        Dim item As PriceBelowPurchaseWarningItem = _items(0)
        Dim header As Panel = CreateHeader(
            "Stok kartında qiymət xəbərdarlığı",
            "Bu məhsulun satış qiyməti alış qiymətindən aşağıdır. Davam etsəniz stok kartı bu qiymətlə saxlanacaq.",
            Me.ClientSize.Width,
            112)

        Dim productCard As New Panel() With {
            .BackColor = Color.White,
            .BorderStyle = BorderStyle.FixedSingle,
            .Location = New Point(24, 132),
            .Size = New Size(572, 74)
        }

        ' A blank name or barcode is replaced by placeholder text instead of leaving an empty
        ' line.
        Dim productName As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 12.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42),
            .Location = New Point(18, 12),
            .Size = New Size(530, 26),
            .Text = If(String.IsNullOrWhiteSpace(item.ProductName), "Məhsul", item.ProductName),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim productBarcode As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Location = New Point(18, 40),
            .Size = New Size(530, 22),
            .Text = If(String.IsNullOrWhiteSpace(item.Barcode), "Barkod qeyd olunmayıb", "Barkod: " & item.Barcode),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        productCard.Controls.Add(productName)
        productCard.Controls.Add(productBarcode)

        Dim pricesPanel As New Panel() With {
            .BackColor = Color.White,
            .BorderStyle = BorderStyle.FixedSingle,
            .AutoScroll = True,
            .Location = New Point(24, 222),
            .Size = New Size(572, 116)
        }

        ' Rows are 42 pixels high and step down by 48, leaving a 6-pixel gap: tops 12, 60, 108 and
        ' so on.
        Dim rowTop As Integer = 12
        For Each priceItem As PriceBelowPurchaseWarningItem In _items
            pricesPanel.Controls.Add(CreatePriceRow(priceItem, New Point(14, rowTop), New Size(542, 42)))
            rowTop += 48
        Next

        ' Continue ends at 416 + 180 = 596, the right edge of the panels above (24 + 572).
        Dim btnCancel As Button = CreateSecondaryButton("İmtina", New Point(282, 362), New Size(122, 38))
        Dim btnContinue As Button = CreatePrimaryButton(_continueText, New Point(416, 362), New Size(180, 38))
        WireDialogButtons(btnContinue, btnCancel)

        Me.Controls.Add(header)
        Me.Controls.Add(CreateAccent())
        Me.Controls.Add(productCard)
        Me.Controls.Add(pricesPanel)
        Me.Controls.Add(btnCancel)
        Me.Controls.Add(btnContinue)
    End Sub

    ''' <summary>
    ''' Lays out four labels in one strip: caption, purchase, sale and difference. The bold
    ''' difference label is right-aligned and ends at 406 + 122 = 528 inside the 542-wide row.
    ''' </summary>
    Private Function CreatePriceRow(item As PriceBelowPurchaseWarningItem, location As Point, size As Size) As Panel
        Dim row As New Panel() With {
            .BackColor = Color.FromArgb(248, 250, 252),
            .Location = location,
            .Size = size
        }

        Dim saleLabel As String = If(String.IsNullOrWhiteSpace(item.SaleLabel), "Satış qiyməti", item.SaleLabel)

        Dim lblName As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42),
            .Location = New Point(12, 9),
            .Size = New Size(140, 24),
            .Text = saleLabel,
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim lblPurchase As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(71, 85, 105),
            .Location = New Point(158, 9),
            .Size = New Size(116, 24),
            .Text = "Alış: " & FormatAmount(item.PurchasePrice),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim lblSale As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(71, 85, 105),
            .Location = New Point(282, 9),
            .Size = New Size(116, 24),
            .Text = "Satış: " & FormatAmount(item.SalePrice),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim lblLoss As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(185, 28, 28),
            .Location = New Point(406, 9),
            .Size = New Size(122, 24),
            .Text = "Fərq: " & FormatAmount(item.Difference),
            .TextAlign = ContentAlignment.MiddleRight
        }

        row.Controls.Add(lblName)
        row.Controls.Add(lblPurchase)
        row.Controls.Add(lblSale)
        row.Controls.Add(lblLoss)
        Return row
    End Function

    ''' <summary>
    ''' Filled flat button with the border width set to zero, used for the continue action.
    ''' </summary>
    Private Function CreatePrimaryButton(text As String, location As Point, size As Size) As Button
        Dim btn As New Button() With {
            .BackColor = Color.FromArgb(37, 99, 235),
            .FlatStyle = FlatStyle.Flat,
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
            .ForeColor = Color.White,
            .Location = location,
            .Size = size,
            .Text = text,
            .UseVisualStyleBackColor = False
        }
        btn.FlatAppearance.BorderSize = 0
        Return btn
    End Function

    ''' <summary>
    ''' Flat button with a light border, used for cancel.
    ''' </summary>
    Private Function CreateSecondaryButton(text As String, location As Point, size As Size) As Button
        Dim btn As New Button() With {
            .BackColor = Color.White,
            .FlatStyle = FlatStyle.Flat,
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(31, 41, 55),
            .Location = location,
            .Size = size,
            .Text = text,
            .UseVisualStyleBackColor = False
        }
        btn.FlatAppearance.BorderColor = Color.FromArgb(203, 213, 225)
        Return btn
    End Function

    ''' <summary>
    ''' The buttons carry no DialogResult of their own, so the click handlers set it. AcceptButton
    ''' and CancelButton route Enter and Esc to these same buttons.
    ''' </summary>
    Private Sub WireDialogButtons(continueButton As Button, cancelBtn As Button)
        AddHandler continueButton.Click, AddressOf OnContinueClick
        AddHandler cancelBtn.Click, AddressOf OnCancelClick

        Me.AcceptButton = continueButton
        Me.CancelButton = cancelBtn
    End Sub

    ''' <summary>
    ''' N4 gives group separators and exactly four decimals in the current culture, for example
    ''' 1234.5 becomes 1,234.5000 where a comma groups and a period marks decimals.
    ''' </summary>
    Private Shared Function FormatAmount(value As Decimal) As String
        Return value.ToString("N4")
    End Function

    Private Sub OnContinueClick(sender As Object, e As EventArgs)
        ' OK is the only result that makes Confirm and ConfirmSingleProduct return True.
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub OnCancelClick(sender As Object, e As EventArgs)
        ' Any result other than OK makes the factory methods return False.
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class

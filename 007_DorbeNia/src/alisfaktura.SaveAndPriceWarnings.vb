Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                If TextEdit1.Text = "" Then
                    e.SuppressKeyPress = True
                Else
                    ' Codes starting with "27" go to kgaxtaris and all other codes go to axtaris;
                    ' the length decides whether a price part must first be split off.
                    If TextEdit1.Text.StartsWith("27") Then

                        If TextEdit1.Text.Length = 7 Then
                            kgaxtaris()
                        ElseIf TextEdit1.Text.Length > 7 Then
                            ' Only the first seven characters are kept as the lookup code; the
                            ' last six carry the weight.
                            Dim barkodHissesi As String = Strings.Left(TextEdit1.EditValue, 7)
                            Dim qiymetHissesi As String = Strings.Right(TextEdit1.EditValue, 6)
                            ' The first five of the six weight digits get a comma at index 2,
                            ' because the six-character length minus 4 gives 2. For example,
                            ' "2700123001250" gives code "2700123", price part "001250" and value
                            ' "00,125"; the final digit is dropped.
                            Dim moneyValueWithComma As String = Strings.Left(qiymetHissesi, 5).Insert(qiymetHissesi.Length - 4, ",")

                            ' The box is rewritten to the short code before kgaxtaris runs, so the
                            ' lookup sees seven characters and the value already sits in
                            ' SpinEdit5.
                            TextEdit1.Text = barkodHissesi
                            SpinEdit5.EditValue = moneyValueWithComma
                            kgaxtaris()
                        ElseIf TextEdit1.Text.Length < 7 Then
                            kgaxtaris()
                        End If
                    Else
                        axtaris()
                    End If
                End If
            ElseIf e.KeyCode = Keys.Multiply Then
                If TextEdit1.EditValue = "" Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""

                ElseIf TextEdit1.EditValue = 0 Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""
                ElseIf CDbl(TextEdit1.Text) > 0 Then
                    e.SuppressKeyPress = True
                    SpinEdit5.Text = TextEdit1.EditValue
                    TextEdit1.EditValue = ""
                End If
            End If
            ' miqdarin azadilmasi ve artirilmasi
            If e.KeyCode = Keys.Add Or e.KeyCode = Keys.Oemplus Then
                ' With no lines the key is swallowed, so the plus or minus character never reaches
                ' the code box.
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    e.SuppressKeyPress = True
                    ' The focused row's "miqdar" is read as text and converted, and the plus key
                    ' adds exactly one whole unit.
                    Dim miqdarDeyeri As String = GridView1.GetFocusedRow()("miqdar")
                    GridView1.GetFocusedRow()("miqdar") = CDbl(miqdarDeyeri) + 1
                End If


            ElseIf e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.OemMinus Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    e.SuppressKeyPress = True
                    Dim miqdarDeyeri As String = GridView1.GetFocusedRow()("miqdar")

                    ' Minus only subtracts when the quantity is above 1, so 1 stays 1, 3 becomes 2
                    ' and 1.5 becomes 0.5.
                    If CDbl(miqdarDeyeri) > 1 Then
                        GridView1.GetFocusedRow()("miqdar") = CDbl(miqdarDeyeri) - 1
                    End If
                    e.Handled = True
                End If
            End If
            'Yuxari veya asagi oxlar
            If e.KeyCode = Keys.Up Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    ' After moving the focus, UpdateCurrentRow commits the row, so the arrow keys
                    ' move the grid selection while typing stays in the code box.
                    GridView1.MovePrev()
                    GridView1.UpdateCurrentRow()
                End If
            ElseIf e.KeyCode = Keys.Down Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    GridView1.MoveNext()
                    GridView1.UpdateCurrentRow()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The shared flag IsNewInvoice decides whether the purchase number in the Ayar settings row is raised by
    ''' one and written back; the flag is always cleared afterwards, so a second call within the
    ''' same save does nothing.
    ''' </summary>
    Public Sub nomre()

        Try
            If IsNewInvoice = True Then
                Me.AyarBindingSource.Current("alisno") += 1
                Me.AyarBindingSource.EndEdit()
                Me.AyarTableAdapter.Update(Me.Setalis.Ayar)
                IsNewInvoice = False
            Else
                IsNewInvoice = False
            End If


        Catch ex As Exception
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' The save path runs validation, the price-warning refresh with the editor committed,
    ''' persistence, button state and the reloads, in that order. It returns False on a failed check
    ''' or on an exception that reaches here, including one from nomre, sonid or qiymetsaxla.
    ''' </summary>
    Public Function saxla() As Boolean
        Dim result As Boolean = False

        Try
            If Not ValidateInvoiceForSave() Then
                Return False
            End If

            RefreshInvoicePriceWarningLabel(True)
            PersistInvoice()
            ApplySavedInvoiceState()
            RefreshAfterInvoiceSave()
            result = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            result = False
        End Try

        Return result
    End Function

    ''' <summary>
    ''' The checks run in a fixed order, and only the first missing item is reported before the save
    ''' stops.
    ''' </summary>
    Private Function ValidateInvoiceForSave() As Boolean
        If GridView1.RowCount = 0 Then
            MessageBox.Show("Boş faktura saxlanıla bilməz", "")
            Return False
        End If

        If IdambarSpinEdit.Text = "" Then
            MessageBox.Show("Ambar qeyd olunmuyub", "")
            Return False
        End If

        If IdcariSpinEdit.Text = "" Then
            MessageBox.Show("Cari hesab qeyd olunmuyub", "")
            Return False
        End If

        If Tarix1DateEdit.Text = "" Then
            MessageBox.Show("Tarix qeyd olunmuyub", "")
            Return False
        End If

        Return True
    End Function

    Private Sub PersistInvoice()
        ' The document number is raised before anything is written, so it advances even if a later
        ' update fails.
        nomre()

        ' Closing the editor and committing the row makes a half-typed cell part of what gets
        ' saved.
        GridView1.CloseEditor()
        GridView1.UpdateCurrentRow()

        QaimelerBindingSource.EndEdit()
        ' The header is written first so that its id is available; sonid then copies that id into
        ' every line.
        QaimelerTableAdapter.Update(Setalis.Qaimeler)
        sonid()
        ' qiymetsaxla copies the computed grid columns into the stored line fields, so it must run
        ' before the line update below.
        qiymetsaxla()

        MalhereketBindingSource.EndEdit()
        If _rowOrderController Is Nothing Then
            MalhereketTableAdapter.Update(Setalis.malhereket)
        Else
            ' When a row-order controller exists, it decides which line rows are written and in
            ' what order; otherwise the whole table is sent.
            MalhereketTableAdapter.Update(_rowOrderController.GetRowsForPersistence(Setalis.malhereket))
        End If
    End Sub

    Private Sub ApplySavedInvoiceState()
        SimpleButton3.Enabled = True
        SimpleButton4.Enabled = True
        SimpleButton5.Enabled = True
        ' Clearing IsNewInvoice here means nomre will not raise the number again until the flag is set once
        ' more.
        IsNewInvoice = False
    End Sub

    Private Sub RefreshAfterInvoiceSave()
        yukleme()
        ' The customer list is refilled before the balance text is built, so the label reads the
        ' balance after this invoice.
        Me.CarisiyahiTableAdapter.Fill(Me.Setalis.Carisiyahi)
        RefreshCustomerBalanceText()

        Esasform.Caricontrol1.yukle()
        Esasform.Stoklarcontrol1.Yukle(False, Nothing)
        qaliqgoster(Nothing)
    End Sub

    Private Sub RefreshCustomerBalanceText()
        ' A missing customer or id "0" leaves the label empty instead of showing a balance.
        If IdcariSpinEdit.EditValue Is Nothing OrElse Convert.ToString(IdcariSpinEdit.EditValue) = "0" Then
            LabelControl12.Text = ""
        Else
            LabelControl12.Text = "Qalıq Hesab  " & IdcariSpinEdit.GetColumnValue("qaliq")
        End If
    End Sub

    ''' <summary>
    ''' Passing True commits the cell being edited first, so a price typed but not yet confirmed is
    ''' included in the check. Any failure leaves the label as it was.
    ''' </summary>
    Private Sub RefreshInvoicePriceWarningLabel(Optional commitEditor As Boolean = False)
        Try
            EnsureInvoicePriceWarningLabel()

            If commitEditor Then
                GridView1.CloseEditor()
                GridView1.UpdateCurrentRow()
            End If

            Dim warnings As List(Of PriceBelowPurchaseWarningItem) = GetBelowPurchasePriceWarnings()

            If warnings.Count = 0 Then
                invoicePriceWarningLabel.Text = ""
                invoicePriceWarningLabel.Visible = False
                Return
            End If

            invoicePriceWarningLabel.Text = BuildInvoicePriceWarningText(warnings)
            ' Both warning labels share the same width helper, so they line up.
            invoicePriceWarningLabel.Width = GetInvoicePriceWarningWidth()
            invoicePriceWarningLabel.Visible = True
            invoicePriceWarningLabel.BringToFront()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RefreshInvoiceRowCountWarningLabel()
        Try
            EnsureInvoiceRowCountWarningLabel()

            Dim lineCount As Integer = GetInvoiceLineCount()
            ' A line count equal to InvoiceRecommendedMaxRows shows no warning; only a higher
            ' count does.
            If lineCount <= InvoiceRecommendedMaxRows Then
                invoiceRowCountWarningLabel.Text = ""
                invoiceRowCountWarningLabel.Visible = False
                Return
            End If

            invoiceRowCountWarningLabel.Text = "Diqqət: Fakturada " & lineCount.ToString("n0") &
                                               " sətir var. Məhsul sayı " & InvoiceRecommendedMaxRows.ToString("n0") &
                                               "-dən çoxdur, lütfən yeni faktura ilə davam edin."
            invoiceRowCountWarningLabel.Width = GetInvoicePriceWarningWidth()
            invoiceRowCountWarningLabel.Visible = True
            invoiceRowCountWarningLabel.BringToFront()
        Catch ex As Exception

        End Try
    End Sub

    Private Function GetInvoiceLineCount() As Integer
        ' Math.Max keeps the result at zero or above even if the view reports a negative count.
        Return Math.Max(0, GridView1.DataRowCount)
    End Function

    Private Function BuildInvoicePriceWarningText(warnings As List(Of PriceBelowPurchaseWarningItem)) As String
        If warnings Is Nothing OrElse warnings.Count = 0 Then
            Return ""
        End If

        ' A single warning gets a detailed sentence with both prices in "n2" format, while several
        ' are grouped by type.
        If warnings.Count = 1 Then
            Dim warning As PriceBelowPurchaseWarningItem = warnings(0)
            Dim productName As String = If(String.IsNullOrWhiteSpace(warning.ProductName), "Məhsul", warning.ProductName.Trim())
            If warning.SalePrice = warning.PurchasePrice Then
                Return "Diqqət: " & productName & " satış qiyməti alış qiyməti ilə eynidir (" &
                       warning.SalePrice.ToString("n2") & ")."
            End If

            Return "Diqqət: " & productName & " satış qiyməti alışdan aşağıdır (alış " &
                   warning.PurchasePrice.ToString("n2") & " / satış " &
                   warning.SalePrice.ToString("n2") & ")."
        End If

        Dim belowPurchaseItems As New List(Of PriceBelowPurchaseWarningItem)()
        Dim equalToPurchaseItems As New List(Of PriceBelowPurchaseWarningItem)()

        ' Rows are split into sale below purchase and sale equal to purchase; the below group is
        ' always listed first and the groups are joined with "; ".
        For Each warning As PriceBelowPurchaseWarningItem In warnings
            If warning.SalePrice = warning.PurchasePrice Then
                equalToPurchaseItems.Add(warning)
            Else
                belowPurchaseItems.Add(warning)
            End If
        Next

        Dim messageParts As New List(Of String)()
        If belowPurchaseItems.Count > 0 Then
            messageParts.Add(BuildInvoicePriceWarningGroupText(belowPurchaseItems, "satış qiyməti alışdan aşağıdır"))
        End If

        If equalToPurchaseItems.Count > 0 Then
            messageParts.Add(BuildInvoicePriceWarningGroupText(equalToPurchaseItems, "satış qiyməti alış qiyməti ilə eynidir"))
        End If

        Return "Diqqət: " & String.Join("; ", messageParts) & "."
    End Function

    Private Function BuildInvoicePriceWarningGroupText(items As List(Of PriceBelowPurchaseWarningItem), message As String) As String
        Dim itemNames As New List(Of String)()
        ' At most three names are listed; for 5 items the text names three and adds " və 2
        ' məhsul".
        Dim maxItemsToShow As Integer = Math.Min(3, items.Count)

        For i As Integer = 0 To maxItemsToShow - 1
            ' A row without a product name is identified by its one-based row number instead.
            Dim itemName As String = If(String.IsNullOrWhiteSpace(items(i).ProductName), "Sətir " & items(i).RowNumber.ToString(), items(i).ProductName.Trim())
            itemNames.Add(itemName)
        Next

        Dim extraText As String = If(items.Count > maxItemsToShow, " və " & (items.Count - maxItemsToShow).ToString() & " məhsul", "")
        Return items.Count.ToString() & " məhsulda " & message & ": " & String.Join(", ", itemNames) & extraText
    End Function

    Private Function GetBelowPurchasePriceWarnings() As List(Of PriceBelowPurchaseWarningItem)
        Dim warnings As New List(Of PriceBelowPurchaseWarningItem)()

        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim purchasePrice As Decimal = GetEffectivePurchasePrice(i)
            Dim salePrice As Decimal = ParseDecSafe(GridView1.GetRowCellValue(i, "satisqiymeti"))

            ' Rows without a positive purchase price are never flagged; otherwise a sale price
            ' equal to or below it warns. For example, purchase 10 with sale 10 or sale 0 warns,
            ' and sale 12 does not.
            If purchasePrice <= 0D OrElse salePrice > purchasePrice Then
                Continue For
            End If

            warnings.Add(New PriceBelowPurchaseWarningItem() With {
                .RowNumber = i + 1,
                .ProductName = Convert.ToString(GridView1.GetRowCellValue(i, "mehsulad")),
                .Barcode = Convert.ToString(GridView1.GetRowCellValue(i, "barkod")),
                .PurchasePrice = purchasePrice,
                .SalePrice = salePrice
            })
        Next

        Return warnings
    End Function

    ''' <summary>
    ''' The purchase price falls back in order: the GridColumn10 column object, then the field named
    ''' "GridColumn10", then "qiymet". A zero or empty value moves on to the next source, so 0 in
    ''' GridColumn10 with qiymet 4.5 gives 4.5.
    ''' </summary>
    Private Function GetEffectivePurchasePrice(rowHandle As Integer) As Decimal
        Dim purchasePrice As Decimal = ParseDecSafe(GridView1.GetRowCellValue(rowHandle, GridColumn10))
        If purchasePrice <= 0D Then
            purchasePrice = ParseDecSafe(GridView1.GetRowCellValue(rowHandle, "GridColumn10"))
        End If
        If purchasePrice <= 0D Then
            purchasePrice = ParseDecSafe(GridView1.GetRowCellValue(rowHandle, "qiymet"))
        End If

        Return purchasePrice
    End Function
    Sub yukleme() ' mal hərəkətləri yüklər control baxışında
        Try

            ' The current header id is passed on so that the purchases view reloads the lines of
            ' this invoice.
            Dim qaime As String = QaimelerBindingSource.Current("id")
            Esasform.Alislarcontrol1.yukle(qaime)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Header fields are copied into every line so that each saved line carries the invoice id,
    ''' customer, dates, user, warehouse and type. The header column "idqaimetip" feeds the line
    ''' column "idqaimetipi".
    ''' </summary>
    Sub sonid()
        Try
            GridView1.UpdateCurrentRow()
            Dim row = QaimelerBindingSource.Current

            ' BeginDataUpdate stops the grid from refreshing for each cell set, and the Finally
            ' block makes sure EndDataUpdate runs even when a row fails.
            GridView1.BeginDataUpdate()
            Try
                ' Every line row in the binding source, also rows the grid's filters hide.
                For Each drv As System.Data.DataRowView In MalhereketBindingSource.List
                    drv.Row("idqaime") = row("id")
                    drv.Row("idcari") = row("idcari")
                    drv.Row("tarix1") = row("tarix1")
                    drv.Row("tarix2") = row("tarix2")
                    drv.Row("saat") = row("saat")
                    drv.Row("idistifadeci") = row("idistifadeci")
                    drv.Row("idambar") = row("idambar")
                    drv.Row("idqaimetipi") = row("idqaimetip")
                Next
            Finally
                GridView1.EndDataUpdate()
            End Try
        Catch ex As Exception
            Throw
        End Try
    End Sub


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' An empty grid exits before the wait scope opens; the Using block closes the scope
            ' even if saxla throws.
            If GridView1.RowCount = 0 Then Exit Sub

            Using FormWaitScope.Show(Me, "Alış fakturası saxlanılır", SimpleButton2, SimpleButton1)
                saxla()
            End Using

        Catch ex As Exception

        End Try
    End Sub


    Sub qiymetsaxla()

        Try


            GridView1.CloseEditor()
            GridView1.UpdateCurrentRow()
            GridView1.BeginDataUpdate()

            Try
                ' For each line, the quantity goes to "giren", and the GridColumn10 value goes to
                ' both "girenqiymet" and "endrimsonracixanqiymet". The discount and VAT totals go
                ' to their stored amount fields.
                For i As Integer = 0 To GridView1.DataRowCount - 1
                    Dim miqdarr = Convert.ToString(GridView1.GetRowCellValue(i, colmiqdar))
                    Dim endirimm = Convert.ToString(GridView1.GetRowCellValue(i, "endirimtoplam"))
                    Dim edvlii = Convert.ToString(GridView1.GetRowCellValue(i, "edvtoplam"))
                    Dim initoplam = Convert.ToString(GridView1.GetRowCellValue(i, "GridColumn10"))
                    GridView1.SetRowCellValue(i, "giren", miqdarr)
                    GridView1.SetRowCellValue(i, "girenqiymet", initoplam)
                    GridView1.SetRowCellValue(i, "endirimmebleg", endirimm)
                    GridView1.SetRowCellValue(i, "edvmebleg", edvlii)


                    GridView1.SetRowCellValue(i, "endrimsonracixanqiymet", initoplam)
                Next
            Finally
                GridView1.EndDataUpdate()
            End Try
            ' The row is committed again and the data refreshed after the bulk update, so the
            ' summaries show the new values.
            GridView1.UpdateCurrentRow()
            GridView1.RefreshData()

        Catch ex As Exception
            Throw
        End Try


    End Sub
    ''' <summary>
    ''' The footer summary values are copied into the total editors, and the "Umumitoplam" sum feeds
    ''' both GorunenmeblegSpinEdit and SpinEdit4.
    ''' </summary>
    Sub hesabla()
        Try

            Dim toplama = GridView1.Columns("toplama").SummaryItem.SummaryValue.ToString()
            Dim tesdiq = GridView1.Columns("Umumitoplam").SummaryItem.SummaryValue.ToString()
            Dim giren = GridView1.Columns("GridColumn13").SummaryItem.SummaryValue.ToString()
            Dim edvlii = GridView1.Columns("edvtoplam").SummaryItem.SummaryValue.ToString()
            Dim baza = GridView1.Columns("GridColumn19").SummaryItem.SummaryValue.ToString()
            Dim hesabdaxil = GridView1.Columns("GridColumn20").SummaryItem.SummaryValue.ToString()

            SpinEdit1.EditValue = toplama
            SpinEdit2.EditValue = giren
            SpinEdit3.EditValue = edvlii
            GorunenmeblegSpinEdit.EditValue = tesdiq
            SpinEdit4.EditValue = tesdiq
            SpinEdit6.EditValue = baza
            SpinEdit7.EditValue = hesabdaxil
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridView1_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try


            ' Only data rows are numbered: handle 0 shows as 1, and group or new-item rows keep
            ' their default text.
            If e.RowHandle >= 0 Then
                e.Info.DisplayText = e.RowHandle + 1.ToString
            End If
        Catch ex As Exception
        End Try

    End Sub
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)

        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            ' The selection dialog is shown modally and disposed right after it closes.
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs)
        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
                Exit Sub
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()
                ' The focused line's "idmal" opens the product card; the code box is cleared and
                ' refocused in both branches.
                Dim ID = GridView1.GetFocusedRow()("idmal")
                OpenProductCard(ID)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Try

            ' hesabla runs each time a cell is styled, so the totals follow the grid on every
            ' repaint.
            hesabla()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class

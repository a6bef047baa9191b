Imports System.IO
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors.Filtering.Templates
Imports OfficeOpenXml
Imports OfficeOpenXml.Style

Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the row-total dialog modally and disposes it once it closes. Any exception is
    ''' swallowed, so a failure never reaches the menu click.
    ''' </summary>
    Private Sub SətirToplamDəyişdirENDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SətirToplamDəyişdirENDToolStripMenuItem.Click
        Try
            alistoplamdeyis.ShowDialog()
            alistoplamdeyis.Dispose()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Every click on the grid calls qaliqgoster with Nothing. Errors are swallowed because this
    ''' runs on each click.
    ''' </summary>
    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Try
            qaliqgoster(Nothing)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the row-dependent labels in step with the grid whenever rows are added, removed or
    ''' filtered.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Try

            ' Əgər sətir yoxdursa, mətn təmizlənir
            If GridView1.RowCount = 0 Then
                LabelControl13.Text = ""
            End If
            ' The warning labels are refreshed on every row-count change, not only when the count
            ' is zero, because adding or removing a line can change which warnings apply.
            RefreshInvoicePriceWarningLabel(False)
            RefreshInvoiceRowCountWarningLabel()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' GridColumn7 is an unbound column. On read it computes the row total from the four stored
    ''' fields. On write it works the total backwards into a new qiymet, so the user can type a
    ''' total in place of a price.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        If e.Column IsNot GridColumn7 Then
            Return
        End If

        ' Translates the grid's list-source index through MalhereketBindingSource. An index
        ' outside 0 to Count-1 yields Nothing and the event is left unhandled.
        Dim row As DataRowView = GetInvoiceRowView(e.ListSourceRowIndex)
        If row Is Nothing Then
            Return
        End If

        ' Every operand goes through ParseDecSafe, so a null, DBNull, blank or unparsable field
        ' counts as 0 rather than throwing inside the grid's data pipeline.
        If e.IsGetData Then
            e.Value = PurchaseInvoiceRowTotalCalculator.CalculateRowTotal(
                ParseDecSafe(row("miqdar")),
                ParseDecSafe(row("qiymet")),
                ParseDecSafe(row("endirimfaiz")),
                ParseDecSafe(row("edv")))
        ElseIf e.IsSetData AndAlso Not _isApplyingRowTotal Then
            ' The write is silent because GridView1_ValidatingEditor has already rejected totals
            ' the calculator cannot convert. The guard skips writes that come from
            ' ApplyRowTotalToRow's own qiymet assignment.
            ApplyRowTotalToRow(row, ParseDecSafe(e.Value), showValidationMessage:=False)
        End If
    End Sub

    ''' <summary>
    ''' Runs before the unbound set-data path. It uses the same calculator to reject an impossible
    ''' total while the editor is still open, so the user sees ErrorText on the cell instead of a
    ''' value that quietly fails to apply.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn IsNot GridColumn7 Then
            Return
        End If

        Dim row As DataRowView = TryCast(GridView1.GetFocusedRow(), DataRowView)
        If row Is Nothing Then
            Return
        End If

        Dim newPurchasePrice As Decimal
        Dim validationMessage As String = String.Empty
        ' Only the success flag matters here; newPurchasePrice is thrown away, and
        ' ApplyRowTotalToRow recomputes it when the value is committed.
        If Not PurchaseInvoiceRowTotalCalculator.TryCalculatePurchasePrice(
            ParseDecSafe(e.Value),
            ParseDecSafe(row("miqdar")),
            ParseDecSafe(row("endirimfaiz")),
            ParseDecSafe(row("edv")),
            newPurchasePrice,
            validationMessage) Then
            e.Valid = False
            e.ErrorText = validationMessage
        End If
    End Sub

    ''' <summary>
    ''' Public entry point that applies a given total to the focused row. It returns False when no
    ''' row is focused or the calculator rejects the total, and it shows a message only when
    ''' showValidationMessage is True.
    ''' </summary>
    Public Function TryApplyFocusedRowTotal(rowTotal As Decimal, Optional showValidationMessage As Boolean = True) As Boolean
        ' Commits any in-progress cell edit first, so the miqdar, endirimfaiz and edv values read
        ' below include what the user just typed.
        GridView1.PostEditor()

        Dim row As DataRowView = TryCast(GridView1.GetFocusedRow(), DataRowView)
        If row Is Nothing Then
            If showValidationMessage Then
                MessageBox.Show("Yekun toplamı dəyişmək üçün əvvəlcə məhsul sətrini seçin.", "")
            End If
            Return False
        End If

        Return ApplyRowTotalToRow(row, rowTotal, showValidationMessage)
    End Function

    ''' <summary>
    ''' Shared core for both the dialog path and the grid's unbound-column path. It computes the
    ''' purchase price that yields rowTotal, stores it in qiymet and schedules a refresh. On
    ''' rejection nothing is written and the return value is False.
    ''' </summary>
    Private Function ApplyRowTotalToRow(rowView As DataRowView, rowTotal As Decimal, showValidationMessage As Boolean) As Boolean
        Dim newPurchasePrice As Decimal
        Dim validationMessage As String = String.Empty
        If Not PurchaseInvoiceRowTotalCalculator.TryCalculatePurchasePrice(
            rowTotal,
            ParseDecSafe(rowView("miqdar")),
            ParseDecSafe(rowView("endirimfaiz")),
            ParseDecSafe(rowView("edv")),
            newPurchasePrice,
            validationMessage) Then
            If showValidationMessage Then
                MessageBox.Show(validationMessage, "")
            End If
            Return False
        End If

        ' The flag must be set before the write, because assigning qiymet can make the grid
        ' re-request GridColumn7's data synchronously.
        _isApplyingRowTotal = True
        Try
            rowView("qiymet") = newPurchasePrice
        Finally
            _isApplyingRowTotal = False
        End Try

        ' The grid refresh is deferred rather than done here, because this method can run inside a
        ' grid event where refreshing data at once would re-enter the view.
        QueueRowTotalRefresh()
        Return True
    End Function

    ''' <summary>
    ''' Returns Nothing for negative or past-the-end indexes and for items that are not DataRowView,
    ''' so callers only need one null check.
    ''' </summary>
    Private Function GetInvoiceRowView(listSourceRowIndex As Integer) As DataRowView
        If listSourceRowIndex < 0 OrElse listSourceRowIndex >= MalhereketBindingSource.Count Then
            Return Nothing
        End If

        Return TryCast(MalhereketBindingSource(listSourceRowIndex), DataRowView)
    End Function

    ''' <summary>
    ''' Posts one refresh to the message loop. For example, three rows changed in one pass produce a
    ''' single post: the first call sets the pending flag and the next two return early. The flag is
    ''' cleared as the posted action starts, so calls made after that point queue again.
    ''' </summary>
    Private Sub QueueRowTotalRefresh()
        ' BeginInvoke needs a window handle, so nothing is queued before the handle exists or
        ' after disposal.
        If _rowTotalRefreshPending OrElse Not IsHandleCreated OrElse IsDisposed Then
            Return
        End If

        _rowTotalRefreshPending = True
        BeginInvoke(New Action(Sub()
                                   _rowTotalRefreshPending = False
                                   ' The form can be closed between posting and running, so
                                   ' disposal is checked again inside the callback.
                                   If IsDisposed Then
                                       Return
                                   End If

                                   Try
                                       ' Order matters. RefreshData re-reads the unbound totals,
                                       ' UpdateSummary recomputes the footer from them, and
                                       ' hesabla and the warning label then run on the updated
                                       ' figures. Errors are swallowed so a failed refresh cannot
                                       ' crash the message loop.
                                       GridView1.RefreshData()
                                       GridView1.UpdateSummary()
                                       hesabla()
                                       RefreshInvoicePriceWarningLabel(False)
                                   Catch
                                   End Try
                               End Sub))
    End Sub

    ''' <summary>
    ''' Runs after a value is committed; only columns that affect price warnings trigger a refresh.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If ShouldRefreshInvoicePriceWarning(e.Column) Then
            RefreshInvoicePriceWarningLabel(False)
        End If
    End Sub

    ''' <summary>
    ''' CellValueChanging fires while the editor still holds the new value uncommitted. The work is
    ''' deferred with BeginInvoke, then PostEditor pushes the typed value into the row, so the
    ''' warning follows each keystroke instead of waiting for the cell to lose focus.
    ''' </summary>
    Private Sub GridView1_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        If Not ShouldRefreshInvoicePriceWarning(e.Column) Then
            Return
        End If

        BeginInvoke(New Action(Sub()
                                   Try
                                       GridView1.PostEditor()
                                       RefreshInvoicePriceWarningLabel(False)
                                   Catch
                                   End Try
                               End Sub))
    End Sub

    ''' <summary>
    ''' Any failure here, such as labels not yet created, is swallowed so resizing never throws.
    ''' </summary>
    Private Sub PanelControl4_SizeChanged(sender As Object, e As EventArgs) Handles PanelControl4.SizeChanged
        Try
            Dim warningWidth = GetInvoicePriceWarningWidth()
            invoicePriceWarningLabel.Width = warningWidth
            invoiceRowCountWarningLabel.Width = warningWidth
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A Nothing column is treated as "refresh". Columns match first by reference and then by
    ''' FieldName, ignoring case; for example, a column whose FieldName is "QIYMET" returns True
    ''' even if it is not colqiymet.
    ''' </summary>
    Private Function ShouldRefreshInvoicePriceWarning(column As DevExpress.XtraGrid.Columns.GridColumn) As Boolean
        If column Is Nothing Then
            Return True
        End If

        If column Is GridColumn4 OrElse column Is colqiymet OrElse column Is GridColumn10 Then
            Return True
        End If

        Dim fieldName = If(column.FieldName, "")
        Return String.Equals(fieldName, "satisqiymeti", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(fieldName, "qiymet", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(fieldName, "GridColumn10", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Loads the report tables for the current QaimelerBindingSource row's id. Each line in
    ''' rapormalhereket is then expanded into one row per unit before the report dialog is shown.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs)
        Dim id As String = QaimelerBindingSource.Current("id")

        aliscapetme.RaporqaimeTableAdapter.FillBy(aliscapetme.Set_alisrapor.Raporqaime, id)
        aliscapetme.RapormalhereketTableAdapter.FillBy(aliscapetme.Set_alisrapor.rapormalhereket, id)

        Dim table = aliscapetme.Set_alisrapor.Raporqaime

        ' Mövcud DataTable-a əsasən yeni DataTable yaradın
        Dim newTable As DataTable = New DataTable()
        SutunlariOlustur(newTable)


        Dim row2 As DataRow
        Dim indexs As Integer
        ' Takes a snapshot of rapormalhereket into newTable. The loop below can then insert into
        ' rapormalhereket while iterating a collection that does not change.
        For indexs = 0 To aliscapetme.Set_alisrapor.rapormalhereket.Rows.Count - 1

            row2 = aliscapetme.Set_alisrapor.rapormalhereket.Rows(indexs)
            Dim qiymet As Double = Double.Parse(row2("miqdar"))
            Dim newRow As DataRow = newTable.NewRow()
            ' Copying ItemArray requires newTable to hold at least as many columns as
            ' rapormalhereket, in a compatible order.
            newRow.ItemArray = TryCast(row2.ItemArray.Clone(), Object()) ' Sətirləri kopyalayın
            newTable.Rows.Add(newRow)
        Next


        ' Each copy takes the negative of Cashier as its id, so the id is distinct. For example,
        ' the first copy's id is -501, which no loaded id has.
        Dim Cashier As Integer = 500
        Dim index As Integer = 0
        ' index tracks the insert position in rapormalhereket. For row 0 with miqdar 3, index
        ' becomes 1, the inner loop runs for k = 0 and 1, and copies are inserted at positions 1
        ' and 2, leaving index at 3, where the next original row now sits. A miqdar of 1 adds no
        ' copies. A miqdar of 2.5 gives qiymet 1.5, so the loop runs only for k = 0 and adds one
        ' copy.
        For i As Integer = 0 To newTable.Rows.Count - 1
            Dim row As DataRow = newTable.Rows(i)

            index = index + 1

            ' Double.Parse uses the current culture and throws on a blank or non-numeric miqdar;
            ' this method has no handler around it.
            Dim qiymet As Double = Double.Parse(row("miqdar")) - 1

            For k As Double = 0 To qiymet - 1

                Cashier = Cashier + 1
                Dim newRow As DataRow = aliscapetme.Set_alisrapor.rapormalhereket.NewRow()
                newRow.ItemArray = TryCast(row.ItemArray.Clone(), Object()) ' Sətirləri kopyalayın

                newRow("id") = -Cashier
                aliscapetme.Set_alisrapor.rapormalhereket.Rows.InsertAt(newRow, index)
                index += 1


            Next

        Next


        ' The dialog is disposed right after closing, so the table data is not kept on it.
        aliscapetme.ShowDialog()
        aliscapetme.Dispose()

    End Sub
    ''' <summary>
    ''' Opens the audit log for the focused line's idmal and mehsulad; nothing happens when the grid
    ''' is empty.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Try
            If GridView1.RowCount = 0 Then
            Else
                StokAuditLogForm.ShowForProduct(GridView1.GetFocusedRow()("idmal"), GridView1.GetFocusedRow()("mehsulad"), Me)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Prepares malhereketler for the focused line and shows it modally. The qaliq shown comes from
    ''' MehsulaxtarBindingSource.Current, not from the grid row.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Try
            If GridView1.RowCount = 0 Then
            Else
                GridView1.GetFocusedRow()

                malhereketler.idmal = GridView1.GetFocusedRow()("idmal")
                malhereketler.LabelControl4.Text = GridView1.GetFocusedRow()("mehsulad")

                ' filtir is called after idmal is set and before qaliqSpinEdit2 is filled, so it
                ' runs with the chosen product already in place.
                malhereketler.filtir()
                malhereketler.qaliqSpinEdit2.EditValue = MehsulaxtarBindingSource.Current("qaliq")

                malhereketler.ShowDialog()
                malhereketler.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saving is skipped for an empty grid. The Using block passes both buttons to FormWaitScope
    ''' and disposes the scope even if saxla throws. The form closes only when saxla returns True.
    ''' </summary>
    Private Sub SimpleButton1_Click_2(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            If GridView1.RowCount = 0 Then
            Else

                Using FormWaitScope.Show(Me, "Alış fakturası saxlanılır", SimpleButton2, SimpleButton1)
                    If saxla() Then
                        ConfirmOnClose = False
                        Close()


                    End If

                End Using
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the visible grid and the header and total editors to a new .xlsx file chosen by the
    ''' user. Any exception is reported in a message box.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            Dim now As DateTime = DateTime.Now
            ' The timestamp uses dashes and dots instead of slashes and colons, which are not
            ' allowed in Windows file names.
            Dim formattedDateTime As String = now.ToString("dd-MM-yyyy-saat-HH.mm.ss")
            ' Falls back to "Musteri" when no account is selected, so the proposed name never
            ' starts with an empty part.
            Dim customerName = If(String.IsNullOrEmpty(IdcariSpinEdit.Text), "Musteri", IdcariSpinEdit.Text)
            Dim proposedFileName As String = $"{customerName} Alış Qaimesi-{formattedDateTime}.xlsx"
            Dim saveFileDialog As New SaveFileDialog With {
        .Filter = "Excel Files|*.xlsx",
        .Title = "Excelə Köçür",
        .FileName = proposedFileName,
        .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
    }

            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                Dim folderPath As String = saveFileDialog.FileName

                ' Opening an existing file with FileShare.None fails with IOException if another
                ' process holds it open. Export then stops before anything is deleted. Otherwise
                ' the file is deleted, so EPPlus creates a fresh workbook instead of loading the
                ' old one.
                If File.Exists(folderPath) Then
                    Try
                        Using fs As New FileStream(folderPath, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
                            ' If the file is successfully opened for writing, it means it's not in use.
                        End Using
                    Catch ioEx As IOException
                        MessageBox.Show("Excel faylınız açıqdır, xahiş onu bağlayın.")
                        Return
                    End Try

                    File.Delete(folderPath)
                End If

                Using pck As New ExcelPackage(New FileInfo(folderPath))
                    Dim ws As ExcelWorksheet = pck.Workbook.Worksheets.Add("Qaime")

                    ws.Cells("A1").Value = "ALIŞ QAİMƏSİ"
                    ws.Cells("A1").Style.Font.Bold = True
                    ws.Cells("A1").Style.Font.Size = 16
                    ws.Cells("A1").Style.HorizontalAlignment = ExcelHorizontalAlignment.Left

                    ' Layout: row 1 holds the title, rows 2 to 4 the account, number and date, row
                    ' 5 the section title, row 6 the column headings, and data starts at row 7.
                    Dim headerStartRow As Integer = 2
                    ws.Cells(headerStartRow, 1).Value = "Cari Hesab:"
                    ws.Cells(headerStartRow, 2).Value = IdcariSpinEdit.Text
                    ws.Cells(headerStartRow + 1, 1).Value = "Qaime №:"
                    ws.Cells(headerStartRow + 1, 2).Value = ButtonEdit1.Text
                    ws.Cells(headerStartRow + 2, 1).Value = "Tarix:"
                    ws.Cells(headerStartRow + 2, 2).Value = Tarix1DateEdit.Text

                    With ws.Cells(headerStartRow, 1, headerStartRow + 2, 2)
                        .Style.Font.Bold = True
                        .Style.Font.Size = 12
                        .Style.Fill.PatternType = ExcelFillStyle.Solid
                        .Style.Fill.BackgroundColor.SetColor(Color.LightBlue)
                    End With

                    Dim productDetailsRow As Integer = headerStartRow + 3
                    ws.Cells(productDetailsRow, 1).Value = "MƏHSUL DETALLARI"
                    ws.Cells(productDetailsRow, 1).Style.Font.Bold = True
                    ws.Cells(productDetailsRow, 1).Style.Font.Size = 12

                    Dim tableStartRow As Integer = productDetailsRow + 1
                    Dim tableRowCount As Integer = GridView1.RowCount
                    ' Only visible columns are exported, in their on-screen order. Hidden columns
                    ' never reach the sheet.
                    Dim columnCount As Integer = GridView1.VisibleColumns.Count
                    Dim productNameColumnIndex As Integer = -1
                    Dim quantityColumnIndex As Integer = -1
                    Dim uniqueProductNames As New HashSet(Of String)
                    Dim totalQuantity As Decimal = 0D

                    Dim columnIndex As Integer = 1
                    ' Maps each visible-column position to its 1-based sheet column; with this
                    ' loop the mapping is always position + 1.
                    Dim visibleColumnIndexes As New Dictionary(Of Integer, Integer)
                    For visibleColumnPosition As Integer = 0 To columnCount - 1
                        Dim gridColumn As DevExpress.XtraGrid.Columns.GridColumn = GridView1.VisibleColumns(visibleColumnPosition)
                        ws.Cells(tableStartRow, columnIndex).Value = gridColumn.Caption
                        ws.Cells(tableStartRow, columnIndex).Style.Font.Bold = True
                        ws.Cells(tableStartRow, columnIndex).Style.Fill.PatternType = ExcelFillStyle.Solid
                        ws.Cells(tableStartRow, columnIndex).Style.Fill.BackgroundColor.SetColor(Color.LightGray)

                        ' Captions must match exactly after trimming. If a caption changes, its
                        ' index stays -1 and the matching count line is left out.
                        If gridColumn.Caption.Trim() = "Məhsul Adı" Then
                            productNameColumnIndex = columnIndex
                        End If

                        If gridColumn.Caption.Trim() = "Miqdar" Then
                            quantityColumnIndex = columnIndex
                        End If

                        visibleColumnIndexes.Add(visibleColumnPosition, columnIndex)
                        columnIndex += 1
                    Next

                    For gridRowIndex As Integer = 0 To tableRowCount - 1
                        For visibleColumnPosition As Integer = 0 To columnCount - 1
                            Dim gridColumn As DevExpress.XtraGrid.Columns.GridColumn = GridView1.VisibleColumns(visibleColumnPosition)
                            Dim rowIdx = visibleColumnIndexes(visibleColumnPosition)
                            Dim currentCell As ExcelRange = ws.Cells(gridRowIndex + tableStartRow + 1, rowIdx)
                            ' Display text is written, so cells hold formatted strings rather than
                            ' numbers, exactly as shown in the grid.
                            Dim cellValue As String = GridView1.GetRowCellDisplayText(gridRowIndex, gridColumn)
                            currentCell.Value = cellValue

                            ' Shades the 2nd, 4th and later even data rows to give striped rows.
                            If (gridRowIndex + 1) Mod 2 = 0 Then
                                currentCell.Style.Fill.PatternType = ExcelFillStyle.Solid
                                currentCell.Style.Fill.BackgroundColor.SetColor(Color.FromArgb(230, 243, 255))
                            End If

                            If rowIdx = productNameColumnIndex AndAlso Not String.IsNullOrEmpty(cellValue) Then
                                uniqueProductNames.Add(cellValue)
                            End If

                            If rowIdx = quantityColumnIndex Then
                                Dim quantityValue As Decimal
                                ' Parses the display text in the current culture. Cells whose text
                                ' does not parse add nothing to totalQuantity.
                                If Decimal.TryParse(cellValue, quantityValue) Then
                                    totalQuantity += quantityValue
                                End If
                            End If
                        Next
                    Next

                    Dim lastColumnIndex As Integer = columnIndex - 1

                    ' Auto filter for exporting table
                    ws.Cells(tableStartRow, 1, tableStartRow + tableRowCount, lastColumnIndex).AutoFilter = True
                    ' Freezes everything above row 7, so the column headings stay visible while
                    ' scrolling.
                    ws.View.FreezePanes(tableStartRow + 1, 1)

                    ' With 4 data rows, data spans rows 7 to 10 and the summary goes on row 11.
                    ' The label sits one column left of the last column, so this layout needs at
                    ' least two visible columns.
                    Dim summaryStartRow As Integer = tableStartRow + tableRowCount + 1
                    ws.Cells(summaryStartRow, lastColumnIndex - 1).Value = "CƏMİ:"
                    ' The total shown is the summary text of the last visible grid column.
                    ws.Cells(summaryStartRow, lastColumnIndex).Value = GridView1.VisibleColumns(columnCount - 1).SummaryText
                    With ws.Cells(summaryStartRow, lastColumnIndex - 1, summaryStartRow, lastColumnIndex)
                        .Style.Font.Bold = True
                        .Style.Font.Size = 14
                        .Style.Fill.PatternType = ExcelFillStyle.Solid
                        .Style.Fill.BackgroundColor.SetColor(Color.LightGreen)
                    End With

                    ' Skips one row after the summary; uniqueProductCountRow below uses that row.
                    Dim additionalInfoRow As Integer = summaryStartRow + 2
                    ws.Cells(additionalInfoRow, lastColumnIndex - 1).Value = "Məbləğ:"
                    ws.Cells(additionalInfoRow, lastColumnIndex).Value = SpinEdit1.Text
                    ws.Cells(additionalInfoRow + 1, lastColumnIndex - 1).Value = "ƏDV:"
                    ws.Cells(additionalInfoRow + 1, lastColumnIndex).Value = SpinEdit3.Text
                    ws.Cells(additionalInfoRow + 2, lastColumnIndex - 1).Value = "Endirim Faiz:"
                    ws.Cells(additionalInfoRow + 2, lastColumnIndex).Value = SpinEdit2.Text

                    ' Yekun cəmi qalın və böyük yazısı ilə vurğulamaq
                    ws.Cells(additionalInfoRow + 4, lastColumnIndex - 1).Value = "Yekun:"
                    ws.Cells(additionalInfoRow + 4, lastColumnIndex).Value = SpinEdit4.Text
                    With ws.Cells(additionalInfoRow + 4, lastColumnIndex - 1, additionalInfoRow + 4, lastColumnIndex)
                        .Style.Font.Bold = True
                        .Style.Font.Size = 14
                        .Style.Fill.PatternType = ExcelFillStyle.Solid
                        .Style.Fill.BackgroundColor.SetColor(Color.Yellow) ' Rəng əlavə edin və ya istədiyiniz kimi dəyişin
                    End With

                    Dim uniqueProductCountRow As Integer = tableStartRow + tableRowCount + 2
                    If productNameColumnIndex > 0 Then
                        ws.Cells(uniqueProductCountRow, productNameColumnIndex).Value = "Çeşid sayı: " & uniqueProductNames.Count.ToString()
                        ws.Cells(uniqueProductCountRow, productNameColumnIndex).Style.Font.Bold = True
                    End If

                    If quantityColumnIndex > 0 Then
                        ws.Cells(uniqueProductCountRow, quantityColumnIndex).Value = "Toplam say: " & totalQuantity.ToString()
                        ws.Cells(uniqueProductCountRow, quantityColumnIndex).Style.Font.Bold = True
                    End If

                    ' The footer starts three rows below the Yekun row; each of its rows is merged
                    ' across the full table width, with text wrapping.
                    Dim footerStartRow As Integer = additionalInfoRow + 7
                    ws.Cells(footerStartRow, 1).Value = "Təhvil verdi: _____________      Təhvil aldı: _____________"
                    ws.Cells(footerStartRow + 2, 1).Value = "QEYDLƏR:"
                    ws.Cells(footerStartRow + 3, 1).Value = "Qeydlərinizi bura yaza bilərsiniz."

                    For r As Integer = footerStartRow To footerStartRow + 3
                        ws.Cells(r, 1, r, lastColumnIndex).Merge = True
                    Next
                    ws.Cells(footerStartRow, 1, footerStartRow + 3, lastColumnIndex).Style.WrapText = True
                    ws.Cells(footerStartRow, 1).Style.VerticalAlignment = ExcelVerticalAlignment.Top

                    ' Borders cover the heading row and the data rows only, not the summary or
                    ' total rows.
                    With ws.Cells(tableStartRow, 1, tableStartRow + tableRowCount, lastColumnIndex)
                        .Style.Border.Top.Style = ExcelBorderStyle.Thin
                        .Style.Border.Left.Style = ExcelBorderStyle.Thin
                        .Style.Border.Right.Style = ExcelBorderStyle.Thin
                        .Style.Border.Bottom.Style = ExcelBorderStyle.Thin
                    End With

                    ' Prints on A4 portrait scaled to one page wide. FitToHeight 0 lets the sheet
                    ' run onto as many pages as needed vertically.
                    ws.PrinterSettings.PaperSize = OfficeOpenXml.ePaperSize.A4
                    ws.PrinterSettings.Orientation = OfficeOpenXml.eOrientation.Portrait
                    ws.PrinterSettings.FitToPage = True
                    ws.PrinterSettings.FitToWidth = 1
                    ws.PrinterSettings.FitToHeight = 0

                    ' AutoFit runs after every value is written, so widths account for all
                    ' content, including the summary rows.
                    ws.Cells.AutoFitColumns()

                    pck.Save()
                End Using

                ' The file is opened with the shell's default program only when the dialog returns
                ' Yes.
                Dim result As DialogResult = CustomMessageBox.Show("Excel faylı yaradıldı " & folderPath & vbNewLine & "Siyahını açmaq istəyirsiniz?")
                If result = DialogResult.Yes Then
                    Process.Start(folderPath)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Converts a cell value to Decimal without throwing. Nothing, DBNull or whitespace gives 0.
    ''' The value is tried in the current culture, then in the invariant culture, then falls back to
    ''' 0. NumberStyles.Any also accepts signs, group separators, currency symbols and exponents, so
    ''' "  12 " gives 12 and "abc" gives 0.
    ''' </summary>
    Private Function ParseDecSafe(val As Object) As Decimal
        If val Is Nothing OrElse val Is DBNull.Value Then
            Return 0D
        End If

        Dim s As String = val.ToString().Trim()
        If String.IsNullOrWhiteSpace(s) Then
            Return 0D
        End If

        Dim result As Decimal
        If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, result) Then
            Return result
        End If

        If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, result) Then
            Return result
        End If

        Return 0D
    End Function




End Class

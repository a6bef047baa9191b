Imports SelviRo.PermissionCatalog
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports OfficeOpenXml
Imports System.IO
Imports OfficeOpenXml.Style
Imports System.Drawing


Partial Public Class yenisatisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    Private satisXetaBasVerdi As Boolean

    ''' <summary>
    ''' Copies the values under the keys "endirimmeblegi", "edvtoplam" and "GridColumn15" into
    ''' "endirimmebleg", "edvmebleg" and "endrimsonracixanqiymet" on every data row. This lets those
    ''' three fields carry the discount, VAT and final price that the grid currently shows.
    ''' satissaxla calls it before the line table is written, so the copied values are the ones
    ''' saved to the database.
    ''' </summary>
    Public Sub qiymetsaxla()
        Try
            ' BeginUpdate suspends repainting while every row is written; EndUpdate below resumes
            ' it once after the loop instead of once per cell.
            GridView1.BeginUpdate()
            Try
            ' Row handles 0 to DataRowCount - 1 cover only data rows, so a new-item row still
            ' being typed is skipped.
            For rowIndex As Integer = 0 To GridView1.DataRowCount - 1
                Dim endirimmeblegee As Object = GridView1.GetRowCellValue(rowIndex, "endirimmeblegi")

                Dim edvtoplamm As Object = GridView1.GetRowCellValue(rowIndex, "edvtoplam")
                Dim gridColumn15ss As Object = GridView1.GetRowCellValue(rowIndex, "GridColumn15")
                GridView1.SetRowCellValue(rowIndex, "endirimmebleg", endirimmeblegee)

                GridView1.SetRowCellValue(rowIndex, "edvmebleg", edvtoplamm)
                GridView1.SetRowCellValue(rowIndex, "endrimsonracixanqiymet", gridColumn15ss)
            Next

            Finally
                GridView1.EndUpdate()
            End Try
            ' RefreshData makes the grid reread the source, so the copied values appear in place
            ' of the ones shown before the loop.
            GridView1.RefreshData()
        Catch ex As Exception
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the item lines through FillBy2, keyed by the id of the invoice that
    ''' QaimelerBindingSource currently points at. After a save this swaps the in-grid rows for the
    ''' rows as they were stored. If there is no current invoice, the lookup throws and the error is
    ''' shown in a message box.
    ''' </summary>
    Public Sub qaimeyukle()
        Try
            Dim maxid As Integer = 0
            maxid = QaimelerBindingSource.Current("id")

            PerakendemalhereketTableAdapter.FillBy2(Me.Setperakende.Perakendemalhereket, maxid)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Advances the "satisno" counter on the current settings row by one and writes it back through
    ''' AyarTableAdapter, but only when IsNewInvoice is True. For example, with a stored value of 41 the next
    ''' save stores 42. An error here stops the save.
    ''' </summary>
    Public Sub nomre()
        Try
            If IsNewInvoice = True Then
                AyarBindingSource.Current("satisno") = AyarBindingSource.Current("satisno") + 1
                ' EndEdit commits the pending change to the DataRow first, because the table
                ' adapter writes only committed changes.
                AyarBindingSource.EndEdit()
                AyarTableAdapter.Update(Me.Setperakende.Ayar)

                IsNewInvoice = False
            Else
                IsNewInvoice = False
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Saves the whole sale in a fixed order. It advances the number, writes the invoice header and
    ''' then calls sonid. It then copies the computed line values and writes the item lines, reloads
    ''' those lines and refreshes the customer balance and the lists on the main form. Any exception
    ''' stops the chain at the failing step, leaving the steps before it already saved.
    ''' </summary>
    Public Sub satissaxla()
        satisXetaBasVerdi = False
        Try
            nomre()
            ' The header is written before the lines, so the lines are saved after their invoice
            ' row.
            QaimelerBindingSource.EndEdit()
            QaimelerTableAdapter.Update(Me.Setperakende.Qaimeler)


            sonid()
            ' This must come before the lines' EndEdit and Update, or the discount, VAT and
            ' final-price fields would be saved with their old values.
            qiymetsaxla()
            PerakendemalhereketBindingSource.EndEdit()
            PerakendemalhereketTableAdapter.Update(Me.Setperakende.Perakendemalhereket)

            qaimeyukle()

            ' Cleared again here in case the flag was set while the save was running.
            IsNewInvoice = False


            ' Refills the customer table so the lookup's "qaliq" column shows the balance after
            ' this sale, before it is read into the label on the next line.
            Me.CarisiyahiTableAdapter.Fill(Me.Setperakende1.Carisiyahi)
            LabelControl12.Text = "Qalıq Hesab  " & idcarispinedit.GetColumnValue("qaliq")
            yukleme()
            txtqeyd.Text = ""
            SimpleButton3.Enabled = True
            ' The Excel and print buttons are enabled only after a save has finished, so both work
            ' from an invoice that already exists in the database.
            btnprinter.Enabled = True
        Catch ex As Exception
            satisXetaBasVerdi = True
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns 0 for an empty or null string, and also for text that Convert.ToDecimal cannot parse
    ''' under the current culture. For example, "abc" gives 0 because the exception is caught,
    ''' instead of raising an error.
    ''' </summary>
    Private Function ConvertDecimal(value As String) As Decimal
        Try
            If String.IsNullOrEmpty(value) Then Return 0.00D
            Return Convert.ToDecimal(value)
        Catch ex As Exception
            Return 0.00D
        End Try
    End Function

    ''' <summary>
    ''' Saves but keeps the window open. An invoice with no lines, or with no customer text in the
    ''' lookup, is refused with a warning before satissaxla runs.
    ''' </summary>
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        Try
            If GridView1.DataRowCount = 0 Then
                XtraMessageBox.Show("Qaime boş saxlanıla bilməz", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If


            ' Only the lookup's displayed text is checked; whitespace-only text counts as empty
            ' after Trim.
            Dim carihesab As String = Convert.ToString(Me.idcarispinedit.Text).Trim()
            If String.IsNullOrEmpty(carihesab) Then
                XtraMessageBox.Show("Cari hesab seçilməyib", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            satissaxla()

        Catch ex As Exception
            XtraMessageBox.Show(ex.StackTrace & "    XƏTA", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Refreshes the sales, customer and stock controls on the main form. It also moves the sales
    ''' list to the invoice that was just saved, found by its id rendered as text.
    ''' </summary>
    Public Sub yukleme()
        Try


            Dim kodu As String = QaimelerBindingSource.Current("id").ToString()


            Esasform.Satiscontrol1.yukle()
            ' Find searches the reloaded source for the matching "id" value, so this must run
            ' after yukle has refilled it.
            Esasform.Satiscontrol1.SatissiyahiBindingSource.Position = Esasform.Satiscontrol1.SatissiyahiBindingSource.Find("id", kodu)

            Esasform.Caricontrol1.yukle()

            ' False is passed to Yukle as its only argument.
            Esasform.Stoklarcontrol1.Yukle(False)


        Catch ex As Exception

            MessageBox.Show("Hata: " & ex.Message, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Opens the discount dialog only when the grid has at least one row. It uses the form's
    ''' default instance, and because that instance is disposed afterwards, each click builds a
    ''' fresh dialog.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            If GridView1.RowCount = 0 Then Return

            endirimalis.ShowDialog()
            endirimalis.Dispose()


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the VAT dialog on its default instance and disposes it after it closes, so the next
    ''' opening starts from a new instance.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            edvalis.ShowDialog()
            edvalis.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the customer-selection dialog; any error raised while it opens or closes is swallowed.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            carilersecim.ShowDialog()
            carilersecim.Dispose()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' hesabla runs on every cell-style request, so totals are recalculated many times on each
    ''' repaint. Its errors are swallowed here, because a message box raised during painting would
    ''' fire once per cell.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Try

            hesabla()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Totals are recalculated when a new line is started, when a row edit is committed (the next
    ''' handler) and on repaint.
    ''' </summary>
    Private Sub GridView1_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView1.InitNewRow
        Try
            hesabla()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Try
            hesabla()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected lines from the grid and returns focus to TextEdit1, cleared for the
    ''' next entry. An empty grid only resets the field.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemButtonEdit1.Click
        Try

            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                GridView1.DeleteSelectedRows()

                TextEdit1.Text = ""
                TextEdit1.Focus()
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same checks and save as btnsave_Click, then closes the window. Close is reached
    ''' only if satissaxla returns; satissaxla catches its own errors, so the window stays open
    ''' after a save that failed partway.
    ''' </summary>
    Private Sub btnsave_close_Click(sender As Object, e As EventArgs) Handles btnsave_close.Click
        Try

            If GridView1.DataRowCount = 0 Then
                XtraMessageBox.Show("Qaime boş saxlanıla bilməz", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If


            Dim carihesab As String = Convert.ToString(Me.idcarispinedit.Text).Trim()
            If String.IsNullOrEmpty(carihesab) Then
                XtraMessageBox.Show("Cari hesab seçilməyib", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            satissaxla()
            If satisXetaBasVerdi Then Exit Sub

            Me.Close()

        Catch ex As Exception
            XtraMessageBox.Show(ex.StackTrace & "    XƏTA", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the three report tables of the satiscapetme form and then shows it. The invoice header
    ''' and lines are keyed by the current invoice id, and the customer table by the lookup's
    ''' selected value. A lookup with no value throws on ToString and is reported in a message box.
    ''' </summary>
    Private Sub btnprinter_Click(sender As Object, e As EventArgs) Handles btnprinter.Click
        Try

            Dim qaimeId As String = QaimelerBindingSource.Current("id")
            Dim cariId As String = Me.idcarispinedit.EditValue.ToString()


            ' Header and lines are filled with the same id, so the printed lines always belong to
            ' the printed header.
            satiscapetme.RaporqaimeTableAdapter.FillBy(satiscapetme.Set_satisrapor.Raporqaime, qaimeId)
            satiscapetme.RapormalhereketTableAdapter.FillBy(satiscapetme.Set_satisrapor.Rapormalhereket, qaimeId)
            satiscapetme.CarisiyahiTableAdapter.Fill(satiscapetme.Set_satisrapor.Carisiyahi, cariId)

            satiscapetme.ShowDialog()
            satiscapetme.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the balance from the lookup's "qaliq" column for the newly chosen customer.
    ''' </summary>
    Private Sub idcarispinedit_EditValueChanged(sender As Object, e As EventArgs) Handles idcarispinedit.EditValueChanged
        Try

            LabelControl12.Text = "Qalıq Hesab  " & idcarispinedit.GetColumnValue("qaliq")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the invoice to an .xlsx file laid out as rows: a title in row 1, customer, invoice
    ''' number and date in rows 2 to 4, a section title in row 5 and column headers in row 6. The
    ''' item rows start at row 7. Below them come a total row, a finance block, counts of distinct
    ''' products and total quantity, and a merged signature and notes area.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            Dim currentDateTime As DateTime = DateTime.Now
            ' The time uses dots instead of colons because a colon is not allowed in a Windows
            ' file name.
            Dim formattedDate As String = currentDateTime.ToString("dd-MM-yyyy-saat-HH.mm.ss")

            ' Mövcud müştəri adı yoxla, boşdursa "Musteri" istifadə et
            Dim customerName As String = If(String.IsNullOrEmpty(idcarispinedit.Text), "Musteri", idcarispinedit.Text)

            ' Fayl adı formatlanır
            Dim fileName As String = $"{customerName} Satis Qaimesi-{formattedDate}.xlsx"

            ' Suggests the file name built above in the Desktop folder and offers only .xlsx
            ' files.
            Dim sfd As New SaveFileDialog() With {
                .Filter = "Excel Files|*.xlsx",
                .Title = "Excelə Köçür",
                .FileName = fileName,
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            }

            If sfd.ShowDialog() = DialogResult.OK Then
                Dim path As String = sfd.FileName

                ' Əgər fayl artıq mövcuddursa, üzərinə yazmağa çalış
                If File.Exists(path) Then
                    ' Opening the file with FileShare.None throws an IOException while another
                    ' program holds it open, so the export stops with a message instead of failing
                    ' later on File.Delete.
                    Try
                        ' Faylı açıs və bağla
                        Using fs As New FileStream(path, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
                            ' Fayl açıqdırsa, xəta atacaq
                        End Using
                    Catch ex As IOException
                        MessageBox.Show("Excel faylınız açıqdır, xahiş onu bağlayın.")
                        Return
                    End Try
                    ' Faylı silin
                    File.Delete(path)
                End If

                ' Excel faylını yarat
                Using workbook As New ExcelPackage(New IO.FileInfo(path))
                    ' The workbook starts empty because any old file was deleted, so adding the
                    ' "Qaime" sheet cannot collide with an existing sheet.
                    Dim worksheet As ExcelWorksheet = workbook.Workbook.Worksheets.Add("Qaime")

                    ' ===== 1. BAŞLIQ HİSSƏSİ =====
                    ' Ana başlıq (şirkət və ya qaimə adı)
                    worksheet.Cells("A1").Value = "SATIŞ QAİMƏSİ"
                    ' Row 1 holds the title. The customer, invoice number and date blocks below it
                    ' fill rows 2 to 4 of columns A and B.
                    worksheet.Cells("A1").Style.Font.Bold = True
                    worksheet.Cells("A1").Style.Font.Size = 16
                    worksheet.Cells("A1").Style.HorizontalAlignment = ExcelHorizontalAlignment.Left

                    ' Qaimə başlıq məlumatları
                    Dim headerRow As Integer = 2
                    worksheet.Cells(headerRow, 1).Value = "Cari Hesab:"
                    worksheet.Cells(headerRow, 2).Value = idcarispinedit.Text

                    worksheet.Cells(headerRow + 1, 1).Value = "Qaime №:"
                    worksheet.Cells(headerRow + 1, 2).Value = txtqaime.Text

                    worksheet.Cells(headerRow + 2, 1).Value = "Tarix:"
                    worksheet.Cells(headerRow + 2, 2).Value = DateEdit1.Text

                    ' Başlıq məlumatlarını kalın et
                    Dim headerInfoRange = worksheet.Cells(headerRow, 1, headerRow + 2, 2)
                    headerInfoRange.Style.Font.Bold = True
                    headerInfoRange.Style.Font.Size = 12
                    headerInfoRange.Style.Fill.PatternType = ExcelFillStyle.Solid
                    ' Only the label-and-value block in A2:B4 gets the blue fill.
                    headerInfoRange.Style.Fill.BackgroundColor.SetColor(Color.LightBlue)

                    ' ===== 2. MƏHSUL SİYAHISI =====
                    Dim productsTitleRow As Integer = headerRow + 3
                    worksheet.Cells(productsTitleRow, 1).Value = "MƏHSUL DETALLARI"
                    worksheet.Cells(productsTitleRow, 1).Style.Font.Bold = True
                    worksheet.Cells(productsTitleRow, 1).Style.Font.Size = 12

                    ' Cədvəl başlığı sıra indeksi
                    Dim tableHeaderRow As Integer = productsTitleRow + 1
                    ' The loops below use RowCount, so a sheet row is written for every grid row.
                    Dim rowCount As Integer = GridView1.RowCount
                    Dim colCount As Integer = GridView1.VisibleColumns.Count ' Yalnız görsənən sütunlar

                    ' Lazımi sütun indekslərini tap
                    Dim productNameColIndex As Integer = -1 ' Məhsul adı sütun indeksi
                    Dim quantityColIndex As Integer = -1    ' Miqdar sütun indeksi

                    ' Məhsulların çeşid sayını hesablamaq üçün
                    Dim uniqueProducts As New HashSet(Of String)
                    Dim totalQuantity As Decimal = 0

                    ' Görünən sütunlar üçün indeksləri təyin et
                    Dim currentColIndex As Integer = 1
                    ' Maps each exported grid column to a gap-free sheet column. For example, if
                    ' the visible columns are X, GridColumn34 and Y, then X goes to sheet column 1
                    ' and Y to column 2.
                    Dim visibleColumnIndices As New Dictionary(Of Integer, Integer)
                    Dim lastExportedColumn As GridColumn = Nothing

                    ' Sütun başlıqlarını sənəddə yaz və lazımi sütunları tap
                    For colIndex As Integer = 0 To colCount - 1
                        Dim column As GridColumn = GridView1.VisibleColumns(colIndex)
                        ' GridColumn34 is left out of the header and, by the same check, out of
                        ' the data rows.
                        If column.Name = "GridColumn34" Then Continue For

                        worksheet.Cells(tableHeaderRow, currentColIndex).Value = column.Caption

                        ' Başlıq sətrini formatla
                        worksheet.Cells(tableHeaderRow, currentColIndex).Style.Font.Bold = True
                        worksheet.Cells(tableHeaderRow, currentColIndex).Style.Fill.PatternType = ExcelFillStyle.Solid
                        worksheet.Cells(tableHeaderRow, currentColIndex).Style.Fill.BackgroundColor.SetColor(Color.LightGray)

                        ' Lazımi sütunlar tapılır
                        If column.Caption.Trim() = "Məhsul Adı" Then
                            productNameColIndex = currentColIndex
                        End If

                        If column.Caption.Trim() = "Miqdar" Then
                            quantityColIndex = currentColIndex
                        End If

                        ' The key is the grid's visible-column index, so the data loop can find
                        ' the sheet column for the same grid column.
                        visibleColumnIndices.Add(colIndex, currentColIndex)
                        lastExportedColumn = column
                        currentColIndex += 1
                    Next

                    ' Sətir məlumatlarını yaz
                    For rowIndex As Integer = 0 To rowCount - 1
                        For colIndex As Integer = 0 To colCount - 1
                            Dim column As GridColumn = GridView1.VisibleColumns(colIndex)
                            If column.Name = "GridColumn34" Then Continue For

                            ' The sheet column comes from the map instead of colIndex + 1, so the
                            ' columns stay packed after the skipped column.
                            Dim excelColIndex As Integer = visibleColumnIndices(colIndex)
                            ' Data starts one row under the headers. For example, with headers in
                            ' row 6, grid row 0 goes to sheet row 7.
                            Dim cell As ExcelRange = worksheet.Cells(rowIndex + tableHeaderRow + 1, excelColIndex)
                            ' Display text is exported, so cells hold formatted strings rather
                            ' than numbers.
                            Dim value As String = GridView1.GetRowCellDisplayText(rowIndex, column)

                            cell.Value = value

                            ' Növbəli sətirlərə rəng ver
                            If (rowIndex + 1) Mod 2 = 0 Then
                                cell.Style.Fill.PatternType = ExcelFillStyle.Solid
                                cell.Style.Fill.BackgroundColor.SetColor(Color.FromArgb(230, 243, 255))
                            End If

                            ' Məhsul adı və miqdarı üçün xüsusi yoxlamalar
                            If excelColIndex = productNameColIndex AndAlso Not String.IsNullOrEmpty(value) Then
                                ' A HashSet counts each distinct product name once; empty names
                                ' are not counted.
                                uniqueProducts.Add(value) ' Unikal məhsulları sayırıq
                            End If

                            If excelColIndex = quantityColIndex Then
                                Dim quantity As Decimal
                                ' The quantity is parsed back from display text under the current
                                ' culture. Text that will not parse adds nothing to the total.
                                If Decimal.TryParse(value, quantity) Then
                                    totalQuantity += quantity ' Ümumi miqdarı topla
                                End If
                            End If
                        Next
                    Next

                    ' Son excelColIndex-i tapmaq lazımdır
                    Dim lastExcelColIndex = currentColIndex - 1

                    ' Auto-filter əlavə et
                    worksheet.Cells(tableHeaderRow, 1, tableHeaderRow + rowCount, lastExcelColIndex).AutoFilter = True

                    ' Başlığı sabitlə (freeze panes)
                    worksheet.View.FreezePanes(tableHeaderRow + 1, 1)

                    ' Cəmi cəm sətri əlavə et (Grid-də hesablanan sətir)
                    Dim summaryRowIndex As Integer = tableHeaderRow + rowCount + 1
                    ' Needs at least two exported columns, because the label goes one column left
                    ' of the last one. For example, with 3 lines the total row is row 10.
                    worksheet.Cells(summaryRowIndex, lastExcelColIndex - 1).Value = "CƏMİ:"
                    ' The value is the summary text of the last grid column exported to the sheet.
                    worksheet.Cells(summaryRowIndex, lastExcelColIndex).Value = lastExportedColumn.SummaryText
                    worksheet.Cells(summaryRowIndex, lastExcelColIndex - 1, summaryRowIndex, lastExcelColIndex).Style.Font.Bold = True
                    worksheet.Cells(summaryRowIndex, lastExcelColIndex - 1, summaryRowIndex, lastExcelColIndex).Style.Font.Size = 14
                    worksheet.Cells(summaryRowIndex, lastExcelColIndex - 1, summaryRowIndex, lastExcelColIndex).Style.Fill.PatternType = ExcelFillStyle.Solid
                    worksheet.Cells(summaryRowIndex, lastExcelColIndex - 1, summaryRowIndex, lastExcelColIndex).Style.Fill.BackgroundColor.SetColor(Color.LightGreen)

                    ' Məbləğ əlavə et
                    Dim financeRowIndex As Integer = summaryRowIndex + 2
                    worksheet.Cells(financeRowIndex, lastExcelColIndex - 1).Value = "Məbləğ:"
                    ' The amounts are written as the spin editors' displayed text, not as numbers.
                    worksheet.Cells(financeRowIndex, lastExcelColIndex).Value = meblegspin.Text
                    worksheet.Cells(financeRowIndex + 1, lastExcelColIndex - 1).Value = "ƏDV:"
                    worksheet.Cells(financeRowIndex + 1, lastExcelColIndex).Value = edvspin.Text
                    worksheet.Cells(financeRowIndex + 2, lastExcelColIndex - 1).Value = "Endirim Faiz:"
                    worksheet.Cells(financeRowIndex + 2, lastExcelColIndex).Value = faizspin.Text
                    worksheet.Cells(financeRowIndex + 3, lastExcelColIndex - 1).Value = "Endirim:"
                    worksheet.Cells(financeRowIndex + 3, lastExcelColIndex).Value = endirimspin.Text
                    worksheet.Cells(financeRowIndex + 4, lastExcelColIndex - 1).Value = "Yekun:"
                    worksheet.Cells(financeRowIndex + 4, lastExcelColIndex).Value = yekunspin.Text

                    ' Maliyyə məlumatlarını formatla
                    Dim yekunRange = worksheet.Cells(financeRowIndex + 4, lastExcelColIndex - 1, financeRowIndex + 4, lastExcelColIndex)
                    yekunRange.Style.Font.Bold = True
                    yekunRange.Style.Font.Size = 14
                    yekunRange.Style.Fill.PatternType = ExcelFillStyle.Solid
                    yekunRange.Style.Fill.BackgroundColor.SetColor(Color.Yellow)

                    ' Dinamik cəmi yaz - göstər məlumat
                    Dim infoRowIndex As Integer = tableHeaderRow + rowCount + 2
                    If productNameColIndex > 0 Then
                        worksheet.Cells(infoRowIndex, productNameColIndex).Value = "Çeşid sayı: " & uniqueProducts.Count.ToString()
                        worksheet.Cells(infoRowIndex, productNameColIndex).Style.Font.Bold = True
                    End If

                    If quantityColIndex > 0 Then
                        worksheet.Cells(infoRowIndex, quantityColIndex).Value = "Toplam say: " & totalQuantity.ToString()
                        worksheet.Cells(infoRowIndex, quantityColIndex).Style.Font.Bold = True
                    End If

                    ' İmza/Təsdiq hissəsi əlavə et
                    Dim signatureRowIndex As Integer = financeRowIndex + 7
                    worksheet.Cells(signatureRowIndex, 1).Value = "Təhvil verdi: _____________      Təhvil aldı: _____________"

                    ' Qeydiyyat bölməsi
                    worksheet.Cells(signatureRowIndex + 2, 1).Value = "QEYDLƏR:"
                    worksheet.Cells(signatureRowIndex + 3, 1).Value = "Qeydlərinizi bura yaza bilərsiniz."
                    ' Merges each of rows signatureRowIndex to signatureRowIndex + 3 across every
                    ' exported column and wraps the text at the top.
                    For r As Integer = signatureRowIndex To signatureRowIndex + 3
                        worksheet.Cells(r, 1, r, lastExcelColIndex).Merge = True
                    Next
                    worksheet.Cells(signatureRowIndex, 1, signatureRowIndex + 3, lastExcelColIndex).Style.WrapText = True
                    worksheet.Cells(signatureRowIndex, 1).Style.VerticalAlignment = ExcelVerticalAlignment.Top

                    ' Border (kənar) əlavə et uzun cədvələ
                    Dim tableRange = worksheet.Cells(tableHeaderRow, 1, tableHeaderRow + rowCount, lastExcelColIndex)
                    tableRange.Style.Border.Top.Style = ExcelBorderStyle.Thin
                    tableRange.Style.Border.Left.Style = ExcelBorderStyle.Thin
                    tableRange.Style.Border.Right.Style = ExcelBorderStyle.Thin
                    tableRange.Style.Border.Bottom.Style = ExcelBorderStyle.Thin

                    ' Worksheet set up for printing - A4 format, portrait orientation
                    worksheet.PrinterSettings.PaperSize = ePaperSize.A4
                    worksheet.PrinterSettings.Orientation = eOrientation.Portrait
                    ' Fits the sheet to one page wide on A4 portrait; FitToHeight 0 lets it run
                    ' onto as many pages tall as needed.
                    worksheet.PrinterSettings.FitToPage = True
                    worksheet.PrinterSettings.FitToWidth = 1
                    worksheet.PrinterSettings.FitToHeight = 0

                    ' Avtomatik enləndirmə
                    worksheet.Cells.AutoFitColumns()

                    ' Faylı saxla
                    workbook.Save()
                End Using

                Dim result = CustomMessageBox.Show("Excel faylı yaradıldı " & path & vbCrLf & "Siyahını açmaq istəyirsiniz?")
                If result = DialogResult.Yes Then
                    ' Process.Start with a file path opens the file in the program registered for
                    ' .xlsx.
                    Process.Start(path)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub


End Class

Imports System.Collections.Generic
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports OfficeOpenXml
Imports OfficeOpenXml.Style
Partial Public Class satisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim currentDate As Date = Date.Now
            ' Dots separate the time parts because colons are not allowed in Windows file names,
            ' so a click at 14:07:09 gives "…-saat-14.07.09".
            Dim formattedDate As String = currentDate.ToString("dd-MM-yyyy-saat-HH.mm.ss")
            ' An empty customer text falls back to the literal "Musteri", so the default file name
            ' never starts with a blank.
            Dim clientName As String = If(String.IsNullOrEmpty(IdcariSpinEdit.Text), "Musteri", IdcariSpinEdit.Text)
            Dim defaultFileName As String = String.Format("{0} Satis qaytarma qaimesi-{1}.xlsx", clientName, formattedDate)
            Dim saveDialog As New SaveFileDialog() With {
            .Filter = "Excel Files|*.xlsx",
            .Title = "Excelə Köçür",
            .FileName = defaultFileName,
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        }
            ' Cancelling the dialog skips everything, and no file is touched.
            If saveDialog.ShowDialog() = DialogResult.OK Then
                Dim filePath As String = saveDialog.FileName
                If File.Exists(filePath) Then
                    Try
                        ' Opening with FileShare.None throws IOException while another process
                        ' holds the file open, so the Using block serves only as a lock probe
                        ' before the delete.
                        Using fs As New FileStream(filePath, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
                        End Using
                    Catch ex As IOException
                        MessageBox.Show("Excel faylınız açıqdır, xahiş onu bağlayın.")
                        Exit Sub
                    End Try
                    ' Deleting first makes ExcelPackage start from an empty workbook; with the old
                    ' file in place it would load it, and adding a second "Qaime" sheet would
                    ' throw.
                    File.Delete(filePath)
                End If
                ' Nothing is written to disk until package.Save; leaving the Using block disposes
                ' the package.
                Using package As New ExcelPackage(New FileInfo(filePath))
                    Dim worksheet As ExcelWorksheet = package.Workbook.Worksheets.Add("Qaime")
                    worksheet.Cells("A1").Value = "SATIŞ QAYTARMA QAİMƏSİ"
                    worksheet.Cells("A1").Style.Font.Bold = True
                    worksheet.Cells("A1").Style.Font.Size = 16
                    worksheet.Cells("A1").Style.HorizontalAlignment = ExcelHorizontalAlignment.Left
                    ' Row 2 anchors the layout: rows 2–4 hold customer, number and date, row 5 the
                    ' section caption, row 6 the column headers, and data starts at row 7.
                    Dim rowIndex As Integer = 2
                    worksheet.Cells(rowIndex, 1).Value = "Cari Hesab:"
                    worksheet.Cells(rowIndex, 2).Value = IdcariSpinEdit.Text
                    worksheet.Cells(rowIndex + 1, 1).Value = "Qaime №:"
                    worksheet.Cells(rowIndex + 1, 2).Value = ButtonEdit1.Text
                    worksheet.Cells(rowIndex + 2, 1).Value = "Tarix:"
                    worksheet.Cells(rowIndex + 2, 2).Value = Tarix1DateEdit.Text
                    ' Covers A2:B4, so both the labels and their values get the bold blue styling.
                    Dim metadataRange As ExcelRange = worksheet.Cells(rowIndex, 1, rowIndex + 2, 2)
                    metadataRange.Style.Font.Bold = True
                    metadataRange.Style.Font.Size = 12
                    metadataRange.Style.Fill.PatternType = ExcelFillStyle.Solid
                    metadataRange.Style.Fill.BackgroundColor.SetColor(Color.LightBlue)
                    Dim productHeaderRow As Integer = rowIndex + 3
                    worksheet.Cells(productHeaderRow, 1).Value = "MƏHSUL DETALLARI"
                    worksheet.Cells(productHeaderRow, 1).Style.Font.Bold = True
                    worksheet.Cells(productHeaderRow, 1).Style.Font.Size = 12
                    Dim productHeaderStartRow As Integer = productHeaderRow + 1
                    Dim rowCount As Integer = GridView1.RowCount
                    Dim columnCount As Integer = GridView1.VisibleColumns.Count
                    Dim productNameColIndex As Integer = -1
                    Dim quantityColIndex As Integer = -1
                    Dim uniqueProducts As New HashSet(Of String)()
                    Dim totalAmount As Decimal = 0D
                    ' colIndex is the next free sheet column. Skipping the column named
                    ' GridColumn34 can leave fewer sheet columns than grid columns. If it is the
                    ' third of five visible columns, grid positions 0, 1, 3 and 4 map to sheet
                    ' columns 1–4.
                    Dim colIndex As Integer = 1
                    Dim columnIndexMap As New Dictionary(Of Integer, Integer)()
                    For i As Integer = 0 To columnCount - 1
                        Dim column = GridView1.VisibleColumns(i)
                        If column.Name = "GridColumn34" Then
                            Continue For
                        End If
                        worksheet.Cells(productHeaderStartRow, colIndex).Value = column.Caption
                        worksheet.Cells(productHeaderStartRow, colIndex).Style.Font.Bold = True
                        worksheet.Cells(productHeaderStartRow, colIndex).Style.Fill.PatternType = ExcelFillStyle.Solid
                        worksheet.Cells(productHeaderStartRow, colIndex).Style.Fill.BackgroundColor.SetColor(Color.LightGray)
                        ' Columns are found by trimmed caption; when no caption matches, the index
                        ' stays -1 and the related count is never filled or written.
                        If column.Caption.Trim() = "Məhsul Adı" Then
                            productNameColIndex = colIndex
                        End If

                        If column.Caption.Trim() = "Miqdar" Then
                            quantityColIndex = colIndex
                        End If

                        ' The skipped column gets no map entry, so the data loop must skip the
                        ' same name before looking it up, or the lookup throws
                        ' KeyNotFoundException.
                        columnIndexMap.Add(i, colIndex)
                        colIndex += 1
                    Next

                    For rowIdx As Integer = 0 To rowCount - 1
                        For colIdx As Integer = 0 To columnCount - 1
                            Dim column = GridView1.VisibleColumns(colIdx)
                            If column.Name = "GridColumn34" Then
                                Continue For
                            End If

                            Dim dateRowIndex As Integer = columnIndexMap(colIdx)
                            ' Grid row r lands on sheet row r + productHeaderStartRow + 1, so grid
                            ' row 0 goes to row 7. Despite its name, dateRowIndex holds the sheet
                            ' column.
                            Dim cell As ExcelRange = worksheet.Cells(rowIdx + productHeaderStartRow + 1, dateRowIndex)
                            ' The grid's display text is stored, so cells hold strings formatted
                            ' as the grid shows them, not numbers.
                            Dim displayText As String = GridView1.GetRowCellDisplayText(rowIdx, column)
                            cell.Value = displayText
                            ' Grid rows 1, 3, 5 and so on, every second data row, get the pale
                            ' blue fill.
                            If (rowIdx + 1) Mod 2 = 0 Then
                                cell.Style.Fill.PatternType = ExcelFillStyle.Solid
                                cell.Style.Fill.BackgroundColor.SetColor(Color.FromArgb(230, 243, 255))
                            End If

                            ' The HashSet counts each non-empty product name once, however many
                            ' rows repeat it.
                            If dateRowIndex = productNameColIndex AndAlso Not String.IsNullOrEmpty(displayText) Then
                                uniqueProducts.Add(displayText)
                            End If

                            If dateRowIndex = quantityColIndex Then
                                Dim quantityValue As Decimal
                                ' Parsing uses the current culture; text that fails to parse adds
                                ' nothing to the sum.
                                If Decimal.TryParse(displayText, quantityValue) Then
                                    totalAmount += quantityValue
                                End If
                            End If
                        Next
                    Next

                    Dim lastColumnIndex As Integer = colIndex - 1
                    ' The filter range runs from the header row through the last data row.
                    worksheet.Cells(productHeaderStartRow, 1, productHeaderStartRow + rowCount, lastColumnIndex).AutoFilter = True
                    ' Freezing at the first data row keeps everything down to the header row in
                    ' view while scrolling.
                    worksheet.View.FreezePanes(productHeaderStartRow + 1, 1)
                    ' The total row sits just under the data: with 3 grid rows, data fills rows
                    ' 7–9 and totals go to row 10.
                    Dim totalRowIndex As Integer = productHeaderStartRow + rowCount + 1
                    worksheet.Cells(totalRowIndex, lastColumnIndex - 1).Value = "CƏMİ:"
                    ' SummaryText is the footer text already formatted by the grid, taken from the
                    ' last visible column.
                    worksheet.Cells(totalRowIndex, lastColumnIndex).Value = GridView1.VisibleColumns(columnCount - 1).SummaryText
                    worksheet.Cells(totalRowIndex, lastColumnIndex - 1, totalRowIndex, lastColumnIndex).Style.Font.Bold = True
                    worksheet.Cells(totalRowIndex, lastColumnIndex - 1, totalRowIndex, lastColumnIndex).Style.Font.Size = 14
                    worksheet.Cells(totalRowIndex, lastColumnIndex - 1, totalRowIndex, lastColumnIndex).Style.Fill.PatternType = ExcelFillStyle.Solid
                    worksheet.Cells(totalRowIndex, lastColumnIndex - 1, totalRowIndex, lastColumnIndex).Style.Fill.BackgroundColor.SetColor(Color.LightGreen)

                    ' Amount, VAT and discount fill three rows starting two rows below the total;
                    ' one row is left blank before the final total at labelRowIndex + 4.
                    Dim labelRowIndex As Integer = totalRowIndex + 2
                    worksheet.Cells(labelRowIndex, lastColumnIndex - 1).Value = "Məbləğ:"
                    worksheet.Cells(labelRowIndex, lastColumnIndex).Value = SpinEdit1.Text
                    worksheet.Cells(labelRowIndex + 1, lastColumnIndex - 1).Value = "ƏDV:"
                    worksheet.Cells(labelRowIndex + 1, lastColumnIndex).Value = SpinEdit3.Text
                    worksheet.Cells(labelRowIndex + 2, lastColumnIndex - 1).Value = "Endirim Faiz:"
                    worksheet.Cells(labelRowIndex + 2, lastColumnIndex).Value = SpinEdit2.Text
                    worksheet.Cells(labelRowIndex + 4, lastColumnIndex - 1).Value = "Yekun:"
                    worksheet.Cells(labelRowIndex + 4, lastColumnIndex).Value = SpinEdit4.Text

                    Dim totalHighlightRange As ExcelRange = worksheet.Cells(labelRowIndex + 4, lastColumnIndex - 1, labelRowIndex + 4, lastColumnIndex)
                    totalHighlightRange.Style.Font.Bold = True
                    totalHighlightRange.Style.Font.Size = 14
                    totalHighlightRange.Style.Fill.PatternType = ExcelFillStyle.Solid
                    totalHighlightRange.Style.Fill.BackgroundColor.SetColor(Color.Yellow)

                    ' The row between the total and "Məbləğ:", in the product-name and quantity columns.
                    Dim attributesRowIndex As Integer = productHeaderStartRow + rowCount + 2
                    ' The index is positive only when the caption loop found the column.
                    If productNameColIndex > 0 Then
                        worksheet.Cells(attributesRowIndex, productNameColIndex).Value = "Çeşid sayı: " & uniqueProducts.Count.ToString()
                        worksheet.Cells(attributesRowIndex, productNameColIndex).Style.Font.Bold = True
                    End If

                    If quantityColIndex > 0 Then
                        ' The sum is written as text in the current culture's number format.
                        worksheet.Cells(attributesRowIndex, quantityColIndex).Value = "Toplam say: " & totalAmount.ToString()
                        worksheet.Cells(attributesRowIndex, quantityColIndex).Style.Font.Bold = True
                    End If

                    ' The signature and notes block starts three rows below the final total.
                    Dim conditionsTextRowIndex As Integer = labelRowIndex + 7
                    worksheet.Cells(conditionsTextRowIndex, 1).Value = "Təhvil verdi: _____________      Təhvil aldı: _____________"
                    worksheet.Cells(conditionsTextRowIndex + 2, 1).Value = "QEYDLƏR:"
                    worksheet.Cells(conditionsTextRowIndex + 3, 1).Value = "Qeydlərinizi bura yaza bilərsiniz."
                    ' Each of the four rows is merged across every table column, with wrapping and
                    ' top alignment.
                    For r As Integer = conditionsTextRowIndex To conditionsTextRowIndex + 3
                        worksheet.Cells(r, 1, r, lastColumnIndex).Merge = True
                    Next
                    worksheet.Cells(conditionsTextRowIndex, 1, conditionsTextRowIndex + 3, lastColumnIndex).Style.WrapText = True
                    worksheet.Cells(conditionsTextRowIndex, 1).Style.VerticalAlignment = ExcelVerticalAlignment.Top
                    ' Borders cover only the header and data rows; the total, amount and count
                    ' rows are left unbordered.
                    Dim tableRange As ExcelRange = worksheet.Cells(productHeaderStartRow, 1, productHeaderStartRow + rowCount, lastColumnIndex)
                    tableRange.Style.Border.Top.Style = ExcelBorderStyle.Thin
                    tableRange.Style.Border.Left.Style = ExcelBorderStyle.Thin
                    tableRange.Style.Border.Right.Style = ExcelBorderStyle.Thin
                    tableRange.Style.Border.Bottom.Style = ExcelBorderStyle.Thin
                    worksheet.PrinterSettings.PaperSize = ePaperSize.A4
                    worksheet.PrinterSettings.Orientation = eOrientation.Portrait
                    ' FitToWidth 1 with FitToHeight 0 prints all columns on one page width and
                    ' uses as many pages down as needed.
                    worksheet.PrinterSettings.FitToPage = True
                    worksheet.PrinterSettings.FitToWidth = 1
                    worksheet.PrinterSettings.FitToHeight = 0
                    ' Auto-fit runs after all values are placed, so column widths reflect the
                    ' final content.
                    worksheet.Cells.AutoFitColumns()
                    package.Save()
                End Using

                Dim result As DialogResult = CustomMessageBox.Show("Excel faylı yaradıldı " & filePath & vbCrLf & "Siyahını açmaq istəyirsiniz?")
                If result = DialogResult.Yes Then
                    ' On .NET Framework, Process.Start with a file path opens it in the program
                    ' associated with .xlsx.
                    Process.Start(filePath)
                End If
            End If
        Catch ex As Exception
            ' This catch covers the dialog, the delete, the EPPlus build and the open, and shows
            ' only the exception message.
            MessageBox.Show("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub
End Class

Imports DevExpress.Utils.MVVM
Imports DevExpress.XtraExport
Imports DevExpress.XtraSplashScreen
Imports Newtonsoft.Json
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Http
Imports System.Reflection.Emit

Partial Public Class alisqaytarma
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try

            ' With no rows there is no focused row to read idmal from, so only the input box is
            ' reset.
            If GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                Exit Sub
            End If
            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()


            ' These three buttons on yenistok are switched on before it opens for an existing
            ' product, then yenistok is filled with that one product.
            yenistok.SimpleButton6.Enabled = True
            yenistok.SimpleButton7.Enabled = True
            yenistok.SimpleButton10.Enabled = True

            Dim mal As String
            ' Any failure here, such as a missing idmal column or a null value, falls into the
            ' empty Catch, so the window simply does not open.
            mal = GridView1.GetFocusedRow()("idmal")
            yenistok.MehsulTableAdapter.FillBy(yenistok.Setmehsul.mehsul, mal)
            yenistok.ShowDialog()
            ' Disposing after the modal dialog returns means the next use of yenistok gets a fresh
            ' instance rather than the closed one.
            yenistok.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub QalıqMiqdarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QalıqMiqdarToolStripMenuItem.Click

        Try
            ' Without a focused row there is no barcode to search by.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            Dim barkod As String
            barkod = GridView1.GetFocusedRow()("barkod")


            ' The barcode is placed in qiymetgore's search box and axtar is run before ShowDialog,
            ' so the window opens already showing results for that barcode.
            qiymetgore.TextEdit1.Text = barkod
            qiymetgore.axtar()
            qiymetgore.ShowDialog()
            qiymetgore.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()
            ' Clearing TextEdit1 first leaves the input box empty and focused once stoksecim
            ' closes.
            stoksecim.ShowDialog()
            stoksecim.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Try
            If GridView1.RowCount = 0 Then
                Me.TextEdit1.Text = ""
                Me.TextEdit1.Focus()
                Exit Sub
            End If
            ' Removes every selected row from the grid's data source, not just the focused one;
            ' when the count reaches zero GridView1_RowCountChanged clears LabelControl13.
            Me.GridView1.DeleteSelectedRows()
            Me.TextEdit1.Text = ""
            Me.TextEdit1.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the remaining stock of the focused product, called whenever the grid is clicked;
    ''' unlike the other handlers, its errors are shown to the user in a message box.
    ''' </summary>
    Public Sub qaliqgoster()
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            Dim mal As String
            ' The cell value is the id passed to the query, while the display text is what the
            ' grid shows in that cell and is used as the product name in the label.
            mal = GridView1.GetFocusedRowCellValue("idmal")
            Dim mehsulad As String
            mehsulad = GridView1.GetFocusedRowCellDisplayText("idmal")
            ' FillBy1 reloads Setalis.mehsulaxtar with rows for this id only, so the binding
            ' source's current row belongs to this product; if no row comes back, Current has
            ' nothing to index and the Catch shows the error.
            MehsulaxtarTableAdapter.FillBy1(Setalis.mehsulaxtar, mal)
            Dim qaliq As String
            qaliq = MehsulaxtarBindingSource.Current("qaliq")
            LabelControl13.Text = mehsulad & "   Qalıq Miqdar  " & qaliq

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Try
            ' Only the empty case is handled here; non-empty counts keep the last label until the
            ' next click refreshes it.
            If GridView1.RowCount = 0 Then
                LabelControl13.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Try


            ' Every click on the grid, including on the header or empty space, refreshes the
            ' remaining-quantity label for whatever row is focused.
            qaliqgoster()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' If the save fails, saxla shows why and the form stays open.
            saxla()
            If saxlaXetaBasVerdi Then Exit Sub
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the return invoice workbook from the grid and the header editors, then offers to open
    ''' it.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            Dim indi As Date = Date.Now
            Dim cariad As String
            ' Colons cannot appear in Windows file names, so the time part uses dots and the
            ' literal word "saat" separates it from the day-month-year part.
            Dim tarixstring As String = indi.ToString("dd-MM-yyyy-saat-HH.mm.ss")
            ' Falls back to "Musteri" when no account is chosen, so the suggested name never
            ' starts with an empty string.
            cariad = If(String.IsNullOrEmpty(IdcariSpinEdit.Text), "Musteri", IdcariSpinEdit.Text)
            Dim suggestedFileName As String = $"{cariad} Alış qaytarma qaimesi-{tarixstring}.xlsx"

            ' SaveFileDialog yaratmaq
            Dim sfd As New SaveFileDialog()
            sfd.Filter = "Excel Files|*.xlsx"
            sfd.Title = "Excelə Köçür"
            sfd.FileName = suggestedFileName
            sfd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

            If sfd.ShowDialog() = DialogResult.OK Then
                Dim filePath = sfd.FileName

                ' Əgər fayl varsa və açıqdırsa, onu silməyə çalışmağı dayandır və istifadəçiyə bildiriş ver
                If System.IO.File.Exists(filePath) Then
                    Try
                        ' Opening the existing file with FileShare.None fails with an IOException
                        ' while another program, such as Excel, holds it open, which stops the
                        ' export before anything is deleted.
                        Using fs As New FileStream(filePath, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
                        End Using
                    Catch ioEx As IOException
                        MessageBox.Show("Excel faylınız açıqdır, xahiş onu bağlayın.")
                        Exit Sub
                    End Try

                    ' The old file is removed so that ExcelPackage starts from an empty workbook
                    ' instead of loading the existing one, whose "Qaime" sheet would clash with
                    ' the Add below.
                    System.IO.File.Delete(filePath)
                End If

                Using package As New OfficeOpenXml.ExcelPackage(New System.IO.FileInfo(filePath))
                    Dim sheet = package.Workbook.Worksheets.Add("Qaime")

                    ' 1. Başlıq hissəsi - Qaimənin başlığı
                    sheet.Cells("A1").Value = "ALIŞ QAYTARMA QAİMƏSİ"
                    sheet.Cells("A1").Style.Font.Bold = True
                    sheet.Cells("A1").Style.Font.Size = 16
                    sheet.Cells("A1").Style.HorizontalAlignment = OfficeOpenXml.Style.ExcelHorizontalAlignment.Left
                    ' The layout is fixed from this row: account on row 2, invoice number on row
                    ' 3, date on row 4, section title on row 5 and column captions on row 6, so
                    ' grid rows start on row 7.
                    Dim headerStartRow As Integer = 2 ' Məlumatların başlama sətiri

                    ' 1.1. Məlumatların başlığı (Məsələn, Cari Hesab, Qaime No, Tarix və s.)
                    sheet.Cells(headerStartRow, 1).Value = "Cari Hesab:"
                    sheet.Cells(headerStartRow, 2).Value = IdcariSpinEdit.Text 'Cari hesab məlumat qutusu

                    sheet.Cells(headerStartRow + 1, 1).Value = "Qaime №:"
                    sheet.Cells(headerStartRow + 1, 2).Value = ButtonEdit1.Text 'Qaime nömrəsi məlumat qutusu

                    sheet.Cells(headerStartRow + 2, 1).Value = "Tarix:"
                    sheet.Cells(headerStartRow + 2, 2).Value = Tarix1DateEdit.Text 'Tarix məlumat qutusu

                    ' Stil və formatlaşdırma başlıq üçün
                    Dim headerRange = sheet.Cells(headerStartRow, 1, headerStartRow + 2, 2) ' 2 sütunlu blok
                    ' The colour and bold font cover both the caption and value cells of rows 2 to
                    ' 4.
                    headerRange.Style.Font.Bold = True
                    headerRange.Style.Font.Size = 12
                    headerRange.Style.Fill.PatternType = OfficeOpenXml.Style.ExcelFillStyle.Solid
                    headerRange.Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.LightBlue)

                    ' 2. Məlumatlar hissəsi
                    Dim detailStartRow As Integer = headerStartRow + 3
                    sheet.Cells(detailStartRow, 1).Value = "MƏHSUL DETALLARI"
                    sheet.Cells(detailStartRow, 1).Style.Font.Bold = True
                    sheet.Cells(detailStartRow, 1).Style.Font.Size = 12

                    Dim headerRow As Integer = detailStartRow + 1
                    ' RowCount and VisibleColumns follow the grid as currently shown, so
                    ' filtered-out rows and hidden columns are not exported.
                    Dim rowCount = GridView1.RowCount
                    Dim ColumnCount = GridView1.VisibleColumns.Count
                    Dim barkodColumnIndex As Integer = -1
                    Dim miqdarColumnIndex As Integer = -1
                    Dim distinctBarcodes As New HashSet(Of String)
                    Dim totalMiqdar As Decimal = 0
                    Dim currentColumn As Integer = 1
                    Dim visibleColumnToExcelMap As New Dictionary(Of Integer, Integer)

                    ' Əvvəl sütun başlıqlarını yaz və mapping yaratma
                    For j As Integer = 0 To ColumnCount - 1
                        ' VisibleColumns ilə dövr et
                        Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.VisibleColumns(j)

                        ' Başlıqları Excel-də göstər
                        sheet.Cells(headerRow, currentColumn).Value = col.Caption
                        sheet.Cells(headerRow, currentColumn).Style.Font.Bold = True
                        sheet.Cells(headerRow, currentColumn).Style.Fill.PatternType() = OfficeOpenXml.Style.ExcelFillStyle.Solid
                        sheet.Cells(headerRow, currentColumn).Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.LightGray)

                        ' Məhsul Adı və Miqdar sütunlarını məlumat sütunlarına mapping yap
                        If col.Caption.Trim() = "Məhsul Adı" Then
                            ' The distinct count written later is taken from whichever column has
                            ' the caption "Məhsul Adı"; captions are compared after trimming and
                            ' must match exactly.
                            barkodColumnIndex = currentColumn
                        End If

                        If col.Caption.Trim() = "Miqdar" Then
                            miqdarColumnIndex = currentColumn
                        End If

                        ' Sütun mapping yaradırıq
                        visibleColumnToExcelMap.Add(j, currentColumn)
                        currentColumn += 1
                    Next

                    ' Məlumatları sıraya uyğun excel hüceyrələrinə yaz
                    For i As Integer = 0 To rowCount - 1
                        For j As Integer = 0 To ColumnCount - 1
                            Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.VisibleColumns(j)
                            Dim excelColumn As Integer = visibleColumnToExcelMap(j)

                            Dim excelCell = sheet.Cells(i + headerRow + 1, excelColumn)
                            ' Display text is exported, so lookup columns show their shown text
                            ' and numbers keep the grid's formatting, but every cell is stored as
                            ' a string.
                            Dim cellValue As String = GridView1.GetRowCellDisplayText(i, col)
                            excelCell.Value = cellValue

                            ' Zebra effekti
                            If (i + 1) Mod 2 = 0 Then
                                excelCell.Style.Fill.PatternType = OfficeOpenXml.Style.ExcelFillStyle.Solid
                                excelCell.Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.FromArgb(230, 243, 255))
                            End If

                            ' Çeşid sayı hesablamaq üçün barkodları topla
                            If excelColumn = barkodColumnIndex AndAlso Not String.IsNullOrEmpty(cellValue) Then
                                ' The HashSet keeps each non-empty value once, so three rows of
                                ' the same product add one to the count.
                                distinctBarcodes.Add(cellValue)
                            End If

                            ' Miqdar sütunundakı cəmi hesabla
                            If excelColumn = miqdarColumnIndex Then
                                Dim miqdarValue As Decimal
                                ' Cells whose display text does not parse as a decimal in the
                                ' current culture are skipped rather than stopping the export.
                                If Decimal.TryParse(cellValue, miqdarValue) Then
                                    totalMiqdar += miqdarValue
                                End If
                            End If
                        Next
                    Next

                    ' Equals the number of visible columns, because currentColumn ended one past
                    ' the last written column.
                    Dim lastColumn As Integer = currentColumn - 1

                    ' Filter əlavə et
                    Dim dataRange = sheet.Cells(headerRow, 1, headerRow + rowCount, lastColumn)
                    dataRange.AutoFilter = True

                    ' Başlıqları sabitlə
                    sheet.View.FreezePanes(headerRow + 1, 1)

                    ' ===== Cəmi məlumatlarını yazdır =====
                    Dim summaryStartRow As Integer = headerRow + rowCount + 1

                    ' Cəmi ammound
                    sheet.Cells(summaryStartRow, lastColumn - 1).Value = "CƏMİ:"
                    ' Cəmi ammound dəyərini yazdır (mətn kimi)
                    sheet.Cells(summaryStartRow, lastColumn).Value = GridView1.VisibleColumns(ColumnCount - 1).SummaryText

                    ' Formatlaşdırma üçün stil əlavə et
                    sheet.Cells(summaryStartRow, lastColumn - 1, summaryStartRow, lastColumn).Style.Font.Bold = True
                    sheet.Cells(summaryStartRow, lastColumn - 1, summaryStartRow, lastColumn).Style.Font.Size = 14
                    sheet.Cells(summaryStartRow, lastColumn - 1, summaryStartRow, lastColumn).Style.Fill.PatternType() = OfficeOpenXml.Style.ExcelFillStyle.Solid
                    sheet.Cells(summaryStartRow, lastColumn - 1, summaryStartRow, lastColumn).Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.LightGreen)

                    ' Two rows below the total, e.g. row 19 for 10 grid rows; the amounts sit in
                    ' the last two columns on rows 19, 20, 21 and 23.
                    Dim spinAmmountStartRow As Integer = summaryStartRow + 2
                    ' SpinEdit1 məbləğ əlavə et
                    sheet.Cells(spinAmmountStartRow, lastColumn - 1).Value = "Məbləğ:"
                    sheet.Cells(spinAmmountStartRow, lastColumn).Value = SpinEdit1.Text
                    ' SpinEdit3 ƏDV əlavə et
                    sheet.Cells(spinAmmountStartRow + 1, lastColumn - 1).Value = "ƏDV:"
                    sheet.Cells(spinAmmountStartRow + 1, lastColumn).Value = SpinEdit3.Text
                    ' SpinEdit2 Endirim faiz əlavə et
                    sheet.Cells(spinAmmountStartRow + 2, lastColumn - 1).Value = "Endirim Faiz:"
                    sheet.Cells(spinAmmountStartRow + 2, lastColumn).Value = SpinEdit2.Text
                    ' SpinEdit4 Yekun əlavə et
                    sheet.Cells(spinAmmountStartRow + 4, lastColumn - 1).Value = "Yekun:"
                    sheet.Cells(spinAmmountStartRow + 4, lastColumn).Value = SpinEdit4.Text

                    ' Yekun hissəni formatlaşdır
                    Dim yekunRange = sheet.Cells(spinAmmountStartRow + 4, lastColumn - 1, spinAmmountStartRow + 4, lastColumn)
                    yekunRange.Style.Font.Bold = True
                    yekunRange.Style.Font.Size = 14
                    yekunRange.Style.Fill.PatternType() = OfficeOpenXml.Style.ExcelFillStyle.Solid
                    yekunRange.Style.Fill.BackgroundColor.SetColor(System.Drawing.Color.Yellow)

                    ' Əlavə məlumatlar
                    Dim additionalInfoRow As Integer = headerRow + rowCount + 2

                    ' An index still at -1 means no column carried that caption, so the count is
                    ' omitted.
                    If barkodColumnIndex > 0 Then
                        sheet.Cells(additionalInfoRow, barkodColumnIndex).Value = "Çeşid sayı: " & distinctBarcodes.Count.ToString()
                        sheet.Cells(additionalInfoRow, barkodColumnIndex).Style.Font.Bold = True
                    End If

                    If miqdarColumnIndex > 0 Then
                        sheet.Cells(additionalInfoRow, miqdarColumnIndex).Value = "Toplam say: " & totalMiqdar.ToString()
                        sheet.Cells(additionalInfoRow, miqdarColumnIndex).Style.Font.Bold = True
                    End If

                    ' Təhvil verənin və təhvil alanın imza xanası
                    Dim signatureLabelRow As Integer = spinAmmountStartRow + 7
                    sheet.Cells(signatureLabelRow, 1).Value = "Təhvil verdi: _____________      Təhvil aldı: _____________"

                    sheet.Cells(signatureLabelRow + 2, 1).Value = "QEYDLƏR:"
                    sheet.Cells(signatureLabelRow + 3, 1).Value = "Qeydlərinizi bura yaza bilərsiniz."
                    ' Each of rows 26 to 29 in the example is merged across the width of the table,
                    ' with text wrapping and top alignment.
                    For r As Integer = signatureLabelRow To signatureLabelRow + 3
                        sheet.Cells(r, 1, r, lastColumn).Merge = True
                    Next
                    sheet.Cells(signatureLabelRow, 1, signatureLabelRow + 3, lastColumn).Style.WrapText = True
                    sheet.Cells(signatureLabelRow, 1).Style.VerticalAlignment = OfficeOpenXml.Style.ExcelVerticalAlignment.Top

                    ' Data range-predət əlavə et
                    Dim allDataRange = sheet.Cells(headerRow, 1, headerRow + rowCount, lastColumn)

                    allDataRange.Style.Border.Top.Style = OfficeOpenXml.Style.ExcelBorderStyle.Thin
                    allDataRange.Style.Border.Left.Style = OfficeOpenXml.Style.ExcelBorderStyle.Thin
                    allDataRange.Style.Border.Right.Style = OfficeOpenXml.Style.ExcelBorderStyle.Thin
                    allDataRange.Style.Border.Bottom.Style = OfficeOpenXml.Style.ExcelBorderStyle.Thin

                    ' Çap əməliyyatları üçün optimizasiya
                    sheet.PrinterSettings.PaperSize = OfficeOpenXml.ePaperSize.A4 ' Kağız ölçülərini təyin et
                    sheet.PrinterSettings.Orientation = OfficeOpenXml.eOrientation.Portrait ' Çap oriyentasiyası
                    sheet.PrinterSettings.FitToPage = True ' A4 kağıza uyğun şəkildə çap et
                    ' FitToWidth 1 with FitToHeight 0 scales the sheet to one A4 page wide and
                    ' lets it run onto as many pages down as it needs.
                    sheet.PrinterSettings.FitToWidth = 1 ' Yalnız bir səhifə genişliyi ilə çap et
                    sheet.PrinterSettings.FitToHeight = 0 ' Səhifə hündürlüyü sərbəstdir

                    ' Sütun genişliklərini avtomatik təyin et
                    sheet.Cells.AutoFitColumns()

                    ' Fayl yaddaş yerinə yaz
                    package.Save()
                End Using

                ' Reached only after the Using block has saved and released the file, so the
                ' workbook is complete before it is offered for opening.
                Dim cavab As DialogResult = CustomMessageBox.Show("Excel faylı yaradıldı " & filePath & vbCrLf & "Siyahını açmaq istəyirsiniz?")
                If cavab = DialogResult.Yes Then
                    ' Process.Start with a file path opens it in the program associated with .xlsx
                    ' files.
                    Process.Start(filePath)
                End If
            End If
        Catch ex As Exception
            ' Any failure in building or saving the workbook, including the delete or an invalid
            ' cell address, ends up here as a message.
            MessageBox.Show("Xəta baş verdi: " & ex.Message)
        End Try
    End Sub
End Class

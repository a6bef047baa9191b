Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports ExcelDataReader
Imports Microsoft.VisualBasic.FileIO
Imports OfficeOpenXml

''' <summary>
''' Reads a product or customer import file into an ExcelImportDocument, choosing the reader from
''' the extension of the snapshot's SourcePath while reading the content from its LocalPath. Each
''' format reader turns one sheet or text file into a matrix of trimmed strings. The Excel readers
''' first pick the sheet with the most data and add a warning when there was a choice. BuildDocument
''' then scores the top rows to find the header, makes the column names unique, pads ragged rows and
''' drops blank ones. The result is a DataTable with only string columns.
''' </summary>
Public NotInheritable Class ExcelImportFileReader
    ''' <summary>
    ''' Cells are compared after ExcelImportHeaderMatcher.Normalize, and each match adds 12 to a
    ''' row's header score, so one recognised name outweighs several generic cells.
    ''' </summary>
    Private Shared ReadOnly KnownHeaders As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "mehsul", "mehsuladi", "maladi", "urun", "urunadi", "product", "productname",
        "barkod", "barcode", "ean", "ean13", "gtin",
        "kod", "code", "sku",
        "alisqiymeti", "alishqiymeti", "aqiymet", "purchaseprice", "cost",
        "satisqiymeti", "satishqiymeti", "sqiymet", "saleprice", "price",
        "olcuvahidi", "birim", "unit", "edv", "kdv", "vat", "aktiv", "active",
        "cariadi", "cariad", "firma", "musteri", "customer", "telefon", "phone"
    }

    ''' <summary>
    ''' All members are Shared, so no instances are needed.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The format reader returns from inside the Using, so the snapshot stays open until reading
    ''' ends and is disposed even when a reader throws. Any extension not listed raises
    ''' NotSupportedException.
    ''' </summary>
    Public Shared Function Read(filePath As String) As ExcelImportDocument
        Using snapshot = ExcelImportFileSnapshot.Create(filePath)
            Dim extension = Path.GetExtension(snapshot.SourcePath).ToLowerInvariant()

            Select Case extension
                Case ".xlsx", ".xlsm"
                    Return ReadOpenXml(snapshot.LocalPath)
                Case ".xls"
                    Return ReadLegacyExcel(snapshot.LocalPath)
                Case ".csv", ".txt"
                    Return ReadDelimited(snapshot.LocalPath, Path.GetFileName(snapshot.SourcePath))
                Case ".xlsb"
                    Throw New NotSupportedException(".xlsb formatı birbaşa dəstəklənmir. Faylı Excel-də .xlsx kimi saxlayın.")
                Case Else
                    Throw New NotSupportedException("Dəstəklənən formatlar: .xlsx, .xlsm, .xls, .csv və .txt.")
            End Select
        End Using
    End Function

    Private Shared Function ReadOpenXml(path As String) As ExcelImportDocument
        Using package As New ExcelPackage(New FileInfo(path))
            ' Sheets with no Dimension hold no cells and are dropped. The largest used range wins,
            ' by rows and then by columns, so a 100x3 sheet beats a 50x20 one. This differs from
            ' the .xls path, which counts non-empty rows.
            Dim candidateSheets = package.Workbook.Worksheets _
                .Select(Function(sheet) New With {.Sheet = sheet, .Range = sheet.Dimension}) _
                .Where(Function(item) item.Range IsNot Nothing) _
                .OrderByDescending(Function(item) item.Range.Rows) _
                .ThenByDescending(Function(item) item.Range.Columns) _
                .ToList()

            If candidateSheets.Count = 0 Then
                Return New ExcelImportDocument With {.SourceFormat = "Excel (.xlsx)"}
            End If

            Dim selected = candidateSheets.First()
            Dim matrix As New List(Of List(Of String))

            ' The matrix starts at the used range's first row and column, so later header indexes
            ' are relative to that range rather than to sheet row 1.
            For rowIndex = selected.Range.Start.Row To selected.Range.End.Row
                Dim row As New List(Of String)

                For columnIndex = selected.Range.Start.Column To selected.Range.End.Column
                    row.Add(GetOpenXmlText(selected.Sheet.Cells(rowIndex, columnIndex)))
                Next

                matrix.Add(row)
            Next

            Dim document = BuildDocument(matrix, selected.Sheet.Name, "Excel (.xlsx/.xlsm)")

            If candidateSheets.Count > 1 Then
                document.Warnings.Add($"{candidateSheets.Count} vərəq tapıldı; ən çox məlumat olan '{selected.Sheet.Name}' seçildi.")
            End If

            Return document
        End Using
    End Function

    ''' <summary>
    ''' The formatted Text is tried first, then the raw Value, and finally an empty string, so one
    ''' bad cell never stops the import.
    ''' </summary>
    Private Shared Function GetOpenXmlText(cell As ExcelRangeBase) As String
        Try
            Return If(cell.Text, "").Trim()
        Catch
            Try
                Return If(cell.Value, "").ToString().Trim()
            Catch
                Return ""
            End Try
        End Try
    End Function

    Private Shared Function ReadLegacyExcel(path As String) As ExcelImportDocument
        Dim sheets As New List(Of Tuple(Of String, List(Of List(Of String))))

        ' FileShare.ReadWrite lets the file open while another process still has it open for
        ' writing.
        Using stream = File.Open(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Using reader = ExcelDataReader.ExcelReaderFactory.CreateBinaryReader(stream, Nothing)
                ' Every sheet is collected, empty ones included, before one is chosen. NextResult
                ' moves the reader to the next sheet.
                Do
                    Dim sheetMatrix As New List(Of List(Of String))

                    While reader.Read()
                        Dim row As New List(Of String)

                        For columnIndex = 0 To reader.FieldCount - 1
                            row.Add(ConvertLegacyCell(reader.GetValue(columnIndex)))
                        Next

                        sheetMatrix.Add(row)
                    End While

                    sheets.Add(Tuple.Create(If(reader.Name, "Vərəq"), sheetMatrix))
                Loop While reader.NextResult()
            End Using
        End Using

        ' OrderByDescending is stable, so on a tie in non-empty rows the earliest sheet is kept.
        Dim selectedSheet = sheets.OrderByDescending(Function(item) CountNonEmptyRows(item.Item2)).FirstOrDefault()

        If selectedSheet Is Nothing Then
            Return New ExcelImportDocument With {.SourceFormat = "Excel 97-2003 (.xls)"}
        End If

        Dim document = BuildDocument(selectedSheet.Item2, selectedSheet.Item1, "Excel 97-2003 (.xls)")

        If sheets.Count > 1 Then
            document.Warnings.Add($"{sheets.Count} vərəq tapıldı; ən çox məlumat olan '{selectedSheet.Item1}' seçildi.")
        End If

        Return document
    End Function

    ''' <summary>
    ''' Dates become invariant "yyyy-MM-dd HH:mm:ss". Floating and decimal values go through Decimal
    ''' with up to 28 optional decimals, so 12.50 gives "12.5" and 3.0 gives "3", with no exponent
    ''' notation. Other types use the current culture.
    ''' </summary>
    Private Shared Function ConvertLegacyCell(value As Object) As String
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return ""
        End If

        If TypeOf value Is DateTime Then
            Return CType(value, DateTime).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End If

        If TypeOf value Is Double OrElse TypeOf value Is Single OrElse TypeOf value Is Decimal Then
            Return Convert.ToDecimal(value, CultureInfo.InvariantCulture).ToString("0.############################", CultureInfo.InvariantCulture)
        End If

        Return Convert.ToString(value, CultureInfo.CurrentCulture).Trim()
    End Function

    Private Shared Function ReadDelimited(path As String, displayName As String) As ExcelImportDocument
        ' Only the first line is used to pick the delimiter, and an empty file yields an empty
        ' document.
        Dim firstLine = File.ReadLines(path).FirstOrDefault()

        If firstLine Is Nothing Then
            Return New ExcelImportDocument With {.SourceFormat = "CSV/TXT"}
        End If

        Dim delimiter = DetectDelimiter(firstLine)
        Dim matrix As New List(Of List(Of String))

        ' The True argument lets the parser detect a byte order mark over UTF-8. Quoted fields
        ' keep embedded delimiters, and trimming is done per value below.
        Using parser As New TextFieldParser(path, Encoding.UTF8, True)
            parser.TextFieldType = FieldType.Delimited
            parser.SetDelimiters(delimiter)
            parser.HasFieldsEnclosedInQuotes = True
            parser.TrimWhiteSpace = False

            While Not parser.EndOfData
                Dim fields = parser.ReadFields()
                matrix.Add((If(fields, Array.Empty(Of String)())).Select(Function(value) If(value, "").Trim()).ToList())
            End While
        End Using

        Return BuildDocument(matrix, displayName, "CSV/TXT")
    End Function

    ''' <summary>
    ''' Whichever candidate occurs most often in the line wins. For "a;b,c,d" that is "," with 2
    ''' against 1. Ties keep list order, so a line with no candidate at all gives ";".
    ''' </summary>
    Private Shared Function DetectDelimiter(line As String) As String
        Dim candidates = New String() {";", vbTab, ",", "|"}

        Return candidates _
            .OrderByDescending(Function(delimiter) line.Count(Function(character) character = delimiter(0))) _
            .First()
    End Function

    Private Shared Function BuildDocument(matrix As List(Of List(Of String)), sheetName As String, formatName As String) As ExcelImportDocument
        Dim document As New ExcelImportDocument With {
            .SheetName = sheetName,
            .SourceFormat = formatName
        }

        If matrix Is Nothing OrElse matrix.Count = 0 Then
            Return document
        End If

        Dim headerIndex = FindHeaderRow(matrix)
        ' The width is the widest row from the header down; rows above the header do not count.
        Dim columnCount = matrix.Skip(headerIndex).Select(Function(row) row.Count).DefaultIfEmpty(0).Max()

        If columnCount = 0 Then
            Return document
        End If

        ' HeaderRowNumber is 1-based and counts matrix rows, which for .xlsx begin at the used
        ' range.
        document.HeaderRowNumber = headerIndex + 1

        If headerIndex > 0 Then
            document.Warnings.Add($"Başlıq sətri avtomatik olaraq {headerIndex + 1}-ci sətirdə tapıldı.")
        End If

        Dim headerRow = PadRow(matrix(headerIndex), columnCount)
        Dim uniqueHeaders As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        ' Names are made unique case-insensitively with a numeric suffix. Headers "Kod", "kod" and
        ' "" become "Kod", "kod_2" and "Sütun3".
        For index = 0 To columnCount - 1
            Dim baseName = CleanHeader(headerRow(index), index + 1)
            Dim columnName = baseName
            Dim counter = 2

            While uniqueHeaders.Contains(columnName)
                columnName = baseName & "_" & counter.ToString(CultureInfo.InvariantCulture)
                counter += 1
            End While

            uniqueHeaders.Add(columnName)
            document.Data.Columns.Add(columnName, GetType(String))
        Next

        For rowIndex = headerIndex + 1 To matrix.Count - 1
            Dim values = PadRow(matrix(rowIndex), columnCount)

            ' Blank rows are skipped, so DataTable row positions need not match file line
            ' positions.
            If values.All(Function(value) String.IsNullOrWhiteSpace(value)) Then
                Continue For
            End If

            document.Data.Rows.Add(values.Cast(Of Object).ToArray())
        Next

        Return document
    End Function

    Private Shared Function FindHeaderRow(matrix As List(Of List(Of String))) As Integer
        ' Only the first 25 rows are scored. If all of them are empty, index 0 is returned.
        Dim maxRows = Math.Min(matrix.Count, 25)
        Dim bestIndex = 0
        Dim bestScore = Integer.MinValue

        For rowIndex = 0 To maxRows - 1
            Dim nonEmpty = matrix(rowIndex) _
                .Where(Function(value) Not String.IsNullOrWhiteSpace(value)) _
                .ToList()

            If nonEmpty.Count = 0 Then
                Continue For
            End If

            Dim nonNumericCount = nonEmpty.Where(Function(value) Not LooksNumeric(value)).Count()
            Dim knownHeaderCount = nonEmpty.Where(Function(value) KnownHeaders.Contains(ExcelImportHeaderMatcher.Normalize(value))).Count()
            Dim uniqueCount = nonEmpty.Select(Function(value) ExcelImportHeaderMatcher.Normalize(value)).Distinct().Count()
            ' Worked example: a row at index 2 with 4 non-empty cells, 3 non-numeric, 1 known
            ' header and 4 distinct values scores 12 + 6 + 12 + 4 - 2 = 32. The rowIndex term
            ' favours earlier rows.
            Dim score = nonEmpty.Count * 3 + nonNumericCount * 2 + knownHeaderCount * 12 + uniqueCount - rowIndex

            ' A lone filled cell, such as a title line, is penalised so it rarely beats a real
            ' header.
            If nonEmpty.Count = 1 Then
                score -= 8
            End If

            ' The comparison is strict, so on equal scores the earlier row is kept.
            If score > bestScore Then
                bestScore = score
                bestIndex = rowIndex
            End If
        Next

        Return bestIndex
    End Function

    Private Shared Function LooksNumeric(value As String) As Boolean
        Dim result As Decimal

        ' The second attempt swaps commas for dots, so "12,5" counts as numeric whatever the
        ' current culture is.
        Return Decimal.TryParse(value, NumberStyles.Any, CultureInfo.CurrentCulture, result) OrElse
               Decimal.TryParse(value.Replace(",", "."), NumberStyles.Any, CultureInfo.InvariantCulture, result)
    End Function

    Private Shared Function CleanHeader(value As String, ordinal As Integer) As String
        Dim cleaned = If(value, "").Trim()

        If cleaned = "" Then
            ' The 1-based column position gives blank headers a stable name such as "Sütun3".
            cleaned = "Sütun" & ordinal.ToString(CultureInfo.InvariantCulture)
        End If

        Return cleaned
    End Function

    Private Shared Function PadRow(row As List(Of String), count As Integer) As String()
        ' Missing or null cells become empty strings and every value is trimmed, so each row has
        ' exactly count entries.
        Dim result(0 To count - 1) As String

        For index = 0 To count - 1
            result(index) = If(row IsNot Nothing AndAlso index < row.Count, If(row(index), "").Trim(), "")
        Next

        Return result
    End Function

    Private Shared Function CountNonEmptyRows(matrix As List(Of List(Of String))) As Integer
        If matrix Is Nothing Then
            Return 0
        End If

        ' A row counts when at least one of its cells holds a non-whitespace value.
        Return matrix.Where(Function(row) row IsNot Nothing AndAlso row.Any(Function(value) Not String.IsNullOrWhiteSpace(value))).Count()
    End Function
End Class

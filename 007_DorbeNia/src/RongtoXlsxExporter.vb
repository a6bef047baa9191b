Imports OfficeOpenXml
Imports OfficeOpenXml.Style

''' <summary>
''' Holds one product's values for one data row of the sheet, and each property is read by
''' exactly one selector in Columns.
''' </summary>
Friend NotInheritable Class RongtoPluExportRow
    Public Property LFCode() As Integer
    Public Property PluName() As String
    Public Property Code() As String
    Public Property HotKey() As Integer
    Public Property UnitPrice() As Decimal
    Public Property WeightUnit() As Integer
    Public Property QtyUnit() As Integer
    Public Property BarcodeType() As Integer
    Public Property Department() As Integer
End Class

''' <summary>
''' The class has only shared members and a private constructor, so it is never instantiated and
''' is used only through Export.
''' </summary>
Friend NotInheritable Class RongtoXlsxExporter
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The array order sets both the header order in row 1 and the cell order in every data
    ''' row, because both loops in Export walk this array by index. Entries whose selector
    ''' ignores the row write the same value on every row: 0, or an empty cell for Nothing.
    ''' Adding an entry also widens the styled header, which spans Columns.Length cells.
    ''' </summary>
    Private Shared ReadOnly Columns As RongtoXlsxColumn() = New RongtoXlsxColumn() {
        New RongtoXlsxColumn("LFCode", Function(row) row.LFCode),
        New RongtoXlsxColumn("İsim", Function(row) row.PluName),
        New RongtoXlsxColumn("PLU name 2", Function(row) CObj(Nothing)),
        New RongtoXlsxColumn("Kod", Function(row) row.Code),
        New RongtoXlsxColumn("Direk hafıza tuşu", Function(row) row.HotKey),
        New RongtoXlsxColumn("Birim Fiyat", Function(row) row.UnitPrice),
        New RongtoXlsxColumn("Birim Ağırlık", Function(row) row.WeightUnit),
        New RongtoXlsxColumn("Birim Tutar", Function(row) row.QtyUnit),
        New RongtoXlsxColumn("Barkod Tipi", Function(row) row.BarcodeType),
        New RongtoXlsxColumn("Raf ömrü", Function(row) CObj(0)),
        New RongtoXlsxColumn("Departman", Function(row) row.Department),
        New RongtoXlsxColumn("Mesaj1", Function(row) CObj(0)),
        New RongtoXlsxColumn("Mesaj2", Function(row) CObj(0)),
        New RongtoXlsxColumn("Etiket", Function(row) CObj(0)),
        New RongtoXlsxColumn("İskonto/Tablo", Function(row) CObj(0)),
        New RongtoXlsxColumn("Paketleme Tipi", Function(row) CObj(0)),
        New RongtoXlsxColumn("Dara", Function(row) CObj(0)),
        New RongtoXlsxColumn("PT Ağırlığı", Function(row) CObj(0)),
        New RongtoXlsxColumn("Nutrition", Function(row) CObj(0)),
        New RongtoXlsxColumn("Hata(%)", Function(row) CObj(0))
    }

    ''' <summary>
    ''' An existing file at filePath is deleted before the new workbook is built, so the output
    ''' always replaces it rather than merging with it.
    ''' </summary>
    Public Shared Sub Export(ByVal filePath As String, ByVal rows As IEnumerable(Of RongtoPluExportRow))
        Dim file As New IO.FileInfo(filePath)
        If file.Exists Then file.Delete()

        Using package As New OfficeOpenXml.ExcelPackage()
            Dim worksheet As ExcelWorksheet = package.Workbook.Worksheets.Add("Sheet1")

            ' Header
            For i As Integer = 0 To Columns.Length - 1
                ' EPPlus cells are 1-based while Columns is 0-based, so column i lands in
                ' sheet column i + 1.
                worksheet.Cells(1, i + 1).Value = Columns(i).Header
            Next

            ' Data starts on row 2 because row 1 holds the headers. With an empty rows
            ' sequence, the sheet contains only the header row.
            Dim rowIndex As Integer = 2
            For Each dataRow In rows
                For colIndex As Integer = 0 To Columns.Length - 1
                    ' Values keep their .NET types, so Integer and Decimal values are stored
                    ' as numbers rather than text, and Code stays a string.
                    worksheet.Cells(rowIndex, colIndex + 1).Value = Columns(colIndex).ValueSelector(dataRow)
                Next
                rowIndex += 1
            Next

            ' Only row 1 is styled, so data cells keep the default formatting.
            FormatHeader(worksheet)
            package.SaveAs(file)
        End Using
    End Sub

    Private Shared Sub FormatHeader(ByVal worksheet As ExcelWorksheet)
        worksheet.Row(1).Height = 25
        ' The range covers row 1 from column 1 to Columns.Length, matching the header cells
        ' exactly. For example, 20 columns give A1 through T1.
        Using headerRange = worksheet.Cells(1, 1, 1, Columns.Length)
            headerRange.Style.Font.Name = "Calibri"
            headerRange.Style.Font.Size = 11
            headerRange.Style.Font.Bold = True
            headerRange.Style.HorizontalAlignment = ExcelHorizontalAlignment.Center
            headerRange.Style.VerticalAlignment = ExcelVerticalAlignment.Center
            headerRange.Style.Border.Top.Style = ExcelBorderStyle.Thin
            headerRange.Style.Border.Bottom.Style = ExcelBorderStyle.Thin
            headerRange.Style.Border.Left.Style = ExcelBorderStyle.Thin
            headerRange.Style.Border.Right.Style = ExcelBorderStyle.Thin
        End Using
    End Sub

    ''' <summary>
    ''' Pairs a header label with a function that maps one row to its cell value. Both are fixed
    ''' at construction and exposed read-only.
    ''' </summary>
    Private NotInheritable Class RongtoXlsxColumn
        Public Sub New(ByVal header As String, ByVal valueSelector As Func(Of RongtoPluExportRow, Object))
            Me.Header = header
            Me.ValueSelector = valueSelector
        End Sub

        Public ReadOnly Property Header() As String
        Public ReadOnly Property ValueSelector() As Func(Of RongtoPluExportRow, Object)
    End Class
End Class

' Stand-in for FastReport's exports (not the vendor's code): a PDF that holds each prepared page
' as a picture, and an Excel workbook (through EPPlus) with the pages' text laid out in rows and
' columns as on the page.
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports OfficeOpenXml

Namespace FastReport.Export

    Public MustInherit Class ExportBase
        Implements IDisposable

        Public Property OpenAfterExport As Boolean

        Public Sub Export(report As Report, fileName As String)
            Using s = File.Create(fileName)
                Export(report, s)
            End Using
        End Sub

        Public Sub Export(report As Report, stream As Stream)
            If Not report.IsPrepared Then report.Prepare()
            Write(report.PreparedPages, stream)
        End Sub

        Protected MustOverride Sub Write(pages As PreparedPages, stream As Stream)

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace FastReport.Export.Pdf

    Public Class PDFExport
        Inherits ExportBase

        Public Property PrintOptimized As Boolean
        Public Property EmbeddingFonts As Boolean = True

        ''' <summary>Resolution the pages are drawn at (higher with PrintOptimized).</summary>
        Private ReadOnly Property Dpi As Single
            Get
                Return If(PrintOptimized, 200.0F, 150.0F)
            End Get
        End Property

        Protected Overrides Sub Write(pages As PreparedPages, stream As Stream)
            Dim offsets As New List(Of Long)
            Dim pos As Long = 0
            Dim put = Sub(bytes As Byte())
                          stream.Write(bytes, 0, bytes.Length)
                          pos += bytes.Length
                      End Sub
            Dim text = Sub(s As String) put(Encoding.ASCII.GetBytes(s))
            Dim beginObj = Sub(n As Integer)
                               While offsets.Count < n
                                   offsets.Add(0)
                               End While
                               offsets(n - 1) = pos
                               text(n & " 0 obj" & vbLf)
                           End Sub
            Dim count = pages.Count
            text("%PDF-1.4" & vbLf)
            beginObj(1)
            text("<< /Type /Catalog /Pages 2 0 R >>" & vbLf & "endobj" & vbLf)
            beginObj(2)
            Dim kids = String.Join(" ", Enumerable.Range(0, count).Select(Function(i) (3 + i * 3) & " 0 R"))
            text("<< /Type /Pages /Kids [" & kids & "] /Count " & count & " >>" & vbLf & "endobj" & vbLf)
            For i = 0 To count - 1
                Dim page = pages.GetPage(i)
                Dim w = (page.Width * 72.0F / 96.0F).ToString("0.##", CultureInfo.InvariantCulture)
                Dim h = (page.Height * 72.0F / 96.0F).ToString("0.##", CultureInfo.InvariantCulture)
                Dim jpeg As Byte(), pw, ph As Integer
                Using bmp = pages.Render(i, Dpi), ms As New MemoryStream()
                    bmp.Save(ms, ImageFormat.Jpeg)
                    jpeg = ms.ToArray()
                    pw = bmp.Width : ph = bmp.Height
                End Using
                Dim n = 3 + i * 3
                beginObj(n)
                text("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & w & " " & h & "] /Resources << /XObject << /Im0 " & (n + 2) & " 0 R >> >> /Contents " & (n + 1) & " 0 R >>" & vbLf & "endobj" & vbLf)
                Dim content = "q " & w & " 0 0 " & h & " 0 0 cm /Im0 Do Q"
                beginObj(n + 1)
                text("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream" & vbLf & "endobj" & vbLf)
                beginObj(n + 2)
                text("<< /Type /XObject /Subtype /Image /Width " & pw & " /Height " & ph & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & jpeg.Length & " >>" & vbLf & "stream" & vbLf)
                put(jpeg)
                text(vbLf & "endstream" & vbLf & "endobj" & vbLf)
            Next
            Dim xref = pos
            Dim sb As New StringBuilder()
            sb.Append("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                sb.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            sb.Append("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            text(sb.ToString())
        End Sub
    End Class

End Namespace

Namespace FastReport.Export.OoXML

    ''' <summary>Each prepared page's text goes to the sheet: one row per line of text on the page,
    ''' one column per distinct left edge; with SplitPages each page gets its own sheet.</summary>
    Public Class Excel2007Export
        Inherits ExportBase

        Public Property DataOnly As Boolean
        Public Property Wysiwyg As Boolean = True
        Public Property PageBreaks As Boolean = True
        Public Property SplitPages As Boolean

        Protected Overrides Sub Write(pages As PreparedPages, stream As Stream)
            Using package As New ExcelPackage()
                Dim sheet As ExcelWorksheet = Nothing
                Dim row = 0
                For i = 0 To pages.Count - 1
                    If sheet Is Nothing OrElse SplitPages Then
                        sheet = package.Workbook.Worksheets.Add("Page " & (i + 1))
                        row = 0
                    End If
                    Dim items = pages.GetPage(i).Items.Where(Function(it) it.Kind = ItemKind.Text AndAlso it.Text <> "").ToList()
                    Dim lefts = items.Select(Function(it) CInt(it.Bounds.Left)).Distinct().OrderBy(Function(x) x).ToList()
                    For Each line In items.GroupBy(Function(it) CInt(it.Bounds.Top)).OrderBy(Function(g) g.Key)
                        row += 1
                        For Each it In line
                            Dim cell = sheet.Cells(row, lefts.IndexOf(CInt(it.Bounds.Left)) + 1)
                            Dim d As Decimal
                            If Decimal.TryParse(it.Text, NumberStyles.Number, CultureInfo.CurrentCulture, d) Then cell.Value = d Else cell.Value = it.Text
                            If it.Font IsNot Nothing AndAlso it.Font.Bold Then cell.Style.Font.Bold = True
                        Next
                    Next
                    If PageBreaks AndAlso Not SplitPages AndAlso row > 0 Then sheet.Row(row).PageBreak = True
                Next
                If sheet Is Nothing Then package.Workbook.Worksheets.Add("Page 1")
                package.SaveAs(stream)
            End Using
        End Sub
    End Class

End Namespace

' Stand-in for FastReport's exports (not the vendor's code): a PDF that holds each prepared page
' as a picture with the page's text laid over it as invisible text (so it can be found, searched and
' copied; the content streams are not compressed and carry the text as UTF-8), and an Excel workbook (through EPPlus) with the pages' text laid out in rows and
' columns as on the page.
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports OfficeOpenXml

Namespace FastReport.Export

    Public MustInherit Class ExportBase
        Implements IDisposable

        ''' <summary>
        ''' OpenAfterExport is never read in this stub, so the file is not opened after export.
        ''' FastReport opens the exported file with its associated application when this is true.
        ''' </summary>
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
        ''' <summary>
        ''' EmbeddingFonts is never read here. The text layer's one font names Helvetica and carries
        ''' no glyphs whatever the setting, whereas FastReport embeds the fonts the report uses when
        ''' this is true.
        ''' </summary>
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
            Dim fontObj = 3 + count * 3
            Dim used As New SortedSet(Of Char)
            text("%PDF-1.4" & vbLf)
            beginObj(1)
            text("<< /Type /Catalog /Pages 2 0 R >>" & vbLf & "endobj" & vbLf)
            beginObj(2)
            Dim kids = String.Join(" ", Enumerable.Range(0, count).Select(Function(i) (3 + i * 3) & " 0 R"))
            text("<< /Type /Pages /Kids [" & kids & "] /Count " & count & " >>" & vbLf & "endobj" & vbLf)
            For i = 0 To count - 1
                Dim page = pages.GetPage(i)
                Dim w = (page.Width * 72.0F / Utils.Units.Inches).ToString("0.##", CultureInfo.InvariantCulture)
                Dim h = (page.Height * 72.0F / Utils.Units.Inches).ToString("0.##", CultureInfo.InvariantCulture)
                Dim jpeg As Byte(), pw, ph As Integer
                Using bmp = pages.Render(i, Dpi), ms As New MemoryStream()
                    bmp.Save(ms, ImageFormat.Jpeg)
                    jpeg = ms.ToArray()
                    pw = bmp.Width : ph = bmp.Height
                End Using
                Dim n = 3 + i * 3
                beginObj(n)
                text("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & w & " " & h & "] /Resources << /XObject << /Im0 " & (n + 2) & " 0 R >> /Font << /F1 " & fontObj & " 0 R >> >> /Contents " & (n + 1) & " 0 R >>" & vbLf & "endobj" & vbLf)
                Dim content = Encoding.UTF8.GetBytes("q " & w & " 0 0 " & h & " 0 0 cm /Im0 Do Q" & vbLf & TextLayer(page, used))
                beginObj(n + 1)
                text("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf)
                put(content)
                text(vbLf & "endstream" & vbLf & "endobj" & vbLf)
                beginObj(n + 2)
                text("<< /Type /XObject /Subtype /Image /Width " & pw & " /Height " & ph & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & jpeg.Length & " >>" & vbLf & "stream" & vbLf)
                put(jpeg)
                text(vbLf & "endstream" & vbLf & "endobj" & vbLf)
            Next
            ' One font for the text layer: its codes are UTF-8 sequences, each mapped to a CID and
            ' (ToUnicode) back to its character; no glyphs are needed, the text is not painted.
            Dim sysInfo = "/CIDSystemInfo << /Registry (Adobe) /Ordering (Identity) /Supplement 0 >>"
            beginObj(fontObj)
            text("<< /Type /Font /Subtype /Type0 /BaseFont /Helvetica /Encoding " & (fontObj + 2) & " 0 R /DescendantFonts [" & (fontObj + 1) & " 0 R] /ToUnicode " & (fontObj + 3) & " 0 R >>" & vbLf & "endobj" & vbLf)
            beginObj(fontObj + 1)
            text("<< /Type /Font /Subtype /CIDFontType2 /BaseFont /Helvetica " & sysInfo & " /FontDescriptor " & (fontObj + 4) & " 0 R /DW 500 /CIDToGIDMap /Identity >>" & vbLf & "endobj" & vbLf)
            Dim others = used.Where(Function(c) AscW(c) > 127).ToList()
            For Each toUnicode In {False, True}
                Dim cmap As New StringBuilder()
                cmap.Append("/CIDInit /ProcSet findresource begin" & vbLf & "12 dict begin" & vbLf & "begincmap" & vbLf & sysInfo & " def" & vbLf)
                cmap.Append("/CMapName /StandIn-UTF8" & If(toUnicode, "-UCS", "") & " def" & vbLf & "/CMapType " & If(toUnicode, 2, 1) & " def" & vbLf)
                cmap.Append("3 begincodespacerange" & vbLf & "<00> <7F>" & vbLf & "<C080> <DFBF>" & vbLf & "<E08080> <EFBFBF>" & vbLf & "endcodespacerange" & vbLf)
                cmap.Append(If(toUnicode, "1 beginbfrange" & vbLf & "<00> <7F> <0000>" & vbLf & "endbfrange", "1 begincidrange" & vbLf & "<00> <7F> 0" & vbLf & "endcidrange") & vbLf)
                For start = 0 To others.Count - 1 Step 100
                    Dim chunk = others.Skip(start).Take(100).ToList()
                    cmap.Append(chunk.Count & If(toUnicode, " beginbfchar", " begincidchar") & vbLf)
                    For Each c In chunk
                        Dim code = "<" & BitConverter.ToString(Encoding.UTF8.GetBytes(c.ToString())).Replace("-", "") & ">"
                        cmap.Append(code & " " & If(toUnicode, "<" & AscW(c).ToString("X4") & ">", AscW(c).ToString()) & vbLf)
                    Next
                    cmap.Append(If(toUnicode, "endbfchar", "endcidchar") & vbLf)
                Next
                cmap.Append("endcmap" & vbLf & "CMapName currentdict /CMap defineresource pop" & vbLf & "end" & vbLf & "end")
                beginObj(fontObj + If(toUnicode, 3, 2))
                text("<< /Type /CMap /CMapName /StandIn-UTF8" & If(toUnicode, "-UCS", "") & " " & sysInfo & " /Length " & cmap.Length & " >>" & vbLf & "stream" & vbLf & cmap.ToString() & vbLf & "endstream" & vbLf & "endobj" & vbLf)
            Next
            beginObj(fontObj + 4)
            text("<< /Type /FontDescriptor /FontName /Helvetica /Flags 32 /FontBBox [0 -200 1000 900] /ItalicAngle 0 /Ascent 900 /Descent -200 /CapHeight 700 /StemV 80 >>" & vbLf & "endobj" & vbLf)
            Dim xref = pos
            Dim sb As New StringBuilder()
            sb.Append("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                sb.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            sb.Append("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            text(sb.ToString())
        End Sub

        Private Shared ReadOnly Measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))

        ''' <summary>The page's text items as invisible text (render mode 3), one line of an item per
        ''' string, placed over where the picture shows it and squeezed to the width it takes there.
        ''' The characters used are added to used (the font's CMaps list them).</summary>
        Private Shared Function TextLayer(page As PreparedPage, used As SortedSet(Of Char)) As String
            Dim sb As New StringBuilder()
            Dim f2 = Function(v As Single) v.ToString("0.##", CultureInfo.InvariantCulture)
            For Each it In page.Items
                If (it.Kind <> ItemKind.Text AndAlso it.Kind <> ItemKind.Barcode) OrElse String.IsNullOrEmpty(it.Text) Then Continue For
                Dim font = If(it.Font, New Font("Arial", 10.0F))
                Dim size = font.SizeInPoints * Utils.Units.Inches / 72.0F
                Dim r = it.Bounds, h = it.HorzAlign, v = it.VertAlign
                If it.Kind = ItemKind.Barcode Then
                    h = HorzAlign.Center : v = VertAlign.Center
                    If it.Bars IsNot Nothing AndAlso it.Bars.Length > 0 Then r = New RectangleF(r.X, r.Bottom - size * 1.4F, r.Width, size * 1.4F)
                Else
                    r = New RectangleF(r.X + it.Padding.Left, r.Y + it.Padding.Top, r.Width - it.Padding.Horizontal, r.Height - it.Padding.Vertical)
                End If
                Dim lines = it.Text.Replace(vbCrLf, vbLf).Split(ChrW(10))
                Dim lineH = size * 1.15F
                Dim top = If(v = VertAlign.Center, r.Y + (r.Height - lines.Length * lineH) / 2, If(v = VertAlign.Bottom, r.Bottom - lines.Length * lineH, r.Y))
                Using uf = PreparedPage.UnitFont(font)
                    For i = 0 To lines.Length - 1
                        Dim chars = lines(i).Select(Function(c) If(AscW(c) < 32, " "c, If(Char.IsSurrogate(c), "?"c, c))).ToArray()
                        Dim line = New String(chars).TrimEnd()
                        If line = "" Then Continue For
                        For Each c In line
                            used.Add(c)
                        Next
                        Dim width = Measure.MeasureString(line, uf, PointF.Empty, StringFormat.GenericTypographic).Width
                        If r.Width > 0 Then width = Math.Min(width, r.Width)
                        Dim x = If(h = HorzAlign.Center, r.X + (r.Width - width) / 2, If(h = HorzAlign.Right, r.Right - width, r.X))
                        Dim baseline = top + i * lineH + size * 0.85F
                        Dim pt = font.SizeInPoints
                        Dim scale = 100.0F * width * 0.75F / (line.Length * pt * 0.5F)
                        sb.Append("BT /F1 " & f2(pt) & " Tf 3 Tr " & f2(scale) & " Tz 1 0 0 1 " & f2(x * 0.75F) & " " & f2((page.Height - baseline) * 0.75F) & " Tm (")
                        sb.Append(line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)"))
                        sb.Append(") Tj ET" & vbLf)
                    Next
                End Using
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace

Namespace FastReport.Export.OoXML

    ''' <summary>Each prepared page's text goes to the sheet: one row per line of text on the page,
    ''' one column per distinct left edge; with SplitPages each page gets its own sheet.</summary>
    Public Class Excel2007Export
        Inherits ExportBase

        ''' <summary>
        ''' DataOnly and Wysiwyg are never read in this stub, so every page's text items are
        ''' exported the same way. FastReport limits the output to data bands under DataOnly and
        ''' follows the page layout more closely under Wysiwyg.
        ''' </summary>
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

' Stand-in for the DevExpress XtraGrid library (not the vendor's code): plain export and printing of the rows a view
' shows (visible columns, display texts, footer summaries): .xlsx (SpreadsheetML in a zip), .pdf (one text page per
' block of rows), tab/comma text, and print / print preview through System.Drawing.Printing.
Imports System.Drawing.Printing
Imports System.IO
Imports System.IO.Compression
Imports System.Security
Imports System.Text
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Friend NotInheritable Class GridExport
        Private Sub New()
        End Sub

        ''' <summary>Header, rows and footer of the view as text cells; numbers stay numbers for the spreadsheet.</summary>
        Private Shared Function Table(view As ColumnView, ByRef numeric As List(Of Boolean)) As List(Of Object())
            Dim cols = view.VisibleColumnList()
            Dim rows As New List(Of Object())
            rows.Add(cols.Select(Function(c) CObj(c.GetCaption)).ToArray())
            For h = 0 To view.RowCount - 1
                Dim hh = h
                rows.Add(cols.Select(Function(c)
                                         Dim v = view.GetRowCellValue(hh, c)
                                         If v IsNot Nothing AndAlso Internal.CriteriaExpression.IsNumber(v) AndAlso c.ColumnEdit Is Nothing Then Return v
                                         Return CObj(view.GetRowCellDisplayText(hh, c))
                                     End Function).ToArray())
            Next
            If cols.Any(Function(c) c.Summary.Count > 0) Then
                rows.Add(cols.Select(Function(c) CObj(If(c.Summary.Count = 0, "", c.Summary(0).GetDisplayText(c.Summary(0).SummaryValue)))).ToArray())
            End If
            numeric = Nothing
            Return rows
        End Function

        Public Shared Sub ToText(view As ColumnView, path As String, separator As String)
            If view Is Nothing Then Return
            Dim numeric As List(Of Boolean) = Nothing
            Dim sb As New StringBuilder()
            For Each r In Table(view, numeric)
                sb.AppendLine(String.Join(separator, r.Select(Function(v) Convert.ToString(v))))
            Next
            File.WriteAllText(path, sb.ToString(), Encoding.UTF8)
        End Sub

        Private Shared Function ColName(i As Integer) As String
            Dim s = ""
            i += 1
            While i > 0
                Dim m = (i - 1) Mod 26
                s = ChrW(65 + m) & s
                i = (i - m) \ 26
            End While
            Return s
        End Function

        Public Shared Sub ToXlsx(view As ColumnView, path As String)
            If view Is Nothing Then Return
            Dim numeric As List(Of Boolean) = Nothing
            Dim rows = Table(view, numeric)
            Dim sheet As New StringBuilder()
            sheet.Append("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
            For r = 0 To rows.Count - 1
                sheet.Append("<row r=""").Append(r + 1).Append(""">")
                For c = 0 To rows(r).Length - 1
                    Dim v = rows(r)(c)
                    Dim cref = ColName(c) & (r + 1)
                    If v IsNot Nothing AndAlso Internal.CriteriaExpression.IsNumber(v) Then
                        sheet.Append("<c r=""").Append(cref).Append("""><v>").Append(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)).Append("</v></c>")
                    Else
                        sheet.Append("<c r=""").Append(cref).Append(""" t=""inlineStr""><is><t>").Append(SecurityElement.Escape(Convert.ToString(v))).Append("</t></is></c>")
                    End If
                Next
                sheet.Append("</row>")
            Next
            sheet.Append("</sheetData></worksheet>")
            If File.Exists(path) Then File.Delete(path)
            Using zip = ZipFile.Open(path, ZipArchiveMode.Create)
                Dim put = Sub(name As String, text As String)
                              Using w As New StreamWriter(zip.CreateEntry(name).Open(), New UTF8Encoding(False))
                                  w.Write(text)
                              End Using
                          End Sub
                put("[Content_Types].xml", "<?xml version=""1.0"" encoding=""UTF-8""?><Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>")
                put("_rels/.rels", "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>")
                put("xl/workbook.xml", "<?xml version=""1.0"" encoding=""UTF-8""?><workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets><sheet name=""Sheet1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>")
                put("xl/_rels/workbook.xml.rels", "<?xml version=""1.0"" encoding=""UTF-8""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>")
                put("xl/worksheets/sheet1.xml", sheet.ToString())
            End Using
        End Sub

        ''' <summary>A plain PDF: the rows as monospaced text lines, 60 lines a page.</summary>
        Public Shared Sub ToPdf(view As ColumnView, path As String)
            If view Is Nothing Then Return
            Dim numeric As List(Of Boolean) = Nothing
            Dim rows = Table(view, numeric)
            Dim widths = Enumerable.Range(0, If(rows.Count = 0, 0, rows(0).Length)).Select(Function(c) Math.Min(30, rows.Max(Function(r) Convert.ToString(r(c)).Length))).ToArray()
            ' Each cell is padded and then cut to at most 30 characters, so longer texts are
            ' truncated in this PDF; DevExpress's PDF export draws the grid with the view's fonts
            ' and column widths instead.
            Dim lines = rows.Select(Function(r) String.Join(" | ", r.Select(Function(v, c) Convert.ToString(v).PadRight(widths(c)).Substring(0, widths(c))))).ToList()
            Dim pages = Enumerable.Range(0, Math.Max(1, CInt(Math.Ceiling(lines.Count / 60.0)))).Select(Function(p) lines.Skip(p * 60).Take(60).ToList()).ToList()
            Dim objects As New List(Of String)
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" & String.Join(" ", pages.Select(Function(p, i) (4 + i * 2) & " 0 R")) & "] /Count " & pages.Count & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
            For Each pg In pages
                Dim content As New StringBuilder("BT /F1 7 Tf 20 570 Td 9 TL ")
                For Each l In pg
                    content.Append("(").Append(l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")).Append(") Tj T* ")
                Next
                content.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (objects.Count + 2) & " 0 R >>")
                ' All page text goes through code page 1252 and the built-in Courier font, so
                ' characters outside that code page do not come through as written, unlike
                ' DevExpress's PDF export.
                Dim bytes = Encoding.GetEncoding(1252).GetBytes(content.ToString())
                objects.Add("<< /Length " & bytes.Length & " >>" & vbLf & "stream" & vbLf & Encoding.GetEncoding(1252).GetString(bytes) & vbLf & "endstream")
            Next
            Dim enc = Encoding.GetEncoding(1252)
            Using fs As New FileStream(path, FileMode.Create, FileAccess.Write)
                Dim offsets As New List(Of Long)
                Dim write = Sub(s As String)
                                Dim b = enc.GetBytes(s)
                                fs.Write(b, 0, b.Length)
                            End Sub
                write("%PDF-1.4" & vbLf)
                For i = 0 To objects.Count - 1
                    offsets.Add(fs.Position)
                    write((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref = fs.Position
                write("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
            End Using
        End Sub

        Private Shared Function CreateDocument(view As ColumnView) As PrintDocument
            Dim numeric As List(Of Boolean) = Nothing
            Dim rows = Table(view, numeric)
            Dim doc As New PrintDocument()
            Dim nextRow = 0
            AddHandler doc.BeginPrint, Sub() nextRow = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          Using f As New Font("Arial", 8)
                                              Dim area = e.MarginBounds
                                              Dim n = If(rows.Count = 0, 1, rows(0).Length)
                                              ' Every column here gets an equal share of the page
                                              ' width, whatever widths the view's columns have;
                                              ' DevExpress printing lays the printed columns out
                                              ' from the view's own column widths.
                                              Dim w = CSng(area.Width / Math.Max(1, n))
                                              Dim y = CSng(area.Top)
                                              Dim lineH = f.GetHeight(e.Graphics) + 2
                                              If nextRow > 0 AndAlso rows.Count > 0 Then
                                                  DrawRow(e.Graphics, rows(0), f, area.Left, y, w)
                                                  y += lineH
                                              End If
                                              While nextRow < rows.Count AndAlso y + lineH <= area.Bottom
                                                  DrawRow(e.Graphics, rows(nextRow), f, area.Left, y, w)
                                                  y += lineH
                                                  nextRow += 1
                                              End While
                                              e.HasMorePages = nextRow < rows.Count
                                          End Using
                                      End Sub
            Return doc
        End Function

        Private Shared Sub DrawRow(g As Graphics, row As Object(), f As Font, left As Single, y As Single, w As Single)
            For c = 0 To row.Length - 1
                g.DrawString(Convert.ToString(row(c)), f, Brushes.Black, New RectangleF(left + c * w, y, w - 2, f.GetHeight(g) + 2))
            Next
        End Sub

        Public Shared Sub ShowPreview(view As ColumnView)
            If view Is Nothing Then Return
            Using dlg As New PrintPreviewDialog() With {.Document = CreateDocument(view), .Width = 900, .Height = 700}
                dlg.ShowDialog(view.GridControl?.FindForm())
            End Using
        End Sub

        Public Shared Sub Print(view As ColumnView)
            If view Is Nothing Then Return
            CreateDocument(view).Print()
        End Sub
    End Class
End Namespace

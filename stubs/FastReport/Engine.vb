' Stand-in for FastReport's report engine (not the vendor's code): lays a report's bands out into
' prepared pages and fills the text from the registered data, parameters and totals.
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports FastReport.Data

Namespace FastReport

    Friend Class Engine

        Private Const MmToUnits As Single = Utils.Units.Millimeters
        Private Const TotalPagesMark As String = ChrW(1) & "TP" & ChrW(1)

        Private ReadOnly _report As Report
        Private _template As ReportPage
        Private _page As PreparedPage
        Private _y As Single
        Private _pageNumber As Integer
        Private _rowNumber As Integer
        Private ReadOnly _measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))

        Public Sub New(report As Report)
            _report = report
        End Sub

        Public Sub Run()
            For Each t In _report.Dictionary.Totals
                t.Reset()
            Next
            For Each template In _report.Pages
                If Not template.Visible Then Continue For
                _template = template
                StartPage(True)
                For Each band In template.Bands
                    If Not band.Visible Then Continue For
                    ' Only data bands and their headers and footers are printed in this loop, plus
                    ' the summary below. Other band kinds, such as group headers or child bands,
                    ' never reach the page here, although FastReport prints them.
                    If TypeOf band Is DataBand Then
                        RunData(DirectCast(band, DataBand))
                    ElseIf TypeOf band Is DataHeaderBand OrElse TypeOf band Is DataFooterBand Then
                        Emit(band)
                    End If
                Next
                For Each band In template.Bands.OfType(Of ReportSummaryBand)()
                    Emit(band)
                Next
                EndPage()
            Next
            Dim total = _report.PreparedPages.Count.ToString(CultureInfo.CurrentCulture)
            For Each p In _report.PreparedPages.Pages
                For Each it In p.Items
                    If it.Text.Contains(TotalPagesMark) Then it.Text = it.Text.Replace(TotalPagesMark, total)
                Next
            Next
            _measure.Dispose()
        End Sub

        Private ReadOnly Property Bottom As Single
            Get
                Dim footer = _template.Bands.OfType(Of PageFooterBand)().Where(Function(b) b.Visible).Sum(Function(b) b.Height)
                Return (_template.PaperHeight - _template.BottomMargin) * MmToUnits - footer
            End Get
        End Property

        ''' <summary>Opens a page: the report title first (on the report's first page), then the page headers.</summary>
        Private Sub StartPage(Optional withTitle As Boolean = False)
            _pageNumber += 1
            _page = New PreparedPage With {.Width = _template.PaperWidth * MmToUnits, .Height = _template.PaperHeight * MmToUnits}
            _report.PreparedPages.Pages.Add(_page)
            _y = _template.TopMargin * MmToUnits
            If withTitle Then
                For Each band In _template.Bands.OfType(Of ReportTitleBand)()
                    If band.Visible Then Place(band, Layout(band))
                Next
            End If
            For Each band In _template.Bands
                If band.Visible AndAlso (TypeOf band Is PageHeaderBand OrElse TypeOf band Is ColumnHeaderBand) Then Place(band, Layout(band))
            Next
        End Sub

        Private Sub EndPage()
            For Each band In _template.Bands.OfType(Of PageFooterBand)()
                If Not band.Visible Then Continue For
                Dim items = Layout(band)
                If Not _template.UnlimitedHeight Then _y = Math.Max(_y, (_template.PaperHeight - _template.BottomMargin) * MmToUnits - band.Height)
                Place(band, items)
            Next
            If _template.UnlimitedHeight Then _page.Height = _y + _template.BottomMargin * MmToUnits
        End Sub

        Private Sub RunData(band As DataBand)
            Dim source As DataSourceBase = Nothing
            Dim count As Integer
            If band.DataSourceName = "" Then
                count = 1
            Else
                source = _report.GetDataSource(band.DataSourceName)
                If source IsNot Nothing AndAlso (source.Enabled OrElse _report.Dictionary.LayoutSources.Contains(source.Name)) Then count = source.RowCount
            End If
            If count = 0 Then Return
            If band.Header IsNot Nothing AndAlso band.Header.Visible Then Emit(band.Header)
            Dim totals = _report.Dictionary.Totals.Where(Function(t) String.Equals(t.Evaluator, band.Name, StringComparison.OrdinalIgnoreCase)).ToList()
            For i = 0 To count - 1
                If source IsNot Nothing Then source.CurrentIndex = i
                _rowNumber = i + 1
                If band.StartNewPage AndAlso i > 0 Then
                    EndPage()
                    StartPage()
                End If
                Emit(band)
                For Each t In totals
                    t.Add(EvalValue(Unbracket(t.Expression)))
                Next
            Next
            If band.Footer IsNot Nothing AndAlso band.Footer.Visible Then Emit(band.Footer)
            If source IsNot Nothing Then source.CurrentIndex = 0
            _rowNumber = 0
        End Sub

        ''' <summary>Prints a band at the current height, first starting a new page when it does not fit.</summary>
        Private Sub Emit(band As BandBase)
            Dim items = Layout(band)
            Dim h = BandHeight(band, items)
            If Not _template.UnlimitedHeight AndAlso _y + h > Bottom AndAlso _page.Items.Count > 0 Then
                EndPage()
                StartPage()
                items = Layout(band)
            End If
            Place(band, items)
        End Sub

        Private Function BandHeight(band As BandBase, items As List(Of PreparedItem)) As Single
            Dim h = band.Height
            For Each it In items
                h = Math.Max(h, it.Bounds.Bottom)
            Next
            Return h
        End Function

        Private Sub Place(band As BandBase, items As List(Of PreparedItem))
            Dim left = _template.LeftMargin * MmToUnits
            Dim h = BandHeight(band, items)
            For Each it In items
                it.Bounds.Offset(left, _y)
                _page.Items.Add(it)
            Next
            _y += h
        End Sub

        ''' <summary>The band's objects with their values, relative to the band's top-left corner.</summary>
        Private Function Layout(band As BandBase) As List(Of PreparedItem)
            Dim list As New List(Of PreparedItem)
            For Each o In band.Objects
                If Not o.Visible Then Continue For
                Dim it As New PreparedItem With {.Bounds = New RectangleF(o.Left, o.Top, o.Width, o.Height), .FillColor = o.FillColor, .Border = o.Border}
                Dim txt = TryCast(o, TextObject)
                If txt IsNot Nothing Then
                    it.Kind = ItemKind.Text
                    it.Text = Fill(txt.Text, txt)
                    it.Font = txt.Font : it.TextColor = txt.TextColor : it.HorzAlign = txt.HorzAlign : it.VertAlign = txt.VertAlign
                    it.WordWrap = txt.WordWrap : it.Padding = txt.Padding
                    If txt.CanGrow OrElse txt.CanShrink Then
                        Using f = PreparedPage.UnitFont(txt.Font), sf = PreparedPage.Format(txt.HorzAlign, txt.VertAlign, txt.WordWrap)
                            Dim need = _measure.MeasureString(If(it.Text = "", " ", it.Text), f, New SizeF(Math.Max(1, o.Width - txt.Padding.Horizontal), 100000), sf).Height + txt.Padding.Vertical
                            If (txt.CanGrow AndAlso need > o.Height) OrElse (txt.CanShrink AndAlso need < o.Height) Then it.Bounds.Height = need
                        End Using
                    End If
                ElseIf TypeOf o Is LineObject Then
                    it.Kind = ItemKind.Line
                ElseIf TypeOf o Is Barcode.BarcodeObject Then
                    Dim bc = DirectCast(o, Barcode.BarcodeObject)
                    Dim data = If(bc.DataColumn <> "", Convert.ToString(EvalValue(bc.DataColumn), CultureInfo.InvariantCulture), Fill(bc.Text, Nothing))
                    it.Kind = ItemKind.Barcode
                    it.Bars = Barcode.BarEncoder.Encode(If(data, "").Trim())
                    it.Text = If(bc.ShowText, data, "")
                    ' The caption under the bars always uses Arial 8 here, whereas FastReport
                    ' draws it in the barcode object's own font.
                    it.Font = New Font("Arial", 8.0F)
                ElseIf TypeOf o Is PictureObject Then
                    it.Kind = ItemKind.Picture
                    it.Image = PictureOf(DirectCast(o, PictureObject))
                End If
                list.Add(it)
            Next
            Return list
        End Function

        Private Function PictureOf(p As PictureObject) As Image
            If p.Image IsNot Nothing Then Return p.Image
            Try
                If p.DataColumn <> "" Then
                    Dim bytes = TryCast(EvalValue(p.DataColumn), Byte())
                    If bytes IsNot Nothing AndAlso bytes.Length > 0 Then Return Image.FromStream(New MemoryStream(bytes))
                End If
                Dim path = Report.ResolvePath(Fill(p.ImageLocation, Nothing))
                If path <> "" AndAlso File.Exists(path) Then Return Image.FromFile(path)
            Catch ex As Exception
                ' An unreadable picture is left out, as an empty picture box.
            End Try
            Return Nothing
        End Function

        ''' <summary>Replaces each [expression] in the text with its value.</summary>
        Friend Function Fill(text As String, owner As TextObject) As String
            If String.IsNullOrEmpty(text) OrElse text.IndexOf("["c) < 0 Then Return If(text, "")
            Dim sb As New Text.StringBuilder()
            Dim i = 0
            While i < text.Length
                Dim open = text.IndexOf("["c, i)
                If open < 0 Then
                    sb.Append(text, i, text.Length - i)
                    Exit While
                End If
                Dim close = MatchingBracket(text, open)
                If close < 0 Then
                    sb.Append(text, i, text.Length - i)
                    Exit While
                End If
                sb.Append(text, i, open - i)
                sb.Append(FormatValue(EvalValue(text.Substring(open + 1, close - open - 1)), owner))
                i = close + 1
            End While
            Return sb.ToString()
        End Function

        Private Shared Function MatchingBracket(text As String, open As Integer) As Integer
            Dim depth = 0
            For k = open To text.Length - 1
                If text(k) = "["c Then depth += 1
                If text(k) = "]"c Then
                    depth -= 1
                    If depth = 0 Then Return k
                End If
            Next
            Return -1
        End Function

        Private Shared Function Unbracket(expr As String) As String
            expr = If(expr, "").Trim()
            If expr.StartsWith("[") AndAlso MatchingBracket(expr, 0) = expr.Length - 1 Then Return expr.Substring(1, expr.Length - 2)
            Return expr
        End Function

        ''' <summary>Value of one expression: a system variable, total, parameter or Source.Column.</summary>
        Friend Function EvalValue(expr As String) As Object
            expr = Unbracket(expr)
            If expr.Contains("[") Then Return Arithmetic(expr)
            ' Only these system names, totals, parameters, Source.Column lookups and bracketed
            ' arithmetic are understood. Any other expression yields Nothing and prints as empty
            ' text, whereas FastReport compiles bracketed expressions as script code and reports
            ' the ones it cannot build.
            Select Case expr
                Case "Page#", "Page" : Return _pageNumber
                Case "TotalPages#", "TotalPages" : Return TotalPagesMark
                Case "Row#", "LineNumber#", "AbsRow#" : Return _rowNumber
                Case "Date" : Return Date.Now
            End Select
            Dim total = _report.Dictionary.Totals.FirstOrDefault(Function(t) String.Equals(t.Name, expr, StringComparison.OrdinalIgnoreCase))
            If total IsNot Nothing Then Return total.Value
            Dim p As Parameter = Nothing
            If _report.Dictionary.Params.TryGetValue(expr, p) Then Return p.Value
            ' Source.Column; a source name may itself hold dots (DataSet.Table.Column).
            Dim dot = expr.LastIndexOf("."c)
            While dot > 0
                Dim source = _report.GetDataSource(expr.Substring(0, dot))
                If source IsNot Nothing Then Return source.GetValue(expr.Substring(dot + 1))
                dot = expr.LastIndexOf("."c, dot - 1)
            End While
            If expr.Contains(".") Then
                ' Set.Table.Column where only Table.Column is registered.
                Dim parts = expr.Split("."c)
                If parts.Length >= 3 Then Return EvalValue(String.Join(".", parts.Skip(1)))
            End If
            Return Nothing
        End Function

        ''' <summary>An expression over [values], numbers and + - * / ( ): each value is put in as
        ''' an invariant number (or quoted text) and the whole is computed by DataTable.Compute.</summary>
        Private Function Arithmetic(expr As String) As Object
            Dim sb As New Text.StringBuilder()
            Dim i = 0
            While i < expr.Length
                If expr(i) = "["c Then
                    Dim close = MatchingBracket(expr, i)
                    If close < 0 Then Exit While
                    Dim v = EvalValue(expr.Substring(i + 1, close - i - 1))
                    If v Is Nothing Then
                        sb.Append("0")
                    ElseIf IsNumeric(v) AndAlso Not TypeOf v Is String Then
                        sb.Append(Convert.ToDecimal(v).ToString(CultureInfo.InvariantCulture))
                    Else
                        sb.Append("'" & Convert.ToString(v, CultureInfo.CurrentCulture).Replace("'", "''") & "'")
                    End If
                    i = close + 1
                Else
                    sb.Append(expr(i))
                    i += 1
                End If
            End While
            Try
                Using t As New DataTable()
                    Return t.Compute(sb.ToString(), "")
                End Using
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Shared Function FormatValue(value As Object, owner As TextObject) As String
            If value Is Nothing Then Return ""
            Dim s = TryCast(value, String)
            If s IsNot Nothing Then Return s
            If owner IsNot Nothing Then
                If owner.HideZeros AndAlso IsNumeric(value) AndAlso Convert.ToDecimal(value) = 0D Then Return ""
                Dim fmt = TryCast(value, IFormattable)
                Select Case owner.Format
                    ' Currency is formatted exactly like Number here, as a grouped number with no
                    ' currency symbol, unlike FastReport's currency format.
                    Case "Number", "Currency"
                        If IsNumeric(value) Then Return Convert.ToDecimal(value).ToString("N" & owner.DecimalDigits, CultureInfo.CurrentCulture)
                    Case "Percent"
                        If IsNumeric(value) Then Return Convert.ToDecimal(value).ToString("P" & owner.DecimalDigits, CultureInfo.CurrentCulture)
                    Case "Date", "Time", "Custom"
                        If fmt IsNot Nothing Then Return fmt.ToString(If(owner.FormatPattern <> "", owner.FormatPattern, If(owner.Format = "Time", "t", "d")), CultureInfo.CurrentCulture)
                End Select
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

    End Class

End Namespace

' Stand-in for the FastReport .NET report model (not the vendor's code), written from the calls of
' 003 and 007: a report holds pages, a page holds bands, a band holds text, line, picture and
' barcode objects. The layout is read from and written to the .frx XML that the parts ship
' (ReportPage, ReportTitleBand, PageHeaderBand, DataBand with DataSource, DataHeaderBand,
' DataFooterBand, ReportSummaryBand, PageFooterBand, TextObject, LineObject, BarcodeObject,
' PictureObject; Dictionary with TableDataSource, Parameter and Total). Sizes are in report units
' (1/96 inch); paper sizes and margins in millimetres.
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports System.Xml.Linq

Namespace FastReport

    Public Enum HorzAlign
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum VertAlign
        Top
        Center
        Bottom
    End Enum

    <Flags>
    Public Enum BorderLines
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
        All = 15
    End Enum

    Public Class Border
        Public Property Lines As BorderLines
        Public Property Color As Color = Color.Black
        Public Property Width As Single = 1.0F
    End Class

    ''' <summary>Anything with a name and a place on its parent.</summary>
    Public MustInherit Class ComponentBase
        Public Property Name As String = ""
        Public Property Left As Single
        Public Property Top As Single
        Public Overridable Property Width As Single
        Public Overridable Property Height As Single
        Public Property Visible As Boolean = True
        Public Property Parent As ComponentBase

        ''' <summary>Children in layout order (bands of a page, objects of a band).</summary>
        Friend Overridable Iterator Function Children() As IEnumerable(Of ComponentBase)
        End Function

        Friend Overridable Sub ReadXml(e As XElement)
            Name = Attr(e, "Name", Name)
            Left = AttrF(e, "Left", Left)
            Top = AttrF(e, "Top", Top)
            Width = AttrF(e, "Width", Width)
            Height = AttrF(e, "Height", Height)
            Visible = AttrB(e, "Visible", Visible)
        End Sub

        Friend Overridable Sub WriteXml(e As XElement)
            e.SetAttributeValue("Name", Name)
            If Left <> 0 Then e.SetAttributeValue("Left", NumberText(Left))
            If Top <> 0 Then e.SetAttributeValue("Top", NumberText(Top))
            e.SetAttributeValue("Width", NumberText(Width))
            e.SetAttributeValue("Height", NumberText(Height))
            If Not Visible Then e.SetAttributeValue("Visible", "false")
        End Sub
    End Class

    ''' <summary>An object drawn on a band.</summary>
    Public MustInherit Class ReportComponentBase
        Inherits ComponentBase

        Public Property Border As New Border()
        Public Property FillColor As Color = Color.Transparent
        Public Property CanGrow As Boolean
        Public Property CanShrink As Boolean

        Friend Overrides Sub ReadXml(e As XElement)
            MyBase.ReadXml(e)
            Border.Lines = ParseEnum(Of BorderLines)(Attr(e, "Border.Lines", ""), BorderLines.None)
            Border.Color = ParseColor(Attr(e, "Border.Color", ""), Border.Color)
            Border.Width = AttrF(e, "Border.Width", Border.Width)
            FillColor = ParseColor(Attr(e, "Fill.Color", ""), FillColor)
            CanGrow = AttrB(e, "CanGrow", CanGrow)
            CanShrink = AttrB(e, "CanShrink", CanShrink)
        End Sub

        Friend Overrides Sub WriteXml(e As XElement)
            MyBase.WriteXml(e)
            If Border.Lines <> BorderLines.None Then
                e.SetAttributeValue("Border.Lines", Border.Lines.ToString())
                e.SetAttributeValue("Border.Color", ColorText(Border.Color))
                e.SetAttributeValue("Border.Width", NumberText(Border.Width))
            End If
            If FillColor <> Color.Transparent Then e.SetAttributeValue("Fill.Color", ColorText(FillColor))
            If CanGrow Then e.SetAttributeValue("CanGrow", "true")
            If CanShrink Then e.SetAttributeValue("CanShrink", "true")
        End Sub
    End Class

    ''' <summary>Text with [expressions] filled in when the report is prepared.</summary>
    Public Class TextObject
        Inherits ReportComponentBase

        Public Property Text As String = ""
        Public Property Font As Font = New Font("Arial", 10.0F)
        Public Property TextColor As Color = Color.Black
        Public Property HorzAlign As HorzAlign
        Public Property VertAlign As VertAlign
        Public Property WordWrap As Boolean = True
        Public Property Padding As Padding = New Padding(2, 0, 2, 0)
        ''' <summary>Number, Currency, Date, Time, Percent, Custom or General.</summary>
        Public Property Format As String = ""
        Public Property FormatPattern As String = ""
        Public Property DecimalDigits As Integer = 2
        Public Property HideZeros As Boolean

        Friend Overrides Sub ReadXml(e As XElement)
            MyBase.ReadXml(e)
            Text = Attr(e, "Text", Text)
            Font = ParseFont(Attr(e, "Font", ""), Font)
            TextColor = ParseColor(Attr(e, "TextFill.Color", Attr(e, "TextColor", "")), TextColor)
            HorzAlign = ParseEnum(Of HorzAlign)(Attr(e, "HorzAlign", ""), HorzAlign)
            VertAlign = ParseEnum(Of VertAlign)(Attr(e, "VertAlign", ""), VertAlign)
            WordWrap = AttrB(e, "WordWrap", WordWrap)
            HideZeros = AttrB(e, "HideZeros", HideZeros)
            Dim pad = Attr(e, "Padding", "")
            If pad <> "" Then
                Dim p = pad.Split(","c).Select(Function(s) CInt(Val(s))).ToArray()
                If p.Length = 4 Then Padding = New Padding(p(0), p(1), p(2), p(3))
            End If
            ' Format is kept here as a bare name string, with the pattern and decimal digits
            ' stored beside it. In FastReport, TextObject.Format holds a format object (number,
            ' currency, date and so on) that formats the value itself.
            Format = Attr(e, "Format", "")
            FormatPattern = Attr(e, "Format.Format", "")
            DecimalDigits = CInt(AttrF(e, "Format.DecimalDigits", DecimalDigits))
        End Sub

        Friend Overrides Sub WriteXml(e As XElement)
            MyBase.WriteXml(e)
            e.SetAttributeValue("Text", Text)
            e.SetAttributeValue("Font", FontText(Font))
            If TextColor <> Color.Black Then e.SetAttributeValue("TextFill.Color", ColorText(TextColor))
            If HorzAlign <> HorzAlign.Left Then e.SetAttributeValue("HorzAlign", HorzAlign.ToString())
            If VertAlign <> VertAlign.Top Then e.SetAttributeValue("VertAlign", VertAlign.ToString())
            If Not WordWrap Then e.SetAttributeValue("WordWrap", "false")
            e.SetAttributeValue("Padding", String.Join(", ", Padding.Left, Padding.Top, Padding.Right, Padding.Bottom))
            If Format <> "" Then
                e.SetAttributeValue("Format", Format)
                If FormatPattern <> "" Then e.SetAttributeValue("Format.Format", FormatPattern)
                e.SetAttributeValue("Format.DecimalDigits", DecimalDigits)
            End If
        End Sub
    End Class

    ''' <summary>A straight line from (Left,Top) over (Width,Height).</summary>
    Public Class LineObject
        Inherits ReportComponentBase
    End Class

    ''' <summary>A picture from a file, a data column (bytes) or an image set in code.</summary>
    Public Class PictureObject
        Inherits ReportComponentBase

        Public Property Image As Image
        Public Property DataColumn As String = ""
        Public Property ImageLocation As String = ""

        Friend Overrides Sub ReadXml(e As XElement)
            MyBase.ReadXml(e)
            DataColumn = Attr(e, "DataColumn", "")
            ImageLocation = Attr(e, "ImageLocation", "")
        End Sub

        Friend Overrides Sub WriteXml(e As XElement)
            MyBase.WriteXml(e)
            If DataColumn <> "" Then e.SetAttributeValue("DataColumn", DataColumn)
            If ImageLocation <> "" Then e.SetAttributeValue("ImageLocation", ImageLocation)
        End Sub
    End Class

    ''' <summary>Children of one component; each added item gets it as its parent.</summary>
    Public Class OwnedCollection(Of T As ComponentBase)
        Inherits Collection(Of T)

        Private ReadOnly _owner As ComponentBase

        Friend Sub New(owner As ComponentBase)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class ReportComponentCollection
        Inherits OwnedCollection(Of ReportComponentBase)

        Friend Sub New(owner As ComponentBase)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>A horizontal strip of a page, printed once, per page or per data row.</summary>
    Public MustInherit Class BandBase
        Inherits ComponentBase

        Public Sub New()
            Objects = New ReportComponentCollection(Me)
            Height = Utils.Units.Centimeters
        End Sub

        Public ReadOnly Property Objects As ReportComponentCollection
        Public Property CanGrow As Boolean
        Public Property CanShrink As Boolean
        Public Property StartNewPage As Boolean

        Friend Overrides Iterator Function Children() As IEnumerable(Of ComponentBase)
            For Each o In Objects
                Yield o
            Next
        End Function

        Friend Overrides Sub ReadXml(e As XElement)
            MyBase.ReadXml(e)
            CanGrow = AttrB(e, "CanGrow", CanGrow)
            CanShrink = AttrB(e, "CanShrink", CanShrink)
            StartNewPage = AttrB(e, "StartNewPage", StartNewPage)
        End Sub

        Friend Overrides Sub WriteXml(e As XElement)
            MyBase.WriteXml(e)
            If CanGrow Then e.SetAttributeValue("CanGrow", "true")
            If CanShrink Then e.SetAttributeValue("CanShrink", "true")
            If StartNewPage Then e.SetAttributeValue("StartNewPage", "true")
        End Sub
    End Class

    Public Class ReportTitleBand
        Inherits BandBase
    End Class

    Public Class PageHeaderBand
        Inherits BandBase
    End Class

    Public Class ColumnHeaderBand
        Inherits BandBase
    End Class

    Public Class DataHeaderBand
        Inherits BandBase
    End Class

    Public Class DataFooterBand
        Inherits BandBase
    End Class

    Public Class ReportSummaryBand
        Inherits BandBase
    End Class

    Public Class PageFooterBand
        Inherits BandBase
    End Class

    ''' <summary>Printed once for each row of its data source (once when it has none).</summary>
    Public Class DataBand
        Inherits BandBase

        ''' <summary>Name of the data source, as registered or listed in the dictionary.</summary>
        Public Property DataSourceName As String = ""
        Public Property Header As DataHeaderBand
        Public Property Footer As DataFooterBand

        Public Property DataSource As Data.DataSourceBase
            Get
                Dim r = TryCast(Report.Of(Me), Report)
                Return If(r Is Nothing, Nothing, r.GetDataSource(DataSourceName))
            End Get
            Set(value As Data.DataSourceBase)
                DataSourceName = If(value Is Nothing, "", value.Name)
            End Set
        End Property

        Friend Overrides Sub ReadXml(e As XElement)
            MyBase.ReadXml(e)
            DataSourceName = Attr(e, "DataSource", "")
        End Sub

        Friend Overrides Sub WriteXml(e As XElement)
            MyBase.WriteXml(e)
            If DataSourceName <> "" Then e.SetAttributeValue("DataSource", DataSourceName)
        End Sub
    End Class

    Public Class BandCollection
        Inherits OwnedCollection(Of BandBase)

        Friend Sub New(owner As ReportPage)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>One page template: paper size and margins in millimetres, and its bands.</summary>
    Public Class ReportPage
        Inherits ComponentBase

        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As BandCollection
        Public Property PaperWidth As Single = 210.0F
        Public Property PaperHeight As Single = 297.0F
        Public Property LeftMargin As Single = 10.0F
        Public Property TopMargin As Single = 10.0F
        Public Property RightMargin As Single = 10.0F
        Public Property BottomMargin As Single = 10.0F
        ''' <summary>The page grows to hold all its bands (receipts on roll paper).</summary>
        Public Property UnlimitedHeight As Boolean

        Private _landscape As Boolean
        Public Property Landscape As Boolean
            Get
                Return _landscape
            End Get
            Set(value As Boolean)
                If value <> _landscape AndAlso ((value AndAlso PaperWidth < PaperHeight) OrElse (Not value AndAlso PaperWidth > PaperHeight)) Then
                    Dim w = PaperWidth
                    PaperWidth = PaperHeight
                    PaperHeight = w
                End If
                _landscape = value
            End Set
        End Property

        Friend Overrides Iterator Function Children() As IEnumerable(Of ComponentBase)
            For Each b In Bands
                Yield b
                Dim d = TryCast(b, DataBand)
                If d IsNot Nothing Then
                    If d.Header IsNot Nothing Then Yield d.Header
                    If d.Footer IsNot Nothing Then Yield d.Footer
                End If
            Next
        End Function

        Friend Overrides Sub ReadXml(e As XElement)
            MyBase.ReadXml(e)
            PaperWidth = AttrF(e, "PaperWidth", PaperWidth)
            PaperHeight = AttrF(e, "PaperHeight", PaperHeight)
            LeftMargin = AttrF(e, "LeftMargin", LeftMargin)
            TopMargin = AttrF(e, "TopMargin", TopMargin)
            RightMargin = AttrF(e, "RightMargin", RightMargin)
            BottomMargin = AttrF(e, "BottomMargin", BottomMargin)
            _landscape = AttrB(e, "Landscape", False)
            UnlimitedHeight = AttrB(e, "UnlimitedHeight", False)
        End Sub

        Friend Overrides Sub WriteXml(e As XElement)
            e.SetAttributeValue("Name", Name)
            If Landscape Then e.SetAttributeValue("Landscape", "true")
            e.SetAttributeValue("PaperWidth", NumberText(PaperWidth))
            e.SetAttributeValue("PaperHeight", NumberText(PaperHeight))
            e.SetAttributeValue("LeftMargin", NumberText(LeftMargin))
            e.SetAttributeValue("TopMargin", NumberText(TopMargin))
            e.SetAttributeValue("RightMargin", NumberText(RightMargin))
            e.SetAttributeValue("BottomMargin", NumberText(BottomMargin))
            If UnlimitedHeight Then e.SetAttributeValue("UnlimitedHeight", "true")
        End Sub
    End Class

    Public Class PageCollection
        Inherits OwnedCollection(Of ReportPage)

        Friend Sub New(owner As Report)
            MyBase.New(owner.Root)
        End Sub
    End Class

    ''' <summary>Reading and writing of the .frx XML, and the value parsers it needs.</summary>
    Friend Module FrxXml

        Friend ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

        Friend Function Attr(e As XElement, name As String, def As String) As String
            Dim a = e.Attribute(name)
            Return If(a Is Nothing, def, a.Value)
        End Function

        Friend Function AttrF(e As XElement, name As String, def As Single) As Single
            Dim v As Single
            Return If(Single.TryParse(Attr(e, name, ""), NumberStyles.Float, Inv, v), v, def)
        End Function

        Friend Function AttrB(e As XElement, name As String, def As Boolean) As Boolean
            Dim s = Attr(e, name, "")
            If s = "" Then Return def
            Return s.Equals("true", StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function NumberText(v As Single) As String
            Return v.ToString("0.##", Inv)
        End Function

        Friend Function ParseEnum(Of T As Structure)(s As String, def As T) As T
            Dim v As T
            Return If(s <> "" AndAlso [Enum].TryParse(s.Replace(" ", ""), True, v), v, def)
        End Function

        Friend Function ParseColor(s As String, def As Color) As Color
            If String.IsNullOrWhiteSpace(s) Then Return def
            s = s.Trim()
            Dim parts = s.Split(","c)
            If parts.Length >= 3 Then
                Dim n = parts.Select(Function(p) CInt(Val(p))).ToArray()
                Return If(n.Length = 4, Color.FromArgb(n(0), n(1), n(2), n(3)), Color.FromArgb(n(0), n(1), n(2)))
            End If
            If s.StartsWith("#") Then Return ColorTranslator.FromHtml(s)
            Dim c = Color.FromName(s)
            Return If(c.IsKnownColor, c, def)
        End Function

        Friend Function ColorText(c As Color) As String
            If c.IsNamedColor Then Return c.Name
            Return If(c.A = 255, String.Join(", ", c.R, c.G, c.B), String.Join(", ", c.A, c.R, c.G, c.B))
        End Function

        ''' <summary>"Arial, 10pt, style=Bold, Italic" as a font.</summary>
        Friend Function ParseFont(s As String, def As Font) As Font
            If String.IsNullOrWhiteSpace(s) Then Return def
            Dim parts = s.Split(","c).Select(Function(p) p.Trim()).ToList()
            Dim family = parts(0)
            Dim size = def.Size
            Dim style = FontStyle.Regular
            Dim inStyle = False
            For Each p In parts.Skip(1)
                If p.EndsWith("pt", StringComparison.OrdinalIgnoreCase) Then
                    Single.TryParse(p.Substring(0, p.Length - 2), NumberStyles.Float, Inv, size)
                ElseIf p.StartsWith("style=", StringComparison.OrdinalIgnoreCase) OrElse inStyle Then
                    inStyle = True
                    style = style Or ParseEnum(Of FontStyle)(p.Replace("style=", ""), FontStyle.Regular)
                End If
            Next
            Return New Font(family, size, style)
        End Function

        Friend Function FontText(f As Font) As String
            Dim s = f.Name & ", " & f.SizeInPoints.ToString("0.##", Inv) & "pt"
            If f.Style <> FontStyle.Regular Then s &= ", style=" & f.Style.ToString()
            Return s
        End Function

        ''' <summary>Makes the object an .frx element names.</summary>
        Friend Function Create(tag As String) As ComponentBase
            Select Case tag
                Case "ReportPage" : Return New ReportPage()
                Case "ReportTitleBand" : Return New ReportTitleBand()
                Case "PageHeaderBand" : Return New PageHeaderBand()
                Case "ColumnHeaderBand" : Return New ColumnHeaderBand()
                Case "DataHeaderBand" : Return New DataHeaderBand()
                Case "DataFooterBand" : Return New DataFooterBand()
                Case "DataBand" : Return New DataBand()
                Case "ReportSummaryBand" : Return New ReportSummaryBand()
                Case "PageFooterBand" : Return New PageFooterBand()
                Case "TextObject" : Return New TextObject()
                Case "LineObject" : Return New LineObject()
                Case "PictureObject" : Return New PictureObject()
                Case "BarcodeObject" : Return New Barcode.BarcodeObject()
            End Select
            Return Nothing
        End Function

        Friend Sub ReadBand(band As BandBase, e As XElement)
            band.ReadXml(e)
            For Each c In e.Elements()
                ' Create gives Nothing for any tag outside its list, and the branches below skip a
                ' DataBand nested in a DataBand. Such elements are dropped silently, while
                ' FastReport also reads other object types and nested data bands.
                Dim o = Create(c.Name.LocalName)
                Dim ro = TryCast(o, ReportComponentBase)
                If ro IsNot Nothing Then
                    ro.ReadXml(c)
                    band.Objects.Add(ro)
                ElseIf TypeOf band Is DataBand AndAlso TypeOf o Is DataHeaderBand Then
                    Dim h = DirectCast(o, DataHeaderBand)
                    ReadBand(h, c)
                    h.Parent = band.Parent
                    DirectCast(band, DataBand).Header = h
                ElseIf TypeOf band Is DataBand AndAlso TypeOf o Is DataFooterBand Then
                    Dim ft = DirectCast(o, DataFooterBand)
                    ReadBand(ft, c)
                    ft.Parent = band.Parent
                    DirectCast(band, DataBand).Footer = ft
                End If
            Next
        End Sub

        Friend Function WriteBand(band As BandBase) As XElement
            Dim e As New XElement(band.GetType().Name)
            band.WriteXml(e)
            For Each o In band.Objects
                Dim oe As New XElement(o.GetType().Name)
                o.WriteXml(oe)
                e.Add(oe)
            Next
            Dim d = TryCast(band, DataBand)
            If d IsNot Nothing Then
                If d.Header IsNot Nothing Then e.Add(WriteBand(d.Header))
                If d.Footer IsNot Nothing Then e.Add(WriteBand(d.Footer))
            End If
            Return e
        End Function

    End Module

End Namespace

' Stand-in for DevExpress.XtraPrinting / XtraPrintingLinks (printing system, component link, export options) as called
' by 007. Not the vendor's code: written from our callers. A link hands export, print and preview on to the component
' it prints (the grid stand-in), which writes the file.

Namespace DevExpress.XtraPrinting

    Public Enum BrickAlignment
        None = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum TextExportMode
        Value = 0
        Text = 1
    End Enum

    Public Enum XlsxExportMode
        SingleFile = 0
        SingleFilePageByPage = 1
        DifferentFiles = 2
    End Enum

    Public Class ExportOptionsBase
        Public Property TextExportMode As TextExportMode
    End Class

    Public Class TextExportOptions
        Inherits ExportOptionsBase
        Public Property Separator As String = vbTab
        Public Property Encoding As Text.Encoding = Text.Encoding.UTF8
        Public Sub New()
            TextExportMode = TextExportMode.Text
        End Sub
        Public Sub New(separator As String)
            Me.New()
            Me.Separator = separator
        End Sub
    End Class

    Public Class XlsxExportOptions
        Inherits ExportOptionsBase
        Public Property ExportMode As XlsxExportMode
        Public Property SheetName As String = "Sheet"
    End Class

    Public Enum PdfJpegImageQuality
        Lowest = 0
        Low = 1
        Medium = 2
        High = 3
        Highest = 4
    End Enum

    Public Class PdfExportOptions
        Inherits ExportOptionsBase
        Public Property ConvertImagesToJpeg As Boolean
        Public Property ImageQuality As PdfJpegImageQuality = PdfJpegImageQuality.Highest
    End Class

    ''' <summary>One page header or footer: three text slots (left, centre, right).</summary>
    Public Class PageHeaderArea
        Public ReadOnly Property Content As New Specialized.StringCollection()
        Public Property Font As Font
        Public Property LineAlignment As BrickAlignment
        Public Sub New()
        End Sub
        Public Sub New(content As String(), font As Font, lineAlignment As BrickAlignment)
            If content IsNot Nothing Then Me.Content.AddRange(content)
            Me.Font = font : Me.LineAlignment = lineAlignment
        End Sub
    End Class

    Public Class PageHeaderFooter
        Public Property Header As PageHeaderArea
        Public Property Footer As PageHeaderArea
        Public Sub New()
            Header = New PageHeaderArea()
            Footer = New PageHeaderArea()
        End Sub
        Public Sub New(header As PageHeaderArea, footer As PageHeaderArea)
            Me.Header = If(header, New PageHeaderArea())
            Me.Footer = If(footer, New PageHeaderArea())
        End Sub
    End Class

    ''' <summary>Holds the links being printed.</summary>
    Public Class PrintingSystem
        Inherits Component
        Public ReadOnly Property Links As New List(Of PrintableComponentLink)
        Public Property Document As Object
    End Class

    ''' <summary>Prints or exports a component (the grid) with a page header and footer.</summary>
    Public Class PrintableComponentLink
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ps As PrintingSystem)
            PrintingSystem = ps
            ps?.Links.Add(Me)
        End Sub
        Public Property PrintingSystem As PrintingSystem
        Public Property Component As Object
        Public Property PageHeaderFooter As Object = New PageHeaderFooter()
        Public Property Landscape As Boolean
        Public Property PaperKind As Printing.PaperKind = Printing.PaperKind.A4
        Public Property Margins As Printing.Margins = New Printing.Margins(50, 50, 50, 50)

        Private Function Target() As Object
            If Component Is Nothing Then Throw New InvalidOperationException("No component to print.")
            Return Component
        End Function

        Public Sub CreateDocument()
            ' In this stub CreateDocument only checks that Component is set and builds no pages,
            ' whereas DevExpress creates the link's document here.
            Target()
        End Sub
        Public Sub ExportToPdf(path As String)
            Dim c As Object = Target()
            c.ExportToPdf(path)
        End Sub
        Public Sub ExportToPdf(path As String, options As PdfExportOptions)
            ' The PDF options are ignored in this stub, so image conversion and JPEG quality have
            ' no effect, unlike DevExpress, which applies them to the export.
            ExportToPdf(path)
        End Sub
        Public Sub ExportToXlsx(path As String)
            Dim c As Object = Target()
            c.ExportToXlsx(path)
        End Sub
        Public Sub ExportToXlsx(path As String, options As XlsxExportOptions)
            Dim c As Object = Target()
            c.ExportToXlsx(path, options)
        End Sub
        Public Sub ExportToText(path As String, options As TextExportOptions)
            Dim c As Object = Target()
            c.ExportToText(path, options)
        End Sub
        Public Sub Print()
            Dim c As Object = Target()
            c.Print()
        End Sub
        Public Sub ShowPreview()
            Dim c As Object = Target()
            c.ShowPrintPreview()
        End Sub
    End Class

End Namespace

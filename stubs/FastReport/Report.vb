' Stand-in for FastReport's Report component (not the vendor's code), written from the calls of
' 003 and 007. It loads the .frx layout the program names (or the layout string a designer sets),
' takes the program's data and parameters, and Prepare lays the bands out into pages: title and page
' header, one data-band row per data row with its header and footer, summary and page footer,
' text objects filled from [Table.Column], [Parameter], [Total], [Page#], [TotalPages#] and
' [Date]. The prepared pages are shown in a PreviewControl, printed through
' System.Drawing.Printing to the printer the program names, or exported (PDF, Excel).
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Xml.Linq
Imports FastReport.Data

Namespace FastReport

    Public Enum PageRange
        All
        Current
        PageNumbers
    End Enum

    Public Enum PrintPages
        All
        Odd
        Even
    End Enum

    Public Enum PrintMode
        [Default]
        Split
        Scale
    End Enum

    Public Class PrintSettings
        Public Property Printer As String = ""
        Public Property ShowDialog As Boolean = True
        Public Property Copies As Integer = 1
        Public Property PageRange As PageRange
        Public Property PageNumbers As String = ""
        Public Property PrintPages As PrintPages
        ''' <summary>
        ''' PrintPrepared never reads this, so Split and Scale print like Default in this stub, one
        ''' report page per sheet sized to that page, unlike FastReport, where these modes change
        ''' how report pages are placed on the printer's paper.
        ''' </summary>
        Public Property PrintMode As PrintMode
        Public Property SavePrinterWithReport As Boolean
    End Class

    ''' <summary>Top of a report's component tree; lets an object find its report.</summary>
    Friend Class ReportRoot
        Inherits ComponentBase

        Friend ReadOnly Owner As Report

        Friend Sub New(owner As Report)
            Me.Owner = owner
        End Sub
    End Class

    Public Class Report
        Inherits Component
        Implements ISupportInitialize

        Friend ReadOnly Root As ReportRoot
        Private _running As Boolean

        Public Sub New()
            Root = New ReportRoot(Me)
            Pages = New PageCollection(Me)
        End Sub

        Public ReadOnly Property Pages As PageCollection
        Public ReadOnly Property Dictionary As New Dictionary()
        Public ReadOnly Property PrintSettings As New PrintSettings()
        Public ReadOnly Property PreparedPages As New PreparedPages()
        Public Property Preview As Preview.PreviewControl
        Public Property NeedRefresh As Boolean
        Public Property Tag As Object
        Public Property UseFileCache As Boolean
        ''' <summary>File the layout came from (Design saves back to it).</summary>
        Public Property FileName As String = ""
        Public Property IsPrepared As Boolean

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return _running
            End Get
        End Property

        ''' <summary>Report a component belongs to, Nothing while it is on no report.</summary>
        Friend Shared Function [Of](c As ComponentBase) As Report
            While c IsNot Nothing
                Dim root = TryCast(c, ReportRoot)
                If root IsNot Nothing Then Return root.Owner
                c = c.Parent
            End While
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' ---- layout: load, save, find -------------------------------------------------------

        ''' <summary>Layout as .frx text; setting a non-empty string loads it.</summary>
        Public Property ReportResourceString As String
            Get
                Return SaveToString()
            End Get
            Set(value As String)
                If Not String.IsNullOrWhiteSpace(value) Then LoadFromString(value)
            End Set
        End Property

        ''' <summary>Empties the layout, the parameters and the prepared pages.</summary>
        Public Sub Clear()
            Pages.Clear()
            Dictionary.Params.Clear()
            Dictionary.Totals.Clear()
            Dictionary.LayoutSources.Clear()
            PreparedPages.Clear()
            IsPrepared = False
        End Sub

        ''' <summary>Loads a .frx file. A Windows path (Raportlar\x\y.frx) is also looked for with '/' separators.</summary>
        Public Sub Load(fileName As String)
            Dim path = ResolvePath(fileName)
            Using s = File.OpenRead(path)
                Load(s)
            End Using
            Me.FileName = path
        End Sub

        Friend Shared Function ResolvePath(fileName As String) As String
            If File.Exists(fileName) OrElse Path.DirectorySeparatorChar = "\"c Then Return fileName
            Dim unix = fileName.Replace("\"c, "/"c)
            Return If(File.Exists(unix), unix, fileName)
        End Function

        Public Sub Load(stream As Stream)
            LoadXml(XDocument.Load(stream).Root)
        End Sub

        Public Sub LoadFromString(layout As String)
            LoadXml(XDocument.Parse(layout).Root)
        End Sub

        Private Sub LoadXml(root As XElement)
            Pages.Clear()
            Dictionary.Params.Clear()
            PreparedPages.Clear()
            IsPrepared = False
            PrintSettings.ShowDialog = FrxXml.AttrB(root, "PrintSettings.ShowDialog", True)
            PrintSettings.Printer = FrxXml.Attr(root, "PrintSettings.Printer", "")
            Dim dict = root.Element("Dictionary")
            If dict IsNot Nothing Then Dictionary.ReadXml(dict) Else Dictionary.ReadXml(New XElement("Dictionary"))
            For Each pe In root.Elements("ReportPage")
                Dim page As New ReportPage()
                page.ReadXml(pe)
                Pages.Add(page)
                For Each be In pe.Elements()
                    Dim band = TryCast(FrxXml.Create(be.Name.LocalName), BandBase)
                    If band Is Nothing Then Continue For
                    FrxXml.ReadBand(band, be)
                    page.Bands.Add(band)
                Next
            Next
        End Sub

        Public Sub Save(fileName As String)
            File.WriteAllText(fileName, SaveToString(), Encoding.UTF8)
            Me.FileName = fileName
        End Sub

        Public Sub Save(stream As Stream)
            Dim bytes = Encoding.UTF8.GetBytes(SaveToString())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Public Function SaveToString() As String
            Dim root As New XElement("Report", New XAttribute("ScriptLanguage", "Vb"))
            If Not PrintSettings.ShowDialog Then root.SetAttributeValue("PrintSettings.ShowDialog", "false")
            root.Add(Dictionary.WriteXml())
            For Each page In Pages
                Dim pe As New XElement("ReportPage")
                page.WriteXml(pe)
                For Each band In page.Bands
                    pe.Add(FrxXml.WriteBand(band))
                Next
                root.Add(pe)
            Next
            Return New XDocument(New XDeclaration("1.0", "utf-8", Nothing), root).ToString()
        End Function

        ''' <summary>Page, band or object of that name; Nothing if there is none.</summary>
        Public Function FindObject(name As String) As Object
            For Each page In Pages
                If page.Name = name Then Return page
                For Each c In Walk(page)
                    If c.Name = name Then Return c
                Next
            Next
            Return Nothing
        End Function

        Private Iterator Function Walk(c As ComponentBase) As IEnumerable(Of ComponentBase)
            For Each child In c.Children()
                Yield child
                For Each grand In Walk(child)
                    Yield grand
                Next
            Next
        End Function

        ' ---- data -----------------------------------------------------------------------------

        ''' <summary>Registers a DataSet (each table under its own name), a DataTable, a
        ''' BindingSource or a list under the given name.</summary>
        Public Sub RegisterData(data As Object, name As String)
            Dim ds = TryCast(data, DataSet)
            If ds IsNot Nothing Then
                For Each t As DataTable In ds.Tables
                    Dim table = t
                    Dictionary.Register(table.TableName, Function() DataSourceBase.RowsOf(table))
                Next
                Return
            End If
            Dim bs = TryCast(data, BindingSource)
            If bs IsNot Nothing Then
                Dictionary.Register(name, Function() bs.List)
                Return
            End If
            Dictionary.Register(name, Function() DataSourceBase.RowsOf(data))
        End Sub

        Public Sub RegisterData(data As Object, name As String, enabled As Boolean)
            RegisterData(data, name)
            Dim s = GetDataSource(name)
            If s IsNot Nothing Then s.Enabled = enabled
        End Sub

        Public Function GetDataSource(name As String) As DataSourceBase
            Return Dictionary.FindSource(name)
        End Function

        Public Sub SetParameterValue(name As String, value As Object)
            Dim p As Parameter = Nothing
            If Not Dictionary.Params.TryGetValue(name, p) Then
                p = New Parameter With {.Name = name}
                Dictionary.Params(name) = p
            End If
            p.Value = value
        End Sub

        Public Function GetParameterValue(name As String) As Object
            Dim p As Parameter = Nothing
            Return If(Dictionary.Params.TryGetValue(name, p), p.Value, Nothing)
        End Function

        ' ---- prepare, show, print, export -----------------------------------------------------

        ''' <summary>Lays the layout out into prepared pages. False when there is nothing to lay out.</summary>
        Public Function Prepare() As Boolean
            Return Prepare(False)
        End Function

        Public Function Prepare(append As Boolean) As Boolean
            If Pages.Count = 0 Then Return False
            _running = True
            Try
                If Not append Then PreparedPages.Clear()
                Call New Engine(Me).Run()
                IsPrepared = PreparedPages.Count > 0
                Return IsPrepared
            Finally
                _running = False
            End Try
        End Function

        Public Sub Show()
            Show(True, Nothing)
        End Sub

        Public Sub Show(modal As Boolean)
            Show(modal, Nothing)
        End Sub

        Public Sub Show(modal As Boolean, owner As IWin32Window)
            If Prepare() Then ShowPrepared(modal, owner)
        End Sub

        Public Sub ShowPrepared()
            ShowPrepared(True, Nothing)
        End Sub

        Public Sub ShowPrepared(modal As Boolean)
            ShowPrepared(modal, Nothing)
        End Sub

        ''' <summary>Shows the prepared pages in the Preview control, or in a preview window.</summary>
        Public Sub ShowPrepared(modal As Boolean, owner As IWin32Window)
            If Preview IsNot Nothing Then
                Preview.ShowReport(Me)
                Return
            End If
            Dim f As New Form With {.Text = "Preview", .Size = New Size(900, 700), .StartPosition = FormStartPosition.CenterScreen}
            Dim pc As New Preview.PreviewControl With {.Dock = DockStyle.Fill}
            f.Controls.Add(pc)
            pc.ShowReport(Me)
            If modal Then
                f.ShowDialog(owner)
                f.Dispose()
            Else
                f.Show(owner)
            End If
        End Sub

        ''' <summary>The stand-in has no visual designer: the layout opens as .frx text that can be
        ''' edited and saved back to its file.</summary>
        Public Function Design() As Boolean
            Return Design(True)
        End Function

        ''' <summary>
        ''' The modal argument is ignored and the stub always opens its .frx text editor as a
        ''' dialog, while FastReport's Design opens the visual report designer and, with modal set
        ''' to False, shows it without blocking the caller.
        ''' </summary>
        Public Function Design(modal As Boolean) As Boolean
            Using f As New LayoutEditor(Me)
                Return f.ShowDialog() = DialogResult.OK
            End Using
        End Function

        Public Sub Print()
            If Prepare() Then PrintPrepared()
        End Sub

        Public Sub PrintPrepared()
            PrintPrepared(Nothing)
        End Sub

        ''' <summary>Prints the prepared pages to PrintSettings.Printer (the default printer when empty).</summary>
        Public Sub PrintPrepared(settings As PrinterSettings)
            If Not IsPrepared AndAlso Not Prepare() Then Return
            Dim pages = SelectedPages()
            If pages.Count = 0 Then Return
            Using doc As New PrintDocument()
                If settings IsNot Nothing Then doc.PrinterSettings = settings
                If PrintSettings.Printer <> "" Then doc.PrinterSettings.PrinterName = PrintSettings.Printer
                doc.PrinterSettings.Copies = CShort(Math.Max(1, PrintSettings.Copies))
                If PrintSettings.ShowDialog Then
                    Using dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                        If dlg.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                Dim index = 0
                AddHandler doc.QueryPageSettings,
                    Sub(s, e)
                        Dim p = pages(index)
                        e.PageSettings.Landscape = False
                        e.PageSettings.Margins = New Margins(0, 0, 0, 0)
                        e.PageSettings.PaperSize = New PaperSize("Report", CInt(p.Width / Utils.Units.Inches * 100), CInt(p.Height / Utils.Units.Inches * 100))
                    End Sub
                AddHandler doc.PrintPage,
                    Sub(s, e)
                        Dim p = pages(index)
                        Using bmp = p.ToBitmap(300.0F)
                            e.Graphics.PageUnit = GraphicsUnit.Display
                            e.Graphics.DrawImage(bmp, 0.0F, 0.0F, p.Width / Utils.Units.Inches * 100.0F, p.Height / Utils.Units.Inches * 100.0F)
                        End Using
                        index += 1
                        e.HasMorePages = index < pages.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>Pages PrintSettings chooses: all, or a list such as "1-3,5", then odd/even.</summary>
        Private Function SelectedPages() As List(Of PreparedPage)
            Dim all = PreparedPages.Pages
            Dim chosen As New List(Of Integer)
            If PrintSettings.PageRange = PageRange.PageNumbers AndAlso PrintSettings.PageNumbers.Trim() <> "" Then
                For Each part In PrintSettings.PageNumbers.Split(","c)
                    Dim ends = part.Split("-"c)
                    Dim a, b As Integer
                    If Integer.TryParse(ends(0).Trim(), a) Then
                        If ends.Length < 2 OrElse Not Integer.TryParse(ends(1).Trim(), b) Then b = a
                        For n = a To b
                            If n >= 1 AndAlso n <= all.Count Then chosen.Add(n)
                        Next
                    End If
                Next
            Else
                ' PageRange.Current also ends here, so in this stub it prints every prepared page,
                ' unlike FastReport, where it prints only the page current in the preview.
                chosen.AddRange(Enumerable.Range(1, all.Count))
            End If
            If PrintSettings.PrintPages = PrintPages.Odd Then chosen = chosen.Where(Function(n) n Mod 2 = 1).ToList()
            If PrintSettings.PrintPages = PrintPages.Even Then chosen = chosen.Where(Function(n) n Mod 2 = 0).ToList()
            Return chosen.Select(Function(n) all(n - 1)).ToList()
        End Function

        Public Sub Export(export As Export.ExportBase, fileName As String)
            If Not IsPrepared Then Prepare()
            export.Export(Me, fileName)
        End Sub

        Public Sub Export(export As Export.ExportBase, stream As Stream)
            If Not IsPrepared Then Prepare()
            export.Export(Me, stream)
        End Sub

    End Class

    ''' <summary>The stand-in's "designer": the .frx text of the report, saved back to its file.</summary>
    Friend Class LayoutEditor
        Inherits Form

        Private ReadOnly _report As Report
        Private ReadOnly _text As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0F)}

        Public Sub New(report As Report)
            _report = report
            Text = "Report layout (.frx) - " & report.FileName
            Size = New Size(900, 650)
            StartPosition = FormStartPosition.CenterScreen
            _text.Text = report.SaveToString()
            Dim save As New Button With {.Text = "Save", .Dock = DockStyle.Bottom}
            AddHandler save.Click, AddressOf SaveLayout
            Controls.Add(_text)
            Controls.Add(save)
        End Sub

        Private Sub SaveLayout(sender As Object, e As EventArgs)
            Try
                _report.LoadFromString(_text.Text)
                If _report.FileName <> "" Then _report.Save(_report.FileName)
                DialogResult = DialogResult.OK
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End Sub
    End Class

End Namespace

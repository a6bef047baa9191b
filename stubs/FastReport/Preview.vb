' Stand-in for FastReport's preview control and its settings types (not the vendor's code):
' shows a report's prepared pages one under another, scrolls, zooms, prints and saves a PDF.
Imports System.ComponentModel

Namespace FastReport

    <Flags>
    Public Enum PreviewButtons
        None = 0
        Print = 1
        Open = 2
        Save = 4
        Email = 8
        Find = 16
        Zoom = 32
        Outline = 64
        PageSetup = 128
        Edit = 256
        Watermark = 512
        Navigator = 1024
        Close = 2048
        Design = 4096
        CopyPage = 8192
        DeletePage = 16384
        About = 32768
        All = 65535
    End Enum

    <Flags>
    Public Enum PreviewExports
        None = 0
        All = &H7FFFFFFF
    End Enum

    <Flags>
    Public Enum PreviewClouds
        None = 0
        Colored = 1
        All = &H7FFFFFFF
    End Enum

End Namespace

Namespace FastReport.Utils

    Public Enum UIStyle
        Office2003
        Office2007Blue
        Office2007Silver
        Office2007Black
        VisualStudio2005
        VisualStudio2010
        Office2013
        VistaGlass
        VisualStudio2012Light
        Office2010Blue
        Office2010Silver
        Office2010Black
    End Enum

End Namespace

Namespace FastReport.Preview

    Public Class PreviewControl
        Inherits UserControl

        Private ReadOnly _canvas As New Canvas(Me) With {.Dock = DockStyle.Fill}
        Private ReadOnly _toolbar As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _status As New StatusStrip()
        Private ReadOnly _statusText As New ToolStripStatusLabel()
        Private _zoom As Single = 1.0F

        Public Sub New()
            Dim add = Sub(text As String, action As Action)
                          Dim b As New ToolStripButton(text)
                          AddHandler b.Click, Sub() action()
                          _toolbar.Items.Add(b)
                      End Sub
            add("Print", Sub() Print())
            add("Save PDF", Sub() SavePdf())
            add("Zoom +", Sub() ZoomIn())
            add("Zoom -", Sub() ZoomOut())
            add("Page width", Sub() ZoomPageWidth())
            _status.Items.Add(_statusText)
            Controls.Add(_canvas)
            Controls.Add(_toolbar)
            Controls.Add(_status)
            BackColor = SystemColors.AppWorkspace
        End Sub

        ''' <summary>The report whose prepared pages are shown.</summary>
        Public Property Report As Report
        ''' <summary>
        ''' Kept but never applied to the control's look in this stub, unlike FastReport, where the
        ''' style changes how the preview's toolbar and window are drawn.
        ''' </summary>
        Public Property UIStyle As Utils.UIStyle
        Public Property SaveInitialDirectory As String
        Public Property PageOffset As Point = New Point(10, 10)
        Public Property Clouds As PreviewClouds
        Public Property Exports As PreviewExports
        ''' <summary>
        ''' Stored only: the toolbar always shows its five fixed buttons (print, save PDF, zoom in,
        ''' zoom out, page width) whatever flags are set, whereas in FastReport these flags choose
        ''' which preview toolbar buttons appear.
        ''' </summary>
        Public Property Buttons As PreviewButtons = PreviewButtons.All
        Public Property UseBackColor As Boolean
        Public Property ActivePageBorderColor As Color = Color.Gray
        Public Property FastScrolling As Boolean

        Public Property ToolbarVisible As Boolean
            Get
                Return _toolbar.Visible
            End Get
            Set(value As Boolean)
                _toolbar.Visible = value
            End Set
        End Property

        Public Property StatusbarVisible As Boolean
            Get
                Return _status.Visible
            End Get
            Set(value As Boolean)
                _status.Visible = value
            End Set
        End Property

        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                _zoom = Math.Max(0.1F, Math.Min(8.0F, value))
                _canvas.Relayout()
            End Set
        End Property

        Friend ReadOnly Property Pages As List(Of PreparedPage)
            Get
                If Report Is Nothing Then Return New List(Of PreparedPage)
                Return Report.PreparedPages.Pages
            End Get
        End Property

        Friend Sub ShowReport(r As Report)
            Report = r
            _canvas.AutoScrollPosition = Point.Empty
            _canvas.Relayout()
            ShowStatus(String.Format("{0} page(s)", Pages.Count))
        End Sub

        Public Sub ShowStatus(text As String)
            _statusText.Text = text
        End Sub

        Public Sub Clear()
            Report = Nothing
            _canvas.Relayout()
            ShowStatus("")
        End Sub

        Public Sub ZoomIn()
            Zoom = _zoom * 1.25F
        End Sub

        Public Sub ZoomOut()
            Zoom = _zoom / 1.25F
        End Sub

        Public Sub ZoomPageWidth()
            If Pages.Count = 0 Then Return
            Zoom = (_canvas.ClientSize.Width - 2 * PageOffset.X - SystemInformation.VerticalScrollBarWidth) / Pages.Max(Function(p) p.Width)
        End Sub

        ''' <summary>Scrolls to the last page.</summary>
        Public Sub Last()
            _canvas.AutoScrollPosition = New Point(0, _canvas.AutoScrollMinSize.Height)
        End Sub

        Public Sub First()
            _canvas.AutoScrollPosition = Point.Empty
        End Sub

        ''' <summary>Prints the shown report to the printer its PrintSettings name.</summary>
        Public Function Print() As Boolean
            If Report Is Nothing OrElse Not Report.IsPrepared Then Return False
            Report.PrintPrepared()
            Return True
        End Function

        Private Sub SavePdf()
            If Report Is Nothing OrElse Not Report.IsPrepared Then Return
            Using dlg As New SaveFileDialog With {.Filter = "PDF|*.pdf", .InitialDirectory = SaveInitialDirectory}
                If dlg.ShowDialog() = DialogResult.OK Then Report.Export(New Export.Pdf.PDFExport(), dlg.FileName)
            End Using
        End Sub

        ''' <summary>The scrolling surface the pages are drawn on.</summary>
        Private Class Canvas
            Inherits Panel

            Private ReadOnly _owner As PreviewControl

            Public Sub New(owner As PreviewControl)
                _owner = owner
                AutoScroll = True
                DoubleBuffered = True
                ResizeRedraw = True
            End Sub

            Public Sub Relayout()
                Dim z = _owner._zoom
                Dim pages = _owner.Pages
                Dim w = If(pages.Count = 0, 0, pages.Max(Function(p) p.Width) * z)
                Dim h = pages.Sum(Function(p) p.Height * z + _owner.PageOffset.Y)
                AutoScrollMinSize = New Size(CInt(w) + 2 * _owner.PageOffset.X, CInt(h) + _owner.PageOffset.Y)
                Invalidate()
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim g = e.Graphics
                Dim z = _owner._zoom
                Dim y As Single = _owner.PageOffset.Y + AutoScrollPosition.Y
                For Each p In _owner.Pages
                    Dim ph = p.Height * z
                    If y + ph >= 0 AndAlso y <= ClientSize.Height Then
                        Dim state = g.Save()
                        g.TranslateTransform(_owner.PageOffset.X + AutoScrollPosition.X, y)
                        g.ScaleTransform(z, z)
                        p.Draw(g)
                        g.Restore(state)
                        Using pen As New Pen(_owner.ActivePageBorderColor)
                            g.DrawRectangle(pen, _owner.PageOffset.X + AutoScrollPosition.X, y, p.Width * z, ph)
                        End Using
                    End If
                    y += ph + _owner.PageOffset.Y
                Next
            End Sub
        End Class

    End Class

End Namespace

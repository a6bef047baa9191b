' Stand-in for the DevComponents DotNetBar members that 007's Esasform uses (not the vendor's
' code): a SuperTabControl with a strip of tabs over System.Windows.Forms. Each SuperTabItem shows
' its attached SuperTabControlPanel when selected; items hide, panels enable and disable as the
' code sets them, and SelectedTabChanged tells the form which tab came up. The colour tables are
' kept, the strip is drawn plainly.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eSuperTabLayoutType
        SingleLine
        SingleLineFit
        MultiLine
        MultiLineFit
    End Enum

    Public Enum eSuperTabStyle
        Office2007
        Office2010BackstageBlue
        OneNote2007
        VisualStudio2008Dock
        VisualStudio2008Document
        WinMediaPlayer12
        Office2013
        Office2016
    End Enum

    Public Enum eItemAlignment
        Near
        Center
        Far
    End Enum

    Public Enum ImageAlignment
        NotSet
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    ''' <summary>An item of a strip (tab, box, menu entry).</summary>
    Public Class BaseItem
        Inherits Component

        Private _visible As Boolean = True

        Public Sub New()
            SubItems = New SubItemsCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property GlobalItem As Boolean = True
        Public ReadOnly Property SubItems As SubItemsCollection
        Friend Property Owner As SuperTabControl

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If Owner IsNot Nothing Then Owner.ItemVisibilityChanged(Me)
            End Set
        End Property
    End Class

    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Private ReadOnly _parent As Object

        Friend Sub New(parent As Object)
            _parent = parent
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            Dim owner = TryCast(_parent, SuperTabControl)
            If owner IsNot Nothing Then
                item.Owner = owner
                owner.TabsChanged()
            End If
        End Sub
    End Class

    ''' <summary>One tab; AttachedControl is the panel it shows.</summary>
    Public Class SuperTabItem
        Inherits BaseItem

        Public Property AttachedControl As Control
        Public Property Image As Image
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color = Color.Empty
        Public Property SymbolSet As eSymbolSet

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If Owner IsNot Nothing Then Owner.TabsChanged()
            End Set
        End Property
    End Class

    ''' <summary>The panel a tab shows.</summary>
    Public Class SuperTabControlPanel
        Inherits Panel

        Public Property TabItem As SuperTabItem
    End Class

    ''' <summary>Close and menu boxes at the strip's end; kept, not drawn.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property CloseBox As New BaseItem()
        Public ReadOnly Property MenuBox As New BaseItem()
    End Class

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs

        Public Sub New(oldValue As BaseItem, newValue As BaseItem)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        Public ReadOnly Property OldValue As BaseItem
        Public ReadOnly Property NewValue As BaseItem
    End Class

    ''' <summary>A tab control: a strip of tabs on top, the selected tab's panel below.</summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _strip As TabStrip
        Private _selected As SuperTabItem
        Private _initializing As Boolean
        Private _pendingIndex As Integer = -1

        Public Sub New()
            Tabs = New SubItemsCollection(Me)
            ControlBox = New SuperTabControlBox()
            _strip = New TabStrip(Me) With {.Location = Point.Empty}
            Controls.Add(_strip)
        End Sub

        Public Event SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs)

        Public ReadOnly Property Tabs As SubItemsCollection
        Public ReadOnly Property ControlBox As SuperTabControlBox
        Public Property FixedTabSize As Size
        Public Property ImageAlignment As ImageAlignment
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabHorizontalSpacing As Integer = 3
        Public Property TabVerticalSpacing As Integer = 3
        Public Property TabLayoutType As eSuperTabLayoutType
        Public Property TabStripColor As Rendering.SuperTabColorTable
        Public Property TabStyle As eSuperTabStyle
        Public Property TextAlignment As eItemAlignment

        Public Property SelectedTab As SuperTabItem
            Get
                Return _selected
            End Get
            Set(value As SuperTabItem)
                [Select](value)
            End Set
        End Property

        ''' <summary>Index of the selected tab in Tabs (hidden tabs count), -1 for none.</summary>
        Public Property SelectedTabIndex As Integer
            Get
                Return If(_selected Is Nothing, _pendingIndex, Tabs.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If _initializing OrElse value < 0 OrElse value >= Tabs.Count Then
                    _pendingIndex = value
                    Return
                End If
                [Select](TryCast(Tabs(value), SuperTabItem))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _selected Is Nothing Then
                Dim index = If(_pendingIndex >= 0 AndAlso _pendingIndex < Tabs.Count, _pendingIndex, 0)
                Dim item = TryCast(If(Tabs.Count > 0, Tabs(index), Nothing), SuperTabItem)
                If item Is Nothing OrElse Not item.Visible Then item = FirstVisible()
                [Select](item)
            End If
            ShowPanels()
        End Sub

        Private Function FirstVisible() As SuperTabItem
            Return Tabs.OfType(Of SuperTabItem)().FirstOrDefault(Function(t) t.Visible)
        End Function

        Private Sub [Select](item As SuperTabItem)
            If item Is _selected Then Return
            Dim old = _selected
            _selected = item
            ShowPanels()
            _strip.Invalidate()
            If Not _initializing Then RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs(old, item))
        End Sub

        ''' <summary>Only the selected tab's panel shows; panels of no tab stay hidden.</summary>
        Private Sub ShowPanels()
            If _initializing Then Return
            Dim shown As Control = If(_selected IsNot Nothing AndAlso _selected.Visible, _selected.AttachedControl, Nothing)
            For Each c As Control In Controls
                If TypeOf c Is SuperTabControlPanel Then c.Visible = (c Is shown)
            Next
            If shown IsNot Nothing Then shown.BringToFront()
        End Sub

        Friend Sub TabsChanged()
            _strip.Relayout()
        End Sub

        Friend Sub ItemVisibilityChanged(item As BaseItem)
            If item Is _selected AndAlso Not item.Visible Then
                [Select](FirstVisible())
            ElseIf _selected Is Nothing AndAlso item.Visible AndAlso Not _initializing Then
                [Select](TryCast(item, SuperTabItem))
            End If
            ShowPanels()
            _strip.Relayout()
        End Sub

        Private _stripHeight As Integer

        Friend Sub StripHeightChanged(height As Integer)
            If height = _stripHeight Then Return
            _stripHeight = height
            PerformLayout()
        End Sub

        ''' <summary>The panels dock into the area below the tab strip.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = ClientRectangle
                Return New Rectangle(r.X, r.Y + _stripHeight, r.Width, Math.Max(0, r.Height - _stripHeight))
            End Get
        End Property

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _strip IsNot Nothing Then _strip.Relayout()
        End Sub

        Friend Sub ClickTab(item As SuperTabItem)
            [Select](item)
        End Sub

        ''' <summary>The drawn row(s) of tabs.</summary>
        Private Class TabStrip
            Inherits Control

            Private ReadOnly _owner As SuperTabControl
            Private ReadOnly _rects As New List(Of KeyValuePair(Of SuperTabItem, Rectangle))

            Public Sub New(owner As SuperTabControl)
                _owner = owner
                SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
                Cursor = Cursors.Hand
            End Sub

            Private ReadOnly Property TabFont As Font
                Get
                    Return If(_owner.TabFont, _owner.Font)
                End Get
            End Property

            ''' <summary>
            ''' Tabs here are sized from their text and image only and painted flat. TabStyle,
            ''' TabStripColor, TextAlignment, ImageAlignment and ReorderTabsEnabled are stored but
            ''' never read. In DotNetBar the strip is styled from these settings, and users can drag
            ''' tabs to reorder them when reordering is enabled.
            ''' </summary>
            Public Sub Relayout()
                _rects.Clear()
                Dim width = Math.Max(1, _owner.Width)
                Dim font = If(_owner.SelectedTabFont, TabFont)
                Dim rowHeight = Math.Max(font.Height, TabFont.Height) + 12
                Dim x = 0, y = 0
                Dim multi = _owner.TabLayoutType = eSuperTabLayoutType.MultiLine OrElse _owner.TabLayoutType = eSuperTabLayoutType.MultiLineFit
                For Each item In _owner.Tabs.OfType(Of SuperTabItem)()
                    If Not item.Visible Then Continue For
                    Dim w = TextRenderer.MeasureText(item.Text, font).Width + 20
                    If item.Image IsNot Nothing Then w += item.Image.Width + 4
                    w = Math.Max(w, _owner.FixedTabSize.Width)
                    If multi AndAlso x > 0 AndAlso x + w > width Then
                        x = 0
                        y += rowHeight + _owner.TabVerticalSpacing
                    End If
                    _rects.Add(New KeyValuePair(Of SuperTabItem, Rectangle)(item, New Rectangle(x, y, w, rowHeight)))
                    x += w + _owner.TabHorizontalSpacing
                Next
                Dim h = If(_rects.Count = 0, 0, y + rowHeight + 2)
                Bounds = New Rectangle(0, 0, width, h)
                _owner.StripHeightChanged(h)
                Invalidate()
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                Dim g = e.Graphics
                g.Clear(If(_owner.Parent IsNot Nothing, _owner.Parent.BackColor, SystemColors.Control))
                For Each kv In _rects
                    Dim item = kv.Key, r = kv.Value
                    Dim sel = item Is _owner.SelectedTab
                    ' This stub never draws the Symbol text. SymbolColor only tints the selected
                    ' tab's underline and caption, whereas DotNetBar shows the Symbol as an icon
                    ' glyph from the chosen SymbolSet.
                    Dim accent = If(item.SymbolColor.IsEmpty, SystemColors.Highlight, item.SymbolColor)
                    Using b As New SolidBrush(If(sel, Color.White, Color.FromArgb(235, 238, 242)))
                        g.FillRectangle(b, r)
                    End Using
                    If sel Then
                        Using b As New SolidBrush(accent)
                            g.FillRectangle(b, r.X, r.Bottom - 3, r.Width, 3)
                        End Using
                    End If
                    Dim tr = r
                    If item.Image IsNot Nothing Then
                        g.DrawImage(item.Image, r.X + 6, r.Y + (r.Height - item.Image.Height) \ 2)
                        tr = New Rectangle(r.X + item.Image.Width + 8, r.Y, r.Width - item.Image.Width - 8, r.Height)
                    End If
                    TextRenderer.DrawText(g, item.Text, If(sel, If(_owner.SelectedTabFont, TabFont), TabFont), tr, If(sel, accent, _owner.ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                Next
            End Sub

            Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
                MyBase.OnMouseClick(e)
                For Each kv In _rects
                    If kv.Value.Contains(e.Location) Then
                        _owner.ClickTab(kv.Key)
                        Return
                    End If
                Next
            End Sub
        End Class
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Rendering

    Public Class SuperTabLinearGradientColorTable
        Public Property Colors As Color() = New Color() {}
        Public Property GradientAngle As Integer = 90
    End Class

    Public Class SuperTabColorTable
        Public Property Background As SuperTabLinearGradientColorTable
        Public Property InnerBorder As Color = Color.Empty
        Public Property OuterBorder As Color = Color.Empty
    End Class

End Namespace

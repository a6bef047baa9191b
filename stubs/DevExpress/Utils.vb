' Stand-in for DevExpress.Utils (appearance, formats, tool tips, images) as called by 003 and 007.
' Not the vendor's code: written from our callers, over System.Windows.Forms / System.Drawing.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
        Far = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum HKeyPrefix
        [Default] = 0
        None = 1
        Show = 2
        Hide = 3
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum ToolTipAnchor
        [Default] = 0
        Cursor = 1
        [Object] = 2
    End Enum

    Public Enum ToolTipIconType
        None = 0
        Application = 1
        Asterisk = 2
        [Error] = 3
        Exclamation = 4
        Hand = 5
        Information = 6
        Question = 7
        Warning = 8
    End Enum

    Public Enum SvgImageColorizationMode
        [Default] = 0
        None = 1
        Full = 2
    End Enum

    Public Enum ContextAnimationType
        [Default] = 0
        UseLookAndFeel = 1
        OpacityAnimation = 2
        AnimateColor = 3
        None = 4
    End Enum

    Public Enum AnimatedImageLoopMode
        UseContainerValue = 0
        Infinite = 1
        Once = 2
    End Enum

    ''' <summary>Which parts of an appearance are in force.</summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    ''' <summary>Text layout of an appearance; turns into a StringFormat / ContentAlignment.</summary>
    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private _h As HorzAlignment, _v As VertAlignment, _wrap As WordWrap
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property WordWrap As WordWrap
            Get
                Return _wrap
            End Get
            Set(value As WordWrap)
                _wrap = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Trimming As Trimming
        Public Property HotkeyPrefix As HKeyPrefix

        Public Function ToContentAlignment() As ContentAlignment
            Dim col = If(_h = HorzAlignment.Center, 1, If(_h = HorzAlignment.Far, 2, 0))
            Dim row = If(_v = VertAlignment.Top, 0, If(_v = VertAlignment.Bottom, 2, 1))
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function

        Public Function ToHorizontalAlignment() As HorizontalAlignment
            Return If(_h = HorzAlignment.Center, HorizontalAlignment.Center, If(_h = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
        End Function

        Public Function ToStringFormat() As StringFormat
            Dim sf As New StringFormat()
            sf.Alignment = If(_h = HorzAlignment.Center, StringAlignment.Center, If(_h = HorzAlignment.Far, StringAlignment.Far, StringAlignment.Near))
            sf.LineAlignment = If(_v = VertAlignment.Top, StringAlignment.Near, If(_v = VertAlignment.Bottom, StringAlignment.Far, StringAlignment.Center))
            If _wrap <> WordWrap.Wrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
            ' Trimming and HotkeyPrefix are ignored here, and text is always trimmed with an
            ' ellipsis by character, whereas DevExpress applies the appearance's own Trimming and
            ' HotkeyPrefix settings.
            sf.Trimming = StringTrimming.EllipsisCharacter
            Return sf
        End Function
    End Class

    ''' <summary>Font, colours and text layout of a control or of a painted part; owners apply it on Changed.</summary>
    Public Class AppearanceObject
        Public Event Changed As EventHandler
        Private _font As Font, _fore As Color, _back As Color, _back2 As Color, _border As Color, _image As Image
        Private ReadOnly _text As New TextOptions()

        Public Sub New()
            _text.Owner = Me
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value : OnChanged()
            End Set
        End Property
        Public ReadOnly Property FontSet As Boolean
            Get
                Return _font IsNot Nothing
            End Get
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : OnChanged()
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : OnChanged()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value : OnChanged()
            End Set
        End Property
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : OnChanged()
            End Set
        End Property
        Public Property GradientMode As LinearGradientMode
        Public Property FontStyleDelta As FontStyle
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _text
            End Get
        End Property

        Public Function GetForeColor() As Color
            Return If(_fore.IsEmpty, SystemColors.ControlText, _fore)
        End Function

        ''' <summary>
        ''' DevExpress's Assign copies every appearance setting, but this stub leaves GradientMode,
        ''' FontStyleDelta, Options.UseBorderColor and the Trimming and HotkeyPrefix text options as
        ''' they were.
        ''' </summary>
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source._font : _fore = source._fore : _back = source._back : _back2 = source._back2
            _border = source._border : _image = source._image
            Options.UseFont = source.Options.UseFont : Options.UseForeColor = source.Options.UseForeColor
            Options.UseBackColor = source.Options.UseBackColor : Options.UseTextOptions = source.Options.UseTextOptions
            _text.HAlignment = source._text.HAlignment : _text.VAlignment = source._text.VAlignment : _text.WordWrap = source._text.WordWrap
            OnChanged()
        End Sub

        ''' <summary>
        ''' Only the values are cleared here, and the Use options and text options stay as set,
        ''' whereas DevExpress's Reset also returns those to their defaults.
        ''' </summary>
        Public Sub Reset()
            _font = Nothing : _fore = Color.Empty : _back = Color.Empty : _back2 = Color.Empty : _border = Color.Empty : _image = Nothing
            OnChanged()
        End Sub

        ''' <summary>Puts what is set onto a real control.</summary>
        Public Sub ApplyTo(c As Control)
            If c Is Nothing Then Return
            If _font IsNot Nothing Then c.Font = _font
            If Not _fore.IsEmpty Then c.ForeColor = _fore
            If Not _back.IsEmpty Then
                Try
                    c.BackColor = _back
                Catch ex As ArgumentException
                    c.BackColor = Color.FromArgb(255, _back)
                End Try
            End If
        End Sub

        ''' <summary>Draws a string with this appearance (used by painted parts).</summary>
        Public Sub DrawString(g As Graphics, text As String, bounds As Rectangle)
            Using b As New SolidBrush(GetForeColor()), sf = _text.ToStringFormat()
                g.DrawString(text, Font, b, bounds, sf)
            End Using
        End Sub

        Public Sub FillRectangle(g As Graphics, bounds As Rectangle)
            If _back.IsEmpty Then Return
            If Not _back2.IsEmpty AndAlso bounds.Width > 0 AndAlso bounds.Height > 0 Then
                Using b As New LinearGradientBrush(bounds, _back, _back2, GradientMode)
                    g.FillRectangle(b, bounds)
                End Using
            Else
                Using b As New SolidBrush(_back)
                    g.FillRectangle(b, bounds)
                End Using
            End If
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>Number/date format of a value: turns a value into display text.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value)
            Dim f = FormatString
            If f.Contains("{") Then Return String.Format(If(Format, Globalization.CultureInfo.CurrentCulture), f, value)
            Dim fmt = TryCast(value, IFormattable)
            If fmt Is Nothing AndAlso FormatType = FormatType.Numeric AndAlso TypeOf value Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(value), d) Then fmt = d
            End If
            If fmt Is Nothing Then Return Convert.ToString(value)
            Return fmt.ToString(f, Format)
        End Function
    End Class

    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
        Flyout = 3
    End Enum

    ''' <summary>Shows tool tips through a WinForms ToolTip.</summary>
    Public Class ToolTipController
        Inherits Component
        Private ReadOnly _tip As New ToolTip()
        ''' <summary>
        ''' Rounded, ToolTipType, ToolTipAnchor, ToolTipLocation, AllowHtmlText and Appearance are
        ''' only kept in this stub, so the WinForms ToolTip shows plain text, whereas DevExpress
        ''' styles and places its hint window by them.
        ''' </summary>
        Public Property Rounded As Boolean
        Public Property ToolTipType As ToolTipType
        Public Property ToolTipAnchor As ToolTipAnchor
        Public Property ToolTipLocation As ToolTipLocation
        Public Property AllowHtmlText As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property InitialDelay As Integer
            Get
                Return _tip.InitialDelay
            End Get
            Set(value As Integer)
                _tip.InitialDelay = value
            End Set
        End Property
        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Sub SetToolTip(c As Control, text As String)
            _tip.SetToolTip(c, text)
        End Sub
        Public Sub ShowHint(text As String, title As String, c As Control)
            If c Is Nothing Then Return
            _tip.ToolTipTitle = title
            _tip.Show(text, c, 0, c.Height)
        End Sub
        Public Sub ShowHint(text As String, c As Control)
            ShowHint(text, "", c)
        End Sub
        ''' <summary>
        ''' With no active form nothing is shown here, whereas DevExpress shows the hint at that
        ''' screen point whichever form is active.
        ''' </summary>
        Public Sub ShowHint(text As String, location As Point)
            Dim f = Form.ActiveForm
            If f IsNot Nothing Then _tip.Show(text, f, f.PointToClient(location))
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Enum ToolTipLocation
        [Default] = 0
        BottomCenter = 1
        BottomLeft = 2
        BottomRight = 3
        TopCenter = 4
        TopLeft = 5
        TopRight = 6
        RightCenter = 7
        LeftCenter = 8
    End Enum

    Public Class ToolTipItem
        Public Property Text As String = ""
        Public Property Appearance As New AppearanceObject()
        Public Property ImageOptions As New ImageOptions()
    End Class
    Public Class ToolTipSeparatorItem
        Inherits ToolTipItem
    End Class

    ''' <summary>A titled tool tip; shown as its joined text.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
        Public Property AllowHtmlText As DefaultBoolean
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Where(Function(i) Not TypeOf i Is ToolTipSeparatorItem).Select(Function(i) i.Text))
        End Function
    End Class

    ''' <summary>Images of a control (image, svg, size); the image is what is shown.</summary>
    Public Class ImageOptions
        Public Event Changed As EventHandler
        Private _image As Image, _svg As Svg.SvgImage
        Public Property Image As Image
            Get
                Return If(_image, _svg?.Render())
            End Get
            Set(value As Image)
                _image = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property SvgImage As Svg.SvgImage
            Get
                Return _svg
            End Get
            Set(value As Svg.SvgImage)
                _svg = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property SvgImageColorizationMode As SvgImageColorizationMode
        Public Property ImageIndex As Integer = -1
        Public Property Images As Object
        Public Property ImageToTextAlignment As Object
        Public Property Location As Object
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    ''' <summary>A list of images, filled by the designer or in code.</summary>
    Public Class ImageCollection
        Inherits Component
        Private ReadOnly _list As New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return _list.Images
            End Get
        End Property
        Public Property ImageSize As Size
            Get
                Return _list.ImageSize
            End Get
            Set(value As Size)
                _list.ImageSize = value
            End Set
        End Property
        Public Property ImageStream As ImageListStreamer
            Get
                Return _list.ImageStream
            End Get
            Set(value As ImageListStreamer)
                _list.ImageStream = value
            End Set
        End Property
        Public Function GetImage(index As Integer) As Image
            Return If(index >= 0 AndAlso index < _list.Images.Count, _list.Images(index), Nothing)
        End Function
    End Class

    ''' <summary>A key with modifiers, shown on menu items.</summary>
    Public Class KeyShortcut
        Public Shared ReadOnly Empty As New KeyShortcut(Keys.None)
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property IsExist As Boolean
            Get
                Return Key <> Keys.None
            End Get
        End Property
        Public Overrides Function ToString() As String
            Return If(IsExist, TypeDescriptor.GetConverter(GetType(Keys)).ConvertToString(Key), "")
        End Function
    End Class

    Public Class HtmlTemplate
        Public Property Template As String = ""
        Public Property Styles As String = ""
        Public Sub [Set](template As String, styles As String)
            Me.Template = template : Me.Styles = styles
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>A vector image the designer names; drawn as a blank placeholder of its size.</summary>
    Public Class SvgImage
        ''' <summary>
        ''' Width and Height stay 16 unless set, because no SVG is read, whereas DevExpress takes
        ''' the size from the loaded document.
        ''' </summary>
        Public Property Width As Double = 16
        Public Property Height As Double = 16
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The stream is not read here, so the image is empty whatever the stream holds, whereas
        ''' DevExpress parses the SVG from it.
        ''' </summary>
        Public Sub New(stream As IO.Stream)
        End Sub
        Public Shared Function FromStream(stream As IO.Stream) As SvgImage
            Return New SvgImage(stream)
        End Function
        ''' <summary>
        ''' The path is ignored and no file is opened, whereas DevExpress loads the SVG from that
        ''' file.
        ''' </summary>
        Public Shared Function FromFile(path As String) As SvgImage
            Return New SvgImage()
        End Function
        ''' <summary>
        ''' Gives a blank bitmap of the stored size, at least 1×1, whereas DevExpress draws the
        ''' vector content.
        ''' </summary>
        Public Function Render() As Image
            Return New Bitmap(Math.Max(1, CInt(Width)), Math.Max(1, CInt(Height)))
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Animation
    ''' <summary>A page-change fade (tab pages switch at once here).</summary>
    Public Class FadeTransition
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Enum ProgressAnimationMode
        [Default] = 0
        Cycle = 1
        PingPong = 2
    End Enum
End Namespace

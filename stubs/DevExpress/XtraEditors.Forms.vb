' Stand-in for the DevExpress.XtraEditors forms, buttons, labels, panels and message box that 003 and 007 call.
' Not the vendor's code: written from our callers; each type is the matching System.Windows.Forms control.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Mimics the XtraEditors enums, forms, buttons, labels, panels, lists and dialogs on top of
    ''' the matching Windows Forms controls, with most extra properties only stored. AppearanceHook
    ''' subscribes to an AppearanceObject's Changed event and copies it onto the control, also
    ''' setting text alignment on labels, buttons and text boxes. XtraMessageBox and XtraInputBox
    ''' show a standard MessageBox or a small modal Form instead of skinned dialogs.
    ''' </summary>
    Public Enum FormBorderEffect
        [Default] = 0
        None = 1
        Shadow = 2
        Glow = 3
    End Enum

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum ImageAlignToText
        None = 0
        LeftTop = 1
        LeftCenter = 2
        LeftBottom = 3
        RightTop = 4
        RightCenter = 5
        RightBottom = 6
        TopLeft = 7
        TopCenter = 8
        TopRight = 9
        BottomLeft = 10
        BottomCenter = 11
        BottomRight = 12
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
    End Enum

    Public Enum DropDownArrowStyle
        [Default] = 0
        SplitButton = 1
        Show = 2
        Hide = 3
    End Enum

    Public Enum LineStyle
        Solid = 0
        Dash = 1
        Dot = 2
    End Enum

    Public Enum HotTrackSelectMode
        SelectItemOnHotTrack = 0
        SelectItemOnHotTrackEx = 1
        SelectItemOnClick = 2
    End Enum

    Public Enum HighlightStyle
        [Default] = 0
        Standard = 1
        Skinned = 2
    End Enum

    Public Enum ShowNullValuePromptOptions
        [Default] = 0
        NullValue = 1
        EmptyValue = 2
        EditorFocused = 4
        EditorReadOnly = 8
    End Enum

    Public Enum TileItemContentAlignment
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        Manual = 10
    End Enum

    Public Enum TileItemImageScaleMode
        [Default] = 0
        NoScale = 1
        Stretch = 2
        ZoomInside = 3
        ZoomOutside = 4
    End Enum

    Public Enum VistaCalendarViewStyle
        [Default] = 0
        MonthView = 1
        YearView = 2
        YearsGroupView = 4
        CenturyView = 8
        All = 15
    End Enum

    Public Enum VistaCalendarInitialViewStyle
        MonthView = 0
        YearView = 1
        YearsGroupView = 2
        CenturyView = 3
    End Enum

    ''' <summary>Hooks an appearance to a control so what the designer sets shows on screen.</summary>
    Friend Module AppearanceHook
        Friend Sub Attach(app As AppearanceObject, ParamArray targets As Control())
            AddHandler app.Changed, Sub() ApplyAll(app, targets)
        End Sub
        Friend Sub ApplyAll(app As AppearanceObject, targets As Control())
            For Each t In targets
                app.ApplyTo(t)
            Next
            For Each t In targets
                Dim l = TryCast(t, Label)
                If l IsNot Nothing AndAlso app.Options.UseTextOptions Then l.TextAlign = app.TextOptions.ToContentAlignment()
                Dim b = TryCast(t, ButtonBase)
                If b IsNot Nothing AndAlso app.Options.UseTextOptions Then b.TextAlign = app.TextOptions.ToContentAlignment()
                Dim tb = TryCast(t, TextBox)
                If tb IsNot Nothing AndAlso app.Options.UseTextOptions Then tb.TextAlign = app.TextOptions.ToHorizontalAlignment()
            Next
        End Sub
    End Module

    Public Class FormIconOptions
        Friend Owner As Form
        Private _icon As Icon
        Public Property Icon As Icon
            Get
                Return _icon
            End Get
            Set(value As Icon)
                _icon = value
                If Owner IsNot Nothing AndAlso value IsNot Nothing Then Owner.Icon = value
            End Set
        End Property
        Public Property ShowIcon As Boolean
            Get
                Return Owner Is Nothing OrElse Owner.ShowIcon
            End Get
            Set(value As Boolean)
                If Owner IsNot Nothing Then Owner.ShowIcon = value
            End Set
        End Property
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
        Public Property LargeImage As Image
    End Class

    ''' <summary>A form (System.Windows.Forms.Form) with the appearance, icon and look-and-feel settings the designer writes.</summary>
    Public Class XtraForm
        Inherits Form
        Private ReadOnly _appearance As New AppearanceObject()
        Private ReadOnly _icon As New FormIconOptions()

        Public Sub New()
            _icon.Owner = Me
            AppearanceHook.Attach(_appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property IconOptions As FormIconOptions
            Get
                Return _icon
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property FormBorderEffect As FormBorderEffect

    End Class

    ''' <summary>A user control with the appearance and look-and-feel settings the designer writes.</summary>
    Public Class XtraUserControl
        Inherits UserControl
        Private ReadOnly _appearance As New AppearanceObject()
        Public Sub New()
            AppearanceHook.Attach(_appearance, Me)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property HtmlTemplate As New HtmlTemplate()
    End Class

    ''' <summary>Message box: shows a real MessageBox and returns the button pressed.</summary>
    Public NotInheritable Class XtraMessageBox
        Public Shared Property AllowHtmlText As Boolean

        ''' <summary>
        ''' Every Show overload passes its text through here, so anything between angle brackets is
        ''' removed even when HTML is off: "a &lt;b&gt; c" shows as "a  c". DevExpress shows such
        ''' text unchanged unless HTML is allowed, and renders the tags when it is.
        ''' </summary>
        Private Shared Function Plain(text As String) As String
            If text Is Nothing Then Return ""
            Return System.Text.RegularExpressions.Regex.Replace(text, "<[^>]+>", "")
        End Function

        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(Plain(text))
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(Plain(text), caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, allowHtml As DefaultBoolean) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton, allowHtml As DefaultBoolean) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, Plain(text))
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String) As DialogResult
            Return MessageBox.Show(owner, Plain(text), caption)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, Plain(text), caption, buttons)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, Plain(text), caption, buttons, icon)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(owner, Plain(text), caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, allowHtml As DefaultBoolean) As DialogResult
            Return MessageBox.Show(owner, Plain(text), caption, buttons, icon)
        End Function
        ''' <summary>
        ''' The lookAndFeel argument is ignored, so this shows the standard system box rather than a
        ''' skinned one.
        ''' </summary>
        Public Shared Function Show(lookAndFeel As UserLookAndFeel, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(Plain(text), caption, buttons, icon)
        End Function
        ''' <summary>
        ''' Only Buttons, Owner, Text, Caption and Icon are read. The button set is mapped to the
        ''' nearest MessageBoxButtons: {OK, Cancel} gives OKCancel, {Abort, Retry, Ignore} gives
        ''' RetryCancel, and {Abort, Ignore} gives a lone OK. DevExpress shows exactly the listed
        ''' buttons and honours DefaultButtonIndex, AllowHtmlText and AutoCloseOptions.
        ''' </summary>
        Public Shared Function Show(args As XtraMessageBoxArgs) As DialogResult
            Dim buttons = MessageBoxButtons.OK
            If args.Buttons IsNot Nothing Then
                Dim set_ = New HashSet(Of DialogResult)(args.Buttons)
                If set_.Contains(DialogResult.Yes) AndAlso set_.Contains(DialogResult.No) Then
                    buttons = If(set_.Contains(DialogResult.Cancel), MessageBoxButtons.YesNoCancel, MessageBoxButtons.YesNo)
                ElseIf set_.Contains(DialogResult.Retry) Then
                    buttons = MessageBoxButtons.RetryCancel
                ElseIf set_.Contains(DialogResult.Cancel) Then
                    buttons = MessageBoxButtons.OKCancel
                End If
            End If
            If args.Owner IsNot Nothing Then Return MessageBox.Show(args.Owner, Plain(args.Text), args.Caption, buttons, args.Icon)
            Return MessageBox.Show(Plain(args.Text), args.Caption, buttons, args.Icon)
        End Function
    End Class

    ''' <summary>Asks for one line of text; returns Nothing when cancelled.</summary>
    Public NotInheritable Class XtraInputBox
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As String
            Using f As New Form With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent,
                                      .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False, .ClientSize = New Size(380, 120)}
                Dim l As New Label With {.Text = prompt, .Location = New Point(10, 10), .Size = New Size(360, 36)}
                Dim t As New TextBox With {.Text = defaultResponse, .Location = New Point(10, 50), .Width = 360}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(214, 84)}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(295, 84)}
                f.Controls.AddRange({l, t, ok, cancel})
                f.AcceptButton = ok
                f.CancelButton = cancel
                Return If(f.ShowDialog(Form.ActiveForm) = DialogResult.OK, t.Text, Nothing)
            End Using
        End Function
    End Class

    Public Class XtraMessageBoxArgs
        Public Property Owner As IWin32Window
        Public Property Text As String = ""
        Public Property Caption As String = ""
        Public Property Buttons As DialogResult()
        Public Property Icon As MessageBoxIcon
        Public Property DefaultButtonIndex As Integer
        Public Property AllowHtmlText As DefaultBoolean
        Public Property AutoCloseOptions As New AutoCloseOptions()
        Public Sub New()
        End Sub
        Public Sub New(owner As IWin32Window, text As String, caption As String, buttons As DialogResult(), icon As MessageBoxIcon, defaultButtonIndex As Integer)
            Me.Owner = owner : Me.Text = text : Me.Caption = caption : Me.Buttons = buttons : Me.Icon = icon : Me.DefaultButtonIndex = defaultButtonIndex
        End Sub
    End Class
    Public Class AutoCloseOptions
        Public Property Delay As Integer
    End Class

    ''' <summary>Shared look for several controls (kept; each control paints itself).</summary>
    Public Class StyleController
        Inherits Component
        ''' <summary>
        ''' The appearances and BorderStyle are only stored. Controls hold StyleController as a
        ''' plain object and never read these settings, whereas DevExpress applies them to every
        ''' control linked to the controller.
        ''' </summary>
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property BorderStyle As BorderStyles
    End Class

    Public Class SimpleButtonImageOptions
        Inherits ImageOptions
        Public Shadows Property Location As ImageLocation
        Public Shadows Property ImageToTextAlignment As ImageAlignToText
    End Class

    ''' <summary>A push button (System.Windows.Forms.Button) with the appearances and image options the designer writes.</summary>
    Public Class SimpleButton
        Inherits Button
        Private ReadOnly _appearance As New AppearanceObject()
        Private ReadOnly _image As New SimpleButtonImageOptions()
        Private _normalBack As Color

        Public Sub New()
            AppearanceHook.Attach(_appearance, Me)
            AddHandler _image.Changed, Sub() ApplyImage()
            UseVisualStyleBackColor = True
        End Sub

        Private Sub ApplyImage()
            Image = _image.Image
            If Image Is Nothing Then Return
            Select Case _image.Location
                Case ImageLocation.TopCenter, ImageLocation.TopLeft, ImageLocation.TopRight
                    TextImageRelation = TextImageRelation.ImageAboveText
                Case ImageLocation.MiddleCenter
                    ImageAlign = ContentAlignment.MiddleCenter
                Case ImageLocation.BottomCenter, ImageLocation.BottomLeft, ImageLocation.BottomRight
                    TextImageRelation = TextImageRelation.TextAboveImage
                Case Else
                    TextImageRelation = TextImageRelation.ImageBeforeText
            End Select
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions
            Get
                Return _image
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property StyleController As Object
        Public Property PaintStyle As PaintStyles
        Public Property ButtonStyle As BorderStyles
        Public Property AllowFocus As Boolean = True
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property Checked As Boolean
        Public Property AllowAllUp As Boolean
        Public Property GroupIndex As Integer

        ''' <summary>
        ''' Only AppearanceHovered.BackColor takes effect. AppearancePressed and AppearanceDisabled
        ''' are never applied, whereas DevExpress paints each button state from its own appearance.
        ''' </summary>
        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            If Not AppearanceHovered.BackColor.IsEmpty Then
                _normalBack = BackColor
                BackColor = AppearanceHovered.BackColor
            End If
        End Sub
        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If Not AppearanceHovered.BackColor.IsEmpty AndAlso Not _normalBack.IsEmpty Then BackColor = _normalBack
        End Sub
    End Class

    ''' <summary>A button with a drop-down menu shown under it.</summary>
    Public Class DropDownButton
        Inherits SimpleButton
        Public Property DropDownControl As Object
        Public Property DropDownArrowStyle As DropDownArrowStyle
        Public Property ActAsDropDown As Boolean
        Public Event ArrowButtonClick As EventHandler
        Public Event ShowDropDownControl As EventHandler

        Protected Overrides Sub OnClick(e As EventArgs)
            If ActAsDropDown OrElse DropDownArrowStyle = DropDownArrowStyle.Show Then
                ShowDropDown()
            Else
                MyBase.OnClick(e)
            End If
        End Sub
        Protected Overrides Sub OnMouseUp(mevent As MouseEventArgs)
            MyBase.OnMouseUp(mevent)
            If DropDownArrowStyle <> DropDownArrowStyle.Hide AndAlso mevent.X > Width - 18 AndAlso Not ActAsDropDown Then
                RaiseEvent ArrowButtonClick(Me, EventArgs.Empty)
                ShowDropDown()
            End If
        End Sub
        Public Sub ShowDropDown()
            RaiseEvent ShowDropDownControl(Me, EventArgs.Empty)
            Dim cms = TryCast(DropDownControl, ContextMenuStrip)
            If cms IsNot Nothing Then cms.Show(Me, New Point(0, Height)) : Return
            Dim pm = TryCast(DropDownControl, XtraBars.PopupMenu)
            If pm IsNot Nothing Then pm.ShowPopup(PointToScreen(New Point(0, Height)))
        End Sub
        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            If DropDownArrowStyle <> DropDownArrowStyle.Hide Then
                Dim x = Width - 12, y = Height \ 2 - 2
                pevent.Graphics.FillPolygon(SystemBrushes.ControlText, {New Point(x - 4, y), New Point(x + 4, y), New Point(x, y + 4)})
            End If
        End Sub
    End Class

    Public Class LabelImageOptions
        Inherits ImageOptions
        Public Property Alignment As ContentAlignment
    End Class

    ''' <summary>A label (System.Windows.Forms.Label) that sizes itself as the designer's AutoSizeMode says.</summary>
    Public Class LabelControl
        Inherits Label
        Private ReadOnly _appearance As New AppearanceObject()
        Private ReadOnly _image As New LabelImageOptions()
        Private _mode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
            AppearanceHook.Attach(_appearance, Me)
            AddHandler _image.Changed, Sub() Image = _image.Image
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property ImageOptions As LabelImageOptions
            Get
                Return _image
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property StyleController As Object
        Public Property AllowHtmlString As Boolean
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineVisible As Boolean
        Public Property LineStyle As Drawing2D.DashStyle
        Public Property LineLocation As LineLocation
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Private _border As BorderStyles = BorderStyles.Default

        ''' <summary>
        ''' Vertical turns AutoSize off, so the label keeps its height. In DevExpress, Vertical
        ''' keeps the width, wraps the text and grows the height to fit it.
        ''' </summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        ''' <summary>
        ''' With AllowHtmlString on, the tags are stripped from Text itself: Text is set again and
        ''' the change is reported on that second pass. "a &lt;b&gt;b&lt;/b&gt;" therefore reads
        ''' back as "a b". DevExpress keeps the tags in Text and renders them.
        ''' </summary>
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If AllowHtmlString AndAlso Text IsNot Nothing AndAlso Text.Contains("<") Then
                Dim plain = System.Text.RegularExpressions.Regex.Replace(Text, "<[^>]+>", "")
                If plain <> Text Then Text = plain : Return
            End If
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Enum LineLocation
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
        Left = 4
        Right = 5
    End Enum
    Public Enum LabelLineOrientation
        [Default] = 0
        Horizontal = 1
        Vertical = 2
    End Enum

    Public Class HyperlinkClickEventArgs
        Inherits EventArgs
        Public Property Link As String
        Public Property Text As String
    End Class
    Public Delegate Sub HyperlinkClickEventHandler(sender As Object, e As HyperlinkClickEventArgs)

    ''' <summary>A label shown as a link; a click raises HyperlinkClick.</summary>
    Public Class HyperlinkLabelControl
        Inherits LabelControl
        Public Event HyperlinkClick As HyperlinkClickEventHandler
        Public Sub New()
            Cursor = Cursors.Hand
            ForeColor = Color.FromArgb(0, 102, 204)
        End Sub
        ''' <summary>
        ''' Any click raises HyperlinkClick with both Link and Text set to the whole label text.
        ''' DevExpress raises it only for a click on an href tag in the text and passes that tag's
        ''' link.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent HyperlinkClick(Me, New HyperlinkClickEventArgs With {.Text = Text, .Link = Text})
        End Sub
    End Class

    ''' <summary>A panel (System.Windows.Forms.Panel) with DX border styles and appearance.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly _appearance As New AppearanceObject()
        Private _border As BorderStyles = BorderStyles.Default

        Public Sub New()
            AppearanceHook.Attach(_appearance, Me)
            MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    ''' <summary>A panel with a caption bar at its top.</summary>
    Public Class GroupControl
        Inherits PanelControl
        Private _showCaption As Boolean = True
        Public Sub New()
            UpdatePadding()
        End Sub
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public Property GroupStyle As GroupStyle
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value : UpdatePadding() : Invalidate()
            End Set
        End Property
        Private Sub UpdatePadding()
            Padding = New Padding(2, If(_showCaption, CaptionHeight + 2, 2), 2, 2)
        End Sub
        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(AppearanceCaption.FontSet, AppearanceCaption.Font, Font).Height + 6
            End Get
        End Property
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return MyBase.DisplayRectangle
            End Get
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not _showCaption Then Return
            Dim r As New Rectangle(0, 0, Width, CaptionHeight)
            Using b As New SolidBrush(If(AppearanceCaption.BackColor.IsEmpty, SystemColors.ControlLight, AppearanceCaption.BackColor))
                e.Graphics.FillRectangle(b, r)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, If(AppearanceCaption.FontSet, AppearanceCaption.Font, Font), New Rectangle(6, 0, Width - 12, r.Height),
                                  If(AppearanceCaption.ForeColor.IsEmpty, ForeColor, AppearanceCaption.ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    Public Enum GroupStyle
        [Default] = 0
        Title = 1
        Light = 2
        Card = 3
    End Enum

    Public Enum Alignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    ''' <summary>Two panels with a movable splitter (System.Windows.Forms.SplitContainer).</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                If value > 0 Then
                    Try
                        SplitterDistance = value
                    Catch ex As InvalidOperationException
                    End Try
                End If
            End Set
        End Property
        Public Shadows Property FixedPanel As SplitFixedPanel
            Get
                Return CType(MyBase.FixedPanel, SplitFixedPanel)
            End Get
            Set(value As SplitFixedPanel)
                MyBase.FixedPanel = CType(value, FixedPanel)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A list box (System.Windows.Forms.ListBox) with DX appearance and border settings.</summary>
    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly _appearance As New AppearanceObject()
        Private _border As BorderStyles = BorderStyles.Default
        Public Sub New()
            AppearanceHook.Attach(_appearance, Me)
            IntegralHeight = False
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property AppearanceSelected As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public Property ItemAutoHeight As Boolean
        Public Property HotTrackSelectMode As HotTrackSelectMode
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property StyleController As Object
        ''' <summary>
        ''' Descending only sets Sorted, so the list sorts ascending and reads back as Ascending,
        ''' whereas DevExpress sorts in descending order.
        ''' </summary>
        Public Property SortOrder As SortOrder
            Get
                Return If(Sorted, SortOrder.Ascending, SortOrder.None)
            End Get
            Set(value As SortOrder)
                Sorted = value <> SortOrder.None
            End Set
        End Property
        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        ''' <summary>A filled list always has a focused item, the first one until another is chosen
        ''' (ListBox leaves the selection empty after Items.Add).</summary>
        Public Shadows Property SelectedIndex As Integer
            Get
                FocusFirst()
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                MyBase.SelectedIndex = value
            End Set
        End Property
        Public Shadows Property SelectedItem As Object
            Get
                FocusFirst()
                Return MyBase.SelectedItem
            End Get
            Set(value As Object)
                MyBase.SelectedItem = value
            End Set
        End Property
        Private Sub FocusFirst()
            If MyBase.SelectedIndex < 0 AndAlso Items.Count > 0 AndAlso SelectionMode <> SelectionMode.None Then MyBase.SelectedIndex = 0
        End Sub
    End Class

    ''' <summary>A checked list box (System.Windows.Forms.CheckedListBox).</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property
    End Class

    ''' <summary>Shows an HTML template's text (tags are not rendered).</summary>
    Public Class HtmlContentControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _label As New Label With {.Dock = DockStyle.Fill, .AutoSize = False}
        Public Sub New()
            Controls.Add(_label)
        End Sub
        Public ReadOnly Property HtmlTemplate As New HtmlTemplate()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>
        ''' The template is read only here, with each tag turned into a space. A template changed
        ''' after EndInit is not shown, and nothing is laid out as HTML the way DevExpress does it.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _label.Text = System.Text.RegularExpressions.Regex.Replace(If(HtmlTemplate.Template, ""), "<[^>]+>", " ").Trim()
        End Sub
    End Class

End Namespace

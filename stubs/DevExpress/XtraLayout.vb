' Stand-in for DevExpress.XtraLayout (layout control, groups, items, empty space) as called by 003 and 007.
' Not the vendor's code: written from our callers. Each item places its control (and its caption label) at the
' bounds the designer gives, stretched to the layout control's width.
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        Always = 0
        Never = 1
        OnlyInCustomization = 2
        OnlyInRuntime = 3
    End Enum
End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default] = 0
        SupportHorzAlignment = 1
        Custom = 2
    End Enum

    Public Enum TextLocation
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Class OptionsItemText
        ''' <summary>
        ''' TextToControlDistance is stored but never read here; Arrange always adds a fixed 5
        ''' pixels after the caption width, whereas DevExpress uses this value as the gap between
        ''' caption and control.
        ''' </summary>
        Public Property TextToControlDistance As Integer = 5
    End Class

    ''' <summary>An item of a layout: its place (Location, Size) inside its group.</summary>
    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            FindOwner()?.PerformLayout()
        End Sub
        Private _visibility As Utils.LayoutVisibility = Utils.LayoutVisibility.Always
        Friend Owner As LayoutControl
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property TextVisible As Boolean = True
        Public Property TextSize As Size
        Public Property TextLocation As TextLocation
        Public Property Location As Point
        Public Property Size As Size
        ''' <summary>
        ''' MinSize, SizeConstraintsType and Padding are kept but never read when items are placed,
        ''' while DevExpress applies them in its layout.
        ''' </summary>
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property AllowHotTrack As Boolean
        Public Property Padding As Padding
        Public Property Tag As Object
        Public Property Parent As LayoutControlGroup
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()
        Public Property Visibility As Utils.LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As Utils.LayoutVisibility)
                _visibility = value
                FindOwner()?.PerformLayout()
            End Set
        End Property
        Public ReadOnly Property Visible As Boolean
            Get
                Return _visibility = Utils.LayoutVisibility.Always OrElse _visibility = Utils.LayoutVisibility.OnlyInRuntime
            End Get
        End Property
        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property
        Friend Function FindOwner() As LayoutControl
            Dim p As BaseLayoutItem = Me
            While p IsNot Nothing
                If p.Owner IsNot Nothing Then Return p.Owner
                p = p.Parent
            End While
            Return Nothing
        End Function
        ''' <summary>Places what this item shows; r is its rectangle in the layout control.</summary>
        Friend Overridable Sub Arrange(r As Rectangle, shown As Boolean)
        End Sub
    End Class

    ''' <summary>An item holding one control, with its caption label at the left (or top).</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Private _label As Label
        Public Property Control As Control
        Public Property ContentVisible As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(owner As LayoutControl, control As Control)
            Me.Control = control
            owner?.Root.Items.Add(Me)
        End Sub
        Friend Overrides Sub Arrange(r As Rectangle, shown As Boolean)
            Dim host = FindOwner()
            Dim showText = shown AndAlso TextVisible AndAlso Not String.IsNullOrEmpty(Text)
            If showText AndAlso _label Is Nothing AndAlso host IsNot Nothing Then
                _label = New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
                host.Controls.Add(_label)
            End If
            Dim textW = If(showText, If(TextSize.Width > 0, TextSize.Width, TextRenderer.MeasureText(Text, host.Font).Width) + 5, 0)
            If _label IsNot Nothing Then
                _label.Visible = showText
                _label.Text = Text
                AppearanceItemCaption.ApplyTo(_label)
                ' Only Top moves the caption in this stub; Right and Bottom fall to the
                ' left-caption branch, unlike DevExpress, which puts the caption on that side of
                ' the control.
                If TextLocation = TextLocation.Top Then
                    Dim h = If(TextSize.Height > 0, TextSize.Height, _label.Font.Height) + 4
                    _label.Bounds = New Rectangle(r.X + 2, r.Y + 2, r.Width - 4, h)
                    r = New Rectangle(r.X, r.Y + h, r.Width, r.Height - h)
                    textW = 0
                Else
                    _label.Bounds = New Rectangle(r.X + 2, r.Y + 2, textW, Math.Max(1, r.Height - 4))
                End If
            End If
            If Control IsNot Nothing Then
                Control.Visible = shown AndAlso ContentVisible
                Control.Bounds = New Rectangle(r.X + 2 + textW, r.Y + 2, Math.Max(1, r.Width - 4 - textW), Math.Max(1, r.Height - 4))
            End If
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)
        Friend Group As LayoutControlGroup
        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            MyBase.InsertItem(index, item)
            item.Parent = Group
            Group?.FindOwner()?.PerformLayout()
        End Sub
    End Class

    ''' <summary>A group of items; with borders it shows its caption above them.</summary>
    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public Sub New()
            Items.Group = Me
        End Sub
        Public ReadOnly Property Items As New LayoutItemCollection()
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        ''' <summary>
        ''' Expanded is only stored here, so a group set to False still arranges all its items,
        ''' whereas DevExpress collapses such a group to its caption.
        ''' </summary>
        Public Property Expanded As Boolean = True
        Public ReadOnly Property AppearanceGroup As New AppearanceObject()
        Public ReadOnly Property OptionsItemText As New OptionsItemText()
        Public Function AddItem() As LayoutControlItem
            Dim i As New LayoutControlItem()
            Items.Add(i)
            Return i
        End Function
        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            Dim i As New LayoutControlItem With {.Text = text, .Control = control}
            Items.Add(i)
            Return i
        End Function
        Friend Overrides Sub Arrange(r As Rectangle, shown As Boolean)
            Dim inner = r
            Dim captionH = If(GroupBordersVisible AndAlso TextVisible AndAlso Parent IsNot Nothing, AppearanceGroup.Font.Height + 8, 0)
            inner = New Rectangle(r.X, r.Y + captionH, r.Width, r.Height - captionH)
            Dim sx = If(Size.Width > 0, inner.Width / CDbl(Size.Width), 1.0)
            For Each i In Items
                Dim ir As New Rectangle(inner.X + CInt(i.Location.X * sx), inner.Y + i.Location.Y, CInt(i.Size.Width * sx), i.Size.Height)
                i.Arrange(ir, shown AndAlso i.Visible)
            Next
        End Sub
    End Class

    ''' <summary>A panel that places its controls as the items of its Root group say.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
        Private _root As LayoutControlGroup
        Public Sub New()
            Root = New LayoutControlGroup With {.GroupBordersVisible = False, .TextVisible = False}
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
        End Sub
        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                If value IsNot Nothing Then value.Owner = Me
                PerformLayout()
            End Set
        End Property
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property OptionsView As New LayoutOptionsView()
        Public Property MenuManager As Object
        Public Property StyleController As Object

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If _root Is Nothing Then Return
            Dim ownSize = If(_root.Size.Width > 0, New Size(ClientSize.Width, Math.Max(ClientSize.Height, _root.Size.Height)), ClientSize)
            _root.Arrange(New Rectangle(Point.Empty, ownSize), True)
        End Sub

        Public Sub BeginUpdate()
            SuspendLayout()
        End Sub
        Public Sub EndUpdate()
            ResumeLayout(True)
        End Sub
        Private Function FindItem(g As LayoutControlGroup, c As Control) As LayoutControlItem
            For Each i In g.Items
                Dim li = TryCast(i, LayoutControlItem)
                If li IsNot Nothing AndAlso li.Control Is c Then Return li
                Dim sub_ = TryCast(i, LayoutControlGroup)
                If sub_ IsNot Nothing Then
                    Dim f = FindItem(sub_, c)
                    If f IsNot Nothing Then Return f
                End If
            Next
            Return Nothing
        End Function
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class
    Public Class LayoutOptionsView
    End Class

End Namespace

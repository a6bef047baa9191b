' Stand-in for DevExpress.XtraTab (tab control and pages) as called by 003 and 007.
' Not the vendor's code: written from our callers; a System.Windows.Forms.TabControl with DX names.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
        Public ReadOnly Property PageClient As New AppearanceObject()
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public Sub New()
            AddHandler Appearance.PageClient.Changed, Sub() Appearance.PageClient.ApplyTo(Me)
            UseVisualStyleBackColor = True
        End Sub
        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub
        Public ReadOnly Property Appearance As New PageAppearance()
        Public Property ShowCloseButton As DefaultBoolean
        ''' <summary>
        ''' ImageOptions and Tooltip are only stored: this stub shows no image or tooltip on the
        ''' tab, unlike DevExpress.
        ''' </summary>
        Public Property ImageOptions As New ImageOptions()
        Public Property Tooltip As String
        ''' <summary>Shows the page: its tab control selects it (003's giris moves between its pages so).</summary>
        Public Shadows Sub Show()
            MyBase.Show()
            If TypeOf Parent Is TabControl Then CType(Parent, TabControl).SelectedTab = Me
        End Sub
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
    End Class
    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Property Cancel As Boolean
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
    End Class
    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    Public Class TabTransition
        Public Property AllowTransition As DefaultBoolean
        Public Property TransitionType As Object
    End Class

    ''' <summary>A tab control; SelectedTabPage and SelectedPageChanged as the code uses them.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private _prev As XtraTabPage
        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearancePage As New PageAppearance()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Transition As New TabTransition()
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Private _showHeader As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value
                ' With the header hidden, this stub only shrinks the tabs to one-pixel-high flat
                ' buttons rather than removing them, whereas DevExpress hides the header strip
                ' completely.
                If value = DefaultBoolean.False Then
                    BaseAppearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property
        Private Property BaseAppearance As TabAppearance
            Get
                Return MyBase.Appearance
            End Get
            Set(value As TabAppearance)
                MyBase.Appearance = value
            End Set
        End Property
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            Dim c As New TabPageChangingEventArgs(_prev, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, c)
            If c.Cancel Then e.Cancel = True
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim now = SelectedTabPage
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(_prev, now))
            _prev = now
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _prev Is Nothing Then _prev = SelectedTabPage
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab.ViewInfo
End Namespace

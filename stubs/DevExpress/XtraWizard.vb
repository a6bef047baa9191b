' Stand-in for DevExpress.XtraWizard (wizard control and pages) as called by 007.
' Not the vendor's code: written from our callers. A header with the page title and description, the page, and a
' footer of real buttons (Back, Next, Finish, Cancel, Help) that raise the wizard's events.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraWizard

    Public Enum WizardStyle
        Wizard97 = 0
        WizardAero = 1
    End Enum

    Public Enum Direction
        Forward = 0
        Backward = 1
    End Enum

    Public Class BaseWizardPage
        Inherits Panel
        Public Event PageValidating As WizardPageValidatingEventHandler
        Public Event PageCommit As EventHandler
        Public Event PageInit As EventHandler
        Public Property AllowBack As Boolean = True
        Private _allowNext As Boolean = True
        ''' <summary>The shown page's Next button follows it at once.</summary>
        Public Property AllowNext As Boolean
            Get
                Return _allowNext
            End Get
            Set(value As Boolean)
                If value = _allowNext Then Return
                _allowNext = value
                TryCast(Parent?.Parent, WizardControl)?.PageChanged(Me)
            End Set
        End Property
        Public Property AllowFinish As Boolean = True
        Public Property AllowCancel As Boolean = True
        Friend Function Validate(d As Direction) As Boolean
            Dim e As New WizardPageValidatingEventArgs(d)
            RaiseEvent PageValidating(Me, e)
            If e.Valid Then RaiseEvent PageCommit(Me, EventArgs.Empty)
            Return e.Valid
        End Function
        Friend Sub RaiseInit()
            RaiseEvent PageInit(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage
        Public Property DescriptionText As String = ""
    End Class

    Public Class WizardPageValidatingEventArgs
        Inherits EventArgs
        Public ReadOnly Property Direction As Direction
        Public Property Valid As Boolean = True
        Public Property ErrorText As String
        Public Sub New(d As Direction)
            Direction = d
        End Sub
    End Class
    Public Delegate Sub WizardPageValidatingEventHandler(sender As Object, e As WizardPageValidatingEventArgs)

    Public Class WizardButtonClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As BaseWizardPage
        Public Sub New(page As BaseWizardPage)
            Me.Page = page
        End Sub
    End Class
    Public Delegate Sub WizardButtonClickEventHandler(sender As Object, e As WizardButtonClickEventArgs)

    Public Class WizardCommandButtonClickEventArgs
        Inherits WizardButtonClickEventArgs
        Public Property Handled As Boolean
        Public Sub New(page As BaseWizardPage)
            MyBase.New(page)
        End Sub
    End Class
    Public Delegate Sub WizardCommandButtonClickEventHandler(sender As Object, e As WizardCommandButtonClickEventArgs)

    Public Class WizardPageChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage : Me.Page = page : Me.Direction = direction
        End Sub
    End Class
    Public Delegate Sub WizardPageChangedEventHandler(sender As Object, e As WizardPageChangedEventArgs)

    Public Class WizardPageChangingEventArgs
        Inherits WizardPageChangedEventArgs
        Public Property Cancel As Boolean
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            MyBase.New(prevPage, page, direction)
        End Sub
    End Class
    Public Delegate Sub WizardPageChangingEventHandler(sender As Object, e As WizardPageChangingEventArgs)

    ''' <summary>One command button as CustomizeCommandButtons hands it out.</summary>
    Public Class ButtonInfo
        Public ReadOnly Property Button As SimpleButton
        Public Sub New(button As SimpleButton)
            Me.Button = button
        End Sub
        Public Property Text As String
            Get
                Return Button.Text
            End Get
            Set(value As String)
                Button.Text = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return Button.Visible
            End Get
            Set(value As Boolean)
                Button.Visible = value
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return Button.Enabled
            End Get
            Set(value As Boolean)
                Button.Enabled = value
            End Set
        End Property
        Public Property Location As Point
            Get
                Return Button.Location
            End Get
            Set(value As Point)
                Button.Location = value
            End Set
        End Property
    End Class

    Public Class CustomizeCommandButtonsEventArgs
        Inherits EventArgs
        Public Property Page As BaseWizardPage
        Public Property PrevButton As ButtonInfo
        Public Property NextButton As ButtonInfo
        Public Property FinishButton As ButtonInfo
        Public Property CancelButton As ButtonInfo
        Public Property HelpButton As ButtonInfo
    End Class
    Public Delegate Sub CustomizeCommandButtonsEventHandler(sender As Object, e As CustomizeCommandButtonsEventArgs)

    Public Class WizardAppearanceCollection
        Public ReadOnly Property Page As New AppearanceObject()
        Public ReadOnly Property PageTitle As New AppearanceObject()
        Public ReadOnly Property ExteriorPageTitle As New AppearanceObject()
        Public ReadOnly Property AeroWizardTitle As New AppearanceObject()
    End Class

    Public Class WizardPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseWizardPage)
        Friend Owner As WizardControl
        Public Sub AddRange(pages As BaseWizardPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            Owner?.PageAdded(item)
        End Sub
    End Class

    ''' <summary>Shows one page at a time with title, description and navigation buttons.</summary>
    Public Class WizardControl
        Inherits Control
        Private ReadOnly _header As New Panel With {.Dock = DockStyle.Top, .Height = 64, .Padding = New Padding(16, 8, 16, 4)}
        Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 28}
        Private ReadOnly _desc As New Label With {.Dock = DockStyle.Fill, .AutoSize = False}
        Private ReadOnly _body As New Panel With {.Dock = DockStyle.Fill}
        Private ReadOnly _footer As New Panel With {.Dock = DockStyle.Bottom, .Height = 54}
        Private ReadOnly _prevBtn As New SimpleButton With {.Size = New Size(88, 30)}
        Private ReadOnly _nextBtn As New SimpleButton With {.Size = New Size(88, 30)}
        Private ReadOnly _finishBtn As New SimpleButton With {.Size = New Size(88, 30)}
        Private ReadOnly _cancelBtn As New SimpleButton With {.Size = New Size(88, 30)}
        Private ReadOnly _helpBtn As New SimpleButton With {.Size = New Size(88, 30)}
        Private _selected As BaseWizardPage

        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event PrevClick As WizardCommandButtonClickEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event CancelClick As CancelEventHandler
        Public Event HelpClick As WizardButtonClickEventHandler
        Public Event SelectedPageChanged As WizardPageChangedEventHandler
        Public Event SelectedPageChanging As WizardPageChangingEventHandler
        Public Event CustomizeCommandButtons As CustomizeCommandButtonsEventHandler

        Public Sub New()
            Pages.Owner = Me
            _header.Controls.Add(_desc)
            _header.Controls.Add(_title)
            _footer.Controls.AddRange({_helpBtn, _prevBtn, _nextBtn, _finishBtn, _cancelBtn})
            Controls.Add(_body)
            Controls.Add(_footer)
            Controls.Add(_header)
            AddHandler _prevBtn.Click, Sub() GoBack()
            AddHandler _nextBtn.Click, Sub() GoNext()
            AddHandler _finishBtn.Click, Sub() RaiseCloseButton(True)
            AddHandler _cancelBtn.Click, Sub() RaiseCloseButton(False)
            AddHandler _helpBtn.Click, Sub() RaiseEvent HelpClick(Me, New WizardButtonClickEventArgs(_selected))
            AddHandler Appearance.PageTitle.Changed, Sub() Appearance.PageTitle.ApplyTo(_title)
            AddHandler Appearance.AeroWizardTitle.Changed, Sub() Appearance.AeroWizardTitle.ApplyTo(_title)
            AddHandler Appearance.Page.Changed, Sub() Appearance.Page.ApplyTo(_body)
            _title.Font = New Font(Font.FontFamily, 12.0F, FontStyle.Bold)
            Size = New Size(600, 400)
        End Sub

        Public ReadOnly Property Pages As New WizardPageCollection()
        Public ReadOnly Property Appearance As New WizardAppearanceCollection()
        Public Property WizardStyle As WizardStyle
        Public Property AllowTransitionAnimation As Boolean
        Public Property HelpButtonCausesValidation As Boolean = True
        Public Property NextText As String
            Get
                Return _nextBtn.Text
            End Get
            Set(value As String)
                _nextBtn.Text = value
            End Set
        End Property
        Public Property PreviousText As String
            Get
                Return _prevBtn.Text
            End Get
            Set(value As String)
                _prevBtn.Text = value
            End Set
        End Property
        Public Property FinishText As String
            Get
                Return _finishBtn.Text
            End Get
            Set(value As String)
                _finishBtn.Text = value
            End Set
        End Property
        Public Property CancelText As String
            Get
                Return _cancelBtn.Text
            End Get
            Set(value As String)
                _cancelBtn.Text = value
            End Set
        End Property
        Public Property HelpVisible As Boolean
        Public Property ShowBackButton As Boolean
            Get
                Return _prevBtn.Visible
            End Get
            Set(value As Boolean)
                _prevBtn.Visible = value
            End Set
        End Property
        Public Property Image As Image

        Public Property SelectedPage As BaseWizardPage
            Get
                Return _selected
            End Get
            Set(value As BaseWizardPage)
                SelectPage(value, If(Pages.IndexOf(value) < Pages.IndexOf(_selected), Direction.Backward, Direction.Forward))
            End Set
        End Property

        Friend Sub PageChanged(p As BaseWizardPage)
            If p Is _selected Then UpdateChrome()
        End Sub

        Friend Sub PageAdded(p As BaseWizardPage)
            p.Dock = DockStyle.Fill
            p.Visible = False
            _body.Controls.Add(p)
            If _selected Is Nothing Then SelectPage(p, Direction.Forward)
        End Sub

        Private Sub SelectPage(p As BaseWizardPage, d As Direction)
            If p Is Nothing OrElse p Is _selected Then Return
            Dim chg As New WizardPageChangingEventArgs(_selected, p, d)
            RaiseEvent SelectedPageChanging(Me, chg)
            If chg.Cancel Then Return
            Dim prev = _selected
            _selected = p
            For Each other In Pages
                other.Visible = other Is p
            Next
            p.RaiseInit()
            UpdateChrome()
            RaiseEvent SelectedPageChanged(Me, New WizardPageChangedEventArgs(prev, p, d))
            UpdateChrome()
        End Sub

        ''' <summary>Title, description and button states for the shown page, then CustomizeCommandButtons.</summary>
        Private Sub UpdateChrome()
            Dim p = _selected
            _title.Text = If(p?.Text, Text)
            _desc.Text = If(TryCast(p, WizardPage)?.DescriptionText, "")
            Dim i = Pages.IndexOf(p)
            Dim isLast = i = Pages.Count - 1
            _prevBtn.Visible = i > 0
            _prevBtn.Enabled = p IsNot Nothing AndAlso p.AllowBack
            _nextBtn.Visible = Not isLast
            _nextBtn.Enabled = p IsNot Nothing AndAlso p.AllowNext
            _finishBtn.Visible = isLast OrElse (p IsNot Nothing AndAlso p.AllowFinish AndAlso Not p.AllowNext)
            _finishBtn.Enabled = p Is Nothing OrElse p.AllowFinish OrElse isLast
            _cancelBtn.Enabled = p Is Nothing OrElse p.AllowCancel
            _helpBtn.Visible = HelpVisible
            LayoutButtons()
            RaiseEvent CustomizeCommandButtons(Me, New CustomizeCommandButtonsEventArgs With {
                .Page = p, .PrevButton = New ButtonInfo(_prevBtn), .NextButton = New ButtonInfo(_nextBtn),
                .FinishButton = New ButtonInfo(_finishBtn), .CancelButton = New ButtonInfo(_cancelBtn), .HelpButton = New ButtonInfo(_helpBtn)})
        End Sub

        Private Sub LayoutButtons()
            Dim y = (_footer.Height - _nextBtn.Height) \ 2
            Dim x = _footer.ClientSize.Width - 12
            For Each b In {_cancelBtn, _finishBtn, _nextBtn, _prevBtn}
                If Not b.Visible Then Continue For
                x -= b.Width
                b.Location = New Point(x, y)
                x -= 8
            Next
            _helpBtn.Location = New Point(12, y)
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _footer IsNot Nothing AndAlso _selected IsNot Nothing Then UpdateChrome()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _selected Is Nothing Then _title.Text = Text
        End Sub

        ''' <summary>Next: NextClick (unless handled) then the next page.</summary>
        Public Sub GoNext()
            If _selected Is Nothing Then Return
            Dim e As New WizardCommandButtonClickEventArgs(_selected)
            RaiseEvent NextClick(Me, e)
            If e.Handled OrElse Not _selected.Validate(Direction.Forward) Then Return
            Dim i = Pages.IndexOf(e.Page)
            If i >= 0 AndAlso i < Pages.Count - 1 AndAlso _selected Is e.Page Then SelectPage(Pages(i + 1), Direction.Forward)
        End Sub

        Public Sub GoBack()
            If _selected Is Nothing Then Return
            Dim e As New WizardCommandButtonClickEventArgs(_selected)
            RaiseEvent PrevClick(Me, e)
            If e.Handled Then Return
            Dim i = Pages.IndexOf(e.Page)
            If i > 0 AndAlso _selected Is e.Page Then SelectPage(Pages(i - 1), Direction.Backward)
        End Sub

        Private Sub RaiseCloseButton(finish As Boolean)
            Dim e As New CancelEventArgs()
            If finish Then RaiseEvent FinishClick(Me, e) Else RaiseEvent CancelClick(Me, e)
        End Sub
    End Class

End Namespace

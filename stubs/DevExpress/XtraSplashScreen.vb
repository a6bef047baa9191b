' Stand-in for DevExpress.XtraSplashScreen / XtraWaitForm (splash and wait forms) as called by 003 and 007.
' Not the vendor's code: written from our callers. The wait form is shown on the UI thread over its owner and
' closed by CloseForm.

Namespace DevExpress.XtraSplashScreen

    ''' <summary>A splash form (plain form without border).</summary>
    Public Class SplashScreen
        Inherits XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub
    End Class

    Public Enum SplashFormStartPosition
        [Default] = 0
        Manual = 1
    End Enum

    ''' <summary>Shows and closes one wait/splash form at a time.</summary>
    Public Class SplashScreenManager
        Inherits Component
        Private Shared _current As Form
        Private ReadOnly _owner As Control
        Private ReadOnly _formType As Type

        Public Sub New()
        End Sub
        Public Sub New(parentForm As Control, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _owner = parentForm
            _formType = splashFormType
        End Sub
        Public Sub New(parentForm As Control, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean, parentType As Type)
            Me.New(parentForm, splashFormType, useFadeIn, useFadeOut)
        End Sub
        Public Sub New(parentForm As Control, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            Me.New(parentForm, splashFormType, useFadeIn, useFadeOut)
        End Sub

        Public Property ClosingDelay As Integer
        Public Property SplashFormStartPosition As SplashFormStartPosition

        ''' <summary>True while a wait/splash form is open.</summary>
        Public Shared ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _current IsNot Nothing AndAlso Not _current.IsDisposed AndAlso _current.Visible
            End Get
        End Property

        Public Shared ReadOnly Property [Default] As SplashScreenManager
            Get
                Return _default
            End Get
        End Property
        Private Shared ReadOnly _default As New SplashScreenManager()

        Public Shared Sub ShowForm(type As Type)
            ShowForm(Nothing, type, True, True, False)
        End Sub
        Public Shared Sub ShowForm(owner As Control, type As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            ShowForm(owner, type, useFadeIn, useFadeOut, False)
        End Sub
        ''' <summary>
        ''' useFadeIn and useFadeOut are ignored in this stub, so the form appears and closes
        ''' without the fade that DevExpress gives.
        ''' </summary>
        Public Shared Sub ShowForm(owner As Control, type As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            If IsSplashFormVisible Then
                If throwExceptionIfAlreadyOpened Then Throw New InvalidOperationException("Splash form has already been opened.")
                Return
            End If
            If type Is Nothing Then Return
            Dim f = CType(Activator.CreateInstance(type), Form)
            f.ShowInTaskbar = False
            Dim ownerForm = If(TryCast(owner, Form), owner?.FindForm())
            If ownerForm IsNot Nothing AndAlso ownerForm.Visible Then
                f.StartPosition = FormStartPosition.Manual
                f.Location = New Point(ownerForm.Left + (ownerForm.Width - f.Width) \ 2, ownerForm.Top + (ownerForm.Height - f.Height) \ 2)
                f.Show(ownerForm)
            Else
                f.StartPosition = FormStartPosition.CenterScreen
                f.Show()
            End If
            _current = f
            f.Refresh()
        End Sub
        Public Shared Sub CloseForm()
            CloseForm(True)
        End Sub
        Public Shared Sub CloseForm(throwExceptionIfAlreadyClosed As Boolean)
            If Not IsSplashFormVisible Then
                _current = Nothing
                If throwExceptionIfAlreadyClosed Then Throw New InvalidOperationException("Splash form is not opened.")
                Return
            End If
            Dim f = _current
            _current = Nothing
            If f.InvokeRequired Then f.BeginInvoke(New Action(AddressOf f.Close)) Else f.Close()
        End Sub
        Public Shared Sub CloseForm(throwExceptionIfAlreadyClosed As Boolean, closingDelay As Integer, parentForm As Form)
            ' closingDelay and parentForm are ignored in this stub, so the form closes at once,
            ' whereas DevExpress waits the given delay before closing and then activates
            ' parentForm.
            CloseForm(throwExceptionIfAlreadyClosed)
        End Sub

        ''' <summary>Hands the text to the open wait form's SetDescription.</summary>
        Public Sub SetWaitFormDescription(description As String)
            TryCast(_current, XtraWaitForm.WaitForm)?.SetDescription(description)
        End Sub

        Public Sub ShowWaitForm()
            ShowForm(_owner, If(_formType, GetType(XtraWaitForm.WaitForm)), True, True, False)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraWaitForm

    ''' <summary>A small borderless wait form with caption and description.</summary>
    Public Class WaitForm
        Inherits XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
        End Sub
        Public Overridable Sub SetCaption(caption As String)
            Text = caption
        End Sub
        Public Overridable Sub SetDescription(description As String)
        End Sub
    End Class

    ''' <summary>The progress panel of a wait form: caption, description and a marquee bar.</summary>
    Public Class ProgressPanel
        Inherits Panel
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 20, .Font = New Font(Control.DefaultFont, FontStyle.Bold)}
        Private ReadOnly _desc As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 18}
        Private ReadOnly _bar As New ProgressBar With {.Dock = DockStyle.Bottom, .Style = ProgressBarStyle.Marquee, .Height = 8}
        Public Sub New()
            Controls.Add(_bar)
            Controls.Add(_desc)
            Controls.Add(_caption)
        End Sub
        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property
        Public Property Description As String
            Get
                Return _desc.Text
            End Get
            Set(value As String)
                _desc.Text = value
            End Set
        End Property
        Public ReadOnly Property Appearance As New Utils.AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New Utils.AppearanceObject()
        Public Property ShowCaption As Boolean = True
    End Class

End Namespace

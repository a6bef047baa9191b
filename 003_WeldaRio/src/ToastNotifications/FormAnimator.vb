' The constructor subscribes to the form's Load and FormClosing events, so the animator has to be
' created before the form loads to animate its showing. Each handler builds one AnimateWindow flag
' word from Method and Direction, then adds the activate bit on show or the hide bit on close.
' Forms that have an MDI parent are never animated.
Namespace ToastNotifications
    ''' <summary>
    ''' Animates a toast form with the user32 AnimateWindow call (NativeMethods): shown with the
    ''' chosen method and direction when it loads, hidden the same way when it closes.
    ''' </summary>
    Public Class FormAnimator
        Private Const AW_HOR_POSITIVE As Integer = &H1
        Private Const AW_HOR_NEGATIVE As Integer = &H2
        Private Const AW_VER_POSITIVE As Integer = &H4
        Private Const AW_VER_NEGATIVE As Integer = &H8
        Private Const AW_CENTER As Integer = &H10
        Private Const AW_HIDE As Integer = &H10000
        Private Const AW_ACTIVATE As Integer = &H20000
        Private Const AW_SLIDE As Integer = &H40000
        Private Const AW_BLEND As Integer = &H80000

        ''' <summary>
        ''' Roll is zero, so a roll animation is carried entirely by the direction bits.
        ''' </summary>
        Public Enum AnimationMethod
            Roll = &H0
            Center = AW_CENTER
            Slide = AW_SLIDE
            Blend = AW_BLEND
        End Enum

        ''' <summary>
        ''' Flags lets a horizontal and a vertical direction be combined with Or, for example Right
        ''' Or Down gives &amp;H5.
        ''' </summary>
        <Flags>
        Public Enum AnimationDirection
            Right = AW_HOR_POSITIVE
            Left = AW_HOR_NEGATIVE
            Down = AW_VER_POSITIVE
            Up = AW_VER_NEGATIVE
        End Enum

        Private ReadOnly _form As Form

        Public Property Method As AnimationMethod
        Public Property Direction As AnimationDirection
        ''' <summary>Milliseconds the animation takes.</summary>
        Public Property Duration As Integer

        Public Sub New(form As Form, method As AnimationMethod, direction As AnimationDirection, duration As Integer)
            _form = form
            Me.Method = method
            Me.Direction = direction
            Me.Duration = duration
            AddHandler _form.Load, AddressOf Form_Load
            AddHandler _form.FormClosing, AddressOf Form_Closing
        End Sub

        Private Function Flags() As Integer
            ' Blend and Center take no direction.
            If Method = AnimationMethod.Blend OrElse Method = AnimationMethod.Center Then Return CInt(Method)
            ' For example, Slide with Left gives &H40000 Or &H2 = &H40002.
            Return CInt(Method) Or CInt(Direction)
        End Function

        Private Sub Form_Load(sender As Object, e As EventArgs)
            If _form.MdiParent Is Nothing Then
                ' AW_ACTIVATE is added so the window is activated as it is shown.
                NativeMethods.AnimateWindow(_form.Handle, Duration, Flags() Or AW_ACTIVATE)
            End If
        End Sub

        Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs)
            ' A closing that another handler already cancelled is not animated, so the form is
            ' never hidden while it stays open.
            If Not e.Cancel AndAlso _form.MdiParent Is Nothing Then
                NativeMethods.AnimateWindow(_form.Handle, Duration, Flags() Or AW_HIDE)
            End If
        End Sub
    End Class
End Namespace

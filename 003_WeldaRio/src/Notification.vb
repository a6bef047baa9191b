Public Class Notification
    ''' <summary>
    ''' Shared across all toasts and kept in the order they were shown; Load and FormClosed use it
    ''' to restack the toasts.
    ''' </summary>
    Private Shared ReadOnly OpenNotifications As New List(Of Notification)()
    Private ReadOnly _animator As ToastNotifications.FormAnimator
    Private _currentForegroundWindow As IntPtr
    Private _allowFocus As Boolean

    Private Declare Function DeleteObject Lib "gdi32.dll" (hObject As IntPtr) As Boolean

    ''' <summary>
    ''' The duration is in seconds and is turned into the timer's milliseconds, so 5 becomes 5000. A
    ''' negative value becomes Integer.MaxValue, which keeps the toast open for about 24.8 days
    ''' unless it is closed.
    ''' </summary>
    Public Sub New(title As String, body As String, duration As Integer, animation As ToastNotifications.FormAnimator.AnimationMethod, direction As ToastNotifications.FormAnimator.AnimationDirection)

        InitializeComponent()

        If duration < 0 Then
            duration = Integer.MaxValue
        Else

            duration *= 1000
        End If
        lifeTimer.Interval = duration

        _animator = New ToastNotifications.FormAnimator(Me, animation, direction, 500)


        ' Clips the window to a rounded rectangle with 20-pixel corners, 5 pixels narrower and
        ' shorter than the form.
        Dim roundRegionHandle As IntPtr = ToastNotifications.NativeMethods.CreateRoundRectRgn(0, 0, Width - 5, Height - 5, 20, 20)
        Region = Region.FromHrgn(roundRegionHandle)
        DeleteObject(roundRegionHandle)
    End Sub
    Private Sub Notification_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Try
            ' Until Shown sets _allowFocus, each activation hands the foreground back to the
            ' window held in _currentForegroundWindow.
            If Not _allowFocus Then
                ToastNotifications.NativeMethods.SetForegroundWindow(_currentForegroundWindow)

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Notification_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' On a 1920x1040 working area, the 417x224 form lands at (1503, 816). Each toast that
            ' is already open then moves up by this toast's height, so the newest one sits at the
            ' bottom.
            Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - Width, Screen.PrimaryScreen.WorkingArea.Height - Height)

            For Each openNotification As Notification In OpenNotifications
                openNotification.Top -= Height
            Next

            OpenNotifications.Add(Me)

            lifeTimer.Start()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Notification_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            _allowFocus = True

            ' These settings apply only to animations run after the form has first appeared.
            _animator.Duration = 5
            _animator.Direction = ToastNotifications.FormAnimator.AnimationDirection.Down
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Notification_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Toasts shown earlier sit above this one, so each of them moves down by its height
            ' until this toast is reached. Newer toasts below it keep their place.
            For Each openNotification As Notification In OpenNotifications
                If openNotification Is Me Then
                    Exit For
                End If
                openNotification.Top += Height
            Next

            OpenNotifications.Remove(Me)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fires once the interval set in the constructor has passed since Load started the timer.
    ''' </summary>
    Private Sub lifeTimer_Tick(sender As Object, e As EventArgs) Handles lifeTimer.Tick
        Try
            Close()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub LblMessage_Click(sender As Object, e As EventArgs)

        Close()
    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles LabelControl2.Click

    End Sub

    Private Sub LabelControl3_Click(sender As Object, e As EventArgs) Handles LabelControl3.Click
        Try
            ' Shows the default instance modally and disposes of it after it closes.
            My.Forms.SupportContactForm.ShowDialog()
            My.Forms.SupportContactForm.Dispose()
        Catch ex As Exception

        End Try

    End Sub
End Class

''' <summary>
''' Scope object meant for a Using block: Show disables the given controls, switches to the wait
''' cursor and opens a modeless wait window, and Dispose undoes all of it. Every path out of the
''' caller's work must therefore reach Dispose.
''' </summary>
Public NotInheritable Class FormWaitScope
    Implements IDisposable

    Private ReadOnly _owner As Control
    Private ReadOnly _waitForm As Form
    ''' <summary>
    ''' Each control is paired with its Enabled value from before the scope, so Dispose leaves a
    ''' control that was already disabled disabled rather than enabling it.
    ''' </summary>
    Private ReadOnly _disabledControls As New List(Of KeyValuePair(Of Control, Boolean))
    Private ReadOnly _previousCursor As Cursor
    Private ReadOnly _previousOwnerCursor As Cursor
    ''' <summary>
    ''' Set on the first Dispose so that a second call returns at once instead of closing and
    ''' restoring everything again.
    ''' </summary>
    Private _disposed As Boolean

    ''' <summary>
    ''' Both cursors are captured before anything changes them, so Dispose can put back the exact
    ''' earlier values.
    ''' </summary>
    Private Sub New(owner As Control, message As String, controlsToDisable As IEnumerable(Of Control))
        _owner = owner
        _previousCursor = Cursor.Current
        If _owner IsNot Nothing Then
            _previousOwnerCursor = _owner.Cursor
        End If

        DisableControls(controlsToDisable)

        ' Cursor.Current switches the cursor immediately, and the owner's Cursor property keeps
        ' the wait cursor over that control until Dispose resets it.
        Cursor.Current = Cursors.WaitCursor

        If _owner IsNot Nothing Then
            _owner.Cursor = Cursors.WaitCursor
        End If

        ' CreateWaitForm builds the window and ApplyWaitFormStyle then replaces its children, so
        ' the visible layout is the one from ApplyWaitFormStyle; both receive the same message.
        _waitForm = CreateWaitForm(message)
        ApplyWaitFormStyle(_waitForm, message)
        ShowWaitForm()
    End Sub

    ''' <summary>
    ''' Owner may be Nothing, which leaves the wait window unowned and centered on the primary
    ''' screen; controlsToDisable may be empty.
    ''' </summary>
    Public Shared Function Show(owner As Control, message As String, ParamArray controlsToDisable() As Control) As FormWaitScope
        Return New FormWaitScope(owner, message, controlsToDisable)
    End Function

    Private Sub DisableControls(controlsToDisable As IEnumerable(Of Control))
        If controlsToDisable Is Nothing Then Exit Sub

        For Each ctrl As Control In controlsToDisable
            ' Nothing entries are skipped, so callers can pass optional controls without checking
            ' them first.
            If ctrl Is Nothing Then Continue For
            _disabledControls.Add(New KeyValuePair(Of Control, Boolean)(ctrl, ctrl.Enabled))
            ctrl.Enabled = False
        Next
    End Sub
    ''' <summary>
    ''' Show is modeless and returns at once, so the caller can go on with its work on the UI
    ''' thread. Refresh and DoEvents let the window paint before that work starts, because messages
    ''' left pending would otherwise wait until the work ends.
    ''' </summary>
    Private Sub ShowWaitForm()
        Dim ownerHandle As IWin32Window = Nothing
        Dim ownerForm As Form = Nothing
        If _owner IsNot Nothing Then
            ownerForm = _owner.FindForm()
            If ownerForm IsNot Nothing Then ownerHandle = ownerForm
        End If

        ' Positioning happens before Show so the window appears at its final place.
        CenterWaitForm(ownerForm)

        ' Showing with the owner form makes the wait window owned by it, which keeps it above that
        ' form.
        If ownerHandle IsNot Nothing Then
            _waitForm.Show(ownerHandle)
        Else
            _waitForm.Show()
        End If

        _waitForm.Refresh()
        Application.DoEvents()
    End Sub

    Private Sub CenterWaitForm(ownerForm As Form)
        Dim ownerBounds As Rectangle
        ' A hidden or minimized owner form has bounds unrelated to what is on screen, so the
        ' working area of the owner control's screen is used instead, or the primary screen when
        ' there is no usable control.
        If ownerForm IsNot Nothing AndAlso ownerForm.Visible AndAlso ownerForm.WindowState <> FormWindowState.Minimized Then
            ownerBounds = ownerForm.Bounds
        ElseIf _owner IsNot Nothing AndAlso Not _owner.IsDisposed Then
            ownerBounds = Screen.FromControl(_owner).WorkingArea
        Else
            ownerBounds = Screen.PrimaryScreen.WorkingArea
        End If

        ' Clamping uses the screen that the chosen rectangle overlaps most, which keeps the window
        ' inside that screen's working area whenever it fits.
        Dim screenBounds As Rectangle = Screen.FromRectangle(ownerBounds).WorkingArea
        ' Example: owner bounds at (100, 50), sized 1000 by 700, with a 440 by 190 wait form give
        ' left = 100 + 560 \ 2 = 380 and top = 50 + 510 \ 2 = 305.
        Dim left As Integer = ownerBounds.Left + ((ownerBounds.Width - _waitForm.Width) \ 2)
        Dim top As Integer = ownerBounds.Top + ((ownerBounds.Height - _waitForm.Height) \ 2)

        ' With a working area that ends at x 1920, a computed left of 1700 becomes 1920 - 440 =
        ' 1480. Max is applied last, so a window wider than the screen aligns to the screen's left
        ' edge.
        left = Math.Max(screenBounds.Left, Math.Min(left, screenBounds.Right - _waitForm.Width))
        top = Math.Max(screenBounds.Top, Math.Min(top, screenBounds.Bottom - _waitForm.Height))

        ' Manual start position makes the Location set here take effect when Show runs.
        _waitForm.StartPosition = FormStartPosition.Manual
        _waitForm.Location = New Point(left, top)
    End Sub

    ''' <summary>
    ''' Builds a fixed dialog with no control box and no taskbar entry, so the user has no close
    ''' button and the scope's Dispose closes it.
    ''' </summary>
    Private Shared Function CreateWaitForm(message As String) As Form
        Dim frm As New Form() With {
            .AutoScaleMode = AutoScaleMode.None,
            .ClientSize = New Size(360, 118),
            .ControlBox = False,
            .FormBorderStyle = FormBorderStyle.FixedDialog,
            .MaximizeBox = False,
            .MinimizeBox = False,
            .ShowInTaskbar = False,
            .StartPosition = FormStartPosition.CenterParent,
            .Text = "Əməliyyat gedir"
        }

        Dim lbl As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Top,
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
            .Height = 70,
            .Padding = New Padding(18, 14, 18, 6),
            .Text = message,
            .TextAlign = ContentAlignment.MiddleCenter
        }

        Dim progress As New ProgressBar() With {
            .Dock = DockStyle.Bottom,
            .Height = 18,
            .MarqueeAnimationSpeed = 35,
            .Style = ProgressBarStyle.Marquee
        }

        Dim lblFont As Font = lbl.Font
        AddHandler lbl.Disposed, Sub(sender As Object, e As EventArgs) lblFont.Dispose()

        frm.Controls.Add(progress)
        frm.Controls.Add(lbl)
        Return frm
    End Function


    ''' <summary>
    ''' Removes and disposes every existing child first, then resets border, size and start
    ''' position. It then adds a top strip, a title, an info line and a marquee bar at fixed pixel
    ''' positions.
    ''' </summary>
    Private Shared Sub ApplyWaitFormStyle(form As Form, message As String)
        If form Is Nothing Then Exit Sub

        ' Removing index 0 repeatedly empties the collection. Each removed control is disposed
        ' because the form no longer owns it.
        While form.Controls.Count > 0
            Dim ctrl As Control = form.Controls(0)
            form.Controls.RemoveAt(0)
            ctrl.Dispose()
        End While

        form.BackColor = Color.White
        form.ClientSize = New Size(420, 150)
        form.FormBorderStyle = FormBorderStyle.FixedSingle
        form.StartPosition = FormStartPosition.Manual
        form.Text = "Əməliyyat gedir"

        ' Docked to the top and 4 pixels high, while the labels and the bar are placed absolutely
        ' from y 22 down, below it.
        Dim topBar As New Panel() With {
            .BackColor = Color.FromArgb(37, 99, 235),
            .Dock = DockStyle.Top,
            .Height = 4
        }

        Dim lblTitle As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(17, 24, 39),
            .Location = New Point(24, 22),
            .Size = New Size(372, 28),
            .Text = message,
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim lblInfo As New Label() With {
            .AutoSize = False,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(75, 85, 99),
            .Location = New Point(24, 54),
            .Size = New Size(372, 34),
            .Text = "Məlumatlar bazaya yazılır. Zəhmət olmasa gözləyin.",
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim progress As New ProgressBar() With {
            .Location = New Point(24, 103),
            .MarqueeAnimationSpeed = 35,
            .Size = New Size(372, 18),
            .Style = ProgressBarStyle.Marquee
        }

        Dim titleFont As Font = lblTitle.Font
        AddHandler lblTitle.Disposed, Sub(sender As Object, e As EventArgs) titleFont.Dispose()
        Dim infoFont As Font = lblInfo.Font
        AddHandler lblInfo.Disposed, Sub(sender As Object, e As EventArgs) infoFont.Dispose()

        form.Controls.Add(topBar)
        form.Controls.Add(progress)
        form.Controls.Add(lblInfo)
        form.Controls.Add(lblTitle)
    End Sub


    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then Exit Sub
        _disposed = True

        ' Errors while closing the window are swallowed so that re-enabling controls and restoring
        ' cursors below still runs.
        Try
            If _waitForm IsNot Nothing Then
                _waitForm.Close()
                _waitForm.Dispose()
            End If
        Catch
        End Try

        For Each item In _disabledControls
            ' Controls disposed during the scope are skipped rather than touched.
            If item.Key IsNot Nothing AndAlso Not item.Key.IsDisposed Then
                item.Key.Enabled = item.Value
            End If
        Next
        If _owner IsNot Nothing AndAlso Not _owner.IsDisposed Then
            _owner.Cursor = _previousOwnerCursor
        End If

        ' The global cursor is restored last, after the window is gone and the controls are back.
        Cursor.Current = _previousCursor
    End Sub
End Class

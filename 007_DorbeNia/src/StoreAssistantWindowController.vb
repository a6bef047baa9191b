''' <summary>
''' Keeps at most one live assistant window at a time. It reuses that window until the window is
''' disposed, and it re-raises the window's navigation requests to anyone subscribed to this
''' controller.
''' </summary>
Public NotInheritable Class StoreAssistantWindowController

    ''' <summary>
    ''' Called only when no live window exists. When the constructor gets no factory, it falls back
    ''' to a plain New StoreAssistantForm().
    ''' </summary>
    Private ReadOnly formFactory As Func(Of StoreAssistantForm)
    Private currentWindowValue As StoreAssistantForm

    Public Sub New(Optional factory As Func(Of StoreAssistantForm) = Nothing)
        formFactory = If(factory, Function() New StoreAssistantForm())
    End Sub

    Public ReadOnly Property CurrentWindow As StoreAssistantForm
        Get
            ' If the form was disposed somewhere else, it counts as absent, so the next
            ' ShowOrActivate builds a fresh form instead of touching a disposed one.
            If currentWindowValue IsNot Nothing AndAlso currentWindowValue.IsDisposed Then currentWindowValue = Nothing
            Return currentWindowValue
        End Get
    End Property

    Public Event NavigationRequested As EventHandler(Of StoreAssistantNavigationEventArgs)

    ''' <summary>
    ''' The first call creates, wires and positions the window. Later calls only re-show a hidden
    ''' window and bring it forward, so each window is positioned just once and keeps any place the
    ''' user moved it to.
    ''' </summary>
    Public Sub ShowOrActivate(owner As IWin32Window)
        Dim window = CurrentWindow
        If window Is Nothing Then
            window = formFactory()
            If window Is Nothing Then Throw New InvalidOperationException("Mağaza köməkçisi pəncərəsi yaradıla bilmədi.")
            currentWindowValue = window
            ' These handlers are removed again in Close or Window_FormClosed, so a closed form
            ' never keeps forwarding navigation through this controller.
            AddHandler window.FormClosed, AddressOf Window_FormClosed
            AddHandler window.NavigationRequested, AddressOf Window_NavigationRequested
            PositionNearOwner(window, owner)
            window.Show(owner)
        ElseIf Not window.Visible Then
            window.Show(owner)
        End If

        ' The window is restored from minimized before BringToFront and Activate, so focus lands
        ' on a visible window before FocusComposer runs.
        If window.WindowState = FormWindowState.Minimized Then window.WindowState = FormWindowState.Normal
        window.BringToFront()
        window.Activate()
        window.FocusComposer()
    End Sub

    Public Sub Close()
        Dim window = CurrentWindow
        If window Is Nothing Then Return
        ' Unhooking and clearing the field before Close means Window_FormClosed finds nothing left
        ' to do when the form raises FormClosed.
        RemoveHandler window.FormClosed, AddressOf Window_FormClosed
        RemoveHandler window.NavigationRequested, AddressOf Window_NavigationRequested
        currentWindowValue = Nothing
        window.Close()
        window.Dispose()
    End Sub

    Private Sub Window_FormClosed(sender As Object, e As FormClosedEventArgs)
        Dim window = TryCast(sender, StoreAssistantForm)
        If window IsNot Nothing Then
            RemoveHandler window.FormClosed, AddressOf Window_FormClosed
            RemoveHandler window.NavigationRequested, AddressOf Window_NavigationRequested
        End If
        ' The field is cleared only when the closing form is the current one, so a late close
        ' event from an older window cannot drop a newer one.
        If Object.ReferenceEquals(currentWindowValue, window) Then currentWindowValue = Nothing
    End Sub

    Private Sub Window_NavigationRequested(sender As Object, e As StoreAssistantNavigationEventArgs)
        ' The controller becomes the sender, and the form's event arguments pass through
        ' unchanged.
        RaiseEvent NavigationRequested(Me, e)
    End Sub

    Private Shared Sub PositionNearOwner(window As Form, owner As IWin32Window)
        window.StartPosition = FormStartPosition.Manual
        Dim ownerForm = TryCast(owner, Form)
        If ownerForm Is Nothing Then
            ' With no owning Form, the window is centered in the primary screen's working area.
            ' Math.Max(0, …) pins an oversized window to the area's top-left; for example, a
            ' 2000-wide window on a 1920-wide area gets x offset 0.
            Dim screenArea = Screen.PrimaryScreen.WorkingArea
            window.Location = New Point(screenArea.Left + Math.Max(0, (screenArea.Width - window.Width) \ 2),
                                        screenArea.Top + Math.Max(0, (screenArea.Height - window.Height) \ 2))
            Return
        End If

        Dim ownerArea = Screen.FromControl(ownerForm).WorkingArea
        ' The window's right edge sits 24 px inside the owner's right edge. Vertically it is
        ' centered on the owner, but never less than 24 px below the owner's top.
        Dim x = ownerForm.Right - window.Width - 24
        Dim y = ownerForm.Top + Math.Max(24, (ownerForm.Height - window.Height) \ 2)
        ' The result is clamped into the owner's screen working area. Example: owner Right 2000,
        ' window width 400 gives x = 1576; with an area Right of 1920 the maximum is 1520, so x
        ' becomes 1520.
        x = Math.Max(ownerArea.Left, Math.Min(x, ownerArea.Right - window.Width))
        y = Math.Max(ownerArea.Top, Math.Min(y, ownerArea.Bottom - window.Height))
        window.Location = New Point(x, y)
    End Sub

End Class

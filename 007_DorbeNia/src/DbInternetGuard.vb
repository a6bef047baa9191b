Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.NetworkInformation
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Shared gate class: a background loop probes connectivity, a small Online/Offline state
''' machine guarded by _sync decides the transitions, and all dialog work is posted back to the
''' captured UI synchronization context.
''' </summary>
Public NotInheritable Class DbInternetGuard
    ''' <summary>
    ''' Unknown lasts only until the first probe is recorded. With the start-up fail threshold
    ''' of 1, that first probe always moves the state to Online or Offline, and after that the
    ''' loop only switches between those two.
    ''' </summary>
    Private Enum NetState
        Unknown = 0
        Online = 1
        Offline = 2
    End Enum

    ''' <summary>
    ''' Guards _state, both counters and the replacement of _onlineTcs, which the loop thread
    ''' and UI-thread handlers both touch.
    ''' </summary>
    Private Shared ReadOnly _sync As New Object()
    ''' <summary>
    ''' _started makes StartFromSplashAsync a one-time call. _enabled records whether the
    ''' connection file named a remote server.
    ''' </summary>
    Private Shared _enabled As Boolean, _started As Boolean

    Private Shared _state As NetState = NetState.Unknown
    ''' <summary>
    ''' Captured at start from the calling thread. Every dialog and toast is posted to it, so
    ''' nothing is shown when it is Nothing.
    ''' </summary>
    Private Shared _ui As SynchronizationContext

    ''' <summary>
    ''' Completed on the loop's first pass, so StartFromSplashAsync knows the initial state
    ''' before deciding whether to block. RunContinuationsAsynchronously keeps the awaiting code
    ''' from running inline inside the loop's TrySetResult call.
    ''' </summary>
    Private Shared _readyTcs As New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)

    ''' <summary>
    ''' Completed when the state returns to Online. The loop swaps in a fresh instance on every
    ''' Online to Offline change, so a waiter always waits on the current outage.
    ''' </summary>
    Private Shared _onlineTcs As New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)

    ''' <summary>
    ''' Cancelling this token stops the monitor loop at its next check and aborts any probe in
    ''' flight.
    ''' </summary>
    Private Shared _cts As CancellationTokenSource
    ''' <summary>
    ''' Signal with a maximum count of 1. Network-change events release it to wake the loop
    ''' before its delay ends, and extra pokes while it is already set are dropped.
    ''' </summary>
    Private Shared ReadOnly _poke As New SemaphoreSlim(0, 1)

    ''' <summary>
    ''' Each success zeroes the fail count and each failure zeroes the success count, so a
    ''' threshold counts an unbroken run of results.
    ''' </summary>
    Private Shared _failCount As Integer, _successCount As Integer
    Private Shared _failThreshold As Integer = 1 ' bir dəfə də görsə, offline bilsin
    Private Shared _successThreshold As Integer = 1 ' bir dəfə də görsə, online bilsin
    ''' <summary>
    ''' Wait between probes while Online and while Offline. SetSettingsInternal never lets
    ''' either drop below 500 ms.
    ''' </summary>
    Private Shared _onlineDelayMs As Integer = 500 ' default
    Private Shared _offlineDelayMs As Integer = 500 ' default

    ''' <summary>
    ''' The modal offline notice. _offlineDialogActive stays True while ShowDialog runs, so a
    ''' second offline transition does not stack another notice.
    ''' </summary>
    Private Shared _offlineDialog As DbConnectionMessage
    Private Shared _offlineDialogActive As Boolean
    ''' <summary>
    ''' _pendingRestoredToast defers the "restored" toast until the offline dialog has closed.
    ''' _wasOfflineShown makes sure the toast follows only an announced outage.
    ''' </summary>
    Private Shared _pendingRestoredToast As Boolean
    Private Shared _wasOfflineShown As Boolean
    Private Shared _closingForResume As Boolean ' özümüz bağlayanda yanlış flag qalxmasın

    ''' <summary>
    ''' The non-modal toast and its 2-second timer. The Tick handler, the toast's FormClosed
    ''' handler and TryCloseRestoredToast each clear both fields.
    ''' </summary>
    Private Shared _restoredToast As DbConnectionMessage
    Private Shared _restoredTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' A single client serves all probes. Its 4.5 s timeout matches the per-probe CancelAfter
    ''' in CheckInternetAsync.
    ''' </summary>
    Private Shared ReadOnly SharedHttp As New HttpClient() With {.Timeout = TimeSpan.FromMilliseconds(4500)}
    ''' <summary>
    ''' Tried in order. The first success status ends the check, so later entries matter only
    ''' when earlier ones fail.
    ''' </summary>
    Private Shared ReadOnly Probes As String() = {
        "http://clients3.google.com/generate_204",
        "http://www.gstatic.com/generate_204",
        "http://www.msftconnecttest.com/connecttest.txt"
    }
    ''' <summary>
    ''' Set by the FormClosing handler when the dialog closes while still Offline and not for
    ''' resume. It is read after ShowDialog returns to decide whether to quit.
    ''' </summary>
    Private Shared _exitAfterOfflineDialog As Boolean

    ''' <summary>
    ''' False before start, and also when the connection file does not point to a remote server.
    ''' </summary>
    Public Shared ReadOnly Property Enabled As Boolean
        Get
            Return _enabled
        End Get
    End Property

    ''' <summary>
    ''' Unhooks both network events by the same AddressOf delegates used at start, cancels the
    ''' loop and closes any open notice. It does nothing if start never ran.
    ''' </summary>
    Public Shared Sub [Stop]()
        If Not _started Then Return
        Try
            RemoveHandler NetworkChange.NetworkAvailabilityChanged, AddressOf NetChanged
            RemoveHandler NetworkChange.NetworkAddressChanged, AddressOf NetAddrChanged
        Catch
        End Try
        Try
            _cts.Cancel()
        Catch
        End Try
        TryCloseOfflineDialog()
        TryCloseRestoredToast()
        ' Clearing _started lets StartFromSplashAsync run its setup again.
        _started = False
        _enabled = False
    End Sub

    ''' <summary>
    ''' Both network events only wake the loop. The state decision always comes from an actual
    ''' probe.
    ''' </summary>
    Private Shared Sub NetChanged(sender As Object, e As NetworkAvailabilityEventArgs)
        Poke()
    End Sub

    Private Shared Sub NetAddrChanged(sender As Object, e As EventArgs)
        Poke()
    End Sub

    ''' <summary>
    ''' Releasing only at count 0 keeps the semaphore within its maximum of 1. If two threads
    ''' pass the check together, the resulting SemaphoreFullException is absorbed by the Catch.
    ''' </summary>
    Private Shared Sub Poke()
        Try
            If _poke.CurrentCount = 0 Then _poke.Release()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads under _sync so handlers on the UI thread see the loop's latest write.
    ''' </summary>
    Private Shared Function GetState() As NetState
        SyncLock _sync
            Return _state
        End SyncLock
    End Function

    ''' <summary>
    ''' The success threshold is pinned to 1, so one good probe always ends an outage, while
    ''' losses can be debounced. Example: (2, 2500, 2000) needs two failed probes in a row to go
    ''' Offline, probing every 2.5 s while Online and every 2 s while Offline. A threshold of 0
    ''' or less becomes 1.
    ''' </summary>
    Private Shared Sub SetSettingsInternal(failThreshold As Integer, onlineDelayMs As Integer, offlineDelayMs As Integer)
        _failThreshold = Math.Max(1, failThreshold)
        _successThreshold = 1
        _onlineDelayMs = Math.Max(500, onlineDelayMs)
        _offlineDelayMs = Math.Max(500, offlineDelayMs)
    End Sub

    ' İnternet YOXDUR — məlumat dialoqu (yalnız OK düyməsi).
    ' - Dialog kəsilsə belə ESC/X ilə bağlanmır.
    ' - Proqram yalnız OK basanda bağlanacaq.
    ' - İnternet gələndə dialog bağlanır, restored mesajı çıxır və program özü davam edir.
    Private Shared Sub ShowOfflineDialog()
        ' Without a captured context, the outage is still tracked but no notice appears.
        If _ui Is Nothing Then Return
        ' Post runs the lambda later on the UI thread. ShowDialog then runs a nested message
        ' loop, which keeps pumping other posted work, such as the toast and the BeginInvoke
        ' close from TryCloseOfflineDialog.
        _ui.Post(
            Sub(state)
                ' Needed because the nested loop of ShowDialog can run another posted
                ' ShowOfflineDialog.
                If _offlineDialogActive OrElse GetState() <> NetState.Offline Then Return

                _offlineDialogActive = True
                ' Resets the per-dialog flags so a previous close cannot decide this dialog's
                ' outcome.
                _closingForResume = False
                _exitAfterOfflineDialog = False

                Dim caption = "İnternet işləmir."
                Dim body = "İnternet gələn kimi proqram özü davam edəcək." & Environment.NewLine & "Çıxmaq üçün OK düyməsini basın."

                _offlineDialog = New DbConnectionMessage(caption, body, True, DbConnectionMessage.IconKind.Warning)

                ' DbConnectionMessage default override-i deyilsə də, bu event ADIM user close olur.
                AddHandler _offlineDialog.FormClosing, Sub(sender As Object, e As FormClosingEventArgs)
                                                           ' İnternet yenidən gəlib bağlayan özümüzükləri istəyirik — onları saxla
                                                           If GetState() = NetState.Offline AndAlso Not _closingForResume Then
                                                               ' istifadəçi X ilə bağlasa prosesi dərhal bağla
                                                               _exitAfterOfflineDialog = True
                                                           End If
                                                       End Sub

                ' When the dialog was closed because the connection returned, the toast is
                ' shown only after the dialog is gone, so the two never overlap.
                AddHandler _offlineDialog.FormClosed, Sub(sender As Object, e As FormClosedEventArgs)
                                                          If GetState() = NetState.Online AndAlso _pendingRestoredToast Then
                                                              _pendingRestoredToast = False
                                                              ShowRestoredToast()
                                                          End If
                                                      End Sub

                ' A failure to show is swallowed, and the flags below are reset either way.
                Try
                    _offlineDialog.ShowDialog()
                Catch
                End Try

                ' Cleared after ShowDialog returns so the next outage can open a new dialog.
                _offlineDialogActive = False
                _offlineDialog = Nothing

                ' Yalnız istifadəçi “offline” dialoqu X ilə bağlayıbsa prosesi söndür
                If _exitAfterOfflineDialog Then
                    Try
                        ' Stop runs first so the loop and event handlers are gone before the
                        ' message loops end.
                        [Stop]()
                    Catch
                    End Try
                    Try
                        ' Environment.Exit(0) ends the process directly, and only if
                        ' Application.Exit throws.
                        Application.Exit()
                    Catch
                        Environment.Exit(0)
                    End Try
                End If
            End Sub, Nothing)
    End Sub


    ''' <summary>
    ''' Runs on the loop thread on an Offline to Online change. The current _onlineTcs is
    ''' completed under _sync because the loop may replace it. If the dialog is still open, the
    ''' toast is deferred to the dialog's FormClosed handler; otherwise it shows at once, but
    ''' only after an announced outage.
    ''' </summary>
    Private Shared Sub CompleteOnlineAndCloseDialog()
        SyncLock _sync
            _onlineTcs.TrySetResult(True)
        End SyncLock
        If _offlineDialogActive AndAlso _offlineDialog IsNot Nothing AndAlso Not _offlineDialog.IsDisposed Then
            _pendingRestoredToast = True
            TryCloseOfflineDialog()
        Else
            If _wasOfflineShown Then
                ShowRestoredToast()
            End If
        End If
        ' Reset so a later Online change without an outage shows no toast.
        _wasOfflineShown = False
    End Sub

    ' "İnternet bərpa olundu." dialoqu — avtomatik bağlanır (keçid cümləsi kimi),
    ' system arxatərəfdə özü hazırlanır.
    Private Shared Sub ShowRestoredToast()
        ' Drops any toast already showing, then shows a non-modal toast that the timer closes
        ' after 2000 ms.
        If _ui Is Nothing Then Return
        _ui.Post(
            Sub(state)
                TryCloseRestoredToast()
                Dim caption = "İnternet bərpa olundu."
                Dim body = "Sistem işi bərpa olunur..."
                _restoredToast = New DbConnectionMessage(caption, body, False, DbConnectionMessage.IconKind.Ok)
                ' A Windows Forms timer ticks on the thread that created it, here the UI
                ' thread, so closing the toast from Tick needs no marshalling.
                _restoredTimer = New System.Windows.Forms.Timer() With {.Interval = 2000}
                ' Stops and disposes the timer before closing the toast, so the handler runs
                ' at most once.
                AddHandler _restoredTimer.Tick,
                    Sub()
                        Try
                            _restoredTimer.Stop()
                            _restoredTimer.Dispose()
                        Catch
                        End Try
                        _restoredTimer = Nothing
                        Try
                            If _restoredToast IsNot Nothing AndAlso Not _restoredToast.IsDisposed Then
                                _restoredToast.Close()
                            End If
                        Catch
                        End Try
                    End Sub
                ' Covers a toast closed some other way first: it stops the timer so Tick never
                ' touches a closed form. Both paths leave both fields Nothing.
                AddHandler _restoredToast.FormClosed,
                    Sub(sender As Object, e As FormClosedEventArgs)
                        Try
                            If _restoredTimer IsNot Nothing Then
                                _restoredTimer.Stop()
                                _restoredTimer.Dispose()
                                _restoredTimer = Nothing
                            End If
                        Catch
                        End Try
                        _restoredToast = Nothing
                    End Sub
                ' The timer starts just before Show, so the 2 s count begins at display.
                _restoredTimer.Start()
                _restoredToast.Show()
            End Sub, Nothing)
    End Sub

    ''' <summary>
    ''' _closingForResume is set before closing so FormClosing does not treat the close as the
    ''' user quitting. BeginInvoke sends Close to the dialog's UI thread because callers run on
    ''' the loop thread.
    ''' </summary>
    Private Shared Sub TryCloseOfflineDialog()
        Try
            If _offlineDialog Is Nothing OrElse _offlineDialog.IsDisposed Then Return
            _closingForResume = True
            _offlineDialog.BeginInvoke(
                New Action(
                    Sub()
                        _offlineDialog.Close()
                    End Sub))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The timer is stopped first so Tick cannot fire against a toast that is being closed.
    ''' Each step swallows its own exception so a failure does not skip the next step.
    ''' </summary>
    Private Shared Sub TryCloseRestoredToast()
        Try
            If _restoredTimer IsNot Nothing Then
                _restoredTimer.Stop()
                _restoredTimer.Dispose()
                _restoredTimer = Nothing
            End If
        Catch
        End Try
        Try
            If _restoredToast IsNot Nothing AndAlso Not _restoredToast.IsDisposed Then
                _restoredToast.Close()
            End If
        Catch
        End Try
        _restoredToast = Nothing
    End Sub

    ' connection.txt-dən birbaşa başlat: senin tətbiqetmə meyarına uyğun, yalnız remote SQL istifadə olunursa True
    Private Shared Function RequiresInternetFromConnFile(path As String) As Boolean
        ' Any failure (empty path, missing file, blank text, or a string that
        ' SqlConnectionStringBuilder cannot parse) returns False and leaves the guard
        ' disabled.
        Try
            If String.IsNullOrWhiteSpace(path) Then Return False
            If Not File.Exists(path) Then Return False

            Dim conn = DbConnectionStore.ReadConnectionString(path, False).Trim()
            If String.IsNullOrWhiteSpace(conn) Then Return False

            Dim b As New SqlConnectionStringBuilder(conn)
            Dim ds = If(b.DataSource, "").Trim()
            If String.IsNullOrWhiteSpace(ds) Then Return False

            ' server hissəsi (port/instance qırpılır)
            Dim serverPart As String = ds
            Dim bs As Integer = serverPart.IndexOf("\"c)
            If bs >= 0 Then serverPart = serverPart.Substring(0, bs)
            Dim comma As Integer = serverPart.IndexOf(","c)
            If comma >= 0 Then serverPart = serverPart.Substring(0, comma)
            serverPart = serverPart.Trim()

            ' lokal alternativalar - internet lazım deyil
            If IsLocalHost(serverPart) Then Return False

            ' IP ise: private/loopback deyilsə public IP də tutulur
            Dim ip As IPAddress = Nothing
            ' Accepts both IPv4 and IPv6 literals. Any address outside the private and
            ' loopback ranges counts as remote.
            If IPAddress.TryParse(serverPart, ip) Then
                If IsPrivateOrLoopback(ip) Then Return False
                Return True ' public IP — yalnız remote SQL üçün internet lazım
            End If

            ' Domen adı (FQDN). Local say ki ya ".local/.lan/.internal/.intra" və ya yalnız tək label (LAN / container / compose servis adı) kimi görünürsə; əks halda (nöqtələri çox olan kimi) internet lazım sayılır
            If LooksPublicDomain(serverPart) Then Return True

            ' Reached by dotted names whose suffix is not in the list, which are treated as
            ' local, so the guard stays off.
            Return False
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A blank host counts as local. "." and "(local)" are the SQL Server shorthands for the
    ''' local machine, and "(localdb)" forms are LocalDB instances.
    ''' </summary>
    Private Shared Function IsLocalHost(host As String) As Boolean
        If String.IsNullOrWhiteSpace(host) Then Return True
        Dim h = host.ToLowerInvariant()
        If h = "." OrElse h = "(local)" OrElse h = "localhost" Then Return True
        If h = "127.0.0.1" OrElse h = "::1" Then Return True
        If h.StartsWith("(localdb)") Then Return True
        If h.Contains("mssqllocaldb") Then Return True
        Return False
    End Function

    Private Shared Function IsPrivateOrLoopback(ip As IPAddress) As Boolean
        If IPAddress.IsLoopback(ip) Then Return True
        If ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
            Dim b = ip.GetAddressBytes()
            Select Case b(0)
                Case 10 : Return True ' 10.0.0.0/8
                Case 127 : Return True ' loopback (təkrar)
                Case 169 : If b(1) = 254 Then Return True ' 169.254.0.0/16
                Case 192 : If b(1) = 168 Then Return True ' 192.168.0.0/16
                Case 172 : If b(1) >= 16 AndAlso b(1) <= 31 Then Return True ' 172.16.0.0/12
            End Select
        ElseIf ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetworkV6 Then
            Dim b = ip.GetAddressBytes()
            ' FC00::/7 unique-local, FE80::/10 link-local
            If (b(0) And &HFE) = &HFC Then Return True
            If b(0) = &HFE AndAlso (b(1) And &HC0) = &H80 Then Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' A name counts as public only if it has a dot, has no local suffix, and ends in a listed
    ''' suffix. Example: "sql.firma.az" gives True, while "db.corp" gives False.
    ''' </summary>
    Private Shared Function LooksPublicDomain(host As String) As Boolean
        Dim hl = host.ToLowerInvariant().Trim()
        ' Yalnız tək label (nöqtə olmayan ad) → LAN, WSL, container, compose servis adı; internet lazım deyil
        If Not hl.Contains(".") Then Return False

        If hl.EndsWith(".local") OrElse hl.EndsWith(".lan") OrElse
       hl.EndsWith(".internal") OrElse hl.EndsWith(".intra") Then Return False

        ' adətən yayınlanmış domen-lər (tanılacaq TLD-lər)
        Dim tlds() As String = {
        ".com", ".net", ".org", ".io", ".biz", ".info", ".app", ".dev",
        ".co", ".me", ".az", ".com.tr", ".net.tr", ".org.tr"
        }

        ' Suffix match on the lower-cased name. The first hit returns True.
        For Each t In tlds
            If hl.EndsWith(t) Then Return True
        Next
        Return False
    End Function

    ' Uygunluq: yalnız remote SQL server quraşdırılıbsa true.
    Public Shared Async Function StartFromSplashAsync(connectionStringFilePath As String) As Task
        ' Returns at once when disabled. Otherwise it returns only after the first probe and,
        ' if that probe failed, only after the connection returns. A second call does nothing
        ' because _started stays True.
        If _started Then Return

        ' connection.txt-də remote DataSource varsa internet lazım
        _enabled = RequiresInternetFromConnFile(connectionStringFilePath)
        If Not _enabled Then
            _started = True
            Return
        End If

        ' Must be called on the UI thread: this context receives every dialog. Called from a
        ' thread without a context, no notice would ever appear.
        _ui = SynchronizationContext.Current
        _cts = New CancellationTokenSource()

        ' Daha tez reaksiya: az dəfə pozitif ölçüsə = internet var / offline say
        SetSettingsInternal(1, 500, 500)

        AddHandler NetworkChange.NetworkAvailabilityChanged, AddressOf NetChanged
        AddHandler NetworkChange.NetworkAddressChanged, AddressOf NetAddrChanged
        ' The loop runs on a pool thread and is not awaited here, so probes and state updates
        ' stay off the UI thread. The start-up settings just applied make the first probe
        ' decide at once.
        Task.Run(Function() MonitorLoopAsync(_cts.Token))

        _started = True

        ' Splash/normal: internet yoxdursa burada bloklanır və internet gəlmədən program heç bir iş etmir.
        Await _readyTcs.Task

        ' If the first probe failed, the method waits on _onlineTcs while the posted offline
        ' dialog is shown. _onlineTcs is read under _sync because the loop replaces it.
        ' Afterwards, debounced run-time settings take over.
        If GetState() = NetState.Offline Then
            Dim onlineTask As Task
            SyncLock _sync
                onlineTask = _onlineTcs.Task
            End SyncLock
            Await onlineTask
        End If

        ' İşləyən vaxt: yarı-əks tamponlama ilə təcili hiss edilir və internet qopanda tez toast çıxır.
        SetSettingsInternal(2, 2500, 2000)
    End Function

    ''' <summary>
    ''' Each pass probes, updates the counters and state under _sync, acts on any transition
    ''' outside the lock, then waits. Example with threshold 2 while Online: a failure gives
    ''' failCount 1 and no change; a second failure gives 2, so the state goes Offline and a new
    ''' _onlineTcs is made; one success then goes back Online.
    ''' </summary>
    Private Shared Async Function MonitorLoopAsync(token As CancellationToken) As Task
        Dim pokeWait As Task(Of Boolean) = Nothing
        While Not token.IsCancellationRequested
            Dim netOk As Boolean = Await CheckInternetAsync(token)
            Dim firstReady As Boolean = False
            Dim becomeOnline As Boolean = False
            Dim becomeOffline As Boolean = False

            SyncLock _sync
                ' Recorded before the state changes, so the ready signal fires on the first
                ' pass whatever the probe returned.
                If _state = NetState.Unknown Then firstReady = True

                If netOk Then
                    _successCount += 1 : _failCount = 0
                Else
                    _failCount += 1 : _successCount = 0
                End If

                If _state = NetState.Unknown Then
                    If netOk Then
                        _state = NetState.Online
                    Else
                        If _failCount >= _failThreshold Then
                            ' Default threshold=1: gəlməsə tətbiq offline ssenarisinə keçir.
                            _state = NetState.Offline
                        End If
                    End If
                Else
                    If _state = NetState.Online Then
                        If _failCount >= _failThreshold Then
                            _state = NetState.Offline
                            becomeOffline = True
                            ' Offline qayıdanda yeni gözləmə görünən versiya verilis
                            _onlineTcs = New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
                        End If
                    ElseIf _state = NetState.Offline Then
                        If _successCount >= _successThreshold Then
                            _state = NetState.Online
                            becomeOnline = True
                        End If
                    End If
                End If
            End SyncLock

            ' An Unknown to Offline move sets no flag inside the lock, so on the first pass
            ' the dialog is requested here instead.
            If firstReady Then
                _readyTcs.TrySetResult(True)
                ' İlk dəfə proqram açılanda və internet yoxdursa: restart/normal fərqsiz,
                ' daxil olmadan əvvəl məlumat dialoqu göstərilsin; program daxil olmaz.
                If GetState() = NetState.Offline Then
                    becomeOffline = True
                End If
            End If

            If becomeOffline Then
                ' Clears any deferred toast and closes a visible one so "restored" never sits
                ' over a new outage notice. _wasOfflineShown lets the next recovery be
                ' announced.
                If _ui IsNot Nothing Then
                    _ui.Post(
                        Sub(state)
                            _pendingRestoredToast = False
                            TryCloseRestoredToast()
                        End Sub, Nothing)
                End If
                _wasOfflineShown = True
                ShowOfflineDialog()
            ElseIf becomeOnline Then
                CompleteOnlineAndCloseDialog()
            End If

            ' The delay is chosen from the state after this pass's transition.
            Dim delay = If(GetState() = NetState.Offline, _offlineDelayMs, _onlineDelayMs)
            Try
                ' Wakes on whichever comes first, the delay or a poke. On cancellation both
                ' tasks end, and the loop condition then exits.
                If pokeWait Is Nothing OrElse pokeWait.IsCompleted Then pokeWait = _poke.WaitAsync(token)
                Await Task.WhenAny(Task.Delay(delay, token), pokeWait)
            Catch
            End Try
        End While
    End Function

    ' Strict, small set probe; no exception propagation (ignorantly caught), no full readback.
    Private Shared Async Function CheckInternetAsync(token As CancellationToken) As Task(Of Boolean)
        ' When Windows reports no usable network interface, the result is offline without any
        ' HTTP request. If the query itself throws, the probes still run.
        Try
            If Not NetworkInterface.GetIsNetworkAvailable() Then Return False
        Catch
        End Try

        For Each probe In Probes
            Try
                ' The linked source gives each probe its own 4.5 s limit while still honouring
                ' the loop's cancellation.
                Using cts = CancellationTokenSource.CreateLinkedTokenSource(token)
                    cts.CancelAfter(4500)
                    Using req As New HttpRequestMessage(HttpMethod.Get, probe)
                        ' ResponseHeadersRead completes once the headers arrive, so the body
                        ' is never read. Any 2xx status counts as online.
                        Using resp As HttpResponseMessage = Await SharedHttp.SendAsync(req, HttpCompletionOption.ResponseHeadersRead, cts.Token)
                            If resp IsNot Nothing AndAlso resp.IsSuccessStatusCode Then Return True
                        End Using
                    End Using
                End Using
            Catch
                ' try next probe
            End Try
        Next
        ' Reached only when every probe failed, timed out or was cancelled, which takes at
        ' most about 3 × 4.5 s.
        Return False
    End Function
End Class

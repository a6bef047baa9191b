Option Strict On
Option Explicit On

Imports System
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Threading.Tasks
Imports System.Diagnostics
Imports System.Runtime.CompilerServices
Imports System.Collections.Concurrent
Imports System.Net.NetworkInformation
Imports System.Net.Http
Imports System.Data.SqlClient
Imports System.Windows.Forms

''' <summary>
''' Keeps the point-of-sale program waiting while the internet is down, but only when its database
''' server is public. A background loop probes the internet, moves a shared state between Unknown,
''' Online and Offline under _sync, and posts dialogs to the captured UI context. Log lines go
''' through a queue to a file writer task.
''' </summary>
Public NotInheritable Class DbInternetGuard

    ''' <summary>
    ''' LevelAz turns these levels into the text used in each log line; any value without its own
    ''' case, including Debug, is written as "DEBUG".
    ''' </summary>
    Private Enum LogLevel
        Debug = 0
        Info = 1
        Warn = 2
        [Error] = 3
    End Enum

    ''' <summary>
    ''' Unknown lasts only until the first probe finishes, and StartFromSplashAsync resets the state
    ''' to Unknown on each start.
    ''' </summary>
    Private Enum NetState
        Unknown = 0
        Online = 1
        Offline = 2
    End Enum

    ''' <summary>
    ''' Set once per start from the connection file; when False, no monitoring, handlers or dialogs
    ''' are set up at all.
    ''' </summary>
    Private Shared _enabled As Boolean
    Public Shared ReadOnly Property Enabled As Boolean
        Get
            Return _enabled
        End Get
    End Property

    Private Shared _started As Boolean
    ''' <summary>
    ''' Captured in StartFromSplashAsync; both dialogs are posted through it, and when it is Nothing
    ''' they are skipped silently.
    ''' </summary>
    Private Shared _ui As SynchronizationContext
    Private Shared _cts As CancellationTokenSource

    Private Shared ReadOnly _sync As New Object()
    Private Shared _state As NetState = NetState.Unknown
    Private Shared _failCount As Integer
    Private Shared _successCount As Integer

    ''' <summary>
    ''' Completed after the first probe so the splash can continue. RunContinuationsAsynchronously
    ''' keeps awaiting code from running inline inside the thread that completes it, and so outside
    ''' the _sync lock taken around _onlineTcs.
    ''' </summary>
    Private Shared _readyTcs As TaskCompletionSource(Of Boolean) = New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
    ''' <summary>
    ''' Replaced with a new, incomplete source on every Online to Offline change, so anyone awaiting
    ''' it waits for the next recovery and not an earlier one.
    ''' </summary>
    Private Shared _onlineTcs As TaskCompletionSource(Of Boolean) = New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)

    ''' <summary>
    ''' Reference to the open modal warning; TryCloseOfflineDialog and CompleteOnlineAndCloseDialog
    ''' use it to close the warning from outside.
    ''' </summary>
    Private Shared _offlineDialog As DbConnectionMessage
    ''' <summary>
    ''' Blocks a second warning from opening while one is already showing.
    ''' </summary>
    Private Shared _offlineDialogActive As Boolean
    ''' <summary>
    ''' Set when access returns while the warning is still open; the warning's FormClosed handler
    ''' then shows the restored notice.
    ''' </summary>
    Private Shared _pendingRestoredToast As Boolean

    ''' <summary>
    ''' Makes a recovery show the notice only after an outage was actually announced, so the first
    ''' Online result at startup shows nothing.
    ''' </summary>
    Private Shared _wasOfflineShown As Boolean
    ''' <summary>
    ''' Separates a close done by the program on recovery from a close done by the user; only the
    ''' latter leads to exit.
    ''' </summary>
    Private Shared _closingForResume As Boolean

    Private Shared _exitAfterOfflineDialog As Boolean

    Private Shared _restoredToast As DbConnectionMessage
    Private Shared _restoredTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Maximum count 1, so any burst of network events gives at most one early wake-up of the
    ''' monitor loop.
    ''' </summary>
    Private Shared ReadOnly _poke As New SemaphoreSlim(0, 1)

    ''' <summary>
    ''' Consecutive failures needed to go Offline; SetSettingsInternal raises it from 1 to 2 once
    ''' startup is done.
    ''' </summary>
    Private Shared _failThreshold As Integer = 1
    Private Shared _successThreshold As Integer = 1

    Private Shared _onlineDelayMs As Integer = 500
    Private Shared _offlineDelayMs As Integer = 500

    ''' <summary>
    ''' The 4500 ms timeout matches the per-probe CancelAfter in CheckInternetAsync, so one probe
    ''' can take about 4.5 s at most.
    ''' </summary>
    Private Shared ReadOnly SharedHttp As New HttpClient() With {
        .Timeout = TimeSpan.FromMilliseconds(4500)
    }

    ''' <summary>
    ''' Tried in order; the first success status ends the check as online.
    ''' </summary>
    Private Shared ReadOnly Probes As String() = {
        "http://clients3.google.com/generate_204",
        "http://www.gstatic.com/generate_204",
        "http://www.msftconnecttest.com/connecttest.txt"
    }

    Private Shared ReadOnly _logQueue As New ConcurrentQueue(Of String)()
    ''' <summary>
    ''' Released once per queued line, so its count tracks the number of lines that are not yet
    ''' written.
    ''' </summary>
    Private Shared ReadOnly _logSignal As New SemaphoreSlim(0)
    Private Shared _logTask As Task

    ''' <summary>
    ''' First choice for the log; ResolveLogFile falls back to the two folders below when it cannot
    ''' be created or opened.
    ''' </summary>
    Private Shared _logPrimaryDir As String = "C:\Log"
    Private Shared _logFileName As String = "Internetlog.log"

    Private Shared _logResolvedFile As String = Nothing
    ''' <summary>
    ''' yyyyMMdd date of the Monday of the week last written; a different value for today causes the
    ''' file to be cleared.
    ''' </summary>
    Private Shared _logWeekKey As String = Nothing

    Private Shared _logFallbackDir1 As String =
        Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Log")

    Private Shared _logFallbackDir2 As String =
        Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Log")

    ''' <summary>
    ''' Written by CheckInternetAsync and copied under _sync by the monitor loop into the outage and
    ''' recovery log lines.
    ''' </summary>
    Private Shared _lastReasonHuman As String = ""
    Private Shared _lastReasonDetail As String = ""

    Private Shared _lastNetLogUtc As DateTime = DateTime.MinValue
    ''' <summary>
    ''' Minimum gap between logged network-change events; it limits only logging, never Poke.
    ''' </summary>
    Private Shared _netDebounceMs As Integer = 1500

    ''' <summary>
    ''' Stops an enabled or disabled guard; calling it before a start does nothing. Afterward
    ''' StartFromSplashAsync may run again.
    ''' </summary>
    Public Shared Sub [Stop]()
        If Not _started Then Return

        LogI("SİSTEM: Dayandırma istəyi gəldi.")

        Try
            ' Unhooked first, so no more network events poke a loop that is about to end.
            RemoveHandler NetworkChange.NetworkAvailabilityChanged, AddressOf NetChanged
            RemoveHandler NetworkChange.NetworkAddressChanged, AddressOf NetAddrChanged
        Catch ex As Exception
            LogE("SİSTEM: Şəbəkə izləməsini söndürmək alınmadı.", ex)
        End Try

        TryCloseOfflineDialog()
        TryCloseRestoredToast()

        Try
            ' One token serves both the monitor loop and the log writer, so this ends both.
            _cts.Cancel()
        Catch ex As Exception
            LogE("SİSTEM: Ləğv etmə (Cancel) alınmadı.", ex)
        End Try

        LogI("SİSTEM: Dayandırıldı.")

        ' The writer task has just been cancelled, so lines still queued are written here on the
        ' calling thread.
        FlushLogsBestEffort()

        _started = False
        _enabled = False
    End Sub

    ''' <summary>
    ''' Raised by the system on its own thread; Poke only wakes the monitor loop, and all state
    ''' changes stay inside MonitorLoopAsync.
    ''' </summary>
    Private Shared Sub NetChanged(sender As Object, e As NetworkAvailabilityEventArgs)
        If ShouldLogNetEvent() Then LogI($"ŞƏBƏKƏ: Dəyişiklik oldu. (mövcuddur={e.IsAvailable})")
        Poke()
    End Sub

    Private Shared Sub NetAddrChanged(sender As Object, e As EventArgs)
        If ShouldLogNetEvent() Then LogI("ŞƏBƏKƏ: Ünvan dəyişdi.")
        Poke()
    End Sub

    ''' <summary>
    ''' For example, events at 0, 800 and 1600 ms give logged, skipped, logged, since each gap is
    ''' measured from the last logged event.
    ''' </summary>
    Private Shared Function ShouldLogNetEvent() As Boolean
        Dim nowUtc = DateTime.UtcNow
        SyncLock _sync
            If (nowUtc - _lastNetLogUtc).TotalMilliseconds < _netDebounceMs Then Return False
            _lastNetLogUtc = nowUtc
            Return True
        End SyncLock
    End Function

    ''' <summary>
    ''' Releases only when the count is 0 so the max of 1 is not exceeded; the empty Catch covers a
    ''' release racing between the check and the call.
    ''' </summary>
    Private Shared Sub Poke()
        Try
            If _poke.CurrentCount = 0 Then _poke.Release()
        Catch
        End Try
    End Sub

    Private Shared Function GetState() As NetState
        SyncLock _sync
            Return _state
        End SyncLock
    End Function

    ''' <summary>
    ''' Clamps inputs: a failThreshold of 0 becomes 1 and a delay of 200 becomes 500. The success
    ''' threshold is always 1, so a single good probe ends an outage.
    ''' </summary>
    Private Shared Sub SetSettingsInternal(failThreshold As Integer,
                                          onlineDelayMs As Integer,
                                          offlineDelayMs As Integer)
        _failThreshold = Math.Max(1, failThreshold)
        _successThreshold = 1
        _onlineDelayMs = Math.Max(500, onlineDelayMs)
        _offlineDelayMs = Math.Max(500, offlineDelayMs)
    End Sub

    Private Shared Sub SetLastReason(human As String, detail As String)
        SyncLock _sync
            _lastReasonHuman = human
            _lastReasonDetail = detail
        End SyncLock
    End Sub

    ''' <summary>
    ''' The lambda runs on the UI thread. ShowDialog blocks it until the warning closes while the
    ''' message loop keeps running, so the code after ShowDialog runs only after the close.
    ''' </summary>
    Private Shared Sub ShowOfflineDialog()
        If _ui Is Nothing Then Return
        _ui.Post(Sub(ignored As Object)

                     If _offlineDialogActive Then Return
                     _offlineDialogActive = True

                     ' Reset for each new warning so flags left by an earlier warning do not
                     ' decide how this one ends.
                     _closingForResume = False
                     _exitAfterOfflineDialog = False

                     LogW("PƏNCƏRƏ: 'İnternet işləmir' xəbərdarlığı açıldı. (Proqram gözləyir)")

                     Dim msg As String = "İnternet işləmir."
                     Dim info As String = "İnternet gələn kimi proqram özü davam edəcək." & System.Environment.NewLine &
                                        "Çıxmaq üçün OK düyməsini basın."

                     Dim dlg As New DbConnectionMessage(msg, info, True, DbConnectionMessage.IconKind.Warning)
                     _offlineDialog = dlg

                     ' A close while the state is still Offline, not started by
                     ' TryCloseOfflineDialog, means the user pressed OK to quit.
                     AddHandler dlg.FormClosing, Sub(sender As Object, e As FormClosingEventArgs)

                                                     If GetState() = NetState.Offline AndAlso Not _closingForResume Then
                                                         _exitAfterOfflineDialog = True
                                                         LogW("İSTİFADƏÇİ: Oflayn ikən pəncərə bağlandı -> proqram bağlanacaq.")
                                                     End If
                                                 End Sub

                     ' Runs after the close; if access returned while the warning was up, the
                     ' deferred notice is shown now.
                     AddHandler dlg.FormClosed, Sub(sender As Object, e As FormClosedEventArgs)
                                                    LogI("PƏNCƏRƏ: 'İnternet işləmir' bağlandı.")

                                                    If GetState() = NetState.Online AndAlso _pendingRestoredToast Then
                                                        _pendingRestoredToast = False
                                                        ShowRestoredToast()
                                                    End If
                                                End Sub

                     Try
                         dlg.ShowDialog()
                     Catch ex As Exception
                         LogE("PƏNCƏRƏ: Açmaq alınmadı.", ex)
                     End Try

                     ' Cleared only after ShowDialog returns, so _offlineDialogActive stays True
                     ' for the whole modal lifetime.
                     _offlineDialogActive = False
                     _offlineDialog = Nothing

                     ' Exit path: the guard is stopped first so its logs are flushed and no new
                     ' warning is posted. If the shutdown request throws, the process ends
                     ' directly.
                     If _exitAfterOfflineDialog Then
                         LogW("SİSTEM: İstifadəçi çıxış istədi. Proqram bağlanır.")
                         Try : [Stop]() : Catch : End Try
                         Try
                             ApplicationShutdownCoordinator.RequestExit("DbInternetGuard.OfflineDialog")
                         Catch
                             Environment.Exit(0)
                         End Try
                         Return
                     End If

                 End Sub, Nothing)
    End Sub

    ''' <summary>
    ''' Called from the monitor loop on Offline to Online. Completing _onlineTcs releases
    ''' StartFromSplashAsync when it waits for a startup outage to end.
    ''' </summary>
    Private Shared Sub CompleteOnlineAndCloseDialog()
        SyncLock _sync
            _onlineTcs.TrySetResult(True)
        End SyncLock

        LogI("SİSTEM: İnternet bərpa olundu, iş davam edir.")

        If _ui Is Nothing Then Return

        ' Runs on the UI thread after any warning posted earlier. With the warning still open, the
        ' notice is deferred to its FormClosed handler so the two never overlap; otherwise it is
        ' shown at once, but only after an announced outage.
        _ui.Post(Sub(ignored As Object)
                     If _offlineDialogActive AndAlso _offlineDialog IsNot Nothing AndAlso Not _offlineDialog.IsDisposed Then
                         _pendingRestoredToast = True
                         TryCloseOfflineDialog()
                     Else
                         If _wasOfflineShown Then
                             ShowRestoredToast()
                         End If
                     End If

                     _wasOfflineShown = False
                 End Sub, Nothing)
    End Sub

    ''' <summary>
    ''' Non-modal notice that closes itself after 2000 ms through a UI timer posted with it.
    ''' </summary>
    Private Shared Sub ShowRestoredToast()
        If _ui Is Nothing Then Return

        _ui.Post(Sub(ignored As Object)

                     ' Any earlier notice and its timer are removed first, so at most one notice
                     ' exists.
                     TryCloseRestoredToast()

                     LogI("BİLDİRİŞ: 'İnternet bərpa olundu' göstərildi.")

                     Dim msg As String = "İnternet bərpa olundu."
                     Dim info As String = "Sistem işi bərpa olunur..."

                     Dim dlg As New DbConnectionMessage(msg, info, False, DbConnectionMessage.IconKind.Ok)
                     _restoredToast = dlg

                     _restoredTimer = New System.Windows.Forms.Timer() With {.Interval = 2000}
                     ' The timer is stopped and disposed before the close, so it never fires twice
                     ' for one notice.
                     AddHandler _restoredTimer.Tick, Sub()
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

                     ' Cleans up whether the timer or the user closed the notice, and clears
                     ' _restoredToast so TryCloseRestoredToast finds nothing left.
                     AddHandler dlg.FormClosed, Sub(sender As Object, e As FormClosedEventArgs)
                                                    LogI("BİLDİRİŞ: Bağlandı.")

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

                     _restoredTimer.Start()
                     dlg.Show()

                 End Sub, Nothing)
    End Sub

    ''' <summary>
    ''' Sets _closingForResume before the close, so the FormClosing handler does not treat it as a
    ''' user exit. BeginInvoke queues the close on the dialog's thread.
    ''' </summary>
    Private Shared Sub TryCloseOfflineDialog()
        Try
            If _offlineDialog Is Nothing OrElse _offlineDialog.IsDisposed Then Return
            _closingForResume = True

            LogI("PƏNCƏRƏ: Bağlanır (internet bərpa oldu).")

            _offlineDialog.BeginInvoke(Sub() _offlineDialog.Close())
        Catch ex As Exception
            LogE("PƏNCƏRƏ: Bağlamaq alınmadı.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stops the timer first so a pending tick cannot close a notice that is already gone; failures
    ''' are ignored on both steps.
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

    ''' <summary>
    ''' Decides whether the guard runs at all. Any missing file, empty string, parse error or
    ''' exception gives False, which leaves the program unguarded.
    ''' </summary>
    Private Shared Function RequiresInternetFromConnFile(path As String) As Boolean
        Try
            If String.IsNullOrWhiteSpace(path) Then Return False
            If Not File.Exists(path) Then Return False

            Dim conn = DbConnectionStore.ReadConnectionString(path, False).Trim()
            If String.IsNullOrWhiteSpace(conn) Then Return False

            Dim b As New SqlConnectionStringBuilder(conn)
            Dim ds = If(b.DataSource, "").Trim()
            If String.IsNullOrWhiteSpace(ds) Then Return False

            Dim host As String = ds

            ' Drops a leading network protocol prefix such as tcp:.
            For Each pfx In {"tcp:", "np:", "lpc:", "admin:"}
                If host.StartsWith(pfx, StringComparison.OrdinalIgnoreCase) Then host = host.Substring(pfx.Length)
            Next

            ' Drops the instance name, then the port, so a data source of the form
            ' host\instance,port leaves just host.
            Dim bs = host.IndexOf("\"c)
            If bs >= 0 Then host = host.Substring(0, bs)

            Dim cm = host.IndexOf(","c)
            If cm >= 0 Then host = host.Substring(0, cm)

            host = host.Trim()

            If IsLocalHost(host) Then Return False

            Dim ip As System.Net.IPAddress = Nothing
            ' A literal IP counts as public unless it is loopback or in a private or link-local
            ' range.
            If System.Net.IPAddress.TryParse(host, ip) Then
                If IsPrivateOrLoopback(ip) Then Return False
                Return True
            End If

            ' A name counts only when LooksPublicDomain matches it; a bare machine name or an
            ' unknown suffix gives False.
            If LooksPublicDomain(host) Then Return True
            Return False

        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' An empty host counts as local. Names are compared in lower case, so "LOCALHOST" and
    ''' "(LocalDB)\..." both match.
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

    ''' <summary>
    ''' For IPv4 the first two bytes are compared; an address with first byte 172 and second 20
    ''' matches the 16..31 check and is private.
    ''' </summary>
    Private Shared Function IsPrivateOrLoopback(ip As System.Net.IPAddress) As Boolean
        If System.Net.IPAddress.IsLoopback(ip) Then Return True

        If ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
            Dim b = ip.GetAddressBytes()
            Dim a = CInt(b(0))
            If a = 10 Then Return True
            If a = 127 Then Return True
            If a = 169 AndAlso b(1) = 254 Then Return True
            If a = 192 AndAlso b(1) = 168 Then Return True
            If a = 172 AndAlso b(1) >= 16 AndAlso b(1) <= 31 Then Return True
            Return False
        End If

        If ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetworkV6 Then
            Dim b6 = ip.GetAddressBytes()

            ' Unique-local IPv6: a first byte of 0xFD is 253, and 253 And 254 gives 252, so it
            ' matches; 0xFC matches too.
            If (b6(0) And 254) = 252 Then Return True

            ' Link-local IPv6: first byte 254 and the top two bits of the second byte equal to 10
            ' in binary, as in fe80.
            If b6(0) = 254 AndAlso (b6(1) And 192) = 128 Then Return True

            Return False
        End If

        Return False
    End Function

    ''' <summary>
    ''' Needs a dot, rejects common internal suffixes, and accepts only the listed endings; a host
    ''' under any other top-level domain is treated as not public.
    ''' </summary>
    Private Shared Function LooksPublicDomain(host As String) As Boolean
        Dim h = host.ToLowerInvariant().Trim()

        If Not h.Contains(".") Then Return False

        If h.EndsWith(".local") OrElse h.EndsWith(".lan") OrElse h.EndsWith(".internal") OrElse h.EndsWith(".intra") Then Return False

        Dim tlds = {".com", ".net", ".org", ".io", ".biz", ".info", ".app", ".dev", ".co", ".me", ".az", ".com.tr", ".net.tr", ".org.tr"}
        For Each t In tlds
            If h.EndsWith(t) Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' Runs before any log line is queued by StartFromSplashAsync. A writer task still running from
    ''' an earlier start is reused, and any failure is swallowed so logging never stops startup.
    ''' </summary>
    Private Shared Sub InitLogging(token As CancellationToken)
        Try
            _logResolvedFile = ResolveLogFile()
            EnsureLogReady(_logResolvedFile)
            If _logTask Is Nothing OrElse _logTask.IsCompleted Then
                _logTask = Task.Run(Function() LogWriterLoopAsync(token), token)
            End If
            LogI($"LOG: Başladı. Fayl: {_logResolvedFile}")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Tries each folder in turn. If none works it still returns the last path, and later writes to
    ''' it simply fail silently.
    ''' </summary>
    Private Shared Function ResolveLogFile() As String
        Dim a = TryPrepareDirAndFile(_logPrimaryDir, _logFileName)
        If Not String.IsNullOrWhiteSpace(a) Then Return a

        Dim b = TryPrepareDirAndFile(_logFallbackDir1, _logFileName)
        If Not String.IsNullOrWhiteSpace(b) Then Return b

        Dim c = TryPrepareDirAndFile(_logFallbackDir2, _logFileName)
        If Not String.IsNullOrWhiteSpace(c) Then Return c

        Return Path.Combine(_logFallbackDir2, _logFileName)
    End Function

    ''' <summary>
    ''' Opening the file for write checks that it can be created and written; the Using closes it at
    ''' once, with nothing written.
    ''' </summary>
    Private Shared Function TryPrepareDirAndFile(dir As String, fileName As String) As String
        Try
            Directory.CreateDirectory(dir)
            Dim p = Path.Combine(dir, fileName)
            Using fs As FileStream = File.Open(p, FileMode.OpenOrCreate, FileAccess.Write, FileShare.ReadWrite)
            End Using
            Return p
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs the week check once at startup, so a file last written in an earlier week is cleared
    ''' before new lines are added.
    ''' </summary>
    Private Shared Sub EnsureLogReady(filePath As String)
        Try
            Dim d = Path.GetDirectoryName(filePath)
            If Not String.IsNullOrWhiteSpace(d) Then Directory.CreateDirectory(d)
            If Not File.Exists(filePath) Then File.WriteAllText(filePath, "")
            ResetIfNewWeek(filePath, False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Monday is the week start. For a Wednesday, DayOfWeek is 3 and back is (3+6) Mod 7 = 2; for a
    ''' Sunday, back is 6.
    ''' </summary>
    Private Shared Function WeekKey(d As DateTime) As String
        Dim day = CInt(d.DayOfWeek)
        Dim back = (day + 6) Mod 7
        Dim start = d.Date.AddDays(-back)
        Return start.ToString("yyyyMMdd")
    End Function

    ''' <summary>
    ''' The first call seeds _logWeekKey from the file's last write time, so an existing log stays
    ''' until its own week has passed.
    ''' </summary>
    Private Shared Sub ResetIfNewWeek(filePath As String, forceComputeOnly As Boolean)
        Dim nowWeek = WeekKey(DateTime.Now)

        If _logWeekKey Is Nothing Then
            Try
                If File.Exists(filePath) Then
                    Dim lw = File.GetLastWriteTime(filePath)
                    ' A timestamp at or before year 2000 is not trusted, and the current week is
                    ' used instead.
                    If lw.Year > 2000 Then _logWeekKey = WeekKey(lw) Else _logWeekKey = nowWeek
                Else
                    _logWeekKey = nowWeek
                End If
            Catch
                _logWeekKey = nowWeek
            End Try
        End If

        ' With True, only the key is seeded and nothing is cleared.
        If forceComputeOnly Then Return

        ' Clearing overwrites the file with one header line holding the reset time, then records
        ' the new week.
        If _logWeekKey <> nowWeek Then
            Try
                File.WriteAllText(filePath, $"=== HƏFTƏLİK LOG SIFIRLANDI {DateTime.Now:yyyy-MM-dd HH:mm:ss} ==={Environment.NewLine}")
            Catch
            End Try
            _logWeekKey = nowWeek
        End If
    End Sub

    Private Shared Function LevelAz(level As LogLevel) As String
        Select Case level
            Case LogLevel.Info : Return "MƏLUMAT"
            Case LogLevel.Warn : Return "XƏBƏRDARLIQ"
            Case LogLevel.Error : Return "XƏTA"
            Case Else : Return "DEBUG"
        End Select
    End Function

    Private Shared Function StateAz(st As NetState) As String
        If st = NetState.Online Then Return "Onlayn"
        If st = NetState.Offline Then Return "Oflayn"
        Return "Naməlum"
    End Function

    ''' <summary>
    ''' Never throws. Each line is queued, signalled once, and also sent to Trace so it still
    ''' appears when file writing fails.
    ''' </summary>
    Private Shared Sub EnqueueLog(level As LogLevel, msg As String, Optional ex As Exception = Nothing)
        Try
            Dim line = $"{DateTime.Now:yyyy-MM-dd HH:mm:ss.fff} | {LevelAz(level)} | {msg}"
            If ex IsNot Nothing Then line &= $" | ex={ex.GetType().Name} | {ex.Message}"
            _logQueue.Enqueue(line)
            Try : _logSignal.Release() : Catch : End Try
            Try : Trace.WriteLine(line) : Catch : End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drains the whole queue in one append, with no 200-line limit, and checks the week first like
    ''' the writer loop.
    ''' </summary>
    Private Shared Sub FlushLogsBestEffort()
        Try
            Dim f = If(String.IsNullOrWhiteSpace(_logResolvedFile), ResolveLogFile(), _logResolvedFile)
            ResetIfNewWeek(f, False)

            Dim sb As New StringBuilder()
            Dim item As String = Nothing
            While _logQueue.TryDequeue(item)
                sb.AppendLine(item)
            End While
            If sb.Length > 0 Then File.AppendAllText(f, sb.ToString())
        Catch
        End Try
    End Sub

    Private Shared Sub LogI(msg As String)
        EnqueueLog(LogLevel.Info, msg)
    End Sub
    Private Shared Sub LogW(msg As String)
        EnqueueLog(LogLevel.Warn, msg)
    End Sub
    Private Shared Sub LogE(msg As String, ex As Exception)
        EnqueueLog(LogLevel.Error, msg, ex)
    End Sub

    ''' <summary>
    ''' Must run on the UI thread so SynchronizationContext.Current can carry the dialogs. It
    ''' returns after the first probe if online, or only after access returns if offline, so the
    ''' splash holds until the database can be reached.
    ''' </summary>
    Public Shared Async Function StartFromSplashAsync(connectionStringFilePath As String) As Task
        If _started Then Return

        _enabled = RequiresInternetFromConnFile(connectionStringFilePath)

        ' Marked started even when disabled, so later calls return at once without reading the
        ' file again.
        If Not _enabled Then
            _started = True
            Return
        End If

        _ui = SynchronizationContext.Current

        ' Fresh state and completion sources for each start, so waiters from a stopped run are not
        ' reused.
        SyncLock _sync
            _state = NetState.Unknown
            _failCount = 0
            _successCount = 0
            _pendingRestoredToast = False
            _wasOfflineShown = False
            _lastReasonHuman = ""
            _lastReasonDetail = ""
            _readyTcs = New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
            _onlineTcs = New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
        End SyncLock

        _cts = New CancellationTokenSource()

        InitLogging(_cts.Token)

        LogI("SİSTEM: Başladı. İnternet nəzarəti aktivdir.")

        ' Fast startup settings: one failure goes Offline and checks repeat every 500 ms.
        SetSettingsInternal(failThreshold:=1, onlineDelayMs:=500, offlineDelayMs:=500)
        LogI($"SİSTEM: Yoxlama ayarları quruldu. (uğursuz_hədd={_failThreshold}, onlayn_gözlə={_onlineDelayMs}ms, oflayn_gözlə={_offlineDelayMs}ms)")

        AddHandler NetworkChange.NetworkAvailabilityChanged, AddressOf NetChanged
        AddHandler NetworkChange.NetworkAddressChanged, AddressOf NetAddrChanged
        LogI("SİSTEM: Şəbəkə dəyişikliklərini izləmə qoşuldu.")

        ' Not awaited; the loop runs until Stop cancels the token.
        Task.Run(Function() MonitorLoopAsync(_cts.Token))

        _started = True

        Await _readyTcs.Task

        Dim st0 = GetState()
        LogI($"SİSTEM: Hazırdır. Cari vəziyyət: {StateAz(st0)}.")

        If st0 = NetState.Offline Then
            Dim offlineTask As Task
            SyncLock _sync
                ' Read under _sync because the monitor loop replaces _onlineTcs under the same
                ' lock.
                offlineTask = _onlineTcs.Task
            End SyncLock
            Await offlineTask
        End If

        ' Slower settings from now on: two failures in a row are needed, with 2500 ms between
        ' checks while online and 2000 ms while offline.
        SetSettingsInternal(failThreshold:=2, onlineDelayMs:=2500, offlineDelayMs:=2000)
        LogI($"SİSTEM: Yoxlama ayarları yeniləndi. (uğursuz_hədd={_failThreshold}, onlayn_gözlə={_onlineDelayMs}ms, oflayn_gözlə={_offlineDelayMs}ms)")
    End Function

    ''' <summary>
    ''' One probe per pass. Counters and state change under _sync, while logging and UI work happen
    ''' after the lock so no dialog code runs while holding it.
    ''' </summary>
    Private Shared Async Function MonitorLoopAsync(token As CancellationToken) As Task
        Dim pokeTask As Task = Nothing
        While Not token.IsCancellationRequested
            Dim ok As Boolean = Await CheckInternetAsync(token)

            Dim goingOffline As Boolean = False
            Dim goingOnline As Boolean = False
            Dim hadUnknown As Boolean = False

            Dim rH As String = ""
            Dim rD As String = ""

            SyncLock _sync
                If _state = NetState.Unknown Then hadUnknown = True

                If ok Then
                    _successCount += 1
                    _failCount = 0
                Else
                    _failCount += 1
                    _successCount = 0
                End If

                rH = _lastReasonHuman
                rD = _lastReasonDetail

                ' With failThreshold 2 while Online, a first failure sets _failCount to 1 and the
                ' state stays Online; the second sets it to 2 and switches to Offline.
                Select Case _state
                    Case NetState.Unknown
                        If ok Then
                            _state = NetState.Online
                        Else
                            If _failCount >= _failThreshold Then _state = NetState.Offline
                        End If

                    Case NetState.Online
                        If _failCount >= _failThreshold Then
                            _state = NetState.Offline
                            goingOffline = True
                            ' New source made at the moment of going Offline, so the next recovery
                            ' completes it.
                            _onlineTcs = New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
                        End If

                    Case NetState.Offline
                        If _successCount >= _successThreshold Then
                            _state = NetState.Online
                            goingOnline = True
                        End If
                End Select
            End SyncLock

            ' The first result releases the splash. An Unknown to Offline change sets no flag in
            ' the Select, so it is marked here so that the warning still opens.
            If hadUnknown Then
                _readyTcs.TrySetResult(True)

                If GetState() = NetState.Offline Then
                    goingOffline = True
                End If
            End If

            ' Removes any recovery notice and drops a deferred one before the warning opens, so
            ' the two never show together.
            If goingOffline Then
                LogW($"İNTERNET: Kəsildi. {rH}{If(String.IsNullOrWhiteSpace(rD), "", " | Detallı: " & rD)}")
                If _ui IsNot Nothing Then
                    _ui.Post(Sub(ignored As Object)
                                 _pendingRestoredToast = False
                                 TryCloseRestoredToast()
                                 _wasOfflineShown = True
                             End Sub, Nothing)
                End If
                ShowOfflineDialog()

            ElseIf goingOnline Then
                LogI($"İNTERNET: Bərpa olundu. Proqram davam edir. {rH}{If(String.IsNullOrWhiteSpace(rD), "", " | Detallı: " & rD)}")
                CompleteOnlineAndCloseDialog()
            End If

            ' The state is read again after the change, so the first wait after a transition
            ' already uses the new state's delay.
            Dim delay As Integer = If(GetState() = NetState.Offline, _offlineDelayMs, _onlineDelayMs)

            Try
                ' A network event cuts the wait short through Poke; cancellation ends the loop at
                ' the While check.
                If pokeTask Is Nothing OrElse pokeTask.IsCompleted Then pokeTask = _poke.WaitAsync(token)
                Await Task.WhenAny(Task.Delay(delay, token), pokeTask)
            Catch
            End Try
        End While
    End Function

    ''' <summary>
    ''' Returns True on the first probe with a success status. The last failure reason is kept in
    ''' _lastReasonHuman and _lastReasonDetail for logging.
    ''' </summary>
    Private Shared Async Function CheckInternetAsync(token As CancellationToken) As Task(Of Boolean)
        Try
            ' No network adapter up means offline at once, with no HTTP attempt.
            If Not NetworkInterface.GetIsNetworkAvailable() Then
                SetLastReason("Səbəb: Şəbəkə bağlantısı yoxdur (Wi-Fi/kabel).", "")
                Return False
            End If
        Catch ex As Exception

            ' An error in the adapter check is only recorded; the HTTP probes still decide.
            SetLastReason("Səbəb: Şəbəkə yoxlanışı alınmadı.", $"ex={ex.GetType().Name}")
        End Try

        For Each url In Probes
            Try
                Using cts = CancellationTokenSource.CreateLinkedTokenSource(token)
                    ' Linked to the loop's token, so Stop also aborts a probe in progress.
                    cts.CancelAfter(4500)

                    Using req = New HttpRequestMessage(HttpMethod.Get, url)

                        Dim sw = Stopwatch.StartNew()
                        ' Only the status line is needed, so the body is not read.
                        Using resp As HttpResponseMessage = Await SharedHttp.SendAsync(req, HttpCompletionOption.ResponseHeadersRead, cts.Token)
                        sw.Stop()

                        If resp IsNot Nothing Then
                            Dim code = CInt(resp.StatusCode)
                            ' Only a 2xx status counts; any other code or exception moves on to
                            ' the next probe.
                            If resp.IsSuccessStatusCode Then
                                SetLastReason("Yoxlama: İnternet işləyir.", $"url={url} status={code} ms={sw.ElapsedMilliseconds}")
                                Return True
                            Else
                                SetLastReason("Səbəb: İnternet çıxışı zəifdir/yoxdur (yoxlama keçmədi).", $"url={url} status={code} ms={sw.ElapsedMilliseconds}")
                            End If
                        End If
                        End Using
                    End Using
                End Using

            Catch ex As Exception

                SetLastReason("Səbəb: İnternet yoxlanışı zamanı xəta oldu.", $"url={url} ex={ex.GetType().Name}")
            End Try
        Next

        ' Reached only when every probe failed; the reason overwrites the last per-probe reason.
        SetLastReason("Səbəb: İnternet çıxışı yoxdur (yoxlamalar alınmadı).", "bütün yoxlama ünvanları uğursuz oldu")
        Return False
    End Function

    ''' <summary>
    ''' Writes up to 200 queued lines per signal. Extra signals for lines already written in an
    ''' earlier batch find an empty queue and are skipped.
    ''' </summary>
    Private Shared Async Function LogWriterLoopAsync(token As CancellationToken) As Task
        While Not token.IsCancellationRequested
            Try
                ' Cancellation throws here and ends the loop; any lines still queued are then
                ' written by FlushLogsBestEffort in Stop.
                Await _logSignal.WaitAsync(token)
            Catch
                Exit While
            End Try

            Try
                Dim sb As New StringBuilder()
                Dim s As String = Nothing
                Dim c As Integer = 0

                While c < 200 AndAlso _logQueue.TryDequeue(s)
                    sb.AppendLine(s)
                    c += 1
                End While

                If sb.Length = 0 Then Continue While

                Dim p As String = If(String.IsNullOrWhiteSpace(_logResolvedFile), ResolveLogFile(), _logResolvedFile)
                ResetIfNewWeek(p, False)

                ' On a failed append the path is resolved again, since an earlier folder may now
                ' work or the current one may have been lost, and the batch is retried once.
                Try
                    File.AppendAllText(p, sb.ToString())
                Catch
                    _logResolvedFile = ResolveLogFile()
                    Try
                        ResetIfNewWeek(_logResolvedFile, False)
                        File.AppendAllText(_logResolvedFile, sb.ToString())
                    Catch
                    End Try
                End Try

            Catch
            End Try
        End While
    End Function

End Class

Imports System.Collections.Concurrent
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Text

''' <summary>
''' Static-only logger. Callers format an entry and enqueue it without touching the disk. One pool
''' work item at a time drains up to 200 entries into the day's file under LogLock, and it
''' reschedules itself while entries remain.
''' </summary>
Public NotInheritable Class PerakendeSatisLogger
    Private Const DefaultLogFolder As String = "C:\SelviRoLogs"
    Private Const DefaultRetentionDays As Integer = 3
    Private Shared ReadOnly LogLock As New Object()
    Private Shared ReadOnly LogQueue As New ConcurrentQueue(Of String)()
    Private Shared _handlersInstalled As Boolean = False
    ''' <summary>
    ''' A 0 or 1 flag set by CompareExchange in ScheduleFlush, so at most one FlushQueuedEntries
    ''' item is queued or running.
    ''' </summary>
    Private Shared _flushScheduled As Integer = 0
    ''' <summary>
    ''' MinValue makes the first write of the process run the cleanup.
    ''' </summary>
    Private Shared _lastCleanupUtc As DateTime = DateTime.MinValue
    ''' <summary>
    ''' Incremented atomically for each entry, so EntryId values rise and never repeat within one
    ''' process. Together with _sessionId they tell apart runs that share a file.
    ''' </summary>
    Private Shared _entrySequence As Long = 0
    Private Shared ReadOnly _sessionId As String = Guid.NewGuid().ToString("N")

    Private Sub New()
    End Sub

    Public Shared ReadOnly Property LogFolderPath As String
        Get
            Return DefaultLogFolder
        End Get
    End Property

    Public Shared ReadOnly Property CurrentLogPath As String
        Get
            ' Evaluated from the local date every time it is read, including at write time. A
            ' batch written after midnight therefore goes into the new day's file even if its
            ' entries were made the day before. The name pattern matches the one DeleteExpiredLogs
            ' searches for.
            Return Path.Combine(LogFolderPath, "perakende-satis-" & DateTime.Now.ToString("yyyy-MM-dd") & ".txt")
        End Get
    End Property

    Public Shared ReadOnly Property CurrentSessionId As String
        Get
            Return _sessionId
        End Get
    End Property

    ''' <summary>
    ''' The flag is checked under LogLock, so the handlers are attached only once. The exit handler
    ''' logs and then waits up to 3 seconds, because entries still queued for the background writer
    ''' would otherwise not reach the file.
    ''' </summary>
    Public Shared Sub InstallGlobalHandlers()
        SyncLock LogLock
            If _handlersInstalled Then Return
            _handlersInstalled = True
        End SyncLock

        AddHandler Application.ThreadException, Sub(sender, e)
            Write("Application.ThreadException", e.Exception)
        End Sub

        AddHandler AppDomain.CurrentDomain.UnhandledException, Sub(sender, e)
            ' ExceptionObject need not be an Exception; TryCast then passes Nothing, and only the
            ' context and the IsTerminating text are logged.
            Write("AppDomain.UnhandledException", TryCast(e.ExceptionObject, Exception), "IsTerminating=" & e.IsTerminating.ToString())
            Flush()
        End Sub

        AddHandler Threading.Tasks.TaskScheduler.UnobservedTaskException, Sub(sender, e)
            Write("TaskScheduler.UnobservedTaskException", e.Exception)
        End Sub

        AddHandler Application.ApplicationExit, Sub(sender, e)
            Info("APP_EXIT", "Application exit requested; pending log entries will be flushed.")
            Flush(3000)
        End Sub
    End Sub

    Public Shared Sub Info(context As String, Optional details As String = "")
        WriteEntry("INFO", context, Nothing, details)
    End Sub

    Public Shared Sub Warn(context As String, Optional details As String = "")
        WriteEntry("WARN", context, Nothing, details)
    End Sub

    Public Shared Sub Write(context As String, ex As Exception, Optional details As String = "")
        WriteEntry("ERROR", context, ex, details)
    End Sub

    ''' <summary>
    ''' The caller-info attributes let the compiler supply the member, file path and line, giving a
    ''' context of the form file.member:line. If GetFileName fails, the file part is left empty.
    ''' </summary>
    Public Shared Sub Write(ex As Exception, Optional details As String = "",
                            <CallerMemberName> Optional memberName As String = "",
                            <CallerFilePath> Optional filePath As String = "",
                            <CallerLineNumber> Optional lineNumber As Integer = 0)
        Dim fileName As String = ""
        Try
            fileName = Path.GetFileName(filePath)
        Catch
        End Try
        WriteEntry("ERROR", fileName & "." & memberName & ":" & lineNumber.ToString(), ex, details)
    End Sub

    ''' <summary>
    ''' Builds the same caller-derived context as the Write overload above, but logs at WARN with no
    ''' exception.
    ''' </summary>
    Public Shared Sub WriteHidden(details As String,
                                  <CallerMemberName> Optional memberName As String = "",
                                  <CallerFilePath> Optional filePath As String = "",
                                  <CallerLineNumber> Optional lineNumber As Integer = 0)
        Dim fileName As String = ""
        Try
            fileName = Path.GetFileName(filePath)
        Catch
        End Try
        WriteEntry("WARN", fileName & "." & memberName & ":" & lineNumber.ToString(), Nothing, details)
    End Sub

    ''' <summary>
    ''' With two string arguments this overload is chosen; the second string becomes the details and
    ''' no exception is logged.
    ''' </summary>
    Public Shared Sub Write(context As String, Optional details As String = "")
        WriteEntry("ERROR", context, Nothing, details)
    End Sub

    ''' <summary>
    ''' The whole entry is built as one string before it is enqueued, so entries from different
    ''' threads never interleave in the file. Every failure is swallowed, so logging never throws
    ''' into the caller. While logging is disabled, entries are dropped rather than queued.
    ''' </summary>
    Private Shared Sub WriteEntry(level As String, context As String, ex As Exception, details As String)
        Try
            If Not IsLoggingEnabled() Then Return

            Dim sb As New StringBuilder()
            ' The Id is taken before queuing, so entries from different threads can reach the file
            ' in a different order from their Ids.
            Dim entryId = Threading.Interlocked.Increment(_entrySequence)
            sb.AppendLine("------------------------------------------------------------")
            sb.AppendLine("Time: " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff"))
            sb.AppendLine("EntryId: " & entryId.ToString())
            sb.AppendLine("SessionId: " & _sessionId)
            sb.AppendLine("AppVersion: " & SafeAppVersion())
            sb.AppendLine("Machine: " & SafeMachineName())
            sb.AppendLine("WindowsUser: " & SafeWindowsUser())
            sb.AppendLine("ProcessId: " & SafeProcessId())
            sb.AppendLine("ThreadId: " & Threading.Thread.CurrentThread.ManagedThreadId.ToString())
            sb.AppendLine("Level: " & level)
            sb.AppendLine("Context: " & context)
            If Not String.IsNullOrWhiteSpace(details) Then sb.AppendLine("Details: " & details)
            If ex IsNot Nothing Then
                sb.AppendLine("Exception: " & ex.GetType().FullName)
                sb.AppendLine("Message: " & ex.Message)
                sb.AppendLine("StackTrace:")
                sb.AppendLine(ex.ToString())
            End If

            ' Enqueue comes before scheduling, so either the worker started now or the re-check in
            ' a running worker's Finally picks this entry up.
            LogQueue.Enqueue(sb.ToString())
            ScheduleFlush()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Like the other Safe helpers, it returns "unknown" instead of throwing, so one failed lookup
    ''' does not drop the whole entry.
    ''' </summary>
    Private Shared Function SafeAppVersion() As String
        Try
            Return Application.ProductVersion
        Catch
            Return "unknown"
        End Try
    End Function

    Private Shared Function SafeMachineName() As String
        Try
            Return Environment.MachineName
        Catch
            Return "unknown"
        End Try
    End Function

    Private Shared Function SafeWindowsUser() As String
        Try
            Return Environment.UserName
        Catch
            Return "unknown"
        End Try
    End Function

    Private Shared Function SafeProcessId() As String
        Try
            Return Process.GetCurrentProcess().Id.ToString()
        Catch
            Return "unknown"
        End Try
    End Function

    ''' <summary>
    ''' Polls every 20 ms until the queue is empty and no worker is pending or running, or timeoutMs
    ''' has passed, and returns either way
    ''' without saying which.
    ''' </summary>
    Public Shared Sub Flush(Optional timeoutMs As Integer = 1500)
        Try
            ' Scheduling first ensures a worker is draining even if none was pending.
            ScheduleFlush()
            Dim start = DateTime.UtcNow
            While (Not LogQueue.IsEmpty OrElse Threading.Interlocked.CompareExchange(_flushScheduled, 0, 0) <> 0) AndAlso DateTime.UtcNow.Subtract(start).TotalMilliseconds < timeoutMs
                Threading.Thread.Sleep(20)
            End While
        Catch
        End Try
    End Sub

    Private Shared Sub ScheduleFlush()
        If Threading.Interlocked.CompareExchange(_flushScheduled, 1, 0) <> 0 Then Return
        Threading.ThreadPool.QueueUserWorkItem(AddressOf FlushQueuedEntries)
    End Sub

    ''' <summary>
    ''' Each run takes at most 200 entries so it writes a bounded batch; the rest go to the
    ''' rescheduled run. If the write fails, the batch has already been dequeued and is not retried.
    ''' </summary>
    Private Shared Sub FlushQueuedEntries(state As Object)
        Try
            Try
                Dim batch As New StringBuilder()
                Dim entry As String = Nothing
                Dim processed As Integer = 0
                While LogQueue.TryDequeue(entry)
                    batch.Append(entry)
                    processed += 1
                    If processed >= 200 Then Exit While
                End While
                If batch.Length > 0 Then
                    SyncLock LogLock
                        EnsureLogFolder()
                        DeleteExpiredLogsIfDue()
                        File.AppendAllText(CurrentLogPath, batch.ToString(), Encoding.UTF8)
                    End SyncLock
                End If
            Catch
            End Try
        Finally
            ' The flag is cleared before the queue is re-checked. An entry enqueued during the
            ' write, which saw the flag at 1 and skipped scheduling, is then picked up here.
            Threading.Interlocked.Exchange(_flushScheduled, 0)
            If Not LogQueue.IsEmpty Then ScheduleFlush()
        End Try
    End Sub

    ''' <summary>
    ''' A failure reading the setting counts as enabled, so entries are still recorded.
    ''' </summary>
    Private Shared Function IsLoggingEnabled() As Boolean
        Try
            Return My.Settings.perakendeLogEnabled
        Catch
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Keeps the setting within 1 to 365: for example, 0 gives 3 and 500 gives 365.
    ''' </summary>
    Private Shared Function RetentionDays() As Integer
        Try
            Dim days = My.Settings.perakendeLogRetentionDays
            If days < 1 Then Return DefaultRetentionDays
            If days > 365 Then Return 365
            Return days
        Catch
            Return DefaultRetentionDays
        End Try
    End Function

    Private Shared Sub EnsureLogFolder()
        If Not Directory.Exists(LogFolderPath) Then
            Directory.CreateDirectory(LogFolderPath)
        End If
    End Sub

    ''' <summary>
    ''' Age is judged by each file's last write time, not the date in its name. With 3 days, a file
    ''' last written 3 days and 1 hour ago is deleted. Errors on one file, such as the file being in
    ''' use, are skipped.
    ''' </summary>
    Private Shared Sub DeleteExpiredLogs()
        Dim cutoff = DateTime.Now.AddDays(-RetentionDays())
        For Each filePath In Directory.GetFiles(LogFolderPath, "perakende-satis-*.txt")
            Try
                Dim info As New FileInfo(filePath)
                If info.LastWriteTime < cutoff Then info.Delete()
            Catch
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Runs at most once every 60 minutes. It is called only inside LogLock, which also protects
    ''' _lastCleanupUtc.
    ''' </summary>
    Private Shared Sub DeleteExpiredLogsIfDue()
        Dim nowUtc = DateTime.UtcNow
        If nowUtc.Subtract(_lastCleanupUtc).TotalMinutes < 60 Then Return
        _lastCleanupUtc = nowUtc
        DeleteExpiredLogs()
    End Sub

End Class

Imports System.IO
Imports System.Text
Public NotInheritable Class LogRetentionPolicy
    ''' <summary>
    ''' Files, and lines of the active log, whose time is earlier than now minus this span are
    ''' removed. For example, a cleanup at noon on day 10 keeps everything from noon on day 7
    ''' onward.
    ''' </summary>
    Public Shared ReadOnly Retention As TimeSpan = TimeSpan.FromDays(3)

    Private Sub New()
    End Sub

    Public Shared Sub Cleanup(ByVal logsDirectory As String)
        ' Uses the current local time and passes no active log, so this overload only deletes
        ' whole files and never trims one.
        Cleanup(logsDirectory, DateTimeOffset.Now, Nothing)
    End Sub

    Public Shared Sub Cleanup(ByVal logsDirectory As String, ByVal now As DateTimeOffset, Optional ByVal activeLogPath As String = Nothing)
        ' A blank or missing directory returns without doing anything and without throwing.
        If String.IsNullOrWhiteSpace(logsDirectory) OrElse Not Directory.Exists(logsDirectory) Then
            Return
        End If

        ' The threshold is converted to UTC so it compares directly with LastWriteTimeUtc and with
        ' the parsed line times in ShouldKeepLogLine.
        Dim threshold = now.Subtract(Retention).UtcDateTime
        For Each logPath In Directory.EnumerateFiles(logsDirectory, "*.log", SearchOption.TopDirectoryOnly)
            ' The active log is matched by full path, ignoring case, and is never deleted here; it
            ' is only trimmed line by line after the loop.
            If Not String.IsNullOrWhiteSpace(activeLogPath) AndAlso String.Equals(Path.GetFullPath(logPath), Path.GetFullPath(activeLogPath), StringComparison.OrdinalIgnoreCase) Then
                Continue For
            End If

            ' A failure on one file, such as a lock or access denial, is swallowed so the
            ' remaining files are still processed.
            Try
                Dim logFileInfo As New FileInfo(logPath)
                If logFileInfo.Exists AndAlso logFileInfo.LastWriteTimeUtc < threshold Then
                    logFileInfo.Delete()
                End If
            Catch
            End Try
        Next

        ' Trimming runs after the deletions and uses the same UTC threshold.
        TrimActiveLog(activeLogPath, threshold)
    End Sub

    Private Shared Sub TrimActiveLog(ByVal activeLogPath As String, ByVal thresholdUtc As DateTime)
        If String.IsNullOrWhiteSpace(activeLogPath) OrElse Not File.Exists(activeLogPath) Then
            Return
        End If

        ' Any read, write or replace error is swallowed, and the active log then stays as it was.
        Try
            Dim lines = File.ReadAllLines(activeLogPath, Encoding.UTF8)
            Dim keptLines = lines.Where(Function(line) ShouldKeepLogLine(line, thresholdUtc)).ToArray()

            ' The log is only rewritten when at least one line was dropped.
            If keptLines.Length = lines.Length Then
                Return
            End If

            ' The trimmed content goes to a uniquely named temp file beside the log and is then
            ' swapped in. A crash before the swap leaves the original intact.
            Dim tempPath = $"{activeLogPath}.{Guid.NewGuid():N}.tmp"
            Try
                File.WriteAllLines(tempPath, keptLines, Encoding.UTF8)

                ' The log may have vanished since it was read, so Move is used when there is nothing
                ' left to replace.
                If File.Exists(activeLogPath) Then
                    File.Replace(tempPath, activeLogPath, Nothing)
                Else
                    File.Move(tempPath, activeLogPath)
                End If
            Catch
                File.Delete(tempPath)
                Throw
            End Try
        Catch
        End Try
    End Sub

    Private Shared Function ShouldKeepLogLine(ByVal line As String, ByVal thresholdUtc As DateTime) As Boolean
        If String.IsNullOrWhiteSpace(line) Then
            Return True
        End If

        ' TryParse must accept the whole prefix of up to 26 characters. If message text falls
        ' inside that prefix, or a line is a continuation such as a stack trace, the parse fails
        ' and the line is kept, like a blank line.
        Dim headerLength = Math.Min(26, line.Length)
        Dim parsedTime As DateTimeOffset
        If DateTimeOffset.TryParse(line.Substring(0, headerLength), parsedTime) Then
            Return parsedTime.UtcDateTime >= thresholdUtc
        End If

        Return True
    End Function
End Class

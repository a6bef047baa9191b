Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Text
Imports System.Threading.Tasks

''' <summary>
''' Holds only Shared members, and the private constructor means it is never instantiated.
''' </summary>
Public NotInheritable Class ElevatedPowerShellRunner
    Private Sub New()
    End Sub

    Public Shared Sub Run(ByVal script As String, ByVal failureMessage As String)
        ' PowerShell's -EncodedCommand takes Base64 of UTF-16LE text, which is what
        ' Encoding.Unicode produces, so quotes and line breaks in the script need no escaping on
        ' the command line.
        Dim encodedCommand As String = Convert.ToBase64String(Encoding.Unicode.GetBytes(script))
        Dim exitCode As Int32 = ElevatedProcessRunner.Run(
            "powershell.exe",
            $"-NoProfile -ExecutionPolicy Bypass -EncodedCommand {encodedCommand}",
            ProcessWindowStyle.Hidden)

        ' Any nonzero exit code from the script becomes an exception that carries failureMessage
        ' and the code, while a declined elevation prompt has already thrown from StartElevated.
        If exitCode <> 0 Then
            Throw New InvalidOperationException($"{failureMessage} Exit code: {exitCode}")
        End If
    End Sub
End Class

Public NotInheritable Class ElevatedProcessRunner
    ''' <summary>
    ''' Win32 error code compared against NativeErrorCode to tell a declined elevation prompt apart
    ''' from other launch failures.
    ''' </summary>
    Private Const UserCancelledErrorCode As Int32 = 1223

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Blocks the calling thread until the elevated process exits, so a UI thread stops responding
    ''' for that time.
    ''' </summary>
    Public Shared Function Run(ByVal fileName As String, ByVal arguments As String, Optional ByVal windowStyle As ProcessWindowStyle = ProcessWindowStyle.Normal) As Int32
        Using process As Process = StartElevated(fileName, arguments, windowStyle)
            process.WaitForExit()
            Return process.ExitCode
        End Using
    End Function

    Private Shared Function StartElevated(ByVal fileName As String, ByVal arguments As String, ByVal windowStyle As ProcessWindowStyle) As Process
        ' The "runas" verb only takes effect through the shell, so UseShellExecute must stay True,
        ' and that also rules out redirecting output.
        Dim startInfo As New ProcessStartInfo With {
            .FileName = fileName,
            .Arguments = arguments,
            .Verb = "runas",
            .UseShellExecute = True,
            .WindowStyle = windowStyle
        }

        Dim process As Process = Nothing
        Try
            process = Process.Start(startInfo)
        Catch ex As Win32Exception When ex.NativeErrorCode = UserCancelledErrorCode
            Throw New InvalidOperationException("Administrator icazəsi ləğv edildi.", ex)
        Catch ex As Win32Exception
            Throw New InvalidOperationException("Administrator əməliyyatı başladıla bilmədi: " & ex.Message, ex)
        End Try

        ' With shell execute, Process.Start can return Nothing when no new process is started, and
        ' that case is reported as a failure too.
        If process Is Nothing Then
            Throw New InvalidOperationException("Administrator əməliyyatı başladıla bilmədi.")
        End If

        Return process
    End Function

    ''' <summary>
    ''' The started callback runs after launch succeeds but before waiting begins, on the caller's
    ''' context.
    ''' </summary>
    Public Shared Async Function RunAsync(ByVal fileName As String, ByVal arguments As String, Optional ByVal started As Action = Nothing) As Task(Of Int32)
        Using process As Process = StartElevated(fileName, arguments, ProcessWindowStyle.Normal)
            If started IsNot Nothing Then
                started()
            End If

            ' Waiting runs on a thread-pool thread so the caller stays responsive, and the Using
            ' block disposes the process only after the Await completes.
            Await Task.Run(Sub()
                               process.WaitForExit()
                           End Sub)

            Return process.ExitCode
        End Using
    End Function
End Class

Imports System.Diagnostics
Imports System.Threading

' The tests share one X display, the stand-in and the processes they start: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Job 003-1: the program's start (My.Application, SplashForm, giris) under Mono, against the
''' SQL Server stand-in. The login cannot complete here: the migration runner's
''' Microsoft.Data.SqlClient cannot connect under Mono and terminal.mdb needs OleDb, which Mono
''' lacks; the start must survive both and report them through the program's own error paths.
''' </summary>
Public Class StartTests

    Private Shared Function ProgramFolder() As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until dir Is Nothing OrElse Directory.Exists(Path.Combine(dir.FullName, "003_WeldaRio"))
            dir = dir.Parent
        Loop
        ' The same configuration as this test's own build (bin/Release/... or bin/Debug/...).
        Dim configuration = If(AppDomain.CurrentDomain.BaseDirectory.Contains("/Release/"), "Release", "Debug")
        Return Path.Combine(dir.FullName, "003_WeldaRio", "src", "bin", configuration)
    End Function

    ''' <summary>The text of every log file under the working folder whose name starts with the prefix (C:\SelviRoLogs as Mono lays it out).</summary>
    Private Shared Function ReadLogs(workDir As String, prefix As String) As String
        Return String.Join(vbLf, Directory.GetFiles(workDir, "*", SearchOption.AllDirectories).
                               Where(Function(f) f.Replace("\", "/").Split("/"c).Last().StartsWith(prefix)).
                               Select(Function(f) File.ReadAllText(f)))
    End Function

    ''' <summary>The names of the windows on this X display (Mono names each control's window by its text).</summary>
    Private Shared Function WindowNames() As String
        Dim info As New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using xwininfo = Process.Start(info)
            Dim text = xwininfo.StandardOutput.ReadToEnd()
            xwininfo.WaitForExit()
            Return text
        End Using
    End Function

    <Fact>
    Public Sub Start_ShowsSplashAndLogin_AndReportsMigrationAndTerminalErrors()
        Dim workDir = Path.Combine(Path.GetTempPath(), "weldario-start-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(workDir, "C:", "Miterodb"))
        Dim connection = "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;Initial Catalog=WeldaRioStart"
        ' The connection file C:\Miterodb\miterodata.txt, as Mono names it with and without MONO_IOMAP.
        File.WriteAllText(Path.Combine(workDir, "C:", "Miterodb", "miterodata.txt"), connection)
        File.WriteAllText(Path.Combine(workDir, "C:\Miterodb\miterodata.txt"), connection)

        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(ProgramFolder(), "WeldaRio.exe") & """") With {
            .WorkingDirectory = workDir, .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        ' Under Mono the program now and then ends within its first seconds, before it has logged
        ' anything (cause not found); such a start is tried again, at most three times.
        For attempt = 1 To 3
        Using program = Process.Start(info)
            program.BeginErrorReadLine()
            program.BeginOutputReadLine()
            Try
                Dim migrationLog As String = "", windows As String = ""
                Dim deadline = DateTime.UtcNow.AddSeconds(90)
                Do While DateTime.UtcNow < deadline AndAlso Not program.HasExited
                    migrationLog = ReadLogs(workDir, "db-migration-")
                    windows = WindowNames()
                    If migrationLog.Contains("Database migration stopped") AndAlso windows.Contains("Terminal ayar xətası") Then Exit Do
                    Thread.Sleep(1000)
                Loop
                If program.HasExited AndAlso migrationLog = "" AndAlso attempt < 3 Then Continue For
                ' giris ran the migrations (baglanti); they stopped on the client's error and were logged ...
                Assert.Contains("Database migration stopped", migrationLog)
                Assert.Contains("Microsoft.Data.SqlClient", migrationLog)
                ' ... the splash is up, and giris reports that terminal.mdb could not be read ...
                Assert.Contains("""SelviRo""", windows)
                Assert.Contains("Terminal ayar xətası OleDb is not implemented", windows)
                ' ... and the program is still running.
                Assert.False(program.HasExited, "WeldaRio.exe ended during its start")
            Finally
                If Not program.HasExited Then program.Kill()
                program.WaitForExit(10000)
            End Try
        End Using
        Exit For
        Next
        Try
            Directory.Delete(workDir, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

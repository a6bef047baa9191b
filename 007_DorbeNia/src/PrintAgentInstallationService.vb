Imports System.Net.Http
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq

''' <summary>
''' Keeps the print agent installed, verified and running. EnsureInstalledAndRunningAsync tries the
''' cheapest recovery first: it starts a stopped agent, then restarts the scheduled task, and only
''' then downloads, validates and installs the package. An agent counts as healthy only when three
''' checks pass: the executable's version info, the scheduled task's XML, and the loopback status
''' answer. All HTTP goes through two shared HttpClient instances, and every outside command goes
''' through RunProcessAsync.
''' </summary>
Public NotInheritable Class PrintAgentInstallationService
    ''' <summary>
    ''' Checked against the scheme and host of the final request URI after the download response
    ''' arrives, not only against the literal URL.
    ''' </summary>
    Private Const DownloadHost As String = "downloads.print-agent.example"
    ''' <summary>
    ''' Compared without regard to case against the SHA-256 of the downloaded file. Any byte
    ''' difference fails validation, even when the size, header and version checks pass.
    ''' </summary>
    Private Const ApprovedSha256 As String =
        "75E46F069C5A98D4E2808A738826F8EB6E36156427E9E775900F43795C5674A8"
    ''' <summary>
    ''' Matched by ordinal comparison, so case matters, against the ProductName in the file's
    ''' version resource. Any other product makes TryReadAgentVersion return Nothing.
    ''' </summary>
    Private Const ExpectedProductName As String = "Selviro Magaza Print Agent"
    Private Const ExpectedFileName As String = "Selviro.Magaza.PrintAgent.exe"
    ''' <summary>
    ''' Passed in quotes to every schtasks call (/Query, /Run, /End), so the spaces in the name stay
    ''' inside one argument.
    ''' </summary>
    Private Const ScheduledTaskName As String = "SelviRo Magaza Print Agent"
    ''' <summary>
    ''' Sent in the status query string, and the agent must echo it back unchanged in its "protocol"
    ''' field.
    ''' </summary>
    Private Const ProtocolName As String = "selviro-magaza-print"
    ''' <summary>
    ''' Sent with ProtocolName, and the agent's "protocolVersion" field must equal it exactly.
    ''' </summary>
    Private Const ProtocolVersion As Integer = 1
    ''' <summary>
    ''' Loopback port used both for the admin status probe and for the control/start request.
    ''' </summary>
    Private Const AgentPort As Integer = 53921
    ''' <summary>
    ''' Sent with the value "1" on every admin request to the local agent.
    ''' </summary>
    Private Const AdminControlHeader As String = "X-SelviRo-Admin"
    ''' <summary>
    ''' 10 × 1024 × 1024 = 10,485,760 bytes. A smaller file fails ValidatePortableExecutable.
    ''' </summary>
    Private Const MinimumPackageBytes As Long = 10L * 1024L * 1024L
    ''' <summary>
    ''' 200 × 1024 × 1024 = 209,715,200 bytes. It is enforced three times: on the declared
    ''' Content-Length, during streaming and again on the finished file.
    ''' </summary>
    Private Const MaximumPackageBytes As Long = 200L * 1024L * 1024L
    Private Shared ReadOnly RequiredAgentVersion As Version = New Version(0, 1, 5, 0)
    ''' <summary>
    ''' Both clients are created once per process and shared by every instance, so their handler
    ''' settings apply to all calls.
    ''' </summary>
    Private Shared ReadOnly DownloadClient As HttpClient = CreateDownloadClient()
    Private Shared ReadOnly LocalClient As HttpClient = CreateLocalClient()

    ''' <summary>
    ''' Resolves under the Program Files folder of the running process's bitness; a 32-bit process
    ''' gets the x86 folder. The task XML check and the process check compare against this exact
    ''' path.
    ''' </summary>
    Private ReadOnly Property InstalledExecutable As String
        Get
            Return IO.Path.Combine(
                    Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles),
                    "SelviRo", "Magaza Print Agent", ExpectedFileName)
        End Get
    End Property

    Public ReadOnly Property InstalledExecutablePath As String
        Get
            Return InstalledExecutable
        End Get
    End Property

    ''' <summary>
    ''' True only when the installed file exists, carries the expected product name and has a
    ''' version at or above RequiredAgentVersion. A task or a running process is not required.
    ''' </summary>
    Public ReadOnly Property CanStartInstalledExecutableManually As Boolean
        Get
            Return TryReadAgentVersion(InstalledExecutable) IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' Opens Explorer with the installed executable selected. It throws FileNotFoundException
    ''' rather than opening a folder that lacks the file.
    ''' </summary>
    Public Sub OpenInstalledExecutableLocation()
        If Not IO.File.Exists(InstalledExecutable) Then
            Throw New IO.FileNotFoundException(
                "Print Agent quraşdırma faylı tapılmadı.", InstalledExecutable)
        End If

        Process.Start(New ProcessStartInfo With {
            .FileName = "explorer.exe",
            .Arguments = "/select," & QuoteArgument(InstalledExecutable),
            .UseShellExecute = True
        })
    End Sub

    ''' <summary>
    ''' Runs the cheap structural check first, then the version-resource check, and hashes the whole
    ''' file last. A file that is too small, too large or not an executable is rejected without
    ''' being read in full.
    ''' </summary>
    Private Shared Sub ValidateDownloadedInstaller(installerPath As String)
        ValidatePortableExecutable(installerPath)

        Dim agentVersion = TryReadAgentVersion(installerPath)
        If agentVersion Is Nothing OrElse agentVersion < RequiredAgentVersion Then
            Throw New InvalidOperationException(
                "Endirilən Print Agent versiyası uyğun deyil.")
        End If

        ' BitConverter gives uppercase pairs joined by dashes, such as "AB-CD-…". Removing the
        ' dashes leaves 64 hex characters to compare with ApprovedSha256.
        Dim hash As String
        Using algorithm As SHA256 = SHA256.Create()
            Using installerStream As IO.FileStream = IO.File.OpenRead(installerPath)
                hash = BitConverter.ToString(
                        algorithm.ComputeHash(installerStream)).Replace("-", "")
            End Using
        End Using

        If Not String.Equals(hash, ApprovedSha256, StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException(
                "Endirilən Print Agent paketinin təhlükəsizlik kodu uyğun deyil. " &
                "Fayl işə salınmadı.")
        End If
    End Sub

    ''' <summary>
    ''' Checks the size range, then the DOS header signature, then follows the PE header offset to
    ''' the PE signature. Any mismatch throws InvalidOperationException.
    ''' </summary>
    Private Shared Sub ValidatePortableExecutable(filePath As String)
        Dim file = New IO.FileInfo(filePath)
        If Not file.Exists OrElse file.Length < MinimumPackageBytes OrElse
           file.Length > MaximumPackageBytes Then
            Throw New InvalidOperationException(
                "Endirilən Print Agent faylı natamam və ya etibarsızdır.")
        End If

        Using stream As IO.FileStream = IO.File.Open(
                filePath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read),
            reader As IO.BinaryReader = New IO.BinaryReader(stream)

            ' BinaryReader reads little-endian, so the first two bytes of the file must form this
            ' value.
            If reader.ReadUInt16() <> &H5A4DUS Then
                Throw New InvalidOperationException(
                    "Endirilən fayl Windows EXE faylı deyil.")
            End If

            ' The offset of the PE header is stored as a 32-bit integer at 0x3C in the DOS header.
            stream.Position = &H3C
            Dim peOffset As Integer = reader.ReadInt32()
            ' The offset must lie past the 64-byte DOS header and leave room for a 4-byte read.
            ' For example, in a 10,485,760-byte file it must be between 64 and 10,485,756.
            If peOffset < &H40 OrElse peOffset > stream.Length - 4 Then
                Throw New InvalidOperationException(
                    "Endirilən EXE faylının PE başlığı etibarsızdır.")
            End If

            stream.Position = peOffset
            If reader.ReadUInt32() <> &H4550UI Then
                Throw New InvalidOperationException(
                    "Endirilən EXE faylının PE imzası etibarsızdır.")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Returns Nothing when the file is missing, has another product name, has an unparsable
    ''' FileVersion or a version below RequiredAgentVersion, and also on any exception. Otherwise it
    ''' returns the parsed version. Callers use Nothing as "not a usable agent".
    ''' </summary>
    Private Shared Function TryReadAgentVersion(filePath As String) As Version
        Try
            If Not IO.File.Exists(filePath) Then Return Nothing

            Dim info As FileVersionInfo = FileVersionInfo.GetVersionInfo(filePath)
            If Not String.Equals(info.ProductName, ExpectedProductName, StringComparison.Ordinal) Then
                Return Nothing
            End If

            Dim parsed As Version = Nothing
            ' Version.TryParse fails on null or non-numeric text, such as a FileVersion carrying
            ' extra words. That yields Nothing rather than an exception.
            If Not Version.TryParse(info.FileVersion, parsed) OrElse
               parsed < RequiredAgentVersion Then Return Nothing

            Return parsed
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Queries WMI for processes with the installed file name. A process counts only when its full
    ''' path matches InstalledExecutable and its command line contains "monitor" in any case.
    ''' Processes for which WMI returns no path or command line do not count.
    ''' </summary>
    Private Function IsInstalledAgentMonitorRunning() As Boolean
        ' Single quotes are doubled before the name goes inside the quoted WQL literal.
        Dim executableName As String = IO.Path.GetFileName(InstalledExecutable).Replace("'", "''")
        Using searcher As New Management.ManagementObjectSearcher(
                $"SELECT ExecutablePath, CommandLine FROM Win32_Process WHERE Name = '{executableName}'")
            Using processes As Management.ManagementObjectCollection = searcher.Get()
                For Each processItem As Management.ManagementObject In processes
                    ' Each ManagementObject is disposed, including the one that causes the early
                    ' Return.
                    Using processItem
                        Dim executablePath As String = TryCast(processItem("ExecutablePath"), String)
                        Dim commandLine As String = TryCast(processItem("CommandLine"), String)

                        If String.Equals(executablePath, InstalledExecutable,
                                         StringComparison.OrdinalIgnoreCase) AndAlso
                           Not String.IsNullOrWhiteSpace(commandLine) AndAlso
                           commandLine.IndexOf("monitor", StringComparison.OrdinalIgnoreCase) >= 0 Then
                            Return True
                        End If
                    End Using
                Next
            End Using
        End Using

        Return False
    End Function

    ''' <summary>
    ''' Redirects are not followed. A 3xx answer therefore fails EnsureSuccessStatusCode instead of
    ''' leading to another host.
    ''' </summary>
    Private Shared Function CreateDownloadClient() As HttpClient
        Dim handler As New HttpClientHandler() With {
            .AllowAutoRedirect = False
        }
        Return New HttpClient(handler) With {
            .Timeout = TimeSpan.FromMinutes(10)
        }
    End Function

    Private Shared Function CreateLocalClient() As HttpClient
        Dim handler As New HttpClientHandler() With {
            .UseProxy = False
        }
        Return New HttpClient(handler) With {
            .Timeout = TimeSpan.FromSeconds(2)
        }
    End Function

    ''' <summary>
    ''' Wraps the value in double quotes as it is, so a path or task name with spaces stays one
    ''' command-line argument.
    ''' </summary>
    Private Shared Function QuoteArgument(value As String) As String
        Return """" & value & """"
    End Function

    Private Shared Function ThreePartVersionsMatch(left As Version, right As Version) As Boolean
        Return left IsNot Nothing AndAlso right IsNot Nothing AndAlso
               left.Build >= 0 AndAlso right.Build >= 0 AndAlso
               left.Major = right.Major AndAlso left.Minor = right.Minor AndAlso
               left.Build = right.Build
    End Function

    Private Shared Function ToThreePartVersion(version As Version) As String
        If version Is Nothing OrElse version.Build < 0 Then Return ""
        Return $"{version.Major}.{version.Minor}.{version.Build}"
    End Function

    ''' <summary>
    ''' Uses binary megabytes: 15,728,640 bytes gives 15.0 MB.
    ''' </summary>
    Private Shared Function FormatMegabytes(bytes As Long) As String
        Return (bytes / 1024.0R / 1024.0R).ToString("0.0") & " MB"
    End Function

    ''' <summary>
    ''' Result of a successful status probe. IsRunning is the agent's own flag, so an agent can
    ''' answer and still report that it is stopped, which EnsureInstalledAndRunningAsync treats
    ''' separately.
    ''' </summary>
    Private NotInheritable Class VerifiedAgentStatus
        Public Property Version As String
        Public Property IsRunning As Boolean
    End Class

    ''' <summary>
    ''' Exit code and full captured standard output and error of a finished child process.
    ''' </summary>
    Private NotInheritable Class ProcessResult
        Public Property ExitCode As Integer
        Public Property Output As String
        Public Property ErrorText As String
    End Class

    ''' <summary>
    ''' Escalates step by step. A verified agent that reports stopped gets a control/start request
    ''' and a 12-second wait. A verified running agent returns Existing. A matching task with a
    ''' valid executable is restarted and waited on for 12 seconds. Only when all of these fail is
    ''' the package downloaded, validated and installed with elevation, followed by a 30-second wait
    ''' plus one restart and 15 more seconds.
    ''' </summary>
    Public Async Function EnsureInstalledAndRunningAsync(
                                                        progress As IProgress(
                                                            Of HostingOperationProgress),
                                                       Optional cancellationToken _
                                                           As Threading.CancellationToken = Nothing) _
        As Task(Of PrintAgentInstallResult)
        ' Only the bitness of the operating system is tested here; the Windows release is not.
        If Not Environment.Is64BitOperatingSystem Then
            Throw New InvalidOperationException(
                "Print Agent yalnız 64-bit Windows 10/11 kompüterlərində işləyir.")
        End If

        progress?.Report(HostingOperationProgress.Indeterminate(
            HostingOperationStage.Checking,
            "Kompüterdə mövcud Print Agent təhlükəsiz şəkildə yoxlanılır..."))

        ' Nothing here means the executable, the task or the status answer failed verification.
        ' Processing then falls through to the task-restart and install branches.
        Dim existing As VerifiedAgentStatus =
                Await GetVerifiedStatusAsync(cancellationToken)

        ' Reached when the agent answers but reports that it is not running. The start request
        ' asks the agent itself to resume, without restarting the task.
        If existing IsNot Nothing AndAlso Not existing.IsRunning Then
            progress?.Report(HostingOperationProgress.Indeterminate(
                HostingOperationStage.Checking,
                "Quraşdırılmış Print Agent dayandırılıb. " &
                "Mövcud ayarlara toxunmadan işə salınır..."))

            Await StartStoppedAgentAsync(cancellationToken).ConfigureAwait(False)
            existing = Await WaitForVerifiedStatusAsync(
                    TimeSpan.FromSeconds(12), cancellationToken)

            If existing Is Nothing Then
                Throw New InvalidOperationException(
                    "Print Agent quraşdırılıb, amma idarəetmə panelindən işə salına bilmədi.")
            End If
        End If

        If existing IsNot Nothing AndAlso existing.IsRunning Then
            progress?.Report(HostingOperationProgress.Indeterminate(
                HostingOperationStage.Completed,
                $"Print Agent artıq quraşdırılıb və işləyir. Versiya: {existing.Version}"))

            Return PrintAgentInstallResult.Existing(existing.Version)
        End If

        ' Also reached when the agent did not answer at all. If the task and executable still
        ' check out, a restart is tried before anything is downloaded.
        If Await IsExpectedTaskRegisteredAsync(cancellationToken) AndAlso
           TryReadAgentVersion(InstalledExecutable) IsNot Nothing Then
            progress?.Report(HostingOperationProgress.Indeterminate(
                HostingOperationStage.Checking,
                "Quraşdırılmış Print Agent tapıldı, işə salınır və cavabı yoxlanılır..."))
            Await RestartScheduledTaskAsync(cancellationToken)

            existing = Await WaitForVerifiedStatusAsync(
                    TimeSpan.FromSeconds(12), cancellationToken)
            If existing IsNot Nothing Then
                progress?.Report(HostingOperationProgress.Indeterminate(
                    HostingOperationStage.Completed,
                    $"Print Agent quraşdırılıb və yenidən başladıldı. Versiya: {existing.Version}"))

                Return PrintAgentInstallResult.Existing(existing.Version)
            End If
        End If

        ' A fresh GUID in the file name keeps the CreateNew open in DownloadInstallerAsync from
        ' colliding with an existing file.
        Dim installerPath As String =
            IO.Path.Combine(
                IO.Path.GetTempPath(),
                $"selviro-print-agent-{Guid.NewGuid():N}.exe")

        Try
            Await DownloadInstallerAsync(
                    installerPath, progress, cancellationToken)

            progress?.Report(HostingOperationProgress.Indeterminate(
                HostingOperationStage.Validating,
                "Endirmə tamamlandı. Print Agent paketi və versiyası yoxlanılır..."))
            ' Throws before elevation on any size, header, version or hash mismatch, so a rejected
            ' file is never run.
            ValidateDownloadedInstaller(installerPath)

            progress?.Report(HostingOperationProgress.Indeterminate(
                HostingOperationStage.WaitingForAdministrator,
                "Administrator icazəsi pəncərəsi açılır. 'Bəli' seçin."))

            ' Runs the downloaded file with the "install" argument. The callback only reports the
            ' Installing stage, and any exit code other than 0 aborts below.
            Dim exitCode As Integer = Await ElevatedProcessRunner.RunAsync(
                    installerPath, "install",
                    Sub()
                        progress?.Report(HostingOperationProgress.Indeterminate(
                            HostingOperationStage.Installing,
                            "Print Agent quraşdırılır və Windows ilə avtomatik başlanğıc " &
                            "hazırlanır..."))
                    End Sub)

            If exitCode <> 0 Then
                Throw New InvalidOperationException(
                    $"Print Agent quraşdırılması tamamlanmadı. Xəta kodu: {exitCode}.")
            End If

            progress?.Report(HostingOperationProgress.Indeterminate(
                HostingOperationStage.Validating,
                "Quraşdırma tamamlandı. Task, EXE və canlı agent cavabı yoxlanılır..."))

            ' The longer 30-second wait allows for the installer's task registration and first
            ' start.
            Dim installed As VerifiedAgentStatus =
                Await WaitForVerifiedStatusAsync(
                        TimeSpan.FromSeconds(30), cancellationToken)

            ' A single restart of the task is the fallback, followed by a shorter 15-second wait.
            If installed Is Nothing Then
                Await RestartScheduledTaskAsync(cancellationToken)
                installed = Await WaitForVerifiedStatusAsync(
                        TimeSpan.FromSeconds(15), cancellationToken)
            End If

            If installed Is Nothing Then
                Throw New InvalidOperationException(
                    "Print Agent faylları quraşdırıldı, amma canlı işə düşmə yoxlamasından " &
                    "keçmədi. Antivirus, Windows Task Scheduler və 53921 lokal portunu yoxlayın.")
            End If

            progress?.Report(HostingOperationProgress.Indeterminate(
                HostingOperationStage.Completed,
                $"Print Agent uğurla quraşdırıldı və işləyir. Versiya: {installed.Version}"))

            Return PrintAgentInstallResult.Installed(installed.Version)
        Finally
            Try
                If IO.File.Exists(installerPath) Then IO.File.Delete(installerPath)
            Catch
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Unlike EnsureInstalledAndRunningAsync, this path does not require a registered task. It
    ''' needs only a valid installed executable and a matching status answer.
    ''' </summary>
    Public Async Function StartInstalledExecutableManuallyAsync(
                                                               Optional cancellationToken _
                                                                   As Threading.CancellationToken = Nothing) _
        As Task(Of PrintAgentInstallResult)
        Dim expectedVersion = TryReadAgentVersion(InstalledExecutable)
        If expectedVersion Is Nothing Then
            Throw New InvalidOperationException(
                "Quraşdırılmış Print Agent EXE-si tapılmadı və ya versiyası uyğun deyil.")
        End If

        Dim runningStatus As VerifiedAgentStatus =
                Await ProbeRunningAgentAsync(expectedVersion, cancellationToken).ConfigureAwait(False)

        ' Returns early only when the agent answers as running and a monitor process from the
        ' installed path exists.
        If runningStatus IsNot Nothing AndAlso runningStatus.IsRunning AndAlso
           IsInstalledAgentMonitorRunning() Then
            Return PrintAgentInstallResult.Existing(runningStatus.Version)
        End If

        ' A second start is skipped when a monitor process is already present, even if that
        ' process is not yet answering.
        If Not IsInstalledAgentMonitorRunning() Then
            Process.Start(New ProcessStartInfo() With {
                .FileName = InstalledExecutable,
                .Arguments = "monitor",
                .WorkingDirectory = IO.Path.GetDirectoryName(InstalledExecutable),
                .UseShellExecute = True
            })
        End If

        ' Polls for up to 20 seconds. A process that starts but never reports running leads to the
        ' exception below.
        Dim started As VerifiedAgentStatus = Await WaitForRunningAgentAsync(
                expectedVersion, TimeSpan.FromSeconds(20), cancellationToken).ConfigureAwait(False)

        If started Is Nothing OrElse Not started.IsRunning Then
            Throw New InvalidOperationException(
                "EXE işə salındı, amma Print Agent hələ cavab vermir. Quraşdırma qovluğunu " &
                "açıb EXE-ni Windows antivirusunda icazəli edin və yenidən başladın.")
        End If

        Return PrintAgentInstallResult.Installed(started.Version)
    End Function

    ''' <summary>
    ''' Streams the package straight to installerPath. The download is rejected if the response is
    ''' not a success, if the final URI is not HTTPS on DownloadHost, or if the declared length is
    ''' above the maximum.
    ''' </summary>
    Private Async Function DownloadInstallerAsync(
                                                 installerPath As String,
                                                 progress As IProgress(
                                                                   Of HostingOperationProgress),
                                                 cancellationToken As Threading.CancellationToken) _
        As Task
        progress?.Report(HostingOperationProgress.Indeterminate(
            HostingOperationStage.Downloading,
            "Print Agent serverinə qoşulur..."))

        Using request As New HttpRequestMessage(HttpMethod.Get, "https://downloads.print-agent.example/Selviro.Magaza.PrintAgent.exe")
            ' ResponseHeadersRead returns once the headers arrive, so the body is streamed in
            ' chunks rather than buffered in memory.
            Using response As HttpResponseMessage = Await DownloadClient.SendAsync(
                    request, HttpCompletionOption.ResponseHeadersRead,
                    cancellationToken).ConfigureAwait(False)
                response.EnsureSuccessStatusCode()

                Dim requestUri As Uri = response.RequestMessage?.RequestUri
                If requestUri Is Nothing OrElse
                   Not String.Equals(requestUri.Scheme, Uri.UriSchemeHttps,
                                     StringComparison.OrdinalIgnoreCase) OrElse
                   Not String.Equals(requestUri.Host, DownloadHost,
                                     StringComparison.OrdinalIgnoreCase) Then
                    Throw New InvalidOperationException(
                        "Print Agent yalnız təsdiqlənmiş HTTPS serverindən endirilə bilər.")
                End If

                ' A missing Content-Length becomes 0. Zero means "unknown length" in
                ' CopyWithProgressAsync, which then gives indeterminate progress and skips the
                ' completeness check.
                Dim totalBytes As Long =
                    response.Content.Headers.ContentLength.GetValueOrDefault(0)

                ' Only an oversized declared length is rejected here. A package that is too small
                ' is caught later by ValidatePortableExecutable.
                If totalBytes > MaximumPackageBytes Then
                    Throw New InvalidOperationException(
                        "Print Agent paketi gözləniləndən böyükdür.")
                End If

                Using source As IO.Stream = Await response.Content.
                        ReadAsStreamAsync().
                        ConfigureAwait(False)
                    ' CreateNew throws if the path already exists. FileShare.None keeps other
                    ' openers out while the file is written.
                    Using target As New IO.FileStream(
                            installerPath, IO.FileMode.CreateNew, IO.FileAccess.Write,
                            IO.FileShare.None, bufferSize:=81920,
                            options:=IO.FileOptions.Asynchronous Or
                                     IO.FileOptions.SequentialScan)
                        Await CopyWithProgressAsync(
                                source, target, totalBytes,
                                progress, cancellationToken).
                            ConfigureAwait(False)
                    End Using
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Copies in chunks and counts the bytes. It aborts as soon as the count passes
    ''' MaximumPackageBytes, whatever the header said, and checks against a known total at the end.
    ''' </summary>
    Private Shared Async Function CopyWithProgressAsync(
                                    source As IO.Stream,
                                    target As IO.Stream,
                                    totalBytes As Long,
                                    progress As IProgress(Of HostingOperationProgress),
                                    cancellationToken As Threading.CancellationToken) _
        As Task
        ' An upper bound of 0x13FFF gives 0x14000 = 81,920 bytes, the same as the FileStream
        ' buffer size.
        Dim buffer(&H13FFF) As Byte
        Dim readBytes As Integer
        Dim downloadedBytes As Long
        Dim lastPercent As Integer = -1

        Do
            readBytes = Await source.ReadAsync(
                    buffer, 0, buffer.Length, cancellationToken).
                ConfigureAwait(False)
            ' ReadAsync returns 0 at the end of the stream, which ends the loop.
            If readBytes <= 0 Then Exit Do

            Await target.WriteAsync(
                    buffer, 0, readBytes, cancellationToken).
                ConfigureAwait(False)

            downloadedBytes += readBytes
            If downloadedBytes > MaximumPackageBytes Then
                Throw New InvalidOperationException(
                    "Print Agent paketi icazə verilən ölçünü keçdi.")
            End If

            ' For example, 52,428,800 of 104,857,600 bytes gives 50. The result is capped at 100
            ' in case more bytes arrive than declared.
            If totalBytes > 0 Then
                Dim percent As Integer =
                    Math.Min(100,
                             CInt(downloadedBytes * 100.0R /
                                  totalBytes))
                ' Reporting only when the whole percent changes limits determinate updates to
                ' about 101, however many chunks there are.
                If percent <> lastPercent Then
                    lastPercent = percent
                    progress?.Report(HostingOperationProgress.Determinate(
                        HostingOperationStage.Downloading,
                        $"Print Agent endirilir: {percent}%  ({FormatMegabytes(downloadedBytes)} " &
                        $"/ {FormatMegabytes(totalBytes)})",
                        downloadedBytes, totalBytes))
                End If
            Else
                ' With an unknown length, progress is reported on every chunk, with only the byte
                ' count.
                progress?.Report(HostingOperationProgress.Indeterminate(
                    HostingOperationStage.Downloading,
                    $"Print Agent endirilir: {FormatMegabytes(downloadedBytes)}"))
            End If
        Loop

        ' A connection that closes early with a known length leaves a short file, and that is
        ' rejected here.
        If totalBytes > 0 AndAlso downloadedBytes <> totalBytes Then
            Throw New InvalidOperationException(
                "Print Agent paketi natamam endirildi.")
        End If

        Await target.FlushAsync(cancellationToken).
            ConfigureAwait(False)
    End Function

    ''' <summary>
    ''' Returns Nothing without probing unless the installed executable is valid and the scheduled
    ''' task matches. The probe result is then returned as it is, including IsRunning = False.
    ''' </summary>
    Private Async Function GetVerifiedStatusAsync(
                                                 cancellationToken _
                                                     As Threading.CancellationToken) _
        As Task(Of VerifiedAgentStatus)
        Dim expectedVersion As Version = TryReadAgentVersion(InstalledExecutable)

        If expectedVersion Is Nothing OrElse
           Not Await IsExpectedTaskRegisteredAsync(cancellationToken).ConfigureAwait(False) Then
            Return Nothing
        End If

        Return Await ProbeRunningAgentAsync(expectedVersion, cancellationToken).ConfigureAwait(False)
    End Function

    ''' <summary>
    ''' Any failure returns Nothing: a non-success status, a timeout, unparsable JSON, a missing or
    ''' mistyped field, an unparsable agentVersion or a mismatched protocol. A cancelled request is
    ''' also caught and becomes Nothing.
    ''' </summary>
    Private Shared Async Function ProbeRunningAgentAsync(
                                                        installedVersion As Version,
                                                        cancellationToken _
                                                            As Threading.CancellationToken) _
        As Task(Of VerifiedAgentStatus)
        Try
            ' The expected protocol name and version go into the query string and are checked
            ' again in the answer.
            Dim request As New HttpRequestMessage(
                    HttpMethod.Get,
                    $"http://127.0.0.1:{AgentPort}/admin/api/status?protocolName={ProtocolName}&protocolVersion={ProtocolVersion}")
            request.Headers.TryAddWithoutValidation(AdminControlHeader, "1")

            Using response As HttpResponseMessage = Await LocalClient.SendAsync(
                    request, cancellationToken).ConfigureAwait(False)
                If Not response.IsSuccessStatusCode Then Return Nothing

                Dim payload As String = Await response.Content.
                        ReadAsStringAsync().ConfigureAwait(False)
                Dim document As JObject = JObject.Parse(payload)
                Dim reportedVersion As String = CStr(document("agentVersion"))

                If Not String.Equals(CStr(document("protocol")), ProtocolName,
                                     StringComparison.Ordinal) OrElse
                   CInt(document("protocolVersion")) <> ProtocolVersion OrElse
                   Not ThreePartVersionsMatch(
                           installedVersion, Version.Parse(reportedVersion)) Then
                    Return Nothing
                End If

                ' The value must be a hyphenated GUID in "D" format. Only its format is checked;
                ' the parsed value is not kept.
                Dim installInstanceId As Guid = Nothing
                If Not Guid.TryParseExact(CStr(document("installInstanceId")),
                                          "D", installInstanceId) Then
                    Return Nothing
                End If

                ' The reported version string is returned as the agent sent it.
                Return New VerifiedAgentStatus() With {
                    .Version = If(reportedVersion, ToThreePartVersion(installedVersion)),
                    .IsRunning = CBool(document("isRunning"))
                }
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Checks the executable and the task once, then polls only the status endpoint. A failed check
    ''' returns Nothing at once instead of waiting for the timeout.
    ''' </summary>
    Private Async Function WaitForVerifiedStatusAsync(
                                                            timeout As TimeSpan,
                                                            cancellationToken _
                                                                As Threading.CancellationToken) _
        As Task(Of VerifiedAgentStatus)
        Dim installedVersion As Version = TryReadAgentVersion(InstalledExecutable)
        If installedVersion Is Nothing OrElse
           Not Await IsExpectedTaskRegisteredAsync(cancellationToken).ConfigureAwait(False) Then
            Return Nothing
        End If

        Return Await WaitForRunningAgentAsync(
                installedVersion, timeout, cancellationToken).ConfigureAwait(False)
    End Function

    ''' <summary>
    ''' Probes about every 500 ms until a running status arrives or the deadline passes. The do-loop
    ''' always probes at least once, even with a zero timeout. Each probe can itself take up to the
    ''' 2-second client timeout.
    ''' </summary>
    Private Shared Async Function WaitForRunningAgentAsync(
                                                          installedVersion As Version,
                                                          timeout As TimeSpan,
                                                          cancellationToken _
                                                              As Threading.CancellationToken) _
        As Task(Of VerifiedAgentStatus)
        Dim ends As DateTimeOffset = DateTimeOffset.UtcNow.Add(timeout)

        Do
            cancellationToken.ThrowIfCancellationRequested()

            Dim status As VerifiedAgentStatus =
                    Await ProbeRunningAgentAsync(
                            installedVersion, cancellationToken).ConfigureAwait(False)
            If status IsNot Nothing AndAlso status.IsRunning Then
                Return status
            End If

            ' The delay throws on cancellation. That is how cancellation surfaces here, because
            ' ProbeRunningAgentAsync swallows it.
            Await Task.Delay(500, cancellationToken).ConfigureAwait(False)
        Loop While DateTimeOffset.UtcNow < ends

        Return Nothing
    End Function

    ''' <summary>
    ''' Asks the local agent to resume. Any non-success status throws with the HTTP code. Callers
    ''' then wait for a running status themselves, because the request does not wait for one.
    ''' </summary>
    Private Shared Async Function StartStoppedAgentAsync(
                                                        cancellationToken _
                                                            As Threading.CancellationToken) _
        As Task
        Using request As New HttpRequestMessage(
                HttpMethod.Post,
                $"http://127.0.0.1:{AgentPort}/admin/api/control/start")
            request.Headers.TryAddWithoutValidation(AdminControlHeader, "1")
            ' An empty body is attached so that the POST carries content.
            request.Content = New StringContent(String.Empty)

            Using response As HttpResponseMessage = Await LocalClient.SendAsync(
                    request, cancellationToken).ConfigureAwait(False)

                If Not response.IsSuccessStatusCode Then
                    Throw New InvalidOperationException(
                        $"Print Agent işə salma sorğusunu qəbul etmədi. " &
                        $"HTTP: {CInt(response.StatusCode)}.")
                End If
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Accepts the task only when its XML has a single command that resolves to
    ''' InstalledExecutable, arguments of exactly "monitor", a MultipleInstancesPolicy of IgnoreNew
    ''' and at least one logon trigger. A missing task or an unreadable result gives False.
    ''' </summary>
    Private Async Function IsExpectedTaskRegisteredAsync(
                                                        cancellationToken _
                                                            As Threading.CancellationToken) _
        As Task(Of Boolean)
        Dim result As ProcessResult = Await RunProcessAsync(
                "schtasks.exe",
                $"/Query /TN {QuoteArgument(ScheduledTaskName)} /XML",
                cancellationToken).ConfigureAwait(False)

        If result.ExitCode <> 0 OrElse
           String.IsNullOrWhiteSpace(result.Output) Then
            Return False
        End If

        Try
            Dim document As XDocument = XDocument.Parse(result.Output)
            ' The namespace is taken from the root, so element lookups work with whatever
            ' namespace the exported XML declares.
            Dim ns As XNamespace = document.Root.Name.Namespace
            ' SingleOrDefault throws when there is more than one Command element, for example a
            ' task with several actions. The Catch then turns that into False.
            Dim command As String = document.Descendants(ns.GetName("Command")).
                SingleOrDefault()?.Value
            Dim arguments As String = document.Descendants(ns.GetName("Arguments")).
                SingleOrDefault()?.Value
            Dim multipleInstancesPolicy As String =
                document.Descendants(ns.GetName("MultipleInstancesPolicy")).
                SingleOrDefault()?.Value
            Dim logonTrigger As Boolean =
                document.Descendants(ns.GetName("LogonTrigger")).Any

            If String.IsNullOrWhiteSpace(command) Then Return False

            ' Surrounding quotes are removed before GetFullPath so that "C:\…\x.exe" and
            ' C:\…\x.exe compare equal.
            command = command.Trim().Trim(""""c)
            Return String.Equals(
                        IO.Path.GetFullPath(command),
                        IO.Path.GetFullPath(InstalledExecutable),
                        StringComparison.OrdinalIgnoreCase) AndAlso
                   String.Equals(If(arguments, "").Trim(), "monitor",
                                 StringComparison.OrdinalIgnoreCase) AndAlso
                   String.Equals(multipleInstancesPolicy, "IgnoreNew",
                                 StringComparison.OrdinalIgnoreCase) AndAlso
                   logonTrigger
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Starts the task through schtasks. A non-zero exit throws, so a missing task or a refused
    ''' start is reported.
    ''' </summary>
    Private Async Function RunScheduledTaskAsync(
                                                cancellationToken _
                                                    As Threading.CancellationToken) _
        As Task
        Dim result As ProcessResult = Await RunProcessAsync(
                "schtasks.exe",
                $"/Run /TN {QuoteArgument(ScheduledTaskName)}",
                cancellationToken).ConfigureAwait(False)

        If result.ExitCode <> 0 Then
            Throw New InvalidOperationException(
                "Quraşdırılmış Print Agent başladıla bilmədi.")
        End If
    End Function

    ''' <summary>
    ''' The order matters: end the task, wait until no monitor process from the installed path
    ''' remains, pause, then run. With IgnoreNew, a run issued while the old instance is still alive
    ''' would be dropped.
    ''' </summary>
    Private Async Function RestartScheduledTaskAsync(
                                                    cancellationToken _
                                                        As Threading.CancellationToken) _
        As Task
        ' The exit code is ignored, because ending a task that is not running is allowed to fail.
        Await RunProcessAsync(
                "schtasks.exe",
                $"/End /TN {QuoteArgument(ScheduledTaskName)}",
                cancellationToken).ConfigureAwait(False)
        Await WaitForInstalledAgentMonitorToExitAsync(
                TimeSpan.FromSeconds(12), cancellationToken).ConfigureAwait(False)
        Await Task.Delay(500, cancellationToken).ConfigureAwait(False)
        Await RunScheduledTaskAsync(cancellationToken).ConfigureAwait(False)
    End Function

    ''' <summary>
    ''' Polls WMI every 200 ms. It throws if a monitor process from the installed path still exists
    ''' at the deadline, which stops the restart from going ahead.
    ''' </summary>
    Private Async Function WaitForInstalledAgentMonitorToExitAsync(
                                                                  timeout As TimeSpan,
                                                                  cancellationToken _
                                                                      As Threading.CancellationToken) _
        As Task
        Dim ends As DateTimeOffset = DateTimeOffset.UtcNow.Add(timeout)

        Do
            cancellationToken.ThrowIfCancellationRequested()

            If Not IsInstalledAgentMonitorRunning() Then Return

            Await Task.Delay(200, cancellationToken).ConfigureAwait(False)
        Loop While DateTimeOffset.UtcNow < ends

        Throw New InvalidOperationException(
            "Əvvəlki Print Agent prosesi tam bağlanmadığı üçün təhlükəsiz yenidən başlanğıc edilmədi.")
    End Function

    ''' <summary>
    ''' Runs a hidden child process and captures both output streams. It returns the exit code even
    ''' when it is non-zero; callers decide what counts as failure.
    ''' </summary>
    Private Shared Async Function RunProcessAsync(
                                                 fileName As String,
                                                 arguments As String,
                                                 cancellationToken _
                                                     As Threading.CancellationToken) _
        As Task(Of ProcessResult)
        Using childProcess As New Process()
            childProcess.StartInfo = New ProcessStartInfo With {
                .FileName = fileName,
                .Arguments = arguments,
                .UseShellExecute = False,
                .CreateNoWindow = True,
                .WindowStyle = ProcessWindowStyle.Hidden,
                .RedirectStandardOutput = True,
                .RedirectStandardError = True
            }

            childProcess.Start()
            ' Both streams are read at once, before the wait, so a child that fills one pipe
            ' cannot block while the other is drained.
            Dim standardOutput As Task(Of String) =
                childProcess.StandardOutput.ReadToEndAsync()
            Dim standardError As Task(Of String) =
                childProcess.StandardError.ReadToEndAsync()

            ' The token only stops the wait from being scheduled if it is already cancelled. Once
            ' WaitForExit is running, it blocks until the child exits.
            Await Task.Run(
                    Sub()
                        childProcess.WaitForExit()
                    End Sub, cancellationToken).ConfigureAwait(False)

            Dim result As New ProcessResult With {
                .ExitCode = childProcess.ExitCode,
                .Output = Await standardOutput.ConfigureAwait(False),
                .ErrorText = Await standardError.ConfigureAwait(False)
            }
            Return result
        End Using
    End Function
End Class

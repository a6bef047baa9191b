' Installs, starts, restarts, stops and deletes a Windows service for a tunnel agent executable,
' and lists matching services with localized status text. A service counts as owned by the app
' when its registry ImagePath contains the agent executable path from HostingPaths. Every change
' is done by building a PowerShell script text, prefixing it with a shared logging header, and
' running it once elevated through RunElevatedPowerShell. On a non-zero script exit, the last
' lines of the per-operation log are read, any token is masked, and a hint is picked from them.
' Install needs the agent binary present first, so EnsureBinaryAsync runs before the install
' script is built.
Imports System.IO
Imports System.Net.Http
Imports System.ServiceProcess
Imports System.ComponentModel
Imports System.Text

''' <summary>
''' Holds no mutable state besides the injected paths, so each public call reads the live service
''' list and registry afresh instead of caching anything.
''' </summary>
Public NotInheritable Class TokenTunnelServiceManager
    ''' <summary>
    ''' Written in PowerShell provider form (HKLM:) because it is only ever placed inside generated
    ''' scripts, never opened through the .NET registry API.
    ''' </summary>
    Private Const AgentEventLogRegistryPath As String = "HKLM:\SYSTEM\CurrentControlSet\Services\EventLog\Application\Cloudflared"

    Private Shared ReadOnly AgentProcessName As String = "cloudflared"
    Private Shared ReadOnly AgentDisplayName As String = "Cloudflare Tunnel"
    ''' <summary>
    ''' The install command is expected to register the service under this name; every check on the
    ''' default service looks it up by it.
    ''' </summary>
    Private Shared ReadOnly DefaultServiceName As String = AgentProcessName

    Private ReadOnly _paths As HostingPaths

    Public Sub New(paths As HostingPaths)
        _paths = paths
    End Sub

    ''' <summary>
    ''' Returns the raw enum name such as "Running", not the localized text that GetServices
    ''' produces.
    ''' </summary>
    Public Function GetStatus() As String
        ' TryGetService returns Nothing when absent; a Using block accepts Nothing and skips
        ' disposal.
        Using controller As ServiceController = TryGetService(DefaultServiceName)
            Return If(controller Is Nothing, "Not installed", controller.Status.ToString())
        End Using
    End Function

    ''' <summary>
    ''' True only when the default service exists and its ImagePath points at this app's agent
    ''' executable; a same-named service from another install yields False.
    ''' </summary>
    Public Function HasManagedDefaultService() As Boolean
        Using controller As ServiceController = TryGetService(DefaultServiceName)
            Return controller IsNot Nothing AndAlso
                   IsManagedService(ReadImagePath(controller.ServiceName))
        End Using
    End Function

    ''' <summary>
    ''' Picks every service whose name or display name mentions the agent, owned or not, so the
    ''' caller can see foreign installs too.
    ''' </summary>
    Public Function GetServices() As IReadOnlyList(Of TokenServiceRow)
        Dim result As New List(Of TokenServiceRow)()
        Dim index As Integer = 0

        For Each service As ServiceController In ServiceController.GetServices()
            ' Each controller from GetServices is disposed here, including skipped ones, since
            ' Continue For still leaves the Using block.
            Using controller As ServiceController = service
                If Not ContainsIgnoreCase(controller.ServiceName, AgentProcessName) AndAlso
                   Not ContainsIgnoreCase(controller.DisplayName, AgentProcessName) AndAlso
                   Not ContainsIgnoreCase(controller.DisplayName, AgentDisplayName) Then
                    Continue For
                End If

                ' Counts only matching services, so the numbering in foreign display names follows
                ' enumeration order before sorting, e.g. the second match becomes "Mövcud token
                ' servisi 2".
                index += 1
                Dim imagePath As String = ReadImagePath(controller.ServiceName)
                Dim isManaged As Boolean = IsManagedService(imagePath)
                ' ServiceKey keeps the real service name so DeleteService can act on it;
                ' DisplayName is only a friendly label.
                result.Add(New TokenServiceRow() With {
                    .ServiceKey = controller.ServiceName,
                    .DisplayName = If(isManaged, "SelviRo Token servisi", $"Mövcud token servisi {index}"),
                    .Status = ToStatusDisplay(controller.Status),
                    .IsManagedByApp = isManaged
                })
            End Using
        Next

        ' Sorted by label, so the owned row and numbered foreign rows appear in ordinal,
        ' case-insensitive text order rather than enumeration order.
        Return result.OrderBy(Function(row) row.DisplayName, StringComparer.OrdinalIgnoreCase).ToList()
    End Function

    ''' <summary>
    ''' Maps each known state to Azerbaijani UI text; any other value falls back to its enum name.
    ''' </summary>
    Private Shared Function ToStatusDisplay(status As ServiceControllerStatus) As String
        Select Case status
            Case ServiceControllerStatus.Running
                Return "İşləyir"
            Case ServiceControllerStatus.Stopped
                Return "Dayanıb"
            Case ServiceControllerStatus.StartPending
                Return "Başladılır"
            Case ServiceControllerStatus.StopPending
                Return "Dayandırılır"
            Case ServiceControllerStatus.Paused
                Return "Pauzadadır"
            Case ServiceControllerStatus.PausePending
                Return "Pauzaya alınır"
            Case ServiceControllerStatus.ContinuePending
                Return "Davam etdirilir"
            Case Else
                Return status.ToString()
        End Select
    End Function

    ''' <summary>
    ''' Refuses to act unless the default service exists and is owned by the app, so a first-time
    ''' install must go through EnsureInstalledAndStartedAsync with a token.
    ''' </summary>
    Public Sub StartExistingManagedService()
        Using controller As ServiceController = TryGetService(DefaultServiceName)
            If controller Is Nothing OrElse Not IsManagedService(ReadImagePath(controller.ServiceName)) Then
                Throw New InvalidOperationException("Token servisi tapılmadı. İlk quraşdırma üçün SelviRo token kodunu yazın.")
            End If

            ' Already running means nothing to do, and no elevation prompt is shown.
            If controller.Status = ServiceControllerStatus.Running Then
                Return
            End If
        End Using

        Dim logPath As String = CreateOperationLogPath("token-start")
        Dim script As New StringBuilder()
        AppendScriptHeader(script, logPath)
        script.AppendLine("Write-Log 'Mövcud token servisi başladılır.'")
        script.AppendLine($"sc.exe start {PowerShellSingleQuote(DefaultServiceName)} *>&1 | Tee-Object -FilePath $log -Append")
        script.AppendLine("$startExit = $LASTEXITCODE")
        script.AppendLine("Write-Log ('Start exit code: ' + $startExit)")
        script.AppendLine($"$startedService = Get-Service -Name {PowerShellSingleQuote(DefaultServiceName)} -ErrorAction SilentlyContinue")
        ' sc.exe can return non-zero even when the service ended up running; that case is turned
        ' into success so the caller does not see a failure.
        script.AppendLine("if ($startExit -ne 0 -and $null -ne $startedService -and $startedService.Status -eq 'Running') { Write-Log 'Start non-zero returned but service is running; continuing.'; exit 0 }")
        script.AppendLine("exit $startExit")

        RunElevatedPowerShell(script.ToString(), logPath)
    End Sub

    ''' <summary>
    ''' Stops, forces automatic start, then starts and waits up to 30 seconds, polling once per
    ''' second, for the Running state; the script exits 1 if that state is never seen.
    ''' </summary>
    Public Sub RestartExistingManagedService()
        Using controller As ServiceController = TryGetService(DefaultServiceName)
            If controller Is Nothing OrElse Not IsManagedService(ReadImagePath(controller.ServiceName)) Then
                Throw New InvalidOperationException("SelviRo tunel servisi tapılmadı. Tunel ayarlarını yenidən tamamlayın.")
            End If
        End Using

        Dim logPath As String = CreateOperationLogPath("token-restart")
        Dim script As New StringBuilder()
        AppendScriptHeader(script, logPath)
        ' The stop fragment exits 1 if the service will not stop, so the config and start lines
        ' only run after a confirmed stop.
        AppendManagedServiceStopScript(script, "Tunel servisi yenidən başladılmaq üçün dayandırılır.")
        script.AppendLine($"sc.exe config {PowerShellSingleQuote(DefaultServiceName)} start= auto *>&1 | Tee-Object -FilePath $log -Append")
        ' A failed config aborts with sc.exe's own exit code before any start is attempted.
        script.AppendLine("if ($LASTEXITCODE -ne 0) { exit $LASTEXITCODE }")
        script.AppendLine($"sc.exe start {PowerShellSingleQuote(DefaultServiceName)} *>&1 | Tee-Object -FilePath $log -Append")
        script.AppendLine("$startExit = $LASTEXITCODE")
        script.AppendLine("$deadline = (Get-Date).AddSeconds(30)")
        script.AppendLine("while ((Get-Date) -lt $deadline) {")
        script.AppendLine($"    $service = Get-Service -Name {PowerShellSingleQuote(DefaultServiceName)} -ErrorAction SilentlyContinue")
        script.AppendLine("    if ($service -and $service.Status -eq 'Running') { Write-Log 'Tunel servisi işləyir.'; exit 0 }")
        script.AppendLine("    Start-Sleep -Seconds 1")
        script.AppendLine("}")
        script.AppendLine("Write-Log ('Tunel servisi başladıla bilmədi. Kod=' + $startExit)")
        script.AppendLine("exit 1")

        RunElevatedPowerShell(script.ToString(), logPath)
    End Sub

    ''' <summary>
    ''' Stops the owned service but leaves its registration and token in place, so a later restart
    ''' can bring the tunnel back without asking for the token again.
    ''' </summary>
    Public Sub StopExistingManagedServiceForCleanRepair()
        Using controller As ServiceController = TryGetService(DefaultServiceName)
            If controller Is Nothing OrElse Not IsManagedService(ReadImagePath(controller.ServiceName)) Then
                Throw New InvalidOperationException("SelviRo tunel servisi tapılmadı. Tokeni itirməmək üçün tam bərpa dayandırıldı.")
            End If
        End Using

        Dim logPath As String = CreateOperationLogPath("token-clean-repair-stop")
        Dim script As New StringBuilder()
        AppendScriptHeader(script, logPath)
        AppendManagedServiceStopScript(script, "Tunel tokeni qorunaraq servis dayandırılır.")
        script.AppendLine("Write-Log 'Tunel servis qeydi və token saxlanıldı.'")
        script.AppendLine("exit 0")

        RunElevatedPowerShell(script.ToString(), logPath)
    End Sub

    ''' <summary>
    ''' A blank key is a silent no-op, with no log file and no elevation prompt.
    ''' </summary>
    Public Sub DeleteService(serviceKey As String)
        If String.IsNullOrWhiteSpace(serviceKey) Then
            Return
        End If

        Dim logPath As String = CreateOperationLogPath("token-delete")
        Dim script As New StringBuilder()
        AppendScriptHeader(script, logPath)
        script.AppendLine("Write-Log 'Token servisi dayandırılır.'")
        script.AppendLine($"sc.exe stop {PowerShellSingleQuote(serviceKey)} *>&1 | Tee-Object -FilePath $log -Append")
        ' The fixed two-second pause gives the stop time to take effect before delete is
        ' requested.
        script.AppendLine("Start-Sleep -Seconds 2")
        script.AppendLine("Write-Log 'Token servisi silinir.'")
        script.AppendLine($"sc.exe delete {PowerShellSingleQuote(serviceKey)} *>&1 | Tee-Object -FilePath $log -Append")
        script.AppendLine("$deleteExit = $LASTEXITCODE")
        script.AppendLine("Write-Log ('Delete exit code: ' + $deleteExit)")
        script.AppendLine($"$deletedService = Get-Service -Name {PowerShellSingleQuote(serviceKey)} -ErrorAction SilentlyContinue")
        ' A non-zero delete result is accepted when the service is already gone afterwards, so the
        ' end state, not sc.exe's code, decides success.
        script.AppendLine("if ($deleteExit -ne 0 -and $null -eq $deletedService) { Write-Log 'Delete non-zero returned but service no longer exists; continuing.'; exit 0 }")
        script.AppendLine("exit $deleteExit")
        RunElevatedPowerShell(script.ToString(), logPath)
    End Sub

    ''' <summary>
    ''' Appends a stop-and-verify fragment without a success exit, so callers can keep appending
    ''' steps; it polls every 500 ms for up to 20 seconds, then force-kills the hosting process
    ''' found via Win32_Service, and finally exits 1 if the service is missing or still not Stopped.
    ''' </summary>
    Private Shared Sub AppendManagedServiceStopScript(script As StringBuilder, operationMessage As String)
        script.AppendLine($"Write-Log {PowerShellSingleQuote(operationMessage)}")
        script.AppendLine($"sc.exe stop {PowerShellSingleQuote(DefaultServiceName)} *>&1 | Tee-Object -FilePath $log -Append")
        script.AppendLine("$deadline = (Get-Date).AddSeconds(20)")
        script.AppendLine("do {")
        script.AppendLine("    Start-Sleep -Milliseconds 500")
        script.AppendLine($"    $service = Get-Service -Name {PowerShellSingleQuote(DefaultServiceName)} -ErrorAction SilentlyContinue")
        script.AppendLine("} while ($service -and $service.Status -ne 'Stopped' -and (Get-Date) -lt $deadline)")
        script.AppendLine("if ($service -and $service.Status -ne 'Stopped') {")
        ' The service name is inlined into the WQL filter text; it is a fixed constant here, not
        ' caller input.
        script.AppendLine($"    $serviceInfo = Get-CimInstance Win32_Service -Filter ""Name='{DefaultServiceName}'"" -ErrorAction SilentlyContinue")
        script.AppendLine("    if ($serviceInfo -and $serviceInfo.ProcessId -gt 0) {")
        script.AppendLine("        Write-Log ('Dayanmayan tunel prosesi məcburi bağlanır. PID=' + $serviceInfo.ProcessId)")
        script.AppendLine("        Stop-Process -Id $serviceInfo.ProcessId -Force -ErrorAction SilentlyContinue")
        script.AppendLine("        Start-Sleep -Seconds 2")
        script.AppendLine("    }")
        script.AppendLine("}")
        script.AppendLine($"$service = Get-Service -Name {PowerShellSingleQuote(DefaultServiceName)} -ErrorAction SilentlyContinue")
        script.AppendLine("if (!$service -or $service.Status -ne 'Stopped') { Write-Log 'Tunel servisi dayandırıla bilmədi.'; exit 1 }")
    End Sub

    ''' <summary>
    ''' Validates the token, ensures the binary, refuses if any foreign agent service exists,
    ''' removes the app's own earlier service, clears a leftover event log source, installs, sets
    ''' automatic start and starts.
    ''' </summary>
    Public Async Function EnsureInstalledAndStartedAsync(rawToken As String) As Task
        ' Extraction runs before validation so a pasted command or text around the token can still
        ' yield the bare token.
        Dim token As String = ComfortTunnelToken.Extract(rawToken)
        If Not ComfortTunnelToken.LooksValid(token) Then
            Throw New InvalidOperationException("SelviRo token kodu düzgün görünmür. Kod 'eyJ...' ilə başlamalıdır.")
        End If

        Await EnsureBinaryAsync().ConfigureAwait(False)

        Dim services As IReadOnlyList(Of TokenServiceRow) = GetServices()
        ' Selects the rows not owned by the app; any such row blocks the install so another
        ' tunnel's service is never overwritten.
        Dim managedServices As List(Of TokenServiceRow) = services.Where(Function(service) Not service.IsManagedByApp).ToList()
        If managedServices.Count > 0 Then
            Throw New InvalidOperationException(
                "Bu kompüterdə artıq token servisi var. 'Token servisləri' pəncərəsindən baxın; lazımdırsa oradan silin.")
        End If

        Dim logPath As String = CreateOperationLogPath("token-install")
        Dim script As New StringBuilder()
        AppendScriptHeader(script, logPath)
        ' Each owned service is stopped and deleted, then polled once per second for up to 15
        ' seconds; if it still exists the script exits with 1072 and nothing is installed.
        For Each item In services.Where(Function(service) service.IsManagedByApp)
            script.AppendLine("Write-Log 'Mövcud token servisi dayandırılır.'")
            script.AppendLine($"sc.exe stop {PowerShellSingleQuote(item.ServiceKey)} *>&1 | Tee-Object -FilePath $log -Append")
            script.AppendLine("Start-Sleep -Seconds 2")
            script.AppendLine("Write-Log 'Mövcud token servisi silinir.'")
            script.AppendLine($"sc.exe delete {PowerShellSingleQuote(item.ServiceKey)} *>&1 | Tee-Object -FilePath $log -Append")
            script.AppendLine("$deleteWait = 0")
            script.AppendLine($"while ($deleteWait -lt 15 -and $null -ne (Get-Service -Name {PowerShellSingleQuote(item.ServiceKey)} -ErrorAction SilentlyContinue)) {{ Start-Sleep -Seconds 1; $deleteWait++ }}")
            script.AppendLine($"if ($null -ne (Get-Service -Name {PowerShellSingleQuote(item.ServiceKey)} -ErrorAction SilentlyContinue)) {{ Write-Log 'Token servisi silinmə prosesində qalıb. Kompüteri restart edib yenidən cəhd edin.'; exit 1072 }}")
        Next
        ' Runs after deletions so that the "service absent" check inside the cleanup sees the
        ' state right before install.
        AppendStaleEventLogCleanup(script)
        script.AppendLine("Write-Log 'Token servisi quraşdırılır.'")
        ' The token is passed as a quoted argument to the agent's own service install command; the
        ' call operator & is needed because the path is a quoted string.
        script.AppendLine($"& {PowerShellSingleQuote(_paths.TunnelAgentExe)} service install {PowerShellSingleQuote(token)} *>&1 | Tee-Object -FilePath $log -Append")
        script.AppendLine("$installExit = $LASTEXITCODE")
        script.AppendLine("Write-Log ('Install exit code: ' + $installExit)")
        script.AppendLine($"$installedService = Get-Service -Name {PowerShellSingleQuote(DefaultServiceName)} -ErrorAction SilentlyContinue")
        script.AppendLine($"$imagePath = (Get-ItemProperty -Path {PowerShellSingleQuote($"HKLM:\SYSTEM\CurrentControlSet\Services\{DefaultServiceName}")} -Name ImagePath -ErrorAction SilentlyContinue).ImagePath")
        script.AppendLine($"$expectedExe = {PowerShellSingleQuote(_paths.TunnelAgentExe)}")
        ' Ownership is re-checked in the script the same way IsManagedService does: a substring
        ' match of the expected executable path in ImagePath, case-insensitive.
        script.AppendLine("$serviceLooksManaged = $null -ne $installedService -and ([string]$imagePath).IndexOf($expectedExe, [StringComparison]::OrdinalIgnoreCase) -ge 0")
        ' A non-zero install is tolerated only if a service pointing at our executable now exists;
        ' otherwise the install's exit code becomes the script's result.
        script.AppendLine("if ($installExit -ne 0 -and -not $serviceLooksManaged) { exit $installExit }")
        script.AppendLine("if ($installExit -ne 0) { Write-Log 'Install non-zero returned but managed service exists; continuing.' }")
        script.AppendLine("Write-Log 'Token servisi avtomatik başlama üçün ayarlanır.'")
        script.AppendLine($"sc.exe config {PowerShellSingleQuote(DefaultServiceName)} start= auto *>&1 | Tee-Object -FilePath $log -Append")
        script.AppendLine("$configExit = $LASTEXITCODE")
        script.AppendLine("Write-Log ('Config exit code: ' + $configExit)")
        script.AppendLine("if ($configExit -ne 0) { exit $configExit }")
        script.AppendLine("Write-Log 'Token servisi başladılır.'")
        script.AppendLine($"sc.exe start {PowerShellSingleQuote(DefaultServiceName)} *>&1 | Tee-Object -FilePath $log -Append")
        script.AppendLine("$startExit = $LASTEXITCODE")
        script.AppendLine("Write-Log ('Start exit code: ' + $startExit)")
        script.AppendLine($"$startedService = Get-Service -Name {PowerShellSingleQuote(DefaultServiceName)} -ErrorAction SilentlyContinue")
        script.AppendLine("if ($startExit -ne 0 -and $null -ne $startedService -and $startedService.Status -eq 'Running') { Write-Log 'Start non-zero returned but service is running; continuing.'; exit 0 }")
        script.AppendLine("exit $startExit")
        ' The token is handed over as the sensitive value so it is masked in any log tail shown in
        ' an error.
        RunElevatedPowerShell(script.ToString(), logPath, token)
    End Function

    ''' <summary>
    ''' Only refreshes the binary for an existing owned service; without one, recovery would need
    ''' the token, so it throws instead.
    ''' </summary>
    Public Async Function EnsureManagedServiceBinaryAsync() As Task
        If Not HasManagedDefaultService() Then
            Throw New InvalidOperationException("SelviRo tunel servisi tapılmadı. Tokeni yenidən daxil etmədən tunel bərpa edilə bilməz.")
        End If

        Await EnsureBinaryAsync().ConfigureAwait(False)
    End Function

    ''' <summary>
    ''' Does nothing when the executable already exists; otherwise downloads it to a unique temp
    ''' file in the same directory and moves it into place, so a broken download never sits at the
    ''' executable path.
    ''' </summary>
    Private Async Function EnsureBinaryAsync() As Task
        _paths.EnsureDirectories()
        If File.Exists(_paths.TunnelAgentExe) Then
            Return
        End If

        Dim tempPath As String = Path.Combine(_paths.TunnelAgentDirectory, $"token-agent-{Guid.NewGuid():N}.tmp")
        Try
            Using httpClient As New HttpClient()
                Using stream As Stream = Await httpClient.GetStreamAsync(HostingProductInfo.TokenAgentWindowsAmd64DownloadUrl).ConfigureAwait(False)
                    Using fileStream As FileStream = File.Create(tempPath)
                        Await stream.CopyToAsync(fileStream).ConfigureAwait(False)
                    End Using
                End Using
            End Using

            ' File.Move fails if the target exists, so any file that appeared at the executable
            ' path meanwhile is removed first.
            If File.Exists(_paths.TunnelAgentExe) Then
                File.Delete(_paths.TunnelAgentExe)
            End If
            File.Move(tempPath, _paths.TunnelAgentExe)
        Finally
            ' After a successful move the temp file no longer exists; this cleanup only removes
            ' partial files left by a failed download or move.
            If File.Exists(tempPath) Then
                File.Delete(tempPath)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Substring match lets a quoted ImagePath with trailing arguments still count as owned; an
    ''' empty path is never owned.
    ''' </summary>
    Private Function IsManagedService(imagePath As String) As Boolean
        Return Not String.IsNullOrWhiteSpace(imagePath) AndAlso
               imagePath.IndexOf(_paths.TunnelAgentExe, StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    ''' <summary>
    ''' Scans all services instead of opening one by name, so a missing service gives Nothing rather
    ''' than an exception.
    ''' </summary>
    Private Shared Function TryGetService(serviceName As String) As ServiceController
        Return ServiceController.GetServices().
            FirstOrDefault(Function(service) String.Equals(service.ServiceName, serviceName, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' Returns "" both for a missing key or value and for any exception, so callers treat
    ''' unreadable services as not owned.
    ''' </summary>
    Private Shared Function ReadImagePath(serviceName As String) As String
        Try
            Using key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey($"SYSTEM\CurrentControlSet\Services\{serviceName}")
                Return If(key?.GetValue("ImagePath")?.ToString(), "")
            End Using
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Every script starts with this header: non-terminating errors do not stop it, progress output
    ''' is suppressed, and Write-Log appends timestamped UTF-8 lines to the operation's log file.
    ''' </summary>
    Private Shared Sub AppendScriptHeader(script As StringBuilder, logPath As String)
        script.AppendLine("$ErrorActionPreference = 'Continue'")
        script.AppendLine("$ProgressPreference = 'SilentlyContinue'")
        script.AppendLine($"$log = {PowerShellSingleQuote(logPath)}")
        script.AppendLine("function Write-Log([string]$message) { Add-Content -LiteralPath $log -Value ((Get-Date -Format 'yyyy-MM-dd HH:mm:ss') + ' ' + $message) -Encoding UTF8 }")
        script.AppendLine("Write-Log 'Əməliyyat başladı.'")
    End Sub

    ''' <summary>
    ''' Only when no agent service exists is the agent's Application event log source key removed;
    ''' if that key still exists afterwards the script exits 5, which BuildFailureHint recognises
    ''' from the logged message.
    ''' </summary>
    Private Shared Sub AppendStaleEventLogCleanup(script As StringBuilder)
        script.AppendLine($"$eventLogKey = {PowerShellSingleQuote(AgentEventLogRegistryPath)}")
        script.AppendLine($"$serviceBeforeInstall = Get-Service -Name {PowerShellSingleQuote(DefaultServiceName)} -ErrorAction SilentlyContinue")
        script.AppendLine("if ($null -eq $serviceBeforeInstall -and (Test-Path -LiteralPath $eventLogKey)) {")
        script.AppendLine("    Write-Log 'Köhnə token servis log qeydi silinir.'")
        script.AppendLine("    Remove-Item -LiteralPath $eventLogKey -Recurse -Force -ErrorAction SilentlyContinue")
        script.AppendLine("}")
        script.AppendLine("if ($null -eq $serviceBeforeInstall -and (Test-Path -LiteralPath $eventLogKey)) {")
        script.AppendLine("    Write-Log 'Köhnə token servis log qeydi silinmədi.'")
        script.AppendLine("    exit 5")
        script.AppendLine("}")
    End Sub

    ''' <summary>
    ''' PowerShell's -EncodedCommand expects Base64 of UTF-16LE text, which Encoding.Unicode
    ''' provides, so no quoting of the script itself is needed; the runas verb with shell execute
    ''' requests elevation and blocks until the script ends.
    ''' </summary>
    Private Shared Sub RunElevatedPowerShell(script As String, logPath As String, Optional sensitiveValue As String = Nothing)
        Dim encodedCommand As String = Convert.ToBase64String(Encoding.Unicode.GetBytes(script))
        Dim startInfo As New ProcessStartInfo() With {
            .FileName = "powershell.exe",
            .Arguments = $"-NoProfile -ExecutionPolicy Bypass -EncodedCommand {encodedCommand}",
            .Verb = "runas",
            .UseShellExecute = True,
            .WindowStyle = ProcessWindowStyle.Hidden
        }
        Using process As Process = Process.Start(startInfo)
            ' A Nothing process means no process was started, reported as missing administrator
            ' permission.
            If process Is Nothing Then
                Throw New HostingOperationException("Administrator icazəsi alınmadı.", logPath)
            End If
            process.WaitForExit()
            ' The exception carries both a short hint and the full detail with exit code, log path
            ' and redacted log tail.
            If process.ExitCode <> 0 Then
                Dim tail As String = ReadLogTail(logPath, sensitiveValue)
                Dim hint = BuildFailureHint(process.ExitCode, tail)
                Throw New HostingOperationException(
                    $"Token servisi əməliyyatı tamamlanmadı. {hint}",
                    logPath,
                    $"Exit code: {process.ExitCode}{Environment.NewLine}Log faylı: {logPath}{Environment.NewLine}{tail}")
            End If
        End Using
    End Sub

    Private Shared Function ReadLogTail(logPath As String, sensitiveValue As String) As String
        Try
            If Not File.Exists(logPath) Then
                Return "Log faylı yazılmadı."
            End If

            Dim lines As IEnumerable(Of String) = File.ReadAllLines(logPath).
                Reverse().
                Take(30).
                Reverse()
            Return RedactSensitiveValue(String.Join(Environment.NewLine, lines), sensitiveValue)
        Catch ex As Exception
            Return $"Log oxunmadı: {ex.Message}"
        End Try
    End Function

    ''' <summary>
    ''' Without a sensitive value the text passes through unchanged; otherwise each exact occurrence
    ''' is replaced with a fixed mask.
    ''' </summary>
    Private Shared Function RedactSensitiveValue(text As String, sensitiveValue As String) As String
        If String.IsNullOrWhiteSpace(sensitiveValue) Then
            Return text
        End If
        Return text.Replace(sensitiveValue, "***TOKEN***")
    End Function

    ''' <summary>
    ''' Checks run in order and the first match wins, so event log messages take priority over
    ''' "denied" and similar text; with no match a general hint is returned.
    ''' </summary>
    Private Shared Function BuildFailureHint(exitCode As Integer, logTail As String) As String
        If ContainsIgnoreCase(logTail, "event logger") OrElse ContainsIgnoreCase(logTail, "EventLog\Application") Then
            Return "Köhnə token servis log qeydi qalıb. Proqram bunu avtomatik təmizləməyə çalışdı; alınmasa administrator icazəsi və antivirus yoxlanmalıdır."
        End If
        If ContainsIgnoreCase(logTail, "log qeydi silinmədi") OrElse ContainsIgnoreCase(logTail, "log qeydi silinmedi") Then
            Return "Köhnə token servis log qeydi silinmədi. Proqramı administrator kimi açıb yenidən cəhd edin."
        End If
        If ContainsIgnoreCase(logTail, "already exists") OrElse ContainsIgnoreCase(logTail, "1073") Then
            Return "Köhnə token servisi tam silinməyib. 'Token servisləri' pəncərəsindən yoxlayın, lazımdırsa kompüteri restart edib yenidən cəhd edin."
        End If
        If ContainsIgnoreCase(logTail, "access is denied") OrElse ContainsIgnoreCase(logTail, "denied") Then
            Return "Administrator icazəsi verilməyib və ya antivirus servis yazılışına mane olur."
        End If
        If ContainsIgnoreCase(logTail, "invalid token") OrElse ContainsIgnoreCase(logTail, "failed to decode") OrElse ContainsIgnoreCase(logTail, "bad token") Then
            Return "Token kodu tam kopyalanmayıb, artıq istifadə olunub və ya yanlış tunel üçündür."
        End If
        Return "İnternet bağlantısı, servis icazəsi və ya mövcud token servisi yoxlanmalıdır."
    End Function

    ''' <summary>
    ''' Doubles embedded quotes for a PowerShell single-quoted literal, e.g. a'b becomes 'a''b';
    ''' Nothing becomes ''.
    ''' </summary>
    Private Shared Function PowerShellSingleQuote(value As String) As String
        Return "'" & If(value, "").Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Ensures directories exist and prunes old logs before naming the new file as
    ''' name-yyyyMMdd-HHmmss.log in local time.
    ''' </summary>
    Private Function CreateOperationLogPath(operationName As String) As String
        _paths.EnsureDirectories()
        LogRetentionPolicy.Cleanup(_paths.LogsDirectory)
        Return Path.Combine(_paths.LogsDirectory, $"{operationName}-{DateTimeOffset.Now:yyyyMMdd-HHmmss}.log")
    End Function

    ''' <summary>
    ''' A Nothing value is treated as empty, so it never matches the non-empty search texts used
    ''' here.
    ''' </summary>
    Private Shared Function ContainsIgnoreCase(value As String, text As String) As Boolean
        Return If(value, "").IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0
    End Function
End Class

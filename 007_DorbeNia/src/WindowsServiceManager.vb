Imports System.Diagnostics
Imports System.IO
Imports System.ServiceProcess
Imports System.Text
Imports Microsoft.Win32

Public NotInheritable Class WindowsServiceManager
    Private Const ServicesRegistryRoot = "SYSTEM\CurrentControlSet\Services\"

    Public Function IsInstalled() As Boolean
        Dim services = ServiceController.GetServices()
        Return services.Any(Function(service) String.Equals(service.ServiceName, HostingProductInfo.ServiceName, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>
    ''' Returns a ServiceControllerStatus name such as "Running" or "Stopped", or the literal "Not
    ''' installed"; Start and StopService compare against these exact strings.
    ''' </summary>
    Public Function GetStatus() As String
        Using controller = TryGetController()
            If controller Is Nothing Then
                Return "Not installed"
            End If

            Return controller.Status.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Throws before any elevation if the executable is missing, and skips elevation entirely when
    ''' the registered path and start type already match.
    ''' </summary>
    Public Sub InstallOrUpdate(serviceExecutablePath As String)
        If Not File.Exists(serviceExecutablePath) Then
            Throw New FileNotFoundException("Servis başlatma faylı tapılmadı.", serviceExecutablePath)
        End If

        If IsInstalled() AndAlso HasExpectedConfiguration(serviceExecutablePath) Then
            Return
        End If

        ' The path sits inside a PowerShell single-quoted string, so single quotes are doubled;
        ' the inner double quotes make sc.exe store C:\My App\svc.exe as "C:\My App\svc.exe", so
        ' the space survives.
        Dim safePath = serviceExecutablePath.Replace("'", "''")
        Dim binPathArgument = $"'""{safePath}""'"
        Dim safeDisplayName = "GalteLin Service".Replace("'", "''")
        Dim script As String

        ' An existing service is reconfigured with sc.exe config instead of being deleted and
        ' created again.
        If IsInstalled() Then
            script = String.Join(Environment.NewLine, New String() {
                $"sc.exe config {HostingProductInfo.ServiceName} binPath= {binPathArgument} start= auto",
                $"sc.exe description {HostingProductInfo.ServiceName} ""Runs local hosting for GalteLin.""",
                "exit $LASTEXITCODE"
            })
        Else
            script = String.Join(Environment.NewLine, New String() {
                $"sc.exe create {HostingProductInfo.ServiceName} binPath= {binPathArgument} start= auto DisplayName= '{safeDisplayName}'",
                $"sc.exe description {HostingProductInfo.ServiceName} ""Runs local hosting for GalteLin.""",
                "exit $LASTEXITCODE"
            })
        End If

        RunElevatedPowerShell(script)
    End Sub

    ''' <summary>
    ''' Tries ServiceController first and falls back to an elevated sc.exe script only when that
    ''' direct attempt fails or finds no service.
    ''' </summary>
    Public Sub Start()
        If GetStatus().Equals("Running", StringComparison.OrdinalIgnoreCase) Then
            Return
        End If

        If TryChangeStatusDirectly(True) Then
            Return
        End If

        ' The script accepts exit code 1056 alongside 0, then polls once a second for up to 30
        ' seconds and exits 1 if the service never reports Running.
        Dim script = String.Join(Environment.NewLine, New String() {
            $"sc.exe start {HostingProductInfo.ServiceName}",
            "if ($LASTEXITCODE -ne 0 -and $LASTEXITCODE -ne 1056) { exit $LASTEXITCODE }",
            "$deadline = (Get-Date).AddSeconds(30)",
            "while ((Get-Date) -lt $deadline) {",
            $"    $service = Get-Service -Name {HostingProductInfo.ServiceName} -ErrorAction SilentlyContinue",
            "    if ($service -and $service.Status -eq 'Running') { exit 0 }",
            "    Start-Sleep -Seconds 1",
            "}",
            "exit 1"
        })

        RunElevatedPowerShell(script)
    End Sub

    Public Sub [Stop]()
        StopService(False)
    End Sub

    ''' <summary>
    ''' The order matters: the service is stopped, and killed if hung, before leftover processes run
    ''' from the runtime folder are ended, so files there can be replaced.
    ''' </summary>
    Public Sub StopForDeployment(runtimeDirectory As String)
        StopService(True)
        TerminateProcessesUnderDirectory(runtimeDirectory)
    End Sub

    Private Shared Sub TerminateProcessesUnderDirectory(runtimeDirectory As String)
        If String.IsNullOrWhiteSpace(runtimeDirectory) Then
            Throw New ArgumentException("Hosting Runtime qovluğu göstərilməyib.", NameOf(runtimeDirectory))
        End If

        ' The trailing separator keeps the prefix test to the folder itself: C:\Runtime becomes
        ' C:\Runtime\, so C:\Runtime2\app.exe is left running.
        Dim runtimePath = Path.GetFullPath(runtimeDirectory).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim safeRuntimePath = runtimePath.Replace("'", "''")
        ' The script skips its own process and wraps results in @() so Count works for zero or one
        ' match; it then rechecks every 300 ms for up to 15 seconds and exits 1 if anything
        ' survives.
        Dim script = String.Join(Environment.NewLine, New String() {
            "$ErrorActionPreference = 'Stop'",
            $"$runtime = '{safeRuntimePath}'",
            "function Get-HostingRuntimeProcesses {",
            "    @(Get-CimInstance Win32_Process -ErrorAction SilentlyContinue | Where-Object {",
            "        $_.ProcessId -ne $PID -and",
            "        -not [string]::IsNullOrWhiteSpace($_.ExecutablePath) -and",
            "        $_.ExecutablePath.StartsWith($runtime, [System.StringComparison]::OrdinalIgnoreCase)",
            "    })",
            "}",
            "$running = Get-HostingRuntimeProcesses",
            "foreach ($item in $running) {",
            "    Stop-Process -Id $item.ProcessId -Force -ErrorAction SilentlyContinue",
            "}",
            "$deadline = (Get-Date).AddSeconds(15)",
            "do {",
            "    $running = Get-HostingRuntimeProcesses",
            "    if ($running.Count -eq 0) { exit 0 }",
            "    Start-Sleep -Milliseconds 300",
            "} while ((Get-Date) -lt $deadline)",
            "exit 1"
        })

        ElevatedPowerShellRunner.Run(script, "Hosting Runtime qovluğunu kilidləyən köhnə proseslər dayandırıla bilmədi.")
    End Sub

    ''' <summary>
    ''' forceIfHung adds a last step: after the normal 30-second wait, the service's host process is
    ''' killed and the script waits 10 more seconds for Stopped.
    ''' </summary>
    Private Sub StopService(forceIfHung As Boolean)
        Dim status = GetStatus()
        If status.Equals("Stopped", StringComparison.OrdinalIgnoreCase) OrElse
            status.Equals("Not installed", StringComparison.OrdinalIgnoreCase) Then
            Return
        End If

        If TryChangeStatusDirectly(False) Then
            Return
        End If

        Dim serviceName = HostingProductInfo.ServiceName
        Dim scriptBuilder As New StringBuilder()
        scriptBuilder.AppendLine($"$service = Get-Service -Name {serviceName} -ErrorAction SilentlyContinue")
        ' The status is read again inside the script, so a service that stopped in the meantime
        ' exits 0 without any sc.exe stop.
        scriptBuilder.AppendLine("if (!$service -or $service.Status -eq 'Stopped') { exit 0 }")
        scriptBuilder.AppendLine("if ($service.Status -ne 'StopPending') {")
        scriptBuilder.AppendLine($"    sc.exe stop {serviceName}")
        ' A service already in StopPending gets no second stop request and only the wait runs;
        ' sc.exe stop exit codes 1061 and 1062 are tolerated like 0.
        scriptBuilder.AppendLine("    if ($LASTEXITCODE -ne 0 -and $LASTEXITCODE -ne 1061 -and $LASTEXITCODE -ne 1062) { exit $LASTEXITCODE }")
        scriptBuilder.AppendLine("}")
        scriptBuilder.AppendLine("$deadline = (Get-Date).AddSeconds(30)")
        scriptBuilder.AppendLine("while ((Get-Date) -lt $deadline) {")
        scriptBuilder.AppendLine($"    $service = Get-Service -Name {serviceName} -ErrorAction SilentlyContinue")
        scriptBuilder.AppendLine("    if (!$service -or $service.Status -eq 'Stopped') { exit 0 }")
        scriptBuilder.AppendLine("    Start-Sleep -Milliseconds 500")
        scriptBuilder.AppendLine("}")
        If forceIfHung Then
            ' The -gt 0 guard skips the kill when Win32_Service reports no process id, leaving
            ' only the wait.
            scriptBuilder.AppendLine($"$serviceInfo = Get-CimInstance Win32_Service -Filter ""Name='{serviceName}'"" -ErrorAction SilentlyContinue")
            scriptBuilder.AppendLine("if ($serviceInfo -and $serviceInfo.ProcessId -gt 0) {")
            scriptBuilder.AppendLine("    Stop-Process -Id $serviceInfo.ProcessId -Force -ErrorAction SilentlyContinue")
            scriptBuilder.AppendLine("}")
            scriptBuilder.AppendLine("$deadline = (Get-Date).AddSeconds(10)")
            scriptBuilder.AppendLine("while ((Get-Date) -lt $deadline) {")
            scriptBuilder.AppendLine($"    $service = Get-Service -Name {serviceName} -ErrorAction SilentlyContinue")
            scriptBuilder.AppendLine("    if (!$service -or $service.Status -eq 'Stopped') { exit 0 }")
            scriptBuilder.AppendLine("    Start-Sleep -Milliseconds 500")
            scriptBuilder.AppendLine("}")
        End If
        ' Reached only when every wait above timed out, which turns a hang into a failure for the
        ' caller.
        scriptBuilder.AppendLine("exit 1")

        RunElevatedPowerShell(scriptBuilder.ToString())
    End Sub

    ''' <summary>
    ''' Needs an installed service; StopService(True) lets a hung instance be killed before Start
    ''' runs.
    ''' </summary>
    Public Sub Restart()
        If Not IsInstalled() Then
            Throw New InvalidOperationException("Hosting servisi tapılmadı.")
        End If

        StopService(True)
        Start()
    End Sub

    ''' <summary>
    ''' StopForDeployment runs first, so the runtime folder is freed even when no service is
    ''' installed and the method returns early.
    ''' </summary>
    Public Sub RemoveForCleanRepair(runtimeDirectory As String)
        StopForDeployment(runtimeDirectory)

        If Not IsInstalled() Then
            Return
        End If

        Dim serviceName = HostingProductInfo.ServiceName
        ' sc.exe delete can leave the service registered until open handles close, so the script
        ' polls Get-Service for up to 30 seconds; if the service remains, it exits with delete's
        ' nonzero code, or 42 when delete reported 0.
        Dim script = String.Join(Environment.NewLine, New String() {
            "$ErrorActionPreference = 'Stop'",
            $"$serviceName = '{serviceName}'",
            "$service = Get-Service -Name $serviceName -ErrorAction SilentlyContinue",
            "if ($service -and $service.Status -ne 'Stopped') { Stop-Service -Name $serviceName -Force -ErrorAction SilentlyContinue }",
            "& sc.exe delete $serviceName | Out-Null",
            "$deleteExit = $LASTEXITCODE",
            "$deadline = (Get-Date).AddSeconds(30)",
            "do {",
            "    $service = Get-Service -Name $serviceName -ErrorAction SilentlyContinue",
            "    if ($null -eq $service) { exit 0 }",
            "    Start-Sleep -Milliseconds 500",
            "} while ((Get-Date) -lt $deadline)",
            "if ($deleteExit -ne 0) { exit $deleteExit }",
            "exit 42"
        })

        RunElevatedPowerShell(script)
    End Sub

    ''' <summary>
    ''' Errors while listing services are swallowed into Nothing, which callers read as not
    ''' installed; the caller owns and disposes the returned controller.
    ''' </summary>
    Private Shared Function TryGetController() As ServiceController
        Try
            Dim services = ServiceController.GetServices()
            Return services.FirstOrDefault(Function(service) String.Equals(service.ServiceName, HostingProductInfo.ServiceName, StringComparison.OrdinalIgnoreCase))
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns True once the target state is reached within 30 seconds and False on any exception,
    ''' such as the WaitForStatus timeout or denied access, which sends callers to the elevated
    ''' script.
    ''' </summary>
    Private Shared Function TryChangeStatusDirectly(startService As Boolean) As Boolean
        Try
            Using controller = TryGetController()
                If controller Is Nothing Then
                    ' A missing service fails a start request but satisfies a stop request.
                    Return Not startService
                End If

                controller.Refresh()

                If startService Then
                    If controller.Status = ServiceControllerStatus.Running Then
                        Return True
                    End If

                    controller.Start()
                    controller.WaitForStatus(ServiceControllerStatus.Running, TimeSpan.FromSeconds(30))
                Else
                    If controller.Status = ServiceControllerStatus.Stopped Then
                        Return True
                    End If

                    controller.Stop()
                    controller.WaitForStatus(ServiceControllerStatus.Stopped, TimeSpan.FromSeconds(30))
                End If

                Return True
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Compares the registry ImagePath and Start values with what InstallOrUpdate writes; a missing
    ''' key or any read error returns False and forces the elevated path.
    ''' </summary>
    Private Shared Function HasExpectedConfiguration(serviceExecutablePath As String) As Boolean
        Try
            Using key = Registry.LocalMachine.OpenSubKey(ServicesRegistryRoot & HostingProductInfo.ServiceName, False)
                If key Is Nothing Then
                    Return False
                End If

                Dim imagePath = TryCast(key.GetValue("ImagePath"), String)
                Dim startValue = Convert.ToInt32(key.GetValue("Start", -1))
                ' Start must equal 2; a missing value reads as -1 and fails the check, as an empty
                ' ImagePath does.
                If String.IsNullOrWhiteSpace(imagePath) OrElse startValue <> 2 Then
                    Return False
                End If

                Dim currentExecutablePath = ExtractServiceExecutable(imagePath)
                ' Both paths are made absolute and compared without case, so C:\App\svc.exe and
                ' c:\app\SVC.EXE match.
                Return String.Equals(Path.GetFullPath(currentExecutablePath), Path.GetFullPath(serviceExecutablePath), StringComparison.OrdinalIgnoreCase)
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' From "C:\My App\svc.exe" --service the quote branch returns C:\My App\svc.exe; from the
    ''' unquoted C:\App\svc.exe -run the text is cut right after .exe.
    ''' </summary>
    Private Shared Function ExtractServiceExecutable(imagePath As String) As String
        ' Variables such as %SystemRoot% are expanded first, so the result compares as a real
        ' path.
        Dim normalizedPath = Environment.ExpandEnvironmentVariables(If(imagePath, "")).Trim()
        If normalizedPath.StartsWith("\??\", StringComparison.Ordinal) Then
            normalizedPath = normalizedPath.Substring(4)
        End If

        If normalizedPath.StartsWith("""", StringComparison.Ordinal) Then
            Dim quoteEnd = normalizedPath.IndexOf(""""c, 1)
            ' quoteEnd must be past index 1, so an empty "" pair or an unmatched opening quote
            ' falls through to the .exe search.
            If quoteEnd > 1 Then
                Return normalizedPath.Substring(1, quoteEnd - 1)
            End If
        End If

        Dim exeIndex = normalizedPath.IndexOf(".exe", StringComparison.OrdinalIgnoreCase)
        If exeIndex >= 0 Then
            Return normalizedPath.Substring(0, exeIndex + 4).Trim(""""c)
        End If

        Return normalizedPath.Trim(""""c)
    End Function

    ''' <summary>
    ''' Every service script shares this one failure message.
    ''' </summary>
    Private Shared Sub RunElevatedPowerShell(script As String)
        ElevatedPowerShellRunner.Run(script, "Servis əməliyyatı tamamlanmadı.")
    End Sub
End Class

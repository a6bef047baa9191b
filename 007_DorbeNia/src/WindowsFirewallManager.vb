Imports System.Diagnostics
Imports System.ServiceProcess
Imports System.Text
Imports Microsoft.Win32

Public NotInheritable Class WindowsFirewallManager
    Public Sub EnsureInboundPortOpen(port As Integer)
        ' The rule name includes the port, so each port gets its own rule, and the script reuses a
        ' rule that already exists instead of adding a duplicate.
        Dim ruleName = $"GalteLin Port {port}"
        ' Single quotes are doubled so the name stays intact inside the PowerShell single-quoted
        ' literal the script assigns it to.
        Dim safeRuleName = ruleName.Replace("'", "''")
        Dim script = String.Join(Environment.NewLine, New String() {
            $"$ruleName = '{safeRuleName}'",
            "$existing = Get-NetFirewallRule -DisplayName $ruleName -ErrorAction SilentlyContinue",
            "if ($null -eq $existing) {",
            $"    try {{ New-NetFirewallRule -DisplayName $ruleName -Direction Inbound -Action Allow -Protocol TCP -LocalPort {port} -ErrorAction Stop | Out-Null }} catch {{ exit 1 }}",
            "}",
            "exit 0"
        })

        RunElevatedPowerShell(script)
    End Sub

    Private Shared Sub RunElevatedPowerShell(script As String)
        ' -EncodedCommand expects Base64 of UTF-16LE text, which Encoding.Unicode produces, so the
        ' multi-line script never needs quoting on the command line.
        Dim encodedCommand = Convert.ToBase64String(Encoding.Unicode.GetBytes(script))
        ' The runas verb asks for elevation and needs UseShellExecute True, which also rules out
        ' redirecting output, so success is judged from the exit code alone.
        Dim startInfo As New ProcessStartInfo With {
            .FileName = "powershell.exe",
            .Arguments = $"-NoProfile -ExecutionPolicy Bypass -EncodedCommand {encodedCommand}",
            .Verb = "runas",
            .UseShellExecute = True,
            .WindowStyle = ProcessWindowStyle.Hidden
        }

        Using powerShellProcess = Process.Start(startInfo)
            If powerShellProcess Is Nothing Then
                Throw New InvalidOperationException("Administrator icazəsi alınmadı.")
            End If

            ' Blocks until the elevated script finishes; any nonzero exit, including the script's
            ' own exit values, becomes an exception.
            powerShellProcess.WaitForExit()
            If powerShellProcess.ExitCode <> 0 Then
                Throw New InvalidOperationException($"Firewall qaydası yazılmadı. Exit code: {powerShellProcess.ExitCode}")
            End If
        End Using
    End Sub
End Class

Imports System.IO
Imports System.Linq
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json

''' <summary>
''' Verified, rollback-safe staging-to-runtime commit for Hosting updates.
''' </summary>
Public NotInheritable Class HostingRuntimeDeploymentService
    ''' <summary>
    ''' Any file whose name starts with this prefix and ends with JsonExtension counts as a
    ''' site-local settings file, at any depth. The match is on the file name only, so
    ''' "appsettings.Production.json" and "config\appsettings.json" both match. Such files are
    ''' skipped when copying from the package and are carried over from the current runtime instead.
    ''' </summary>
    Private Const SettingsFilePrefix As String = "appsettings"
    Private Const JsonExtension As String = ".json"
    ''' <summary>
    ''' The journal is stored in StagingDirectory. While the file exists, LoadDeploymentJournal and
    ''' the recovery paths treat the last deployment as unfinished.
    ''' </summary>
    Private Const DeploymentJournalFileName As String = "runtime-deployment.json"
    ''' <summary>
    ''' These are attempt counts for ExecuteIoWithRetry. General IO makes six tries at a 250 ms
    ''' base, waiting 250, 500, 750, 1000 and 1250 ms between them (3.75 s in all). Directory moves
    ''' make twelve tries at a 400 ms base, each wait capped at 2000 ms, so they wait about 18 s in
    ''' all.
    ''' </summary>
    Private Const IoRetryAttempts As Integer = 6
    Private Const DirectorySwitchRetryAttempts As Integer = 12
    Private ReadOnly _paths As HostingPaths
    ''' <summary>
    ''' UTF-8 without a byte-order mark, used for the journal JSON and the move probe file.
    ''' </summary>
    Private Shared ReadOnly DeploymentEncoding As Encoding = New UTF8Encoding(False)

    ''' <summary>
    ''' Persisted state of one deployment transaction, serialized with Json.NET. In memory the
    ''' status goes Staging, Prepared, RuntimeBackedUp, PendingValidation. The first save happens at
    ''' Prepared, so "Staging" never reaches disk. "RecoveryFallback" only appears in journals built
    ''' in memory by FindPendingBackupJournal.
    ''' </summary>
    Private NotInheritable Class RuntimeDeploymentJournal
        Public Property TransactionId As String = ""
        Public Property StagedRuntimeDirectory As String = ""
        Public Property BackupRuntimeDirectory As String = ""
        Public Property Status As String = ""
        Public Property StartedAt As DateTimeOffset
    End Class


    Public Sub New(paths As HostingPaths)
        _paths = paths
    End Sub

    ''' <summary>
    ''' Checks the package layout under baseDirectory before touching the runtime, and rolls back
    ''' any earlier interrupted deployment. It then stages service and API into a fresh
    ''' "deploy-&lt;id&gt;" folder, verifies the copies by hash and swaps the staged folder into
    ''' RuntimeDirectory. On success the journal stays at PendingValidation and the backup is kept.
    ''' ConfirmCurrentPackage or RestorePreviousPackage later settles the outcome.
    ''' </summary>
    Public Function DeployLatestPackage(
            baseDirectory As String,
            Optional cancellationToken As System.Threading.CancellationToken = Nothing) As HostingDeploymentResult
        cancellationToken.ThrowIfCancellationRequested()
        Dim sourceApiDirectory = HostingPackageLocator.ResolveHostedApi(baseDirectory)
        If Not Directory.Exists(sourceApiDirectory) Then Throw New DirectoryNotFoundException("HostedApi package folder was not found.")

        Dim sourceEntryFile = HostingPackageLocator.ResolveEntryFile(sourceApiDirectory)
        If String.IsNullOrWhiteSpace(sourceEntryFile) Then Throw New FileNotFoundException("HostedApi start file was not found.", sourceApiDirectory)

        Dim sourceServiceDirectory = HostingPackageLocator.ResolveServiceDirectory(baseDirectory)
        Dim sourceServiceExecutable = Path.Combine(sourceServiceDirectory, "GalteLin.Service.exe")
        If Not File.Exists(sourceServiceExecutable) Then Throw New FileNotFoundException("Hosting service executable was not found.", sourceServiceExecutable)

        EnsureRuntimeAccess()
        cancellationToken.ThrowIfCancellationRequested()
        ' Must run before a new transaction starts. Otherwise the new journal would overwrite a
        ' leftover one, and the earlier run's backup would no longer be referenced by any journal
        ' file.
        RecoverInterruptedDeploymentCore()
        ' Takes the first 16 hex digits of a GUID in "N" format (32 digits, no hyphens). They name
        ' both "deploy-<id>" and "pending-<id>", so FindPendingBackupJournal can rebuild a journal
        ' from the backup folder name alone.
        Dim transactionId = Guid.NewGuid().ToString("N").Substring(0, 16)
        Dim stagingRoot = Path.Combine(_paths.StagingDirectory, "deploy-" & transactionId)
        Dim stagedRuntime = Path.Combine(stagingRoot, "Runtime")
        Dim stagedService = Path.Combine(stagedRuntime, "Service")
        Dim stagedApi = Path.Combine(stagedRuntime, "HostedApi")
        Dim backupRuntime = Path.Combine(_paths.BackupDirectory, "pending-" & transactionId)
        ' BackupRuntimeDirectory is only a planned path here. It exists on disk only after
        ' CommitStagedRuntime moves the current runtime into it.
        Dim journal As New RuntimeDeploymentJournal With {
            .TransactionId = transactionId,
            .StagedRuntimeDirectory = stagedRuntime,
            .BackupRuntimeDirectory = backupRuntime,
            .Status = "Staging",
            .StartedAt = DateTimeOffset.Now
        }
        Try
            cancellationToken.ThrowIfCancellationRequested()
            CopyDirectory(sourceServiceDirectory, stagedService, Nothing, cancellationToken)
            ' The package's own settings files are skipped entirely. The next step copies in the
            ' current runtime's settings, so on a first install with no runtime, no settings file
            ' comes from the package at this point.
            CopyDirectory(sourceApiDirectory, stagedApi, AddressOf ShouldPreserveApiConfig, cancellationToken)
            CopyPreservedApiConfig(_paths.RuntimeHostedApiDirectory, stagedApi, cancellationToken)
            HostingApiSettingsSyncService.EnsureSettingsFile(stagedApi)
            ' Runs after the settings files were layered in. It ignores settings names, so the
            ' preserved runtime config cannot fail the hash comparison against the package.
            ValidateStagedPackage(sourceEntryFile, sourceServiceExecutable, stagedApi, stagedService)
            cancellationToken.ThrowIfCancellationRequested()
            journal.Status = "Prepared"
            ' The journal is written before any runtime folder is moved. A crash from here on
            ' leaves a record that RecoverInterruptedDeploymentCore can act on.
            SaveDeploymentJournal(journal)
            CommitStagedRuntime(journal)
        Catch
            Try
                If Directory.Exists(journal.BackupRuntimeDirectory) Then RestoreBackupDirectory(journal.BackupRuntimeDirectory)
            Catch
            End Try
            ' The journal and staging folder are removed whether or not the restore above
            ' succeeded.
            TryDeleteDeploymentJournal()
            DeleteDirectoryIfExists(stagingRoot)
            Throw
        End Try

        ' Only the staging root is removed on success. The backup and the PendingValidation
        ' journal remain for a later confirm or restore.
        DeleteDirectoryIfExists(stagingRoot)
        ' First tries the source entry file's name inside the new runtime, then falls back to the
        ' locator's own search of the runtime API folder.
        Dim runtimeEntryFile = Path.Combine(_paths.RuntimeHostedApiDirectory, Path.GetFileName(sourceEntryFile))
        If Not File.Exists(runtimeEntryFile) Then runtimeEntryFile = HostingPackageLocator.ResolveEntryFile(_paths.RuntimeHostedApiDirectory)
        ' This exception is raised after the commit, so the new runtime stays in place with the
        ' journal still at PendingValidation.
        If String.IsNullOrWhiteSpace(runtimeEntryFile) OrElse Not File.Exists(runtimeEntryFile) Then Throw New FileNotFoundException("Runtime HostedApi start file was not prepared.", runtimeEntryFile)

        Return New HostingDeploymentResult With {
            .SourceHostedApiDirectory = sourceApiDirectory,
            .SourceServiceDirectory = sourceServiceDirectory,
            .RuntimeHostedApiDirectory = _paths.RuntimeHostedApiDirectory,
            .RuntimeServiceExecutable = _paths.RuntimeServiceExecutable,
            .RuntimeEntryFile = runtimeEntryFile
        }
    End Function

    ''' <summary>
    ''' Rolls the runtime back to the previous package. It prefers the journal's backup folder; that
    ''' journal may be a RecoveryFallback one built from a "pending-*" folder. Otherwise it uses
    ''' BackupDirectory\current. After the restore it deletes the journal and the transaction's
    ''' staging folder.
    ''' </summary>
    Public Sub RestorePreviousPackage()
        Dim journal As RuntimeDeploymentJournal = LoadDeploymentJournal()
        Dim backupRuntime = If(journal Is Nothing, "", journal.BackupRuntimeDirectory)
        ' Example: if there is no journal, or its backup was already moved back by an earlier
        ' restore, the path becomes "<BackupDirectory>\current".
        If String.IsNullOrWhiteSpace(backupRuntime) OrElse Not Directory.Exists(backupRuntime) Then
            backupRuntime = Path.Combine(_paths.BackupDirectory, "current")
        End If
        If Not Directory.Exists(backupRuntime) Then Throw New DirectoryNotFoundException("Previous hosting runtime backup was not found.")

        ' The backup is located before access is ensured, so a missing backup fails before any
        ' elevated script runs.
        EnsureRuntimeAccess()
        RestoreBackupDirectory(backupRuntime)
        TryDeleteDeploymentJournal()
        ' A RecoveryFallback journal has an empty StagedRuntimeDirectory, so nothing is deleted
        ' here in that case.
        CleanupTransactionDirectories(journal)
    End Sub

    ''' <summary>
    ''' Accepts the deployed runtime. The journal is deleted first, so the deployment stops counting
    ''' as recoverable even if removing the backup fails. Cleanup errors are only traced, never
    ''' thrown.
    ''' </summary>
    Public Sub ConfirmCurrentPackage()
        Dim journal As RuntimeDeploymentJournal = LoadDeploymentJournal()
        If journal Is Nothing Then Return
        TryDeleteDeploymentJournal()
        Try
            DeleteDirectoryIfExists(journal.BackupRuntimeDirectory)
            CleanupTransactionDirectories(journal)
        Catch ex As Exception
            Trace.WriteLine("Committed hosting deployment cleanup was deferred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' LoadDeploymentJournal can quarantine a corrupt journal as a side effect. When no journal
    ''' file exists and the runtime lacks an entry file, a leftover "pending-*" backup also yields
    ''' True.
    ''' </summary>
    Public Function HasRecoverableDeployment() As Boolean
        Try
            Return LoadDeploymentJournal() IsNot Nothing
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Public entry that ensures access first. DeployLatestPackage calls the core directly because
    ''' it has already done so.
    ''' </summary>
    Public Sub RecoverInterruptedDeployment()
        EnsureRuntimeAccess()
        RecoverInterruptedDeploymentCore()
    End Sub

    ''' <summary>
    ''' Runs only when ProgramDataDirectory resolves to the fixed folder under
    ''' CommonApplicationData. Both paths are made full, trailing separators are trimmed, and they
    ''' are compared ignoring case, so "C:\ProgramData\X\" equals "c:\programdata\x".
    ''' </summary>
    Public Sub DeleteInstallationRootForCleanRepair()
        Dim expectedRoot = Path.GetFullPath(Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData),
            "GalteLin")).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        Dim actualRoot = Path.GetFullPath(_paths.ProgramDataDirectory).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        If Not String.Equals(actualRoot, expectedRoot, StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("Təhlükəsizlik səbəbindən yalnız standart SelviRo hosting qovluğu təmizlənə bilər.")
        End If
        ' An absent root needs no elevated script.
        If Not Directory.Exists(actualRoot) Then Return

        ' The log goes to the temp folder because the root itself is being deleted. The file name
        ' carries a timestamp to the second.
        Dim logPath = Path.Combine(Path.GetTempPath(), $"SelviRo-hosting-clean-repair-{DateTimeOffset.Now:yyyyMMdd-HHmmss}.log")
        ' The elevated script repeats the root check and exits with 40 on a mismatch. It clears
        ' attributes on every item, then retries Remove-Item every 750 ms for up to 45 s. If the
        ' folder is still there, it takes ownership, grants a fixed SID full control and deletes
        ' once more, exiting with 41 if the folder remains. Paths go in through
        ' PowerShellSingleQuote so a quote inside a path cannot end the literal.
        Dim script = String.Join(Environment.NewLine, {
            "$ErrorActionPreference = 'Stop'",
            $"$root = {PowerShellSingleQuote(actualRoot)}",
            $"$expected = {PowerShellSingleQuote(expectedRoot)}",
            $"$log = {PowerShellSingleQuote(logPath)}",
            "function Write-RepairLog([string]$message) { Add-Content -LiteralPath $log -Value ((Get-Date -Format 'yyyy-MM-dd HH:mm:ss') + ' ' + $message) -Encoding UTF8 }",
            "$resolvedRoot = [System.IO.Path]::GetFullPath($root).TrimEnd([System.IO.Path]::DirectorySeparatorChar, [System.IO.Path]::AltDirectorySeparatorChar)",
            "$resolvedExpected = [System.IO.Path]::GetFullPath($expected).TrimEnd([System.IO.Path]::DirectorySeparatorChar, [System.IO.Path]::AltDirectorySeparatorChar)",
            "if (-not [string]::Equals($resolvedRoot, $resolvedExpected, [System.StringComparison]::OrdinalIgnoreCase)) { Write-RepairLog 'Təhlükəsizlik yoxlaması uğursuz oldu.'; exit 40 }",
            "Write-RepairLog ('Hosting qovluğu təmizlənir: ' + $resolvedRoot)",
            "if (Test-Path -LiteralPath $resolvedRoot) {",
            "    Get-ChildItem -LiteralPath $resolvedRoot -Recurse -Force -ErrorAction SilentlyContinue | ForEach-Object { try { $_.Attributes = 'Normal' } catch {} }",
            "    $deadline = (Get-Date).AddSeconds(45)",
            "    do {",
            "        try { Remove-Item -LiteralPath $resolvedRoot -Recurse -Force -ErrorAction Stop } catch { Write-RepairLog ('Silmə yenidən sınanacaq: ' + $_.Exception.Message) }",
            "        if (-not (Test-Path -LiteralPath $resolvedRoot)) { break }",
            "        Start-Sleep -Milliseconds 750",
            "    } while ((Get-Date) -lt $deadline)",
            "}",
            "if (Test-Path -LiteralPath $resolvedRoot) {",
            "    Write-RepairLog 'Normal silmə alınmadı; qovluq icazələri bərpa edilir.'",
            "    & takeown.exe /F $resolvedRoot /R /D Y | Out-Null",
            "    & icacls.exe $resolvedRoot /grant '*S-1-5-32-544:(OI)(CI)F' /T /C /Q | Out-Null",
            "    Remove-Item -LiteralPath $resolvedRoot -Recurse -Force -ErrorAction SilentlyContinue",
            "}",
            "if (Test-Path -LiteralPath $resolvedRoot) { Write-RepairLog 'Hosting qovluğu tam silinmədi.'; exit 41 }",
            "Write-RepairLog 'Hosting qovluğu tam silindi.'",
            "exit 0"
        })
        ' Runner failures are rewrapped with the log path and the full exception text, so the
        ' caller can point to the script's log.
        Try
            ElevatedPowerShellRunner.Run(script, "Köhnə hosting qovluğu tam təmizlənə bilmədi.")
        Catch ex As Exception
            Throw New HostingOperationException("Köhnə hosting qovluğu tam təmizlənə bilmədi.", logPath, ex.ToString())
        End Try
        ' A successful script run is not trusted alone; the folder's absence is checked again from
        ' this process.
        If Directory.Exists(actualRoot) Then
            Throw New HostingOperationException("Köhnə hosting qovluğu tam təmizlənmədi.", logPath)
        End If
    End Sub

    ''' <summary>
    ''' If the backup exists, the runtime had been moved aside, so it is put back whatever the
    ''' status. With no backup but status PendingValidation, no runtime existed before the commit,
    ''' so deleting the new runtime returns to that empty state. The journal is deleted last, so if
    ''' cleanup throws, the journal stays and recovery can run again.
    ''' </summary>
    Private Sub RecoverInterruptedDeploymentCore()
        Dim journal As RuntimeDeploymentJournal = LoadDeploymentJournal()
        If journal Is Nothing Then Return

        If Directory.Exists(journal.BackupRuntimeDirectory) Then
            RestoreBackupDirectory(journal.BackupRuntimeDirectory)
        ElseIf String.Equals(journal.Status, "PendingValidation", StringComparison.OrdinalIgnoreCase) Then
            If Directory.Exists(_paths.RuntimeDirectory) Then DeleteDirectoryIfExists(_paths.RuntimeDirectory)
        End If
        CleanupTransactionDirectories(journal)
        TryDeleteDeploymentJournal()
    End Sub

    ''' <summary>
    ''' First tries without elevation. Only UnauthorizedAccessException and IOException are
    ''' swallowed, falling through to the elevated ACL script; other exceptions propagate. After
    ''' elevation the folders are recreated and probed again, and it throws if access is still
    ''' missing.
    ''' </summary>
    Public Sub EnsureRuntimeAccess()
        Try
            _paths.EnsureDirectories()
            If HasRequiredRuntimeAccess() Then Return
        Catch ex As UnauthorizedAccessException
        Catch ex As IOException
        End Try

        EnsureRuntimeAccessElevated()
        _paths.EnsureDirectories()
        If Not HasRequiredRuntimeAccess() Then
            Throw New UnauthorizedAccessException("Hosting qovluğunun yenilənməsi üçün tələb olunan yazma və qovluq dəyişdirmə icazələri verilə bilmədi.")
        End If
    End Sub

    ''' <summary>
    ''' Write probes cover the root, runtime, service and API folders. A rename probe in
    ''' ProgramDataDirectory is added because commit and restore depend on Directory.Move, which
    ''' write access alone does not prove.
    ''' </summary>
    Private Function HasRequiredRuntimeAccess() As Boolean
        Return CanWriteTo(_paths.ProgramDataDirectory) AndAlso
            CanWriteTo(_paths.RuntimeDirectory) AndAlso
            CanWriteTo(_paths.RuntimeServiceDirectory) AndAlso
            CanWriteTo(_paths.RuntimeHostedApiDirectory) AndAlso
            CanSwitchChildDirectory(_paths.ProgramDataDirectory)
    End Function

    ''' <summary>
    ''' Creates every hosting folder, then recursively sets the owner, resets ACLs, re-enables
    ''' inheritance and grants fixed SIDs. /grant:r replaces existing grants for those SIDs instead
    ''' of adding to them. Each icacls exit code is checked and returned, so the first failing step
    ''' ends the script. /C lets a single step continue past per-file errors.
    ''' </summary>
    Private Sub EnsureRuntimeAccessElevated()
        Dim script = String.Join(Environment.NewLine, {
            "$ErrorActionPreference = 'Stop'",
            $"$root = {PowerShellSingleQuote(_paths.ProgramDataDirectory)}",
            "$dirs = @(",
            $"  {PowerShellSingleQuote(_paths.ProgramDataDirectory)},",
            $"  {PowerShellSingleQuote(_paths.LogsDirectory)},",
            $"  {PowerShellSingleQuote(_paths.TunnelAgentDirectory)},",
            $"  {PowerShellSingleQuote(_paths.RuntimeDirectory)},",
            $"  {PowerShellSingleQuote(_paths.RuntimeServiceDirectory)},",
            $"  {PowerShellSingleQuote(_paths.RuntimeHostedApiDirectory)},",
            $"  {PowerShellSingleQuote(_paths.BackupDirectory)},",
            $"  {PowerShellSingleQuote(_paths.StagingDirectory)}",
            ")",
            "foreach ($dir in $dirs) { New-Item -ItemType Directory -Force -Path $dir | Out-Null }",
            "& icacls $root /setowner '*S-1-5-32-544' /T /C /Q | Out-Null",
            "if ($LASTEXITCODE -ne 0) { exit $LASTEXITCODE }",
            "& icacls $root /reset /T /C /Q | Out-Null",
            "if ($LASTEXITCODE -ne 0) { exit $LASTEXITCODE }",
            "& icacls $root /inheritance:e /T /C | Out-Null",
            "if ($LASTEXITCODE -ne 0) { exit $LASTEXITCODE }",
            "& icacls $root /grant:r '*S-1-5-18:(OI)(CI)F' '*S-1-5-32-544:(OI)(CI)F' '*S-1-5-32-545:(OI)(CI)M' /T /C /Q | Out-Null",
            "if ($LASTEXITCODE -ne 0) { exit $LASTEXITCODE }",
            "exit 0"
        })
        ElevatedPowerShellRunner.Run(script, "ProgramData hosting folder could not be prepared.")
    End Sub

    ''' <summary>
    ''' Uses a random probe name so concurrent checks do not collide. Any exception, including one
    ''' from CreateDirectory, reports False.
    ''' </summary>
    Private Shared Function CanWriteTo(directoryPath As String) As Boolean
        Try
            Directory.CreateDirectory(directoryPath)
            Dim probePath = Path.Combine(directoryPath, $".write-test-{Guid.NewGuid():N}.tmp")
            File.WriteAllText(probePath, "ok", Encoding.UTF8)
            File.Delete(probePath)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Performs a real create, write, rename and delete inside the parent. The Finally removes
    ''' whichever probe folder survived and swallows its own errors, so the probe never throws.
    ''' </summary>
    Private Shared Function CanSwitchChildDirectory(parentDirectory As String) As Boolean
        Dim probeId = Guid.NewGuid().ToString("N")
        Dim sourceDirectory = Path.Combine(parentDirectory, ".move-test-source-" & probeId)
        Dim targetDirectory = Path.Combine(parentDirectory, ".move-test-target-" & probeId)
        Try
            Directory.CreateDirectory(sourceDirectory)
            File.WriteAllText(Path.Combine(sourceDirectory, "probe.tmp"), "ok", DeploymentEncoding)
            Directory.Move(sourceDirectory, targetDirectory)
            Directory.Delete(targetDirectory, True)
            Return True
        Catch
            Return False
        Finally
            Try
                If Directory.Exists(sourceDirectory) Then Directory.Delete(sourceDirectory, True)
            Catch
            End Try
            Try
                If Directory.Exists(targetDirectory) Then Directory.Delete(targetDirectory, True)
            Catch
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Each relative path is cut from the full path after the source root with its trailing
    ''' separator. Example: root "C:\pkg\Api\" and file "C:\pkg\Api\wwwroot\app.js" give
    ''' "wwwroot\app.js". Existing destination files are overwritten; destination files missing from
    ''' the source are left as they are.
    ''' </summary>
    Private Shared Sub CopyDirectory(
            sourceDirectory As String,
            destinationDirectory As String,
            preserveRelativePath As Func(Of String, Boolean),
            Optional cancellationToken As System.Threading.CancellationToken = Nothing)
        Directory.CreateDirectory(destinationDirectory)
        Dim sourceRoot As String = EnsureTrailingSeparator(Path.GetFullPath(sourceDirectory))
        For Each sourceFile As String In Directory.EnumerateFiles(sourceDirectory, "*", SearchOption.AllDirectories)
            cancellationToken.ThrowIfCancellationRequested()
            Dim relativePath = sourceFile.Substring(sourceRoot.Length)
            If ShouldPreserve(relativePath, preserveRelativePath) Then Continue For
            Dim destinationFile = Path.Combine(destinationDirectory, relativePath)
            Dim destinationParent = Path.GetDirectoryName(destinationFile)
            If Not String.IsNullOrWhiteSpace(destinationParent) Then Directory.CreateDirectory(destinationParent)
            CopyFileWithRetry(sourceFile, destinationFile)
        Next
    End Sub

    ''' <summary>
    ''' Copies only settings files from the live runtime API folder into the staged one, keeping
    ''' their relative paths. A missing runtime folder means there is nothing to carry over.
    ''' </summary>
    Private Shared Sub CopyPreservedApiConfig(
            sourceDirectory As String,
            destinationDirectory As String,
            cancellationToken As System.Threading.CancellationToken)
        If Not Directory.Exists(sourceDirectory) Then Return
        Dim sourceRoot As String = EnsureTrailingSeparator(Path.GetFullPath(sourceDirectory))
        For Each sourceFile As String In Directory.EnumerateFiles(sourceDirectory, "*", SearchOption.AllDirectories)
            cancellationToken.ThrowIfCancellationRequested()
            Dim relativePath = sourceFile.Substring(sourceRoot.Length)
            If Not ShouldPreserveApiConfig(relativePath) Then Continue For
            CopyFileWithRetry(sourceFile, Path.Combine(destinationDirectory, relativePath))
        Next
    End Sub

    ''' <summary>
    ''' Every non-ignored source file must exist in staging with the same length and SHA-256 hash.
    ''' Extra staged files, such as carried-over settings, are not checked. The service executable
    ''' and the entry file are then required explicitly by name.
    ''' </summary>
    Private Shared Sub ValidateStagedPackage(
            sourceEntryFile As String,
            sourceServiceExecutable As String,
            stagedApi As String,
            stagedService As String)
        Dim sourceServiceDirectory = Path.GetDirectoryName(sourceServiceExecutable)
        Dim sourceApiDirectory = Path.GetDirectoryName(sourceEntryFile)
        ValidateStagedDirectory(sourceServiceDirectory, stagedService, Nothing)
        ValidateStagedDirectory(sourceApiDirectory, stagedApi, AddressOf ShouldPreserveApiConfig)

        Dim stagedServiceExecutable = Path.Combine(stagedService, "GalteLin.Service.exe")
        If Not File.Exists(stagedServiceExecutable) Then Throw New FileNotFoundException("Staged hosting service executable was not prepared.", stagedServiceExecutable)
        Dim stagedEntryFile = Path.Combine(stagedApi, Path.GetFileName(sourceEntryFile))
        If Not File.Exists(stagedEntryFile) Then Throw New FileNotFoundException("Staged HostedApi start file was not prepared.", stagedEntryFile)
        If Not FilesMatch(sourceServiceExecutable, stagedServiceExecutable) OrElse Not FilesMatch(sourceEntryFile, stagedEntryFile) Then
            Throw New IOException("Staged hosting package verification failed.")
        End If
    End Sub

    Private Shared Sub ValidateStagedDirectory(
            sourceDirectory As String,
            stagedDirectory As String,
            ignoredRelativePath As Func(Of String, Boolean))
        Dim sourceRoot As String = EnsureTrailingSeparator(Path.GetFullPath(sourceDirectory))
        For Each sourceFile As String In Directory.EnumerateFiles(sourceDirectory, "*", SearchOption.AllDirectories)
            Dim relativePath = sourceFile.Substring(sourceRoot.Length)
            If ignoredRelativePath IsNot Nothing AndAlso ignoredRelativePath(relativePath) Then Continue For
            Dim stagedFile = Path.Combine(stagedDirectory, relativePath)
            If Not File.Exists(stagedFile) OrElse Not FilesMatch(sourceFile, stagedFile) Then
                Throw New IOException("Staged hosting package file verification failed: " & relativePath)
            End If
        Next
    End Sub

    ''' <summary>
    ''' A length mismatch rejects without hashing. One SHA256 instance hashes both streams in turn,
    ''' because ComputeHash resets its state after finishing. Both files are opened read-only with
    ''' FileShare.Read.
    ''' </summary>
    Private Shared Function FilesMatch(sourceFile As String, destinationFile As String) As Boolean
        Dim sourceInfo As New FileInfo(sourceFile)
        Dim destinationInfo As New FileInfo(destinationFile)
        If sourceInfo.Length <> destinationInfo.Length Then Return False
        Using sha = SHA256.Create(), leftStream As New FileStream(sourceFile, FileMode.Open, FileAccess.Read, FileShare.Read),
                rightStream As New FileStream(destinationFile, FileMode.Open, FileAccess.Read, FileShare.Read)
            Return sha.ComputeHash(leftStream).SequenceEqual(sha.ComputeHash(rightStream))
        End Using
    End Function

    ''' <summary>
    ''' Order matters. The journal is saved as RuntimeBackedUp once the old runtime is moved aside,
    ''' and as PendingValidation once the staged runtime is in place, so recovery knows which
    ''' folders to trust. When no runtime existed, no backup is created and RuntimeBackedUp is still
    ''' recorded.
    ''' </summary>
    Private Sub CommitStagedRuntime(journal As RuntimeDeploymentJournal)
        Directory.CreateDirectory(_paths.BackupDirectory)
        ' The backup path carries the new transaction id, so it is normally absent. Clearing it
        ' keeps Directory.Move from failing because the destination already exists.
        DeleteDirectoryIfExists(journal.BackupRuntimeDirectory)
        Try
            If Directory.Exists(_paths.RuntimeDirectory) Then MoveDirectoryWithRetry(_paths.RuntimeDirectory, journal.BackupRuntimeDirectory)
            journal.Status = "RuntimeBackedUp"
            SaveDeploymentJournal(journal)
            MoveDirectoryWithRetry(journal.StagedRuntimeDirectory, _paths.RuntimeDirectory)
            journal.Status = "PendingValidation"
            SaveDeploymentJournal(journal)
        Catch
            ' If moving the runtime to the backup was what failed, no backup exists and the
            ' runtime was never moved, so nothing is restored.
            If Directory.Exists(journal.BackupRuntimeDirectory) Then RestoreBackupDirectory(journal.BackupRuntimeDirectory)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Directory.Move needs an absent destination, so the current runtime is first moved to a
    ''' "discard-&lt;guid&gt;" folder under staging. If moving the backup in fails, the discarded
    ''' runtime is moved back so RuntimeDirectory is not left missing. A successful restore consumes
    ''' the backup folder.
    ''' </summary>
    Private Sub RestoreBackupDirectory(backupRuntime As String)
        If Not Directory.Exists(backupRuntime) Then Return
        Dim failedRuntimeMovedAside As String = Path.Combine(_paths.StagingDirectory, "discard-" & Guid.NewGuid().ToString("N"))
        Dim failedRuntimePreserved As Boolean = False
        Try
            If Directory.Exists(_paths.RuntimeDirectory) Then
                MoveDirectoryWithRetry(_paths.RuntimeDirectory, failedRuntimeMovedAside)
                failedRuntimePreserved = True
            End If
            MoveDirectoryWithRetry(backupRuntime, _paths.RuntimeDirectory)
            If failedRuntimePreserved Then DeleteDirectoryIfExists(failedRuntimeMovedAside)
        Catch
            If Not Directory.Exists(_paths.RuntimeDirectory) AndAlso Directory.Exists(failedRuntimeMovedAside) Then
                MoveDirectoryWithRetry(failedRuntimeMovedAside, _paths.RuntimeDirectory)
            End If
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Writes the JSON to a uniquely named temp file and then swaps it in with File.Replace, or
    ''' File.Move when no journal exists yet. A reader therefore never sees half-written JSON. The
    ''' Finally removes the temp file if the swap failed.
    ''' </summary>
    Private Sub SaveDeploymentJournal(journal As RuntimeDeploymentJournal)
        Directory.CreateDirectory(_paths.StagingDirectory)
        Dim journalPath = Path.Combine(_paths.StagingDirectory, DeploymentJournalFileName)
        Dim temporaryPath = journalPath & "." & Guid.NewGuid().ToString("N") & ".tmp"
        File.WriteAllText(temporaryPath, JsonConvert.SerializeObject(journal, Formatting.Indented), DeploymentEncoding)
        Try
            If File.Exists(journalPath) Then
                File.Replace(temporaryPath, journalPath, Nothing)
            Else
                File.Move(temporaryPath, journalPath)
            End If
        Finally
            If File.Exists(temporaryPath) Then File.Delete(temporaryPath)
        End Try
    End Sub

    ''' <summary>
    ''' With no journal file, a runtime that has a resolvable entry file counts as healthy and gives
    ''' Nothing. Otherwise a leftover "pending-*" backup is used. A journal that fails to parse or
    ''' validate is renamed aside, or deleted if renaming fails, and the same fallback is tried.
    ''' </summary>
    Private Function LoadDeploymentJournal() As RuntimeDeploymentJournal
        Dim journalPath = Path.Combine(_paths.StagingDirectory, DeploymentJournalFileName)
        If Not File.Exists(journalPath) Then
            If Directory.Exists(_paths.RuntimeHostedApiDirectory) AndAlso
               Not String.IsNullOrWhiteSpace(HostingPackageLocator.ResolveEntryFile(_paths.RuntimeHostedApiDirectory)) Then
                Return Nothing
            End If

            Return FindPendingBackupJournal()
        End If
        Try
            Dim journal = JsonConvert.DeserializeObject(Of RuntimeDeploymentJournal)(File.ReadAllText(journalPath, DeploymentEncoding))
            ValidateDeploymentJournal(journal)
            Return journal
        Catch ex As Exception
            Trace.WriteLine("Hosting deployment recovery journal was quarantined: " & ex.Message)
            Try
                ' The suffix carries a UTC timestamp to the second. If a file with the same name
                ' exists, Move fails and the inner Catch deletes the journal instead.
                Dim corruptPath = journalPath & ".corrupt-" & DateTime.UtcNow.ToString("yyyyMMddHHmmss")
                File.Move(journalPath, corruptPath)
            Catch
                ' Korlanmış jurnalı yerində bərkitmək də mümkün deyilsə, pis məlumatın bərpa zəncirini qırır.
                Try
                    File.Delete(journalPath)
                Catch
                End Try
            End Try
            Return FindPendingBackupJournal()
        End Try
    End Function

    ''' <summary>
    ''' Both stored paths must lie strictly inside their root folders. Empty paths fail
    ''' IsPathInside, so a persisted journal without StagedRuntimeDirectory is rejected.
    ''' </summary>
    Private Sub ValidateDeploymentJournal(journal As RuntimeDeploymentJournal)
        If journal Is Nothing OrElse String.IsNullOrWhiteSpace(journal.TransactionId) Then
            Throw New InvalidDataException("Deployment journal is empty.")
        End If
        If Not IsPathInside(journal.StagedRuntimeDirectory, _paths.StagingDirectory) OrElse
           Not IsPathInside(journal.BackupRuntimeDirectory, _paths.BackupDirectory) Then
            Throw New InvalidDataException("Deployment journal contains an unsafe path.")
        End If
    End Sub

    ''' <summary>
    ''' Picks the "pending-*" folder with the newest last-write time. Example:
    ''' "pending-0123abcd0123abcd" yields the TransactionId "0123abcd0123abcd".
    ''' StagedRuntimeDirectory is left empty, so CleanupTransactionDirectories deletes nothing for
    ''' this journal.
    ''' </summary>
    Private Function FindPendingBackupJournal() As RuntimeDeploymentJournal
        If Not Directory.Exists(_paths.BackupDirectory) Then Return Nothing
        Dim newestPendingBackup = Directory.EnumerateDirectories(_paths.BackupDirectory, "pending-*", SearchOption.TopDirectoryOnly) _
            .Select(Function(path) New DirectoryInfo(path)) _
            .OrderByDescending(Function(info) info.LastWriteTimeUtc) _
            .FirstOrDefault()
        If newestPendingBackup Is Nothing Then Return Nothing
        Return New RuntimeDeploymentJournal With {
            .TransactionId = newestPendingBackup.Name.Substring("pending-".Length),
            .StagedRuntimeDirectory = "",
            .BackupRuntimeDirectory = newestPendingBackup.FullName,
            .Status = "RecoveryFallback",
            .StartedAt = CType(newestPendingBackup.CreationTimeUtc, DateTimeOffset)
        }
    End Function

    ''' <summary>
    ''' The parent gets a trailing separator before the prefix test, so "...\Backup2\x" is not
    ''' inside "...\Backup", and "...\Backup" is not inside itself. The comparison ignores case.
    ''' </summary>
    Private Shared Function IsPathInside(candidatePath As String, parentPath As String) As Boolean
        If String.IsNullOrWhiteSpace(candidatePath) OrElse String.IsNullOrWhiteSpace(parentPath) Then Return False
        Dim fullCandidate = Path.GetFullPath(candidatePath)
        Dim fullParent = EnsureTrailingSeparator(Path.GetFullPath(parentPath))
        Return fullCandidate.StartsWith(fullParent, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Fails with IOException once the retries run out; it is not swallowed despite the name.
    ''' </summary>
    Private Sub TryDeleteDeploymentJournal()
        Dim journalPath = Path.Combine(_paths.StagingDirectory, DeploymentJournalFileName)
        ExecuteIoWithRetry(Sub()
                               If File.Exists(journalPath) Then File.Delete(journalPath)
                           End Sub, "Hosting deployment journal could not be removed.")
    End Sub

    ''' <summary>
    ''' Deletes the parent of the staged runtime, which is the "deploy-&lt;id&gt;" folder. This
    ''' happens only when that path lies inside StagingDirectory.
    ''' </summary>
    Private Sub CleanupTransactionDirectories(journal As RuntimeDeploymentJournal)
        If journal Is Nothing Then Return
        If Not String.IsNullOrWhiteSpace(journal.StagedRuntimeDirectory) AndAlso
           IsPathInside(journal.StagedRuntimeDirectory, _paths.StagingDirectory) Then
            Dim transactionDirectory = Directory.GetParent(journal.StagedRuntimeDirectory)
            If transactionDirectory IsNot Nothing Then DeleteDirectoryIfExists(transactionDirectory.FullName)
        End If
    End Sub

    ''' <summary>
    ''' A Nothing predicate preserves nothing, so every file is copied.
    ''' </summary>
    Private Shared Function ShouldPreserve(relativePath As String, preserveRelativePath As Func(Of String, Boolean)) As Boolean
        Return preserveRelativePath IsNot Nothing AndAlso preserveRelativePath(relativePath)
    End Function

    Private Shared Function ShouldPreserveApiConfig(relativePath As String) As Boolean
        Dim fileName = Path.GetFileName(relativePath)
        Return fileName.StartsWith(SettingsFilePrefix, StringComparison.OrdinalIgnoreCase) AndAlso
            fileName.EndsWith(JsonExtension, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Read-only flags are cleared first because a recursive Directory.Delete fails on read-only
    ''' files.
    ''' </summary>
    Private Shared Sub DeleteDirectoryIfExists(directoryPath As String)
        If Not Directory.Exists(directoryPath) Then Return
        For Each sourceFile As String In Directory.EnumerateFiles(directoryPath, "*", SearchOption.AllDirectories)
            ClearReadOnly(sourceFile)
        Next
        ExecuteIoWithRetry(Sub()
                               If Directory.Exists(directoryPath) Then Directory.Delete(directoryPath, True)
                           End Sub, "Hosting directory could not be removed: " & directoryPath)
    End Sub

    ''' <summary>
    ''' The destination's read-only flag is cleared inside the retried action, because File.Copy
    ''' with overwrite fails on a read-only target.
    ''' </summary>
    Private Shared Sub CopyFileWithRetry(sourceFile As String, destinationFile As String)
        Dim directoryPath = Path.GetDirectoryName(destinationFile)
        If Not String.IsNullOrWhiteSpace(directoryPath) Then Directory.CreateDirectory(directoryPath)
        ExecuteIoWithRetry(Sub()
                               ClearReadOnly(destinationFile)
                               File.Copy(sourceFile, destinationFile, True)
                           End Sub, "Hosting file could not be copied: " & Path.GetFileName(sourceFile))
    End Sub

    ''' <summary>
    ''' The destination parent is created, but the destination itself must not exist. If every retry
    ''' fails with UnauthorizedAccessException anywhere in the inner chain, the elevated ACL script
    ''' runs once and the full retry batch repeats, giving at most 24 attempts.
    ''' </summary>
    Private Sub MoveDirectoryWithRetry(sourceDirectory As String, destinationDirectory As String)
        Dim destinationParent = Path.GetDirectoryName(destinationDirectory)
        If Not String.IsNullOrWhiteSpace(destinationParent) Then Directory.CreateDirectory(destinationParent)
        Dim failureMessage = "Hosting qovluğu dəyişdirilə bilmədi: " & sourceDirectory
        Try
            ExecuteIoWithRetry(Sub() Directory.Move(sourceDirectory, destinationDirectory), failureMessage, DirectorySwitchRetryAttempts, 400)
        Catch ex As IOException When ContainsUnauthorizedAccess(ex)
            EnsureRuntimeAccessElevated()
            ExecuteIoWithRetry(Sub() Directory.Move(sourceDirectory, destinationDirectory), failureMessage, DirectorySwitchRetryAttempts, 400)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the InnerException chain, because ExecuteIoWithRetry wraps the last failure inside a
    ''' new IOException.
    ''' </summary>
    Private Shared Function ContainsUnauthorizedAccess(exceptionValue As Exception) As Boolean
        Dim currentException As Exception = exceptionValue
        While currentException IsNot Nothing
            If TypeOf currentException Is UnauthorizedAccessException Then Return True
            currentException = currentException.InnerException
        End While
        Return False
    End Function

    ''' <summary>
    ''' Only IOException and UnauthorizedAccessException are retried; any other exception escapes at
    ''' once. The wait after attempt n is Min(2000, delay * n), and there is no wait after the last
    ''' attempt. With retryAttempts of zero or less, the action never runs and an IOException
    ''' carrying only failureMessage is thrown.
    ''' </summary>
    Private Shared Sub ExecuteIoWithRetry(
            action As Action,
            failureMessage As String,
            Optional retryAttempts As Integer = IoRetryAttempts,
            Optional retryDelayMilliseconds As Integer = 250)
        Dim lastException As Exception = Nothing
        For attempt = 1 To retryAttempts
            Try
                action()
                Return
            Catch ex As IOException
                lastException = ex
            Catch ex As UnauthorizedAccessException
                lastException = ex
            End Try

            If attempt < retryAttempts Then
                System.Threading.Thread.Sleep(Math.Min(2000, retryDelayMilliseconds * attempt))
            End If
        Next

        ' Appends the last error's message after a localized separator and keeps that error as
        ' InnerException.
        Dim message = If(lastException IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(lastException.Message),
            failureMessage & " Səbəb: " & lastException.Message,
            failureMessage)
        Throw New IOException(message, lastException)
    End Sub

    ''' <summary>
    ''' A missing file is a no-op; only the read-only bit is removed and other attributes are kept.
    ''' </summary>
    Private Shared Sub ClearReadOnly(filePath As String)
        If Not File.Exists(filePath) Then Return
        Dim attributes = File.GetAttributes(filePath)
        If (attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
            File.SetAttributes(filePath, attributes And Not FileAttributes.ReadOnly)
        End If
    End Sub

    ''' <summary>
    ''' Only the primary separator counts. Example: "C:\x" becomes "C:\x\", while "C:\x\" is
    ''' returned as is.
    ''' </summary>
    Private Shared Function EnsureTrailingSeparator(directoryPath As String) As String
        Return If(directoryPath.EndsWith(Path.DirectorySeparatorChar.ToString(), StringComparison.Ordinal),
            directoryPath,
            directoryPath & Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' PowerShell single-quoted strings escape a quote by doubling it. Example: "C:\a'b" becomes
    ''' 'C:\a''b', and Nothing becomes ''.
    ''' </summary>
    Private Shared Function PowerShellSingleQuote(value As String) As String
        Return "'" & (If(value, "")).Replace("'", "''") & "'"
    End Function
End Class

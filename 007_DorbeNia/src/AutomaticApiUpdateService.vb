Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json

''' <summary>
''' Coordinates a one-time update of the hosted API for each distinct bundled package. An in-process
''' semaphore and a cross-process lock file guard a shared JSON state file, which records what was
''' prepared, attempted, succeeded or skipped, and when a retry is allowed.
''' </summary>
Public NotInheritable Class AutomaticApiUpdateService
  Private Const StateFileName As String = "automatic-api-update-state.json"
  Private Const LockFileName As String = "automatic-api-update.lock"
  Private Const LogFileName As String = "automatic-api-update.log"
  Private Const PackageUpdateIdPrefix As String = "api-package-v1-"

  ''' <summary>
  ''' Admits one preparation or run per process at a time. Once a preparation is handed out, it
  ''' stays taken until ReleasePreparedUpdate is called.
  ''' </summary>
  Private Shared ReadOnly RunGate As New SemaphoreSlim(1, 1)
  ''' <summary>
  ''' UTF-8 without a byte-order mark. It is used for the state file and the log, and also to turn
  ''' the fingerprint manifest into bytes, so changing it would change every update id.
  ''' </summary>
  Private Shared ReadOnly JsonEncoding As Encoding = New UTF8Encoding(False)
  ''' <summary>
  ''' A Prepared or Updating claim counts as live for this long after StartedAt. After that, another
  ''' launch may take it over as stale.
  ''' </summary>
  Private Shared ReadOnly ActiveAttemptTimeout As TimeSpan = TimeSpan.FromMinutes(5)

  ''' <summary>
  ''' Persisted as JSON. Status holds Prepared, Updating, Succeeded, Failed, Cancelled, Deferred or
  ''' SkippedNoHosting, and the id fields are compared case-insensitively.
  ''' </summary>
  Private NotInheritable Class AutomaticApiUpdateState
    Public Property LastHandledUpdateId As String = ""
    Public Property LastAttemptedUpdateId As String = ""
    Public Property LastSucceededUpdateId As String = ""
    Public Property PreparedUpdateId As String = ""
    Public Property Status As String = ""
    Public Property StartedAt As DateTimeOffset?
    Public Property CompletedAt As DateTimeOffset?
    Public Property LastError As String = ""
    ''' <summary>
    ''' Counts consecutive attempts for the same LastAttemptedUpdateId. A success resets it to 0,
    ''' and it sets the failure backoff.
    ''' </summary>
    Public Property AttemptCount As Integer
    ''' <summary>
    ''' Set only after a Failed or Cancelled completion. While now is earlier than this time, the
    ''' same update id is suppressed.
    ''' </summary>
    Public Property NextRetryAt As DateTimeOffset?
  End Class

  ''' <summary>
  ''' Only shared members exist, so no instance is ever created.
  ''' </summary>
  Private Sub New()
  End Sub

  ''' <summary>
  ''' Returns either an operation to execute or a finished result. With an operation, the gate is
  ''' left held, and the caller must end by calling ReleasePreparedUpdate.
  ''' </summary>
  Public Shared Function PrepareCurrentUpdate() As AutomaticApiUpdatePreparation
    ' A zero timeout means a second caller in the same process never waits. It gets NotDue
    ' straight away.
    If Not RunGate.Wait(0) Then Return CompletedPreparation(AutomaticApiUpdateOutcome.NotDue)

    ' Stays True on every path except a handed-out operation. This makes the Finally block free
    ' the gate for NotDue, Skipped and Failed results and for exceptions.
    Dim releaseGate As Boolean = True
    Try
      Dim preparation = PrepareCurrentUpdateCore()
      If preparation.ShouldUpdate Then releaseGate = False
      Return preparation
    Catch ex As Exception
      Trace.WriteLine("Automatic API update check failed: " & ex.ToString())
      ' A fresh HostingPaths is built here because the one used inside the core method is out of
      ' scope once it throws.
      AppendLog(New HostingPaths(), "Automatic update check failed before execution. " & ex.ToString())
      Return CompletedPreparation(AutomaticApiUpdateOutcome.Failed)
    Finally
      If releaseGate Then RunGate.Release()
    End Try
  End Function

  Private Shared Function PrepareCurrentUpdateCore() As AutomaticApiUpdatePreparation
    Dim paths As New HostingPaths()
    Dim stateDirectory As String = ""
    ' Every read-modify-write of the state happens while this exclusive handle is open. It closes
    ' when the Using block ends, after the Prepared claim is saved, so other processes then see
    ' that claim.
    Using lockStream = AcquireStateLock(paths, stateDirectory)
      If lockStream Is Nothing Then Return CompletedPreparation(AutomaticApiUpdateOutcome.Failed)

      Dim stateFile = Path.Combine(stateDirectory, StateFileName)
      ' Throws IOException when the package cannot be fingerprinted. That reaches the outer catch
      ' and yields Failed.
      Dim updateId = GetCurrentUpdateId()
      Dim state = LoadState(stateFile)

      ' An older success record whose id ends with the current fingerprint's prefix is rewritten
      ' to the new id form. This stops an already-installed package from being applied again.
      If MigrateLegacySuccessfulUpdateState(state, updateId) Then
        SaveState(stateFile, state)
        AppendLog(paths, $"Update state migrated to package identity {updateId}.")
      End If

      Dim suppressionReason As String = ""
      If IsUpdateSuppressed(state, updateId, DateTimeOffset.Now, suppressionReason) Then
        AppendLog(paths, $"Update {updateId}: not started. {suppressionReason}")
        Return CompletedPreparation(AutomaticApiUpdateOutcome.NotDue)
      End If

      Dim hostingUnavailableReason As String = ""
      ' Without hosting, the update id is recorded as handled with status SkippedNoHosting.
      ' IsUpdateSuppressed then skips this package on later launches, until the package
      ' fingerprint changes.
      If Not HasInstalledMobileHosting(paths, hostingUnavailableReason) Then
        state.LastHandledUpdateId = updateId
        state.LastAttemptedUpdateId = updateId
        state.PreparedUpdateId = ""
        state.Status = "SkippedNoHosting"
        state.StartedAt = DateTimeOffset.Now
        state.CompletedAt = DateTimeOffset.Now
        state.LastError = hostingUnavailableReason
        SaveState(stateFile, state)
        AppendLog(paths, $"Update {updateId}: skipped. {hostingUnavailableReason}")
        Return CompletedPreparation(AutomaticApiUpdateOutcome.SkippedNoHosting)
      End If

      ' The claim time in StartedAt lets other processes treat this preparation as live for
      ' ActiveAttemptTimeout. Past that, they can take it over.
      state.PreparedUpdateId = updateId
      state.Status = "Prepared"
      state.StartedAt = DateTimeOffset.Now
      state.CompletedAt = Nothing
      state.LastError = ""
      SaveState(stateFile, state)
      AppendLog(paths, $"Update {updateId}: prepared; waiting for the progress window.")
      Return New AutomaticApiUpdatePreparation(New AutomaticApiUpdateOperation(paths, stateFile, updateId), Nothing)
    End Using
  End Function

  ''' <summary>
  ''' Releases the gate that PrepareCurrentUpdate kept when it handed out an operation. Calling it
  ''' at any other time would over-release the semaphore.
  ''' </summary>
  Friend Shared Sub ReleasePreparedUpdate()
    RunGate.Release()
  End Sub

  ''' <summary>
  ''' Drops a Prepared claim that never started executing, so the next launch is not blocked for up
  ''' to ActiveAttemptTimeout. NextRetryAt is left unchanged. It returns quietly if the lock is busy
  ''' or the claim now belongs to a different update id.
  ''' </summary>
  Friend Shared Sub CancelPreparedUpdate(operation As AutomaticApiUpdateOperation)
    If operation Is Nothing Then Return

    Try
      Dim stateDirectory As String = ""
      Using lockStream = AcquireStateLock(operation.Paths, stateDirectory)
        If lockStream Is Nothing Then Return

        Dim state = LoadState(operation.StateFile)
        If Not String.Equals(state.PreparedUpdateId, operation.UpdateId, StringComparison.OrdinalIgnoreCase) Then Return

        state.PreparedUpdateId = ""
        state.Status = "Deferred"
        state.CompletedAt = DateTimeOffset.Now
        state.LastError = "The update window did not start; it will be retried on the next launch."
        SaveState(operation.StateFile, state)
      End Using

      AppendLog(operation.Paths, $"Update {operation.UpdateId}: progress window did not start; preparation released for retry.")
    Catch ex As Exception
      AppendLog(operation.Paths, $"Update {operation.UpdateId}: prepared state could not be released. {ex}")
    End Try
  End Sub

  ''' <summary>
  ''' The result carries an empty message and an empty log path. ShouldUpdate is then false because
  ''' no operation is attached.
  ''' </summary>
  Private Shared Function CompletedPreparation(outcome As AutomaticApiUpdateOutcome) As AutomaticApiUpdatePreparation
    Return New AutomaticApiUpdatePreparation(Nothing, New AutomaticApiUpdateResult(outcome, "", ""))
  End Function

  ''' <summary>
  ''' Prepares and executes without any progress reporting. Disposing the operation ends the run.
  ''' </summary>
  Public Shared Async Function RunOnceForCurrentUpdateAsync() As Task(Of AutomaticApiUpdateResult)
    Dim preparation = PrepareCurrentUpdate()
    If Not preparation.ShouldUpdate Then Return preparation.Result

    Using operation = preparation.Operation
      Return Await operation.ExecuteAsync(Nothing)
    End Using
  End Function

  ''' <summary>
  ''' Turns the prepared claim into an Updating attempt, runs the hosting update, and records the
  ''' outcome. Each outcome returns a result and does not throw; cancellation is kept separate from
  ''' failure.
  ''' </summary>
  Friend Shared Async Function ExecutePreparedUpdateAsync(operation As AutomaticApiUpdateOperation, progress As IProgress(Of String)) As Task(Of AutomaticApiUpdateResult)
    ' Becomes true only after MarkAttemptStarted has saved Updating. If claiming throws, the catch
    ' blocks release the Prepared claim and do not record a finished attempt with a retry delay.
    Dim localFailureProgressStarted = False
    Try
      MarkAttemptStarted(operation)
      localFailureProgressStarted = True
      AppendLog(operation.Paths, $"Update {operation.UpdateId}: execution started.")

      Dim coordinator As New HostingSetupCoordinator()
      ' The operation's token lets the update be cancelled. Cancellation arrives here as an
      ' OperationCanceledException.
      Await coordinator.UpdateApiAsync(progress, operation.CancellationToken)

      CompleteState(operation.Paths, operation.StateFile, operation.UpdateId, "Succeeded", "")
      AppendLog(operation.Paths, $"Update {operation.UpdateId}: API update completed successfully.")
      Return New AutomaticApiUpdateResult(AutomaticApiUpdateOutcome.Succeeded, "", "")
    Catch cancelled As OperationCanceledException
      Try
        ' After the attempt started, cancellation is recorded as Cancelled with a 10-minute
        ' cooldown. Before that, only the preparation is released.
        If localFailureProgressStarted Then
          CompleteState(operation.Paths, operation.StateFile, operation.UpdateId, "Cancelled", "The automatic API update was safely stopped by the user.")
        Else
          CancelPreparedUpdate(operation)
        End If
      Catch saveError As Exception
        Trace.WriteLine("Automatic API cancellation state could not be saved: " & saveError.Message)
      End Try
      AppendLog(operation.Paths, $"Update {operation.UpdateId}: safely cancelled by the user.")
      Return New AutomaticApiUpdateResult(AutomaticApiUpdateOutcome.Cancelled, "API yeniləməsi təhlükəsiz dayandırıldı və əvvəlki versiya bərpa edildi.", operation.Paths.ServiceLogFile)
    Catch updateError As Exception
      Try
        If localFailureProgressStarted Then
          CompleteState(operation.Paths, operation.StateFile, operation.UpdateId, "Failed", updateError.Message)
        Else
          CancelPreparedUpdate(operation)
        End If
      Catch saveError As Exception
        Trace.WriteLine("Automatic API update state could not be saved: " & saveError.Message)
      End Try
      AppendLog(operation.Paths, $"Update {operation.UpdateId}: API update failed. {updateError}")
      Dim operationError = TryCast(updateError, HostingOperationException)
      ' Takes the hosting operation's own log path when it gives one. Otherwise it points to this
      ' service's update log under LogsDirectory.
      Dim logPath = If(operationError IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(operationError.LogPath), operationError.LogPath, Path.Combine(operation.Paths.LogsDirectory, LogFileName))
      Return New AutomaticApiUpdateResult(AutomaticApiUpdateOutcome.Failed, updateError.Message, logPath)
    End Try
  End Function

  ''' <summary>
  ''' Records a finished attempt under the lock. It sets NextRetryAt only for Failed and Cancelled
  ''' statuses.
  ''' </summary>
  Private Shared Sub CompleteState(paths As HostingPaths, stateFile As String, updateId As String, status As String, lastError As String)
    Dim directory As String = ""
    Using lockStream = AcquireStateLock(paths, directory)
      ' Throwing here makes the caller's catch trace the problem instead of silently losing the
      ' outcome.
      If lockStream Is Nothing Then Throw New IOException("Automatic API update state is locked.")

      Dim state = LoadState(stateFile)
      ' A newer attempt for another package has taken over the state. This stale outcome is then
      ' dropped so it does not overwrite that attempt.
      If Not String.Equals(state.LastAttemptedUpdateId, updateId, StringComparison.OrdinalIgnoreCase) Then Return
      state.LastHandledUpdateId = updateId
      If String.Equals(status, "Succeeded", StringComparison.OrdinalIgnoreCase) Then state.LastSucceededUpdateId = updateId
      state.PreparedUpdateId = ""
      state.Status = status
      state.CompletedAt = DateTimeOffset.Now
      state.LastError = If(lastError, "")
      If String.Equals(status, "Succeeded", StringComparison.OrdinalIgnoreCase) Then
        state.AttemptCount = 0
        state.NextRetryAt = Nothing
      ElseIf String.Equals(status, "Failed", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(status, "Cancelled", StringComparison.OrdinalIgnoreCase) Then
        ' Example: a third consecutive failure has AttemptCount 3 and gets 15 minutes. Any
        ' cancellation gets 10 minutes.
        state.NextRetryAt = DateTimeOffset.Now.Add(GetRetryDelay(state.AttemptCount, status))
      End If
      SaveState(stateFile, state)
    End Using
  End Sub

  ''' <summary>
  ''' Checks that this process still owns the Prepared claim before it turns the claim into
  ''' Updating. If it does not, it throws and nothing is written.
  ''' </summary>
  Private Shared Sub MarkAttemptStarted(operation As AutomaticApiUpdateOperation)
    Dim directory As String = ""
    Using lockStream = AcquireStateLock(operation.Paths, directory)
      If lockStream Is Nothing Then Throw New IOException("Automatic API update state is locked.")

      Dim state = LoadState(operation.StateFile)
      ' If another process took over a stale claim, or the status already moved on, this prevents
      ' two runs of the same update.
      If Not String.Equals(state.PreparedUpdateId, operation.UpdateId, StringComparison.OrdinalIgnoreCase) OrElse
         Not String.Equals(state.Status, "Prepared", StringComparison.OrdinalIgnoreCase) Then
        Throw New InvalidOperationException("The prepared API update claim is no longer valid.")
      End If
      ' Retrying the same package keeps counting up, for example 2 to 3. A different package
      ' starts again at 1, so earlier backoff never carries over.
      If String.Equals(state.LastAttemptedUpdateId, operation.UpdateId, StringComparison.OrdinalIgnoreCase) Then
        state.AttemptCount = Math.Max(0, state.AttemptCount) + 1
      Else
        state.AttemptCount = 1
      End If
      state.LastHandledUpdateId = operation.UpdateId
      state.LastAttemptedUpdateId = operation.UpdateId
      state.PreparedUpdateId = operation.UpdateId
      state.Status = "Updating"
      state.StartedAt = DateTimeOffset.Now
      state.CompletedAt = Nothing
      state.LastError = ""
      state.NextRetryAt = Nothing
      SaveState(operation.StateFile, state)
    End Using
  End Sub

  ''' <summary>
  ''' Checks four reasons not to start, in order: already succeeded, skipped for missing hosting, a
  ''' live claim elsewhere, and a retry cooldown. The first match sets the reason.
  ''' </summary>
  Private Shared Function IsUpdateSuppressed(state As AutomaticApiUpdateState, updateId As String, now As DateTimeOffset, ByRef reason As String) As Boolean
    If String.Equals(state.LastSucceededUpdateId, updateId, StringComparison.OrdinalIgnoreCase) OrElse
       (String.Equals(state.LastHandledUpdateId, updateId, StringComparison.OrdinalIgnoreCase) AndAlso
        String.Equals(state.Status, "Succeeded", StringComparison.OrdinalIgnoreCase)) Then
      reason = "This package is already installed successfully."
      Return True
    End If

    If String.Equals(state.LastHandledUpdateId, updateId, StringComparison.OrdinalIgnoreCase) AndAlso
       String.Equals(state.Status, "SkippedNoHosting", StringComparison.OrdinalIgnoreCase) Then
      reason = "Mobile hosting was not installed for this application build."
      Return True
    End If

    ' The claim must match this update id and be in Prepared or Updating. A Deferred claim, or one
    ' for an older package, never blocks.
    Dim isPreparing = String.Equals(state.PreparedUpdateId, updateId, StringComparison.OrdinalIgnoreCase) AndAlso
      (String.Equals(state.Status, "Prepared", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(state.Status, "Updating", StringComparison.OrdinalIgnoreCase))
    ' Example: a claim started 3 minutes ago blocks this launch. One started 6 minutes ago is
    ' stale and is ignored. A claim with no StartedAt is never treated as live.
    Dim activePreparation = isPreparing AndAlso state.StartedAt.HasValue AndAlso now - state.StartedAt.Value < ActiveAttemptTimeout
    If activePreparation Then
      reason = "Another process is preparing or running the same update."
      Return True
    End If

    ' Applies only to the same update id. A newly fingerprinted package ignores the cooldown left
    ' by a previous one.
    If String.Equals(state.LastAttemptedUpdateId, updateId, StringComparison.OrdinalIgnoreCase) AndAlso
       state.NextRetryAt.HasValue AndAlso now < state.NextRetryAt.Value Then
      reason = $"A transient failure is cooling down until {state.NextRetryAt.Value:O}."
      Return True
    End If

    reason = ""
    Return False
  End Function

  ''' <summary>
  ''' Cancelled always waits 10 minutes. Failures wait 2, 5 and 15 minutes for attempts 1 to 3, then
  ''' 30 minutes. A count of 0 or less is treated as 1.
  ''' </summary>
  Private Shared Function GetRetryDelay(attemptCount As Integer, status As String) As TimeSpan
    If String.Equals(status, "Cancelled", StringComparison.OrdinalIgnoreCase) Then
      Return TimeSpan.FromMinutes(10)
    End If

    Select Case Math.Max(1, attemptCount)
      Case 1
        Return TimeSpan.FromMinutes(2)
      Case 2
        Return TimeSpan.FromMinutes(5)
      Case 3
        Return TimeSpan.FromMinutes(15)
      Case Else
        Return TimeSpan.FromMinutes(30)
    End Select
  End Function

  ''' <summary>
  ''' Checks, in order: config file, an installed runtime or a recoverable deployment, the service,
  ''' the .NET 8 runtime, settings, and the new package bundled with the app. Any exception counts
  ''' as not installed and becomes the reason.
  ''' </summary>
  Private Shared Function HasInstalledMobileHosting(paths As HostingPaths, ByRef reason As String) As Boolean
    Try
      If Not File.Exists(paths.ConfigFile) Then
        reason = "Hosting configuration is not installed."
        Return False
      End If

      Dim deploymentService As New HostingRuntimeDeploymentService(paths)
      ' An existing runtime folder with a resolvable entry file is enough. Otherwise a deployment
      ' that can be recovered still qualifies.
      Dim hasRuntime = (Directory.Exists(paths.RuntimeHostedApiDirectory) AndAlso Not String.IsNullOrWhiteSpace(HostingPackageLocator.ResolveEntryFile(paths.RuntimeHostedApiDirectory))) OrElse
                       deploymentService.HasRecoverableDeployment()
      If Not hasRuntime Then
        reason = "Installed HostedApi runtime is not available."
        Return False
      End If

      Dim serviceManager As New WindowsServiceManager()
      If Not serviceManager.IsInstalled() Then
        reason = "Hosting service is not installed."
        Return False
      End If

      Dim runtime = HostingDependencyChecker.CheckAspNetCoreRuntime8()
      If Not runtime.IsInstalled Then
        reason = ".NET 8 hosting runtime is not installed."
        Return False
      End If

      Dim settings = (New HostingSettingsStore(paths)).Load()
      ' Fails when local hosting is off, the port is outside 1 to 65535 (for example 0), the
      ' content root is blank, or the entry file is blank.
      If Not (settings.EnableLocalHosting AndAlso settings.LocalPort >= 1 AndAlso settings.LocalPort <= 65535 AndAlso
              Not String.IsNullOrWhiteSpace(settings.ContentRootPath)) OrElse String.IsNullOrWhiteSpace(settings.AspNetCoreEntryFile) Then
        reason = "Hosting configuration is incomplete."
        Return False
      End If

      ' The package to deploy is looked up next to the running assembly, which is the same place
      ' GetCurrentUpdateId fingerprints.
      Dim currentAppDirectory = Path.GetDirectoryName(GetType(AutomaticApiUpdateService).Assembly.Location)
      Dim newHostedApiSource = HostingPackageLocator.ResolveHostedApi(currentAppDirectory)
      If Not Directory.Exists(newHostedApiSource) OrElse String.IsNullOrWhiteSpace(HostingPackageLocator.ResolveEntryFile(newHostedApiSource)) Then
        reason = "The application update does not contain a HostedApi package."
        AppendLog(paths, reason)
        Return False
      End If

      Return True
    Catch ex As Exception
      reason = ex.Message
      AppendLog(paths, "Hosting eligibility check failed. " & ex.ToString())
      Return False
    End Try
  End Function

  ''' <summary>
  ''' The id is the fixed prefix plus the SHA-256 fingerprint of the bundled package. The same
  ''' package contents always give the same id.
  ''' </summary>
  Private Shared Function GetCurrentUpdateId() As String
    Try
      Dim appDirectory = Path.GetDirectoryName(GetType(AutomaticApiUpdateService).Assembly.Location)
      Dim sourceApi = HostingPackageLocator.ResolveHostedApi(appDirectory)
      Dim fingerprint = ComputeApiPackageFingerprint(sourceApi)
      ' An empty fingerprint means the package directory does not exist.
      If String.IsNullOrWhiteSpace(fingerprint) Then Throw New IOException("HostedApi package is missing or empty.")
      Return PackageUpdateIdPrefix & fingerprint
    Catch ex As Exception
      Trace.WriteLine("HostedApi fingerprint could not be calculated: " & ex.Message)
      Throw New IOException("HostedApi package fingerprint could not be calculated.", ex)
    End Try
  End Function

  ''' <summary>
  ''' Returns True only when it changed the state, so the caller knows to save it.
  ''' </summary>
  Private Shared Function MigrateLegacySuccessfulUpdateState(state As AutomaticApiUpdateState, currentUpdateId As String) As Boolean
    If state Is Nothing OrElse
       Not String.Equals(state.Status, "Succeeded", StringComparison.OrdinalIgnoreCase) OrElse
       String.IsNullOrWhiteSpace(state.LastSucceededUpdateId) OrElse
       Not currentUpdateId.StartsWith(PackageUpdateIdPrefix, StringComparison.OrdinalIgnoreCase) Then
      Return False
    End If

    If String.Equals(state.LastSucceededUpdateId, currentUpdateId, StringComparison.OrdinalIgnoreCase) Then Return False
    Dim currentFingerprint = currentUpdateId.Substring(PackageUpdateIdPrefix.Length)
    ' A fingerprint of fewer than 16 characters cannot give a prefix to match against, so no
    ' migration happens.
    If currentFingerprint.Length < 16 Then Return False

    ' Example: a legacy id ending in a dash and the first 16 hex characters of the current
    ' fingerprint is treated as the same package, now stored under its full id.
    Dim suffix = "-" & currentFingerprint.Substring(0, 16)
    If Not state.LastSucceededUpdateId.EndsWith(suffix, StringComparison.OrdinalIgnoreCase) Then Return False

    Dim legacyUpdateId = state.LastSucceededUpdateId
    state.LastSucceededUpdateId = currentUpdateId
    If String.Equals(state.LastHandledUpdateId, legacyUpdateId, StringComparison.OrdinalIgnoreCase) Then state.LastHandledUpdateId = currentUpdateId
    If String.Equals(state.LastAttemptedUpdateId, legacyUpdateId, StringComparison.OrdinalIgnoreCase) Then state.LastAttemptedUpdateId = currentUpdateId
    ' A leftover Prepared claim under the legacy id is dropped rather than renamed.
    If String.Equals(state.PreparedUpdateId, legacyUpdateId, StringComparison.OrdinalIgnoreCase) Then state.PreparedUpdateId = ""
    Return True
  End Function

  ''' <summary>
  ''' Builds one manifest line per file, made of its relative path, length and SHA-256, in
  ''' case-insensitive path order. It then hashes the whole manifest, so adding, removing, renaming
  ''' or editing a file changes the result.
  ''' </summary>
  Private Shared Function ComputeApiPackageFingerprint(sourceApi As String) As String
    If Not Directory.Exists(sourceApi) Then Return ""

    Dim root = Path.GetFullPath(sourceApi)
    ' The trailing separator makes root.Length cut each full file path down to a relative path
    ' with no leading slash.
    If Not root.EndsWith(Path.DirectorySeparatorChar.ToString(), StringComparison.Ordinal) Then
      root &= Path.DirectorySeparatorChar
    End If

    Dim manifest As New StringBuilder()
    For Each file In Directory.EnumerateFiles(sourceApi, "*", SearchOption.AllDirectories).
        Where(
          Function(candidateFile)
            Dim fileName = Path.GetFileName(candidateFile)
            ' Only files that both start with appsettings and end in .json are left out.
            ' appsettings.Production.json is skipped, but appsettings.txt is included.
            Return Not fileName.StartsWith("appsettings", StringComparison.OrdinalIgnoreCase) OrElse
                   Not fileName.EndsWith(".json", StringComparison.OrdinalIgnoreCase)
          End Function).
        OrderBy(Function(candidateFile) candidateFile, StringComparer.OrdinalIgnoreCase)
      ' Forward slashes keep the manifest text independent of the platform separator.
      Dim relativePath = file.Substring(root.Length).Replace(Path.DirectorySeparatorChar, "/"c)
      Dim digest As String = Nothing
      Dim readError As Exception = Nothing
      ' Retries IO errors up to 5 times, sleeping 150, 300, 450 and 600 ms between tries. That is
      ' 1.5 seconds in total before the file counts as unreadable.
      For attempt = 1 To 5
        Try
          Using stream As New FileStream(file, FileMode.Open, FileAccess.Read, FileShare.Read)
            Using sha256 = Security.Cryptography.SHA256.Create()
              digest = BitConverter.ToString(sha256.ComputeHash(stream)).Replace("-", "").ToLowerInvariant()
            End Using
          End Using
          Exit For
        Catch ex As IOException
          readError = ex
          If attempt < 5 Then Threading.Thread.Sleep(150 * attempt)
        End Try
      Next

      ' Only the last IOException is attached. Other exception types are not caught above and
      ' leave the loop at once.
      If String.IsNullOrWhiteSpace(digest) Then
        Throw New IOException("HostedApi package file could not be read: " & relativePath, readError)
      End If

      ' Example line: bin/app.dll|1024|<64 hex characters>, followed by a newline.
      manifest.Append(relativePath).Append("|").Append(New FileInfo(file).Length).Append("|").Append(digest).AppendLine()
    Next

    Using sha256 = Security.Cryptography.SHA256.Create()
      Dim manifestBytes = JsonEncoding.GetBytes(manifest.ToString())
      Return BitConverter.ToString(sha256.ComputeHash(manifestBytes)).Replace("-", "").ToLowerInvariant()
    End Using
  End Function

  ''' <summary>
  ''' Opens the lock file with no sharing, so a second process cannot open it until this handle is
  ''' disposed. On success, stateDirectory is set to the folder that was used.
  ''' </summary>
  Private Shared Function AcquireStateLock(paths As HostingPaths, ByRef stateDirectory As String) As FileStream
    ' The second, per-user folder is tried only when the first one denies access.
    Dim candidates As String() = {
      paths.ProgramDataDirectory,
      Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SelviRo", "AutomaticApiUpdate")
    }

    For Each candidate In candidates
      Try
        Directory.CreateDirectory(candidate)
        Dim lockStream As New FileStream(Path.Combine(candidate, LockFileName), FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
        stateDirectory = candidate
        Return lockStream
      Catch ex As UnauthorizedAccessException
        Continue For
      Catch ex As IOException
        Return Nothing
      End Try
    Next

    Return Nothing
  End Function

  ''' <summary>
  ''' A missing, null or unreadable file gives a fresh empty state. All history is then lost, so the
  ''' current package becomes eligible again.
  ''' </summary>
  Private Shared Function LoadState(stateFile As String) As AutomaticApiUpdateState
    If Not File.Exists(stateFile) Then Return New AutomaticApiUpdateState()

    Try
      Dim json = File.ReadAllText(stateFile, JsonEncoding)
      Return If(JsonConvert.DeserializeObject(Of AutomaticApiUpdateState)(json), New AutomaticApiUpdateState())
    Catch ex As Exception
      Trace.WriteLine("Automatic API update state is invalid and will be recreated: " & ex.Message)
      Return New AutomaticApiUpdateState()
    End Try
  End Function

  Private Shared Sub SaveState(stateFile As String, state As AutomaticApiUpdateState)
    ' A unique temporary name keeps concurrent or leftover writes from clashing.
    Dim temporaryFile = $"{stateFile}.{Guid.NewGuid():N}.tmp"
    Dim json = JsonConvert.SerializeObject(state, Formatting.Indented)
    File.WriteAllText(temporaryFile, json, JsonEncoding)
    Try
      If File.Exists(stateFile) Then
        ' The new file is written completely before it replaces the old one, so a crash during the
        ' write leaves the old state in place.
        File.Replace(temporaryFile, stateFile, Nothing)
      Else
        File.Move(temporaryFile, stateFile)
      End If
    Finally
      ' Runs only if the replace or move failed. Deleting the orphaned temporary file is best
      ' effort.
      If File.Exists(temporaryFile) Then
        Try
          File.Delete(temporaryFile)
        Catch
        End Try
      End If
    End Try
  End Sub

  ''' <summary>
  ''' Logging never throws. Write failures go to Trace only.
  ''' </summary>
  Private Shared Sub AppendLog(paths As HostingPaths, message As String)
    Try
      Directory.CreateDirectory(paths.LogsDirectory)
      Dim logFile = Path.Combine(paths.LogsDirectory, LogFileName)
      ' Each line starts with a local timestamp that includes its UTC offset.
      File.AppendAllText(logFile, $"{DateTimeOffset.Now:yyyy-MM-dd HH:mm:ss zzz} {message}{Environment.NewLine}", JsonEncoding)
    Catch ex As Exception
      Trace.WriteLine("Automatic API update log could not be written: " & ex.Message)
    End Try
  End Sub
End Class

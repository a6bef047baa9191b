Imports System.IO
Imports System.ServiceProcess
Imports System.Net.Http
Imports System.Threading

''' <summary>
''' Coordinates the whole hosting lifecycle: it checks readiness, does the first setup, runs a clean
''' repair, and updates the API with rollback. It drives the store, service, tunnel, deployment,
''' firewall and port helpers in a fixed order.
''' </summary>
Public NotInheritable Class HostingSetupCoordinator
    ''' <summary>
    ''' Passed only to the prerequisite installer. The ten-minute timeout bounds every request that
    ''' installer makes through it. Being Shared, one client is reused by every coordinator
    ''' instance.
    ''' </summary>
    Private Shared ReadOnly InstallerHttpClient As New HttpClient() With {
        .Timeout = TimeSpan.FromMinutes(10)
    }
    ''' <summary>
    ''' Passed only to the endpoint resolver, so each address lookup it makes gives up after ten
    ''' seconds.
    ''' </summary>
    Private Shared ReadOnly StatusHttpClient As New HttpClient() With {
        .Timeout = TimeSpan.FromSeconds(10)
    }
    ''' <summary>
    ''' Used only by the local and public health probes. Redirects are not followed, so a redirect
    ''' response counts as an answer in itself. The three-second timeout keeps each poll attempt
    ''' short inside the thirty-second probe deadlines.
    ''' </summary>
    Private Shared ReadOnly HealthHttpClient As New HttpClient(New HttpClientHandler() With {
        .AllowAutoRedirect = False
    }) With {
        .Timeout = TimeSpan.FromSeconds(3)
    }
    ''' <summary>
    ''' Shared across all instances, so repair and update never overlap anywhere in the process.
    ''' ConfigureAndStartAsync does not take this gate. Repair calls it while already holding the
    ''' gate, and a SemaphoreSlim is not reentrant.
    ''' </summary>
    Private Shared ReadOnly ApiUpdateGate As New SemaphoreSlim(1, 1)
    ''' <summary>
    ''' The folder of the running assembly. The package locator starts its search for the API
    ''' package from here, both in snapshots and before each deployment.
    ''' </summary>
    Private Shared ReadOnly Property ApplicationDirectory As String
        Get
            Return Path.GetDirectoryName(GetType(HostingSetupCoordinator).Assembly.Location)
        End Get
    End Property
    ''' <summary>
    ''' Field initializers run in declaration order, so this instance exists before the store, token
    ''' manager and deployment service receive it. All three therefore resolve the same folders and
    ''' files.
    ''' </summary>
    Private ReadOnly _paths As New HostingPaths()
    Private ReadOnly _store As New HostingSettingsStore(_paths)
    Private ReadOnly _localServiceManager As New WindowsServiceManager()
    Private ReadOnly _tokenServiceManager As New TokenTunnelServiceManager(_paths)
    Private ReadOnly _runtimeDeployment As New HostingRuntimeDeploymentService(_paths)
    Private ReadOnly _firewallManager As New WindowsFirewallManager()
    Private ReadOnly _portChecker As New PortAvailabilityChecker()
    ''' <summary>
    ''' The resolver gets the ten-second status client, so both local-only and full address
    ''' resolution stay bounded.
    ''' </summary>
    Private ReadOnly _endpointResolver As New LocalAccessEndpointResolver(StatusHttpClient)
    Private ReadOnly _prerequisiteInstaller As New HostingPrerequisiteInstaller(InstallerHttpClient)

    ''' <summary>
    ''' Exposes the same tunnel manager the coordinator uses, so callers see the tunnel service this
    ''' class installs and starts.
    ''' </summary>
    Public ReadOnly Property TokenServiceManager As TokenTunnelServiceManager
        Get
            Return _tokenServiceManager
        End Get
    End Property

    ''' <summary>
    ''' Builds a read-only picture of the hosting state without throwing on settings or status read
    ''' errors; those errors go into LastError instead. The database check gates the runtime and
    ''' package checks: when the database is unusable, those checks are skipped and readiness cannot
    ''' be reached.
    ''' </summary>
    Public Function GetSnapshot() As HostingSetupSnapshot
        Dim snapshot As New HostingSetupSnapshot()
        snapshot.Database = HostingDatabaseCompatibilityChecker.CheckStoredConnection()
        If snapshot.Database.CanUseForHosting Then
            snapshot.Dependency = HostingDependencyChecker.CheckAspNetCoreRuntime8()
            snapshot.ApiPackagePath = HostingPackageLocator.ResolveHostedApi(ApplicationDirectory)
            snapshot.ApiPackageAvailable = Directory.Exists(snapshot.ApiPackagePath) AndAlso
                                           Not String.IsNullOrWhiteSpace(HostingPackageLocator.ResolveEntryFile(snapshot.ApiPackagePath))
        Else
            ' A placeholder result marked as not installed. It keeps IsReady false and tells the
            ' user why the dependency was not checked.
            snapshot.Dependency = New DependencyCheckResult(".NET 8 Hosting Bundle", False, "", "Verilənlər bazası uyğun olmadan paket yoxlaması aparılmır.", "https://dotnet.microsoft.com/en-us/download/dotnet/8.0")
        End If

        Try
            snapshot.Settings = _store.Load()
            ' Both the config file and the field checks must pass. A loaded settings object alone
            ' is not taken as proof that setup finished.
            snapshot.IsConfigured = File.Exists(_paths.ConfigFile) AndAlso IsConfigured(snapshot.Settings)
        Catch ex As Exception
            ' A default settings object is substituted so the tunnel and address steps below still
            ' have something to read. This error wins over any status error, because later steps
            ' only fill LastError while it is empty.
            snapshot.LastError = "Hosting ayarları oxunmadı: " & ex.Message
            snapshot.Settings = New HostingSettings()
        End Try

        snapshot.ServiceStatus = _localServiceManager.GetStatus()
        snapshot.ServiceRunning = IsRunning(snapshot.ServiceStatus)
        ' The tunnel service is queried only in token mode. In any other mode it counts as
        ' running, so it never blocks readiness.
        snapshot.TunnelStatus = If(snapshot.Settings.AccessMode = PublicAccessMode.TokenTunnel,
                                   _tokenServiceManager.GetStatus(),
                                   "Not required")
        snapshot.TunnelRunning = snapshot.Settings.AccessMode <> PublicAccessMode.TokenTunnel OrElse
                                 IsRunning(snapshot.TunnelStatus)

        ' Stays Nothing if the status load throws. ResolveAddresses then falls back to settings
        ' and resolved endpoints.
        Dim runtimeStatus As HostingStatus = Nothing
        Try
            runtimeStatus = _store.LoadStatus()
            If String.IsNullOrWhiteSpace(snapshot.LastError) Then
                snapshot.LastError = If(runtimeStatus.LastError, "")
            End If
        Catch ex As Exception
            If String.IsNullOrWhiteSpace(snapshot.LastError) Then
                snapshot.LastError = ex.Message
            End If
        End Try

        ResolveAddresses(snapshot, runtimeStatus)

        ' Ready only when all six conditions hold. A stopped tunnel in token mode is enough to
        ' report not ready, even with the API running.
        snapshot.IsReady = snapshot.Database.CanUseForHosting AndAlso
                           snapshot.Dependency.IsInstalled AndAlso
                           snapshot.ApiPackageAvailable AndAlso
                           snapshot.IsConfigured AndAlso
                           snapshot.ServiceRunning AndAlso
                           snapshot.TunnelRunning

        Return snapshot
    End Function

    ''' <summary>
    ''' Checks the port range and the packaged API, then builds settings that point at the runtime
    ''' copy, not the package source. Only the entry file's name is taken from the source. For
    ''' example, a source entry named Api.dll becomes Api.dll inside the runtime API directory.
    ''' </summary>
    Public Function CreateSettings(accessMode As PublicAccessMode,
                                   localPort As Integer,
                                   publicHostname As String,
                                   rawTunnelToken As String) As HostingSettings
        If localPort < 1 OrElse localPort > 65535 Then
            Throw New HostingOperationException("Lokal port 1-65535 aralığında olmalıdır.")
        End If

        Dim apiSource As String = HostingPackageLocator.ResolveHostedApi(ApplicationDirectory)
        Dim apiEntryFile As String = HostingPackageLocator.ResolveEntryFile(apiSource)
        If Not Directory.Exists(apiSource) OrElse String.IsNullOrWhiteSpace(apiEntryFile) Then
            Throw New HostingOperationException("API paketi tapılmadı. HostedApi qovluğu proqramın yanında olmalıdır.")
        End If

        Dim settings As New HostingSettings() With {
            .ApplicationMode = HostingApplicationMode.AspNetCoreProcess,
            .AccessMode = accessMode,
            .ContentRootPath = _paths.RuntimeHostedApiDirectory,
            .AspNetCoreEntryFile = Path.Combine(_paths.RuntimeHostedApiDirectory, Path.GetFileName(apiEntryFile)),
            .LocalPort = localPort,
            .EnableLocalHosting = True
        }
        ' The tunnel is enabled only in token mode. The token is pulled out of whatever text the
        ' user pasted. The static address starts empty and is filled in by ConfigureAndStartAsync.
        settings.TokenTunnel.Enabled = accessMode = PublicAccessMode.TokenTunnel
        settings.TokenTunnel.PublicHostname = If(publicHostname, "").Trim()
        settings.TokenTunnel.TunnelToken = ComfortTunnelToken.Extract(rawTunnelToken)
        settings.StaticIp.AddressOrHost = ""
        Return settings
    End Function

    ''' <summary>
    ''' Must run after a deployment, because it writes the API settings file into ContentRootPath.
    ''' Database values are copied only when a stored connection exists; otherwise the file is only
    ''' ensured.
    ''' </summary>
    Private Sub PrepareRuntimeApiSettings(settings As HostingSettings, progress As IProgress(Of String))
        progress?.Report("API verilənlər bazası ayarları yenilənir...")
        _runtimeDeployment.EnsureRuntimeAccess()
        HostingApiSettingsSyncService.EnsureSettingsFile(settings.ContentRootPath)
        If DbConnectionStore.Exists(Nothing) Then
            HostingApiSettingsSyncService.SyncFromMiteroStore(settings.ContentRootPath)
        End If
    End Sub

    ''' <summary>
    ''' Repeats the runtime and package checks at action time, since a snapshot shown earlier may be
    ''' stale. Throws before anything is stopped or changed.
    ''' </summary>
    Private Sub EnsurePrerequisitesAndPackage()
        If Not HostingDependencyChecker.CheckAspNetCoreRuntime8().IsInstalled Then
            Throw New HostingOperationException(".NET 8 Hosting Bundle quraşdırılmalıdır.")
        End If

        Dim apiSource As String = HostingPackageLocator.ResolveHostedApi(ApplicationDirectory)
        Dim apiEntryFile As String = HostingPackageLocator.ResolveEntryFile(apiSource)
        If Not Directory.Exists(apiSource) OrElse String.IsNullOrWhiteSpace(apiEntryFile) Then
            Throw New HostingOperationException("API paketi tapılmadı. HostedApi qovluğu proqramın yanında olmalıdır.")
        End If
    End Sub

    Private Shared Sub EnsureDatabaseSupported()
        Dim databaseCheck As HostingDatabaseCheckResult = HostingDatabaseCompatibilityChecker.CheckStoredConnection()
        If Not databaseCheck.CanUseForHosting Then
            Throw New HostingOperationException(databaseCheck.Message)
        End If
    End Sub

    ''' <summary>
    ''' Every validation error is joined with newlines into one exception, so the user sees all
    ''' problems at once.
    ''' </summary>
    Private Shared Sub ValidateForSetup(settings As HostingSettings)
        If settings Is Nothing Then
            Throw New ArgumentNullException(NameOf(settings))
        End If

        Dim validation As HostingValidationResult = settings.Validate(False)
        If Not validation.IsValid Then
            Throw New HostingOperationException(String.Join(Environment.NewLine, validation.Errors))
        End If
    End Sub

    ''' <summary>
    ''' Minimal completeness test: a port in 1–65535 and non-blank content root and entry file
    ''' paths. It says nothing about whether those paths exist.
    ''' </summary>
    Private Shared Function IsConfigured(settings As HostingSettings) As Boolean
        If settings Is Nothing Then
            Return False
        End If

        Return settings.LocalPort >= 1 AndAlso
               settings.LocalPort <= 65535 AndAlso
               Not String.IsNullOrWhiteSpace(settings.ContentRootPath) AndAlso
               Not String.IsNullOrWhiteSpace(settings.AspNetCoreEntryFile)
    End Function

    ''' <summary>
    ''' Trimmed, case-insensitive match against Running; a Nothing status counts as not running.
    ''' </summary>
    Private Shared Function IsRunning(status As String) As Boolean
        Return String.Equals(If(status, "").Trim(), "Running", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' The local URL prefers the one recorded by the running service; otherwise it uses the
    ''' resolved internal address. Port 5080 is used when LocalPort is zero or negative. In static
    ''' mode, an empty configured public URL falls back first to the resolved public URL, then to
    ''' the internal URL, so the public address is never left blank there.
    ''' </summary>
    Private Sub ResolveAddresses(snapshot As HostingSetupSnapshot, runtimeStatus As HostingStatus)
        Dim settings As HostingSettings = snapshot.Settings
        Dim localEndpoints As LocalAccessEndpoints = _endpointResolver.ResolveLocalOnly(If(settings.LocalPort > 0, settings.LocalPort, 5080))
        snapshot.LocalUrl = If(runtimeStatus IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(runtimeStatus.LocalUrl),
                               runtimeStatus.LocalUrl,
                               localEndpoints.InternalUrl)

        If settings.AccessMode = PublicAccessMode.TokenTunnel Then
            snapshot.PublicUrl = settings.TokenTunnel.PublicUrl
            If String.IsNullOrWhiteSpace(snapshot.PublicUrl) AndAlso runtimeStatus IsNot Nothing Then
                snapshot.PublicUrl = runtimeStatus.PublicUrl
            End If
        Else
            snapshot.PublicUrl = settings.StaticIp.PublicUrl
            If String.IsNullOrWhiteSpace(snapshot.PublicUrl) Then
                snapshot.PublicUrl = localEndpoints.PublicUrl
            End If
            If String.IsNullOrWhiteSpace(snapshot.PublicUrl) Then
                snapshot.PublicUrl = localEndpoints.InternalUrl
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True at once if the runtime is already present. Otherwise it is True only when the
    ''' installer reports it started and a fresh check now finds the runtime. A cancelled or
    ''' unfinished install returns False.
    ''' </summary>
    Public Async Function InstallPrerequisiteAsync(progress As IProgress(Of HostingOperationProgress)) As Task(Of Boolean)
        EnsureDatabaseSupported()

        If HostingDependencyChecker.CheckAspNetCoreRuntime8().IsInstalled Then
            progress?.Report(HostingOperationProgress.Indeterminate(HostingOperationStage.Completed, ".NET 8 Hosting Bundle artıq hazırdır."))
            Return True
        End If

        Dim installerStarted As Boolean = Await _prerequisiteInstaller.InstallHostingBundle8Async(progress)
        Return installerStarted AndAlso HostingDependencyChecker.CheckAspNetCoreRuntime8().IsInstalled
    End Function

    ''' <summary>
    ''' Performs the full first-time setup in order: validate, stop the old service, recover, check
    ''' the port, deploy, install the service, save settings, start, probe, confirm, then open
    ''' tunnel or firewall access. Any step that throws ends the sequence at that point.
    ''' </summary>
    Public Async Function ConfigureAndStartAsync(settings As HostingSettings,
                                                 progress As IProgress(Of String)) As Task
        EnsureDatabaseSupported()
        EnsurePrerequisitesAndPackage()
        ValidateForSetup(settings)
        ' The token is captured before deployment changes the settings object, so the tunnel step
        ' uses exactly what the caller supplied.
        Dim tunnelToken As String = settings.TokenTunnel.TunnelToken
        Dim hasIncomingToken As Boolean = Not String.IsNullOrWhiteSpace(tunnelToken)

        If settings.AccessMode = PublicAccessMode.TokenTunnel Then
            ' A token's format is checked only when one is supplied. A missing token is accepted
            ' only if a managed tunnel service already exists to be restarted.
            If hasIncomingToken AndAlso Not ComfortTunnelToken.LooksValid(tunnelToken) Then
                Throw New HostingOperationException("SelviRo token kodu düzgün deyil. Kod adətən 'eyJ...' ilə başlayır.")
            End If

            If Not hasIncomingToken AndAlso Not _tokenServiceManager.HasManagedDefaultService() Then
                Throw New HostingOperationException("İlk tunel quraşdırması üçün SelviRo token kodu lazımdır.")
            End If
        End If

        ' In static mode the detected public address is stored, or an empty string, before the
        ' settings are saved further down.
        If settings.AccessMode = PublicAccessMode.StaticIp Then
            progress?.Report("Lokal bağlantı ünvanları hazırlanır...")
            Dim localEndpoints As LocalAccessEndpoints = Await _endpointResolver.ResolveAsync(settings.LocalPort)
            settings.StaticIp.AddressOrHost = If(localEndpoints.PublicAddress, "")
        End If

        progress?.Report("Mövcud hosting vəziyyəti yoxlanır...")
        ' The running service is stopped first so that it releases the port and the runtime files
        ' before recovery and deployment touch them.
        Await StopLocalServiceIfRunningAsync(progress)
        progress?.Report("Yarım qalmış hosting əməliyyatları yoxlanılır...")
        ' Any half-finished earlier deployment is settled before a new package is deployed over
        ' it.
        Await Task.Run(Sub() _runtimeDeployment.RecoverInterruptedDeployment())
        progress?.Report($"{settings.LocalPort} portu yoxlanır...")
        ' Throws if the port is still taken after about fifteen seconds, before any file is
        ' replaced.
        Await WaitForTcpPortAvailableAsync(settings.LocalPort, progress)

        ' Deployment rewrites the settings' content root and entry file, so it must come before
        ' the save below.
        Await DeployAndPrepareApiAsync(settings, progress)

        progress?.Report("Hosting servisi quraşdırılır...")
        Await Task.Run(Sub() _localServiceManager.InstallOrUpdate(_paths.RuntimeServiceExecutable))
        progress?.Report("Ayarlar təhlükəsiz saxlanır...")
        ' Settings are saved before Start, so the stored values already match the freshly deployed
        ' package when the service starts.
        Await Task.Run(Sub() _store.Save(settings))
        progress?.Report("Hosting servisi başladılır...")
        Await Task.Run(Sub() _localServiceManager.Start())
        ' The package is confirmed only after the local API has answered. If the probe throws,
        ' confirmation is skipped and the exception propagates.
        Await WaitForLocalApiAsync(settings.LocalPort, progress)
        Await Task.Run(Sub() _runtimeDeployment.ConfirmCurrentPackage())

        If settings.AccessMode = PublicAccessMode.TokenTunnel Then
            ' A new token installs or updates the tunnel service. Without one, the existing
            ' managed service is simply started.
            If hasIncomingToken Then
                progress?.Report("Tunel servisi quraşdırılır və başladılır...")
                Await _tokenServiceManager.EnsureInstalledAndStartedAsync(tunnelToken)
            Else
                progress?.Report("Mövcud tunel servisi başladılır...")
                Await Task.Run(Sub() _tokenServiceManager.StartExistingManagedService())
            End If

        Else
            progress?.Report("Windows firewall qaydası yoxlanır...")
            ' Static mode exposes the API directly, so the local port is opened inbound on the
            ' Windows firewall instead.
            Await Task.Run(Sub() _firewallManager.EnsureInboundPortOpen(settings.LocalPort))
        End If

        progress?.Report("Quraşdırma tamamlandı. Servislər işləyir.")
    End Function

    ''' <summary>
    ''' Rebuilds hosting from scratch while keeping the stored settings and tunnel token. It runs
    ''' under the shared gate, so it waits for any update or repair already in progress.
    ''' </summary>
    Public Async Function RepairServicesAsync(progress As IProgress(Of String),
                                              Optional cancellationToken As CancellationToken = Nothing) As Task
        ' A zero count means another operation holds the gate. The message is only informational;
        ' the wait below still happens.
        If ApiUpdateGate.CurrentCount = 0 Then
            progress?.Report("Davam edən hosting əməliyyatının tamamlanması gözlənilir...")
        End If
        ' The gate is acquired before the Try. If the wait is cancelled, the Finally does not
        ' release a gate this call never took.
        Await ApiUpdateGate.WaitAsync(cancellationToken)

        Try
            EnsureDatabaseSupported()
            EnsurePrerequisitesAndPackage()

            ' The settings are read into memory before anything is deleted. This copy is what gets
            ' written back into the emptied folder later.
            Dim currentSettings As HostingSettings = _store.Load()
            If Not File.Exists(_paths.ConfigFile) OrElse Not IsConfigured(currentSettings) Then
                Throw New HostingOperationException("Əvvəlcə addım-addım hosting quraşdırmasını tamamlayın.")
            End If

            ' Checked before anything is stopped or deleted, so a missing tunnel service aborts
            ' the repair with nothing changed.
            If currentSettings.AccessMode = PublicAccessMode.TokenTunnel AndAlso
               Not _tokenServiceManager.HasManagedDefaultService() Then
                Throw New HostingOperationException("SelviRo tunel servisi tapılmadı. Tokeni itirməmək üçün tam bərpa başlamadı.")
            End If

            cancellationToken.ThrowIfCancellationRequested()
            progress?.Report("Tunel tokeni qorunur və servislər dayandırılır...")
            If currentSettings.AccessMode = PublicAccessMode.TokenTunnel Then
                ' Passing the token to Task.Run only prevents a task that has not started yet.
                ' Once the stop is running, it finishes regardless.
                Await Task.Run(Sub() _tokenServiceManager.StopExistingManagedServiceForCleanRepair(), cancellationToken)
            End If

            Try
                cancellationToken.ThrowIfCancellationRequested()
                progress?.Report("Köhnə lokal hosting servisi silinir...")
                Await Task.Run(Sub() _localServiceManager.RemoveForCleanRepair(_paths.RuntimeDirectory), cancellationToken)
            Catch ex As OperationCanceledException When currentSettings.AccessMode = PublicAccessMode.TokenTunnel
                ' The tunnel was stopped above; bring it back before the cancellation propagates.
                _tokenServiceManager.StartExistingManagedService()
                Throw
            End Try

            progress?.Report("Köhnə hosting qovluğu tam təmizlənir...")
            ' No cancellation checks follow this point, so once the installation root is being
            ' deleted the repair runs through to rebuilding.
            Await Task.Run(Sub() _runtimeDeployment.DeleteInstallationRootForCleanRepair())

            progress?.Report("Hosting ayarları təmiz qovluqda bərpa edilir...")
            Await Task.Run(Sub() _store.Save(currentSettings))

            If currentSettings.AccessMode = PublicAccessMode.TokenTunnel Then
                progress?.Report("Tunel proqramı yenidən qurulur; saxlanmış token istifadə ediləcək...")
                ' Only the tunnel program is restored here. Its start is left to
                ' ConfigureAndStartAsync, which finds no incoming token in the settings and
                ' restarts the existing managed service.
                Await _tokenServiceManager.EnsureManagedServiceBinaryAsync()
            End If

            progress?.Report("API və lokal hosting sıfırdan quraşdırılır...")
            ' Reuses the full setup path while this method holds the gate. That setup path never
            ' takes the gate itself, so no deadlock occurs.
            Await ConfigureAndStartAsync(currentSettings, progress)

            If currentSettings.AccessMode = PublicAccessMode.TokenTunnel Then
                ' In token mode the repair counts as done only when the public URL from the
                ' settings answers with a status below 500.
                Await WaitForPublicApiAsync(currentSettings.TokenTunnel.PublicUrl, progress)
            End If

            progress?.Report("Hosting tam silinib sıfırdan quruldu; tunel tokeni qorundu.")
        Finally
            ' Runs on success, failure or cancellation after the gate was taken, so a failed
            ' repair never blocks later updates.
            ApiUpdateGate.Release()
        End Try
    End Function

    ''' <summary>
    ''' Serialises updates and repairs through the shared gate. All the update and rollback logic
    ''' lives in UpdateApiCoreAsync.
    ''' </summary>
    Public Async Function UpdateApiAsync(progress As IProgress(Of String),
                                         Optional cancellationToken As CancellationToken = Nothing) As Task
        If ApiUpdateGate.CurrentCount = 0 Then
            progress?.Report("Davam edən API yeniləməsinin tamamlanması gözlənilir...")
        End If
        Await ApiUpdateGate.WaitAsync(cancellationToken)

        Try
            Await UpdateApiCoreAsync(progress, cancellationToken)
        Finally
            ApiUpdateGate.Release()
        End Try
    End Function

    ''' <summary>
    ''' Replaces the deployed API with the packaged one and restarts the service. On failure it
    ''' tries to bring the previous state back, then reports both the original error and any
    ''' rollback error.
    ''' </summary>
    Private Async Function UpdateApiCoreAsync(progress As IProgress(Of String),
                                              cancellationToken As CancellationToken) As Task
        cancellationToken.ThrowIfCancellationRequested()

        EnsureDatabaseSupported()
        EnsurePrerequisitesAndPackage()

        Dim currentSettings As HostingSettings = _store.Load()
        If Not File.Exists(_paths.ConfigFile) OrElse Not IsConfigured(currentSettings) Then
            Throw New HostingOperationException("Əvvəlcə addım-addım hosting quraşdırmasını tamamlayın.")
        End If

        ' The flag marks the point after which the runtime files have changed. Before it, recovery
        ' only restarts the service; after it, the previous package is restored.
        Dim apiDeployed As Boolean = False
        Dim deploymentFailure As Exception = Nothing
        Dim rollbackFailure As Exception = Nothing
        Dim failureDetails As String
        Dim failureMessage As String

        Try
            cancellationToken.ThrowIfCancellationRequested()
            progress?.Report("Hosting servisi dayandırılır...")
            Await StopLocalServiceIfRunningAsync(progress, cancellationToken)

            cancellationToken.ThrowIfCancellationRequested()
            progress?.Report("Yarım qalmış əvvəlki yeniləmə yoxlanılır...")
            Await Task.Run(Sub() _runtimeDeployment.RecoverInterruptedDeployment(), cancellationToken)

            cancellationToken.ThrowIfCancellationRequested()
            progress?.Report($"{currentSettings.LocalPort} portu yoxlanır...")
            Await WaitForTcpPortAvailableAsync(currentSettings.LocalPort, progress, cancellationToken)

            cancellationToken.ThrowIfCancellationRequested()
            Await DeployRuntimePackageAsync(currentSettings, progress, cancellationToken)
            ' If DeployRuntimePackageAsync itself throws, the flag stays False and the fallback
            ' below only restarts the service.
            apiDeployed = True

            cancellationToken.ThrowIfCancellationRequested()
            PrepareRuntimeApiSettings(currentSettings, progress)

            cancellationToken.ThrowIfCancellationRequested()
            progress?.Report("Hosting servisi yoxlanır...")
            Await Task.Run(Sub() _localServiceManager.InstallOrUpdate(_paths.RuntimeServiceExecutable))

            cancellationToken.ThrowIfCancellationRequested()
            Await Task.Run(Sub() _store.Save(currentSettings))

            cancellationToken.ThrowIfCancellationRequested()
            progress?.Report("Hosting yenidən başladılır...")
            Await Task.Run(Sub() _localServiceManager.Start())
            Await WaitForLocalApiAsync(currentSettings.LocalPort, progress, cancellationToken)

            cancellationToken.ThrowIfCancellationRequested()
            Await Task.Run(Sub() _runtimeDeployment.ConfirmCurrentPackage(), cancellationToken)

            progress?.Report("API yeniləndi və hosting yenidən başladıldı.")
            ' A successful update returns here, skipping all failure handling below.
            Return
        Catch ex As Exception
            deploymentFailure = ex
        End Try

        ' A rollback error is recorded rather than thrown, so the original failure is still
        ' reported.
        If apiDeployed Then
            Try
                Await RestorePreviousApiAsync(currentSettings, progress)
            Catch ex As Exception
                rollbackFailure = ex
            End Try
        Else
            Try
                ' The old service is restarted only if it is not already running, which is the
                ' case when the stop step never ran or failed.
                If Not IsRunning(_localServiceManager.GetStatus()) Then
                    Await Task.Run(Sub() _localServiceManager.Start())
                End If
            Catch ex As Exception
                rollbackFailure = ex
            End Try
        End If

        ' The full details always start with the deployment exception. Any rollback exception is
        ' appended under its own heading for the log.
        failureDetails = deploymentFailure.ToString()
        If rollbackFailure IsNot Nothing Then
            failureMessage = deploymentFailure.Message & " Köhnə API də avtomatik bərpa edilə bilmədi."
            failureDetails &= Environment.NewLine & Environment.NewLine & "Rollback error:" & Environment.NewLine & rollbackFailure.ToString()
        Else
            failureMessage = deploymentFailure.Message
        End If

        ' A cancellation whose recovery succeeded is reported as a plain cancellation carrying the
        ' caller's token. A cancellation whose recovery failed becomes a hosting error with the
        ' log path.
        If TypeOf deploymentFailure Is OperationCanceledException AndAlso rollbackFailure Is Nothing Then
            Throw New OperationCanceledException("API yeniləməsi istifadəçi tərəfindən təhlükəsiz dayandırıldı.", deploymentFailure, cancellationToken)
        End If

        Throw New HostingOperationException(
            failureMessage,
            _paths.ServiceLogFile, failureDetails)
    End Function

    ''' <summary>
    ''' Called with no cancellation token, so a rollback started after a cancellation still runs to
    ''' completion. It repeats the install, save, start and probe steps, this time on the previous
    ''' package.
    ''' </summary>
    Private Async Function RestorePreviousApiAsync(settings As HostingSettings, progress As IProgress(Of String)) As Task
        progress?.Report("Yeniləmə tamamlanmadı. Köhnə API bərpa edilir...")
        Await StopLocalServiceIfRunningAsync(progress)
        Await Task.Run(Sub() _runtimeDeployment.RestorePreviousPackage())
        Await Task.Run(Sub() _localServiceManager.InstallOrUpdate(_paths.RuntimeServiceExecutable))
        Await Task.Run(Sub() _store.Save(settings))
        Await Task.Run(Sub() _localServiceManager.Start())
        Await WaitForLocalApiAsync(settings.LocalPort, progress)
    End Function

    ''' <summary>
    ''' Any HTTP response from the loopback root counts as alive, even an error status, because only
    ''' exceptions are retried. The loop tests the deadline after each try, so at least one attempt
    ''' is always made. A service that answers on its third try waits about two seconds in total.
    ''' </summary>
    Private Shared Async Function WaitForLocalApiAsync(localPort As Integer,
                                                       progress As IProgress(Of String),
                                                       Optional cancellationToken As CancellationToken = Nothing) As Task
        progress?.Report("API-nin işləməsi yoxlanır...")

        Dim healthUrl As String = $"http://127.0.0.1:{localPort}/"
        Dim deadline As Date = Date.UtcNow.AddSeconds(30)
        Dim lastException As Exception = Nothing

        Do
            cancellationToken.ThrowIfCancellationRequested()
            Try
                Using response As HttpResponseMessage = Await HealthHttpClient.GetAsync(healthUrl, cancellationToken)
                    Return
                End Using
            Catch ex As Exception
                lastException = ex
            End Try
            Await Task.Delay(1000, cancellationToken)
        Loop While Date.UtcNow < deadline

        ' Holds the last connection error seen, or nothing if every attempt failed without one
        ' before the deadline.
        Dim details As String = If(lastException Is Nothing, "", lastException.ToString())
        Throw New HostingOperationException(
            "API başladıldı, amma lokal bağlantı yoxlamasına cavab vermədi.", "", details)
    End Function

    ''' <summary>
    ''' Unlike the local probe, this one accepts only statuses below 500. A 5xx answer is treated
    ''' like no answer and retried until the thirty-second deadline.
    ''' </summary>
    Private Shared Async Function WaitForPublicApiAsync(publicUrl As String,
                                                        progress As IProgress(Of String),
                                                        Optional cancellationToken As CancellationToken = Nothing) As Task
        If String.IsNullOrWhiteSpace(publicUrl) Then
            Throw New HostingOperationException("Tunelin xarici ünvanı ayarlarda tapılmadı.")
        End If

        Dim baseUri As Uri = Nothing
        ' Trailing slashes are trimmed and exactly one is added back, so a URL entered with or
        ' without a final slash probes the same root.
        If Not Uri.TryCreate(publicUrl.Trim().TrimEnd("/"c) & "/", UriKind.Absolute, baseUri) Then
            Throw New HostingOperationException("Tunelin xarici ünvanı düzgün deyil.")
        End If

        progress?.Report("Xarici hosting bağlantısı yoxlanır...")

        Dim deadline As Date = Date.UtcNow.AddSeconds(30)
        Dim lastException As Exception = Nothing
        Dim lastStatusCode As Integer? = Nothing

        Do
            cancellationToken.ThrowIfCancellationRequested()
            Try
                Using response As HttpResponseMessage = Await HealthHttpClient.GetAsync(baseUri, cancellationToken)
                    lastStatusCode = CInt(response.StatusCode)
                    If lastStatusCode.Value < 500 Then
                        Return
                    End If
                End Using
            Catch ex As Exception
                lastException = ex
            End Try
            Await Task.Delay(1000, cancellationToken)
        Loop While Date.UtcNow < deadline

        ' Prefers the last exception, even if later attempts got 5xx answers. Otherwise it reports
        ' the last status code, or nothing if no attempt completed.
        Dim details As String = If(lastException IsNot Nothing,
                                   lastException.ToString(),
                                   If(lastStatusCode Is Nothing, "", "HTTP status: " & lastStatusCode.Value.ToString()))
        Throw New HostingOperationException(
            "Servislər başladıldı, amma xarici hosting ünvanı cavab vermədi.", "", details)
    End Function

    ''' <summary>
    ''' Polls about every half second for up to fifteen seconds, roughly thirty checks. An empty
    ''' conflict message means the port is free. On timeout the last conflict message becomes the
    ''' error.
    ''' </summary>
    Private Async Function WaitForTcpPortAvailableAsync(localPort As Integer,
                                                        progress As IProgress(Of String),
                                                        Optional cancellationToken As CancellationToken = Nothing) As Task
        Dim deadline As Date = Date.UtcNow.AddSeconds(15)
        Dim conflictMessage As String = ""
        Do
            cancellationToken.ThrowIfCancellationRequested()
            conflictMessage = _portChecker.GetTcpPortConflictMessage(localPort)
            If String.IsNullOrWhiteSpace(conflictMessage) Then
                Return
            End If

            progress?.Report($"{localPort} portunun boşalması gözlənilir...")
            Await Task.Delay(500, cancellationToken)
        Loop While Date.UtcNow < deadline
        Throw New HostingOperationException(conflictMessage)
    End Function

    ''' <summary>
    ''' Files are deployed first because the settings preparation writes into the newly deployed
    ''' content root.
    ''' </summary>
    Private Async Function DeployAndPrepareApiAsync(settings As HostingSettings, progress As IProgress(Of String)) As Task
        Await DeployRuntimePackageAsync(settings, progress)
        PrepareRuntimeApiSettings(settings, progress)
    End Function

    ''' <summary>
    ''' Changes the caller's settings object in place, using the paths the deployment actually
    ''' produced. Callers save that same object afterwards, so the stored config follows the
    ''' deployed files.
    ''' </summary>
    Private Async Function DeployRuntimePackageAsync(settings As HostingSettings,
                                                     progress As IProgress(Of String),
                                                     Optional cancellationToken As CancellationToken = Nothing) As Task
        progress?.Report("API və servis faylları yenilənir...")
        Dim deploymentResult As HostingDeploymentResult = Await Task.Run(Function() _runtimeDeployment.DeployLatestPackage(ApplicationDirectory, cancellationToken))

        settings.ContentRootPath = deploymentResult.RuntimeHostedApiDirectory
        settings.AspNetCoreEntryFile = deploymentResult.RuntimeEntryFile
        settings.ApplicationMode = HostingApplicationMode.AspNetCoreProcess
        settings.EnableLocalHosting = True
    End Function

    Private Async Function StopLocalServiceIfRunningAsync(progress As IProgress(Of String),
                                                          Optional cancellationToken As CancellationToken = Nothing) As Task
        cancellationToken.ThrowIfCancellationRequested()
        Dim localServiceStatus As String = _localServiceManager.GetStatus()
        ' Only Stopped and Not installed skip the stop. Any other status text, including pending
        ' states, triggers a stop.
        If localServiceStatus.Equals("Stopped", StringComparison.OrdinalIgnoreCase) OrElse
           localServiceStatus.Equals("Not installed", StringComparison.OrdinalIgnoreCase) Then
            Return
        End If

        progress?.Report("Lokal hosting servisi dayandırılır...")
        ' The stop and a fixed two-second pause both run off the calling thread, and finish before
        ' the recovery and port checks that follow.
        Await Task.Run(Sub()
                           _localServiceManager.StopForDeployment(_paths.RuntimeDirectory)
                           Threading.Thread.Sleep(TimeSpan.FromSeconds(2))
                       End Sub)
        cancellationToken.ThrowIfCancellationRequested()
    End Function

End Class

Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.ServiceProcess
Imports System.Text
Imports System.Threading.Tasks

''' <summary>
''' Runs an ordered health check of the hosting setup and returns a report object. RunAsync drives
''' every probe in a fixed sequence and records one item per component, each with a state, a
''' summary, details and an optional repair action. Settings loaded at the start feed the local API,
''' tunnel, DNS, external and phone API probes, so a missing or unreadable setup file makes all of
''' those fail or be skipped. The runtime status read early is reused for the evidence section.
''' After the probes, the most important failure becomes the diagnosis, and the whole report is
''' written to a log file whose path is stored on the report.
''' </summary>
Public NotInheritable Class HostingDiagnosticService
    ''' <summary>
    ''' One client is shared by every probe. Redirects are not followed, so a 3xx reply is judged as
    ''' it stands rather than by where it points. Any request slower than six seconds throws and is
    ''' recorded as a failed connection.
    ''' </summary>
    Private Shared ReadOnly Http As HttpClient = New HttpClient(New HttpClientHandler With {
        .AllowAutoRedirect = False
    }) With {
        .Timeout = TimeSpan.FromSeconds(6)
    }
    ''' <summary>
    ''' Built once in the constructor and read by the instance checks; the static probes take
    ''' everything they need through their parameters.
    ''' </summary>
    Private ReadOnly _paths As HostingPaths
    Private ReadOnly _store As HostingSettingsStore
    Private ReadOnly _localService As WindowsServiceManager
    Private ReadOnly _tunnelService As TokenTunnelServiceManager

    Public Sub New()
        _paths = New HostingPaths()
        _store = New HostingSettingsStore(_paths)
        _localService = New WindowsServiceManager()
        _tunnelService = New TokenTunnelServiceManager(_paths)
    End Sub

    Public ReadOnly Property LogsDirectory As String
        Get
            Return _paths.LogsDirectory
        End Get
    End Property

    ''' <summary>
    ''' The order matters: settings and status must be read before the probes that use them, the SQL
    ''' library check must run before the phone API check that takes its result, and the diagnosis
    ''' must be built only after every item is added.
    ''' </summary>
    Public Async Function RunAsync() As Task(Of HostingDiagnosticReport)
        Dim report As New HostingDiagnosticReport()
        Dim settings As HostingSettings = Nothing
        Dim status As HostingStatus = Nothing

        Try
            ' If the file is missing, or Load or Validate throws, settings stays Nothing. Every
            ' later check that needs an address then falls into its failure branch.
            If Not File.Exists(_paths.ConfigFile) Then
                Add(report, "Quraşdırma ayarları", HostingDiagnosticState.Failed, "Hosting konfiqurasiyası tapılmadı.", "Əvvəl mobil hosting quraşdırmasını tamamlayın.")
            Else
                settings = _store.Load()
                Dim validation = settings.Validate(False)
                If validation.IsValid Then
                    Add(report, "Quraşdırma ayarları", HostingDiagnosticState.Healthy, "Konfiqurasiya oxundu.", $"Lokal port: {settings.LocalPort}; yayım: {If(settings.AccessMode = PublicAccessMode.TokenTunnel, "tunel", "lokal/port")}.")
                Else
                    Add(report, "Quraşdırma ayarları", HostingDiagnosticState.Failed, "Konfiqurasiya natamamdır.", String.Join(" ", validation.Errors))
                End If
            End If
        Catch ex As Exception
            Add(report, "Quraşdırma ayarları", HostingDiagnosticState.Failed, "Konfiqurasiya oxuna bilmədi.", SafeMessage(ex))
        End Try

        ' Any exception from the service manager becomes "Oxunmadı: ..." text. That text is not
        ' "Running", so the service is reported as stopped and the text is shown as its status.
        Dim localServiceStatus = SafeServiceStatus(Function() _localService.GetStatus())
        If IsRunning(localServiceStatus) Then
            Add(report, "Hosting Windows servisi", HostingDiagnosticState.Healthy, "Windows servisi işləyir.", "GalteLinService")
        Else
            ' The service manager reports an uninstalled service as the literal "Not installed",
            ' and only that text picks the "not installed" summary.
            Add(report, "Hosting Windows servisi", HostingDiagnosticState.Failed, If(localServiceStatus.Equals("Not installed", StringComparison.OrdinalIgnoreCase), "Hosting servisi quraşdırılmayıb.", "Hosting servisi dayanıb."), "Windows statusu: " & localServiceStatus)
        End If

        Try
            ' status is kept even when the checks below fail, because AddRecentEvidence reads it
            ' later. It stays Nothing only if LoadStatus throws.
            status = _store.LoadStatus()
            ' The age is computed before the MinValue test. An unset timestamp gives a huge age,
            ' and the MinValue branch is tested first so that case is not reported as stale.
            Dim age = DateTimeOffset.Now - status.UpdatedAt
            If status.UpdatedAt = DateTimeOffset.MinValue Then
                Add(report, "Servis statusu", HostingDiagnosticState.Warning, "Servisdən hələ status alınmayıb.", "service-status.json boşdur və ya köhnə versiyadandır.")
            ElseIf age > TimeSpan.FromSeconds(20) Then
                Add(report, "Servis statusu", HostingDiagnosticState.Failed, "Servis işləyir görünsə də status yenilənmir.", $"Son status: {status.UpdatedAt.LocalDateTime:dd.MM.yyyy HH:mm:ss} ({Math.Max(0, CInt(age.TotalSeconds))} saniyə əvvəl).")
            ElseIf Not status.LocalHostRunning Then
                ' The detail is the first non-blank of the listed messages. The literal at the end
                ' means a text is always available.
                Add(report, "Servis statusu", HostingDiagnosticState.Failed, "Servis açıqdır, amma API prosesi işləmir.", FirstNotEmpty(status.LastError, status.LastFailureMessage, status.HostedAppLastLine, "API prosesi başlamayıb."))
            Else
                Add(report, "Servis statusu", HostingDiagnosticState.Healthy, "Servis statusu yenilənir və API prosesi aktivdir.", BuildRuntimeDetails(status))
            End If
        Catch ex As Exception
            Add(report, "Servis statusu", HostingDiagnosticState.Warning, "Servis status faylı oxunmadı.", SafeMessage(ex))
        End Try

        ' The local probe uses the loopback address from settings, so it tests the API process
        ' without DNS or the tunnel.
        If settings IsNot Nothing Then
            Await CheckHttpAsync(report, "Lokal API", settings.LoopbackUrl, "Lokal API cavab verir.", "Lokal API-yə bağlantı alınmadı.").ConfigureAwait(False)
        Else
            Add(report, "Lokal API", HostingDiagnosticState.Failed, "Lokal ünvan müəyyən edilə bilmədi.", "Hosting ayarları hazır deyil.")
        End If

        Await CheckDatabaseAsync(report).ConfigureAwait(False)
        ' The value returned here tells whether the packaged SNI library exists to restore from.
        ' CheckMobileApiAsync uses it to decide whether to offer the repair action.
        Dim requiredApiFilesReady = CheckRequiredApiFiles(report)

        ' Without settings this takes the else branch, so the tunnel is reported as not required
        ' even though the access mode is unknown.
        If settings IsNot Nothing AndAlso settings.AccessMode = PublicAccessMode.TokenTunnel Then
            Dim tunnelStatus = SafeServiceStatus(Function() _tunnelService.GetStatus())
            If IsRunning(tunnelStatus) Then
                Add(report, "Tunel servisi", HostingDiagnosticState.Healthy, "Tunel Windows servisi işləyir.", "Servis: cloudflared")
            Else
                Add(report, "Tunel servisi", HostingDiagnosticState.Failed, If(tunnelStatus.Equals("Not installed", StringComparison.OrdinalIgnoreCase), "Tunel servisi quraşdırılmayıb.", "Tunel servisi dayanıb."), "Windows statusu: " & tunnelStatus)
            End If
        Else
            Add(report, "Tunel servisi", HostingDiagnosticState.Healthy, "Bu yayım üsulunda tunel tələb olunmur.", "Lokal/port yayımı seçilib.")
        End If

        ' An empty address makes the DNS, external and phone API checks each record their own
        ' failure instead of throwing.
        Dim publicAddress = If(settings Is Nothing, "", settings.PublicUrl)
        report.PublicUrl = publicAddress
        Await CheckDnsAsync(report, publicAddress).ConfigureAwait(False)
        Await CheckHttpAsync(report, "Xarici bağlantı", publicAddress, "Domen və xarici bağlantı cavab verir.", "Xarici ünvana bağlantı alınmadı.").ConfigureAwait(False)
        Await CheckMobileApiAsync(report, publicAddress, requiredApiFilesReady).ConfigureAwait(False)

        ' Runs after all probes so its item appears last, before the diagnosis looks over the
        ' complete list.
        AddRecentEvidence(report, status)
        report.Diagnosis = BuildDiagnosis(report)
        report.ReportPath = WriteReport(report)
        Return report
    End Function

    ''' <summary>
    ''' Checks for the native SQL library in the runtime API folder. It returns whether a copy
    ''' exists in the installed package folder that BaseDirectory resolves to. That value is the
    ''' same on both paths, whatever the runtime folder holds.
    ''' </summary>
    Private Function CheckRequiredApiFiles(report As HostingDiagnosticReport) As Boolean
        Dim resolvedApi = HostingPackageLocator.ResolveHostedApi(AppDomain.CurrentDomain.BaseDirectory)
        Dim packageSniPath = If(String.IsNullOrWhiteSpace(resolvedApi), "", Path.Combine(resolvedApi, "Microsoft.Data.SqlClient.SNI.dll"))
        ' A blank resolved folder gives an empty path, and the short-circuit then skips
        ' File.Exists.
        Dim repairAvailable = Not String.IsNullOrWhiteSpace(packageSniPath) AndAlso File.Exists(packageSniPath)
        Dim runtimeSniPath = Path.Combine(_paths.RuntimeHostedApiDirectory, "Microsoft.Data.SqlClient.SNI.dll")

        If File.Exists(runtimeSniPath) Then
            Add(report, "API SQL kitabxanası", HostingDiagnosticState.Healthy,
                "SQL native kitabxanası mövcuddur.", runtimeSniPath)
            Return repairAvailable
        End If

        Dim believablePath = "Telefon API-si SQL-ə qoşulmaq üçün bu faylı tələb edir:" & Environment.NewLine &
                             runtimeSniPath & Environment.NewLine & Environment.NewLine &
                             If(repairAvailable,
                                "Yeni fayl proqram paketində mövcuddur. Aşağıdakı 'Hostingi bərpa et' düyməsinə basın.",
                                "Fayl proqram paketində də tapılmadı. Əvvəl Anbar proqramını son versiyaya yeniləyin.")
        ' The repair action is attached only when the packaged copy exists; otherwise the user is
        ' told to update the program first.
        Add(report, "API SQL kitabxanası", HostingDiagnosticState.Failed,
            "Microsoft.Data.SqlClient.SNI.dll yoxdur; telefondan giriş işləməyəcək.",
            believablePath, If(repairAvailable, HostingDiagnosticAction.RepairHosting, HostingDiagnosticAction.None))
        Return repairAvailable
    End Function

    ''' <summary>
    ''' Detects the SNI load failure in a response body. It matches either the DLL name itself, or
    ''' the SNILoadHandle name together with DllNotFoundException. A blank body is never a match.
    ''' </summary>
    Private Shared Function IsSqlNativeLibraryFailure(body As String) As Boolean
        If String.IsNullOrWhiteSpace(body) Then Return False
        Return body.IndexOf("Microsoft.Data.SqlClient.SNI.dll", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
               (body.IndexOf("SNILoadHandle", StringComparison.OrdinalIgnoreCase) >= 0 AndAlso
                body.IndexOf("DllNotFoundException", StringComparison.OrdinalIgnoreCase) >= 0)
    End Function

    ''' <summary>
    ''' Collects failure fields from the runtime status and the tail of the service log. It adds the
    ''' newest tunnel log tail and the latest matching Service Control Manager event, and all of it
    ''' goes into one item.
    ''' </summary>
    Private Sub AddRecentEvidence(report As HostingDiagnosticReport, runtimeStatus As HostingStatus)
        Dim evidence As New List(Of String)()
        If runtimeStatus IsNot Nothing Then
            ' LastFailureMessage takes precedence, so only one of the two error fields is shown.
            If Not String.IsNullOrWhiteSpace(runtimeStatus.LastFailureMessage) Then
                evidence.Add("Son servis xətası: " & runtimeStatus.LastFailureMessage)
            ElseIf Not String.IsNullOrWhiteSpace(runtimeStatus.LastError) Then
                evidence.Add("Son servis xətası: " & runtimeStatus.LastError)
            End If
            If runtimeStatus.HostedAppLastExitCode.HasValue Then
                evidence.Add("API exit code: " & runtimeStatus.HostedAppLastExitCode.Value.ToString())
            End If
            If runtimeStatus.HostedAppRestartCount > 0 Then
                evidence.Add("Bu servis sessiyasında API başlatma sayı: " & runtimeStatus.HostedAppRestartCount.ToString())
            End If
        End If

        ' Reading failures come back as text rather than empty, so an unreadable log still shows
        ' up as evidence.
        Dim serviceLogTail = ReadLastUsefulLines(_paths.ServiceLogFile, 8)
        If Not String.IsNullOrWhiteSpace(serviceLogTail) Then
            evidence.Add("Servis jurnalının sonu:" & Environment.NewLine & serviceLogTail)
        End If

        ' Returns "" or Nothing when no tunnel log exists, and the blank check below covers both.
        Dim tunnelLogPath = FindLatestTunnelLog()
        If Not String.IsNullOrWhiteSpace(tunnelLogPath) Then
            Dim tunnelTail = ReadLastUsefulLines(tunnelLogPath, 5)
            If Not String.IsNullOrWhiteSpace(tunnelTail) Then
                evidence.Add("Tunel əməliyyat jurnalının sonu:" & Environment.NewLine & tunnelTail)
            End If
        End If

        Dim eventText = ReadLatestServiceEvent()
        If Not String.IsNullOrWhiteSpace(eventText) Then
            evidence.Add("Windows hadisəsi: " & eventText)
        End If

        ' Only the runtime status decides the warning. Error lines in the logs or the event text
        ' alone leave the item Healthy.
        Dim hasFailure = runtimeStatus IsNot Nothing AndAlso
                         (Not String.IsNullOrWhiteSpace(runtimeStatus.LastFailureMessage) OrElse
                          Not String.IsNullOrWhiteSpace(runtimeStatus.LastError) OrElse
                          runtimeStatus.HostedAppLastExitCode.HasValue)
        ' Reports a warning for no evidence at all, since nothing confirms that the service has
        ' ever recorded its state.
        If evidence.Count = 0 Then
            Add(report, "Son hadisə / jurnal", HostingDiagnosticState.Warning, "Əvvəlki xəta qeydi tapılmadı.", "Yeni servis versiyası xəta baş verdikdə səbəbi status və jurnal faylına yazacaq.")
        Else
            Add(report, "Son hadisə / jurnal",
                If(hasFailure, HostingDiagnosticState.Warning, HostingDiagnosticState.Healthy),
                If(hasFailure, "Əvvəlki xəta və texniki qeydlər tapıldı.", "Texniki jurnal oxundu."),
                String.Join(Environment.NewLine & Environment.NewLine, evidence))
        End If
    End Sub

    Private Function FindLatestTunnelLog() As String
        Try
            If Not Directory.Exists(_paths.LogsDirectory) Then Return ""
            ' Picks the token-*.log file with the newest last-write time in the top folder only.
            ' FirstOrDefault gives Nothing when none match.
            Return Directory.EnumerateFiles(_paths.LogsDirectory, "token-*.log", SearchOption.TopDirectoryOnly) _
                .OrderByDescending(Function(path) File.GetLastWriteTimeUtc(path)) _
                .FirstOrDefault()
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Walks the System event log from the newest entry backward. It returns the first Service
    ''' Control Manager entry whose message names the hosting service or the tunnel service. Any
    ''' access error returns "".
    ''' </summary>
    Private Shared Function ReadLatestServiceEvent() As String
        Try
            Using log As New EventLog("System")
                ' On an empty log lastIndex is -1 and firstIndex is 0, so the downward loop never
                ' runs.
                Dim lastIndex = log.Entries.Count - 1
                ' At most 251 entries are scanned. With 1000 entries, indexes 999 down to 749 are
                ' checked.
                Dim firstIndex = Math.Max(0, lastIndex - 250)
                For index = lastIndex To firstIndex Step -1
                    Dim entry = log.Entries(index)
                    If Not entry.Source.Equals("Service Control Manager", StringComparison.OrdinalIgnoreCase) Then Continue For
                    Dim message = If(entry.Message, "")
                    If message.IndexOf("GalteLinService", StringComparison.OrdinalIgnoreCase) < 0 AndAlso
                       message.IndexOf("cloudflared", StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
                    Return $"{entry.TimeGenerated:dd.MM.yyyy HH:mm:ss} · Event {entry.InstanceId}: {SingleLine(message, 420)}"
                Next
            End Using
        Catch
        End Try
        Return ""
    End Function

    Private Shared Function ReadLastUsefulLines(path As String, count As Integer) As String
        Try
            If Not File.Exists(path) Then Return ""
            ' Blank lines are dropped before the last count lines are taken, so padding at the end
            ' of a log does not crowd out real lines.
            Dim lines = HostingDiagnosticEnumerableExtensions.TakeLastCompat(File.ReadAllLines(path, Encoding.UTF8).Where(Function(line) Not String.IsNullOrWhiteSpace(line)), count)
            Return String.Join(Environment.NewLine, lines)
        Catch ex As Exception
            Return "Jurnal oxunmadı: " & SafeMessage(ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds the detail text for a healthy status. The timestamp always comes first, and the PID,
    ''' the last output line and any earlier failure follow only when present.
    ''' </summary>
    Private Shared Function BuildRuntimeDetails(status As HostingStatus) As String
        Dim lines As New List(Of String) From {
            "Son status: " & status.UpdatedAt.LocalDateTime.ToString("dd.MM.yyyy HH:mm:ss")
        }
        If status.HostedAppProcessId.HasValue Then
            lines.Add("API PID: " & status.HostedAppProcessId.Value.ToString())
        End If
        If Not String.IsNullOrWhiteSpace(status.HostedAppLastLine) Then lines.Add(status.HostedAppLastLine)
        If Not String.IsNullOrWhiteSpace(status.LastFailureMessage) Then lines.Add("Əvvəlki xəta: " & status.LastFailureMessage)
        Return String.Join(Environment.NewLine, lines)
    End Function

    ''' <summary>
    ''' The first component in this list that has a Failed item gives the diagnosis, whatever order
    ''' the items were added in. For example, if both the database and DNS failed, the database
    ''' message is shown.
    ''' </summary>
    Private Shared Function BuildDiagnosis(report As HostingDiagnosticReport) As String
        ' The phone API and the SQL library come before the local API and the database, so their
        ' more specific causes win over generic connection failures.
        Dim priority = New String() {"Quraşdırma ayarları", "Hosting Windows servisi", "Servis statusu", "API SQL kitabxanası", "Mobil tətbiq API-si", "Lokal API", "Verilənlər bazası", "Tunel servisi", "Domen / DNS", "Xarici bağlantı"}
        For Each component In priority
            Dim failed = report.Items.FirstOrDefault(Function(item) item.Component = component AndAlso item.State = HostingDiagnosticState.Failed)
            If failed IsNot Nothing Then Return failed.Summary & " " & failed.Details
        Next
        ' With no failures, only a warning in the report's overall state changes the message from
        ' the all-healthy text.
        If report.OverallState = HostingDiagnosticState.Warning Then
            Return "Əsas bağlantı işləyir, amma texniki jurnalda diqqət tələb edən qeyd var."
        End If
        Return "Hosting servisi, lokal API, SQL, tunel, domen və xarici bağlantı işləyir."
    End Function

    ''' <summary>
    ''' Saves a plain-text copy of the report in the logs folder. It returns "" instead of throwing,
    ''' so a failed write never loses the report already built.
    ''' </summary>
    Private Function WriteReport(report As HostingDiagnosticReport) As String
        Try
            _paths.EnsureDirectories()
            ' The file name has a timestamp down to the second, so two runs in the same second use
            ' the same file name.
            Dim reportPath = Path.Combine(_paths.LogsDirectory, "hosting-diagnostic-" & DateTime.Now.ToString("yyyyMMdd-HHmmss") & ".log")
            Dim text As New StringBuilder()
            text.AppendLine("SelviRo Hosting diaqnostikası")
            text.AppendLine("Tarix: " & report.CheckedAt.LocalDateTime.ToString("dd.MM.yyyy HH:mm:ss"))
            text.AppendLine("Nəticə: " & report.Diagnosis)
            text.AppendLine("Xarici ünvan: " & If(String.IsNullOrWhiteSpace(report.PublicUrl), "Hazır deyil", report.PublicUrl))
            text.AppendLine("Mobil ünvan: " & If(String.IsNullOrWhiteSpace(report.MobileApiUrl), "Hazır deyil", report.MobileApiUrl))
            text.AppendLine(New String("-"c, 72))
            For Each item In report.Items
                text.AppendLine($"[{item.StateText}] {item.Component}: {item.Summary}")
                If Not String.IsNullOrWhiteSpace(item.Details) Then text.AppendLine(item.Details)
                text.AppendLine()
            Next
            ' UTF-8 is written without a byte order mark.
            File.WriteAllText(reportPath, text.ToString(), New UTF8Encoding(False))
            Return reportPath
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Null summary or details become "", so later blank checks and string joins never see Nothing.
    ''' </summary>
    Private Shared Sub Add(report As HostingDiagnosticReport, component As String, state As HostingDiagnosticState, summary As String, details As String, Optional suggestedAction As HostingDiagnosticAction = HostingDiagnosticAction.None)
        report.Items.Add(New HostingDiagnosticItem() With {
            .Component = component,
            .State = state,
            .Summary = If(summary, ""),
            .Details = If(details, ""),
            .SuggestedAction = suggestedAction
        })
    End Sub

    ''' <summary>
    ''' Turns any exception from a status reader into text, so a failing service query reads as not
    ''' running instead of stopping the run.
    ''' </summary>
    Private Shared Function SafeServiceStatus(reader As Func(Of String)) As String
        Try
            Return reader.Invoke()
        Catch ex As Exception
            Return "Oxunmadı: " & SafeMessage(ex)
        End Try
    End Function

    ''' <summary>
    ''' Matches the enum name "Running", which is the text the service managers return for a running
    ''' service.
    ''' </summary>
    Private Shared Function IsRunning(status As String) As Boolean
        Return String.Equals(status, ServiceControllerStatus.Running.ToString(), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function SafeMessage(ex As Exception) As String
        If ex Is Nothing Then Return "Naməlum xəta."
        ' GetBaseException gives the innermost error, which for wrapped network and SQL errors is
        ' usually the useful one.
        Dim message = If(ex.GetBaseException().Message, ex.Message)
        Return SingleLine(message, 600)
    End Function

    ''' <summary>
    ''' Replaces CR and LF with spaces and trims. Text longer than maxLength is cut and given "...":
    ''' 700 characters at a limit of 600 become 603.
    ''' </summary>
    Private Shared Function SingleLine(value As String, maxLength As Integer) As String
        Dim message = (If(value, "")).Replace(vbCr, " ").Replace(vbLf, " ").Trim()
        If message.Length <= maxLength Then Return message
        Return message.Substring(0, maxLength) & "..."
    End Function

    ''' <summary>
    ''' Returns Nothing if every value is blank.
    ''' </summary>
    Private Shared Function FirstNotEmpty(ParamArray values As String()) As String
        Return values.FirstOrDefault(Function(value) Not String.IsNullOrWhiteSpace(value))
    End Function

    ''' <summary>
    ''' Turns the public address into the address and server host the phone would use, then calls
    ''' the version endpoint. The reply is classed as healthy JSON, a missing SQL native library,
    ''' non-JSON success, or an HTTP error.
    ''' </summary>
    Private Shared Async Function CheckMobileApiAsync(report As HostingDiagnosticReport, publicUrl As String, repairAvailable As Boolean) As Task
        Dim currentApiAddress = ""
        Dim currentServerHost = ""
        Dim payloadError = ""
        ' When TryBuild fails, MobileApiUrl is left unset and the report file shows it as not
        ' ready.
        If Not HostingQrPayloadBuilder.TryBuild(publicUrl, currentApiAddress, currentServerHost, payloadError) Then
            Add(report, "Mobil tətbiq API-si", HostingDiagnosticState.Failed, "Telefon üçün API ünvanı hazırlana bilmədi.", payloadError)
            Return
        End If

        report.MobileApiUrl = currentApiAddress
        ' Trailing slashes are trimmed first, so an address ending in /api/ becomes
        ' …/api/System/version with no double slash.
        Dim mobileCheckUrl = currentApiAddress.TrimEnd("/"c) & "/System/version"
        Try
            Using request As New HttpRequestMessage(HttpMethod.Get, mobileCheckUrl)
                request.Headers.CacheControl = New Headers.CacheControlHeaderValue() With {
                    .NoCache = True
                }
                Using response = Await Http.SendAsync(request).ConfigureAwait(False)
                    Dim body = Await response.Content.ReadAsStringAsync().ConfigureAwait(False)
                    Dim statusCode = CInt(response.StatusCode)
                    Dim contentType = If(response.Content.Headers.ContentType?.MediaType, "")
                    ' Success requires both a 2xx code and a media type containing "json". For
                    ' example, an HTML page served with 200 is not enough.
                    If response.IsSuccessStatusCode AndAlso contentType.IndexOf("json", StringComparison.OrdinalIgnoreCase) >= 0 Then
                        Add(report, "Mobil tətbiq API-si", HostingDiagnosticState.Healthy, "Telefonun istifadə etdiyi API və SQL sorğusu işləyir.", $"HTTP {statusCode} · Baza: {currentServerHost} · {mobileCheckUrl}")
                    ElseIf IsSqlNativeLibraryFailure(body) Then
                        Dim action = If(repairAvailable,
                                        "Aşağıdakı 'Hostingi bərpa et' düyməsinə basın. Tunel tokeni qorunacaq.",
                                        "Bərpa paketi bu proqram qovluğunda tam deyil. Əvvəl Anbar proqramının hotfix fayllarını yeniləyin.")
                        Add(report, "Mobil tətbiq API-si", HostingDiagnosticState.Failed,
                            "Telefon API-si SQL kitabxanasını yükləyə bilmir.",
                            "Microsoft.Data.SqlClient.SNI.dll yoxdur və ya onun native asılılığı yüklənmir." & Environment.NewLine &
                            "Bu səbəbdən telefonda giriş zamanı server xətası yaranır." & Environment.NewLine & Environment.NewLine &
                            action & Environment.NewLine & Environment.NewLine &
                            $"HTTP {statusCode} · {mobileCheckUrl}" & Environment.NewLine &
                            SingleLine(body, 1200),
                            If(repairAvailable, HostingDiagnosticAction.RepairHosting, HostingDiagnosticAction.None))
                    ElseIf response.IsSuccessStatusCode Then
                        Add(report, "Mobil tətbiq API-si", HostingDiagnosticState.Failed,
                            "API JSON əvəzinə başqa məzmun qaytardı.",
                            $"HTTP {statusCode} · Content-Type: {contentType} · {mobileCheckUrl}" & Environment.NewLine &
                            SingleLine(body, 800))
                    Else
                        Add(report, "Mobil tətbiq API-si", HostingDiagnosticState.Failed,
                            $"Telefon API-si HTTP {statusCode} xətası qaytardı.",
                            mobileCheckUrl & Environment.NewLine & SingleLine(body, 1200))
                    End If
                End Using
            End Using
        Catch ex As Exception
            Add(report, "Mobil tətbiq API-si", HostingDiagnosticState.Failed,
                "Telefonun istifadə etdiyi API-yə bağlantı alınmadı.",
                SafeMessage(ex) & Environment.NewLine & mobileCheckUrl)
        End Try
    End Function

    ''' <summary>
    ''' Opens a connection from the stored connection string and runs SELECT 1. This confirms that
    ''' both the server and the login work, not just that the port is reachable.
    ''' </summary>
    Private Shared Async Function CheckDatabaseAsync(report As HostingDiagnosticReport) As Task
        Try
            If Not DbConnectionStore.Exists(Nothing) Then
                Add(report, "Verilənlər bazası", HostingDiagnosticState.Failed, "SQL bağlantı ayarı tapılmadı.", "C:\Miterodb bağlantı faylı mövcud deyil.")
                Return
            End If

            Dim connectionString = DbConnectionStore.ReadConnectionString(Nothing, False)
            Dim builder As New Data.SqlClient.SqlConnectionStringBuilder(connectionString)
            ' Keeps the connect timeout between 1 and 6 seconds. For example, the default 15
            ' becomes 6 and 0 becomes 1, so a dead server cannot stall the run.
            builder.ConnectTimeout = Math.Min(6, Math.Max(1, builder.ConnectTimeout))
            Using connection As New Data.SqlClient.SqlConnection(builder.ConnectionString)
                Await connection.OpenAsync().ConfigureAwait(False)
                Using command = connection.CreateCommand()
                    command.CommandText = "SELECT 1"
                    command.CommandTimeout = 5
                    Await command.ExecuteScalarAsync().ConfigureAwait(False)
                End Using
            End Using
            Add(report, "Verilənlər bazası", HostingDiagnosticState.Healthy, "SQL server və baza cavab verir.", "Baza: " & If(String.IsNullOrWhiteSpace(builder.InitialCatalog), "müəyyən edilməyib", builder.InitialCatalog))
        Catch ex As Exception
            Add(report, "Verilənlər bazası", HostingDiagnosticState.Failed, "SQL bağlantısı alınmadı.", SafeMessage(ex))
        End Try
    End Function

    ''' <summary>
    ''' Resolves the host of the public address. A blank address or one that cannot be parsed fails
    ''' at once, and a literal IP host passes without any lookup.
    ''' </summary>
    Private Shared Async Function CheckDnsAsync(report As HostingDiagnosticReport, publicUrl As String) As Task
        If String.IsNullOrWhiteSpace(publicUrl) Then
            Add(report, "Domen / DNS", HostingDiagnosticState.Failed, "Xarici domen yazılmayıb.", "Hosting ayarlarında xarici ünvan yoxdur.")
            Return
        End If

        Dim publicUri As Uri = Nothing
        If Not Uri.TryCreate(publicUrl, UriKind.Absolute, publicUri) Then
            Add(report, "Domen / DNS", HostingDiagnosticState.Failed, "Xarici ünvan düzgün deyil.", publicUrl)
            Return
        End If

        Dim parsedAddress As IPAddress = Nothing
        If IPAddress.TryParse(publicUri.Host, parsedAddress) Then
            Add(report, "Domen / DNS", HostingDiagnosticState.Healthy, "Xarici ünvan IP ilə qurulub.", publicUri.Host)
            Return
        End If

        Try
            Dim addresses = Await Dns.GetHostAddressesAsync(publicUri.Host).ConfigureAwait(False)
            ' An empty result is turned into an exception so it shares the failure branch with
            ' lookup errors.
            If addresses.Length = 0 Then Throw New InvalidOperationException("DNS heç bir IP ünvanı qaytarmadı.")
            ' Only the first three addresses are listed, to keep the detail short.
            Add(report, "Domen / DNS", HostingDiagnosticState.Healthy, "Domen DNS-də açılır.", publicUri.Host & " → " & String.Join(", ", addresses.Take(3).Select(Function(address) address.ToString())))
        Catch ex As Exception
            Add(report, "Domen / DNS", HostingDiagnosticState.Failed, "Domen DNS-də tapılmadı.", SafeMessage(ex))
        End Try
    End Function

    ''' <summary>
    ''' Any reply below 500, including 3xx and 404, counts as reachable, because only a reply from
    ''' the server is being tested. Server errors, timeouts and connection errors fail.
    ''' </summary>
    Private Shared Async Function CheckHttpAsync(report As HostingDiagnosticReport, component As String, url As String, successText As String, failureText As String) As Task
        If String.IsNullOrWhiteSpace(url) Then
            Add(report, component, HostingDiagnosticState.Failed, failureText, "Ünvan hazır deyil.")
            Return
        End If

        ' Any number of trailing slashes is reduced to exactly one, so the root path is always
        ' requested.
        Dim probeUrl = url.TrimEnd("/"c) & "/"
        Try
            Using request As New HttpRequestMessage(HttpMethod.Get, probeUrl)
                request.Headers.CacheControl = New Headers.CacheControlHeaderValue() With {
                    .NoCache = True
                }

                Using response = Await Http.SendAsync(request).ConfigureAwait(False)
                    Dim statusCode = CInt(response.StatusCode)
                    If statusCode < 500 Then
                        Add(report, component, HostingDiagnosticState.Healthy, successText, $"HTTP {statusCode} · {url}")
                    Else
                        Add(report, component, HostingDiagnosticState.Failed, failureText, $"Server HTTP {statusCode} cavabı qaytardı · {url}")
                    End If
                End Using
            End Using
        Catch ex As Exception
            Add(report, component, HostingDiagnosticState.Failed, failureText, SafeMessage(ex) & Environment.NewLine & url)
        End Try
    End Function
End Class

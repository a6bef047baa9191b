' Defines the hosting configuration model: fixed product constants and default ports, a folder
' layout under the machine-wide application data folder, user-editable settings with derived URLs
' and validation, and a progress record for long-running hosting operations. HostingSettings owns
' one TokenTunnelSettings and one StaticIpSettings, and its AccessMode decides which of them
' supplies PublicUrl and whether the local server binds to loopback or to all interfaces. Validate
' collects every problem it finds instead of stopping at the first one, and returns the shared
' Success instance when the list stays empty. HostingPaths computes every path once in its
' constructor from a single root, and EnsureDirectories creates the folders that the files sit in.
Imports System.IO

''' <summary>
''' One progress report; a TotalBytes of zero or less makes the report indeterminate.
''' </summary>
Public NotInheritable Class HostingOperationProgress
    Public Property Stage As HostingOperationStage
    Public Property Message As String = ""
    Public Property CompletedBytes As Long
    Public Property TotalBytes As Long

    Public ReadOnly Property HasPercentage As Boolean
        Get
            ' Requiring TotalBytes above zero keeps Percentage from dividing by zero.
            Return TotalBytes > 0 AndAlso CompletedBytes >= 0
        End Get
    End Property

    Public ReadOnly Property Percentage As Integer
        Get
            If Not HasPercentage Then Return 0
            ' Computed in floating point, truncated, then clamped to 0..100; for example 1500 of
            ' 4000 bytes gives 37.5, reported as 37, and 5000 of 4000 is clamped to 100.
            Return Math.Max(0, Math.Min(100, CInt(Math.Truncate(CompletedBytes * 100.0 / TotalBytes))))
        End Get
    End Property

    ''' <summary>
    ''' Both byte counts stay zero, so HasPercentage is False and Percentage reports 0.
    ''' </summary>
    Public Shared Function Indeterminate(stage As HostingOperationStage, message As String) As HostingOperationProgress
        Return New HostingOperationProgress With {
            .Stage = stage,
            .Message = message
        }
    End Function

    ''' <summary>
    ''' Byte counts are stored as given; values out of range are only clamped when Percentage is
    ''' read.
    ''' </summary>
    Public Shared Function Determinate(stage As HostingOperationStage, message As String, completedBytes As Long, totalBytes As Long) As HostingOperationProgress
        Return New HostingOperationProgress With {
            .Stage = stage,
            .Message = message,
            .CompletedBytes = completedBytes,
            .TotalBytes = totalBytes
        }
    End Function
End Class

''' <summary>
''' Holds fixed names and download addresses; the private constructor keeps the class from being
''' instantiated.
''' </summary>
Public NotInheritable Class HostingProductInfo
    Public Const DisplayName As String = "GalteLin"
    Public Const ServiceName As String = "GalteLinService"
    Public Const ServiceDisplayName As String = "GalteLin Service"
    Public Const ProgramDataFolderName As String = "GalteLin"
    Public Const DotNetHostingBundleDownloadUrl As String = "https://dotnet.microsoft.com/en-us/download/dotnet/8.0"
    Public Const DotNetHostingBundleInstallerUrl As String = "https://aka.ms/dotnet/8.0/dotnet-hosting-win.exe"
    Public Const PrintAgentDownloadUrl As String = "https://downloads.example/Selviro.Magaza.PrintAgent.exe"

    Private Sub New()
    End Sub

    Public Shared ReadOnly Property TokenAgentWindowsAmd64DownloadUrl As String
        Get
            Return "https://github.com/cloudflare/cloudflared/releases/latest/download/cloudflared-windows-amd64.exe"
        End Get
    End Property
End Class

Public NotInheritable Class MobileApplicationLinks
    Public Const AppleAppStoreUrl As String = "https://apps.apple.com/us/app/selviro-magaza/id6785372687"
    Public Const GooglePlayStoreUrl As String = ""

    Private Sub New()
    End Sub
End Class

Public NotInheritable Class HostingDefaults
    Public Const DefaultLocalPort As Integer = 5080
    Public Const StaticIpHttpPort As Integer = 80

    Private Sub New()
    End Sub
End Class

''' <summary>
''' Read-only paths that all derive from one root; the second constructor accepts any root, and the
''' first supplies the default.
''' </summary>
Public NotInheritable Class HostingPaths
    Public ReadOnly Property ProgramDataDirectory As String
    Public ReadOnly Property LogsDirectory As String
    Public ReadOnly Property TunnelAgentDirectory As String
    Public ReadOnly Property TunnelAgentExe As String
    Public ReadOnly Property RuntimeDirectory As String
    Public ReadOnly Property RuntimeServiceDirectory As String
    Public ReadOnly Property RuntimeHostedApiDirectory As String
    Public ReadOnly Property RuntimeServiceExecutable As String
    Public ReadOnly Property BackupDirectory As String
    Public ReadOnly Property StagingDirectory As String
    Public ReadOnly Property ConfigFile As String
    Public ReadOnly Property StatusFile As String
    Public ReadOnly Property ServiceLogFile As String

    Public Sub New()
        ' The default root is the common application data folder, shared by all users, plus the
        ' product folder name.
        Me.New(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), HostingProductInfo.ProgramDataFolderName))
    End Sub

    Public Sub New(programDataDirectory As String)
        Me.ProgramDataDirectory = programDataDirectory
        ' Nested paths reuse properties assigned just above them, so these assignments must keep
        ' their order.
        LogsDirectory = Path.Combine(programDataDirectory, "logs")
        TunnelAgentDirectory = Path.Combine(programDataDirectory, "token-agent")
        TunnelAgentExe = Path.Combine(TunnelAgentDirectory, "selviro-token-agent.exe")
        RuntimeDirectory = Path.Combine(programDataDirectory, "Runtime")
        RuntimeServiceDirectory = Path.Combine(RuntimeDirectory, "Service")
        RuntimeHostedApiDirectory = Path.Combine(RuntimeDirectory, "HostedApi")
        RuntimeServiceExecutable = Path.Combine(RuntimeServiceDirectory, "GalteLin.Service.exe")
        BackupDirectory = Path.Combine(programDataDirectory, "Backup")
        StagingDirectory = Path.Combine(programDataDirectory, "Staging")
        ConfigFile = Path.Combine(programDataDirectory, "hosting-settings.json")
        StatusFile = Path.Combine(programDataDirectory, "service-status.json")
        ServiceLogFile = Path.Combine(LogsDirectory, "service.log")
    End Sub

    ''' <summary>
    ''' Creates folders only, not the config, status or log files; CreateDirectory also creates
    ''' missing parents and does nothing for a folder that exists, so repeated calls are harmless.
    ''' </summary>
    Public Sub EnsureDirectories()
        Directory.CreateDirectory(ProgramDataDirectory)
        Directory.CreateDirectory(LogsDirectory)
        Directory.CreateDirectory(TunnelAgentDirectory)
        Directory.CreateDirectory(RuntimeDirectory)
        Directory.CreateDirectory(RuntimeServiceDirectory)
        Directory.CreateDirectory(RuntimeHostedApiDirectory)
        Directory.CreateDirectory(BackupDirectory)
        Directory.CreateDirectory(StagingDirectory)
    End Sub
End Class

''' <summary>
''' The nested TokenTunnel and StaticIp objects are created with the settings, so they are not
''' Nothing unless a caller replaces them.
''' </summary>
Public Class HostingSettings
    Public Property ApplicationMode As HostingApplicationMode = HostingApplicationMode.StaticWebsite
    Public Property AccessMode As PublicAccessMode = PublicAccessMode.TokenTunnel
    Public Property ContentRootPath As String = ""
    Public Property AspNetCoreEntryFile As String = ""
    Public Property LocalPort As Integer = HostingDefaults.DefaultLocalPort
    Public Property EnableLocalHosting As Boolean = True
    Public Property TokenTunnel As New TokenTunnelSettings()
    Public Property StaticIp As New StaticIpSettings()

    Public ReadOnly Property LoopbackUrl As String
        Get
            Return $"http://127.0.0.1:{LocalPort}"
        End Get
    End Property

    Public ReadOnly Property BindingUrl As String
        Get
            ' In static IP mode the server listens on all interfaces so outside clients can reach
            ' it directly; every other mode keeps it on loopback.
            If AccessMode = PublicAccessMode.StaticIp Then Return $"http://0.0.0.0:{LocalPort}"
            Return LoopbackUrl
        End Get
    End Property

    Public ReadOnly Property PublicUrl As String
        Get
            ' Only the active mode's address is returned; the other mode's settings are kept but
            ' ignored here.
            If AccessMode = PublicAccessMode.StaticIp Then Return StaticIp.PublicUrl
            Return TokenTunnel.PublicUrl
        End Get
    End Property

    ''' <summary>
    ''' Passing False for requireLocalFiles skips the checks that touch the disk, so settings can be
    ''' checked before the folders or files exist.
    ''' </summary>
    Public Function Validate(Optional requireLocalFiles As Boolean = True) As HostingValidationResult
        Dim errors As New List(Of String)

        If LocalPort < 1 OrElse LocalPort > 65535 Then
            errors.Add("Lokal port 1-65535 aralığında olmalıdır.")
        End If

        ' A content root is required only while local hosting is enabled.
        If EnableLocalHosting AndAlso String.IsNullOrWhiteSpace(ContentRootPath) Then
            errors.Add("HostedApi qovluğu tapılmalıdır.")
        End If

        If requireLocalFiles AndAlso EnableLocalHosting AndAlso Not String.IsNullOrWhiteSpace(ContentRootPath) AndAlso Not Directory.Exists(ContentRootPath) Then
            errors.Add("HostedApi qovluğu tapılmadı.")
        End If

        ' An empty entry file is not reported; only a named file that is missing fails, and only
        ' in ASP.NET Core process mode.
        If requireLocalFiles AndAlso ApplicationMode = HostingApplicationMode.AspNetCoreProcess AndAlso Not String.IsNullOrWhiteSpace(AspNetCoreEntryFile) AndAlso Not File.Exists(AspNetCoreEntryFile) Then
            errors.Add("ASP.NET Core başlatma faylı tapılmadı.")
        End If

        If AccessMode = PublicAccessMode.StaticIp Then
            ' An empty static address is not an error here, even though TryValidateAddressOrHost
            ' would reject it.
            If Not String.IsNullOrWhiteSpace(StaticIp.AddressOrHost) Then
                Dim staticIpError As String = ""
                If Not StaticIp.TryValidateAddressOrHost(staticIpError) Then errors.Add(staticIpError)
            End If
        End If

        If errors.Count = 0 Then Return HostingValidationResult.Success

        Return New HostingValidationResult(False, errors)
    End Function
End Class

''' <summary>
''' HasTunnelToken is True when either the plain or the protected token field is filled.
''' </summary>
Public Class TokenTunnelSettings
    Public Property Enabled As Boolean = True
    Public Property PublicHostname As String = ""
    Public Property ProtectedTunnelToken As String = ""
    Public Property TunnelToken As String = ""

    Public ReadOnly Property HasTunnelToken As Boolean
        Get
            Return Not String.IsNullOrWhiteSpace(TunnelToken) OrElse Not String.IsNullOrWhiteSpace(ProtectedTunnelToken)
        End Get
    End Property

    Public ReadOnly Property PublicUrl As String
        Get
            If String.IsNullOrWhiteSpace(PublicHostname) Then Return ""
            ' A value that already starts with http or https, in any letter case, is returned
            ' unchanged; a bare hostname gets an https prefix.
            If PublicHostname.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse PublicHostname.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then Return PublicHostname
            Return "https://" & PublicHostname
        End Get
    End Property
End Class

Public Class StaticIpSettings
    Public Property AddressOrHost As String = ""

    Public ReadOnly Property PublicUrl As String
        Get
            If String.IsNullOrWhiteSpace(AddressOrHost) Then Return ""
            If AddressOrHost.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse AddressOrHost.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then Return AddressOrHost
            ' A bare address gets plain http, unlike the https default that the tunnel settings
            ' use.
            Return "http://" & AddressOrHost
        End Get
    End Property

    ''' <summary>
    ''' Returns True with an empty message on success; otherwise fills the message and returns
    ''' False. The host is extracted first, then checked as IPv4 if it holds only digits and dots,
    ''' and as a host name otherwise.
    ''' </summary>
    Public Function TryValidateAddressOrHost(ByRef [error] As String) As Boolean
        [error] = ""
        Dim host = ExtractHost(AddressOrHost)
        If String.IsNullOrWhiteSpace(host) Then
            [error] = "Xarici ünvan yazılmalıdır."
            Return False
        End If

        If LooksLikeIPv4(host) Then
            If IsStrictIPv4(host) Then Return True
            [error] = "Xarici IP düzgün deyil. Nümunə: 203.0.113.10"
            Return False
        End If

        ' A value with a space, or one Uri.CheckHostName cannot classify, is rejected; a name such
        ' as api.domain.com is classified as a DNS name and passes.
        If host.Contains(" ") OrElse Uri.CheckHostName(host) = UriHostNameType.Unknown Then
            [error] = "Xarici ünvan düzgün deyil. Nümunə: 203.0.113.10 və ya api.domain.com"
            Return False
        End If
        Return True
    End Function

    Private Shared Function ExtractHost(addressOrHost As String) As String
        ' Nothing is treated as an empty string, and surrounding whitespace is removed before any
        ' parsing.
        Dim raw = (If(addressOrHost, "")).Trim()
        If String.IsNullOrWhiteSpace(raw) Then Return ""

        Dim result As Uri = Nothing
        ' Only absolute http or https URIs are parsed, so a full URL with a port and a path
        ' reduces to its host alone.
        If Uri.TryCreate(raw, UriKind.Absolute, result) AndAlso
           (result.Scheme.Equals(Uri.UriSchemeHttp, StringComparison.OrdinalIgnoreCase) OrElse
            result.Scheme.Equals(Uri.UriSchemeHttps, StringComparison.OrdinalIgnoreCase)) Then
            Return result.Host
        End If
        ' Anything else is used as typed, minus any trailing slashes.
        Return raw.TrimEnd("/"c)
    End Function

    Private Shared Function LooksLikeIPv4(host As String) As Boolean
        If String.IsNullOrEmpty(host) Then Return False
        ' The empty check comes first because All returns True for an empty string.
        Return host.All(Function(character) Char.IsDigit(character) OrElse character = "."c)
    End Function

    Private Shared Function IsStrictIPv4(host As String) As Boolean
        ' Exactly four parts are required; an empty part, as in 1..2.3, fails below, while leading
        ' zeros such as 010 pass because TryParse reads them as 10.
        Dim parts = host.Split("."c)
        If parts.Length <> 4 Then Return False
        For Each part In parts
            Dim segment As Integer
            ' The digit check runs before TryParse so that signs and whitespace, which
            ' Integer.TryParse would accept, are rejected.
            If part.Length = 0 OrElse Not part.All(Function(character) Char.IsDigit(character)) OrElse Not Integer.TryParse(part, segment) OrElse segment < 0 OrElse segment > 255 Then Return False
        Next
        Return True
    End Function
End Class

Public Class HostingValidationResult
    ''' <summary>
    ''' One shared instance with an empty error list, returned whenever validation finds nothing.
    ''' </summary>
    Public Shared ReadOnly Property Success As HostingValidationResult = New HostingValidationResult(True, New List(Of String))
    Public ReadOnly Property IsValid As Boolean
    Public ReadOnly Property Errors As IReadOnlyList(Of String)

    Public Sub New(isValid As Boolean, errors As IReadOnlyList(Of String))
        Me.IsValid = isValid
        Me.Errors = errors
    End Sub
End Class

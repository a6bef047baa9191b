Imports System
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json

''' <summary>
''' Hosting ayarlarını və runtime statusunu paylaşılan ProgramData qovluğunda saxlayır.
''' config.json-dakı düz mətn tunnel token-i yükləmə zamanı təmizlənir.
''' </summary>
Public NotInheritable Class HostingSettingsStore
    Private ReadOnly _paths As HostingPaths
    ''' <summary>
    ''' UTF-8 without a byte-order mark, used for both reading and writing, so the JSON files carry
    ''' no BOM.
    ''' </summary>
    Private Shared ReadOnly JsonEncoding As Encoding = New UTF8Encoding(encoderShouldEmitUTF8Identifier:=False)

    Public Sub New(paths As HostingPaths)
        _paths = paths
    End Sub

    ''' <summary>
    ''' Returns defaults when config.json is absent. Otherwise it deserializes the file and replaces
    ''' a null TokenTunnel or StaticIp with a new instance, so callers can use both without null
    ''' checks. Malformed JSON throws from JsonConvert and is not caught here.
    ''' </summary>
    Public Function Load() As HostingSettings
        _paths.EnsureDirectories()

        If Not File.Exists(_paths.ConfigFile) Then
            Return New HostingSettings()
        End If

        Dim json As String = File.ReadAllText(_paths.ConfigFile, JsonEncoding)
        Dim settings = JsonConvert.DeserializeObject(Of HostingSettings)(json)
        ' DeserializeObject gives Nothing for empty or "null" content, and that case falls back to
        ' defaults.
        If settings Is Nothing Then
            settings = New HostingSettings()
        End If

        If settings.TokenTunnel Is Nothing Then
            settings.TokenTunnel = New TokenTunnelSettings()
        End If

        If settings.StaticIp Is Nothing Then
            settings.StaticIp = New StaticIpSettings()
        End If

        ' A plain tunnel token read from disk is cleared in memory before the settings are
        ' returned. The file keeps it until the next Save.
        settings.TokenTunnel.TunnelToken = ""

        Return settings
    End Function

    Public Sub Save(settings As HostingSettings)
        _paths.EnsureDirectories()
        If settings.TokenTunnel Is Nothing Then
            settings.TokenTunnel = New TokenTunnelSettings()
        End If
        ' The plain token is blanked on the caller's own object before serializing, so the caller
        ' loses it too and config.json is written without it; the protected token is kept.
        settings.TokenTunnel.TunnelToken = ""
        Dim json As String = JsonConvert.SerializeObject(settings, Formatting.Indented)
        WriteAtomically(_paths.ConfigFile, json)
    End Sub

    Public Function LoadStatus() As HostingStatus
        _paths.EnsureDirectories()

        If Not File.Exists(_paths.StatusFile) Then
            Return New HostingStatus()
        End If

        Dim json As String = File.ReadAllText(_paths.StatusFile, JsonEncoding)
        Dim status = JsonConvert.DeserializeObject(Of HostingStatus)(json)
        Return If(status, New HostingStatus())
    End Function

    Public Sub SaveStatus(status As HostingStatus)
        _paths.EnsureDirectories()
        ' Sets UpdatedAt on the caller's object before serializing, so the saved JSON and the
        ' in-memory status agree.
        status.UpdatedAt = DateTimeOffset.Now
        Dim json As String = JsonConvert.SerializeObject(status, Formatting.Indented)
        WriteAtomically(_paths.StatusFile, json)
    End Sub

    ''' <summary>
    ''' Writes the full contents to a temp file next to the target that has a GUID in its name, then
    ''' swaps it in. The target file is touched only after the whole text is on disk, and two
    ''' writers never share a temp name.
    ''' </summary>
    Private Shared Sub WriteAtomically(path As String, contents As String)
        Dim tempPath As String = $"{path}.{Guid.NewGuid():N}.tmp"
        File.WriteAllText(tempPath, contents, JsonEncoding)

        If File.Exists(path) Then
            ' File.Replace needs an existing destination, so the first write uses File.Move
            ' instead. Passing Nothing as the backup path keeps no backup copy.
            File.Replace(tempPath, path, Nothing)
        Else
            File.Move(tempPath, path)
        End If
    End Sub
End Class

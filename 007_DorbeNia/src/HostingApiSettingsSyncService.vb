Imports System.IO
Imports System.Text
Imports Newtonsoft.Json.Linq

Public NotInheritable Class HostingApiSettingsSyncService
    ''' <summary>
    ''' The settings file lives directly in the API directory passed by the caller.
    ''' </summary>
    Private Const SettingsFileName As String = "appsettings.json"
    Private Const ConnectionStringsSectionName As String = "ConnectionStrings"
    Private Const DefaultConnectionBaseName As String = "DefaultConnectionBase"
    Private Const LoggingSectionName As String = "Logging"
    Private Const LogLevelSectionName As String = "LogLevel"
    Private Const AllowedHostsSectionName As String = "AllowedHosts"
    ''' <summary>
    ''' UTF-8 without a byte-order mark is used for both reading and writing the settings file.
    ''' </summary>
    Private Shared ReadOnly JsonEncoding As Encoding = New UTF8Encoding(False)

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Passes no source connection, so the file is only created or completed with defaults. An
    ''' existing non-empty base connection is rebuilt through BuildBaseConnectionString.
    ''' </summary>
    Public Shared Function EnsureSettingsFile(ByVal apiDirectory As String) As String
        ' Unlike log cleanup, a blank or missing directory is an error here and the caller
        ' receives the exception.
        If String.IsNullOrWhiteSpace(apiDirectory) OrElse Not Directory.Exists(apiDirectory) Then
            Throw New DirectoryNotFoundException("HostedApi qovluğu tapılmadı.")
        End If

        Dim settingsPath As String = Path.Combine(apiDirectory, SettingsFileName)
        UpdateSettingsFile(settingsPath, Nothing)
        Return settingsPath
    End Function

    Public Shared Sub SyncFromMiteroStore(ByVal apiDirectory As String)
        If String.IsNullOrWhiteSpace(apiDirectory) OrElse Not Directory.Exists(apiDirectory) Then
            Throw New DirectoryNotFoundException("HostedApi qovluğu tapılmadı.")
        End If

        ' The connection read from DbConnectionStore becomes the merge source for the API's base
        ' connection.
        Dim sourceConnection As String = DbConnectionStore.ReadConnectionString(Nothing, False)
        Dim settingsPath As String = Path.Combine(apiDirectory, SettingsFileName)
        UpdateSettingsFile(settingsPath, sourceConnection)
    End Sub

    Private Shared Sub UpdateSettingsFile(ByVal settingsPath As String, ByVal sourceConnectionString As String)
        ' The path is made absolute so the read and the later write target the same file.
        settingsPath = Path.GetFullPath(settingsPath)

        Dim root As JObject = ReadSettingsRoot(settingsPath)
        ' This must run before the lookups below. It replaces a missing or non-object
        ' ConnectionStrings with an object and adds the key, so connectionStrings is never Nothing
        ' at the next step.
        EnsureDefaultSections(root)
        Dim connectionStrings As JObject = TryCast(root(ConnectionStringsSectionName), JObject)
        Dim defaultConnectionBase As String = ""
        ' If the key holds a JSON null or a non-value token, defaultConnectionBase stays empty.
        Dim defaultToken As JValue = TryCast(connectionStrings(DefaultConnectionBaseName), JValue)
        If defaultToken IsNot Nothing AndAlso defaultToken.Value IsNot Nothing Then
            defaultConnectionBase = defaultToken.Value.ToString()
        End If

        ' There are three outcomes. With a source, its values are merged into the current base.
        ' Without one, an existing base is rebuilt. When both are empty, the placeholder stays as
        ' it is.
        If Not String.IsNullOrWhiteSpace(sourceConnectionString) Then
            ' Hosting panelindəki baza məlumatları dəyişsə belə, mobil API əvvəlki
            ' server/credential məlumatlarını unutmamalıdır. Server, user və password
            ' hələ həmin API üçün doldurulmayıbsa, uğurlu Mitero girişindən götürülür.
            connectionStrings(DefaultConnectionBaseName) = UpdateServerUserPassword(defaultConnectionBase, sourceConnectionString)
        ElseIf Not String.IsNullOrWhiteSpace(defaultConnectionBase) Then
            connectionStrings(DefaultConnectionBaseName) = ApiConnectionStringNormalizer.BuildBaseConnectionString(defaultConnectionBase)
        End If

        ' The whole parsed root is written back indented, so keys this code does not know about
        ' are preserved.
        WriteSettingsRoot(settingsPath, root)
    End Sub

    Private Shared Sub EnsureDefaultSections(ByVal root As JObject)
        Dim logging As JObject = TryCast(root(LoggingSectionName), JObject)
        If logging Is Nothing Then
            logging = New JObject()
            root(LoggingSectionName) = logging
        End If

        Dim logLevel As JObject = TryCast(logging(LogLevelSectionName), JObject)
        If logLevel Is Nothing Then
            logLevel = New JObject()
            logging(LogLevelSectionName) = logLevel
        End If

        ' Only missing keys are added, so values already present in the file are left untouched.
        If logLevel("Default") Is Nothing Then
            logLevel("Default") = "Information"
        End If

        If logLevel("Microsoft.AspNetCore") Is Nothing Then
            logLevel("Microsoft.AspNetCore") = "Warning"
        End If

        Dim connectionStrings As JObject = TryCast(root(ConnectionStringsSectionName), JObject)
        If connectionStrings Is Nothing Then
            connectionStrings = New JObject()
            root(ConnectionStringsSectionName) = connectionStrings
        End If

        ' An empty placeholder makes sure the key exists for the lookup in UpdateSettingsFile.
        If connectionStrings(DefaultConnectionBaseName) Is Nothing Then
            connectionStrings(DefaultConnectionBaseName) = ""
        End If

        If root(AllowedHostsSectionName) Is Nothing Then
            ' A missing AllowedHosts defaults to "*".
            root(AllowedHostsSectionName) = "*"
        End If
    End Sub

    Private Shared Function UpdateServerUserPassword(ByVal currentConnectionString As String, ByVal sourceConnectionString As String) As String
        Return ApiConnectionStringNormalizer.MergeServerCredentialsIntoBase(currentConnectionString, sourceConnectionString)
    End Function

    Private Shared Function ReadSettingsRoot(ByVal settingsPath As String) As JObject
        ' A missing or whitespace-only file starts from an empty object. Malformed JSON, or a
        ' non-object root, makes JObject.Parse throw, and nothing is written.
        If Not File.Exists(settingsPath) Then
            Return New JObject()
        End If

        Dim json As String = File.ReadAllText(settingsPath, JsonEncoding)
        If String.IsNullOrWhiteSpace(json) Then
            Return New JObject()
        End If

        Return JObject.Parse(json)
    End Function

    Private Shared Sub WriteSettingsRoot(ByVal settingsPath As String, ByVal root As JObject)
        Dim fullPath As String = Path.GetFullPath(settingsPath)
        Dim directoryPath As String = Path.GetDirectoryName(fullPath)
        If Not String.IsNullOrWhiteSpace(directoryPath) Then
            Directory.CreateDirectory(directoryPath)
        End If

        ' The read-only attribute is cleared first so the replace step can overwrite the existing
        ' file.
        ClearReadOnly(fullPath)
        ' The temp file is placed in the target's own directory so File.Replace or File.Move
        ' operates within one volume.
        Dim tempPath = Path.Combine(directoryPath, $"{Path.GetFileName(fullPath)}.{Guid.NewGuid():N}.tmp")
        Try
            File.WriteAllText(tempPath, root.ToString(Newtonsoft.Json.Formatting.Indented), JsonEncoding)
            If File.Exists(fullPath) Then
                ' No backup file is kept when replacing; Move is used when the target does not
                ' exist yet.
                File.Replace(tempPath, fullPath, Nothing)
            Else
                File.Move(tempPath, fullPath)
            End If
        Catch
            ' The partial temp file is removed and the original exception is rethrown to the
            ' caller.
            TryDelete(tempPath)
            Throw
        End Try
    End Sub

    Private Shared Sub ClearReadOnly(ByVal filePath As String)
        If Not File.Exists(filePath) Then
            Return
        End If

        Dim attributes As FileAttributes = File.GetAttributes(filePath)
        If (attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
            File.SetAttributes(filePath, attributes And Not FileAttributes.ReadOnly)
        End If
    End Sub

    ''' <summary>
    ''' Errors are swallowed so that cleanup after a failed write cannot replace the exception being
    ''' rethrown.
    ''' </summary>
    Private Shared Sub TryDelete(ByVal filePath As String)
        Try
            If Not String.IsNullOrWhiteSpace(filePath) AndAlso File.Exists(filePath) Then
                File.Delete(filePath)
            End If
        Catch
        End Try
    End Sub
End Class

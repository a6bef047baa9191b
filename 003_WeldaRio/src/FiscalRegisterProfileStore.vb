Imports System.IO
Imports Newtonsoft.Json

''' <summary>
''' Keeps every provider's profile in one JSON dictionary keyed by provider name, and every Load and
''' Save reads the whole file again.
''' </summary>
Friend NotInheritable Class FiscalRegisterProfileStore
    Private Const ProfileFileName As String = "fiscal_register_profiles.json"

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns Nothing for None, for a provider with no stored entry, or when neither the main file
    ''' nor the backup can be read. The object is freshly deserialized, so edits to it persist only
    ''' through Save.
    ''' </summary>
    Public Shared Function Load(provider As FiscalRegisterProvider) As FiscalRegisterProfile
        Dim profiles = LoadAll()
        Dim key = ProviderKey(provider)
        If key = "" OrElse Not profiles.ContainsKey(key) Then Return Nothing
        Return profiles(key)
    End Function

    ''' <summary>
    ''' Read-modify-write: loads all profiles, replaces this provider's entry and writes the whole
    ''' dictionary back, so other providers' entries are kept. None or a Nothing profile returns
    ''' silently without writing.
    ''' </summary>
    Public Shared Sub Save(provider As FiscalRegisterProvider, profile As FiscalRegisterProfile)
        Dim key = ProviderKey(provider)
        If key = "" OrElse profile Is Nothing Then Return

        Dim profiles = LoadAll()
        profiles(key) = profile
        SaveAll(profiles)
    End Sub

    ''' <summary>
    ''' True when any of Endpoint, Port, UserName or PasswordKey is non-blank, or FactoryNumber is
    ''' non-blank, and UseLegacyPaymentFields is ignored. Example: only Port "5544" set gives True,
    ''' while all blank or whitespace gives False.
    ''' </summary>
    Public Shared Function HasAnyValue(profile As FiscalRegisterProfile) As Boolean
        If profile Is Nothing Then Return False

        Return Not (String.IsNullOrWhiteSpace(profile.Endpoint) AndAlso
                    String.IsNullOrWhiteSpace(profile.Port) AndAlso
                    String.IsNullOrWhiteSpace(profile.UserName) AndAlso
                    String.IsNullOrWhiteSpace(profile.PasswordKey)) OrElse
               Not String.IsNullOrWhiteSpace(profile.FactoryNumber)
    End Function

    ''' <summary>
    ''' Tries the main file, then the backup, then falls back to an empty dictionary. If the main
    ''' file does not exist, the backup is not tried at all. Every returned dictionary matches keys
    ''' case-insensitively.
    ''' </summary>
    Private Shared Function LoadAll() As Dictionary(Of String, FiscalRegisterProfile)
        Dim mainPath = ProfilePath()
        If Not File.Exists(mainPath) Then Return New Dictionary(Of String, FiscalRegisterProfile)(StringComparer.OrdinalIgnoreCase)

        Dim profiles As Dictionary(Of String, FiscalRegisterProfile) = Nothing
        If TryLoadFile(mainPath, profiles) Then Return profiles

        Dim backupFilePath = BackupPath()
        If TryLoadFile(backupFilePath, profiles) Then
            PerakendeSatisLogger.Info("FISCAL_PROFILE_BACKUP", "Əsas profil faylı oxunmadı; ehtiyat nüsxə istifadə edildi.")
            Return profiles
        End If

        Return New Dictionary(Of String, FiscalRegisterProfile)(StringComparer.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Returns False for a missing file, for content that deserializes to Nothing, or for any read
    ''' or parse error, which is also logged; profiles is assigned only on success.
    ''' </summary>
    Private Shared Function TryLoadFile(filePath As String, ByRef profiles As Dictionary(Of String, FiscalRegisterProfile)) As Boolean
        If Not File.Exists(filePath) Then Return False

        Try
            Dim json = File.ReadAllText(filePath)
            Dim loaded = JsonConvert.DeserializeObject(Of Dictionary(Of String, FiscalRegisterProfile))(json)
            If loaded Is Nothing Then Return False

            ' The copy applies the case-insensitive comparer. Stored keys that differ only by case
            ' throw here, so the whole file is treated as unreadable.
            profiles = New Dictionary(Of String, FiscalRegisterProfile)(loaded, StringComparer.OrdinalIgnoreCase)
            Return True
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Fiskal kassa profil faylı oxunmadı: " & filePath)
            Return False
        End Try
    End Function

    Private Shared Sub SaveAll(profiles As Dictionary(Of String, FiscalRegisterProfile))
        Dim mainPath = ProfilePath()
        Dim directoryPath = Path.GetDirectoryName(mainPath)
        Directory.CreateDirectory(directoryPath)

        ' The JSON goes to a temp file first, so a failed write cannot truncate the main file.
        Dim tempPath = mainPath & ".tmp"
        Dim backupFilePath = BackupPath()
        Dim json = JsonConvert.SerializeObject(profiles, Formatting.Indented)

        Try
            File.WriteAllText(tempPath, json)

            If File.Exists(mainPath) Then
                ' Swaps the temp file in as the main file and moves the previous main file to
                ' .bak, so the backup always holds the version before the last save.
                File.Replace(tempPath, mainPath, backupFilePath, True)
            Else
                ' On the first save there is no previous file, so no backup is made.
                File.Move(tempPath, mainPath)
            End If
        Catch
            ' Removes the leftover temp file, then rethrows the original exception to the caller.
            ' A failed delete is only logged.
            Try
                If File.Exists(tempPath) Then File.Delete(tempPath)
            Catch
                PerakendeSatisLogger.WriteHidden("Fiskal profil müvəqqəti faylı silinmədi.")
            End Try
            Throw
        End Try
    End Sub

    Private Shared Function ProfilePath() As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ayarlar", ProfileFileName)
    End Function

    Private Shared Function BackupPath() As String
        Return ProfilePath() & ".bak"
    End Function

    ''' <summary>
    ''' None and unknown values map to "", which Load and Save treat as having no key.
    ''' </summary>
    Private Shared Function ProviderKey(provider As FiscalRegisterProvider) As String
        Select Case provider
            Case FiscalRegisterProvider.CashPOS : Return "CashPOS"
            Case FiscalRegisterProvider.WizarPOS : Return "WizarPOS"
            Case FiscalRegisterProvider.DataPay : Return "DataPay"
            Case FiscalRegisterProvider.Omnitech : Return "Omnitech"
            Case FiscalRegisterProvider.NBA : Return "NBA"
            Case Else : Return ""
        End Select
    End Function
End Class

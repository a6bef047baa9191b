Option Strict On
Option Explicit On
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports Foundation.Runtime

''' <summary>
''' Stores one SQL Server connection string per file as "AZMCS1:iv:cipher:mac", with AES-CBC
''' encryption under one key and HMAC-SHA256 under another. Other text files use the same scheme
''' with the "AZMTXT1" label. Every connection string read or written passes through
''' FileDatabaseSession.ValidateConnectionString, so both sides use one canonical form.
''' </summary>
Public Module DbConnectionStore
    ''' <summary>
    ''' Used whenever a caller passes a null or blank path (see ResolvePath). It is also the
    ''' file the shared runtimeSession is bound to.
    ''' </summary>
    Public Const DefaultConnectionStringPath As String = "C:\Miterodb\miterodata.txt"

    ''' <summary>
    ''' The format name is the first colon-separated field of an encrypted file and is also
    ''' hashed into the MAC, so a payload stays tied to its kind.
    ''' </summary>
    Private Const ConnectionStringFormatName As String = "AZMCS1"
    Private Const ProtectedTextFormatName As String = "AZMTXT1"
    ''' <summary>
    ''' Base64 never contains ':', so splitting a payload on ':' yields exactly four fields:
    ''' label, IV, ciphertext and MAC.
    ''' </summary>
    Private Const ConnectionStringPrefix As String = ConnectionStringFormatName & ":"
    Private Const ProtectedTextPrefix As String = ProtectedTextFormatName & ":"
    ''' <summary>
    ''' Each secret is hashed by DeriveKey into its own 32-byte key. The first keys AES and the
    ''' second keys HMAC.
    ''' </summary>
    Private Const EncryptionSecret As String = "ENCRYPTION_SECRET_PLACEHOLDER"
    Private Const AuthenticationSecret As String = "AUTHENTICATION_SECRET_PLACEHOLDER"
    ''' <summary>
    ''' Created once for the module. The session reads the file through
    ''' ReadConfiguredConnectionString, so decryption and validation stay in this module while
    ''' the session only holds the result.
    ''' </summary>
    Private ReadOnly runtimeSession As New FileDatabaseSession(
        DefaultConnectionStringPath,
        AddressOf ReadConfiguredConnectionString)

    ''' <summary>
    ''' Blank or null resolves to DefaultConnectionStringPath, so Exists() checks the default
    ''' file.
    ''' </summary>
    Public Function Exists(Optional ByVal path As String = Nothing) As Boolean
        Return File.Exists(IO.Path.GetFullPath(ResolvePath(path))) ' full path: under Mono File.Exists finds C:\... only so
    End Function

    Public Function ReadConnectionString(
                                        Optional ByVal path As String = Nothing,
                                        Optional ByVal persistNormalized As Boolean = False) As String
        ' Goes through the shared session rather than the file, so every caller sees the
        ' connection the session holds.
        Return runtimeSession.GetConnectionString(path)
    End Function

    Public Function InitializeConnectionForStartup() As Boolean
        ' The factory writes a demo connection string protected with EncryptValue, so it lands
        ' in the AZMCS1 format that ReadConfiguredConnectionString later decrypts.
        Return runtimeSession.InitializeForStartup(
            Function(path) DatabaseConnectionConfiguration.CreateInitialDemoConnection(
                path,
                AddressOf EncryptValue))
    End Function

    Friend Sub VerifyRuntimeConnectionAssignment(ByVal connectionString As String)
        ' Throws DatabaseConnectionException when the value differs from the connection the
        ' session reads from file.
        runtimeSession.VerifyAssignment(connectionString)
    End Sub

    ''' <summary>
    ''' Accepts both an encrypted AZMCS1 file and a plain connection string. Either way the
    ''' result is normalized by ValidateConnectionString, so a file containing
    ''' "server=x;database=y" returns "Data Source=x;Initial Catalog=y".
    ''' </summary>
    Friend Function ReadConfiguredConnectionString(ByVal path As String) As String
        Dim targetPath = ResolvePath(path)
        If Not File.Exists(targetPath) Then
            Throw New FileNotFoundException(
                "Verilenler bazasi baglanti fayli tapilmadi.", targetPath)
        End If

        ' The text is trimmed before the prefix test, so a trailing newline or leading spaces
        ' do not make an encrypted file look like plain text.
        Dim rawValue = File.ReadAllText(targetPath, Encoding.UTF8).Trim()
        Dim plainValue =
            If(IsEncryptedValue(rawValue), DecryptValue(rawValue), rawValue)
        Return NormalizeConnectionString(plainValue)
    End Function

    Public Sub WriteConnectionString(
                                    ByVal connectionString As String,
                                    Optional ByVal path As String = Nothing)
        Dim targetPath = ResolvePath(path)
        ' The string is normalized before encryption, so an invalid string throws here and
        ' nothing is written.
        Dim normalized = NormalizeConnectionString(connectionString)
        DatabaseConnectionConfiguration.WriteAtomically(targetPath, EncryptValue(normalized))
    End Sub

    Public Sub EnsureEncryptedAndNormalized(Optional ByVal path As String = Nothing)
        ' A plain or non-canonical file is rewritten in encrypted, normalized form. A read
        ' through the session follows, and any failure either step raises reaches the caller.
        Dim normalized = ReadConfiguredConnectionString(path)
        Dim rawValue = File.ReadAllText(ResolvePath(path), Encoding.UTF8).Trim()
        If Not IsEncryptedValue(rawValue) OrElse
           Not String.Equals(DecryptValue(rawValue), normalized, StringComparison.Ordinal) Then
            WriteConnectionString(normalized, path)
        End If
        ReadConnectionString(path, False)
    End Sub

    ''' <summary>
    ''' Returns plain text whether the file is AZMTXT1-protected or not. A plain file is
    ''' rewritten in protected form when persistEncrypted is True, and the caller still gets the
    ''' trimmed plain text back.
    ''' </summary>
    Public Function ReadProtectedTextFile(
                                         ByVal path As String,
                                         Optional ByVal persistEncrypted As Boolean = True) As String
        If Not File.Exists(path) Then
            Throw New FileNotFoundException("Fayl tapilmadi.", path)
        End If

        Dim rawValue = File.ReadAllText(path, Encoding.UTF8).Trim()
        ' Only the AZMTXT1 label is recognised here. A file that begins with AZMCS1 is treated
        ' as plain text.
        If rawValue.StartsWith(ProtectedTextPrefix, StringComparison.Ordinal) Then
            Return DecryptPayload(rawValue, ProtectedTextFormatName)
        End If

        If persistEncrypted Then
            WriteProtectedTextFile(path, rawValue)
        End If

        Return rawValue
    End Function

    Public Sub WriteProtectedTextFile(ByVal path As String, ByVal plainText As String)
        ' For a bare file name such as "a.txt" this is empty, and the directory step is
        ' skipped.
        Dim directoryPath As String =
            IO.Path.GetDirectoryName(path)
        If Not String.IsNullOrWhiteSpace(directoryPath) AndAlso Not Directory.Exists(directoryPath) Then
            Directory.CreateDirectory(directoryPath)
        End If

        ' A null plainText is encrypted as an empty string. Each write uses a fresh IV, so
        ' writing the same text twice produces different files.
        File.WriteAllText(
            path,
            EncryptPayload(If(plainText, String.Empty), ProtectedTextFormatName),
            Encoding.UTF8)
    End Sub

    Public Function ReadDbConnectionsJson(ByVal path As String) As String
        ' Passes False, so a plain JSON file is returned as-is and left unencrypted on disk.
        Return ReadProtectedTextFile(path, False)
    End Function

    Public Sub WriteDbConnectionsJson(ByVal path As String, ByVal json As String)
        ' Connection strings inside the JSON are canonicalised before encryption. Any failure
        ' during that step leaves the JSON text unchanged (see NormalizeDbConnectionsJson).
        WriteProtectedTextFile(path, NormalizeDbConnectionsJson(json))
    End Sub

    Public Sub EnsureDbConnectionsJsonEncryptedAndNormalized(ByVal path As String)
        If Not File.Exists(path) Then
            Return
        End If

        WriteDbConnectionsJson(path, ReadDbConnectionsJson(path))
    End Sub

    ''' <summary>
    ''' Thin alias so module callers and FileDatabaseSession share one validation and
    ''' canonicalisation rule.
    ''' </summary>
    Public Function NormalizeConnectionString(ByVal connectionString As String) As String
        Return FileDatabaseSession.ValidateConnectionString(connectionString)
    End Function

    Private Function ResolvePath(ByVal path As String) As String
        If String.IsNullOrWhiteSpace(path) Then
            Return DefaultConnectionStringPath
        End If

        Return path
    End Function

    ''' <summary>
    ''' Re-serialises the JSON compactly after rewriting every "connectionString" property.
    ''' Blank input is returned untouched. The catch covers both a JSON parse error and a
    ''' DatabaseConnectionException from an invalid connection string, so one bad entry leaves
    ''' the whole JSON as the caller gave it.
    ''' </summary>
    Private Function NormalizeDbConnectionsJson(ByVal json As String) As String
        If String.IsNullOrWhiteSpace(json) Then
            Return json
        End If

        Try
            Dim token = Newtonsoft.Json.Linq.JToken.Parse(json)
            NormalizeConnectionStringProperties(token)
            Return token.ToString(
                Newtonsoft.Json.Formatting.None)
        Catch ex As Exception
            Return json
        End Try
    End Function

    ''' <summary>
    ''' Walks the token tree depth-first. For example,
    ''' {"list":[{"ConnectionString":"server=a;database=b"}]} goes from object to array to
    ''' object, and the value becomes "Data Source=a;Initial Catalog=b".
    ''' </summary>
    Private Sub NormalizeConnectionStringProperties(
                                                   ByVal token As Newtonsoft.Json.Linq.JToken)
        If token Is Nothing Then
            Return
        End If

        If TypeOf token Is Newtonsoft.Json.Linq.JObject Then
            Dim obj = DirectCast(token, Newtonsoft.Json.Linq.JObject)
            For Each prop In obj.Properties()
                ' The name match ignores case, and only string values are rewritten. A
                ' "connectionString" holding an object or array is descended into instead.
                If String.Equals(
                    prop.Name, "connectionString", StringComparison.OrdinalIgnoreCase) AndAlso
                         prop.Value IsNot Nothing AndAlso
                         prop.Value.Type = Newtonsoft.Json.Linq.JTokenType.String Then
                    prop.Value =
                        New Newtonsoft.Json.Linq.JValue(
                            NormalizeConnectionString(prop.Value.ToString()))
                Else
                    NormalizeConnectionStringProperties(prop.Value)
                End If
            Next
        Else
            ' Arrays and other containers recurse into each child. Scalar tokens have no
            ' children, so the recursion stops there.
            For Each child In token.Children()
                NormalizeConnectionStringProperties(child)
            Next
        End If
    End Sub

    Private Function IsEncryptedValue(ByVal value As String) As Boolean
        Return Not String.IsNullOrWhiteSpace(value) AndAlso
               value.StartsWith(ConnectionStringPrefix, StringComparison.Ordinal)
    End Function

    Private Function EncryptValue(ByVal plain As String) As String
        Return EncryptPayload(plain, ConnectionStringFormatName)
    End Function

    Private Function DecryptValue(ByVal encrypted As String) As String
        Return DecryptPayload(encrypted, ConnectionStringFormatName)
    End Function

    ''' <summary>
    ''' A new IV comes from GenerateIV on every call. PKCS7 pads to the next 16-byte block: 40
    ''' plaintext bytes become 48 ciphertext bytes, and an empty string still becomes 16.
    ''' </summary>
    Private Function EncryptPayload(
                                   ByVal plain As String,
                                   ByVal formatName As String) As String
        Dim plainBytes = Encoding.UTF8.GetBytes(If(plain, ""))
        Dim iv As Byte()
        Dim cipherBytes As Byte()
        Using aesAlgorithm = Aes.Create()
            aesAlgorithm.Key = DeriveKey(EncryptionSecret)
            aesAlgorithm.Mode = CipherMode.CBC
            aesAlgorithm.Padding = PaddingMode.PKCS7
            aesAlgorithm.GenerateIV()
            iv = aesAlgorithm.IV

            Using encryptor = aesAlgorithm.CreateEncryptor()
                cipherBytes = encryptor.TransformFinalBlock(plainBytes, 0, plainBytes.Length)
            End Using
        End Using

        ' The MAC covers the label, the IV and the ciphertext. This is encrypt-then-MAC, so
        ' any change to these fields is detected before decryption.
        Dim signature = CreateMac(formatName, iv, cipherBytes)
        Return formatName & ":" & Convert.ToBase64String(iv) & ":" &
               Convert.ToBase64String(cipherBytes) & ":" &
               Convert.ToBase64String(signature)
    End Function

    Private Function DecryptPayload(
                                   ByVal encrypted As String,
                                   ByVal formatName As String) As String
        ' Rejects anything other than exactly four fields, or a label other than the expected
        ' one. Malformed Base64 in the later fields throws FormatException from Convert.
        Dim parts = encrypted.Split(New Char() {":"c})
        If parts.Length <> 4 OrElse
           Not String.Equals(parts(0), formatName, StringComparison.Ordinal) Then
            Throw New FormatException("Sifreli fayl formati duzgun deyil.")
        End If

        Dim iv As Byte() = Convert.FromBase64String(parts(1))
        Dim cipherBytes As Byte() = Convert.FromBase64String(parts(2))
        Dim actualSignature As Byte() =
            Convert.FromBase64String(parts(3))
        Dim expectedSignature = CreateMac(formatName, iv, cipherBytes)
        ' The signature is checked before any decryption, so a tampered file fails with
        ' CryptographicException and the AES padding is never examined.
        If Not SecureEquals(actualSignature, expectedSignature) Then
            Throw New CryptographicException(
                "Baglanti faylinin imzasi duzgun deyil.")
        End If

        Dim plainBytes As Byte()
        Using aesAlgorithm = Aes.Create()
            aesAlgorithm.Key = DeriveKey(EncryptionSecret)
            aesAlgorithm.IV = iv
            aesAlgorithm.Mode = CipherMode.CBC
            aesAlgorithm.Padding = PaddingMode.PKCS7

            Using decryptor = aesAlgorithm.CreateDecryptor()
                plainBytes = decryptor.TransformFinalBlock(cipherBytes, 0, cipherBytes.Length)
            End Using
        End Using

        Return Encoding.UTF8.GetString(plainBytes)
    End Function

    Private Function CreateMac(
                              ByVal formatName As String,
                              ByVal iv As Byte(),
                              ByVal cipherBytes As Byte()) As Byte()
        ' The HMAC key is derived from the authentication secret, not the encryption secret,
        ' so the two operations never share a key.
        Using hmac As New HMACSHA256(DeriveKey(AuthenticationSecret))
            Return hmac.ComputeHash(BuildMacInput(formatName, iv, cipherBytes))
        End Using
    End Function

    ''' <summary>
    ''' Builds ASCII label, then "|", then IV bytes, then ciphertext. For AZMCS1 with a 16-byte
    ''' IV and 48 cipher bytes, the buffer holds 7 + 16 + 48 = 71 bytes, so the VB upper bound
    ''' is 70.
    ''' </summary>
    Private Function BuildMacInput(
                                  ByVal formatName As String,
                                  ByVal iv As Byte(),
                                  ByVal cipherBytes As Byte()) As Byte()
        Dim namePrefix = Encoding.ASCII.GetBytes(formatName & "|")
        Dim macInput(namePrefix.Length + iv.Length + cipherBytes.Length - 1) As Byte
        Buffer.BlockCopy(namePrefix, 0, macInput, 0, namePrefix.Length)
        Buffer.BlockCopy(iv, 0, macInput, namePrefix.Length, iv.Length)
        Buffer.BlockCopy(cipherBytes, 0, macInput, namePrefix.Length + iv.Length, cipherBytes.Length)
        Return macInput
    End Function

    ''' <summary>
    ''' SHA-256 always yields 32 bytes, which gives a 256-bit AES key and a full-length HMAC
    ''' key.
    ''' </summary>
    Private Function DeriveKey(ByVal secret As String) As Byte()
        Using sha As SHA256 = SHA256.Create()
            Return sha.ComputeHash(Encoding.UTF8.GetBytes(secret))
        End Using
    End Function

    ''' <summary>
    ''' ORs together the XOR of every byte pair and never exits early, so running time does not
    ''' depend on where the first mismatch sits. Null arrays or arrays of different lengths
    ''' return False at once.
    ''' </summary>
    Private Function SecureEquals(ByVal left As Byte(), ByVal right As Byte()) As Boolean
        If left Is Nothing OrElse right Is Nothing OrElse left.Length <> right.Length Then
            Return False
        End If

        Dim result = 0
        For index = 0 To left.Length - 1
            result = result Or (left(index) Xor right(index))
        Next

        Return result = 0
    End Function
End Module

Partial Public NotInheritable Class DatabaseConnectionConfiguration
    ''' <summary>
    ''' Private constructor: the class is used only through its shared members.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Sub WriteAtomically(ByVal path As String, ByVal protectedText As String)
        ' Wraps already-protected text in a factory so it shares SaveAtomically with
        ' CreateInitialDemoConnection. The two callers pass opposite values for the final
        ' flag.
        SaveAtomically(path, Function() protectedText, True)
    End Sub

    Public Shared Function CreateInitialDemoConnection(
                                                     ByVal path As String,
                                                     ByVal protect As Func(Of String, String)) As Boolean
        If protect Is Nothing Then Throw New ArgumentNullException(NameOf(protect))

        ' The demo string is built, validated and protected only when SaveAtomically invokes
        ' the factory. A default string without a server or catalog throws from inside that
        ' call.
        Return SaveAtomically(
            path,
            Function()
                Return protect.Invoke(FileDatabaseSession.ValidateConnectionString(
                    DemoEnvironment.CreateDefaultConnectionString())
                )
            End Function,
             False)
    End Function

    ''' <summary>
    ''' GetAttributes succeeds for files and directories alike, so an existing directory also
    ''' counts as present. Errors other than a missing file or directory propagate.
    ''' </summary>
    Private Shared Function TargetExists(ByVal path As String) As Boolean
        Try
            IO.File.GetAttributes(path)
            Return True
        Catch exFile As IO.FileNotFoundException
            Return False
        Catch exDirectory As IO.DirectoryNotFoundException
            Return False
        End Try
    End Function

    Public Shared Async Function PrepareDatabaseAsync(ByVal connectionString As String) As Task
        Dim parsed As New SqlClient.SqlConnectionStringBuilder(
                FileDatabaseSession.ValidateConnectionString(
                connectionString)
                )

        ' Points a copy of the connection at master, because the target catalog may not exist
        ' yet. For "Data Source=srv;Initial Catalog=Shop", the check runs against master with
        ' "Shop" as the name.
        Dim masterCs As New SqlClient.SqlConnectionStringBuilder(parsed.ConnectionString) With {.InitialCatalog = "master"}
        ' Creation is attempted only when the existence check returns False.
        If Not Await DbProcesses.SqlDbGenerator.IsDbExist(masterCs, parsed.InitialCatalog) Then Await DbProcesses.SqlDbGenerator.CreateDatabaseIfNotExist(masterCs, parsed.InitialCatalog)
        ' Runs after any creation, so a database that still cannot be opened or selected
        ' surfaces as an exception here.
        Await VerifyAsync(parsed.ConnectionString)
    End Function
    Public Shared Async Function VerifyAsync(ByVal connectionString As String) As Task
        Dim parsed As New SqlClient.SqlConnectionStringBuilder(
                FileDatabaseSession.ValidateConnectionString(
                connectionString)
                )
        Using connection As New SqlClient.SqlConnection(parsed.ConnectionString)
            Await connection.OpenAsync()

            Using command As New SqlClient.SqlCommand(
                    "SELECT DB_NAME()",
                    connection)
                ' A DBNull result converts to an empty string, which never matches a
                ' validated, non-blank catalog and so throws.
                Dim connectedDatabase As String =
                    Convert.ToString(
                        Await command.ExecuteScalarAsync())
                ' Catalog names are compared case-insensitively. If the opened session is in
                ' any other database, the method throws and the caller does not keep the
                ' connection.
                If Not String.Equals(
                        connectedDatabase,
                        parsed.InitialCatalog,
                        StringComparison.OrdinalIgnoreCase) Then
                    Throw New DatabaseConnectionException(
                        "Açılmış baza seçilmiş baza ilə uyğun gəlmir. " &
                        "Bağlantı saxlanmadı.")
                End If
            End Using
        End Using
    End Function
End Class

Public NotInheritable Class ApplicationInstanceIdentity
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Compares the full executable paths ignoring case. Reading MainModule can throw for
    ''' exited or inaccessible processes, and any such failure yields False rather than an
    ''' error.
    ''' </summary>
    Public Shared Function IsSameExecutable(
                                           ByVal candidate As Process,
                                           ByVal current As Process) As Boolean
        Try
            Return String.Equals(
                Path.GetFullPath(candidate.MainModule.FileName),
                Path.GetFullPath(current.MainModule.FileName),
                StringComparison.OrdinalIgnoreCase)
        Catch
            Return False
        End Try
    End Function

    Public Shared Sub RestartCurrentApplication()
        ' The new instance receives this process id, for example "--restart-pid=4321", so that
        ' WaitForPreviousInstance in the new process can wait for this one to finish.
        Dim startInfo As New ProcessStartInfo(
            Application.ExecutablePath,
            "--restart-pid=" &
                Process.GetCurrentProcess().Id.ToString()) With {
            .UseShellExecute = True,
            .WorkingDirectory = Application.StartupPath
        }
        Process.Start(startInfo)
        ' Exit is requested only after the new process has been started.
        Application.Exit()
    End Sub

    Public Shared Sub WaitForPreviousInstance()
        ' Element 0 of GetCommandLineArgs is the executable path, which never matches the
        ' prefix. Only the first "--restart-pid=" argument is acted on, because every path
        ' after it returns.
        For Each argument In Environment.GetCommandLineArgs()
            If Not argument.StartsWith(
                "--restart-pid=",
                StringComparison.OrdinalIgnoreCase) Then Continue For

            Dim previousProcessId As Integer
            ' A non-numeric id or the current process's own id ends the search without
            ' waiting.
            If Not Integer.TryParse(
                argument.Substring("--restart-pid=".Length),
                previousProcessId) OrElse
               previousProcessId =
                    Process.GetCurrentProcess().Id Then Return

            Try
                Using previous = Process.GetProcessById(previousProcessId)
                    Using current = Process.GetCurrentProcess()
                        ' Waiting happens only when the process with that id runs the same
                        ' executable, so an unrelated process that reused the id is not waited
                        ' on. The wait is capped at 5000 ms.
                        If IsSameExecutable(previous, current) Then _
                            previous.WaitForExit(5000)
                    End Using
                End Using
            Catch ex As ArgumentException
            Catch ex As InvalidOperationException
            Catch ex As System.ComponentModel.Win32Exception
            End Try
            Return
        Next
    End Sub
End Class

''' <summary>
''' Derives from InvalidOperationException, so handlers for that type, or for Exception, also
''' catch it.
''' </summary>
Public NotInheritable Class DatabaseConnectionException
    Inherits InvalidOperationException

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class

Partial Public NotInheritable Class FileDatabaseSession
    Private ReadOnly connectionFile As String
    Private ReadOnly readFile As Func(Of String, String)
    Private ReadOnly sessionLock As New Object()
    Private selectedConnection As SqlClient.SqlConnectionStringBuilder
    Private restartRequired As Boolean
    Private startupAttempted As Boolean

    Public Sub New(ByVal path As String, ByVal reader As Func(Of String, String))
        If reader Is Nothing Then Throw New ArgumentNullException(NameOf(reader))
        ' The path is made absolute at construction, so a relative path resolves against the
        ' current directory at that moment.
        connectionFile = IO.Path.GetFullPath(path)
        readFile = reader
    End Sub

    Public Sub VerifyAssignment(ByVal value As String)
        ' EquivalentTo compares parsed key/value pairs, so "Initial Catalog=b;Data Source=a"
        ' matches "Data Source=a;Initial Catalog=b". A different server or catalog throws.
        Dim current As New SqlClient.SqlConnectionStringBuilder(GetConnectionString(Nothing))
        Dim selected As New SqlClient.SqlConnectionStringBuilder(ValidateConnectionString(value))
        If Not current.EquivalentTo(selected) Then Throw New DatabaseConnectionException("Baza bağlantısı My.Settings-dən dəyişdirilə bilməz. Bağlantı yalnız Miterodb TXT faylından götürülür.")
    End Sub

    ''' <summary>
    ''' Canonicalises through SqlConnectionStringBuilder after trimming, and demands both a
    ''' server and a catalog. A string with only "Data Source=x" is rejected rather than falling
    ''' back to a default database.
    ''' </summary>
    Public Shared Function ValidateConnectionString(ByVal value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Throw New DatabaseConnectionException("Baza bağlantısı boşdur. Miterodb TXT faylını yoxlayın. Başqa bazaya keçid edilmədi.")
        Dim builder As SqlClient.SqlConnectionStringBuilder
        Try
            ' The builder rejects malformed text or unknown keywords with ArgumentException,
            ' which is rethrown as DatabaseConnectionException so callers handle a single
            ' type.
            builder = New SqlClient.SqlConnectionStringBuilder(value.Trim)
        Catch ex As ArgumentException
            Throw New DatabaseConnectionException("TXT faylındakı SQL bağlantısının formatı düzgün deyil. Başqa bazaya keçid edilmədi.")
        End Try

        If String.IsNullOrWhiteSpace(builder.DataSource) OrElse String.IsNullOrWhiteSpace(builder.InitialCatalog) Then
            Throw New DatabaseConnectionException(
                "TXT bağlantısında server və baza adı mütləq göstərilməlidir. " &
                "Standart baza istifadə edilmədi.")
        End If
        Return builder.ConnectionString
    End Function

    ''' <summary>
    ''' Builds the error raised when the connection has changed while the program is running.
    ''' The message tells the user to close both parts of the program and reopen them.
    ''' </summary>
    Private Shared Function CreateRestartException() As DatabaseConnectionException
        Return New DatabaseConnectionException(
            "Baza bağlantısı proqram açıq olarkən dəyişib. Bazaların qarışmaması üçün yeni bağlantı tətbiq edilmədi. Kassa və Anbarı bağlayıb yenidən açın.")
    End Function
End Class

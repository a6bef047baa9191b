Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Stores connection settings in local files. Connection strings are wrapped in the AZMCS1 envelope
''' and other protected text in the AZMTXT1 envelope, both built by the same AES-CBC plus
''' HMAC-SHA256 routine. Reads of the main connection file go through one shared
''' FileDatabaseSession, which was given ReadConfiguredConnectionString as its reader.
''' </summary>
Public Module DbConnectionStore

    ''' <summary>
    ''' ResolvePath uses this path whenever the caller passes a null, empty or whitespace path.
    ''' </summary>
    Public Const DefaultConnectionStringPath As String = "C:\Miterodb\miterodata.txt"

    ''' <summary>
    ''' The format name is both the text before the first colon and part of the MAC input, so a
    ''' payload written under one name fails verification under the other.
    ''' </summary>
    Private Const ConnectionStringFormatName As String = "AZMCS1"
    Private Const ProtectedTextFormatName As String = "AZMTXT1"
    Private Const ConnectionStringPrefix As String = ConnectionStringFormatName & ":"
    Private Const ProtectedTextPrefix As String = ProtectedTextFormatName & ":"
    ''' <summary>
    ''' DeriveKey hashes each secret into its own 32-byte key. Changing either secret makes existing
    ''' files fail decryption or signature checks.
    ''' </summary>
    Private Const EncryptionSecret As String = "<ENCRYPTION_SECRET>"
    Private Const AuthenticationSecret As String = "<AUTHENTICATION_SECRET>"
    ''' <summary>
    ''' The session is created once, when the module initialises, and holds the default path and the
    ''' reader delegate.
    ''' </summary>
    Private ReadOnly runtimeSession As New FileDatabaseSession(
        DefaultConnectionStringPath,
        AddressOf ReadConfiguredConnectionString
    )

    Public Function Exists(Optional path As String = Nothing) As Boolean
        Return File.Exists(ResolvePath(path))
    End Function

    ''' <summary>
    ''' Only path is passed on to the shared session.
    ''' </summary>
    Public Function ReadConnectionString(Optional path As String = Nothing, Optional persistNormalized As Boolean = False) As String
        Return runtimeSession.GetConnectionString(path)
    End Function

    Public Function InitializeConnectionForStartup() As Boolean
        Return runtimeSession.InitializeForStartup(
            Function(filePath As String)
                ' EncryptValue is handed over as the encryption delegate for the initial demo
                ' connection.
                Return DatabaseConnectionConfiguration.CreateInitialDemoConnection(filePath, AddressOf EncryptValue)
            End Function
        )
    End Function

    Friend Sub VerifyRuntimeConnectionAssignment(connectionString As String)
        runtimeSession.VerifyAssignment(connectionString)
    End Sub

    ''' <summary>
    ''' The read path is: resolve the path, require the file, trim it, decrypt only when the AZMCS1
    ''' prefix is present, then validate. A plain-text file is accepted and is not rewritten here.
    ''' </summary>
    Friend Function ReadConfiguredConnectionString(path As String) As String
        Dim resolved = ResolvePath(path)

        If Not File.Exists(resolved) Then
            Throw New FileNotFoundException("Verilenler bazasi baglanti fayli tapilmadi.", resolved)
        End If

        ' Trimming removes stray whitespace and line breaks so the prefix check and Base64 parsing
        ' see exact text.
        Dim fileText = File.ReadAllText(resolved, Encoding.UTF8).Trim()
        Dim decrypted = If(IsEncryptedValue(fileText), DecryptValue(fileText), fileText)

        Return NormalizeConnectionString(decrypted)
    End Function

    ''' <summary>
    ''' Validation runs before encryption, so an invalid string throws and nothing is written. A
    ''' fresh IV means writing the same string twice gives different file text.
    ''' </summary>
    Public Sub WriteConnectionString(connectionString As String, Optional path As String = Nothing)
        Dim resolved = ResolvePath(path)
        Dim normalized = NormalizeConnectionString(connectionString)

        DatabaseConnectionConfiguration.WriteAtomically(resolved, EncryptValue(normalized))
    End Sub

    Public Sub EnsureEncryptedAndNormalized(Optional path As String = Nothing)
        ' This reads and rewrites the file encrypted, so a missing file or a bad signature
        ' surfaces as an exception.
        WriteConnectionString(ReadConfiguredConnectionString(path), path)
    End Sub

    ''' <summary>
    ''' Text with the prefix is decrypted; a malformed one throws instead of falling back to plain
    ''' text. Plain text is returned as-is and, when persistEncrypted is set, rewritten encrypted so
    ''' later reads take the first branch.
    ''' </summary>
    Public Function ReadProtectedTextFile(path As String, Optional persistEncrypted As Boolean = True) As String
        If Not File.Exists(path) Then
            Throw New FileNotFoundException("Fayl tapilmadi.", path)
        End If

        Dim fileText = File.ReadAllText(path, Encoding.UTF8).Trim()
        If fileText.StartsWith(ProtectedTextPrefix, StringComparison.Ordinal) Then
            Return DecryptPayload(fileText, ProtectedTextFormatName)
        End If

        If persistEncrypted Then
            WriteProtectedTextFile(path, fileText)
        End If

        Return fileText
    End Function

    Public Sub WriteProtectedTextFile(path As String, plainText As String)
        Dim directoryName = System.IO.Path.GetDirectoryName(path)
        ' A bare file name gives an empty directory name, and creation is skipped.
        If Not String.IsNullOrWhiteSpace(directoryName) AndAlso Not Directory.Exists(directoryName) Then
            Directory.CreateDirectory(directoryName)
        End If

        ' Null text is stored as an empty payload.
        File.WriteAllText(path, EncryptPayload(If(plainText, ""), ProtectedTextFormatName), Encoding.UTF8)
    End Sub

    Public Function ReadDbConnectionsJson(path As String) As String
        ' persistEncrypted is False here, so a plain JSON file is returned but left plain on disk.
        Dim jsonText = DbConnectionStore.ReadProtectedTextFile(path, False)
        Return jsonText
    End Function

    Public Sub WriteDbConnectionsJson(path As String, json As String)
        WriteProtectedTextFile(path, NormalizeDbConnectionsJson(json))
    End Sub

    ''' <summary>
    ''' A missing file is a no-op; otherwise the file is read and rewritten encrypted, so a broken
    ''' envelope or signature throws.
    ''' </summary>
    Public Sub EnsureDbConnectionsJsonEncryptedAndNormalized(path As String)
        If Not File.Exists(path) Then
            Return
        End If

        WriteDbConnectionsJson(path, ReadDbConnectionsJson(path))
    End Sub

    Public Function NormalizeConnectionString(connectionString As String) As String
        Return FileDatabaseSession.ValidateConnectionString(connectionString)
    End Function

    Private Function ResolvePath(path As String) As String
        If String.IsNullOrWhiteSpace(path) Then Return DefaultConnectionStringPath
        Return path
    End Function

    ''' <summary>
    ''' Blank input, unparseable JSON and any exception from validating a connection string all
    ''' return the input unchanged. One bad value therefore leaves the whole document un-normalized.
    ''' Formatting.None writes compact JSON.
    ''' </summary>
    Private Function NormalizeDbConnectionsJson(json As String) As String
        If String.IsNullOrWhiteSpace(json) Then Return json

        Try
            Dim token = JToken.Parse(json)
            NormalizeConnectionStringProperties(token)
            Return token.ToString(Formatting.None)
        Catch
            Return json
        End Try
    End Function

    ''' <summary>
    ''' This is a recursive walk. In objects, a string property named connectionString (any case) is
    ''' replaced by its validated form and every other value is descended into. Arrays reach their
    ''' objects through Children, so [{"ConnectionString":"…"}] is also rewritten.
    ''' </summary>
    Private Sub NormalizeConnectionStringProperties(token As JToken)
        If token Is Nothing Then Return

        Dim obj = TryCast(token, JObject)
        If obj IsNot Nothing Then
            For Each prop As JProperty In obj.Properties()
                If String.Equals(prop.Name, "connectionString", StringComparison.OrdinalIgnoreCase) AndAlso
                   prop.Value IsNot Nothing AndAlso prop.Value.Type = JTokenType.String Then
                    prop.Value = New JValue(NormalizeConnectionString(prop.Value.ToString()))
                Else
                    NormalizeConnectionStringProperties(prop.Value)
                End If
            Next
            Return
        End If

        For Each child In token.Children()
            NormalizeConnectionStringProperties(child)
        Next
    End Sub

    Private Function IsEncryptedValue(value As String) As Boolean
        ' Blank text counts as plain. The prefix match is ordinal and case-sensitive.
        Return Not String.IsNullOrWhiteSpace(value) AndAlso value.StartsWith(ConnectionStringPrefix, StringComparison.Ordinal)
    End Function

    Private Function EncryptValue(plain As String) As String
        Return EncryptPayload(plain, ConnectionStringFormatName)
    End Function

    Private Function DecryptValue(encrypted As String) As String
        Return DecryptPayload(encrypted, ConnectionStringFormatName)
    End Function

    ''' <summary>
    ''' The envelope is name:Base64(IV):Base64(cipher):Base64(MAC). Base64 has no colon, so
    ''' decryption splits into exactly four parts. The 32-byte key means AES-256, with a random
    ''' 16-byte IV per call. An empty plaintext still yields one 16-byte PKCS7 block.
    ''' </summary>
    Private Function EncryptPayload(plain As String, formatName As String) As String
        Dim plainBytes = Encoding.UTF8.GetBytes(If(plain, ""))
        Dim ivBytes As Byte()
        Dim cipherBytes As Byte()

        Using aesAlg = Aes.Create()
            aesAlg.Key = DeriveKey(EncryptionSecret)
            aesAlg.Mode = CipherMode.CBC
            aesAlg.Padding = PaddingMode.PKCS7
            aesAlg.GenerateIV()
            ivBytes = aesAlg.IV

            Using encryptor = aesAlg.CreateEncryptor()
                cipherBytes = encryptor.TransformFinalBlock(plainBytes, 0, plainBytes.Length)
            End Using
        End Using

        Dim macBytes = CreateMac(formatName, ivBytes, cipherBytes)

        Return formatName & ":" & Convert.ToBase64String(ivBytes) & ":" &
               Convert.ToBase64String(cipherBytes) & ":" & Convert.ToBase64String(macBytes)
    End Function

    ''' <summary>
    ''' The part count and name are checked, and the MAC is verified before any decryption. An
    ''' altered IV or cipher is rejected with a CryptographicException, while bad Base64 throws a
    ''' FormatException from Convert.
    ''' </summary>
    Private Function DecryptPayload(encrypted As String, formatName As String) As String
        Dim parts = encrypted.Split(":"c)
        If parts.Length <> 4 OrElse Not String.Equals(parts(0), formatName, StringComparison.Ordinal) Then
            Throw New FormatException("Sifreli fayl formati duzgun deyil.")
        End If

        Dim ivBytes = Convert.FromBase64String(parts(1))
        Dim cipherBytes = Convert.FromBase64String(parts(2))
        Dim actualMac = Convert.FromBase64String(parts(3))
        Dim expectedMac = CreateMac(formatName, ivBytes, cipherBytes)

        If Not SecureEquals(actualMac, expectedMac) Then
            Throw New CryptographicException("Baglanti faylinin imzasi duzgun deyil.")
        End If

        Dim plainBytes As Byte()
        Using aesAlg = Aes.Create()
            aesAlg.Key = DeriveKey(EncryptionSecret)
            aesAlg.IV = ivBytes
            aesAlg.Mode = CipherMode.CBC
            aesAlg.Padding = PaddingMode.PKCS7

            Using decryptor = aesAlg.CreateDecryptor()
                plainBytes = decryptor.TransformFinalBlock(cipherBytes, 0, cipherBytes.Length)
            End Using
        End Using

        Return Encoding.UTF8.GetString(plainBytes)
    End Function

    Private Function CreateMac(formatName As String, iv As Byte(), cipherBytes As Byte()) As Byte()
        Using hmac As New HMACSHA256(DeriveKey(AuthenticationSecret))
            Return hmac.ComputeHash(BuildMacInput(formatName, iv, cipherBytes))
        End Using
    End Function

    ''' <summary>
    ''' The layout is ASCII "NAME|", then the IV, then the cipher. For AZMCS1 with a 32-byte cipher
    ''' that is 7 + 16 + 32 = 55 bytes. The VB bound is the last index, hence the − 1.
    ''' </summary>
    Private Function BuildMacInput(formatName As String, iv As Byte(), cipherBytes As Byte()) As Byte()
        Dim header = Encoding.ASCII.GetBytes(formatName & "|")
        Dim result(header.Length + iv.Length + cipherBytes.Length - 1) As Byte
        Buffer.BlockCopy(header, 0, result, 0, header.Length)
        Buffer.BlockCopy(iv, 0, result, header.Length, iv.Length)
        Buffer.BlockCopy(cipherBytes, 0, result, header.Length + iv.Length, cipherBytes.Length)
        Return result
    End Function

    ''' <summary>
    ''' SHA-256 of the UTF-8 secret gives the 32 bytes used as either the AES key or the HMAC key.
    ''' </summary>
    Private Function DeriveKey(secret As String) As Byte()
        Using sha As SHA256 = SHA256.Create()
            Return sha.ComputeHash(Encoding.UTF8.GetBytes(secret))
        End Using
    End Function

    ''' <summary>
    ''' Length mismatch or null returns False at once. Otherwise every byte's XOR is ORed in, so all
    ''' bytes are compared whatever the first difference, and any nonzero bit means unequal.
    ''' </summary>
    Private Function SecureEquals(left As Byte(), right As Byte()) As Boolean
        If left Is Nothing OrElse right Is Nothing OrElse left.Length <> right.Length Then
            Return False
        End If

        Dim diff As Integer = 0
        For i As Integer = 0 To left.Length - 1
            diff = diff Or (left(i) Xor right(i))
        Next

        Return diff = 0
    End Function

End Module

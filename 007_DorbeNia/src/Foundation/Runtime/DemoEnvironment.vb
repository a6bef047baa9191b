Imports DorbeNia
Namespace Global.Foundation.Runtime
''' <summary>
''' Only shared members exist, and the private constructor blocks instances. The server, database
''' and user constants decide what counts as the demo database, both when the default string is
''' built and when a string is recognised later.
''' </summary>
Public NotInheritable Class DemoEnvironment
    ''' <summary>
    ''' IsDemoConnectionString compares the server, database and user with these values but never
    ''' the password, so a string with a different password still counts as demo.
    ''' </summary>
    Private Const DemoServer As String = "203.0.113.25"
    Private Const DemoDatabase As String = "demodb"
    Private Const DemoUser As String = "demouser"
    Private Const DemoPassword As String = "<DEMO_DB_PASSWORD>"

    Public Const LicenseCaption As String = "DEMO BAZA"
    Public Const WarningText As String = "DEMO BAZA  •  Bu baza yalnız test üçündür  •  Məlumatlar ümumidir və istənilən vaxt silinə bilər"
    Public Const AttentionCaption As String = "DEMO BAZA  •  YALNIZ TEST ÜÇÜNDÜR"
    Public Const SaleAttentionCaption As String = "DEMO BAZA  •  TEST"
    Public Const DefaultLoginPin As String = "1234"
    Public Const PasswordChangeWarning As String = "Demo baza üzərində mövcud istifadəçinin şifrəsi və məlumatları dəyişdirilə bilməz."
    ''' <summary>
    ''' This is Shared ReadOnly rather than Const because Environment.NewLine is read at run time
    ''' and cannot be part of a constant expression.
    ''' </summary>
    Public Shared ReadOnly LoginPinHelpText As String =
        "DEMO BAZA — yalnız sınaq və tanışlıq üçündür." & Environment.NewLine &
        "Standart giriş PIN kodu: 1234" & Environment.NewLine &
        "Real sistemə keçdikdə bu məlumat avtomatik gizlənəcək."

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Builds a SQL-authentication string from the constants. PersistSecurityInfo False keeps the
    ''' password out of an opened connection's ConnectionString, and MARS lets one connection hold
    ''' several open readers.
    ''' </summary>
    Public Shared Function CreateDefaultConnectionString() As String
        Dim builder As New Data.SqlClient.SqlConnectionStringBuilder() With {
            .DataSource = DemoServer,
            .InitialCatalog = DemoDatabase,
            .IntegratedSecurity = False,
            .UserID = DemoUser,
            .Password = DemoPassword,
            .PersistSecurityInfo = False,
            .ConnectTimeout = 10,
            .Pooling = True,
            .MultipleActiveResultSets = True,
            .ApplicationName = "SelviRo Demo"
        }
        Return builder.ConnectionString
    End Function

    ''' <summary>
    ''' The caller supplies the reader and writer, so this method only tests whether the file
    ''' exists. If it does, the trimmed text from the reader is returned. If it does not, the demo
    ''' string goes to the writer and the result is flagged as created.
    ''' </summary>
    Public Shared Function EnsureInitialConnection(
        ByVal connectionFilePath As String,
        ByVal existingConnectionReader As Func(Of String),
        ByVal newConnectionWriter As Action(Of String)) As InitialConnectionResult

        If String.IsNullOrWhiteSpace(connectionFilePath) Then
            Throw New ArgumentException("Bağlantı faylının yolu göstərilməyib.", "connectionFilePath")
        End If
        If existingConnectionReader Is Nothing Then Throw New ArgumentNullException("existingConnectionReader")
        If newConnectionWriter Is Nothing Then Throw New ArgumentNullException("newConnectionWriter")

        If IO.File.Exists(connectionFilePath) Then
            Dim existingConnection As String = If(existingConnectionReader.Invoke(), "").Trim()
            ' A blank file, or a reader that returns Nothing, raises InvalidDataException instead
            ' of falling back to the demo string, so an empty file is never silently replaced.
            If String.IsNullOrWhiteSpace(existingConnection) Then
                Throw New IO.InvalidDataException("Məlumat bazası bağlantı faylı boşdur.")
            End If
            Return New InitialConnectionResult(existingConnection, False)
        End If

        ' A bare name such as conn.txt has an empty directory part, so no folder is created in
        ' that case.
        Dim directoryPath As String = IO.Path.GetDirectoryName(connectionFilePath)
        If Not String.IsNullOrWhiteSpace(directoryPath) AndAlso Not IO.Directory.Exists(directoryPath) Then
            IO.Directory.CreateDirectory(directoryPath)
        End If

        Dim defaultConnection As String = CreateDefaultConnectionString()
        newConnectionWriter.Invoke(defaultConnection)
        Return New InitialConnectionResult(defaultConnection, True)
    End Function

    ''' <summary>
    ''' Returns True only for SQL authentication where server, database and user match the
    ''' constants, ignoring case and surrounding spaces; the server is normalised first, so
    ''' tcp:X,1433 is compared as X.
    ''' </summary>
    Public Shared Function IsDemoConnectionString(ByVal connectionString As String) As Boolean
        If String.IsNullOrWhiteSpace(connectionString) Then Return False

        Try
            Dim builder As New Data.SqlClient.SqlConnectionStringBuilder(connectionString)
            Return Not builder.IntegratedSecurity AndAlso
                   String.Equals(NormalizeServer(builder.DataSource), DemoServer, StringComparison.OrdinalIgnoreCase) AndAlso
                   String.Equals(If(builder.InitialCatalog, "").Trim(), DemoDatabase, StringComparison.OrdinalIgnoreCase) AndAlso
                   String.Equals(If(builder.UserID, "").Trim(), DemoUser, StringComparison.OrdinalIgnoreCase)
        Catch
            ' A string the builder cannot parse throws in its constructor and is reported as not
            ' demo.
            Return False
        End Try
    End Function

    Public Shared Function IsActive(ByVal connectionReader As Func(Of String)) As Boolean
        ' A missing reader, or one that throws, gives False, so this method never raises.
        If connectionReader Is Nothing Then Return False
        Try
            Return IsDemoConnectionString(connectionReader.Invoke())
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Removes a leading tcp: and any ,port suffix, so tcp:host,1433 becomes host; a named instance
    ''' such as host\SQLEXPRESS stays whole and does not match.
    ''' </summary>
    Private Shared Function NormalizeServer(ByVal value As String) As String
        Dim server As String = If(value, "").Trim()
        If server.StartsWith("tcp:", StringComparison.OrdinalIgnoreCase) Then
            server = server.Substring(4).Trim()
        End If
        Dim commaIndex As Integer = server.IndexOf(","c)
        If commaIndex >= 0 Then server = server.Substring(0, commaIndex).Trim()
        Return server
    End Function
End Class
End Namespace

Imports System.Data.SqlClient
Imports System.Text
Imports DbProcesses

''' <summary>
''' DB tekmilleshdirme neticesini ve xetalarini TXT log faylina yazir.
''' </summary>
Public NotInheritable Class DatabaseMigrationLogger
    ''' <summary>
    ''' Preferred folder; ResolveLogFolder switches to the Log folder under the application
    ''' directory when this one cannot be created.
    ''' </summary>
    Private Const PrimaryLogFolder As String = "C:\SelviRoLogs"
    ''' <summary>
    ''' Serializes appends from concurrent callers so that entries do not interleave in the file.
    ''' </summary>
    Private Shared ReadOnly LogLock As New Object

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Hal-hazirki gunlun log fayl yolunu qaytarır.
    ''' Fayl adi db-migration-yyyy-MM-dd.txt formatindadir.
    ''' Qeyd: esas qovluq yaradila bilmirse, proqram qovlugundaki Log qovlugu istifade olunur.
    ''' </summary>
    Public Shared ReadOnly Property CurrentLogPath As String
        Get
            ' Uses local time on every access, so entries written after midnight go to the next
            ' day's file. Each access also calls ResolveLogFolder, which tries to create the
            ' folder.
            Return IO.Path.Combine(ResolveLogFolder(), "db-migration-" & Date.Now.ToString("yyyy-MM-dd") & ".txt")
        End Get
    End Property

    ''' <summary>
    ''' Ugurlu migrate yoxdursa, boş log yaratmır.
    ''' </summary>
    Public Shared Sub WriteSuccess(result As DatabaseMigrationResult, connectionString As String)
        ' A Nothing result is skipped the same way as one without changes.
        If result Is Nothing OrElse Not result.HasChanges Then Return

        WriteEntry("SUCCESS", connectionString,
                   "InitialVersion=" & result.InitialVersion.ToString() &
                   "; FinalVersion=" & result.FinalVersion.ToString(),
                   Nothing)
    End Sub

    ''' <summary>
    ''' Migration xetasini log faylina yazir.
    ''' </summary>
    Public Shared Sub WriteFailure(ex As Exception, connectionString As String)
        ' Only DatabaseMigrationException carries a version; for any other exception the entry
        ' shows "unknown".
        Dim currentVersion = "unknown"
        Dim migrationException = TryCast(ex, DatabaseMigrationException)
        If migrationException IsNot Nothing Then currentVersion = migrationException.CurrentVersion.ToString()

        WriteEntry("ERROR", connectionString,
                   "CurrentVersion=" & currentVersion,
                   ex)
    End Sub

    ''' <summary>
    ''' Builds the whole entry before taking the lock, then appends it in one call. Any exception,
    ''' including one from building the text, is swallowed, so logging never breaks the migration
    ''' caller.
    ''' </summary>
    Private Shared Sub WriteEntry(level As String, connectionString As String, details As String, ex As Exception)
        Try
            Dim builder As New StringBuilder()
            builder.AppendLine("------------------------------------------------------------")
            builder.AppendLine("Time: " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff"))
            builder.AppendLine("Level: " & level)
            builder.AppendLine("Machine: " & Environment.MachineName)
            builder.AppendLine("ApplicationVersion: " & Application.ProductVersion)
            builder.AppendLine("Database: " & SafeConnectionDescription(connectionString))
            builder.AppendLine("Details: " & details)

            If ex IsNot Nothing Then
                builder.AppendLine("Exception:")
                builder.AppendLine(ex.ToString())
            End If

            SyncLock LogLock
                Dim path = CurrentLogPath
                ' Creating the directory here also covers the fallback Log folder, which
                ' ResolveLogFolder never creates itself.
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
                IO.File.AppendAllText(path, builder.ToString(), Encoding.UTF8)
            End SyncLock
        Catch
            ' Log yazilmasi alinmasa da tetbiq isine davam edir.
        End Try
    End Sub

    ''' <summary>
    ''' Logs only the server and database names, so other connection-string settings are left out of
    ''' the log. A string that cannot be parsed yields "unknown".
    ''' </summary>
    Private Shared Function SafeConnectionDescription(connectionString As String) As String
        Try
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Return "Server=" & builder.DataSource & "; Database=" & builder.InitialCatalog
        Catch
            Return "unknown"
        End Try
    End Function

    ''' <summary>
    ''' Creating a folder that already exists does nothing, so the primary folder is returned
    ''' whenever it exists or can be made. On any failure the fallback path is returned without
    ''' being created.
    ''' </summary>
    Private Shared Function ResolveLogFolder() As String
        Try
            IO.Directory.CreateDirectory(PrimaryLogFolder)
            Return PrimaryLogFolder
        Catch
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
        End Try
    End Function
End Class

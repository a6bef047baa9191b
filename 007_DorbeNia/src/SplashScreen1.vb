' A startup splash form that animates a status label while it prepares the database connection,
' then opens the login form. The Load handler runs the steps in order: center the panel, prepare
' the connection file, read it into conStringBuilder, run the internet guard, prepare the database
' unless it is the demo connection, run InitializeAsync, set up the backup folder and check
' whether the database server is local. Timer1 runs the whole time, redrawing the dots and the
' colour pulse. InitializeAsync reads conStringBuilder, so that field must be set first.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Foundation.Runtime

Public Class SplashScreen1
    ''' <summary>
    ''' Replaced in the Load handler before InitializeAsync reads it, so the empty builder created
    ''' here is never what InitializeAsync sees.
    ''' </summary>
    Private conStringBuilder As New SqlConnectionStringBuilder()
    ''' <summary>
    ''' This fixed path is used by ReadConnectionString, by DbConnectionStore in the Load handler
    ''' and by DbInternetGuard.
    ''' </summary>
    Private ReadOnly ConnectionStringFilePath As String = "C:\Miterodb\miterodata.txt"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetStatusMessage("Yüklənir, lütfən səbirli olun")

        ' Starts at startColor to match colorProgress = 0, so the first tick continues smoothly
        ' from here.
        ComfortLabel.ForeColor = startColor
        ' At 70 ms per tick with colorStep 1, a full 0→100 colour sweep takes 100 ticks, about 7
        ' seconds each way.
        Timer1.Interval = 70
        Timer1.Start()

    End Sub
    Private Sub CenterFlowLayoutPanel()
        ' Get the required width and height of the FlowLayoutPanel
        Dim panelWidth As Integer = Panel1.Width
        Dim panelHeight As Integer = Panel1.Height

        ' Calculate the X and Y coordinates to center the FlowLayoutPanel on the form
        Dim xPos As Integer = (Me.ClientSize.Width - panelWidth) / 2
        ' "/" gives a Double that is implicitly rounded to Integer (banker's rounding), e.g. (801
        ' - 400) / 2 = 200.5 becomes 200; if the panel is larger than the client area the position
        ' goes negative.
        Dim yPos As Integer = (Me.ClientSize.Height - panelHeight) / 2

        ' Set the location of the FlowLayoutPanel to center it
        Panel1.Location = New System.Drawing.Point(xPos, yPos)
    End Sub


#Region "Timer"
    ''' <summary>
    ''' Holds the message without dots, so each tick can rebuild the label text from it.
    ''' </summary>
    Dim baseMessage As String = ""
    Private dotCount As Integer = 0
    ''' <summary>
    ''' dotCount runs 1..7 and then back to 0, an 8-tick cycle of about 560 ms.
    ''' </summary>
    Private maxDots As Integer = 7
    Private colorProgress As Integer = 0
    Private colorStep As Integer = 1
    Private transitioningToNextColor As Boolean = True
    Private startColor As Color = ColorTranslator.FromHtml("#130f40")
    Private endColor As Color = ColorTranslator.FromHtml("#30336b")

    ''' <summary>
    ''' Resetting dotCount makes a new message appear without dots; the next tick adds the first
    ''' dot.
    ''' </summary>
    Private Sub SetStatusMessage(message As String)
        baseMessage = message
        dotCount = 0
        yuklenirlabel.Text = baseMessage
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Nöqtələrin sayını artır və maksimuma çatmışsa sıfırla
        If dotCount < maxDots Then
            ' Counts up while below maxDots; the Else branch shows zero dots once seven have been
            ' shown.
            dotCount += 1
        Else
            dotCount = 0
        End If

        ' Nöqtələrin statik dəyərini işlət
        Dim dots As String = New String("."c, dotCount)
        yuklenirlabel.Text = baseMessage & dots

        ' Nöqtələrdən sonra rəngi dəyiş
        If transitioningToNextColor Then
            ' colorProgress moves as a triangle wave between 0 and 100, and the flag flips at each
            ' end.
            colorProgress += colorStep
            If colorProgress >= 100 Then
                colorProgress = 100
                transitioningToNextColor = False
            End If
        Else
            colorProgress -= colorStep
            If colorProgress <= 0 Then
                colorProgress = 0
                transitioningToNextColor = True
            End If
        End If

        ' Worked example at 50: startColor (19,15,64) and endColor (48,51,107) give r = 19 +
        ' 29*0.5 = 33.5 → 34, g = 33, b = 85.5 → 86 under CInt rounding.
        Dim progress As Double = colorProgress / 100.0

        Dim r As Integer = CInt(startColor.R + (endColor.R - startColor.R) * progress)
        Dim g As Integer = CInt(startColor.G + (endColor.G - startColor.G) * progress)
        Dim b As Integer = CInt(startColor.B + (endColor.B - startColor.B) * progress)

        ' Clamps to 0..255 because Color.FromArgb throws outside that range. With these two
        ' colours and progress 0..1 the values already stay in range.
        r = Math.Max(0, Math.Min(255, r))
        g = Math.Max(0, Math.Min(255, g))
        b = Math.Max(0, Math.Min(255, b))

        Dim currentColor As Color = Color.FromArgb(r, g, b)

        ComfortLabel.ForeColor = currentColor
    End Sub


#End Region
#Region "Şöbələr"

    Private ApplicationBackupFolderPath As String
    Private BackupFolderPath As String
    ''' <summary>
    ''' A pointer file under ProgramData stores the backup folder path. On first run it gets the
    ''' default "C:\backup". The stored path is then read, the folder is created if missing and its
    ''' permissions are widened. Any error is swallowed, so BackupFolderPath may stay Nothing.
    ''' </summary>
    Private Sub ConfigureBackupsFolder()
        Try
            ' Backup qovluğunun yolunu təyin edin
            Dim backupsFolder As String = "C:\ProgramData\BackupSelviRo"
            ApplicationBackupFolderPath = Path.Combine(backupsFolder, "BackupsFolderLocation.txt")

            ' Ana qovluğu yoxla
            If Not Directory.Exists(backupsFolder) Then
                ' Əgər qovluq yoxdursa, onu yaradın
                Directory.CreateDirectory(backupsFolder)
            End If

            ' Əsas qovluq faylını yoxla
            If Not File.Exists(ApplicationBackupFolderPath) Then
                ' Əsas qovluq faylı yoxdursa, onu yaradın və default yolu əlavə edin
                File.WriteAllText(ApplicationBackupFolderPath, "C:\backup")
            End If

            ' Backup qovluğunun yolunu fayldan oxuyun
            BackupFolderPath = File.ReadAllText(ApplicationBackupFolderPath)

            ' Əgər qovluq mövcud deyilsə, onu yaradın
            If Not Directory.Exists(BackupFolderPath) Then
                Directory.CreateDirectory(BackupFolderPath)
            End If


            ' Qovluğa cari istifadəçi və xidmətlər üçün tam icazə ver
            EnsureFolderPermissions(BackupFolderPath)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds FullControl for the current Windows user and for the service SID. The rules inherit to
    ''' subfolders and files. If the process lacks rights to change the ACL, the folder keeps its
    ''' existing permissions silently.
    ''' </summary>
    Private Sub EnsureFolderPermissions(folderPath As String)
        Try
            ' DirectoryInfo obyektini yaradın
            Dim dirInfo As New DirectoryInfo(folderPath)

            ' AccessControl obyektini alın
            Dim acl As DirectorySecurity = dirInfo.GetAccessControl()

            ' Cari istifadəçiyə və xidmətlərə (SQL Server daxil) tam icazə verin
            Dim currentUser As SecurityIdentifier = WindowsIdentity.GetCurrent().User
            acl.AddAccessRule(New FileSystemAccessRule(currentUser, FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))
            Dim services As New SecurityIdentifier(WellKnownSidType.ServiceSid, Nothing)
            acl.AddAccessRule(New FileSystemAccessRule(services, FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))

            ' AccessControl obyektini qovluğa tətbiq edin
            dirInfo.SetAccessControl(acl)
        Catch ex As UnauthorizedAccessException

        Catch ex As Exception

        End Try
    End Sub
    Private Sub StartUpdate()
        RestartHelper.StartUpdaterAndExit(Nothing)
    End Sub

    ''' <summary>
    ''' Any failure, including the explicit not-found case, is rethrown as a plain Exception whose
    ''' message carries the original text; the original exception type is not kept.
    ''' </summary>
    Private Function ReadConnectionString() As String
        Try

            If Not File.Exists(Path.GetFullPath(ConnectionStringFilePath)) Then ' full path: under Mono File.Exists finds C:\... only so
                Throw New FileNotFoundException("Verilənlər bazası bağlantı stringi faylı tapılmadı.")
            End If

            Return DbConnectionStore.ReadConnectionString(ConnectionStringFilePath, False)

        Catch ex As Exception

            Throw New Exception(String.Format("Bağlantı stringini oxuyarkən xəta: {0}", ex.Message))
        End Try
    End Function

    ''' <summary>
    ''' Decides from the Data Source whether SQL Server runs on this machine. If it is remote, the
    ''' backupsettings flag is turned off and saved. Any exception, including a DNS failure, leaves
    ''' the setting unchanged.
    ''' </summary>
    Private Sub CheckDatabaseLocation()
        Try
            Dim connectionString As String = ReadConnectionString()
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Dim dataSource As String = builder.DataSource.Trim()
            ' Example: "MYPC\SQLEXPRESS,1433" splits to "MYPC", then is compared in lower case as
            ' "mypc" against the machine name.
            Dim dataSourceParts As String() = dataSource.Split("\"c, ","c, ";"c)
            Dim serverName As String = dataSourceParts(0).Trim().ToLower()

            Dim isLocalDatabase As Boolean = False

            ' LocalDB is checked on the whole string before the split-based checks, since
            ' "(localdb)\MSSQLLocalDB" would otherwise reduce to "(localdb)".
            If dataSource.ToLower().Contains("(localdb)") Then
                isLocalDatabase = True
            ElseIf String.Equals(serverName, ".", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(serverName, "(local)", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(serverName, "localhost", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(serverName, "127.0.0.1", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(serverName, "::1", StringComparison.OrdinalIgnoreCase) Then
                isLocalDatabase = True
            Else
                Dim localMachineName As String = Environment.MachineName.ToLower()
                If serverName = localMachineName Then
                    isLocalDatabase = True
                Else
                    ' The DNS lookup runs only when the short machine name did not match, to also
                    ' accept a fully qualified host name.
                    Dim hostEntry = Dns.GetHostEntry(Environment.MachineName)
                    Dim fullyQualifiedHostName As String = hostEntry.HostName.ToLower()
                    If serverName = fullyQualifiedHostName Then
                        isLocalDatabase = True
                    End If
                End If
            End If

            If Not isLocalDatabase Then
                ' Writes and saves only when the flag is currently True, so repeated starts do not
                ' re-save settings.
                If My.Settings.backupsettings Then
                    My.Settings.backupsettings = False
                    My.Settings.Save()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub HideFolder(folderPath As String)
        Try
            ' Yalnız qovluq mövcud olduqda gizlətmə əməliyyatını yerinə yetir
            If Directory.Exists(folderPath) Then
                Dim directoryInfo As New DirectoryInfo(folderPath)
                ' Or keeps the existing attributes and only adds Hidden.
                directoryInfo.Attributes = directoryInfo.Attributes Or FileAttributes.Hidden
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

    Private Async Sub SplashForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            CenterFlowLayoutPanel()

            ' When this returns True the status line shows the first-setup demo message. The file
            ' is read on the next line, after this step may have written it.
            If DbConnectionStore.InitializeConnectionForStartup() Then
                SetStatusMessage("İlk quraşdırma: demo bağlantısı hazırlandı")
            End If

            conStringBuilder = New SqlConnectionStringBuilder(DbConnectionStore.ReadConnectionString(ConnectionStringFilePath, False))

            Await DbInternetGuard.StartFromSplashAsync(ConnectionStringFilePath)

            ' A catalog the connection file names but the server lacks is created with the base schema.
            If Not DemoEnvironment.IsDemoConnectionString(conStringBuilder.ConnectionString) Then Await DatabaseConnectionConfiguration.PrepareDatabaseAsync(conStringBuilder.ConnectionString)

            ' Runs after conStringBuilder is set, because InitializeAsync checks it for the demo
            ' connection.
            Await InitializeAsync()


            ' Both steps catch their own errors, so a failure here does not stop the login form
            ' from opening.
            ConfigureBackupsFolder()
            CheckDatabaseLocation()

            ' giris is shown before the timer stops and the splash hides.
            giris.Show()
            Timer1.Stop()
            Me.Hide()
        Catch ex As DatabaseConnectionException

            ' A DatabaseConnectionException still opens the login form but skips the backup and
            ' location steps.
            Timer1.Stop()
            giris.Show()
            Me.Hide()


        Catch ex As Exception

            ' Any other error leaves the splash visible with a restart message and does not open
            ' the login form. The timer is stopped first, so no dots are appended.
            Timer1.Stop()
            SetStatusMessage("Başlanğıc yoxlaması tamamlanmadı. Proqramı yenidən açın.")

        End Try

    End Sub

    ''' <summary>
    ''' Despite the name, a 5-second timeout applies. A timeout, network error or non-success status
    ''' all give False.
    ''' </summary>
    Private Async Function CheckInternetConnectionWithoutTimeoutAsync() As Task(Of Boolean)
        Try
            Using client As New HttpClient()
                client.Timeout = TimeSpan.FromSeconds(5) ' Set timeout to 5 seconds
                Dim response = Await client.GetAsync("https://www.google.com")
                Return response.IsSuccessStatusCode
            End Using
        Catch
            Return False
        End Try
    End Function


    ''' <summary>
    ''' A demo connection returns at once, with no internet check and no minimum delay. Otherwise,
    ''' when internet is reachable and credentials exist in config, it logs in with them, ignoring
    ''' any error. The splash is then padded to at least 5 seconds.
    ''' </summary>
    Private Async Function InitializeAsync() As Task

        Dim startTime As DateTime = DateTime.Now

        ' Demo bağlantı hal-hazırda məlum olduğu üçün internet yoxlamasına ehtiyac qalmır
        If Foundation.Runtime.DemoEnvironment.IsDemoConnectionString(conStringBuilder.ConnectionString) Then
            SetStatusMessage("Demo baza ilə bağlantı qurulur")
            Return
        End If

        ' Config-də username/password varsa və internet varsa login et
        If Await CheckInternetConnectionWithoutTimeoutAsync() Then
            Try
                Dim configUsername As String = Nothing
                Dim configPassword As String = Nothing
                If ConfigHelper.TryGetCredentials(configUsername, configPassword) Then
                    register.yoxlasave(New Foundation.Runtime.ConnectRequest() With {
                        .UserName = configUsername,
                        .Password = configPassword
                    })
                End If
            Catch

            End Try
        End If

        Await EnsureMinimumAndMaximumExecutionTime(startTime, 5, 7)

    End Function


    ''' <summary>
    ''' Waits until minimumSeconds have passed since startTime, capped at maximumSeconds. Example:
    ''' after 2 s it waits 3 s; after 6 s it does not wait. Because executionTime + remainingTime
    ''' equals minimumSeconds, the cap only takes effect when minimumSeconds exceeds maximumSeconds.
    ''' </summary>
    Private Async Function EnsureMinimumAndMaximumExecutionTime(startTime As DateTime, minimumSeconds As Integer, maximumSeconds As Integer) As Task
        Dim executionTime As TimeSpan = DateTime.Now - startTime
        Dim remainingTime As TimeSpan = TimeSpan.FromSeconds(minimumSeconds) - executionTime
        Dim maximumTime As TimeSpan = TimeSpan.FromSeconds(maximumSeconds)

        If executionTime < maximumTime AndAlso remainingTime > TimeSpan.Zero Then
            ' Kalan zamanı gözləmək
            If executionTime + remainingTime > maximumTime Then
                remainingTime = maximumTime - executionTime
            End If
            Await Task.Delay(remainingTime)
        End If
    End Function


End Class

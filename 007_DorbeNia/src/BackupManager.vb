Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Imports System.Security.AccessControl
Imports System.Security.Principal

''' <summary>
''' Runs a full database backup end to end. The constructor decides once whether the configured
''' server is on this machine, and StartBackup refuses to run when it is not. PerformBackupAsync
''' checks the folder and the disk, has SQL Server write a .bak file, zips that file, prunes old
''' archives and logs the time. A LoadingForm shows progress throughout.
''' </summary>
Public Class BackupManager

    ''' <summary>
    ''' Text file that holds the connection string. It is read through DbConnectionStore both for
    ''' the locality check and for every backup.
    ''' </summary>
    Private ReadOnly ConnectionStringLocation As String = "C:\Miterodb\miterodata.txt"
    ''' <summary>
    ''' Text file whose whole content is taken as the backup folder path. It sits in the same folder
    ''' whose permissions EnsureBackupFolderAcl widens.
    ''' </summary>
    Private ReadOnly ApplicationBackupFolderPathFile As String = Path.Combine("C:\ProgramData\BackupSelviRo", "BackupsFolderLocation.txt")
    ''' <summary>
    ''' Set to an empty string whenever the path file is missing or unreadable. PerformBackupAsync
    ''' treats empty the same as a folder that does not exist.
    ''' </summary>
    Private BackupFolderPath As String
    ''' <summary>
    ''' Stays False (the Boolean default) if CheckDatabaseLocation throws, so StartBackup then
    ''' refuses to back up.
    ''' </summary>
    Private isDatabaseLocal As Boolean
    ''' <summary>
    ''' Shared by the Show, Update and Close helpers. Close disposes it, so the next ShowLoadingForm
    ''' builds a new instance.
    ''' </summary>
    Private loadingForm As LoadingForm

    ''' <summary>
    ''' The locality result is computed only here. A later change to the connection file is not seen
    ''' until a new BackupManager is created.
    ''' </summary>
    Public Sub New()
        ReadBackupFolderPath()
        CheckDatabaseLocation()
    End Sub

    ''' <summary>
    ''' Re-run at construction, in StartBackup and in PerformBackupAsync, so each backup picks up a
    ''' folder chosen since the object was created.
    ''' </summary>
    Private Sub ReadBackupFolderPath()
        Try
            ' ✔ Problemi əvvəlcədən dark et
            EnsureBackupFolderAcl()

            If File.Exists(ApplicationBackupFolderPathFile) Then
                ' The text is used untrimmed, so a trailing newline in the file becomes part of
                ' the path and makes the Directory.Exists check in PerformBackupAsync fail.
                BackupFolderPath = File.ReadAllText(ApplicationBackupFolderPathFile)
            Else
                ShowErrorMessage("Nüxsələmə qovluğu təyin edilməyib. Zəhmət olmasa, əvvəlcə nüxsələmə qovluğunu təyin edin.")
                BackupFolderPath = ""
            End If
        Catch ex As Exception
            ShowErrorMessage($"Nüxsələmə qovluğunu oxuyarkən xəta baş verdi: {ex.Message}")
            BackupFolderPath = ""
        End Try
    End Sub

    ''' <summary>
    ''' Classifies the server as local by comparing only the host part of Data Source against local
    ''' aliases, the machine name, its DNS host name and its addresses. Any failure, such as an
    ''' unresolvable host, leaves the flag False.
    ''' </summary>
    Private Sub CheckDatabaseLocation()
        Try
            Dim connectionString As String = ReadConnectionString()
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Dim dataSource As String = builder.DataSource.Trim()
            Dim serverName As String = dataSource.Split(New Char() {"\"c, ","c, ";"c}, StringSplitOptions.None)(0).Trim().ToLower()

            ' LocalDB instances are always local, so they are accepted before any host comparison.
            If dataSource.ToLower().Contains("(localdb)") Then
                isDatabaseLocal = True
            ElseIf String.Equals(serverName, ".", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "(local)", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "localhost", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "127.0.0.1", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "::1", StringComparison.OrdinalIgnoreCase) Then
                isDatabaseLocal = True
            Else
                Dim environmentMachineName As String = Environment.MachineName.ToLower()

                If String.Equals(serverName, environmentMachineName, StringComparison.OrdinalIgnoreCase) Then
                    isDatabaseLocal = True
                Else
                    ' The fully qualified DNS name covers a Data Source such as "mypc.corp.local",
                    ' which the plain machine-name check misses.
                    Dim hostName As String = System.Net.Dns.GetHostEntry(Environment.MachineName).HostName.ToLower()

                    If String.Equals(serverName, hostName, StringComparison.OrdinalIgnoreCase) Then
                        isDatabaseLocal = True
                    Else
                        Dim localIPs As New List(Of String)
                        Dim host As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(Environment.MachineName)
                        For Each ip As System.Net.IPAddress In host.AddressList
                            localIPs.Add(ip.ToString().ToLower)
                        Next

                        ' Both sides are lowercased, so the case-sensitive Contains still matches
                        ' IPv6 text written in either case.
                        isDatabaseLocal = localIPs.Contains(serverName)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage($"Xəta: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Every failure, including the missing-file case, is rethrown as a plain Exception whose
    ''' message carries the original one, so callers see a single exception type.
    ''' </summary>
    Private Function ReadConnectionString() As String
        Try
            If Not File.Exists(Path.GetFullPath(ConnectionStringLocation)) Then ' full path: under Mono File.Exists finds C:\... only so
                Throw New FileNotFoundException("Verilənlər bazası bağlantı stringi faylı tapılmadı.")
            End If

            Return DbConnectionStore.ReadConnectionString(ConnectionStringLocation, False)
        Catch ex As Exception
            Throw New Exception($"Bağlantı stringini oxuyarkən xəta: {ex.Message}")
        End Try
    End Function

    ''' <summary>
    ''' Appends one line per successful backup to backup.txt, in the form day.month.year
    ''' hours:minutes:seconds. First it grants the current Windows account inheritable read, write,
    ''' append and delete rights on the folder, so the log is writable from that account.
    ''' </summary>
    Private Sub LogBackupTime()
        Try
            Dim logDirectory As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "BackupSelviRo")
            Dim logFilePath As String = Path.Combine(logDirectory, "backup.txt")

            ' Direktori əlavə et və icazələri təyin et
            If Not Directory.Exists(logDirectory) Then
                Directory.CreateDirectory(logDirectory)
            End If

            ' İcazələri təyin et
            Dim directoryInfo As New DirectoryInfo(logDirectory)
            Dim directorySecurity As DirectorySecurity = directoryInfo.GetAccessControl()
            Dim accountSid As SecurityIdentifier = WindowsIdentity.GetCurrent().User
            ' AddAccessRule merges these rights with any existing allow rule for that account.
            ' Repeating the call on every backup leaves the ACL unchanged.
            directorySecurity.AddAccessRule(New FileSystemAccessRule(accountSid,
                                                                     FileSystemRights.ReadData Or FileSystemRights.WriteData Or FileSystemRights.AppendData Or
                                                                     FileSystemRights.ReadExtendedAttributes Or FileSystemRights.WriteExtendedAttributes Or
                                                                     FileSystemRights.ExecuteFile Or FileSystemRights.ReadAttributes Or FileSystemRights.WriteAttributes Or
                                                                     FileSystemRights.Delete Or FileSystemRights.ReadPermissions Or FileSystemRights.Synchronize,
                                                                     InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit,
                                                                     PropagationFlags.None,
                                                                     AccessControlType.Allow))
            directoryInfo.SetAccessControl(directorySecurity)

            ' Cari vaxtı əlavə et
            Dim currentDateTime As String = DateTime.Now.ToString("dd.MM.yyyy HH:mm:ss")
            File.AppendAllText(logFilePath, currentDateTime & Environment.NewLine)
        Catch ex As Exception
            ShowErrorMessage($"Nüxsə zamanı qeyd edilərkən xəta baş verdi: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Single entry point for progress, used by PerformBackupAsync and by the InfoMessage handler.
    ''' </summary>
    Private Sub UpdateProgress(progress As Integer, message As String)
        UpdateLoadingFormProgress(progress, message)
    End Sub

    ''' <summary>
    ''' Maps known English SQL Server and IO message fragments to user-facing texts. A server that
    ''' reports in another language falls through to the generic branch, which shows the raw
    ''' message.
    ''' </summary>
    Private Sub HandleBackupError(ex As Exception)
        Dim errorMessage As String = ex.Message
        CloseLoadingForm()

        If errorMessage.Contains("Cannot open backup device") Then
            ' This sub-case covers the OS error-3 form of the device error, whose text points the
            ' user at SQL Server's own access to the folder.
            If errorMessage.Contains("Operating system error 3") Then
                ShowErrorMessage("Nüxsə faylı yaradılarkən xəta baş verdi. SQL Server nüxsəni bu yerə yaza bilmir. Zəhmət olmasa, nüxsələmə qovluğunun SQL Server tərəfindən əlçatan olduğundan əmin olun.")
            Else
                ShowErrorMessage("Nüxsə faylı yaradılarkən xəta baş verdi. Fayl yolunu və icazələri yoxlayın.")
            End If
        ElseIf errorMessage.Contains("BACKUP DATABASE permission denied") Then
            ShowErrorMessage("Verilənlər bazasını nüxsələmək üçün icazəniz yoxdur. Zəhmət olmasa administratorla əlaqə saxlayın.")
        ElseIf errorMessage.Contains("Login failed for user") Then
            ShowErrorMessage("SQL Server-ə qoşulmaq üçün icazəniz yoxdur. Zəhmət olmasa istifadəçi adı və parolunuzu yoxlayın.")
        ElseIf errorMessage.Contains("disk space") OrElse errorMessage.Contains("Not enough space on disk") Then
            ShowErrorMessage("Diskdə kifayət qədər boş yer yoxdur. Zəhmət olmasa disk yerini yoxlayın.")
        ElseIf errorMessage.Contains("The network path was not found") Then
            ShowErrorMessage("Nüxsələmə qovluğuna çıxış mümkün deyil. Bu, nüxsələmə qovluğunun başqa bir kompüterdə yerləşməsi səbəbindən yarana bilər. Zəhmət olmasa nüxsələmə qovluğunun yerli diskdə olduğundan əmin olun.")
        Else
            ' Digər növ xətalar üçün ümumi mesaj göstər
            ShowErrorMessage($"Xəta: {errorMessage}")
        End If
    End Sub


    ''' <summary>
    ''' Errors go through the CustomMessageError dialog; warnings and info use a plain message box
    ''' with their own icon, so a success never looks like an error.
    ''' </summary>
    Private Sub ShowErrorMessage(message As String)
        CustomMessageError.Show(message)
    End Sub

    Private Sub ShowWarningMessage(message As String)
        MessageBox.Show(message, "Nüxsələmə", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Private Sub ShowInfoMessage(message As String)
        MessageBox.Show(message, "Nüxsələmə", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ShowLoadingForm()
        ' A form is created only when none exists or the last one was disposed, so repeated calls
        ' never open a second window.
        If loadingForm Is Nothing OrElse loadingForm.IsDisposed Then
            loadingForm = New LoadingForm()
            loadingForm.ShowInTaskbar = False
            loadingForm.StartPosition = FormStartPosition.CenterScreen
            loadingForm.FormBorderStyle = FormBorderStyle.None
            loadingForm.Show()
            ' Pumps pending window messages so the borderless form paints before the long backup
            ' work begins on this thread.
            Application.DoEvents() ' UI komponentlərinin tam yüklənməsi üçün Application.DoEvents əlavə edildi
        End If
    End Sub


    Private Sub UpdateLoadingFormProgress(progress As Integer, message As String)
        ' LoadingForm'un UI elementlərini yeniləmək üçün doğru thread-də olduğundan əmin ol
        If loadingForm IsNot Nothing AndAlso Not loadingForm.IsDisposed Then
            ' Invoke runs the update on the form's UI thread and waits for it. This matters
            ' because the InfoMessage handler can be raised off that thread.
            loadingForm.Invoke(New Action(Sub()
                                              loadingForm.UpdateProgressBar(progress)
                                              loadingForm.UpdateMessage(message)
                                          End Sub))
        End If
    End Sub


    ''' <summary>
    ''' Safe to call more than once. After the first call IsDisposed is True and later calls do
    ''' nothing, which matters because the error path and StartBackup both close it.
    ''' </summary>
    Private Sub CloseLoadingForm()
        If loadingForm IsNot Nothing AndAlso Not loadingForm.IsDisposed Then
            loadingForm.Invoke(New Action(Sub()
                                              loadingForm.Close()
                                              loadingForm.Dispose()
                                          End Sub))
        End If
    End Sub

    ''' <summary>
    ''' Creates the folder that holds the path file and log, and adds an inheritable allow rule
    ''' for the current Windows account before the path file is read.
    ''' </summary>
    Private Sub EnsureBackupFolderAcl()
        Try
            Dim backupDirPath As String = "C:\ProgramData\BackupSelviRo"

            ' Qovluğu əvvəlcədən yarat
            If Not Directory.Exists(backupDirPath) Then
                Directory.CreateDirectory(backupDirPath)
            End If

            ' Qovluğun ACL-ni yoxla və cari istifadəçiyə yazı icazəsi ver
            Dim directoryInfo As New DirectoryInfo(backupDirPath)
            Dim directorySecurity As DirectorySecurity = directoryInfo.GetAccessControl()
            Dim accountSid As SecurityIdentifier = WindowsIdentity.GetCurrent().User

            ' Cari istifadəçiyə create və write icazələri ver
            Dim accessRule As New FileSystemAccessRule(accountSid,
                                                       FileSystemRights.ReadData Or FileSystemRights.WriteData Or FileSystemRights.AppendData Or
                                                       FileSystemRights.ReadExtendedAttributes Or FileSystemRights.WriteExtendedAttributes Or
                                                       FileSystemRights.ExecuteFile Or FileSystemRights.ReadAttributes Or FileSystemRights.WriteAttributes Or
                                                       FileSystemRights.Delete Or FileSystemRights.ReadPermissions Or FileSystemRights.Synchronize,
                                                       InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit,
                                                       PropagationFlags.None,
                                                       AccessControlType.Allow)

            Dim accessModified As Boolean = False
            ' With AccessControlModification.Add the rule merges into any existing rule for that
            ' account rather than replacing it. accessModified reports the result but is not checked.
            directorySecurity.ModifyAccessRule(AccessControlModification.Add, accessRule, accessModified)

            ' ACL dəyişikliklərini saxla
            directoryInfo.SetAccessControl(directorySecurity)
        Catch ex As Exception
        End Try
    End Sub



    ' 3. Əsas nüxsə metodunda məhz yenilənmiş ACL göstərən qovluğa fayl yaz

    Private Async Function PerformBackupAsync() As Task
        ' Any exception below, including ones from SQL, zipping or pruning, ends in the catch,
        ' which closes the progress form and shows a mapped message.
        Try
            ReadBackupFolderPath()

            ' Guards against both an unset path (empty string) and a folder that was chosen
            ' earlier but has since been removed.
            If String.IsNullOrWhiteSpace(BackupFolderPath) OrElse Not Directory.Exists(BackupFolderPath) Then
                ShowErrorMessage("Nüxsələmə üçün qovluq seçilməyib və ya mövcud deyil. Zəhmət olmasa düzgün qovluq qeyd edin.")
                Exit Function
            End If

            ' DriveInfo needs the root, for example "D:\", so free space is measured on the drive
            ' that actually holds the folder.
            Dim rootPath As String = Path.GetPathRoot(BackupFolderPath)
            Dim backupDrive As New DriveInfo(rootPath)

            ' Disk aktivliyi və boş yeri yoxla
            If Not backupDrive.IsReady Then
                ShowErrorMessage("Nüxsələmə qovluğu olduğu disk hazır deyil. Zəhmət olmasa diskə çıxışınızı yoxlayın.")
                Exit Function
            End If

            ' Verilənlər bazasının adını əldə et
            Dim connectionString As String = ReadConnectionString()
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Dim dbName As String = builder.InitialCatalog

            ' Verilənlər bazasının ölçüsünü əldə et
            Dim dbSizeInBytes As Long = Await GetDatabaseSizeInBytes(connectionString, dbName)

            ' 100 MB bufer yer əlavə et
            Dim requiredSpaceInBytes As Long = dbSizeInBytes + (100 * 1024 * 1024)

            ' Boş yeri yoxla
            If backupDrive.AvailableFreeSpace < requiredSpaceInBytes Then
                ' Converts both figures to MB for the message. Continuing the example, it reports
                ' "500.00 MB" required.
                Dim requiredSpaceInMB As Double = requiredSpaceInBytes / (1024 * 1024)
                Dim availableSpaceInMB As Double = backupDrive.AvailableFreeSpace / (1024 * 1024)
                ShowErrorMessage($"Nüxsələmə qovluğunun olduğu '{rootPath}' diskində kifayət qədər boş yer yoxdur. Tələb olunan boş yer: {requiredSpaceInMB:F2} MB, Mövcud boş yer: {availableSpaceInMB:F2} MB. Zəhmət olmasa boş yerinizi yoxlayın və yenidən cəhd edin.")
                Exit Function
            End If

            UpdateProgress(0, "Nüxsə yaradılır, lütfən gözləyin...")

            ' Tarix və fayl adı təyin et
            Dim currentDateTime As String = DateTime.Now.ToString("dd.MM.yyyy-HH.mm.ss")
            ' The timestamp uses dots and a hyphen instead of colons, which Windows file names
            ' cannot contain. The zip name reuses the same stamp, so each .bak pairs with one
            ' .zip.
            Dim backupFileName As String = $"{dbName}_{currentDateTime}.bak"
            ' SQL Server itself writes this path, so the folder must be reachable by the server's
            ' service account, not only by this process.
            Dim backupFilePath As String = Path.Combine(BackupFolderPath, backupFileName)

            ' Nüxsə əmrini hazırla
            Dim backupCommandText As String = "BACKUP DATABASE @dbName TO DISK=@backupFilePath WITH INIT, STATS"

            ' Uses a separate connection from the size query. The handler below is attached to
            ' this connection, so only messages from the BACKUP command update the bar.
            Using sqlConnection As New SqlConnection(connectionString)
                Await sqlConnection.OpenAsync()

                Using backupCommand As New SqlCommand(backupCommandText, sqlConnection)
                    backupCommand.CommandTimeout = 0
                    backupCommand.Parameters.AddWithValue("@dbName", dbName)
                    backupCommand.Parameters.AddWithValue("@backupFilePath", backupFilePath)

                    ' InfoMessage event'ini əlavə et
                    Dim percentageValue As Integer = 0
                    ' Maps the server's percent messages onto the 5–50 band of the bar. "10
                    ' percent processed." yields 10, then 5 + 10 × 0.45 = 9.5, which CInt rounds
                    ' to 10. At 100 percent the bar reaches 50.
                    AddHandler sqlConnection.InfoMessage, Sub(sender2, e2)
                                                              For Each infoMessage In e2.Errors
                                                                  If infoMessage.Number = 3211 Then ' InfoMessage number 3211 corresponds to percent messages
                                                                      Dim infoText = infoMessage.Message
                                                                      If infoText.Contains("percent processed") Then
                                                                          ' Extract percentage value
                                                                          Dim percentStr = infoText.Substring(0, infoText.IndexOf(" percent processed")).Trim()
                                                                          If Integer.TryParse(percentStr, percentageValue) Then
                                                                              ' Update progress based on percentage
                                                                              Dim progressValue As Double = 5 + (percentageValue * 0.45)
                                                                              UpdateProgress(CInt(progressValue), $"Lütfən səbirli olun, az qaldı, artıq {percentageValue}% nüxsə yaradılıb.")
                                                                          End If
                                                                      End If
                                                                  End If
                                                              Next
                                                          End Sub
                    sqlConnection.FireInfoMessageEventOnUserErrors = False

                    ' Awaits until the server finishes writing the .bak. Progress arrives only
                    ' through the handler during this wait.
                    Await backupCommand.ExecuteNonQueryAsync()
                End Using
            End Using

            ' Steps 55 through 70 are timed in 50 ms increments before zipping starts. They track
            ' elapsed delay, not compression progress.
            UpdateProgress(55, "Nüxsə sıxışdırılır, lütfən əməliyyatın bitməsini gözlüyün...")

            ' Sıxışdırma mərhələlərini yumşaq et
            For i As Integer = 56 To 70
                UpdateProgress(i, "Nüxsə sıxışdırılır, lütfən əməliyyatın bitməsini gözlüyün...")
                Await Task.Delay(50)
            Next

            ' Fayl adı təyin et
            Dim zipFileName As String = $"{dbName}_{currentDateTime}.zip"
            Dim zipFilePath As String = Path.Combine(BackupFolderPath, zipFileName)
            ' ZipArchiveMode.Create fails on an existing file, so a leftover archive with the same
            ' name is removed first.
            If File.Exists(zipFilePath) Then
                ' Faylı sil
                File.Delete(zipFilePath)
            End If
            ' The Using block must close the archive before the .bak is deleted, so the zip is
            ' complete on disk when its source is removed.
            Using archive As ZipArchive = ZipFile.Open(zipFilePath, ZipArchiveMode.Create)
                archive.CreateEntryFromFile(backupFilePath, Path.GetFileName(backupFilePath))
            End Using

            ' ZIP-ləmə tamamlandıqdan sonra .bak faylını sil
            File.Delete(backupFilePath)

            UpdateProgress(70, "Köhnə nüxsələr silinir...")

            ' Köhnə nüxsələri sil
            Dim backupCount As Integer = CInt(My.Settings.backupcount)
            ' A count of zero or less turns pruning off. Only *.zip files in the folder are
            ' counted, including any unrelated zips placed there.
            If backupCount > 0 Then
                ' Newest first by creation time, so the archive just written is always among those
                ' kept.
                Dim backupFiles = Directory.GetFiles(BackupFolderPath, "*.zip").
                    Select(Function(f) New FileInfo(f)).
                    OrderByDescending(Function(fi) fi.CreationTime).
                    ToList()

                ' Əgər nüxsə faylları istənilən limiti keçdisə, sil
                If backupFiles.Count > backupCount Then
                    ' Keeps the first backupCount entries. With a limit of 3 and 5 archives, the
                    ' two oldest are deleted.
                    Dim oldFiles = backupFiles.Skip(backupCount)
                    For Each oldFile In oldFiles
                        ' Each deletion is tried on its own, so one locked file shows a message
                        ' and the rest are still pruned.
                        Try
                            oldFile.Delete()
                        Catch ex As Exception
                            ShowErrorMessage($"'{oldFile.Name}' faylını silərkən xəta baş verdi: {ex.Message}")
                        End Try
                    Next
                End If
            End If

            ' Steps 90 through 99 are timed delays like the compression steps, leading to 100 once
            ' the archive exists and pruning is done.
            UpdateProgress(90, "Nüxsə tamamlanmaq üzrə...")

            ' Son mərhələləri yumşaq et
            For i As Integer = 91 To 99
                UpdateProgress(i, "Nüxsə tamamlanmaq üzrə...")
                Await Task.Delay(50)
            Next

            UpdateProgress(100, "Nüxsə tamamlandı!")
            Await Task.Delay(100)

            ' The form is closed before the summary dialog so the message is not hidden behind it.
            CloseLoadingForm()
            ' The az-Latn-AZ culture gives Azerbaijani month names in the success message, while
            ' file names keep their culture-neutral numeric stamp.
            Dim azCulture As New System.Globalization.CultureInfo("az-Latn-AZ")
            Dim formattedDate As String = DateTime.Now.ToString("dd MMMM yyyy HH:mm:ss", azCulture)
            Dim message As String = $"Məlumatlarınız {formattedDate} tarixində '{BackupFolderPath}' qovluğunda nüxsələndi."

            ' Nüxsə vaxtını qeyd et
            LogBackupTime()

            ' Uppercasing lets a lowercase "c:\" root also trigger the C-drive warning.
            rootPath = rootPath.ToUpper()
            If rootPath.StartsWith("C:\") Then
                message += Environment.NewLine & "Diqqət: Nüxsə qovluğunuz C diskində yerləşir. Məlumatların itirilməsi riskini azaltmaq üçün nüxsə qovluğunu başqa bir diskə və ya xarici yaddaşa dəyişdirməyiniz tövsiyə olunur."
            End If

            ShowInfoMessage(message)
            ' Called last, only on the success path, after the time has been logged.
            Esasform.CheckBackupStatus()
        Catch ex As Exception
            ' Closing here and again in HandleBackupError is harmless because the second call
            ' finds the form already disposed.
            CloseLoadingForm()
            HandleBackupError(ex)
        End Try
    End Function





    ''' <summary>
    ''' Returns the combined size of the database's data and log files. sys.master_files counts size
    ''' in 8 KB pages, hence the multiplication by 8192.
    ''' </summary>
    Private Async Function GetDatabaseSizeInBytes(connectionString As String, dbName As String) As Task(Of Long)
        Dim totalSize As Long = 0

        Try
            Using sqlConnection As New SqlConnection(connectionString)
                Await sqlConnection.OpenAsync()

                Dim sizeQuery As String = "SELECT SUM(CAST(size AS BIGINT)) * 8192 FROM sys.master_files WHERE database_id = DB_ID(@dbName)"

                Using sizeCommand As New SqlCommand(sizeQuery, sqlConnection)
                    sizeCommand.Parameters.AddWithValue("@dbName", dbName)
                    ' An unknown name makes SUM return NULL. Convert.ToInt64 throws on DBNull, so
                    ' that case lands in the catch and reports the 500 MB fallback.
                    totalSize = Convert.ToInt64(Await sizeCommand.ExecuteScalarAsync())
                End Using
            End Using
        Catch ex As Exception
            ' Default olaraq 500 MB əlavə et əgər ölçünü əldə edə bilmirsənsə
            totalSize = 500 * 1024 * 1024
        End Try

        Return totalSize
    End Function

    ''' <summary>
    ''' Entry point for callers. It checks locality from the constructor, re-reads the folder, shows
    ''' the form and awaits the backup. The final close does nothing when PerformBackupAsync has
    ''' already closed the form.
    ''' </summary>
    Public Async Function StartBackup() As Task
        If Not isDatabaseLocal Then
            ShowErrorMessage("Məlumat bazası bu kompüterdə mövcud deyil, siz burada nüxsə ala bilməzsiniz")
            Exit Function
        End If
        ReadBackupFolderPath()
        ShowLoadingForm()
        Await PerformBackupAsync()
        CloseLoadingForm()
    End Function

End Class

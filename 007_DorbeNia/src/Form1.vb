' Drives a Windows Forms screen that backs up and restores the SQL Server database named in the
' application's connection-string file, but only when that server runs on this machine. On load,
' CheckDatabaseLocation decides locality from the connection string's data source and enables or
' hides the backup controls. ConfigureBackupsFolder then resolves the backup folder from a pointer
' file, and the grid lists the zip files in it. A backup runs BACKUP DATABASE to a .bak file, zips
' it, deletes the .bak, prunes old zips to the chosen count and appends a timestamp to a log. A
' restore unzips an archive, reads its logical file names, sets the database to single-user, runs
' RESTORE with MOVE onto the existing physical files and resets multi-user; progress comes from
' the server's STATS messages, and failures become localized messages by matching English server
' text.
Imports System.Data
Imports System.Data.SqlClient

Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

Imports System.Globalization
Imports System.IO.Compression
Imports System.Security.AccessControl
Imports SelviRo.PermissionCatalog
Imports System.Security.Principal
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class Form1
    ' Full path: the same file on Windows; under Mono File.Exists only finds C:\... so.
    Private ReadOnly ConnectionStringLocation As String = Path.GetFullPath("C:\Miterodb\miterodata.txt")
    ''' <summary>
    ''' Path of the pointer file that stores the chosen backup folder. It stays Nothing until
    ''' ConfigureBackupsFolder runs, which Form1_Load calls only for a local database;
    ''' btnOpenFolder_Click writes to it and is enabled only in that same case.
    ''' </summary>
    Private ApplicationBackupFolderPath As String
    ''' <summary>
    ''' Folder that pruning scans and that the completion message names; ConfigureBackupsFolder and
    ''' btnOpenFolder_Click set it together with txtfolderpath.Text, which is the path the backup
    ''' files are actually written to.
    ''' </summary>
    Private BackupFolderPath As String
    ''' <summary>
    ''' Set by CheckDatabaseLocation and False by default, so if that method fails before deciding,
    ''' no backup folder is configured and missing-folder warnings stay silent.
    ''' </summary>
    Private isDatabaseLocal As Boolean
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Resolves the backup folder in two cases. If the pointer file exists, its whole text is taken
    ''' as the folder path. Otherwise a SelviRo_Backups folder under the user's Documents is created
    ''' and its path written to the pointer file, so later loads take the first branch. Either way
    ''' the path is shown in txtfolderpath and permissions are granted on it.
    ''' </summary>
    Private Sub ConfigureBackupsFolder()
        Try
            ' The pointer file sits under a fixed machine-wide folder rather than the user
            ' profile, so every Windows user of this machine shares one backup location.
            ApplicationBackupFolderPath = Path.Combine("C:\ProgramData\BackupSelviRo", "BackupsFolderLocation.txt")
            ' Qovluğun mövcud olub-olmadığını yoxlayın və yarat
            Dim directoryPath As String = Path.GetDirectoryName(ApplicationBackupFolderPath)
            ' The pointer file's parent must exist before WriteAllText here or in
            ' btnOpenFolder_Click can write to it; CreateDirectory also creates any missing
            ' parents.
            If Not Directory.Exists(directoryPath) Then
                Directory.CreateDirectory(directoryPath)
            End If

            ' Mövcud backup qovluğunu yoxlayın
            If File.Exists(ApplicationBackupFolderPath) Then
                ' ReadAllText returns the raw contents, so the file must hold only the path, which
                ' is how this class writes it with WriteAllText.
                BackupFolderPath = File.ReadAllText(ApplicationBackupFolderPath)  ' Qovluq mövcuddursa, onu oxuyun
                txtfolderpath.Text = BackupFolderPath
                Try
                    ' Mövcud qovluq icazələrini yoxla və tələb olunan icazələri təyin et
                    EnsureFolderPermissions(BackupFolderPath)
                Catch ex As UnauthorizedAccessException
                    ' Giriş xətalarını idarə et
                    Try
                        EnsureFolderPermissions(BackupFolderPath)
                    Catch
                        ' İcazə xəta qəbul edildi, alternativ stratejilər olmadan davam et
                    End Try
                End Try
            Else
                ' Mövcud deyilsə, yeni qovluq yarat
                BackupFolderPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "SelviRo_Backups")
                ' CreateDirectory does nothing if the folder already exists, so a deleted pointer
                ' file with the default folder still present just rewrites the same path.
                Directory.CreateDirectory(BackupFolderPath)
                File.WriteAllText(ApplicationBackupFolderPath, BackupFolderPath)  ' Yeni qovluğun yolunu yadda saxlayın

                ' İcazələri təyin et
                EnsureFolderPermissions(BackupFolderPath)
                txtfolderpath.Text = BackupFolderPath
            End If
        Catch ex As Exception
            ' Any failure here, including an unreadable pointer file, leaves txtfolderpath as it
            ' was, so Form1_Load skips the listing if it is still empty.
            ShowErrorMessage($"Nüxsələmə qovluğunu konfiqurasiya edərkən xəta baş verdi: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Adds two Modify allow rules to the folder's ACL: one for the well-known service group SID
    ''' and one for the account running this process. BACKUP TO DISK writes the .bak through the SQL
    ''' Server service account, not through this process, so services need write access too. Errors
    ''' are shown here and not rethrown, so callers carry on even when the ACL cannot be changed.
    ''' </summary>
    Private Sub EnsureFolderPermissions(folderPath As String)
        Try
            Dim folderInfo As New DirectoryInfo(folderPath)
            Dim folderSecurity As DirectorySecurity = folderInfo.GetAccessControl()

            ' SID istifadə edərək cari istifadəçi və xidmət hesabları (SQL Server) üçün dəyişiklik icazələri əlavə edin
            Dim serviceSID As New SecurityIdentifier(WellKnownSidType.ServiceSid, Nothing)
            ' ContainerInherit with ObjectInherit and PropagationFlags.None applies the rule to
            ' the folder, its subfolders and its files, including .bak and .zip files created
            ' later.
            Dim accessRule As New FileSystemAccessRule(serviceSID, FileSystemRights.Modify, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow)
            ' AddAccessRule merges with the existing rules instead of replacing the ACL, so
            ' running this on every load keeps other entries intact.
            folderSecurity.AddAccessRule(accessRule)
            folderSecurity.AddAccessRule(New FileSystemAccessRule(WindowsIdentity.GetCurrent().User, FileSystemRights.Modify, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))

            ' Dəyişikliyi qovluğun icazələrinə tətbiq edin
            folderInfo.SetAccessControl(folderSecurity)
        Catch ex As UnauthorizedAccessException
            ShowErrorMessage($"Qovluq icazələri təyin edilərkən giriş xətası: {ex.Message}")
        Catch ex As Exception
            ShowErrorMessage($"Qovluq icazələri təyin edilərkən xəta baş verdi: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' A cancelled dialog changes nothing. Otherwise the new path is shown, given permissions,
    ''' saved to the pointer file and listed. Because EnsureFolderPermissions reports its own
    ''' errors, the path is saved even when the ACL change fails.
    ''' </summary>
    Private Sub btnOpenFolder_Click(sender As Object, e As EventArgs) Handles btnOpenFolder.Click
        Try
            If folderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                BackupFolderPath = folderBrowserDialog1.SelectedPath
                txtfolderpath.Text = BackupFolderPath
                EnsureFolderPermissions(BackupFolderPath)
                File.WriteAllText(ApplicationBackupFolderPath, BackupFolderPath)  ' Yolu ApplicationBackupFolderPath-ə yazın
                ListDirectoryContents(BackupFolderPath)
            End If
        Catch ex As UnauthorizedAccessException
            ShowErrorMessage($"Giriş xətası: {ex.Message}")
        Catch ex As Exception
            ShowErrorMessage($"Qovluq açılarkən xəta: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Only a non-blank path is passed to explorer.exe; whether the folder still exists is not
    ''' checked here.
    ''' </summary>
    Private Sub btnGetFolder_Click(sender As Object, e As EventArgs) Handles btnGetFolder.Click
        Try
            If Not String.IsNullOrWhiteSpace(txtfolderpath.Text) Then
                Process.Start("explorer.exe", txtfolderpath.Text)
            End If
        Catch ex As Exception
            ShowErrorMessage($"Qovluq açılarkən xəta: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: CheckDatabaseLocation must run first because it sets isDatabaseLocal, which
    ''' decides whether the backup folder is configured at all. For a remote server txtfolderpath
    ''' stays empty, so the listing step is skipped. The retained count and checkbox come from user
    ''' settings last and are saved back in Form1_FormClosing.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' ResetAndShowProgressBar makes the label visible again when a backup or restore
            ' starts.
            processLabel.Visible = False ' Proses etiketini gizlət
            CheckDatabaseLocation()
            If isDatabaseLocal Then
                ConfigureBackupsFolder()

            End If

            ' Qovluqdakı fayllar haqqında məlumatı göstər
            If Not String.IsNullOrWhiteSpace(txtfolderpath.Text) Then
                ListDirectoryContents(txtfolderpath.Text)
            End If
            ' PerformBackupAsync later reads this spin edit's Value as the number of zips to keep.
            Backupcountspinedit.EditValue = My.Settings.backupcount
            CheckEdit1.Checked = My.Settings.backupsettings

        Catch ex As Exception
            ShowErrorMessage($"Form yüklənərkən xəta baş verdi: {ex.Message}")
        End Try
    End Sub
    ''' <summary>
    ''' Decides locality from the data source, from cheapest test to costliest: a (localdb)
    ''' instance, then a loopback alias, then the machine name, then a DNS lookup of this machine's
    ''' host name and addresses. Only the part before the first backslash, comma or semicolon is
    ''' compared, so instance names and ports are ignored. Examples: 'localhost\SQLEXPRESS' gives
    ''' 'localhost' and is local; 'MYPC,1433' on a machine named MYPC gives 'mypc', which matches
    ''' the lowercased machine name.
    ''' </summary>
    Private Sub CheckDatabaseLocation()
        Try
            Dim connectionString As String = ReadConnectionString()
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Dim serverString As String = builder.DataSource.Trim()
            ' The (localdb) test below checks the whole trimmed data source, while every later
            ' test compares this lowercased bare host.
            Dim serverName As String = serverString.Split("\"c, ","c, ";"c)(0).Trim().ToLower()

            ' Əgər server adı (LocalDB) olarsa, verilənlər bazası lokaldır
            If serverString.ToLower().Contains("(localdb)") Then
                isDatabaseLocal = True
            Else
                ' Yerli serveri yoxlayın
                If String.Equals(serverName, ".", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "(local)", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "localhost", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "127.0.0.1", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(serverName, "::1", StringComparison.OrdinalIgnoreCase) Then
                    isDatabaseLocal = True
                Else
                    ' Server adını və bərabər edilmiş kompüter adını yoxla
                    Dim machineName As String = Environment.MachineName.ToLower()
                    If serverName = machineName Then
                        isDatabaseLocal = True
                    Else
                        ' Serveri həmçinin host adı və IP ilə də yoxla
                        Dim localHostEntry As IPHostEntry = Dns.GetHostEntry(Environment.MachineName)
                        ' Dns.GetHostEntry may wait on name resolution and throws if the name
                        ' cannot be resolved; the catch below then reports it, and the buttons
                        ' keep their designer state.
                        Dim localHostName As String = localHostEntry.HostName.ToLower()
                        ' Addresses are compared as text, so a data source written as one of this
                        ' machine's own IP addresses also counts as local.
                        If serverName = localHostName OrElse localHostEntry.AddressList.Any(Function(a) a.ToString().ToLower() = serverName) Then
                            isDatabaseLocal = True
                        Else
                            isDatabaseLocal = False
                        End If
                    End If
                End If
            End If


            ' BACKUP TO DISK and RESTORE FROM DISK resolve paths on the server's file system, so a
            ' folder chosen here only fits when the server runs on this machine; otherwise every
            ' backup and restore button is disabled and the explanation panel replaces the action
            ' panel.
            If isDatabaseLocal Then
                btnNewBackup.Enabled = True
                btnRestore.Enabled = True
                SimpleButton1.Enabled = True
                btnGetFolder.Enabled = True
                btnOpenFolder.Enabled = True
                PanelControl3.Visible = True
                PanelControl4.Visible = False
            Else
                btnNewBackup.Enabled = False
                btnRestore.Enabled = False
                SimpleButton1.Enabled = False
                btnGetFolder.Enabled = False
                btnOpenFolder.Enabled = False
                labelserver.Text = "Məlumat bazası bu kompüterdə mövcud deyil, siz burada nüxsə ala və ya bərpa edə bilməzsiniz"
                PanelControl4.Visible = True
                PanelControl3.Visible = False
            End If
        Catch ex As Exception
            ShowErrorMessage($"Xəta: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the connection string synchronously through DbConnectionStore. Any failure, including
    ''' the missing file, is rethrown as a plain Exception whose message prefixes the original text,
    ''' so callers cannot tell failure kinds apart by exception type.
    ''' </summary>
    Private Function ReadConnectionString() As String
        Try
            If Not File.Exists(ConnectionStringLocation) Then
                Throw New FileNotFoundException("Verilənlər bazası bağlantı stringi faylı tapılmadı.")
            End If
            Return DbConnectionStore.ReadConnectionString(ConnectionStringLocation, False)
        Catch ex As Exception
            Throw New Exception($"Bağlantı stringini oxuyarkən xəta: {ex.Message}")
        End Try
    End Function

    ''' <summary>
    ''' Binds the grid to one row per *.zip file at the top of the folder, without searching
    ''' subfolders, with name, full path, write time and readable size. btnRestore_Click reads
    ''' FilePath and LastModified back from the focused row by these names, so renaming the
    ''' properties breaks restore. Columns are cleared and re-added on each call so repeated
    ''' refreshes do not stack duplicate columns.
    ''' </summary>
    Private Sub ListDirectoryContents(folderPath As String)
        Try
            ' Qovluğun mövcud olub-olmadığını yoxlayın
            If Not Directory.Exists(folderPath) Then
                ' Emptying the grid keeps rows from a previous folder from being picked for
                ' restore.
                GridControl1.DataSource = Nothing
                ' The warning appears only for a local database; with a remote server no folder is
                ' expected.
                If isDatabaseLocal Then
                    ShowWarningMessage("Qeyd olunan qovluq mövcud deyil. Zəhmət olmasa düzgün qovluq qeyd edin.")
                End If
                Return
            End If

            ' ZIP fayllarını axtarın
            Dim backupFiles = Directory.GetFiles(folderPath, "*.zip")

            ' Faylların siyahısını yaratmaq və qiymətləri mütləq təyin etmək
            Dim files = backupFiles.Select(Function(f) New With {
            .FileName = Path.GetFileName(f),
            .FilePath = f,
            .LastModified = File.GetLastWriteTime(f),
            .FileSize = GetReadableFileSize(New FileInfo(f).Length)
        }).ToList()

            ' GridControl-ə siyahını mənbə kimi təyin edin
            GridControl1.DataSource = files

            ' GridView-də sütunları və məlumatları təyin edin
            Dim view As GridView = DirectCast(GridControl1.MainView, GridView)
            view.Columns.Clear()
            view.Columns.AddVisible("FileName", "Fayl Adı")
            view.Columns.AddVisible("FilePath", "Fayl Yolu")
            view.Columns.AddVisible("LastModified", "Dəyişiklik Tarixi")
            view.Columns.AddVisible("FileSize", "Fayl Həcmi")
        Catch ex As Exception
            ShowErrorMessage($"Xəta: {ex.Message}")
        End Try
    End Sub
    ''' <summary>
    ''' Picks the largest 1024-based unit the size reaches and formats with two decimals in the
    ''' current culture. Example: 1536 bytes is under 1048576 but at least 1024, so 1536 / 1024 =
    ''' 1.5 shows as '1.50 KB', or '1,50 KB' where a comma is the decimal separator; 500 bytes stays
    ''' '500 B'. VB's / on two Longs gives a Double, so fractions are kept.
    ''' </summary>
    Private Function GetReadableFileSize(bytes As Long) As String
        If bytes >= 1073741824 Then ' 1 GB və ya daha çox
            Return $"{bytes / 1073741824:F2} GB"
        ElseIf bytes >= 1048576 Then ' 1 MB və ya daha çox
            Return $"{bytes / 1048576:F2} MB"
        ElseIf bytes >= 1024 Then ' 1 KB və ya daha çox
            Return $"{bytes / 1024:F2} KB"
        Else
            Return $"{bytes} B"
        End If
    End Function
    ''' <summary>
    ''' Maps a backup failure to a localized message by searching the English server text; the first
    ''' match wins, 'Cannot open backup device' is tested before permission, login, disk-space and
    ''' network cases, and anything unmatched shows its raw message. Server messages in another
    ''' language fall through to the generic case.
    ''' </summary>
    Private Sub HandleBackupError(ex As Exception)
        Dim message As String = ex.Message

        If message.Contains("Cannot open backup device") Then
            ' Within the backup-device case, the operating-system error 3 variant gets a text
            ' about the server being unable to write to the folder, and other device errors get a
            ' generic path-and-permissions text.
            If message.Contains("Operating system error 3") Then
                ShowErrorMessage("Nüxsə faylı yaradılarkən xəta baş verdi. SQL Server nüxsəni bu yerə yaza bilmir. Zəhmət olmasa, nüxsələmə qovluğunun SQL Server tərəfindən əlçatan olduğundan əmin olun.")
            Else
                ShowErrorMessage("Nüxsə faylı yaradılarkən xəta baş verdi. Fayl yolunu və icazələri yoxlayın.")
            End If
        ElseIf message.Contains("BACKUP DATABASE permission denied") Then
            ShowErrorMessage("Verilənlər bazasını nüxsələmək üçün icazəniz yoxdur. Zəhmət olmasa administratorla əlaqə saxlayın.")
        ElseIf message.Contains("Login failed for user") Then
            ShowErrorMessage("SQL Server-ə qoşulmaq üçün icazəniz yoxdur. Zəhmət olmasa istifadəçi adı və parolunuzu yoxlayın.")
        ElseIf message.Contains("disk space") OrElse message.Contains("Not enough space on disk") Then
            ShowErrorMessage("Diskdə kifayət qədər boş yer yoxdur. Zəhmət olmasa disk yerini yoxlayın.")
        ElseIf message.Contains("The network path was not found") Then
            ShowErrorMessage("Nüxsələmə qovluğuna çıxış mümkün deyil. Bu, nüxsələmə qovluğunun başqa bir kompüterdə yerləşməsi səbəbindən yarana bilər. Zəhmət olmasa nüxsələmə qovluğunun yerli diskdə olduğundan əmin olun.")
        Else
            ShowErrorMessage($"Xəta: {message}")
        End If
    End Sub

    ''' <summary>
    ''' Works like HandleBackupError for restore failures, except that a version-mismatch message is
    ''' tried first: both version numbers are extracted with a regular expression and turned into
    ''' product names. If the expression does not match, control falls through to the substring
    ''' checks and finally the raw message.
    ''' </summary>
    Private Sub HandleRestoreError(ex As Exception)
        Dim message As String = ex.Message

        If message.Contains("was backed up on a server running version") Then
            ' Example: a message with 'backed up on a server running version 16.00.1000' followed
            ' later by 'running version 15.00.2000' yields groups '16.00.1000' and '15.00.2000',
            ' which become 'SQL Server 2022' and 'SQL Server 2019'. The greedy .+ makes group 2
            ' the last 'running version' in the text.
            Dim pattern As String = "The database was backed up on a server running version (\d+\.\d+\.\d+).+running version (\d+\.\d+\.\d+)"
            Dim versionMatch As Match = Regex.Match(message, pattern)

            If versionMatch.Success Then
                Dim backupVersion As String = versionMatch.Groups(1).Value
                Dim currentVersion As String = versionMatch.Groups(2).Value

                Dim backupYear As String = MapVersionToYear(backupVersion)
                Dim currentYear As String = MapVersionToYear(currentVersion)

                Dim errorMessage As String = $"Verilənlər bazası {backupYear} versiyalı serverdə nüxsələnib. Bu nüxsə {currentYear} versiyalı serverdə bərpa edilə bilməz. Zəhmət olmasa uyğun versiyalı serverdən istifadə edin və ya uyğun nüxsə faylını seçin."
                ShowErrorMessage(errorMessage)
                Return
            End If
        End If

        If message.Contains("The database is in single-user mode, and a user is currently connected to it") Then
            ShowErrorMessage("Verilənlər bazası hazırda tək istifadəçi modundadır və bir istifadəçi ona qoşuludur. Verilənlər bazasının vəziyyətini və ya seçimlərini bu anda dəyişmək mümkün deyil.")
        ElseIf message.Contains("A network-related or instance-specific error occurred") Then
            ShowErrorMessage("SQL Server-ə qoşulmaq mümkün olmadı. Serverin işlədiyindən və şəbəkə bağlantısının mövcud olduğundan əmin olun.")
        ElseIf message.Contains("The server principal") AndAlso message.Contains("is not able to access the database") Then
            ShowErrorMessage("Verilənlər bazasına daxil olmaq üçün icazəniz yoxdur. Zəhmət olmasa administratorla əlaqə saxlayın.")
        ElseIf message.Contains("ALTER DATABASE failed because a lock could not be placed on database") Then
            ShowErrorMessage("Verilənlər bazasını SINGLE_USER moduna keçirmək mümkün olmadı. Açıq əlaqələri bağlayın və yenidən cəhd edin.")
        ElseIf message.Contains("Not enough disk space") OrElse message.Contains("insufficient disk space") Then
            ShowErrorMessage("Diskdə kifayət qədər boş yer yoxdur. Zəhmət olmasa disk yerini yoxlayın.")
        ElseIf message.Contains("Cannot open backup device") Then
            ShowErrorMessage("Nüxsə faylı açıla bilmir. Faylın mövcudluğunu və icazələri yoxlayın.")
        ElseIf message.Contains("The network path was not found") Then
            ShowErrorMessage("Bərpa faylı tapılmadı və ya ona çıxış mümkün deyil. Bu, faylın başqa kompüterdə yerləşməsi səbəbindən yarana bilər. Zəhmət olmasa faylın yerli diskdə olduğundan və mövcudluğundan əmin olun.")
        Else
            ShowErrorMessage($"Xəta: {message}")
        End If
    End Sub
    ''' <summary>
    ''' Uses only the major number before the first dot; '15.00.2000' gives '15' and so 'SQL Server
    ''' 2019'. Majors outside 8 to 16 produce a generic text with the number, so newer servers still
    ''' get a readable message.
    ''' </summary>
    Private Function MapVersionToYear(versionStr As String) As String
        Dim majorVersion As String = versionStr.Split("."c)(0)

        Select Case majorVersion
            Case "8"
                Return "SQL Server 2000"
            Case "9"
                Return "SQL Server 2005"
            Case "10"
                Return "SQL Server 2008"
            Case "11"
                Return "SQL Server 2012"
            Case "12"
                Return "SQL Server 2014"
            Case "13"
                Return "SQL Server 2016"
            Case "14"
                Return "SQL Server 2017"
            Case "15"
                Return "SQL Server 2019"
            Case "16"
                Return "SQL Server 2022"
            Case Else
                Return $"SQL Server versiya {majorVersion}"
        End Select
    End Function
    ''' <summary>
    ''' Sets the bar to 0 and shows it with the given label text before a long operation. Each
    ''' control is checked for InvokeRequired separately, so the method works both from the UI
    ''' thread and from whatever thread raises SqlConnection.InfoMessage.
    ''' </summary>
    Private Sub ResetAndShowProgressBar(Optional initialMessage As String = "")
        If ProgressBar1.InvokeRequired Then
            ProgressBar1.Invoke(Sub()
                                    ProgressBar1.Value = 0
                                    ProgressBar1.Visible = True
                                End Sub)
        Else
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True
        End If

        If processLabel.InvokeRequired Then
            processLabel.Invoke(Sub()
                                    processLabel.Text = initialMessage
                                    processLabel.Visible = True
                                End Sub)
        Else
            processLabel.Text = initialMessage
            processLabel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the bar value and shows or hides bar and label together. An empty message keeps the
    ''' current label text, so callers can pass only a value; value 0 with hide True is how every
    ''' failure path resets the display. The value must lie within the bar's Minimum to Maximum
    ''' range or the assignment throws; STATS percentages run from 0 to 100.
    ''' </summary>
    Private Sub UpdateProgressBar(value As Integer, Optional message As String = "", Optional hide As Boolean = False)
        If ProgressBar1.InvokeRequired Then
            ProgressBar1.Invoke(Sub()
                                    ProgressBar1.Value = value
                                    ProgressBar1.Visible = Not hide
                                End Sub)
        Else
            ProgressBar1.Value = value
            ProgressBar1.Visible = Not hide
        End If

        If processLabel.InvokeRequired Then
            processLabel.Invoke(Sub()
                                    If Not String.IsNullOrEmpty(message) Then
                                        processLabel.Text = message
                                    End If
                                    processLabel.Visible = Not hide
                                End Sub)
        Else
            If Not String.IsNullOrEmpty(message) Then
                processLabel.Text = message
            End If
            processLabel.Visible = Not hide
        End If
    End Sub
    ''' <summary>
    ''' Errors go through CustomMessageError, while warnings and information use a standard
    ''' MessageBox titled with the form's caption.
    ''' </summary>
    Private Sub ShowErrorMessage(message As String)
        CustomMessageError.Show(message)
    End Sub

    Private Sub ShowWarningMessage(message As String)
        MessageBox.Show(message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Private Sub ShowInfoMessage(message As String)
        MessageBox.Show(message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Appends one line with the local time as dd.MM.yyyy HH:mm:ss to backup.txt under the common
    ''' application-data folder, first creating the folder and granting the current user Modify on
    ''' it. The file grows by one line per successful backup, since PerformBackupAsync calls this
    ''' only after its completion message.
    ''' </summary>
    Private Sub LogBackupTime()
        Try
            ' Log faylının yolunu təyin edin
            Dim logDirectory As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "BackupSelviRo")
            Dim logFilePath As String = Path.Combine(logDirectory, "backup.txt")

            ' Qovluğun mövcud olub-olmadığını yoxlayın və yarat
            If Not Directory.Exists(logDirectory) Then
                Directory.CreateDirectory(logDirectory)
            End If

            ' Qovluq icazələrini təyin edin
            Dim folderInfo As New DirectoryInfo(logDirectory)
            ' Only the current user is granted here, unlike EnsureFolderPermissions, which also
            ' grants the service group.
            Dim folderSecurity As DirectorySecurity = folderInfo.GetAccessControl()

            ' Cari istifadəçi üçün dəyişiklik icazəsi əlavə edin
            Dim accessRule As New FileSystemAccessRule(WindowsIdentity.GetCurrent().User, FileSystemRights.Modify, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow)
            folderSecurity.AddAccessRule(accessRule)

            ' Dəyişikliyi qovluğun icazələrinə tətbiq edin
            folderInfo.SetAccessControl(folderSecurity)

            ' Cari vaxtı alın və log faylına yazın
            Dim currentTime As String = DateTime.Now.ToString("dd.MM.yyyy HH:mm:ss")
            File.AppendAllText(logFilePath, currentTime & Environment.NewLine)
        Catch ex As Exception
            ' A logging failure is reported but does not fail the backup, which is already
            ' complete at this point.
            ShowErrorMessage($"Nüxsə zamanı qeyd edilərkən xəta baş verdi: {ex.Message}")
        End Try
    End Sub
    ''' <summary>
    ''' Saves the retained count and checkbox to user settings so Form1_Load restores them next
    ''' time, then calls Esasform.CheckBackupStatus. Every exception is swallowed, so nothing here
    ''' can stop the form from closing.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Backup count və settings yadda saxlanıla bilər
            My.Settings.backupcount = Backupcountspinedit.EditValue
            My.Settings.backupsettings = CheckEdit1.Checked
            My.Settings.Save()

            ' Esasform-dakı CheckBackupStatus metodunu çağırın
            Esasform.CheckBackupStatus()

        Catch ex As Exception
            ' Xəta göstərilməməsi üçün `ShowErrorMessage` istifadə etmirik
        End Try
    End Sub
    ''' <summary>
    ''' PerformBackupAsync shows its error through HandleBackupError before rethrowing, so the
    ''' exception is discarded here, keeping the Async Sub from raising it on the UI thread.
    ''' </summary>
    Private Async Sub btnNewBackup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewBackup.Click
        Try
            Await PerformBackupAsync()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs the full backup: check the folder, run BACKUP DATABASE with progress, zip the .bak
    ''' beside it, delete the .bak, prune old zips, report, log and refresh the grid. The order
    ''' matters: the zip needs the finished .bak, and pruning must follow zipping so the new archive
    ''' counts as the newest. On failure the bar is hidden, HandleBackupError shows a message and
    ''' the exception is rethrown.
    ''' </summary>
    Private Async Function PerformBackupAsync() As Task
        Try
            ' The check uses the text box path because that is where the .bak and .zip are
            ' written.
            If String.IsNullOrWhiteSpace(txtfolderpath.Text) OrElse Not Directory.Exists(txtfolderpath.Text) Then
                ShowWarningMessage("Nüxsələmə üçün qovluq seçilməyib və ya mövcud deyil. Zəhmət olmasa düzgün qovluq qeyd edin.")
                Return
            End If

            ResetAndShowProgressBar("Nüxsə yaradılır, lütfən gözləyin...")

            ' Initial Catalog names the database to back up; the connection opens on that same
            ' database.
            Dim connectionString As String = Await ReadConnectionStringAsync()
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Dim databaseName As String = builder.InitialCatalog
            ' The stamp uses dots and a hyphen instead of slashes and colons, which Windows file
            ' names do not allow. The same stamp names both the .bak and the .zip, so a database
            ' named Shop gives Shop_dd.MM.yyyy-HH.mm.ss.bak and a matching .zip with the current
            ' time filled in.
            Dim backupDate As String = DateTime.Now.ToString("dd.MM.yyyy-HH.mm.ss")
            Dim backupFileName As String = $"{databaseName}_{backupDate}.bak"
            Dim backupFilePath As String = Path.Combine(txtfolderpath.Text, backupFileName)
            ' BACKUP accepts variables for the database name and device path, so both are
            ' parameters; INIT overwrites any backup sets already in that file, and STATS makes
            ' the server send percent-processed messages, by default about every 10 percent.
            Dim backupQuery As String = "BACKUP DATABASE @databaseName TO DISK = @backupFilePath WITH INIT, STATS"

            Using connection As New SqlConnection(connectionString)
                Using command As New SqlCommand(backupQuery, connection)
                    ' Zero means no timeout, so large databases are not cut off by the default
                    ' 30-second command limit.
                    command.CommandTimeout = 0
                    command.Parameters.AddWithValue("@databaseName", databaseName)
                    command.Parameters.AddWithValue("@backupFilePath", backupFilePath)
                    Await connection.OpenAsync()

                    ' Progress updates
                    Dim progressPercentage As Integer = 0
                    ' Filled by the InfoMessage handler while ExecuteNonQueryAsync runs and read
                    ' only after that await completes.
                    Dim backupErrorMessage As String = ""
                    ' Each message of class 11 or above counts as an error and is appended; number
                    ' 3211 carries the STATS progress text. Example: '30 percent processed.' is
                    ' cut before ' percent processed' to '30', which parses and moves the bar to
                    ' 30 with that percentage in the label. Elements are typed Object, so Class,
                    ' Number and Message resolve by late binding.
                    AddHandler connection.InfoMessage, Sub(sender2 As Object, e2 As SqlInfoMessageEventArgs)
                                                           For Each sqlError As Object In e2.Errors
                                                               If sqlError.[Class] >= 11 Then
                                                                   backupErrorMessage &= sqlError.Message & Environment.NewLine
                                                               ElseIf sqlError.Number = 3211 Then
                                                                   Dim message = sqlError.Message
                                                                   If message.Contains("percent processed") Then
                                                                       Dim percentText = message.Substring(0, message.IndexOf(" percent processed")).Trim()
                                                                       If Integer.TryParse(percentText, progressPercentage) Then
                                                                           UpdateProgressBar(progressPercentage, $"Lütfən səbirli olun, az qaldı, artıq {progressPercentage}% nüxsə yaradılıb.")
                                                                       End If
                                                                   End If
                                                               End If
                                                           Next
                                                       End Sub
                    ' With this flag set, errors that would otherwise throw from
                    ' ExecuteNonQueryAsync arrive through InfoMessage, so the handler above sees
                    ' them; it must be set before the command runs.
                    connection.FireInfoMessageEventOnUserErrors = True

                    Await command.ExecuteNonQueryAsync()

                    ' Turning collected server errors into an exception keeps the zip and pruning
                    ' steps from running on an incomplete .bak.
                    If Not String.IsNullOrEmpty(backupErrorMessage) Then
                        Throw New Exception(backupErrorMessage)
                    End If
                End Using
            End Using

            ' Backup zip faylına sıxılır
            UpdateProgressBar(50, "Nüxsə sıxışdırılır...")
            ' Deleting an existing zip first is needed because ZipFile.Open in Create mode fails
            ' when the file already exists.
            Dim zipFileName As String = $"{databaseName}_{backupDate}.zip"
            Dim zipFilePath As String = Path.Combine(txtfolderpath.Text, zipFileName)

            ' Əgər zip faylı mövcuddursa, onu silin
            If File.Exists(zipFilePath) Then
                File.Delete(zipFilePath)
            End If

            ' The archive holds one entry named after the .bak with no folder prefix;
            ' PerformRestoreAsync later takes the first *.bak found at the top of the extracted
            ' folder.
            Using zip As ZipArchive = ZipFile.Open(zipFilePath, ZipArchiveMode.Create)
                zip.CreateEntryFromFile(backupFilePath, Path.GetFileName(backupFilePath))
            End Using

            ' Əvvəlki .bak faylını silin
            File.Delete(backupFilePath)

            ' .zip fayllarını saxla, istənilən sayda faylı
            Dim backupCount As Integer = Convert.ToInt32(Backupcountspinedit.Value)
            ' A count of 0 or less skips pruning and keeps every zip. Otherwise zips in
            ' BackupFolderPath are sorted newest first by write time and all after the first
            ' backupCount are deleted; for example, count 3 with five zips keeps the three newest,
            ' the new one included, and deletes the two oldest. A file that cannot be deleted is
            ' reported and the loop continues.
            If backupCount > 0 Then
                Dim backupFiles = Directory.GetFiles(BackupFolderPath, "*.zip").Select(Function(f) New FileInfo(f)).OrderByDescending(Function(fi) fi.LastWriteTime).ToList()
                If backupFiles.Count > backupCount Then
                    For Each backupFile In backupFiles.Skip(backupCount)
                        Try
                            backupFile.Delete()
                        Catch ex As Exception
                            ShowErrorMessage($"'{backupFile.Name}' faylını silərkən xəta baş verdi: {ex.Message}")
                        End Try
                    Next
                End If
            End If

            ' The bar stays visible at 100 after success; only failure paths hide it.
            UpdateProgressBar(100, "Nüxsə tamamlandı!", False)

            ' The Azerbaijani Latin culture makes the month appear as a word in that language.
            Dim dateString As String = DateTime.Now.ToString("dd MMMM yyyy HH:mm:ss", New CultureInfo("az-Latn-AZ"))
            Dim backupMessage As String = $"Məlumatlarınız {dateString} tarixində '{BackupFolderPath}' qovluğunda nüxsələndi."

            ' A folder on the C: drive adds an advice line; the test is a plain case-insensitive
            ' prefix check on the stored path.
            If BackupFolderPath.StartsWith("C:\", StringComparison.InvariantCultureIgnoreCase) Then
                backupMessage &= Environment.NewLine & "Diqqət: Nüxsə qovluğunuz C diskində yerləşir. Məlumatların itirilməsi riskini azaltmaq üçün nüxsə qovluğunu başqa bir diskə və ya xarici yaddaşa dəyişdirməyiniz tövsiyə olunur."
            End If

            Dim keepBackupMessage As String = $"Qeyd: Son {backupCount} nüxsəniz saxlanılır."

            ShowInfoMessage($"{backupMessage}{Environment.NewLine}{keepBackupMessage}")

            ' Backup tarixini qeyd et
            LogBackupTime()

            ' Siyahı yeniləmə
            ListDirectoryContents(txtfolderpath.Text)
        Catch ex As SqlException
            ' Both catches do the same: hide the bar, mark the label as stopped, show the mapped
            ' message and rethrow, so callers must catch; btnNewBackup_Click and StartBackup
            ' discard the exception.
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleBackupError(ex)
            Throw
        Catch ex As Exception
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleBackupError(ex)
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Restores from the zip focused in the grid. FilePath and LastModified are read back by the
    ''' column names set in ListDirectoryContents, and the zip's write time serves as the backup
    ''' date in the confirmation and success messages.
    ''' </summary>
    Private Async Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click
        Try
            ' Seçilmiş faylı al
            Dim selectedFilePath As String = Nothing
            Dim backupDate As DateTime
            Dim view As GridView = DirectCast(GridControl1.MainView, GridView)

            ' A negative row handle means no data row is focused, for example in an empty grid, so
            ' the user is asked to pick a file instead.
            If view.FocusedRowHandle >= 0 Then
                selectedFilePath = view.GetRowCellValue(view.FocusedRowHandle, "FilePath").ToString()
                backupDate = CType(view.GetRowCellValue(view.FocusedRowHandle, "LastModified"), DateTime)

                Dim culture As New CultureInfo("az-Latn-AZ")
                Dim dateString As String = backupDate.ToString("dd MMMM yyyy HH:mm:ss", culture)

                ' Xəbərdarlıq və təsdiq
                Dim warningMessage As String = $"Diqqət! Bu əməliyyatla məlumatlarınızın son vəziyyəti itəcək və {dateString} tarixindəki vəziyyətinə qaytarılacaq. Geri yükləmə əməliyyatından əvvəl məlumatlarınızın nüsxəsini yaratmağınız məsləhət görülür. Bunu etmək istədiyinizə əminsiniz?"
                Dim warning = CustomMessageBox.Show(warningMessage)

                ' Only an explicit No cancels; any other result from CustomMessageBox goes on to
                ' restore.
                If warning = DialogResult.No Then
                    Return
                End If

                ' PerformRestoreAsync catches and reports its own errors, so the catches here
                ' handle failures from reading the focused row or showing the dialog.
                ResetAndShowProgressBar("Lütfən səbirli olun, məlumatlar nüxsədən geri yüklənir...")
                Await PerformRestoreAsync(selectedFilePath, backupDate)
            Else
                ShowWarningMessage("Zəhmət olmasa geri yükləmək üçün bir fayl seçin.")
            End If
        Catch ex As SqlException
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleRestoreError(ex)
        Catch ex As Exception
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleRestoreError(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Unzips the archive into an 'extracted' folder beside it, reads the backup's logical file
    ''' names with RESTORE FILELISTONLY and the current database's physical paths from
    ''' sys.master_files, then restores with REPLACE and MOVE so the backup lands on the existing
    ''' files. The database must already exist: if DB_ID finds nothing, no physical paths come back
    ''' and the restore stops with a message. The outer Finally removes the 'extracted' folder
    ''' whether the restore succeeds, stops early or fails.
    ''' </summary>
    Private Async Function PerformRestoreAsync(selectedFilePath As String, backupDate As DateTime) As Task
        ' An existing 'extracted' folder beside the zip is deleted with its contents before
        ' extraction.
        Dim extractFolderPath As String = Path.Combine(Path.GetDirectoryName(selectedFilePath), "extracted")
        Try
            ' Seçilmiş faylı açın və çıxarın
            If Directory.Exists(extractFolderPath) Then
                Directory.Delete(extractFolderPath, True)
            End If
            Directory.CreateDirectory(extractFolderPath)
            ' ExtractToDirectory throws if a target file already exists, which the freshly created
            ' folder rules out.
            ZipFile.ExtractToDirectory(selectedFilePath, extractFolderPath)

            ' Çıxarılan .bak faylını tapın
            UpdateProgressBar(10, "Fayllar çıxarılır...")
            ' Only the first *.bak at the top of the extracted folder is used; a zip without one
            ' stops here with a message before the server is contacted.
            Dim bakFilePath As String = Directory.GetFiles(extractFolderPath, "*.bak").FirstOrDefault()

            If bakFilePath Is Nothing Then
                UpdateProgressBar(0, "", True)
                processLabel.Text = "Əməliyyat dayandırıldı."
                ShowErrorMessage("Çıxarılan .bak faylı tapılmadı.")
                Return
            End If

            ' Əsas yoldakı qovluğa geri yükləmə prosesi
            UpdateProgressBar(20, "Fayllar çıxarıldı...") ' Mövcud bağlantı sətirini alın və bərpa üçün uyğunlaşdırın
            Dim connectionString As String = Await ReadConnectionStringAsync()
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Dim databaseName As String = builder.InitialCatalog
            ' The connection switches to master because RESTORE cannot replace a database that
            ' this session itself is using; databaseName keeps the original catalog for the
            ' commands below.
            builder.InitialCatalog = "master"
            Dim modifiedConnectionString As String = builder.ToString()

            Using connection As New SqlConnection(modifiedConnectionString)
                Await connection.OpenAsync()

                ' Verilənlər bazasındakı məntiqi və fiziki fayl adlarını əldə edin
                Dim restoreFileListTable As New DataTable()
                ' FILELISTONLY reads the file list from the backup without restoring; each row's
                ' Type is D for data or L for log, and the loop keeps the last row of each type.
                Dim restoreFileListQuery As String = "RESTORE FILELISTONLY FROM DISK = @bakFilePath"
                Using restoreFileListCmd As New SqlCommand(restoreFileListQuery, connection)
                    restoreFileListCmd.Parameters.AddWithValue("@bakFilePath", bakFilePath)
                    Using restoreFileListAdapter As New SqlDataAdapter(restoreFileListCmd)
                        restoreFileListAdapter.Fill(restoreFileListTable)
                    End Using
                End Using

                Dim logicalDataFileName As String = ""
                Dim logicalLogFileName As String = ""
                For Each row As DataRow In restoreFileListTable.Rows
                    If row("Type").ToString() = "D" Then
                        logicalDataFileName = row("LogicalName").ToString()
                    ElseIf row("Type").ToString() = "L" Then
                        logicalLogFileName = row("LogicalName").ToString()
                    End If
                Next

                UpdateProgressBar(30, "Məlumatlar hazırlanır...")
                ' Verilənlər bazasındakı məntiqi və fiziki fayl adlarını əldə edin
                Dim databaseFileInfoTable As New DataTable()
                ' sys.master_files tells where the current database's files sit on the server,
                ' with type_desc ROWS for data and LOG for the log. These paths become the MOVE
                ' targets, so the restore overwrites the existing files in place.
                Dim databaseFileInfoQuery As String = "SELECT name, physical_name, type_desc FROM sys.master_files WHERE database_id = DB_ID(@databaseName)"
                Using databaseFileInfoCmd As New SqlCommand(databaseFileInfoQuery, connection)
                    databaseFileInfoCmd.Parameters.AddWithValue("@databaseName", databaseName)
                    Using databaseFileInfoAdapter As New SqlDataAdapter(databaseFileInfoCmd)
                        databaseFileInfoAdapter.Fill(databaseFileInfoTable)
                    End Using
                End Using

                Dim dataFilePath As String = ""
                Dim logFilePath As String = ""
                For Each row As DataRow In databaseFileInfoTable.Rows
                    If row("type_desc").ToString() = "ROWS" Then
                        dataFilePath = row("physical_name").ToString()
                    ElseIf row("type_desc").ToString() = "LOG" Then
                        logFilePath = row("physical_name").ToString()
                    End If
                Next

                ' Both checks must pass before the database is touched; failing either stops
                ' before single-user mode is set.
                If String.IsNullOrEmpty(logicalDataFileName) Or String.IsNullOrEmpty(logicalLogFileName) Then
                    UpdateProgressBar(0, "", True)
                    processLabel.Text = "Əməliyyat dayandırıldı."
                    ShowErrorMessage("Məntiqi fayl adları alınmadı.")
                    Return
                End If

                If String.IsNullOrEmpty(dataFilePath) Or String.IsNullOrEmpty(logFilePath) Then
                    UpdateProgressBar(0, "", True)
                    processLabel.Text = "Əməliyyat dayandırıldı."
                    ShowErrorMessage("Fiziki fayl yolları alınmadı.")
                    Return
                End If

                UpdateProgressBar(40, "Məlumatlar hazırlanır...")
                ' Geri yükləmə üçün SQL komandasını hazırlayın
                Dim errorFound As Boolean = False
                ' errorFound and errorMessage are filled by the InfoMessage handler while the
                ' restore runs and checked once it completes.
                Dim errorMessage As String = ""
                Try
                    ' Verilənlər bazasının istifadəçi əlaqəsini məcburi şəkildə ayırın
                    Dim setSingleUserQuery As String = $"ALTER DATABASE [{databaseName.Replace("]", "]]")}] SET SINGLE_USER WITH ROLLBACK IMMEDIATE;"
                    ' ALTER DATABASE cannot take the name as a parameter, so it is bracket-quoted
                    ' with any ']' doubled; WITH ROLLBACK IMMEDIATE rolls back and disconnects
                    ' other sessions so RESTORE can get exclusive access.
                    Using setSingleUserCmd As New SqlCommand(setSingleUserQuery, connection)
                        Await setSingleUserCmd.ExecuteNonQueryAsync()
                    End Using

                    UpdateProgressBar(50, "Verilənlər bazası SINGLE_USER moduna keçirildi...")

                    ' Geri yükləmə əməliyyatını yerinə yetirin
                    Dim restoreQuery As New System.Text.StringBuilder()
                    ' RESTORE, unlike ALTER DATABASE, accepts variables for the database name,
                    ' device and MOVE names and paths. REPLACE allows overwriting the existing
                    ' database and its files, and STATS enables the progress messages parsed
                    ' below.
                    restoreQuery.AppendLine("RESTORE DATABASE @databaseName FROM DISK = @bakFilePath WITH REPLACE, STATS,")
                    restoreQuery.AppendLine("MOVE @logicalDataFileName TO @dataFilePath,")
                    restoreQuery.AppendLine("MOVE @logicalLogFileName TO @logFilePath;")
                    Using restoreCommand As New SqlCommand(restoreQuery.ToString(), connection)
                        restoreCommand.CommandTimeout = 0
                        restoreCommand.Parameters.AddWithValue("@databaseName", databaseName)
                        restoreCommand.Parameters.AddWithValue("@bakFilePath", bakFilePath)
                        restoreCommand.Parameters.AddWithValue("@logicalDataFileName", logicalDataFileName)
                        restoreCommand.Parameters.AddWithValue("@dataFilePath", dataFilePath)
                        restoreCommand.Parameters.AddWithValue("@logicalLogFileName", logicalLogFileName)
                        restoreCommand.Parameters.AddWithValue("@logFilePath", logFilePath)

                        ' Enhance progress tracking
                        Dim progressPercentage As Integer = 50
                        ' Same parsing as in the backup: messages of class 11 or above set
                        ' errorFound and are collected, while 3211 STATS messages move the bar;
                        ' for example '60 percent processed.' parses to 60 and the label reports
                        ' 60% restored.
                        AddHandler connection.InfoMessage, Sub(sender2 As Object, e2 As SqlInfoMessageEventArgs)
                                                               For Each sqlError As Object In e2.Errors
                                                                   If sqlError.[Class] >= 11 Then
                                                                       errorFound = True
                                                                       errorMessage &= sqlError.Message & Environment.NewLine
                                                                   ElseIf sqlError.Number = 3211 Then
                                                                       Dim message = sqlError.Message
                                                                       If message.Contains("percent processed") Then
                                                                           Dim percentText = message.Substring(0, message.IndexOf(" percent processed")).Trim()
                                                                           If Integer.TryParse(percentText, progressPercentage) Then
                                                                               UpdateProgressBar(progressPercentage, $"Lütfən səbirli olun, az qaldı, artıq {progressPercentage}% bərpa edilib.")
                                                                           End If
                                                                       End If
                                                                   End If
                                                               Next
                                                           End Sub
                        ' Set before the command runs so server errors reach the handler instead
                        ' of throwing; after the await, errorFound turns them into one Exception.
                        connection.FireInfoMessageEventOnUserErrors = True

                        Await restoreCommand.ExecuteNonQueryAsync()

                        ' Verify error status
                        If errorFound Then
                            Throw New Exception(errorMessage)
                        End If
                    End Using

                    UpdateProgressBar(90, "Geri yükləmə tamamlanmaq üzrə...")
                Catch ex As SqlException
                    UpdateProgressBar(0, "", True)
                    processLabel.Text = "Əməliyyat dayandırıldı."
                    HandleRestoreError(ex)
                    ' Returning after the message skips the success report below, but the Finally
                    ' still runs first and puts the database back into multi-user mode.
                    Return
                Catch ex As Exception
                    UpdateProgressBar(0, "", True)
                    processLabel.Text = "Əməliyyat dayandırıldı."
                    HandleRestoreError(ex)
                    Return
                Finally
                    ' Verilənlər bazasını MULTI_USER moduna qaytarın
                    Dim multiUserQuery As String = $"ALTER DATABASE [{databaseName.Replace("]", "]]")}] SET MULTI_USER;"
                    ' Runs synchronously and swallows its own error, so a failed MULTI_USER reset
                    ' never replaces the message already shown.
                    Using multiUserCmd As New SqlCommand(multiUserQuery, connection)
                        Try
                            multiUserCmd.ExecuteNonQuery()
                        Catch
                        End Try
                    End Using
                End Try
            End Using

            ' Reached only when the restore command completed without collected errors; the user
            ' is then asked to restart the program.
            UpdateProgressBar(100, "Geri yükləmə tamamlandı!")
            Dim culture As New CultureInfo("az-Latn-AZ")
            Dim dateString As String = backupDate.ToString("dd MMMM yyyy HH:mm:ss", culture)
            ShowInfoMessage($"Məlumatlarınız {dateString} tarixinə geri yükləndi.{Environment.NewLine}Zəhmət olmasa, proqramı yenidən işə salın.")
        Catch ex As SqlException
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleRestoreError(ex)
        Catch ex As Exception
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleRestoreError(ex)
        Finally
            Try
                ' Cleanup of the extracted folder runs on every exit from the method, and its own
                ' errors are ignored so they cannot hide the outcome.
                If Directory.Exists(extractFolderPath) Then
                    Directory.Delete(extractFolderPath, True)
                End If
            Catch
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Restores from any zip picked in a file dialog instead of the grid, using the zip's last
    ''' write time as the backup date in the messages; confirmation and hand-off to
    ''' PerformRestoreAsync match btnRestore_Click.
    ''' </summary>
    Private Async Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Zip faylını seçmək üçün openFileDialog-in açılması
            Using openFileDialog1 As New OpenFileDialog()
                openFileDialog1.Filter = "Zip Faylları|*.zip"
                openFileDialog1.Title = "Zip Faylı Seçin"
                If openFileDialog1.ShowDialog() = DialogResult.OK Then
                    Dim selectedFilePath As String = openFileDialog1.FileName
                    Dim backupDate As DateTime = File.GetLastWriteTime(selectedFilePath) ' Sıxılmış faylın yazılma tarixini istifadə edin

                    Dim culture As New CultureInfo("az-Latn-AZ")
                    Dim dateString As String = backupDate.ToString("dd MMMM yyyy HH:mm:ss", culture)

                    ' Xəbərdarlıq və təsdiq
                    Dim warningMessage As String = $"Diqqət! Bu əməliyyatla məlumatlarınızın son vəziyyəti itəcək və {dateString} tarixindəki vəziyyətinə qaytarılacaq. Geri yükləmə əməliyyatından əvvəl məlumatlarınızın nüsxəsini yaratmağınız məsləhət görülür. Bunu etmək istədiyinizə əminsiniz?"
                    Dim warning = CustomMessageBox.Show(warningMessage)
                    ' As in btnRestore_Click, only an explicit No cancels.
                    If warning = DialogResult.No Then
                        Return
                    End If

                    ResetAndShowProgressBar("Lütfən səbirli olun, məlumatlar nüxsədən geri yüklənir...")
                    Await PerformRestoreAsync(selectedFilePath, backupDate)
                End If
            End Using
        Catch ex As SqlException
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleRestoreError(ex)
        Catch ex As Exception
            UpdateProgressBar(0, "", True)
            processLabel.Text = "Əməliyyat dayandırıldı."
            HandleRestoreError(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Async counterpart of ReadConnectionString: the existence check runs on the calling thread
    ''' and DbConnectionStore.ReadConnectionString runs in a thread-pool task, keeping the UI
    ''' responsive; failures are wrapped the same way.
    ''' </summary>
    Private Async Function ReadConnectionStringAsync() As Task(Of String)
        Try
            If Not File.Exists(ConnectionStringLocation) Then
                Throw New FileNotFoundException("Verilənlər bazası bağlantı stringi faylı tapılmadı.")
            End If

            ' Bağlantı stringini oxu və məlumatları düzəlt
            Return Await Task.Run(Function() DbConnectionStore.ReadConnectionString(ConnectionStringLocation, False))
        Catch ex As Exception
            Throw New Exception($"Bağlantı stringini oxuyarkən xəta: {ex.Message}")
        End Try
    End Function
    ''' <summary>
    ''' Public entry point for starting a backup from outside this form, behaving like the
    ''' new-backup button. As an Async Sub it returns to the caller at the first await, so callers
    ''' cannot wait for completion; errors are shown by PerformBackupAsync and then discarded here.
    ''' </summary>
    Public Async Sub StartBackup()
        Try
            Await PerformBackupAsync()
        Catch ex As Exception

        End Try
    End Sub

End Class
